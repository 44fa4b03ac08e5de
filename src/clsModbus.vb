''' <summary>
''' Master Modbus RTU sulla porta di clsSeriale: funzioni 03 (lettura holding register) e 06
''' (scrittura di un registro), trame con CRC-16. Le risposte si leggono in modo sincrono; una
''' risposta mancante, errata o di eccezione dà un array vuoto.
''' </summary>
Public Class clsModbus

    Dim ser As clsSeriale

    ''' <summary>Tentativi per ogni richiesta.</summary>
    Public nRetry As Integer = 1
    ''' <summary>Attesa massima della risposta, in ms.</summary>
    Public Timeout As Integer = 1000
    ''' <summary>Indirizzo dello slave.</summary>
    Public Address As Integer = 1

    Public Sub Modbus_setSerial(ByVal s As clsSeriale)
        ser = s
    End Sub

    ''' <summary>
    ''' Legge count registri da start; restituisce i loro valori (0-65535).
    ''' </summary>
    Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
        Dim r() As Byte = Richiesta(3, start, count, 5 + 2 * count)
        If r.Length = 0 OrElse r(2) <> 2 * count Then Return New Integer() {}
        Dim valori(count - 1) As Integer
        For i As Integer = 0 To count - 1
            valori(i) = r(3 + 2 * i) * 256 + r(4 + 2 * i)
        Next
        Return valori
    End Function

    ''' <summary>
    ''' Scrive value nel registro reg; restituisce registro e valore ripetuti dallo slave.
    ''' </summary>
    Public Function Write_Single_Register(ByVal reg As Integer, ByVal value As Integer) As Integer()
        Dim r() As Byte = Richiesta(6, reg, value, 8)
        If r.Length = 0 Then Return New Integer() {}
        Return New Integer() {r(2) * 256 + r(3), r(4) * 256 + r(5)}
    End Function

    ''' <summary>
    ''' Invia la trama (indirizzo, funzione, due parole, CRC) e attende lunghezza byte di
    ''' risposta dallo stesso slave e con la stessa funzione. Su una porta chiusa la riapre con le
    ''' ultime impostazioni.
    ''' </summary>
    Private Function Richiesta(ByVal funzione As Byte, ByVal p1 As Integer, ByVal p2 As Integer, ByVal lunghezza As Integer) As Byte()
        Dim trama() As Byte = {CByte(Address), funzione, (p1 >> 8) And 255, p1 And 255, (p2 >> 8) And 255, p2 And 255, 0, 0}
        Dim c As Integer = CRC16(trama, 6)
        trama(6) = c And 255
        trama(7) = c >> 8
        For tentativo As Integer = 1 To Math.Max(1, nRetry)
            Try
                Dim porta As IO.Ports.SerialPort = ser.Porta_Seriale
                If Not porta.IsOpen Then porta.Open()
                porta.DiscardInBuffer()
                porta.Write(trama, 0, trama.Length)
                Dim r(lunghezza - 1) As Byte
                Dim letti As Integer = 0
                Dim fine As Date = Now.AddMilliseconds(Timeout)
                porta.ReadTimeout = Timeout
                While letti < lunghezza And Now < fine
                    letti += porta.Read(r, letti, lunghezza - letti)
                    ' Una risposta di eccezione è lunga 5 byte.
                    If letti >= 5 And (r(1) And &H80) <> 0 Then Exit While
                End While
                If letti = lunghezza AndAlso r(0) = Address AndAlso r(1) = funzione AndAlso CRC16(r, lunghezza - 2) = r(lunghezza - 2) + r(lunghezza - 1) * 256 Then
                    Return r
                End If
            Catch ex As Exception
            End Try
        Next
        Return New Byte() {}
    End Function

    ''' <summary>
    ''' CRC-16 Modbus (polinomio A001, valore iniziale FFFF) dei primi n byte.
    ''' </summary>
    Private Shared Function CRC16(ByVal b() As Byte, ByVal n As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            crc = crc Xor b(i)
            For j As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return crc
    End Function

End Class
