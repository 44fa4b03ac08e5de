' Stand-in for a Z109 module (a device, not attached to these machines): a Modbus RTU slave for one
' module, run with mono. It makes a pseudo-terminal, links it as a serial port name Mono lists
' (default /dev/ttyUSB0) and answers functions 03 and 06 from its holding-register table 0-91, with
' CRC-16 and exception replies. Writes are kept, read back and printed as "W reg = value".
' Stop it with SIGTERM or SIGINT: the link is removed. The program is started with ttyshim.so
' (built beside this) in LD_PRELOAD so that Mono's SerialPort opens the pseudo-terminal.
'
' mono Z109Modulo.exe [--modello REG2|UI2|PT2|TC2|REG1|REGBP] [--fw 760] [--porta /dev/ttyUSB0]
'                     [--indirizzo 1] [--reg N=V ...]
' --fw sets the firmware release (registers 61 and 29); --reg sets any register after the model's
' defaults (live values: 1 status bits, 9 measure, 10 output, 12 offset, 13 DIP switches, 14-15 span
' end/start, 21 input code).
Module Modulo

    <DllImport("libc")> Function posix_openpt(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Function grantpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Function unlockpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Function ptsname(ByVal fd As Integer) As IntPtr
    End Function
    <DllImport("libc")> Function read(ByVal fd As Integer, ByVal buf() As Byte, ByVal n As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Function write(ByVal fd As Integer, ByVal buf() As Byte, ByVal n As IntPtr) As IntPtr
    End Function

    ' Per model: code (high byte of register 0), then registers 78-91 as sendModbus writes that
    ' model's plain configuration: input end/start, output end/start/sup/inf/fault, filter*256 +
    ' input code, bit field, alarm, hysteresis, alarm times, NTC R25, NTC B.
    ReadOnly modelli As New Dictionary(Of String, Integer()) From {
        {"REG2", {&H11, 1000, 0, 8000, 0, 8400, 0, 0, 1, 0, 5000, 100, 0, 10000, 3435}},
        {"UI2", {&H2A, 10000, 0, 8000, 0, 8400, 0, 0, 1, 128, 10000, 1000, 0, 10000, 3435}},
        {"PT2", {&H2B, 1000, 0, 8000, 0, 8400, 0, 0, 5, 128, 500, 10, 0, 10000, 3435}},
        {"TC2", {&H2C, 10000, 0, 8000, 0, 8400, 0, 0, 9, 128, 5000, 10, 0, 10000, 3435}},
        {"REG1", {&H58, 1000, 0, 8000, 0, 8400, 0, 0, 1, 0, 5000, 100, 0, 10000, 3435}},
        {"REGBP", {&H5A, 1000, 0, 8000, 0, 8200, 65336, 4000, 1, 8, 10000, 1000, 0, 10000, 3435}}}

    Dim registri(91) As Integer
    Dim indirizzo As Integer = 1

    Sub Main(ByVal args() As String)
        Dim modello As String = "REG2"
        Dim fw As Integer = 760
        Dim porta As String = "/dev/ttyUSB0"
        Dim altri As New List(Of String)
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--modello" : modello = args(i + 1).ToUpper()
                Case "--fw" : fw = CInt(args(i + 1))
                Case "--porta" : porta = args(i + 1)
                Case "--indirizzo" : indirizzo = CInt(args(i + 1))
                Case "--reg" : altri.Add(args(i + 1))
                Case Else : Throw New ArgumentException(args(i))
            End Select
        Next
        Dim m() As Integer = modelli(modello)
        registri(0) = m(0) * 256
        Array.Copy(m, 1, registri, 78, 14)
        registri(14) = registri(78)
        registri(15) = registri(79)
        registri(21) = registri(85) And 255
        registri(29) = fw
        registri(61) = fw
        For Each a As String In altri
            registri(CInt(a.Split("="c)(0))) = CInt(a.Split("="c)(1)) And &HFFFF
        Next

        Dim fine() As UnixSignal = {New UnixSignal(Signum.SIGTERM), New UnixSignal(Signum.SIGINT)}
        Dim master As Integer = posix_openpt(OpenFlags.O_RDWR Or OpenFlags.O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Throw New IO.IOException("pseudo-terminale")
        Dim slave As String = Marshal.PtrToStringAnsi(ptsname(master))
        ' Kept open so the line stays up while the program has the port closed.
        Syscall.open(slave, OpenFlags.O_RDWR Or OpenFlags.O_NOCTTY)
        ' A link left by a stand-in that was killed is replaced; anything else at porta is kept.
        Dim vecchio As New UnixSymbolicLinkInfo(porta)
        If vecchio.Exists AndAlso vecchio.IsSymbolicLink Then vecchio.Delete()
        If Syscall.symlink(slave, porta) <> 0 Then Throw New IO.IOException(porta)
        Console.WriteLine("Z109{0} su {1} ({2}), indirizzo {3}, fw {4}", modello, porta, slave, indirizzo, fw)

        ' A frame ends after 10 ms of silence on the line.
        Dim trama As New List(Of Byte)
        Dim buf(255) As Byte
        Dim pf() As Pollfd = {New Pollfd With {.fd = master, .events = PollEvents.POLLIN}}
        While Not (fine(0).IsSet Or fine(1).IsSet)
            If Syscall.poll(pf, If(trama.Count = 0, 200, 10)) > 0 Then
                Dim n As Integer = read(master, buf, New IntPtr(buf.Length)).ToInt32()
                For i As Integer = 0 To n - 1
                    trama.Add(buf(i))
                Next
            ElseIf trama.Count > 0 Then
                Dim r() As Byte = Risposta(trama.ToArray())
                trama.Clear()
                If r IsNot Nothing Then write(master, r, New IntPtr(r.Length))
            End If
        End While
        Syscall.unlink(porta)
    End Sub

    ''' <summary>
    ''' The reply to a request frame, or Nothing for another address or a bad frame. Functions other
    ''' than 03 and 06 get exception 01, registers outside the table 02, a count outside 1-125 03.
    ''' </summary>
    Function Risposta(ByVal q() As Byte) As Byte()
        If q.Length < 4 OrElse q(0) <> indirizzo OrElse CRC16(q, q.Length - 2) <> q(q.Length - 2) + q(q.Length - 1) * 256 Then Return Nothing
        If q(1) <> 3 And q(1) <> 6 Then Return ConCRC({q(0), q(1) Or &H80, 1})
        If q.Length <> 8 Then Return Nothing
        Dim reg As Integer = q(2) * 256 + q(3)
        Dim v As Integer = q(4) * 256 + q(5)
        If q(1) = 3 Then
            If v < 1 Or v > 125 Then Return ConCRC({q(0), &H83, 3})
            If reg + v > registri.Length Then Return ConCRC({q(0), &H83, 2})
            Dim r As New List(Of Byte) From {q(0), 3, 2 * v}
            For i As Integer = reg To reg + v - 1
                r.Add(registri(i) >> 8)
                r.Add(registri(i) And 255)
            Next
            Return ConCRC(r.ToArray())
        End If
        If reg >= registri.Length Then Return ConCRC({q(0), &H86, 2})
        registri(reg) = v
        Console.WriteLine("W {0} = {1}", reg, v)
        Return q
    End Function

    Function ConCRC(ByVal b() As Byte) As Byte()
        Dim c As Integer = CRC16(b, b.Length)
        Dim r(b.Length + 1) As Byte
        b.CopyTo(r, 0)
        r(b.Length) = c And 255
        r(b.Length + 1) = c >> 8
        Return r
    End Function

    ''' <summary>CRC-16 Modbus (polynomial A001, start FFFF) of the first n bytes.</summary>
    Function CRC16(ByVal b() As Byte, ByVal n As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            crc = crc Xor b(i)
            For j As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return crc
    End Function

End Module
