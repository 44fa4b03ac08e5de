' Drives a step-by-step setup wizard for a Modbus instrument and offers a live test of a connected
' unit. The integer stato holds the current step: each button handler sets it, enables or disables
' the back and next buttons and calls nuovaTab to show that step, and showHelp reuses it as its
' help keyword. Three timers do the background work, and every path back to the start screen stops
' them. Timer2 refreshes the list of serial ports, Timer3 runs the automatic search, and Timer4
' polls the unit and writes the manual test values. Language, working folder and update source are
' read from an INI file through clsINI.
Imports System.Threading
Imports System.Globalization
Imports System.IO

Partial Public Class Procedura_guidata

    ''' <summary>
    ''' Serial port wrapper. It is handed to mRtu through Modbus_setSerial on every Timer4 tick,
    ''' before any register is read or written.
    ''' </summary>
    Dim mCom As New clsSeriale()
    Dim mRtu As New clsModbus()

    ''' <summary>
    ''' Starts as an empty array, not Nothing, so code that walks it sees zero tabs rather than a
    ''' null reference.
    ''' </summary>
    Dim tabs() As TabPage = {}

    ''' <summary>
    ''' Current wizard step. The handlers here set it to 1 (not connected), 6, 7, 8, 11 and 17. Its
    ''' decimal text is also the key that showHelp looks up.
    ''' </summary>
    Dim stato As Int32 = 0

    Dim inifile As String

    ''' <summary>
    ''' Section name for the input group. Each Key* string below it is a key name within that
    ''' section.
    ''' </summary>
    Dim sezInput As String = "INPUT"
    Dim KeyInputType As String = "TYPE"
    Dim KeyInputScaleBegin As String = "SCALEBEGIN"
    Dim KeyInputScaleEnd As String = "SCALEEND"
    Dim KeyInputTypeMeas As String = "MEASURE"
    Dim KeyInputRej As String = "REJECT"
    Dim KeyInputRes As String = "RESOLUTION"
    Dim KeyInputNTCR25 As String = "NTCR25"
    Dim KeyInputNTCB As String = "NTCB"

    ''' <summary>
    ''' Section name and key names for the output group. They reuse some key texts from the input
    ''' group (SCALEBEGIN, SCALEEND), which is only possible because they sit in a different
    ''' section.
    ''' </summary>
    Dim sezOutput As String = "OUTPUT"
    Dim KeyOutputScaleBegin As String = "SCALEBEGIN"
    Dim KeyOutputInf As String = "INF"
    Dim KeyOutputScaleEnd As String = "SCALEEND"
    Dim KeyOutputSup As String = "SUP"
    Dim KeyOutputFault As String = "FAULT"
    Dim KeyOutputFilter As String = "FILTER"
    Dim KeyOutputLin As String = "LIN"
    Dim KeyOutputType As String = "OUTTYPE"

    ''' <summary>
    ''' Section name and key names for the alarm group.
    ''' </summary>
    Dim sezAlarm As String = "ALARM"
    Dim KeyAlarmValue As String = "VALUE"
    Dim KeyAlarmIst As String = "HYSTERESIS"
    Dim KeyAlarmTimeON As String = "TIMEON"
    Dim KeyAlarmTimeOFF As String = "TIMEOFF"
    Dim KeyAlarmType1 As String = "TYPE1"
    Dim KeyAlarmType2 As String = "TYPE2"
    Dim KeyAlarmFault As String = "FAULT"

    ''' <summary>
    ''' Declared with upper bound -1, so it starts as an empty array, and dimVALIS starts at a count
    ''' of zero.
    ''' </summary>
    Dim VALIs(-1) As Int32
    Dim dimVALIS As Int32 = 0


    ''' <summary>
    ''' Closing only goes ahead when the user confirms the end-of-program message. Otherwise
    ''' e.Cancel keeps the form open.
    ''' </summary>
    Sub Procedura_guidata_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The culture is set on the current thread before InitializeComponent so that the form's
    ''' resources load in the saved language.
    ''' </summary>
    Public Sub New()

        ' The settings file is Documents\Dratefen\Easy_Z_109\Easy_Z_109.ini.
        inifile = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        inifile = System.IO.Path.Combine(inifile, "Dratefen")
        inifile = System.IO.Path.Combine(inifile, "Easy_Z_109")
        inifile = System.IO.Path.Combine(inifile, "Easy_Z_109.ini")

        Try
            ' The language code comes from the general section, and "en" is used when the key is
            ' absent.
            cult = clsINI.INI_LEGGI(inifile, sezGenerale, keyLang, "en")

            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)

        Catch ex As Exception
            ' Runs when the INI read or CreateSpecificCulture throws, for example on an unknown
            ' culture code. Both cultures then fall back to English so the form can still build.
            cult = "en"
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere qualsiasi inizializzazione dopo la chiamata a InitializeComponent().

        'non flickera + veloce
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint _
                    Or ControlStyles.EnableNotifyMessage _
                    Or ControlStyles.OptimizedDoubleBuffer, True)

        ' UpdateStyles applies the double-buffer and user-paint flags set just above, which would
        ' otherwise have no effect until the next style refresh.
        Me.UpdateStyles()

    End Sub

    ''' <summary>
    ''' Working folder chosen by the user. It is reloaded from the INI file each time the chooser
    ''' opens, so this field only mirrors the saved value.
    ''' </summary>
    Dim wkdir As String = ""

    ''' <summary>
    ''' Cerca la cartella di lavoro...
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)

        'visualizza dialog di ricerca wkdir
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        ' The dialog opens on the saved folder. With an empty saved value it opens on its default
        ' location.
        Dim folder As New System.Windows.Forms.FolderBrowserDialog
        folder.Description = My.Resources.WorkDir
        folder.SelectedPath = wkdir

        If folder.ShowDialog = DialogResult.OK Then
            wkdir = folder.SelectedPath
            ' The new folder is written back only when the user presses OK. Cancel leaves both the
            ' field and the INI file unchanged.
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If

    End Sub

    '''<summary>
    '''Stoppa processo autodiscovery
    '''</summary>
    Private Sub btnStopRicAut_Click(sender As System.Object, e As System.EventArgs) Handles btnStopRicAut.Click
        ' Stopping Timer3 first prevents another search tick from running after the wizard has
        ' returned to the not-connected step.
        Timer3.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        ' Unlike the Home button, this path leaves both navigation buttons disabled on the start
        ' step.
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
    End Sub

    '''<summary>
    '''Visualizza help
    '''</summary>
    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonHome.Click

        ' All three timers are stopped before stato changes. This keeps polling, search or port
        ' refresh from acting on a step that is no longer shown.
        Timer4.Stop() 'termina monitoring letture modbus variabili
        Timer3.Stop() 'termina autodiscovery
        Timer2.Stop() 'refresh lista porte modbus

        stato = 1       'Go to state 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True
        nuovaTab()    'leggi stato e visualizza


    End Sub

    ''' <summary>
    ''' Takes the second, third and fourth characters as one digit each for major, minor and build.
    ''' For example, "v106" becomes 1.0.6.0. Multi-digit parts cannot be represented, and a string
    ''' shorter than four characters makes Substring throw.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As Version
        Return New Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)
    End Function

    ''' <summary>
    ''' Controlla versione
    ''' </summary>
    Private Sub checkVersione()
        ' vers stays Nothing when the feed has no version text. Version.CompareTo(Nothing) returns
        ' a positive value, so that case takes the up-to-date branch.
        Dim vers As Version = Nothing
        Dim url As String = ""

        Try
            'vers=v106
            Dim updurl As String = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            ' The feed address is read from the INI file. XmlTextReader accepts a file path or
            ' URL, and setting XmlResolver to Nothing stops it from resolving external resources
            ' such as DTDs.
            Using updtext As New Xml.XmlTextReader(updurl)
                updtext.XmlResolver = Nothing

                updtext.MoveToContent()
                Dim name As String = ""
                ' The feed is parsed only when its root element name matches the name stored in
                ' the INI file. Otherwise vers and url stay empty.
                If updtext.NodeType = Xml.XmlNodeType.Element _
                        And updtext.Name = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then

                    ' Each element start remembers its name, and the next text node is assigned by
                    ' that name. Nested or repeated elements therefore overwrite the earlier
                    ' value, and the last one wins.
                    While updtext.Read
                        If updtext.NodeType = Xml.XmlNodeType.Element Then
                            name = updtext.Name
                        Else
                            If updtext.NodeType = Xml.XmlNodeType.Text And updtext.HasValue Then
                                If name = "version" Then
                                    vers = convertVersionDratefen(updtext.Value)
                                ElseIf name = "url" Then
                                    url = updtext.Value
                                End If
                            End If
                        End If

                    End While
                End If
            End Using

            ' Compares the running assembly version with the feed version. The download page opens
            ' only when the feed is newer and the user confirms.
            If System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.CompareTo(vers) < 0 Then
                If visualizzaConfermaMsg(My.Resources.nuovaVersione) Then System.Diagnostics.Process.Start(url)
            Else
                visualizzaMsg(My.Resources.versioneAggiornata)
            End If

        Catch ex As Exception
            ' Any failure in reading the INI file, fetching or parsing the feed, or parsing the
            ' version lands here as a single update error message.
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Visualizza help.
    ''' </summary>
    Private Sub showHelp()

        ' The help file is looked up next to the executable, not in the working folder.
        Dim pathHelp As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), My.Resources.HelpFile)

        Try
            Dim keyword As String
            ' The section is the help section name plus the culture code, and the key is the step
            ' number. For example, step 8 in English reads key "8" from sezHelp & "en". A missing
            ' key yields an empty keyword.
            keyword = clsINI.INI_LEGGI(inifile, sezHelp & cult, String.Format("{0}", stato), "")

            Help.ShowHelp(Me, pathHelp, HelpNavigator.KeywordIndex, keyword)
        Catch ex As Exception
            ' If the keyword lookup or the keyword-based call throws, the help file opens at its
            ' default page instead.
            Help.ShowHelp(Me, pathHelp)
        End Try

    End Sub

    ''' <summary>
    ''' Timer 2 Condiviso - Azione di aggiornamento Combo COM
    ''' </summary>
    Private Sub Timer2_action()
        Try
            Dim current As Object = cmbModbusCom.SelectedItem
            Dim ports() As String = mCom.Get_Serial()

            ' Ports are listed in descending order, and the previous selection is restored by
            ' name. Any exception is swallowed so that the periodic refresh keeps running.
            Array.Sort(ports)
            ' Sort is textual, so COM1, COM3 and COM10 sort as COM1, COM10, COM3, and after the
            ' reverse they list as COM3, COM10, COM1.
            Array.Reverse(ports)

            cmbModbusCom.Items.Clear()
            For i As Int32 = 0 To ports.Length - 1
                cmbModbusCom.Items.Add(ports(i))
            Next

            If ports.Length > 0 Then
                ' The previous selection is restored by value. If that port has disappeared, it
                ' cannot be matched among the new items.
                cmbModbusCom.SelectedItem = current
            End If

        Catch ex As Exception

        End Try
    End Sub

    '''<summary>
    '''Timer 2 Condiviso - Azione di aggiornamento Combo COM
    '''</summary>
    Private Sub Timer2_Tick_1(sender As Object, e As System.EventArgs) Handles Timer2.Tick
        ' Runs the same refresh that the manual search and send handlers call directly before
        ' starting this timer.
        Timer2_action()
    End Sub

    '''<summary>
    '''Bottone cambio parametri di configurazione
    '''</summary>
    Private Sub btnModCfg_Click(sender As System.Object, e As System.EventArgs) Handles btnModCfg.Click
        ' Step 8 opens the configuration edit. Only back is enabled, so leaving goes through the
        ' back button or ButtonTornaMenuCfg, which returns to step 7.
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Cambia lingua/cultura
    ''' </summary>
    Private Sub LinguaToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        cambiaLingua(True)
    End Sub

    ''' <summary>
    ''' Controallo aggiornamento software
    ''' </summary>
    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        checkVersione()
    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub btnRicercaMan_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaMan.Click
        ' Step 11 is manual port selection. The port list is filled once right away, so the combo
        ' is not empty while waiting for the first Timer2 tick, and the wizard is switched to
        ' online mode.
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    Private Sub btn_sendClone_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub btnSendMultipleStrum_Click(sender As System.Object, e As System.EventArgs) Handles btnSendMultipleStrum.Click
        ' Step 17 is the multi-instrument send step, and only back is enabled there.
        stato = 17
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    Private Sub nudInizioScala1_ValueChanged(sender As System.Object, e As System.EventArgs)
        ' Every scale start or end change for inputs 1 to 8 goes through the same stato4 call,
        ' which refreshes the output step as a whole.
        stato4()
    End Sub


    Private Sub nudFineScala1_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudInizioScala2_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudFineScala2_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudInizioScala3_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudFineScala3_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudInizioScala4_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudFineScala4_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudInizioScala5_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudFineScala5_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudInizioScala6_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudFineScala6_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudInizioScala7_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudFineScala7_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudInizioScala8_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub nudFineScala8_ValueChanged(sender As System.Object, e As System.EventArgs)
        stato4()
    End Sub

    Private Sub Btn_InviaCfg_Click(sender As System.Object, e As System.EventArgs) Handles Btn_InviaCfg.Click
        ' In offline mode, ricercaOffline is tried first. If it returns False, the send is
        ' abandoned and the wizard moves to step 6 with a live port refresh so a unit can be
        ' chosen.
        If offline Then
            'invio in parallelo
            If Not ricercaOffline() Then
                stato = 6
                ' stato6 runs before nuovaTab, so the step's data is prepared before the tab is
                ' shown.
                stato6()
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                Timer2_action()
                Timer2.Start()
                Exit Sub
            End If
        End If
        'resetta la progress bar
        pBar1.Value = 0
        ' The progress bar is reset and shown around sendModbus, which receives it to report
        ' progress. It is reset and hidden afterwards whatever sendModbus did with it.
        pBar1.Visible = True

        sendModbus(pBar1, True)

        pBar1.Value = 0
        pBar1.Visible = False

    End Sub

    Private Sub ComboBoxIN1Type_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbInput.SelectedIndexChanged
        stato3()
    End Sub

    ''' <summary>
    ''' Maps a signed 16-bit value onto 0 to 65535 by adding 65536 to negatives. For example, -1
    ''' becomes 65535 and -32768 becomes 32768. Input outside the 16-bit range is not checked.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Int32) As Int32
        If val < 0 Then
            Return 65536 + val
        End If
        Return val
    End Function

    ''' <summary>
    ''' Inverse of Int32_To_UnsignedShort: a register value with bit 15 set is read as negative. For
    ''' example, 65535 becomes -1 and 32768 becomes -32768, while 32767 stays unchanged.
    ''' </summary>
    Private Function getint(ByVal val As Int32) As Int32
        If (val And 32768) <> 0 Then
            Return val - 65536
        Else
            Return val
        End If
    End Function


    Private Sub cmbOutTipo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbOutTipo.SelectedIndexChanged
        stato4()
    End Sub

    Private Sub btnOfflineZ109REG2_Click(sender As System.Object, e As System.EventArgs) Handles btnOfflineZ109REG2.Click
        ' The model is set before setInputCombo so that the input list matches that model, and
        ' only then is the wizard put in offline mode.
        tipo = tipoZ109.Z109REG2
        setInputCombo()
        setOffline(True)
    End Sub

    Private Sub btnOfflineZ109UI2_Click(sender As System.Object, e As System.EventArgs) Handles btnOfflineZ109UI2.Click
        tipo = tipoZ109.Z109UI2
        setInputCombo()
        setOffline(True)
    End Sub

    Private Sub btnOfflineZ109PT2_Click(sender As System.Object, e As System.EventArgs) Handles btnOfflineZ109PT2.Click
        tipo = tipoZ109.Z109PT2
        setInputCombo()
        setOffline(True)
    End Sub

    Private Sub btnOfflineZ109TC2_Click(sender As System.Object, e As System.EventArgs) Handles btnOfflineZ109TC2.Click
        tipo = tipoZ109.Z109TC2
        setInputCombo()
        setOffline(True)
    End Sub

    Dim ra_values() = New String() {"0,0,1-15", "4,0,1-15", "2,0,1-15", "6,0,1-15"}

    Dim ra_index As Int32 = 0
    Dim ra_addr As Int32 = 0
    Dim ra_addr_max As Int32 = 0
    Dim ra_total As Int32 = 0
    Dim ra_tent As Int32 = 0
    Dim ra_newAddr As Boolean = True

    ''' <summary>
    ''' True while configuring without a connected unit. Btn_InviaCfg_Click checks it to decide
    ''' whether a unit search is needed before sending.
    ''' </summary>
    Dim offline As Boolean = False

    ''' <summary>
    ''' Keeps the fault value at or below the upper limit, and the upper limit at or above the lower
    ''' limit. For example, inf 4, sup 3, fault 5 first sets fault to 3 and then raises sup to 4.
    ''' Each assignment fires a ValueChanged handler that calls this method again, and the repeat
    ''' call finds nothing left to change.
    ''' </summary>
    Private Sub aggiornaUscita()
        If numOutFault.Value > numOutSup.Value Then
            numOutFault.Value = numOutSup.Value
        End If
        If numOutSup.Value < numOutInf.Value Then
            numOutSup.Value = numOutInf.Value
        End If

    End Sub

    Private Sub nudOutInizioScala_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudOutInizioScala.ValueChanged

    End Sub

    Private Sub numOutInf_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numOutInf.ValueChanged
        aggiornaUscita()
    End Sub

    Private Sub nudOutFineScala_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudOutFineScala.ValueChanged

    End Sub

    Private Sub numOutSup_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numOutSup.ValueChanged
        aggiornaUscita()
    End Sub

    Private Sub numOutFault_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numOutFault.ValueChanged
        aggiornaUscita()
    End Sub

    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick

        Try


            'recupera gli ultimi parametri
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), 9600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = 1
            mRtu.Timeout = 1000

            ' When the unit no longer answers, polling stops and the wizard returns to the
            ' not-connected step with both navigation buttons disabled.
            If Not (checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), 9600, 0, 1)) Then
                Timer4.Stop()
                visualizzaMsg(My.Resources.CambioParModbus)
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                btnAvanti.Enabled = False
                btnIndietro.Enabled = False
                nuovaTab()
            End If

            'chiude la seriale
            If (mCom.Serial_isOpen) Then
                mCom.Serial_Close()
            End If

            pBarReading.Value = 0

            Dim R() As Int32
            ' R holds one register starting at 1 (status flags). S holds nine registers starting
            ' at 9, indexed 0 to 8 below. U holds two registers starting at 21.
            R = mRtu.Read_Holding_Registers(1, 1)
            pBarReading.Value = 20


            Dim S() As Int32
            S = mRtu.Read_Holding_Registers(9, 9)
            pBarReading.Value = 40
            'legge ultima configurazione
            Dim U() As Int32
            U = mRtu.Read_Holding_Registers(21, 2)

            ' The input type is the low byte of U(0) minus 1, so a stored 1 means type 0. The same
            ' index selects the type's text in cmbInput through toIndexIN.
            Dim TYP As Int32 = (U(0) And 255) - 1
            tbTipoIng1.Text = cmbInput.Items(toIndexIN(TYP))
            Dim misura As Double
            ' Types 0 to 2 scale S(0) from 0 to 10000 onto the range S(6) to S(5). For example,
            ' S(6)=0, S(5)=100 and S(0)=5000 give 50. Type 15 divides by 100, and every other type
            ' divides by 10, so S(0)=235 reads 23.5.
            If (TYP >= 0) And (TYP <= 2) Then
                misura = getint(S(6)) + (getint(S(0)) / 10000) * (getint(S(5)) - getint(S(6)))
            Else
                If TYP = 15 Then
                    misura = getint(S(0)) / 100.0
                Else
                    misura = getint(S(0)) / 10.0
                End If
            End If

            If TYP = 0 Then
                tbMisuraScalata1.Text = String.Format("{0} mV", misura)
            Else
                If TYP = 1 Then
                    tbMisuraScalata1.Text = String.Format("{0} Ohm", misura)
                Else
                    If TYP = 2 Then
                        tbMisuraScalata1.Text = String.Format("{0} uA", misura)
                    Else
                        If TYP = 15 Then
                            tbMisuraScalata1.Text = String.Format("{0} %", misura)
                        Else
                            tbMisuraScalata1.Text = String.Format("{0} �C", misura)
                        End If
                    End If
                End If
            End If

            pBarReading.Value = 60

            ' Each LED follows one bit of R(0): 256 overflow, 512 underflow, 1024 burnout and 32
            ' alarm. Mask 28 covers bits 4, 8 and 16, so any one of them lights the internal-error
            ' LED.
            If (R(0) And 256) <> 0 Then
                picLedErroreOverflow.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreOverflow.BackgroundImage = My.Resources.led_spento
            End If
            If (R(0) And 512) <> 0 Then
                picLedErroreUnderflow.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreUnderflow.BackgroundImage = My.Resources.led_spento
            End If
            If (R(0) And 1024) <> 0 Then
                picLedErroreBurnout.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreBurnout.BackgroundImage = My.Resources.led_spento
            End If
            If (R(0) And 32) <> 0 Then
                picLedErroreAllarme.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreAllarme.BackgroundImage = My.Resources.led_spento
            End If
            If (R(0) And 28) <> 0 Then
                picLedErroreInterno.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreInterno.BackgroundImage = My.Resources.led_spento
            End If

            ' The low eight bits of S(4) mirror switch bank SW2 positions 1 to 8, and bits 256 to
            ' 2048 mirror SW1 positions 1 to 4.
            If (S(4) And 1) <> 0 Then
                dipTest_SW2_1.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_1.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 2) <> 0 Then
                dipTest_SW2_2.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_2.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 4) <> 0 Then
                dipTest_SW2_3.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_3.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 8) <> 0 Then
                dipTest_SW2_4.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_4.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 16) <> 0 Then
                dipTest_SW2_5.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_5.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 32) <> 0 Then
                dipTest_SW2_6.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_6.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 64) <> 0 Then
                dipTest_SW2_7.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_7.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 128) <> 0 Then
                dipTest_SW2_8.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW2_8.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 256) <> 0 Then
                dipTest_SW1_1.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW1_1.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 512) <> 0 Then
                dipTest_SW1_2.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW1_2.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 1024) <> 0 Then
                dipTest_SW1_3.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW1_3.BackgroundImage = My.Resources.dip_generic_off
            End If
            If (S(4) And 2048) <> 0 Then
                dipTest_SW1_4.BackgroundImage = My.Resources.dip_generic_on
            Else
                dipTest_SW1_4.BackgroundImage = My.Resources.dip_generic_off
            End If

            Dim RTES(1) As Int32

            ' Index 0 is automatic mode. Bit 16384 is cleared in the status value to write (49151
            ' keeps every other bit), and the output box turns read-only and shows the live output
            ' read back from S(1).
            If (cmbTestAM.SelectedIndex = 0) Then
                cmbTestRele.Visible = False
                lblTestRele.Visible = False
                RTES(0) = (R(0) And 49151)

                numTestOut.Enabled = False
                If (cmbTestOutTipo.SelectedIndex = 0) Then
                    Dim value As Double
                    If tipo <> tipoZ109.Z109REGBP Then
                        ' The output is S(1) minus the offset S(3), divided by 800 per volt. For
                        ' example, S(1)=4800 and S(3)=800 give 5.0 V. The Z109REGBP model is
                        ' bipolar: it subtracts a further 4000 and uses 400 per volt.
                        value = (S(1) - S(3)) / 800.0
                    Else
                        value = (S(1) - 4000 - S(3)) / 400.0
                    End If
                    numTestOut.Value = value
                    lblTestOut.Text = "V"
                Else
                    Dim value As Double
                    If tipo <> tipoZ109.Z109REGBP Then
                        value = (S(1) - S(3)) / 800.0
                    Else
                        value = (S(1) - 4000 - S(3)) / 400.0
                    End If
                    ' The current reading is the same scaled value doubled. For example, 5.0 from
                    ' the voltage formula shows as 10 mA.
                    numTestOut.Value = value * 2.0
                    lblTestOut.Text = "mA"
                End If
            Else
                cmbTestRele.Visible = True
                lblTestRele.Visible = True
                numTestOut.Enabled = True
                ' Any other index is manual mode. Bit 16384 is set, and the typed output value is
                ' turned into a register value for register 10.
                RTES(0) = (R(0) Or 16384)
                If (tipo <> tipoZ109.Z109REGBP) Then
                    If (cmbTestOutTipo.SelectedIndex = 0) Then
                        ' On unipolar models, a value outside 0 to 10.5 V or 0 to 21 mA is reset
                        ' to 0 rather than clamped.
                        If (numTestOut.Value < 0 Or numTestOut.Value > 10.5) Then
                            numTestOut.Value = 0
                        End If
                    Else
                        If (numTestOut.Value < 0 Or numTestOut.Value > 21.0) Then
                            numTestOut.Value = 0
                        End If
                    End If
                    RTES(1) = numTestOut.Value
                    If (cmbTestOutTipo.SelectedIndex = 0) Then
                        ' Inverse of the reading formula. For example, 5 V gives 5*800+S(3), and
                        ' 10 mA gives 10*400+S(3), so both land on the same register value.
                        RTES(1) = CInt(numTestOut.Value * 800) + S(3)
                        lblTestOut.Text = "V"
                    Else
                        RTES(1) = CInt(numTestOut.Value * 400) + S(3)
                        lblTestOut.Text = "mA"
                    End If
                Else
                    ' The bipolar model clamps to plus or minus 10.5 V or 21 mA instead of
                    ' resetting.
                    If (cmbTestOutTipo.SelectedIndex = 0) Then
                        If (numTestOut.Value < -10.5) Then
                            numTestOut.Value = -10.5
                        End If
                        If (numTestOut.Value > 10.5) Then
                            numTestOut.Value = 10.5
                        End If
                    Else
                        If (numTestOut.Value < -21) Then
                            numTestOut.Value = -21
                        End If
                        If (numTestOut.Value > 21) Then
                            numTestOut.Value = 21
                        End If
                    End If
                    RTES(1) = numTestOut.Value
                    If (cmbTestOutTipo.SelectedIndex = 0) Then
                        ' Bipolar encoding puts zero at S(3)+4000, with 400 per volt or 200 per
                        ' mA. For example, -5 V gives -2000+S(3)+4000.
                        RTES(1) = CInt(numTestOut.Value * 400) + S(3) + 4000
                        lblTestOut.Text = "V"
                    Else
                        RTES(1) = CInt(numTestOut.Value * 200) + S(3) + 4000
                        lblTestOut.Text = "mA"
                    End If
                End If
                ' Relay index 1 sets bit 32 in the status value to write, and any other index
                ' clears it (65503 keeps every other bit).
                If (cmbTestRele.SelectedIndex = 1) Then
                    RTES(0) = RTES(0) Or 32
                Else
                    RTES(0) = RTES(0) And 65503
                End If
            End If
            pBarReading.Value = 80

            Dim val() As Integer

            ' Register 1 is written only when the mode or relay selection differs from the last
            ' one written, so each tick does not resend an unchanged status value.
            If oldAM <> cmbTestAM.SelectedIndex Or oldRele <> cmbTestRele.SelectedIndex Then
                oldAM = cmbTestAM.SelectedIndex
                oldRele = cmbTestRele.SelectedIndex
                val = mRtu.Write_Single_Register(1, RTES(0))
                ' An empty reply to a write is treated as a lost connection, handled the same way
                ' as a failed connection check.
                If val.Length = 0 Then
                    Timer4.Stop()
                    visualizzaMsg(My.Resources.CambioParModbus)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 1
                    txtStato.Text = My.Resources.StNonConnesso
                    btnAvanti.Enabled = False
                    btnIndietro.Enabled = False
                    nuovaTab()
                End If
            End If

            If (cmbTestAM.SelectedIndex = 1) Then
                ' In manual mode the output register is rewritten on every tick, so edits to the
                ' output value reach the unit within one timer period.
                val = mRtu.Write_Single_Register(10, RTES(1))
                If val.Length = 0 Then
                    Timer4.Stop()
                    visualizzaMsg(My.Resources.CambioParModbus)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 1
                    txtStato.Text = My.Resources.StNonConnesso
                    btnAvanti.Enabled = False
                    btnIndietro.Enabled = False
                    nuovaTab()
                End If
            End If
            pBarReading.Value = 100
            mCom.Serial_Close()

        Catch ex As Exception

            ' Any exception in the tick, including a missing port selection or a short reply
            ' array, only closes the port. Polling continues on the next tick.
            If (mCom.Serial_isOpen) Then
                mCom.Serial_Close()
            End If


        End Try

    End Sub

    ''' <summary>
    ''' Reduces the main menu to the File item alone, dropping every other top-level entry.
    ''' </summary>
    Public Sub EasySetupInit()
        MenuStrip1.Items.Clear()
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem1})
    End Sub

End Class
