' Drives the connection and configuration-file steps of the guided procedure: finding the
' instrument over Modbus RTU on the serial ports, moving between numbered wizard steps held in
' stato, and saving or loading configurations as INI files. Automatic search lists the ports, then
' Timer3 probes one port per tick through checkConnected, which reads register 0 to identify the
' model and stores it in tipo. tipo then picks the status texts, file filters and default file
' used by the other handlers. Each change of stato is followed by nuovaTab so the page shown
' matches the step. Combo boxes are saved as text plus index by encodeCmb and restored by index by
' decodeCmb.
Imports System.IO
Imports System.IO.Ports

Partial Public Class Procedura_guidata

    ''' <summary>
    ''' Probes each listed port at 2400 baud, no parity, address 1 through checkConnected, and stops
    ''' at the first port that answers with a known model code. A successful probe also sets tipo
    ''' and the input combo as a side effect. The port combo is refilled with its first entry
    ''' selected.
    ''' </summary>
    Private Function ricercaOffline() As Boolean
        Dim cs(-1) As String
        cs = mCom.Get_Serial()

        ' Sorting as text and then reversing gives descending text order, not numeric order: COM1,
        ' COM10, COM2, COM3 becomes COM3, COM2, COM10, COM1.
        Array.Sort(cs)
        Array.Reverse(cs)
        If cs.Length > 0 Then
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(cs)
            cmbModbusCom.SelectedIndex = 0
            For t As Integer = 0 To cs.Length - 1
                If checkConnected(cs(t), 2400, 0, 1) Then
                    txtStato.Text = My.Resources.StNonConnesso
                    Return False
                End If
            Next
        End If
        txtStato.Text = My.Resources.StNonConnesso
        Return False
    End Function
    'Ricerca Automatica
    Private Sub btnRicercaAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click
        ' Step 2 is the search page. Back and Next are disabled until Timer3_Tick finishes, and
        ' the Back handler has no case for step 2.
        stato = 2
        nuovaTab()

        setOffline(False)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
        pBarRicercaAut.Value = 0

        ' This search state is shared with Timer3_Tick, which advances ricautIndCom through
        ' ricautComs one port per tick.
        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0
        ricautComs = mCom.Get_Serial()
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)
        ' With no ports the search ends at once at step 1, and no timer is started.
        If ricautComs.Length > 0 Then
            ricautIndCom = 0
            Timer3.Start()
        Else
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()

            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        End If

    End Sub
    'Se elimino questa è un caso
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer2_action()
    End Sub
    ''' <summary>
    ''' Returns True only when the high byte of holding register 0 matches one of the six known
    ''' model codes. In that case tipo is set and the input combo is rebuilt. The port is closed on
    ''' every exit path, so the next probe can open it again.
    ''' </summary>
    Private Function checkConnected(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            Dim parita As Parity
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            ' Parity code 0 maps to None and 2 maps to Even. Any other value, including 1, maps to
            ' Odd.
            If p = 0 Then
                parita = Parity.None
            ElseIf p = 2 Then
                parita = Parity.Even
            Else
                parita = Parity.Odd
            End If

            ' The frame is 8 data bits, one stop bit and no handshake; only port, baud and parity
            ' vary between probes.
            mCom.Serial_Open(com, baud, parita, 8, StopBits.One, 100, Handshake.None)

            mRtu.Modbus_setSerial(mCom)
            ' One retry and a 300 timeout keep a silent port quick to reject while scanning.
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr

            Dim r(-1) As Integer
            Dim r2(-1) As Integer

            r = mRtu.Read_Holding_Registers(0, 1)
            ' Register 29 is read before the length of the first reply is checked. Its value lands
            ' in fw, which check_fw_rel also overwrites. If this reply array is empty, indexing it
            ' throws and the Catch returns False.
            r2 = mRtu.Read_Holding_Registers(29, 1)

            fw = r2(0)

            mCom.Serial_Close()

            If r.Length = 1 Then
                ' The model code is the high byte: a reply of &H2A05 (10757) gives 10757 \ 256 =
                ' 42 = &H2A, which selects Z109UI2.
                Dim code As Integer = r(0) \ 256
                If code = &H11 Then
                    tipo = tipoZ109.Z109REG2
                    setInputCombo()
                    Return True

                ElseIf code = &H2A Then
                    tipo = tipoZ109.Z109UI2
                    setInputCombo()
                    Return True

                ElseIf code = &H2B Then
                    tipo = tipoZ109.Z109PT2
                    setInputCombo()
                    Return True
                ElseIf code = &H2C Then
                    tipo = tipoZ109.Z109TC2
                    setInputCombo()
                    Return True
                ElseIf code = &H58 Then
                    tipo = tipoZ109.Z109REG1
                    setInputCombo()
                    Return True
                ElseIf code = &H5A Then
                    tipo = tipoZ109.Z109REGBP
                    setInputCombo()
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            ' Any failure, such as a port that cannot open or a read that throws, ends here with
            ' the port closed and a False result.
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads holding register 61 into fw and returns True only when the value is above 751. It uses
    ''' the same port setup and parity mapping as checkConnected.
    ''' </summary>
    Private Function check_fw_rel(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            Dim parita As Parity
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            If p = 0 Then
                parita = Parity.None
            ElseIf p = 2 Then
                parita = Parity.Even
            Else
                parita = Parity.Odd
            End If

            mCom.Serial_Open(com, baud, parita, 8, StopBits.One, 100, Handshake.None)

            mRtu.Modbus_setSerial(mCom)
            ' Three retries and an 800 timeout make this read more tolerant than the detection
            ' probe.
            mRtu.nRetry = 3
            mRtu.Timeout = 800
            mRtu.Address = addr

            Dim r(-1) As Integer
            r = mRtu.Read_Holding_Registers(61, 1)

            If r.Length = 1 Then
                fw = r(0)
                ' A value of 751 returns False and 752 returns True. The port is closed before
                ' either return.
                If r(0) <= 751 Then
                    mCom.Serial_Close()
                    Return False
                End If
                mCom.Serial_Close()
                Return True

            End If
            mCom.Serial_Close()
            Return False

        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Encodes the reverse step transitions; each branch sets the new step and the enabled state of
    ''' the navigation buttons, then nuovaTab redraws.
    ''' </summary>
    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        If stato = 0 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True

            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            stato = 3
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 5 Then
            stato = 4
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 6 Then
            ' Step 5 is entered only for Z109REG2, so Back from step 6 skips it for every other
            ' model. stato5 is called to prepare that page.
            If tipo = tipoZ109.Z109REG2 Then
                stato = 5
                stato5()

                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
            Else
                stato = 4
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
            End If
        ElseIf stato = 7 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 8 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

            txtStato.Text = My.Resources.StNonConnesso

        ElseIf stato = 9 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        ElseIf stato = 10 Then
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

            ' Step 10 is the test page started by btnTestCfg_Click with Timer4. Stopping the
            ' timers here keeps them from working after the page is left.
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()

        ElseIf stato = 11 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()

        ElseIf stato = 12 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        End If

        nuovaTab()

    End Sub
    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        ' Offline mode is step 12, and Back from it returns to step 1.
        stato = 12
        nuovaTab()

        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub
    ''' <summary>
    ''' Sets the offline flag and the buttons that depend on a live connection. btnSendStrum stays
    ''' enabled in both branches. Only the True branch changes step, to 7, and redraws; the False
    ''' branch leaves navigation to its caller.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = False
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

            ' The status text names the model already held in tipo. If tipo matches none of these,
            ' the previous text stays.
            If tipo = tipoZ109.Z109REG2 Then
                txtStato.Text = My.Resources.StOfflineREG2
            ElseIf tipo = tipoZ109.Z109UI2 Then
                txtStato.Text = My.Resources.StOfflineUI2
            ElseIf tipo = tipoZ109.Z109PT2 Then
                txtStato.Text = My.Resources.StOfflinePT2
            ElseIf tipo = tipoZ109.Z109TC2 Then
                txtStato.Text = My.Resources.StOfflineTC2
            ElseIf tipo = tipoZ109.Z109REG1 Then
                txtStato.Text = My.Resources.StOfflineREG1
            ElseIf tipo = tipoZ109.Z109REGBP Then
                txtStato.Text = My.Resources.StOfflineREGBP
            End If
            nuovaTab()
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
        End If

    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' The timer is stopped first because a probe can block for its retries and timeout.
        ' Restarting only after the probe keeps ticks from overlapping.
        Timer3.Stop()
        ' Progress shows the share of ports already tried: with 3 ports and index 1, 1 * 100 / 3 =
        ' 33.3, stored as 33.
        pBarRicercaAut.Value = (ricautIndCom * 100 / (ricautComs.Length))
        ' The probe here is fixed at 9600 baud, no parity, address 1, and the message built below
        ' repeats the same settings as literal text. Changing the probe means changing both.
        If checkConnected(ricautComs(ricautIndCom), 9600, 0, 1) = True Then
            Timer2.Stop()
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(ricautComs)
            ' The found port is selected in the combo so later steps use it.
            cmbModbusCom.SelectedIndex = ricautIndCom
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            nuovaTab()
            Dim sT As String
            If tipo = tipoZ109.Z109REG2 Then
                sT = My.Resources.TrovatoREG2
            ElseIf tipo = tipoZ109.Z109UI2 Then
                sT = My.Resources.TrovatoUI2
            ElseIf tipo = tipoZ109.Z109PT2 Then
                sT = My.Resources.TrovatoPT2
            ElseIf tipo = tipoZ109.Z109TC2 Then
                sT = My.Resources.TrovatoTC2
            ElseIf tipo = tipoZ109.Z109REGBP Then
                sT = My.Resources.TrovatoREGBP
            Else
                sT = My.Resources.TrovatoREG1
            End If

            visualizzaMsg(sT + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", 1) + " Baud : 9600 Parity : None")
            showStatoConnesso()
            Exit Sub
        End If
        ' On a miss the search moves to the next port. After the last port it reports no
        ' instrument and returns to step 1; otherwise it re-arms Timer3.
        ricautIndCom = ricautIndCom + 1
        If ricautIndCom = ricautComs.Length Then
            visualizzaMsg(My.Resources.NonTrovatoZ)
            txtStato.Text = My.Resources.StNonConnesso
            stato = 1
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        Else
            Timer3.Start()
        End If
    End Sub
    Private Sub btnNuovaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        ' A new configuration starts at step 3 from the model's default file, loaded before
        ' nuovaTab shows the page.
        stato = 3
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        'ripristino file default
        loadCfgDefFromFile()
        nuovaTab()
    End Sub
    ''' <summary>
    ''' Writes every input, output and alarm control to an INI file with the extension of the
    ''' current model. Any exception, including one from encodeCmb, is reported through
    ''' visualizzaMsgErrore.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Try
            Dim sd As New SaveFileDialog
            sd.Title = My.Resources.SelSaveFile
            sd.InitialDirectory = wkdir
            If tipo = tipoZ109.Z109REG2 Then
                sd.Filter = "(*.z109reg2) | *.z109reg2"
            ElseIf tipo = tipoZ109.Z109UI2 Then
                sd.Filter = "(*.z109ui2) | *.z109ui2"
            ElseIf tipo = tipoZ109.Z109PT2 Then
                sd.Filter = "(*.z109pt2) | *.z109pt2"
            ElseIf tipo = tipoZ109.Z109TC2 Then
                sd.Filter = "(*.z109tc2) | *.z109tc2"
            ElseIf tipo = tipoZ109.Z109REGBP Then
                sd.Filter = "(*.z109regbp) | *.z109regbp"
            Else
                sd.Filter = "(*.z109reg1) | *.z109reg1"
            End If
            If sd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim nf As String = sd.FileName
                ' The target is deleted and recreated empty, so keys left from an earlier file
                ' cannot survive alongside the new ones.
                If File.Exists(nf) Then
                    File.Delete(nf)
                End If
                File.Create(nf).Close()
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputType, encodeCmb(cmbInput))
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputScaleBegin, String.Format("{0}", nudInizioScalaIngresso1.Value))
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputScaleEnd, String.Format("{0}", nudFineScalaIngresso1.Value))
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputTypeMeas, encodeCmb(cmbFili))
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputRej, encodeCmb(cmbRej))
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputRes, encodeCmb(cmbRes))
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputNTCR25, String.Format("{0}", numNTCR25.Value))
                clsINI.INI_SCRIVI(nf, sezInput, KeyInputNTCB, String.Format("{0}", numNTCB.Value))

                clsINI.INI_SCRIVI(nf, sezOutput, KeyOutputScaleBegin, String.Format("{0}", nudOutInizioScala.Value))
                clsINI.INI_SCRIVI(nf, sezOutput, KeyOutputScaleEnd, String.Format("{0}", nudOutFineScala.Value))
                clsINI.INI_SCRIVI(nf, sezOutput, KeyOutputInf, String.Format("{0}", numOutInf.Value))
                clsINI.INI_SCRIVI(nf, sezOutput, KeyOutputSup, String.Format("{0}", numOutSup.Value))
                clsINI.INI_SCRIVI(nf, sezOutput, KeyOutputFault, String.Format("{0}", numOutFault.Value))
                clsINI.INI_SCRIVI(nf, sezOutput, KeyOutputFilter, encodeCmb(cmbOutFiltro))
                clsINI.INI_SCRIVI(nf, sezOutput, KeyOutputLin, encodeCmb(cmbOutLin))

                clsINI.INI_SCRIVI(nf, sezAlarm, KeyAlarmValue, String.Format("{0}", numAllarme.Value))
                clsINI.INI_SCRIVI(nf, sezAlarm, KeyAlarmIst, String.Format("{0}", numAllarmeIsteresi.Value))
                clsINI.INI_SCRIVI(nf, sezAlarm, KeyAlarmTimeON, String.Format("{0}", numAllarmeTempoScatto.Value))
                clsINI.INI_SCRIVI(nf, sezAlarm, KeyAlarmTimeOFF, String.Format("{0}", numAllarmeTempoRientro.Value))
                clsINI.INI_SCRIVI(nf, sezAlarm, KeyAlarmType1, encodeCmb(cmbAllarmeTipo))
                clsINI.INI_SCRIVI(nf, sezAlarm, KeyAlarmType2, encodeCmb(cmbAllarmeTipo2))
                clsINI.INI_SCRIVI(nf, sezAlarm, KeyAlarmFault, encodeCmb(cmbAllarmeFault))

                ' The output type is stored in the alarm section, and loadCfgFromFile reads it
                ' from that same section. Both sides must change together.
                clsINI.INI_SCRIVI(nf, sezAlarm, KeyOutputType, encodeCmb(cmbOutTipo))

            End If

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try

    End Sub
    ''' <summary>
    ''' Encodes a combo as its item text, a comma, and its index: item "X" at index 2 gives "X,2". A
    ''' combo with no selection (index -1) makes the item lookup throw.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Return CStr(c.Items(c.SelectedIndex)) + "," + String.Format("{0}", c.SelectedIndex)
    End Function
    ''' <summary>
    ''' Restores by index only: the text after the first comma is converted implicitly to an
    ''' integer, so "X,2" selects index 2 whatever the item text now is. A string without a comma is
    ''' used whole, and an empty one fails conversion and throws.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, ByVal s As String)
        Dim v As String
        v = s.Substring(s.IndexOf(",") + 1)
        c.SelectedIndex = v
    End Sub
    ''' <summary>
    ''' After a file is chosen and loaded, the wizard moves to step 9; Back from step 9 leads to
    ''' step 8.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim ld As New OpenFileDialog
            ld.CheckFileExists = True
            ld.Multiselect = False
            ld.Title = My.Resources.SelLoadFile
            ld.InitialDirectory = wkdir
            If tipo = tipoZ109.Z109REG2 Then
                ld.Filter = "(*.z109reg2) | *.z109reg2"
            ElseIf tipo = tipoZ109.Z109UI2 Then
                ld.Filter = "(*.z109ui2) | *.z109ui2"
            ElseIf tipo = tipoZ109.Z109PT2 Then
                ld.Filter = "(*.z109pt2) | *.z109pt2"
            ElseIf tipo = tipoZ109.Z109TC2 Then
                ld.Filter = "(*.z109tc2) | *.z109tc2"
            ElseIf tipo = tipoZ109.Z109REGBP Then
                ld.Filter = "(*.z109regbp | *.z109regbp"
            Else
                ld.Filter = "(*.z109reg1) | *.z109reg1"
            End If

            If ld.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim nf As String = ld.FileName
                loadCfgFromFile(nf)
                stato = 9
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the default INI file by tipo, with Z109REG1 as the fallback for any other value, and
    ''' loads it through loadCfgFromFile. Load errors are reported with the default-file message.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            Dim devFile As String
            If tipo = tipoZ109.Z109REG2 Then
                devFile = default_ini_reg2
            ElseIf tipo = tipoZ109.Z109UI2 Then
                devFile = default_ini_ui2
            ElseIf tipo = tipoZ109.Z109PT2 Then
                devFile = default_ini_pt2
            ElseIf tipo = tipoZ109.Z109TC2 Then
                devFile = default_ini_tc2
            ElseIf tipo = tipoZ109.Z109REGBP Then
                devFile = default_ini_bp
            Else
                devFile = default_ini_reg1
            End If
            loadCfgFromFile(devFile)

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the controls from an INI file, converting each read string implicitly. There is no Try
    ''' here, so any bad value throws to the caller; both callers catch and report it.
    ''' </summary>
    Private Sub loadCfgFromFile(ByVal f As String)

        decodeCmb(cmbInput, clsINI.INI_LEGGI(f, sezInput, KeyInputType, ""))
        ' The output type is decoded early because its index sets the end-scale maximum below.
        ' That maximum has to be in place before the end-scale value is assigned.
        decodeCmb(cmbOutTipo, clsINI.INI_LEGGI(f, sezAlarm, KeyOutputType, ""))
        nudInizioScalaIngresso1.Value = clsINI.INI_LEGGI(f, sezInput, KeyInputScaleBegin, "")
        nudFineScalaIngresso1.Value = clsINI.INI_LEGGI(f, sezInput, KeyInputScaleEnd, "")
        decodeCmb(cmbFili, clsINI.INI_LEGGI(f, sezInput, KeyInputTypeMeas, ""))
        decodeCmb(cmbRej, clsINI.INI_LEGGI(f, sezInput, KeyInputRej, ""))
        decodeCmb(cmbRes, clsINI.INI_LEGGI(f, sezInput, KeyInputRes, ""))
        numNTCR25.Value = clsINI.INI_LEGGI(f, sezInput, KeyInputNTCR25, "")
        numNTCB.Value = clsINI.INI_LEGGI(f, sezInput, KeyInputNTCB, "")

        nudOutInizioScala.Value = clsINI.INI_LEGGI(f, sezOutput, KeyOutputScaleBegin, "")
        numOutInf.Value = clsINI.INI_LEGGI(f, sezOutput, KeyOutputInf, "")
        ' A NumericUpDown throws when given a Value above its Maximum. With output type index 1
        ' the end scale may reach 21; otherwise it is limited to 10.5.
        If cmbOutTipo.SelectedIndex = 1 Then
            nudOutFineScala.Maximum = 21
        Else
            nudOutFineScala.Maximum = 10.5
        End If

        nudOutFineScala.Value = clsINI.INI_LEGGI(f, sezOutput, KeyOutputScaleEnd, "")
        numOutSup.Value = clsINI.INI_LEGGI(f, sezOutput, KeyOutputSup, "")
        numOutFault.Value = clsINI.INI_LEGGI(f, sezOutput, KeyOutputFault, "")
        decodeCmb(cmbOutFiltro, clsINI.INI_LEGGI(f, sezOutput, KeyOutputFilter, ""))
        decodeCmb(cmbOutLin, clsINI.INI_LEGGI(f, sezOutput, KeyOutputLin, ""))

        numAllarme.Value = clsINI.INI_LEGGI(f, sezAlarm, KeyAlarmValue, "")
        numAllarmeIsteresi.Value = clsINI.INI_LEGGI(f, sezAlarm, KeyAlarmIst, "")
        numAllarmeTempoScatto.Value = clsINI.INI_LEGGI(f, sezAlarm, KeyAlarmTimeON, "")
        numAllarmeTempoRientro.Value = clsINI.INI_LEGGI(f, sezAlarm, KeyAlarmTimeOFF, "")
        decodeCmb(cmbAllarmeTipo, clsINI.INI_LEGGI(f, sezAlarm, KeyAlarmType1, ""))
        decodeCmb(cmbAllarmeTipo2, clsINI.INI_LEGGI(f, sezAlarm, KeyAlarmType2, ""))
        decodeCmb(cmbAllarmeFault, clsINI.INI_LEGGI(f, sezAlarm, KeyAlarmFault, ""))

        ' Keeps copies of the five output values in the tmp_ fields. With output type index 1 they
        ' are halved, so an end scale of 20 is stored as 10; otherwise they are copied unchanged.
        If cmbOutTipo.SelectedIndex = 1 Then
            tmp_nudOutInizioScala = nudOutInizioScala.Value / 2
            tmp_numOutInf = numOutInf.Value / 2
            tmp_nudOutFineScala = nudOutFineScala.Value / 2
            tmp_numOutSup = numOutSup.Value / 2
            tmp_numOutFault = numOutFault.Value / 2
        Else
            tmp_nudOutInizioScala = nudOutInizioScala.Value
            tmp_numOutInf = numOutInf.Value
            tmp_nudOutFineScala = nudOutFineScala.Value
            tmp_numOutSup = numOutSup.Value
            tmp_numOutFault = numOutFault.Value
        End If

    End Sub
    ''' <summary>
    ''' Enters the test step (10) with the test combos on their first entries, then starts Timer4.
    ''' Back from step 10 stops it.
    ''' </summary>
    Private Sub btnTestCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click

        stato = 10
        nuovaTab()

        btnAvanti.Enabled = False
        btnIndietro.Enabled = True

        cmbTestAM.SelectedIndex = 0
        cmbTestOutTipo.SelectedIndex = 0
        cmbTestRele.SelectedIndex = 0

        ' oldAM and oldRele are reset to -1 before Timer4 starts.
        oldAM = -1
        oldRele = -1
        Timer4.Start()
    End Sub
    ''' <summary>
    ''' Splits v into two 16-bit words, high word first: 70000 gives 70000 \ 65536 = 1 and 70000 Mod
    ''' 65536 = 4464. reply must have room at ind and ind + 1.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ 65536
        reply(ind + 1) = v Mod 65536
    End Sub
End Class
