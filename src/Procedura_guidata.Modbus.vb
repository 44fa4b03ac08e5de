' Moves the form's device configuration to and from the instrument over Modbus RTU, using the
' serial port picked in cmbModbusCom. sendModbus packs the form fields into fourteen values and
' writes them one by one to holding registers 78–91, then writes 1 to register 1. receiveModbus
' reads register 13 and registers 78–91 and unpacks them into the same fields, so both methods
' must agree on every scale factor and bit position. Each call opens the port at 9600 baud, 8N1,
' device address 1, closes it on success and on failure, and reports problems through
' sendModbusError or rcvModbusError. The button handlers wrap these calls, disable controls and
' show progress bars meanwhile, and set stato before nuovaTab to choose the page shown next.
Imports System.IO.Ports

Partial Public Class Procedura_guidata

#Region "Variabili"
    ''' <summary>
    ''' Chooses device-specific branches in both directions, such as the output scaling, the forced
    ''' alarm bit and the fixed alarm values.
    ''' </summary>
    Dim tipo As tipoZ109 'E' il tipo di dispositivo attuale

    ''' <summary>
    ''' Set by receiveModbus only for non-REGBP devices, to the same values it puts into the output
    ''' fields (register value / 800).
    ''' </summary>
    Dim tmp_nudOutInizioScala As Double
    Dim tmp_numOutInf As Double
    Dim tmp_nudOutFineScala As Double
    Dim tmp_numOutSup As Double
    Dim tmp_numOutFault As Double

    Dim cult As String 'cultura della lingua scelta, letta dal file ini in Sub New
    Dim fw As Integer 'registro 29 letto alla connessione, poi rilascio firmware (registro 61)
    Dim oldAM As Integer 'ultima modalita' di test scritta nel registro 1
    Dim oldRele As Integer 'ultimo stato del rele' di test scritto nel registro 1

    'ricerca automatica: porte da provare, indice della porta in prova e parametri di linea
    Dim ricautComs() As String
    Dim ricautIndCom As Integer
    Dim ricautAddr As Integer
    Dim ricautBaud As Integer
    Dim ricautParity As Integer

#End Region

    ''' <summary>
    ''' Written unscaled to registers 90 and 91 (data(12) and data(13)) and read back from the same
    ''' registers.
    ''' </summary>
    Friend WithEvents numNTCB As System.Windows.Forms.NumericUpDown
    Friend WithEvents numNTCR25 As System.Windows.Forms.NumericUpDown

#Region "Modbus"
    ''' <summary>
    ''' Returns True only if all fourteen writes get a non-empty reply. With sh False, no message
    ''' box is shown on success or on error, but the port is still closed.
    ''' </summary>
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            ' With no port selected, SelectedIndex is -1, Items(-1) throws, and the Catch reports
            ' a send error.
            mCom.Serial_Open(Me.cmbModbusCom.Items(Me.cmbModbusCom.SelectedIndex), 9600, Parity.None, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = 1  '1 until not supported broad address
            mRtu.Timeout = 1000

            Dim reply() As Int32 = New Integer() {}


            ' Fourteen values: data(i) goes to holding register 78 + i.
            Dim data(13) As Int32
            ' High byte is the filter index and low byte the input code (index + 1). Example:
            ' filter 2, input index 4 gives 2*256 + 5 = 517.
            data(7) = Me.cmbOutFiltro.SelectedIndex * 256 + (getIndexIN() + 1)
            ' Input index 15 scales by 100, indices 0–2 by 1, all others by 10. Example: 12.5 with
            ' index 15 is sent as 1250; receiveModbus divides by the same factor.
            If getIndexIN() = 15 Then
                data(1) = Int32_To_UnsignedShort(Me.nudInizioScalaIngresso1.Value * 100.0)
                data(0) = Int32_To_UnsignedShort(Me.nudFineScalaIngresso1.Value * 100.0)
            ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                data(1) = Int32_To_UnsignedShort(Me.nudInizioScalaIngresso1.Value * 10.0)
                data(0) = Int32_To_UnsignedShort(Me.nudFineScalaIngresso1.Value * 10.0)
            Else
                data(1) = Int32_To_UnsignedShort(Me.nudInizioScalaIngresso1.Value * 1.0)
                data(0) = Int32_To_UnsignedShort(Me.nudFineScalaIngresso1.Value * 1.0)
            End If
            ' data(8) is a bit field: bit 15 wires, bits 12–13 reject, bits 10–11 res, bit 8
            ' linearisation, bit 7 alarm type, bit 6 alarm type 2, bit 4 fault, bit 3 REGBP output
            ' type.
            data(8) = Me.cmbFili.SelectedIndex * 32768

            ' Index 0 leaves bits 12–13 clear. Index 1 sets bit 13 only, and index 2 sets bits 13
            ' and 12. Example: cmbFili 1 and cmbRej 2 give 32768 + 4096 + 8192 = 45056.
            If Me.cmbRej.SelectedIndex >= 1 Then ' Rej off
                data(8) = data(8) + (Me.cmbRej.SelectedIndex - 1) * 4096 + 8192
            End If
            data(8) = data(8) + Me.cmbRes.SelectedIndex * 1024
            data(8) = data(8) + Me.cmbOutLin.SelectedIndex * 256
            ' These three types always get bit 7 set, whatever cmbAllarmeTipo shows.
            If tipo = tipoZ109.Z109PT2 Or tipo = tipoZ109.Z109TC2 Or tipo = tipoZ109.Z109UI2 Then
                data(8) = data(8) + 128
            Else
                data(8) = data(8) + Me.cmbAllarmeTipo.SelectedIndex * 128
            End If
            data(8) = data(8) + Me.cmbAllarmeTipo2.SelectedIndex * 64
            data(8) = data(8) + Me.cmbAllarmeFault.SelectedIndex * 16
            If tipo = tipoZ109.Z109REGBP Then
                If Me.cmbOutTipo.SelectedIndex = 0 Then
                    data(8) = data(8) + 8
                End If
            End If

            ' Non-REGBP outputs scale by 800 (first output type) or 400. REGBP scales by 400 or
            ' 200 and adds 4000. Example: 4 becomes 3200 non-REGBP, or 4*400 + 4000 = 5600 for
            ' REGBP with the first type.
            If tipo <> tipoZ109.Z109REGBP Then
                If Me.cmbOutTipo.SelectedIndex = 0 Then '420
                    data(3) = Int32_To_UnsignedShort(Me.nudOutInizioScala.Value * 800.0)
                    data(5) = Int32_To_UnsignedShort(Me.numOutInf.Value * 800.0)
                    data(2) = Int32_To_UnsignedShort(Me.nudOutFineScala.Value * 800.0)
                    data(4) = Int32_To_UnsignedShort(Me.numOutSup.Value * 800.0)
                    data(6) = Int32_To_UnsignedShort(Me.numOutFault.Value * 800.0)
                Else '020
                    data(3) = Int32_To_UnsignedShort(Me.nudOutInizioScala.Value * 400.0)
                    data(5) = Int32_To_UnsignedShort(Me.numOutInf.Value * 400.0)
                    data(2) = Int32_To_UnsignedShort(Me.nudOutFineScala.Value * 400.0)
                    data(4) = Int32_To_UnsignedShort(Me.numOutSup.Value * 400.0)
                    data(6) = Int32_To_UnsignedShort(Me.numOutFault.Value * 400.0)
                End If
            Else
                If Me.cmbOutTipo.SelectedIndex = 0 Then '420
                    data(3) = Int32_To_UnsignedShort(Me.nudOutInizioScala.Value * 400 + 4000)
                    data(5) = Int32_To_UnsignedShort(Me.numOutInf.Value * 400 + 4000)
                    data(2) = Int32_To_UnsignedShort(Me.nudOutFineScala.Value * 400 + 4000)
                    data(4) = Int32_To_UnsignedShort(Me.numOutSup.Value * 400 + 4000)
                    data(6) = Int32_To_UnsignedShort(Me.numOutFault.Value * 400 + 4000)
                Else '020
                    data(3) = Int32_To_UnsignedShort(Me.nudOutInizioScala.Value * 200 + 4000)
                    data(5) = Int32_To_UnsignedShort(Me.numOutInf.Value * 200 + 4000)
                    data(2) = Int32_To_UnsignedShort(Me.nudOutFineScala.Value * 200 + 4000)
                    data(4) = Int32_To_UnsignedShort(Me.numOutSup.Value * 200 + 4000)
                    data(6) = Int32_To_UnsignedShort(Me.numOutFault.Value * 200 + 4000)
                End If
            End If
            ' REGBP and UI2 skip the alarm fields and send the fixed values below.
            If tipo <> tipoZ109.Z109REGBP And tipo <> tipoZ109.Z109UI2 Then
                If getIndexIN() = 15 Then
                    data(9) = Int32_To_UnsignedShort(Me.numAllarme.Value * 100.0)
                ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                    data(9) = Int32_To_UnsignedShort(Me.numAllarme.Value * 10.0)
                Else
                    ' For input indices 0–2 the alarm is sent as a fraction of the input span on a
                    ' 0–10000 scale, after rounding it to a whole number. Example: span 0–1000 and
                    ' alarm 250 give (250-0) * 10000/1000 = 2500.
                    Dim aCP As Int32 = Me.numAllarme.Value
                    data(9) = Int32_To_UnsignedShort((aCP - Me.nudInizioScalaIngresso1.Value) * (10000 / (Me.nudFineScalaIngresso1.Value - Me.nudInizioScalaIngresso1.Value)))
                End If
                If getIndexIN() = 15 Then
                    data(10) = Int32_To_UnsignedShort(Me.numAllarmeIsteresi.Value * 100.0)
                ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                    data(10) = Int32_To_UnsignedShort(Me.numAllarmeIsteresi.Value * 10.0)
                Else
                    ' Hysteresis uses the same span conversion as the alarm.
                    Dim aCP As Int32 = Me.numAllarmeIsteresi.Value
                    data(10) = Int32_To_UnsignedShort((aCP - Me.nudInizioScalaIngresso1.Value) * (10000 / (Me.nudFineScalaIngresso1.Value - Me.nudInizioScalaIngresso1.Value)))
                End If
                ' Trip time in the high byte, return time in the low byte. Example: 5 and 3 give
                ' 5*256 + 3 = 1283.
                data(11) = Me.numAllarmeTempoScatto.Value * 256 + Me.numAllarmeTempoRientro.Value
            Else
                data(9) = 10000
                data(10) = 1000
                data(11) = 0
            End If

            data(12) = Int32_To_UnsignedShort(Me.numNTCR25.Value * 1.0)
            data(13) = Int32_To_UnsignedShort(Me.numNTCB.Value * 1.0)


            Dim pos As Integer
            ' Writes stop at the first empty reply, so registers already written keep their new
            ' values.
            For pos = 0 To 13

                reply = mRtu.Write_Single_Register(78 + pos, data(pos))
                If reply.Length = 0 Then
                    sendModbusError(Nothing, sh)
                    Return False
                Else
                    ' Progress runs from 0 to about 93 in steps of 100/14.
                    pBar1.Value = 100 / 14 * pos
                End If
            Next
            pBar1.Value = 90
            ' Runs only after all fourteen registers were written.
            reply = mRtu.Write_Single_Register(1, 1)

            pBar1.Value = 100
            mCom.Serial_Close()

            If sh Then visualizzaMsg(My.Resources.SendOk)
            Return True
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Joins two registers into an IEEE single. reply(ind) holds the high word and reply(ind + 1)
    ''' the low word, and the bytes are laid out low first for BitConverter. Example: &amp;H3F80,
    ''' &amp;H0000 gives the bytes {0, 0, &amp;H80, &amp;H3F}, which is 1.0. An empty reply gives 0.
    ''' </summary>
    Private Function getFloat(ByRef reply() As Int32, ByVal ind As Integer) As Single
        Dim fb(3) As Byte
        If reply.Length <> 0 Then
            fb(1) = reply(ind + 1) \ 256
            fb(0) = reply(ind + 1) Mod 256
            fb(3) = reply(ind) \ 256
            fb(2) = reply(ind) Mod 256
            Return BitConverter.ToSingle(fb, 0)
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Reverse of getFloat: the high word goes to reply(ind) and the low word to reply(ind + 1).
    ''' The array must already have room for both.
    ''' </summary>
    Private Sub setFloat(ByRef reply() As Int32, ByVal ind As Integer, ByVal s As Single)
        Dim b() As Byte = BitConverter.GetBytes(s)

        reply(ind + 1) = b(1) * 256 + b(0)
        reply(ind) = b(3) * 256 + b(2)

    End Sub
    ''' <summary>
    ''' ex is Nothing when the failure was an empty reply and not an exception.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        If sh Then visualizzaMsgErrore(My.Resources.SendErr, ex)
    End Sub
    ''' <summary>
    ''' Success moves to stato 9. Failure moves to stato 1 and shows the not-connected status. Both
    ''' load buttons are off while reading, so the read cannot start twice.
    ''' </summary>
    Private Sub btnLoadStrum_Click(sender As Object, e As EventArgs) Handles btnLoadStrum.Click
        Me.btnLoadFile.Enabled = False
        Me.btnLoadStrum.Enabled = False
        Me.pBar2.Value = 0
        Me.pBar2.Visible = True
        If receiveModbus() Then
            stato = 9
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If
        Me.btnLoadFile.Enabled = True
        Me.btnLoadStrum.Enabled = True
        Me.pBar2.Value = 0
        Me.pBar2.Visible = False
    End Sub
    ''' <summary>
    ''' High word first. Example: 1 and 2 give 1*65536 + 2 = 65538.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply() As Int32, ByVal ind As Integer) As ULong
        Return (reply(ind) * 65536L + reply(ind + 1))
    End Function
    ''' <summary>
    ''' Reads register 13, then 78-87, then 88-91, filling the form as it goes. Any empty reply,
    ''' or a value that a field cannot take, closes the port, shows the read error and returns
    ''' False, with fields from earlier reads already changed.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Try
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            mCom.Serial_Open(Me.cmbModbusCom.Items(Me.cmbModbusCom.SelectedIndex), 9600, Parity.None, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = 1  '1 until not supported broad address
            ' The timeout is raised to 600 before the first read, so 300 is never used for a read.
            mRtu.Timeout = 300

            Dim reply() As Int32 = New Integer() {}
            Dim raw() As Int32 = New Int32() {}

            pBar2.Value = 10

            mRtu.Timeout = 600
            raw = mRtu.Read_Holding_Registers(13, 1)
            If raw.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            reply = mRtu.Read_Holding_Registers(78, 10)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            pBar2.Value = 33
            ' The input code is the low byte of register 85. PT2 is raised to at least 4 and TC2
            ' to at least 8. Subtracting 1 undoes the +1 added in sendModbus.
            Dim nIn As Int16 = reply(7) And &HFF
            If tipo = tipoZ109.Z109PT2 And nIn < 4 Then nIn = 4
            If tipo = tipoZ109.Z109TC2 And nIn < 8 Then nIn = 8
            cmbInput.SelectedIndex = toIndexIN(nIn - 1)

            Dim min As Double
            Dim max As Double

            ' If any of bits 2–7 of register 13 is set, the span comes from preset tables: bits
            ' 5–7 give p, bits 2–4 give s, and bits 8–11 pick the input and its tables. Example:
            ' &HC44 gives p = 2 and s = 1, input index 3, min = p10(1) = -30 and max = s10(0) =
            ' 20.
            If raw(0) And &HFC Then
                Dim p As Integer = (raw(0) And &HE0) / 32
                Dim s As Integer = (raw(0) And &H1C) / 4

                Dim p10(6) As Integer
                Dim s10(6) As Integer
                If (raw(0) And &HF00) = &H0 Then
                    cmbInput.SelectedIndex = toIndexIN(0)
                    p10 = {0, 400, 1000, 2000, -5000, -10000, -20000}
                    s10 = {100, 200, 500, 1000, 5000, 10000, 20000}
                ElseIf (raw(0) And &HF00) = &H800 Then
                    cmbInput.SelectedIndex = toIndexIN(1)
                    p10 = {0, 500, 1000, 2000, 5000, 10000, 15000}
                    s10 = {1000, 2000, 3000, 5000, 10000, 15000, 25000}
                ElseIf (raw(0) And &HF00) = &H400 Then
                    cmbInput.SelectedIndex = toIndexIN(2)
                    p10 = {0, 1000, 4000, -1000, -5000, -10000, -20000}
                    s10 = {1000, 2000, 3000, 4000, 5000, 10000, 20000}
                ElseIf (raw(0) And &HF00) = &HC00 Then
                    cmbInput.SelectedIndex = toIndexIN(3)
                    p10 = {-50, -30, -20, 0, 20, 30, 50}
                    s10 = {20, 40, 50, 80, 100, 150, 200}
                ElseIf (raw(0) And &HF00) = &H200 Then
                    cmbInput.SelectedIndex = toIndexIN(4)
                    p10 = {-200, -100, -50, 0, 50, 100, 200}
                    s10 = {50, 100, 200, 300, 400, 500, 600}
                ElseIf (raw(0) And &HF00) = &HA00 Then
                    cmbInput.SelectedIndex = toIndexIN(5)
                    p10 = {-200, -100, -50, 0, 50, 100, 150}
                    s10 = {0, 50, 100, 150, 200, 300, 400}
                ElseIf (raw(0) And &HF00) = &H600 Then
                    cmbInput.SelectedIndex = toIndexIN(6)
                    p10 = {-200, -100, -50, 0, 50, 100, 200}
                    s10 = {0, 50, 100, 150, 200, 300, 400}
                ElseIf (raw(0) And &HF00) = &HE00 Then
                    cmbInput.SelectedIndex = toIndexIN(7)
                    p10 = {-200, -100, 0, 100, 200, 300, 500}
                    s10 = {100, 200, 300, 400, 500, 800, 1000}
                ElseIf (raw(0) And &HF00) = &H100 Then
                    cmbInput.SelectedIndex = toIndexIN(8)
                    p10 = {-200, -100, 0, 100, 200, 300, 500}
                    s10 = {200, 400, 600, 800, 1000, 1200, 1300}
                ElseIf (raw(0) And &HF00) = &H900 Then
                    cmbInput.SelectedIndex = toIndexIN(9)
                    p10 = {0, 100, 200, 300, 400, 600, 800}
                    s10 = {400, 600, 800, 1000, 1200, 1400, 1750}
                ElseIf (raw(0) And &HF00) = &H500 Then
                    cmbInput.SelectedIndex = toIndexIN(10)
                    p10 = {0, 100, 200, 300, 400, 600, 800}
                    s10 = {400, 600, 800, 1000, 1200, 1400, 1750}
                ElseIf (raw(0) And &HF00) = &HD00 Then
                    cmbInput.SelectedIndex = toIndexIN(11)
                    p10 = {-200, -100, -50, 0, 50, 100, 150}
                    s10 = {50, 100, 150, 200, 250, 300, 400}
                ElseIf (raw(0) And &HF00) = &H300 Then
                    cmbInput.SelectedIndex = toIndexIN(12)
                    p10 = {0, 500, 600, 700, 800, 1000, 1200}
                    s10 = {500, 600, 800, 1000, 1200, 1500, 1800}
                ElseIf (raw(0) And &HF00) = &HB00 Then
                    cmbInput.SelectedIndex = toIndexIN(13)
                    p10 = {-200, -100, 0, 100, 150, 200, 400}
                    s10 = {50, 100, 200, 300, 400, 600, 800}
                ElseIf (raw(0) And &HF00) = &H700 Then
                    cmbInput.SelectedIndex = toIndexIN(14)
                    p10 = {-200, -100, 0, 100, 200, 300, 500}
                    s10 = {200, 400, 600, 800, 1000, 1200, 1300}
                ElseIf (raw(0) And &HF00) = &HF00 Then
                    cmbInput.SelectedIndex = toIndexIN(15)
                    p10 = {0, 10, 20, 30, 40, 50, 60}
                    s10 = {40, 50, 60, 70, 80, 90, 100}
                End If
                min = p10(p - 1)
                max = s10(s - 1)
            Else
                ' Otherwise the span is read from registers 79 (start) and 78 (end), with the same
                ' scale factors as sendModbus.
                If getIndexIN() = 15 Then
                    min = getint(reply(1)) / 100
                    max = getint(reply(0)) / 100
                ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                    min = getint(reply(1)) / 10
                    max = getint(reply(0)) / 10
                Else
                    min = getint(reply(1))
                    max = getint(reply(0))
                End If
                ' A value at or beyond either limit is replaced: the end becomes the field's
                ' Maximum and the start becomes its Minimum.
                If max >= Me.nudFineScalaIngresso1.Maximum Or max <= Me.nudFineScalaIngresso1.Minimum Then max = Me.nudFineScalaIngresso1.Maximum
                If min >= Me.nudInizioScalaIngresso1.Maximum Or min <= Me.nudInizioScalaIngresso1.Minimum Then min = Me.nudInizioScalaIngresso1.Minimum
            End If
            ' A table value outside a field's limits throws here, and the Catch reports a read
            ' error.
            Me.nudInizioScalaIngresso1.Value = min
            Me.nudFineScalaIngresso1.Value = max

            ' Unpacks register 86 with the same bit positions sendModbus uses. Example: 45056
            ' gives wires 1 and reject 2.
            Me.cmbFili.SelectedIndex = (reply(8) And &H8000) \ 32768
            If reply(8) And &H2000 Then
                If reply(8) And &H1000 Then
                    Me.cmbRej.SelectedIndex = 2
                Else
                    Me.cmbRej.SelectedIndex = 1
                End If
            Else
                Me.cmbRej.SelectedIndex = 0
            End If
            Me.cmbRes.SelectedIndex = (reply(8) And &HC00) \ 1024
            ' Only REGBP reads the output type from bit 3: clear means index 1, set means index 0.
            ' All other types are set to index 0, which matches the ×800 branch in sendModbus.
            If tipo = tipoZ109.Z109REGBP Then
                If (reply(8) And 8) = 0 Then Me.cmbOutTipo.SelectedIndex = 1 Else Me.cmbOutTipo.SelectedIndex = 0
            Else
                Me.cmbOutTipo.SelectedIndex = 0
            End If
            If tipo <> tipoZ109.Z109REGBP Then
                Me.nudOutInizioScala.Value = getint(reply(3)) / 800
                Me.numOutInf.Value = getint(reply(5)) / 800
                Me.nudOutFineScala.Value = getint(reply(2)) / 800
                Me.numOutSup.Value = getint(reply(4)) / 800
                Me.numOutFault.Value = getint(reply(6)) / 800
                tmp_nudOutInizioScala = getint(reply(3)) / 800
                tmp_numOutInf = getint(reply(5)) / 800
                tmp_nudOutFineScala = getint(reply(2)) / 800
                tmp_numOutSup = getint(reply(4)) / 800
                tmp_numOutFault = getint(reply(6)) / 800
            ElseIf Me.cmbOutTipo.SelectedIndex = 0 Then '420
                'Nella modalita' PID, l'offset aumenta di 4000 (4mA)
                Me.nudOutInizioScala.Value = (getint(reply(3)) - 4000) / 400
                Me.numOutInf.Value = (getint(reply(5)) - 4000) / 400
                Me.nudOutFineScala.Value = (getint(reply(2)) - 4000) / 400
                Me.numOutSup.Value = (getint(reply(4)) - 4000) / 400
                Me.numOutFault.Value = (getint(reply(6)) - 4000) / 400
            Else '020
                'Nella modalita' PID, l'offset aumenta di 4000 (4mA)
                Me.nudOutInizioScala.Value = (getint(reply(3)) - 4000) / 200
                Me.numOutInf.Value = (getint(reply(5)) - 4000) / 200
                Me.nudOutFineScala.Value = (getint(reply(2)) - 4000) / 200
                Me.numOutSup.Value = (getint(reply(4)) - 4000) / 200
                Me.numOutFault.Value = (getint(reply(6)) - 4000) / 200
            End If
            ' The filter index is the high byte of register 85.
            Me.cmbOutFiltro.SelectedIndex = reply(7) \ 256
            Me.cmbOutLin.SelectedIndex = (reply(8) And &H100) \ 256

            Dim d As Double
            If getIndexIN() = 15 Then
                d = getint(reply(9)) / 100
            ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                d = getint(reply(9)) / 10
            Else
                d = getint(reply(9))
            End If
            ' The range check uses numAllarme's limits on the raw value, before any span
            ' conversion below. Failing values fall back to Minimum.
            If d >= Me.numAllarme.Maximum Or d <= Me.numAllarme.Minimum Then d = Me.numAllarme.Minimum

            ' For these three types the alarm fields are zeroed and not read from the device.
            If tipo = tipoZ109.Z109PT2 Or tipo = tipoZ109.Z109UI2 Or tipo = tipoZ109.Z109TC2 Then
                Me.numAllarme.Value = 0
                Me.cmbAllarmeTipo.SelectedIndex = 0
                Me.cmbAllarmeTipo2.SelectedIndex = 0
                Me.cmbAllarmeFault.SelectedIndex = 0
            Else
                If getIndexIN() = 15 Then
                    Me.numAllarme.Value = d
                ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                    Me.numAllarme.Value = d
                ElseIf tipo <> tipoZ109.Z109REG1 Then
                    ' Reverses the 0–10000 span fraction. Example: 2500 with span 0–1000 gives
                    ' 2500/10000 * 1000 + 0 = 250. For REG1 with input indices 0–2 the field is
                    ' left unchanged.
                    Me.numAllarme.Value = d / 10000 * (max - min) + min
                End If
                Me.cmbAllarmeTipo.SelectedIndex = (reply(8) And &H80) \ 128
                Me.cmbAllarmeTipo2.SelectedIndex = (reply(8) And &H40) \ 64
                Me.cmbAllarmeFault.SelectedIndex = (reply(8) And &H10) \ 16
            End If

            'READ EEPROM PARAMETERS
            reply = mRtu.Read_Holding_Registers(88, 4)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            pBar2.Value = 66
            If tipo = tipoZ109.Z109PT2 Or tipo = tipoZ109.Z109UI2 Or tipo = tipoZ109.Z109TC2 Then
                Me.numAllarmeIsteresi.Value = 0
                Me.numAllarmeTempoScatto.Value = 0
                Me.numAllarmeTempoRientro.Value = 0
            Else
                If getIndexIN() = 15 Then
                    d = getint(reply(0)) / 100
                ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                    d = getint(reply(0)) / 10
                Else
                    d = getint(reply(0))
                End If
                If d >= Me.numAllarmeIsteresi.Maximum Or d <= Me.numAllarmeIsteresi.Minimum Then d = Me.numAllarmeIsteresi.Minimum

                If getIndexIN() = 15 Then
                    Me.numAllarmeIsteresi.Value = d
                ElseIf getIndexIN() <> 0 And getIndexIN() <> 2 And getIndexIN() <> 1 Then
                    Me.numAllarmeIsteresi.Value = d
                ElseIf tipo <> tipoZ109.Z109REG1 Then
                    Me.numAllarmeIsteresi.Value = d / 10000 * (max - min) + min
                End If
                ' Trip time from the high byte and return time from the low byte, as packed by
                ' sendModbus.
                Me.numAllarmeTempoScatto.Value = reply(1) \ 256
                Me.numAllarmeTempoRientro.Value = reply(1) And &HFF
            End If
            ' NTC values are not scaled. A value at or beyond a limit becomes that field's
            ' Minimum.
            d = getint(reply(2))
            If d >= numNTCR25.Maximum Or d <= numNTCR25.Minimum Then d = numNTCR25.Minimum
            numNTCR25.Value = d

            d = getint(reply(3))
            If d >= numNTCB.Maximum Or d <= numNTCB.Minimum Then d = numNTCB.Minimum
            numNTCB.Value = d


            pBar2.Value = 100
            mCom.Serial_Close()

            ' Unlike sendModbus, this always shows a message, because it has no option to stay
            ' silent.
            visualizzaMsg(My.Resources.ReadOk)
            Return True
        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' ex is Nothing for an empty reply. The port is closed before the message is shown.
    ''' </summary>
    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub
#End Region

#Region "LoadFile"
    ''' <summary>
    ''' In offline mode, a failed ricercaOffline returns to stato 1, runs Timer2's action once,
    ''' starts Timer2 and exits without sending.
    ''' </summary>
    Private Sub btnSendStrum_Click(sender As Object, e As EventArgs) Handles btnSendStrum.Click
        If Me.offline Then
            If Not ricercaOffline() Then 'Se non  offline
                Me.stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()
                btnIndietro.Enabled = False
                btnAvanti.Enabled = True
                Me.Timer2_action()
                Me.Timer2.Start()
                Exit Sub
            End If
        End If
        Me.btnChangeCfg.Enabled = False
        Me.btnSendStrum.Enabled = False
        Me.pBar3.Value = 0
        Me.pBar3.Visible = True
        ' Sends with messages on. Whether or not it succeeds, the buttons are re-enabled and the
        ' page is redrawn.
        Me.sendModbus(Me.pBar3)
        Me.btnChangeCfg.Enabled = True
        Me.btnSendStrum.Enabled = True
        Me.pBar3.Value = 0
        Me.pBar3.Visible = False
        Me.nuovaTab()
    End Sub


    ''' <summary>
    ''' Returns to stato 3 with both navigation buttons enabled.
    ''' </summary>
    Private Sub btnChangeCfg_Click(sender As Object, e As EventArgs) Handles btnChangeCfg.Click
        Me.stato = 3
        Me.nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
    End Sub

#End Region

End Class
