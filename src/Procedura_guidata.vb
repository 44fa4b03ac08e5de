' Runs a multi-page setup wizard for a serial-connected device, where the field stato selects
' which page is shown. At load, all the designed tab pages are moved into the tabs array, and only
' tabs(stato) is kept on the tab control. The Next handler advances stato based on the device type
' in tipo, then calls the matching stato3/stato4/stato5/stato6 routine to fill that page's
' controls from earlier selections, and nuovaTab swaps in the page. Input codes set in the input
' combo decide the scale units and limits, which later feed the output summary, the alarm limits
' and the dip-switch pictures. So those routines depend on being reached in wizard order, and the
' serial port in mCom is closed when the form closes.
Partial Public Class Procedura_guidata

    ''' <summary>
    ''' Section and key names passed to clsINI when reading or writing the settings file;
    ''' sezGenerale with keyWkDir is read at load, and sezGenerale with keyLang is written by
    ''' cambiaLingua.
    ''' </summary>
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"
    Public Shared keyWkDir As String = "WORKING DIR"
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"


    ''' <summary>
    ''' One default file per device type, each resolved in the executable's own folder rather than
    ''' the current directory, so the paths hold whatever directory the program is started from.
    ''' </summary>
    Public Shared default_ini_reg2 As String = IO.Path.Combine(IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.z109reg2")
    Public Shared default_ini_ui2 As String = IO.Path.Combine(IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.z109ui2")
    Public Shared default_ini_pt2 As String = IO.Path.Combine(IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.z109pt2")
    Public Shared default_ini_tc2 As String = IO.Path.Combine(IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.z109tc2")
    Public Shared default_ini_reg1 As String = IO.Path.Combine(IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.z109reg1")
    Public Shared default_ini_bp As String = IO.Path.Combine(IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.z109regbp")


#Region "messaggi"
    ''' <summary>
    ''' Shows frmVisualizzaMessaggio in mode 2, placed from this form's location and size; returns
    ''' True only when the dialog ends with OK, so Cancel or closing the window both count as a
    ''' refusal.
    ''' </summary>
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim f As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If f.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Mode 1 dialog, shown modally, so the caller resumes only after the user dismisses it.
    ''' </summary>
    Public Sub visualizzaMsg(ByVal s As String)
        Dim f As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows the user text first; when an exception is given, a second dialog follows with
    ''' ex.ToString(), which includes type, message and stack trace. Passing Nothing gives only the
    ''' first dialog.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim f As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()
        If ex IsNot Nothing Then
            Dim mf As New frmVisualizzaMessaggio(1, ex.ToString(), Me.Location, Me.Size)
            mf.ShowDialog()
        End If
    End Sub

    ''' <summary>La procedura che gestice l'evento load del Form </summary>
    Private Sub Procedura_guidata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'carica strutture
        ReDim tabs(Tab.TabCount() - 1)

        ' Each pass stores page 0 and then removes it, so the next page slides down to index 0;
        ' tabs ends up in designer order, with tabs(i) being the page for state i, and the tab
        ' control is left empty.
        For i = 0 To Tab.TabCount() - 1
            tabs(i) = Tab.TabPages(0)
            Tab.TabPages.RemoveAt(0)
        Next
        ' Only the state 0 page is shown, with an empty caption; Back starts disabled because
        ' there is no earlier state.
        stato = 0
        Tab.TabPages.Add(tabs(stato))
        Tab.TabPages(0).Text = ""
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True
        txtStato.Text = My.Resources.StNonConnesso

        Dim version As Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version()
        ' Minor and build are joined with no separator, e.g. version 1.2.3 shows "VER 1.23" and
        ' 1.2.13 shows "VER 1.213".
        Label_version.Text = String.Format("VER {0}.{1}{2}", version.Major, version.Minor, version.Build)
        'leggi working dir
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")

    End Sub

#End Region

#Region "cambio lingua"
    ''' <summary>
    ''' Opens the language selector seeded with the current culture cult; on OK the chosen culture
    ''' is only saved under keyLang, not applied to the open form, and b decides whether the user is
    ''' told a restart is needed.
    ''' </summary>
    Private Sub cambiaLingua(ByVal b As Boolean)
        Dim f As New frmSelezioneLinguaggio(cult)
        If f.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, f.cult)
            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If
    End Sub


#End Region


    ''' <summary>
    ''' Packs s two characters per 16-bit word into reply starting at index pos, first character in
    ''' the low byte. An odd length is padded with a null char so the last word is complete. Example
    ''' "ABC" becomes "ABC"+null: reply(pos) = 66*256+65 = 16961 and reply(pos+1) = 0*256+67 = 67.
    ''' reply must have room for pos plus half the padded length; an empty string writes nothing.
    ''' </summary>
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)
        If s.Length Mod 2 <> 0 Then s = s & vbNullChar
        ' s.Length / 2 is a floating division, but after the padding above the length is even, so
        ' the loop bound is a whole number.
        For i As Integer = 0 To s.Length / 2 - 1
            reply(pos + i) = Asc(s(2 * i + 1)) * 256 + Asc(s(2 * i))
        Next
    End Sub

    ''' <summary>
    ''' Shifts right by integer-dividing by 2^nr_bit, dropping the low bits, e.g. 200 shifted by 3
    ''' is 200 \ 8 = 25.
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Return valore \ Math.Pow(2, nr_bit)
    End Function

    ''' <summary>
    ''' Shifts left by multiplying by 2^nr_bit; the product is converted back to UInt32, so a result
    ''' past the UInt32 range raises OverflowException instead of losing high bits, e.g. 1 shifted
    ''' by 4 is 16.
    ''' </summary>
    Private Function Left_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Return valore * Math.Pow(2, nr_bit)
    End Function

    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the port only if it is open, so closing the form with no connection made does not
        ' call Serial_Close on a closed port.
        If (mCom.Serial_isOpen()) Then
            mCom.Serial_Close()
        End If
    End Sub


    ''' <summary>
    ''' Moves stato forward: 0 to 1, 3 to 4, 4 to 5 or 6, 5 to 6, 11 to 7 after a successful
    ''' connection and firmware check, and 12 to 7. Other states keep stato as it is. nuovaTab runs
    ''' at the end of every path, so in those states the current page is simply shown again.
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        ' On page 1 Next is disabled, so leaving that page has to be driven by the controls on it.
        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            ' stato is set before stato4 and nuovaTab because nuovaTab reads stato to pick the
            ' page.
            stato = 4
            stato4()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 4 Then
            ' Only Z109REG2 visits page 5, the alarm page filled by stato5; other types jump to
            ' page 6, the dip-switch page, where Next is disabled as the last step.
            If tipo = tipoZ109.Z109REG2 Then
                stato = 5
                stato5()
                btnAvanti.Enabled = True
                btnIndietro.Enabled = True
            Else
                stato = 6
                stato6()
                btnAvanti.Enabled = False
                btnIndietro.Enabled = True
            End If
        ElseIf stato = 5 Then
            stato = 6
            stato6()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        ElseIf stato = 11 Then
            ' The connection attempt uses the port chosen in cmbModbusCom with the fixed settings
            ' echoed in the success message (9600 baud, address 1, no parity).
            setOffline(False)
            Try
                ' With no port selected, SelectedIndex is -1 and Items(-1) throws; the Catch below
                ' then reports the device as not responding.
                If checkConnected(CStr(cmbModbusCom.Items(cmbModbusCom.SelectedIndex)), 9600, 0, 1) Then
                    'connessione � avvenuta: leggi la rev del firmware
                    If check_fw_rel(CStr(cmbModbusCom.Items(cmbModbusCom.SelectedIndex)), 9600, 0, 1) Then
                        ' Timer2 is stopped only when both the connection and the firmware check
                        ' succeed; every failure path leaves it as it was.
                        Timer2.Stop()
                        stato = 7  'messaggio di avviso di istruzione da impartire allo strumento.
                        btnAvanti.Enabled = False
                        btnIndietro.Enabled = True
                        'fw corretto.
                        visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", 1) + " Baud : 9600 No Parity")
                        showStatoConnesso()
                    Else
                        ' Firmware check failed: the wizard stays in state 11 with Next enabled,
                        ' so pressing it retries the connection.
                        visualizzaMsg(My.Resources.FwError)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True
                    End If
                Else
                    'lo strumento non risponde.
                    visualizzaMsg(My.Resources.NonConnessoaZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True
                End If

            Catch ex As Exception
                'strumento non risponde
                visualizzaMsg(My.Resources.NonConnessoaZ)
                ' The exception path changes only the status text; stato stays 11, so Next
                ' retries.
                txtStato.Text = My.Resources.StNonConnesso
            End Try
        ElseIf stato = 12 Then
            'lo strumento non � nello stato corretto, ripeti la connessione
            stato = 7
            ' State 12 goes back to state 7, the page telling the user what to do on the device,
            ' with Next disabled again.
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        End If
        ' Runs after every branch, including those that left stato unchanged.
        nuovaTab()
    End Sub


    ''' <summary>
    ''' Refills the input list for tipo. The full list used by REG2, REG1 and REGBP defines the net
    ''' input codes read elsewhere: 0 voltage, 1 resistance, 2 current, 3 NI100, 4 to 6 PT sensors,
    ''' 7 to 14 thermocouples J through N, 15 potentiometer, 16 and 17 KTY, 18 NTC. Reordering it
    ''' changes what stato3 and stato4 do. An unknown tipo leaves the combo empty.
    ''' </summary>
    Private Sub setInputCombo()
        cmbInput.Items.Clear()
        If tipo = tipoZ109.Z109REG2 Or tipo = tipoZ109.Z109REG1 Or tipo = tipoZ109.Z109REGBP Then
            cmbInput.Items.Add(My.Resources.Input_Tensione)
            cmbInput.Items.Add(My.Resources.Input_Resistenza)
            cmbInput.Items.Add(My.Resources.Input_Corrente)
            cmbInput.Items.Add("NI 100 (-60�C +250�C)")
            cmbInput.Items.Add("PT 100  (-200�C +650�C)")
            cmbInput.Items.Add("PT 500  (-200�C +650�C)")
            cmbInput.Items.Add("PT 1000  (-200�C +650�C)")
            cmbInput.Items.Add("TC J  (-210�C +1200�C)")
            cmbInput.Items.Add("TC K (-200�C +1372�C)")
            cmbInput.Items.Add("TC R (-50�C +1768�C)")
            cmbInput.Items.Add("TC S (-50�C +1768�C)")
            cmbInput.Items.Add("TC T  (-200�C +400�C)")
            cmbInput.Items.Add("TC B (0�C +1800�C)")
            cmbInput.Items.Add("TC E  (-200�C +1000�C)")
            cmbInput.Items.Add("TC N  (-200�C +1300�C)")
            cmbInput.Items.Add(My.Resources.Input_Potenziometro)
            cmbInput.Items.Add("KTY81-110  (-55�C +150�C)")
            cmbInput.Items.Add("KTY84-130  (-40�C +300�C))")
            cmbInput.Items.Add("NTC  (-50�C +300�C)")

        ElseIf tipo = tipoZ109.Z109UI2 Then
            ' UI2 lists only voltage and current, so its combo positions 0 and 1 stand for net
            ' codes 0 and 2.
            cmbInput.Items.Add(My.Resources.Input_Tensione)
            cmbInput.Items.Add(My.Resources.Input_Corrente)

        ElseIf tipo = tipoZ109.Z109PT2 Then
            ' PT2 lists net codes 3 to 6 as combo positions 0 to 3.
            cmbInput.Items.Add("NI100 (-60�C +250�C)")
            cmbInput.Items.Add("PT100  (-200�C +650�C)")
            cmbInput.Items.Add("PT500  (-200�C +650�C)")
            cmbInput.Items.Add("PT1000  (-200�C +650�C)")
        ElseIf tipo = tipoZ109.Z109TC2 Then
            ' TC2 lists net codes 7 to 14 as combo positions 0 to 7.
            cmbInput.Items.Add("TC J  (-210�C +1200�C)")
            cmbInput.Items.Add("TC K (-200�C +1372�C)")
            cmbInput.Items.Add("TC R (-50�C +1768�C)")
            cmbInput.Items.Add("TC S (-50�C +1768�C)")
            cmbInput.Items.Add("TC T  (-200�C +400�C)")
            cmbInput.Items.Add("TC B (0�C +1800�C)")
            cmbInput.Items.Add("TC E  (-200�C +1000�C)")
            cmbInput.Items.Add("TC N  (-200�C +1300�C)")
        End If
    End Sub
    'conversione numero ingresso 'model' in indice di combo box, dipendentemente dal type
    Private Function getIndexIN() As Integer
        ' Turns the combo position into a net code: PT2 adds 3 (NI100 at 0 becomes 3), TC2 adds 7
        ' (TC R at 2 becomes 9), UI2 maps 1 to 2 (current), and full-list types are unchanged.
        ' With nothing selected, the -1 becomes 2 for PT2, 6 for TC2, and stays -1 otherwise.
        Dim i As Integer = cmbInput.SelectedIndex
        If tipo = tipoZ109.Z109PT2 Then
            i = i + 3
        ElseIf tipo = tipoZ109.Z109TC2 Then
            i = i + 7
        ElseIf tipo = tipoZ109.Z109UI2 Then
            If i = 1 Then i = 2
        End If
        Return (i)
    End Function
    'conversione indice netto in indice specifico per type dello strumento
    Private Function toIndexIN(ByVal t As Integer) As Integer
        ' Inverse of getIndexIN, e.g. net 7 gives TC2 position 0 and net 2 gives UI2 position 1; a
        ' code outside the type's subset gives a negative or out-of-range position, so callers
        ' pass only codes that type lists.
        If tipo = tipoZ109.Z109PT2 Then
            t = t - 3
        ElseIf tipo = tipoZ109.Z109TC2 Then
            t = t - 7
        ElseIf tipo = tipoZ109.Z109UI2 Then
            If t = 2 Then t = 1
        End If
        Return (t)
    End Function

    ''' <summary>
    ''' Prepares the input-scale page. It first forces a net code valid for tipo, then uses that
    ''' code to set units, limits and decimal places of both scale controls, and to show the wire
    ''' selector and the NTC fields.
    ''' </summary>
    Private Sub stato3()
        'setta i valori di input base e di output
        Dim ind As Integer = getIndexIN()
        'controlla che l'index sia coerente con il type
        If tipo = tipoZ109.Z109UI2 Then
            ' An invalid code, such as -1 with nothing selected, is reset to the type's first
            ' entry both in the combo and in ind.
            If ind <> 0 And ind <> 2 Then
                cmbInput.SelectedIndex = 0
                ind = 0
            End If
        ElseIf tipo = tipoZ109.Z109PT2 Then
            If ind < 3 Or ind > 6 Then
                cmbInput.SelectedIndex = toIndexIN(3)
                ind = 3
            End If
        ElseIf tipo = tipoZ109.Z109TC2 Then
            If ind < 7 Or ind > 14 Then
                cmbInput.SelectedIndex = toIndexIN(7)
                ind = 7
            End If
        End If
        'tramite ind, setta tutto
        If ind >= 3 And ind <= 6 Then
            lblFili.Visible = True
            cmbFili.Visible = True
        Else
            lblFili.Visible = False
            cmbFili.Visible = False
        End If
        Dim temperatura_min, temperatura_max As Double
        If ind = 0 Then
            txtInputInizioUnit.Text = "mV"
            txtInputFineUnit.Text = "mV"
            ' Limits are set before Value because NumericUpDown throws on a Value outside
            ' Minimum..Maximum; here voltage gets ±20000 mV, default span -10000 to 10000.
            nudInizioScalaIngresso1.Maximum = 20000
            nudInizioScalaIngresso1.Minimum = -20000
            nudFineScalaIngresso1.Maximum = 20000
            nudFineScalaIngresso1.Minimum = -20000
            nudInizioScalaIngresso1.DecimalPlaces = 0
            nudFineScalaIngresso1.DecimalPlaces = 0
            nudInizioScalaIngresso1.Value = -10000
            nudFineScalaIngresso1.Value = 10000
        ElseIf ind = 1 Then
            txtInputInizioUnit.Text = "Ohm"
            txtInputFineUnit.Text = "Ohm"
            ' Resistance sets only limits, 0 to 20000 Ohm; NumericUpDown clamps any earlier value
            ' into the new range rather than resetting it.
            nudInizioScalaIngresso1.Maximum = 20000
            nudInizioScalaIngresso1.Minimum = 0
            nudFineScalaIngresso1.Maximum = 20000
            nudFineScalaIngresso1.Minimum = 0
            nudInizioScalaIngresso1.DecimalPlaces = 0
            nudFineScalaIngresso1.DecimalPlaces = 0
        ElseIf ind = 2 Then
            txtInputInizioUnit.Text = "uA"
            txtInputFineUnit.Text = "uA"
            ' Current defaults to the full ±20000 uA span.
            nudInizioScalaIngresso1.Maximum = 20000
            nudInizioScalaIngresso1.Minimum = -20000
            nudFineScalaIngresso1.Maximum = 20000
            nudFineScalaIngresso1.Minimum = -20000
            nudInizioScalaIngresso1.DecimalPlaces = 0
            nudFineScalaIngresso1.DecimalPlaces = 0
            nudInizioScalaIngresso1.Value = -20000
            nudFineScalaIngresso1.Value = 20000
        ElseIf ind = 15 Then
            txtInputInizioUnit.Text = "%"
            txtInputFineUnit.Text = "%"
            ' Potentiometer uses 0 to 120 percent with two decimals; its values are clamped, not
            ' reset.
            nudInizioScalaIngresso1.Maximum = 120
            nudInizioScalaIngresso1.Minimum = 0
            nudFineScalaIngresso1.Maximum = 120
            nudFineScalaIngresso1.Minimum = 0
            nudInizioScalaIngresso1.DecimalPlaces = 2
            nudFineScalaIngresso1.DecimalPlaces = 2
        Else
            ' Temperature limits follow the ranges written in setInputCombo, e.g. code 8 (TC K)
            ' gives -200 to 1372. A code matching no branch leaves both at 0.
            If ind = 3 Then
                temperatura_min = -60
                temperatura_max = 250
            ElseIf ind >= 4 And ind <= 6 Then
                temperatura_min = -200
                temperatura_max = 650
            ElseIf ind = 7 Then
                temperatura_min = -210
                temperatura_max = 1200
            ElseIf ind = 8 Then
                temperatura_min = -200
                temperatura_max = 1372
            ElseIf ind = 9 Or ind = 10 Then
                temperatura_min = -50
                temperatura_max = 1768
            ElseIf ind = 11 Then
                temperatura_min = -200
                temperatura_max = 400
            ElseIf ind = 12 Then
                temperatura_min = -0
                temperatura_max = 1800
            ElseIf ind = 13 Then
                temperatura_min = -200
                temperatura_max = 1000
            ElseIf ind = 14 Then
                temperatura_min = -200
                temperatura_max = 1300
            ElseIf ind = 16 Then
                temperatura_min = -55
                temperatura_max = 150
            ElseIf ind = 17 Then
                temperatura_min = -40
                temperatura_max = 300
            ElseIf ind = 18 Then
                temperatura_min = -50
                temperatura_max = 300
            End If
            txtInputInizioUnit.Text = "�C"
            txtInputFineUnit.Text = "�C"
            nudInizioScalaIngresso1.Maximum = temperatura_max
            nudInizioScalaIngresso1.Minimum = temperatura_min
            nudFineScalaIngresso1.Maximum = temperatura_max
            nudFineScalaIngresso1.Minimum = temperatura_min
            ' Temperatures get one decimal; stato4 and stato5 copy this precision into the output
            ' text and the alarm controls.
            nudInizioScalaIngresso1.DecimalPlaces = 1
            nudFineScalaIngresso1.DecimalPlaces = 1
            'imposta parametri di input ntc
        End If
        ' The NTC beta and R25 fields appear only for net code 18.
        If (ind = 18) Then
            numNTCR25.Visible = True
            numNTCB.Visible = True
            LabelNTCB.Visible = True
            LabelNTCR25.Visible = True
            LabelNTCR25unit.Visible = True
        Else
            numNTCR25.Visible = False
            numNTCB.Visible = False
            LabelNTCB.Visible = False
            LabelNTCR25.Visible = False
            LabelNTCR25unit.Visible = False
        End If


    End Sub
    ''' <summary>
    ''' Prepares the output page. It writes the input span as text, then sets units, ranges and
    ''' steps of the five output controls for a voltage output (cmbOutTipo index 0) or a current
    ''' output (any other index). REGBP gets bipolar ranges, and the other types get ranges starting
    ''' at 0.
    ''' </summary>
    Private Sub stato4()
        ' Builds a format such as "{0:f1", closed below with "} {1}"; e.g. a start of 1500 with 0
        ' decimals and unit Ohm shows "1500 Ohm". Both ends use the start unit, which stato3
        ' always sets equal to the end unit.
        Dim f As String = "{0:f" & String.Format("{0}", nudInizioScalaIngresso1.DecimalPlaces())
        tbOutInizioScala.Text = String.Format(f & "} {1}", nudInizioScalaIngresso1.Value, txtInputInizioUnit.Text)
        tbOutFineScala.Text = String.Format(f & "} {1}", nudFineScalaIngresso1.Value, txtInputInizioUnit.Text)
        Dim v As Integer = cmbOutTipo.SelectedIndex
        If tipo = tipoZ109.Z109REGBP Then
            LabelAvvisoUscita.Visible = False
        Else
            LabelAvvisoUscita.Visible = True
        End If
        ' For types other than REGBP, the saved tmp_ values are reloaded, and for a current output
        ' they are doubled, e.g. 5 becomes 10 and 10 becomes 20. Maximum is widened before each
        ' Value so the doubled value is accepted; the block below then sets the final limits.
        If tipo <> tipoZ109.Z109REGBP Then
            If v = 0 Then
                'mette tutti i valori superiori a 10 V
                nudOutInizioScala.Maximum = 10.5
                numOutInf.Maximum = 10.5
                nudOutFineScala.Maximum = 10.5
                numOutSup.Maximum = 10.5
                numOutFault.Maximum = 10.5
                nudOutInizioScala.Value = tmp_nudOutInizioScala
                numOutInf.Value = tmp_numOutInf
                nudOutFineScala.Value = tmp_nudOutFineScala
                numOutSup.Value = tmp_numOutSup
                numOutFault.Value = tmp_numOutFault
            Else
                'mette tutti i velori superiori a 21
                nudOutInizioScala.Maximum = 21
                numOutInf.Maximum = 21
                nudOutFineScala.Maximum = 21
                numOutSup.Maximum = 21
                numOutFault.Maximum = 21
                nudOutInizioScala.Value = tmp_nudOutInizioScala * 2
                numOutInf.Value = tmp_numOutInf * 2
                nudOutFineScala.Value = tmp_nudOutFineScala * 2
                numOutSup.Value = tmp_numOutSup * 2
                numOutFault.Value = tmp_numOutFault * 2
            End If
        End If
        If (v = 0) Then
            ' REGBP voltage output: -10.25 to 10.25 V, two decimals, step 0.1.
            If tipo = tipoZ109.Z109REGBP Then
                lblOutInizioScala.Text = "V"
                lblOutInf.Text = "V"
                lblOutFineScala.Text = "V"
                lblOutSup.Text = "V"
                nudOutInizioScala.DecimalPlaces = 2
                nudOutInizioScala.Minimum = -10.25
                nudOutInizioScala.Maximum = 10.25
                nudOutInizioScala.Increment = 0.1
                numOutInf.DecimalPlaces = 2
                numOutInf.Minimum = -10.25
                numOutInf.Maximum = 10.25
                numOutInf.Increment = 0.1
                nudOutFineScala.DecimalPlaces = 2
                nudOutFineScala.Minimum = -10.25
                nudOutFineScala.Maximum = 10.25
                nudOutFineScala.Increment = 0.1
                numOutSup.DecimalPlaces = 2
                numOutSup.Minimum = -10.25
                numOutSup.Maximum = 10.25
                numOutSup.Increment = 0.1
                lblOutFault.Text = "V"
                numOutFault.DecimalPlaces = 2
                numOutFault.Minimum = -10.25
                numOutFault.Maximum = 10.25
                numOutFault.Increment = 0.1
            Else
                ' Voltage output for other types: 0 to 10.5 V, two decimals, step 0.1.
                lblOutInizioScala.Text = "V"
                lblOutInf.Text = "V"
                lblOutFineScala.Text = "V"
                lblOutSup.Text = "V"
                nudOutInizioScala.DecimalPlaces = 2
                nudOutInizioScala.Minimum = 0
                nudOutInizioScala.Maximum = 10.5
                nudOutInizioScala.Increment = 0.1
                numOutInf.DecimalPlaces = 2
                numOutInf.Minimum = 0
                numOutInf.Maximum = 10.5
                numOutInf.Increment = 0.1
                nudOutFineScala.DecimalPlaces = 2
                nudOutFineScala.Minimum = 0
                nudOutFineScala.Maximum = 10.5
                nudOutFineScala.Increment = 0.1
                numOutSup.DecimalPlaces = 2
                numOutSup.Minimum = 0
                numOutSup.Maximum = 10.5
                numOutSup.Increment = 0.1
                lblOutFault.Text = "V"
                numOutFault.DecimalPlaces = 2
                numOutFault.Minimum = 0
                numOutFault.Maximum = 10.5
                numOutFault.Increment = 0.1
            End If
        Else
            If tipo = tipoZ109.Z109REGBP Then
                ' REGBP current output: -20.5 to 20.5 mA, three decimals, step 0.01.
                lblOutInizioScala.Text = "mA"
                lblOutInf.Text = "mA"
                lblOutFineScala.Text = "mA"
                lblOutSup.Text = "mA"
                nudOutInizioScala.DecimalPlaces = 3
                nudOutInizioScala.Minimum = -20.5
                nudOutInizioScala.Maximum = 20.5
                nudOutInizioScala.Increment = 0.01
                numOutInf.DecimalPlaces = 3
                numOutInf.Minimum = -20.5
                numOutInf.Maximum = 20.5
                numOutInf.Increment = 0.01
                nudOutFineScala.DecimalPlaces = 3
                nudOutFineScala.Minimum = -20.5
                nudOutFineScala.Maximum = 20.5
                nudOutFineScala.Increment = 0.01
                numOutSup.DecimalPlaces = 3
                numOutSup.Minimum = -20.5
                numOutSup.Maximum = 20.5
                numOutSup.Increment = 0.01
                lblOutFault.Text = "mA"
                numOutFault.DecimalPlaces = 3
                numOutFault.Minimum = -20.5
                numOutFault.Maximum = 20.5
                numOutFault.Increment = 0.01
            Else
                ' Current output for other types: 0 to 21 mA, three decimals, step 0.01.
                lblOutInizioScala.Text = "mA"
                lblOutInf.Text = "mA"
                lblOutFineScala.Text = "mA"
                lblOutSup.Text = "mA"
                nudOutInizioScala.DecimalPlaces = 3
                nudOutInizioScala.Minimum = 0
                nudOutInizioScala.Maximum = 21
                nudOutInizioScala.Increment = 0.01
                numOutInf.DecimalPlaces = 3
                numOutInf.Minimum = 0
                numOutInf.Maximum = 21
                numOutInf.Increment = 0.01
                nudOutFineScala.DecimalPlaces = 3
                nudOutFineScala.Minimum = 0
                nudOutFineScala.Maximum = 21
                nudOutFineScala.Increment = 0.01
                numOutSup.DecimalPlaces = 3
                numOutSup.Minimum = 0
                numOutSup.Maximum = 21
                numOutSup.Increment = 0.01
                lblOutFault.Text = "mA"
                numOutFault.DecimalPlaces = 3
                numOutFault.Minimum = 0
                numOutFault.Maximum = 21
                numOutFault.Increment = 0.01
            End If
        End If
        ' v is reused for the net input code: the linearisation selector is shown only for voltage
        ' (0) and current (2) inputs.
        v = getIndexIN()
        If v = 0 Or v = 2 Then
            lblOutlin.Visible = True
            cmbOutLin.Visible = True
        Else
            lblOutlin.Visible = False
            cmbOutLin.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Prepares the REG2 alarm page from the input scale. Unit and decimal places are copied, and
    ''' the maximum is 30000 scaled down by those decimals: 0 decimals gives 30000, 1 gives 3000.0
    ''' and 2 gives 300.00. The minimum is the start of scale, e.g. -200.0, and the hysteresis
    ''' control gets the same limits.
    ''' </summary>
    Private Sub stato5()
        tbAllarme.Text = txtInputInizioUnit.Text
        tbAllarmeIsteresi.Text = tbAllarme.Text
        numAllarme.DecimalPlaces = nudInizioScalaIngresso1.DecimalPlaces
        numAllarme.Maximum = 30000 / Math.Pow(10, numAllarme.DecimalPlaces)
        numAllarme.Minimum = nudInizioScalaIngresso1.Value
        numAllarmeIsteresi.DecimalPlaces = nudInizioScalaIngresso1.DecimalPlaces
        numAllarmeIsteresi.Maximum = 30000 / Math.Pow(10, numAllarmeIsteresi.DecimalPlaces)
        numAllarmeIsteresi.Minimum = nudInizioScalaIngresso1.Value
    End Sub
    ''' <summary>
    ''' Prepares the dip-switch page. All SW1 and SW2 pictures are reset to off, and the SW3 pair
    ''' shows the output choice.
    ''' </summary>
    Private Sub stato6()
        'setta i dip-switch

        picSW1_1.BackgroundImage = My.Resources.dip_generic_off
        picSW1_2.BackgroundImage = My.Resources.dip_generic_off
        picSW1_3.BackgroundImage = My.Resources.dip_generic_off
        picSW1_4.BackgroundImage = My.Resources.dip_generic_off
        picSW2_1.BackgroundImage = My.Resources.dip_generic_off
        picSW2_2.BackgroundImage = My.Resources.dip_generic_off
        picSW2_3.BackgroundImage = My.Resources.dip_generic_off
        picSW2_4.BackgroundImage = My.Resources.dip_generic_off
        picSW2_5.BackgroundImage = My.Resources.dip_generic_off
        picSW2_6.BackgroundImage = My.Resources.dip_generic_off
        picSW2_7.BackgroundImage = My.Resources.dip_generic_off
        picSW2_8.BackgroundImage = My.Resources.dip_generic_off

        ' REG1 always shows SW3-2 on; other types show SW3-1 for a voltage output (index 0) and
        ' SW3-2 for current.
        If tipo = tipoZ109.Z109REG1 Then
            picSW3_1.BackgroundImage = My.Resources.dip_generic_off
            picSW3_2.BackgroundImage = My.Resources.dip_generic_on
        ElseIf cmbOutTipo.SelectedIndex = 0 Then
            picSW3_1.BackgroundImage = My.Resources.dip_generic_on
            picSW3_2.BackgroundImage = My.Resources.dip_generic_off
        Else
            picSW3_1.BackgroundImage = My.Resources.dip_generic_off
            picSW3_2.BackgroundImage = My.Resources.dip_generic_on
        End If

        ' The SW3 group is hidden for REGBP, after its pictures were set above.
        If tipo = tipoZ109.Z109REGBP Then
            gbSW3.Visible = False
        Else
            gbSW3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the connected text for tipo with fw appended directly, with no separator; an unknown
    ''' tipo keeps the previous text and still gets fw appended.
    ''' </summary>
    Private Sub showStatoConnesso()
        If tipo = tipoZ109.Z109REG2 Then
            txtStato.Text = My.Resources.StConnessoREG2
        ElseIf tipo = tipoZ109.Z109UI2 Then
            txtStato.Text = My.Resources.StConnessoUI2
        ElseIf tipo = tipoZ109.Z109PT2 Then
            txtStato.Text = My.Resources.StConnessoPT2
        ElseIf tipo = tipoZ109.Z109TC2 Then
            txtStato.Text = My.Resources.StConnessoTC2
        ElseIf tipo = tipoZ109.Z109REG1 Then
            txtStato.Text = My.Resources.StConnessoREG1
        ElseIf tipo = tipoZ109.Z109REGBP Then
            txtStato.Text = My.Resources.StConnessoREGBP
        End If
        txtStato.Text = txtStato.Text & String.Format("{0}", fw)
    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub


    ''' <summary>
    ''' Relies on exactly one page being displayed, which the load handler sets up: removes it and
    ''' adds tabs(stato), so stato must lie between 0 and the number of designed pages minus one.
    ''' The caption is cleared each time so no header text appears.
    ''' </summary>
    Private Sub nuovaTab()
        Tab.TabPages.RemoveAt(0)
        Tab.TabPages.Add(tabs(stato))
        Tab.TabPages(0).Text = ""
    End Sub

End Class
