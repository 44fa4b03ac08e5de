Imports System.IO.Ports

''' <summary>
''' Porta seriale usata dal master Modbus. Serial_Close chiude la porta ma ne conserva le
''' impostazioni, così clsModbus può riaprirla com'era.
''' </summary>
Public Class clsSeriale

    Dim porta As SerialPort

    ''' <summary>
    ''' Apre la porta; restituisce False se non si apre (porta assente o occupata).
    ''' </summary>
    Public Function Serial_Open(ByVal nome As String, ByVal baud As Integer, ByVal parita As Parity, ByVal dataBits As Integer, ByVal stopBits As StopBits, ByVal timeout As Integer, ByVal handshake As Handshake) As Boolean
        Serial_Close()
        porta = New SerialPort(nome, baud, parita, dataBits, stopBits)
        porta.Handshake = handshake
        porta.ReadTimeout = timeout
        porta.WriteTimeout = timeout
        Try
            porta.Open()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub Serial_Close()
        If Serial_isOpen() Then porta.Close()
    End Sub

    Public Function Serial_isOpen() As Boolean
        Return porta IsNot Nothing AndAlso porta.IsOpen
    End Function

    ''' <summary>
    ''' I nomi delle porte seriali della macchina.
    ''' </summary>
    Public Function Get_Serial() As String()
        Return SerialPort.GetPortNames()
    End Function

    ''' <summary>
    ''' La porta dell'ultima Serial_Open, aperta o chiusa; Nothing prima della prima apertura.
    ''' </summary>
    Friend ReadOnly Property Porta_Seriale As SerialPort
        Get
            Return porta
        End Get
    End Property

End Class
