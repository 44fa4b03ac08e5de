''' <summary>
''' Le operazioni che parlano con il modulo, contro il modulo simulato (stubs/Z109Modulo): ricerca
''' automatica, connessione manuale, invio, caricamento, prova, invio fuori linea.
''' </summary>
Public Class ModuloTest
    Implements IDisposable

    ''' <summary>
    ''' Each test instance has its own window, closed by Dispose. Each test also starts and stops
    ''' its own simulated module inside a Using block.
    ''' </summary>
    ReadOnly f As EasyZ109.Procedura_guidata = NuovaFinestra()

    ' Registri 78-91 di una configurazione REG2: PT100 da -50.0 a 150.0, uscita 4-20 mA (20.5 sup,
    ' 3.75 inf, 3.5 guasto), filtro 2, tutti i bit di 86, allarme 80.0, isteresi 2.0, tempi 5 e 3,
    ' NTC 10000 e 3950.
    Shared ReadOnly Cfg() As Integer = {1500, 65036, 8000, 1600, 8200, 1500, 1400, 517, 48592, 800, 20, 1283, 10000, 3950}

    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi(f)
    End Sub

    Function Stato() As Integer
        Return Campo(f, "stato")
    End Function

    ''' <summary>Connessione manuale (Avanti nello stato 11) sulla porta del modulo simulato.</summary>
    Function Connetti() As List(Of String)
        ' The manual search opens the step where Avanti reads the port combo, so the port must be
        ' selected before that click.
        Clic(f, "btnRicercaMan_Click")
        f.cmbModbusCom.SelectedItem = Modulo.Porta
        Return Messaggi(Sub() Clic(f, "btnAvanti_Click"))
    End Function

    ''' <summary>Le scritture che sendModbus fa per Cfg: 78-91, poi 1 = 1.</summary>
    Shared Function ScrittureCfg() As List(Of String)
        ' Builds the expected write log in order. For example, i = 0 gives "78 = 1500" and i = 13
        ' gives "91 = 3950"; the final write of 1 to register 1 makes fifteen entries in all.
        Dim w As New List(Of String)
        For i As Integer = 0 To 13
            w.Add((78 + i) & " = " & Cfg(i))
        Next
        w.Add("1 = 1")
        Return w
    End Function

    ''' <summary>Lascia girare i timer della finestra finché cond è vera (al più 60 s).</summary>
    Shared Sub Attendi(ByVal cond As Func(Of Boolean))
        ' The 60 s limit ends the wait when the condition never becomes true, so the run does not
        ' hang and the caller's asserts report the failure.
        Dim fine As Date = Now.AddSeconds(60)
        While Not cond() And Now < fine
            ' DoEvents pumps the message loop on the test thread so the window's WinForms timers
            ' can tick; the 10 ms sleep keeps the loop from spinning at full speed.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Il controllo mostra l'immagine img (confrontata nel pixel centrale).</summary>
    Shared Function Mostra(ByVal c As Control, ByVal img As Drawing.Bitmap) As Boolean
        ' Only the centre pixel of each bitmap is compared, which separates the two images only if
        ' they differ at that point. A control with no BackgroundImage fails here because b is
        ' Nothing.
        Dim b As Drawing.Bitmap = c.BackgroundImage
        Return b.GetPixel(b.Width \ 2, b.Height \ 2) = img.GetPixel(img.Width \ 2, img.Height \ 2)
    End Function

    <Fact>
    Public Sub RicercaAutomaticaTrovaIlModulo()
        ' The stub reports the model and firmware it is given, and the status text checked below
        ' ends with that firmware number.
        Using New Modulo("--modello", "UI2", "--fw", "765")
            Dim testi = Messaggi(Sub()
                                     Clic(f, "btnRicercaAut_Click")
                                     ' Waiting inside Messaggi means the message shown when the
                                     ' search ends is among the captured texts.
                                     Attendi(Function() Stato() <> 2)
                                 End Sub)
            Assert.Equal({EasyZ109.My.Resources.TrovatoUI2 & " : " & Modulo.Porta & " Addr : 1 Baud : 9600 Parity : None"}, testi)
        End Using
        ' These are checked after the stub has stopped, so the state and page are the ones the
        ' search left behind.
        Assert.Equal(7, Stato())
        Assert.Equal("TabPage27", Pagina(f).Name)
        Assert.Equal(EasyZ109.My.Resources.StConnessoUI2 & "765", f.txtStato.Text)
    End Sub

    <Fact>
    Public Sub RicercaAutomaticaSenzaModulo()
        ' Il modulo ha un altro indirizzo: alla ricerca (indirizzo 1) non risponde nessuno.
        Using New Modulo("--indirizzo", "2")
            Dim testi = Messaggi(Sub()
                                     Clic(f, "btnRicercaAut_Click")
                                     Attendi(Function() Stato() <> 2)
                                 End Sub)
            Assert.Equal({EasyZ109.My.Resources.NonTrovatoZ}, testi)
        End Using
        Assert.Equal(1, Stato())
        Assert.Equal("TabPage30", Pagina(f).Name)
    End Sub

    <Fact>
    Public Sub ConnessioneManuale()
        Using New Modulo("--modello", "PT2", "--fw", "752")
            Assert.Equal({EasyZ109.My.Resources.ConnessoaZ & " : " & Modulo.Porta & " Addr : 1 Baud : 9600 No Parity"}, Connetti())
        End Using
        Assert.Equal(7, Stato())
        Assert.Equal("TabPage27", Pagina(f).Name)
        Assert.Equal(EasyZ109.My.Resources.StConnessoPT2 & "752", f.txtStato.Text)
        ' After connecting, Timer2 is off; InvioFuoriLineaTornaAllaConnessione shows it on again
        ' once the wizard is back at the connection choice.
        Assert.False(f.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub ConnessioneManualeRifiutata()
        ' Rilascio 751: FwError; nessuna risposta: NonConnessoaZ. In entrambi i casi si resta
        ' nello stato 11 per riprovare.
        Using New Modulo("--fw", "751")
            Assert.Equal({EasyZ109.My.Resources.FwError}, Connetti())
        End Using
        Assert.Equal(11, Stato())
        Assert.Equal(EasyZ109.My.Resources.StNonConnesso, f.txtStato.Text)
        Using New Modulo("--indirizzo", "2")
            ' Connetti is not called again because the wizard is still in state 11 with the same
            ' port selected. Avanti alone retries against the new stub.
            Assert.Equal({EasyZ109.My.Resources.NonConnessoaZ}, Messaggi(Sub() Clic(f, "btnAvanti_Click")))
        End Using
        Assert.Equal(11, Stato())
        Assert.Equal("TabPage1", Pagina(f).Name)
    End Sub

    <Fact>
    Public Sub InviaLaConfigurazione()
        ' m is declared outside Using so Scritture can be read after Dispose, when the stub's
        ' output is complete.
        Dim m As New Modulo()
        Using m
            Connetti()
            ' The values set here are meant to produce exactly the registers in Cfg, which the
            ' final comparison with ScrittureCfg checks.
            f.cmbInput.SelectedIndex = 4
            f.nudInizioScalaIngresso1.Value = -50
            f.nudFineScalaIngresso1.Value = 150
            f.cmbOutTipo.SelectedIndex = 1
            f.nudOutInizioScala.Value = 4
            f.nudOutFineScala.Value = 20
            f.numOutInf.Value = 3.75D
            f.numOutSup.Value = 20.5D
            f.numOutFault.Value = 3.5D
            f.cmbOutFiltro.SelectedIndex = 2
            f.cmbFili.SelectedIndex = 1
            f.cmbRej.SelectedIndex = 2
            f.cmbRes.SelectedIndex = 3
            f.cmbOutLin.SelectedIndex = 1
            f.cmbAllarmeTipo.SelectedIndex = 1
            f.cmbAllarmeTipo2.SelectedIndex = 1
            f.cmbAllarmeFault.SelectedIndex = 1
            f.numAllarme.Value = 80
            f.numAllarmeIsteresi.Value = 2
            f.numAllarmeTempoScatto.Value = 5
            f.numAllarmeTempoRientro.Value = 3
            f.numNTCR25.Value = 10000
            f.numNTCB.Value = 3950
            Assert.Equal({EasyZ109.My.Resources.SendOk}, Messaggi(Sub() Clic(f, "Btn_InviaCfg_Click")))
        End Using
        ' The lists are compared entry by entry, so both the order of the writes and their values
        ' matter.
        Assert.Equal(ScrittureCfg(), m.Scritture())
    End Sub

    <Fact>
    Public Sub CaricaDalModuloEReinvia()
        Dim opzioni As New List(Of String)
        ' Preloads the stub with Cfg as pairs such as --reg 78=1500, one pair per register from 78
        ' to 91.
        For i As Integer = 0 To 13
            opzioni.Add("--reg")
            opzioni.Add((78 + i) & "=" & Cfg(i))
        Next
        Dim m As New Modulo(opzioni.ToArray())
        Using m
            Connetti()
            Clic(f, "btnModCfg_Click")
            ' As with the file load in ConfigurazioneTest, btnModCfg must come before the load.
            Assert.Equal({EasyZ109.My.Resources.ReadOk}, Messaggi(Sub() Clic(f, "btnLoadStrum_Click")))
            Assert.Equal(9, Stato())
            Assert.Equal("TabPage29", Pagina(f).Name)
            Assert.Equal(4, f.cmbInput.SelectedIndex)
            Assert.Equal(-50D, f.nudInizioScalaIngresso1.Value)
            Assert.Equal(150D, f.nudFineScalaIngresso1.Value)
            ' Fuori da REGBP l'uscita si rilegge in volt: 8000 sono 10 V.
            Assert.Equal(0, f.cmbOutTipo.SelectedIndex)
            Assert.Equal(10D, f.nudOutFineScala.Value)
            Assert.Equal(2, f.cmbOutFiltro.SelectedIndex)
            Assert.Equal({1, 2, 3, 1, 1, 1, 1}, {f.cmbFili.SelectedIndex, f.cmbRej.SelectedIndex, f.cmbRes.SelectedIndex, f.cmbOutLin.SelectedIndex, f.cmbAllarmeTipo.SelectedIndex, f.cmbAllarmeTipo2.SelectedIndex, f.cmbAllarmeFault.SelectedIndex})
            Assert.Equal({80D, 2D, 5D, 3D, 10000D, 3950D}, {f.numAllarme.Value, f.numAllarmeIsteresi.Value, f.numAllarmeTempoScatto.Value, f.numAllarmeTempoRientro.Value, f.numNTCR25.Value, f.numNTCB.Value})
            ' Sending back what was read must give the same writes as InviaLaConfigurazione. This
            ' holds even though the output was shown in volts, so the conversion works both ways.
            Assert.Equal({EasyZ109.My.Resources.SendOk}, Messaggi(Sub() Clic(f, "btnSendStrum_Click")))
        End Using
        Assert.Equal(ScrittureCfg(), m.Scritture())
    End Sub

    <Theory>
    <InlineData("--indirizzo", "2", 1)>
    <InlineData("--reg", "80=30000", 2)>
    Public Sub CaricaConErroreDiLettura(ByVal opzione As String, ByVal valore As String, ByVal quanti As Integer)
        ' Nessuna risposta, o un fine scala d'uscita di 37.5 V che il campo non accetta (il secondo
        ' messaggio è l'eccezione): errore di lettura, porta chiusa, pulsanti di nuovo attivi.
        Using New Modulo(opzione, valore)
            ' Avanti is never pressed: the port is chosen in the manual step and the load itself
            ' is the first contact with the module.
            Clic(f, "btnRicercaMan_Click")
            f.cmbModbusCom.SelectedItem = Modulo.Porta
            Clic(f, "btnModCfg_Click")
            Dim testi = Messaggi(Sub() Clic(f, "btnLoadStrum_Click"))
            ' The message count tells the two cases apart, and ReadErr comes first in both.
            Assert.Equal(quanti, testi.Count)
            Assert.Equal(EasyZ109.My.Resources.ReadErr, testi(0))
        End Using
        Assert.Equal(1, Stato())
        Assert.Equal("TabPage30", Pagina(f).Name)
        Assert.Equal(EasyZ109.My.Resources.StNonConnesso, f.txtStato.Text)
        Assert.False(CType(Campo(f, "mCom"), EasyZ109.clsSeriale).Serial_isOpen())
        Assert.True(f.btnLoadStrum.Enabled)
    End Sub

    <Fact>
    Public Sub ProvaDelModulo()
        ' Stato: overflow (256) e allarme (32); misura 2500/10000 della portata 0-1000 mV; uscita
        ' 4100 con offset 100 (5 V); DIP 0x105: SW2-1, SW2-3, SW1-1.
        Dim m As New Modulo("--reg", "1=288", "--reg", "9=2500", "--reg", "10=4100", "--reg", "12=100", "--reg", "13=261")
        Using m
            Connetti()
            Clic(f, "btnTestCfg_Click")
            ' With Timer4 stopped, the display updates only when the test calls Timer4_Tick
            ' itself.
            f.Timer4.Stop()
            Assert.Equal("TabPage33", Pagina(f).Name)
            Assert.Empty(Messaggi(Sub() Clic(f, "Timer4_Tick")))
            ' 2500 out of 10000 is a quarter of the 1000 mV range, which gives 250 mV.
            Assert.Equal("250 mV", f.tbMisuraScalata1.Text)
            Assert.Equal(EasyZ109.My.Resources.Input_Tensione, f.tbTipoIng1.Text)
            Dim acceso As Drawing.Bitmap = EasyZ109.My.Resources.led_acceso
            Dim spento As Drawing.Bitmap = EasyZ109.My.Resources.led_spento
            Assert.True(Mostra(f.picLedErroreOverflow, acceso))
            Assert.True(Mostra(f.picLedErroreUnderflow, spento))
            Assert.True(Mostra(f.picLedErroreBurnout, spento))
            Assert.True(Mostra(f.picLedErroreAllarme, acceso))
            Assert.True(Mostra(f.picLedErroreInterno, spento))
            Dim dipOn As Drawing.Bitmap = EasyZ109.My.Resources.dip_generic_on
            Dim dipOff As Drawing.Bitmap = EasyZ109.My.Resources.dip_generic_off
            Assert.True(Mostra(f.dipTest_SW2_1, dipOn))
            Assert.True(Mostra(f.dipTest_SW2_2, dipOff))
            Assert.True(Mostra(f.dipTest_SW2_3, dipOn))
            Assert.True(Mostra(f.dipTest_SW1_1, dipOn))
            Assert.True(Mostra(f.dipTest_SW1_2, dipOff))
            ' (4100 - 100) / 800 = 5 V, the same factor of 800 used for the manual output below.
            Assert.Equal(5D, f.numTestOut.Value)

            ' Manuale con relè: registro 1 con i bit 16384 e 32, registro 10 = 2.5 V * 800 + 100.
            f.cmbTestAM.SelectedIndex = 1
            f.cmbTestRele.SelectedIndex = 1
            f.numTestOut.Value = 2.5D
            Assert.Empty(Messaggi(Sub() Clic(f, "Timer4_Tick")))
        End Using
        ' Expected writes in order: 288 to register 1, then 16672 (16384 + 288), then 2100 for the
        ' output.
        Assert.Equal({"1 = 288", "1 = 16672", "10 = 2100"}, m.Scritture())
    End Sub

    <Fact>
    Public Sub InvioFuoriLineaTornaAllaConnessione()
        Dim m As New Modulo()
        Using m
            Clic(f, "btnOffline_Click")
            Clic(f, "btnOfflineZ109REG2_Click")
            ' Sending while offline shows no message and sends the wizard back to the connection
            ' choice.
            Assert.Empty(Messaggi(Sub() Clic(f, "btnSendStrum_Click")))
        End Using
        Assert.Equal(1, Stato())
        Assert.Equal("TabPage30", Pagina(f).Name)
        ' Timer2 is running again and the stub's port is already in the port list.
        Assert.True(f.Timer2.Enabled)
        Assert.True(f.cmbModbusCom.Items.Contains(Modulo.Porta))
        ' The stub received no writes, so offline sending touched no register.
        Assert.Empty(m.Scritture())
    End Sub

End Class

''' <summary>
''' Il modulo simulato (stubs/Z109Modulo, già compilato) avviato con mono per un test sulla porta
''' /dev/ttyUSB0; Dispose lo ferma (SIGTERM: toglie il collegamento).
''' </summary>
Friend Class Modulo
    Implements IDisposable

    ''' <summary>
    ''' The device path is passed to the stub with --porta; the tests here run one stub at a time,
    ''' each stopped by its Using block.
    ''' </summary>
    Public Const Porta As String = "/dev/ttyUSB0"
    ReadOnly p As New Process()
    ''' <summary>
    ''' Holds every stdout line of the stub. Lines are added from the reader thread and read by
    ''' Scritture on the test thread, hence the SyncLock.
    ''' </summary>
    ReadOnly righe As New List(Of String)
    ''' <summary>
    ''' This event is set on every line received, but the constructor waits only for the first.
    ''' </summary>
    ReadOnly pronto As New Threading.ManualResetEvent(False)

    Sub New(ByVal ParamArray opzioni() As String)
        ' Finds the stub's build folder by replacing tests/EasyZ109.Tests in this assembly's
        ' folder with stubs/Z109Modulo, so the two output paths must stay parallel.
        Dim cartella As String = AppDomain.CurrentDomain.BaseDirectory.Replace(IO.Path.Combine("tests", "EasyZ109.Tests"), IO.Path.Combine("stubs", "Z109Modulo"))
        ' Options are joined with spaces and no quoting, so each one must be a single token such
        ' as 80=30000.
        p.StartInfo = New ProcessStartInfo("mono", """" & IO.Path.Combine(cartella, "Z109Modulo.exe") & """ --porta " & Porta & " " & String.Join(" ", opzioni))
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        AddHandler p.OutputDataReceived, Sub(s, e)
                                             ' Nothing marks the end of the stream when the
                                             ' process exits, and it is skipped rather than stored
                                             ' as a line.
                                             If e.Data Is Nothing Then Return
                                             SyncLock righe
                                                 righe.Add(e.Data)
                                             End SyncLock
                                             pronto.Set()
                                         End Sub
        ' Redirected output requires UseShellExecute False, and BeginOutputReadLine is valid only
        ' after Start.
        p.Start()
        p.BeginOutputReadLine()
        ' La prima riga esce quando la porta è collegata.
        Assert.True(pronto.WaitOne(30000), "Z109Modulo non partito")
    End Sub

    ''' <summary>I registri scritti, "reg = valore" in ordine; completi dopo Dispose.</summary>
    Function Scritture() As List(Of String)
        Dim w As New List(Of String)
        SyncLock righe
            For Each r As String In righe
                ' A line such as "W 78 = 1500" becomes "78 = 1500"; all other lines from the stub
                ' are ignored.
                If r.StartsWith("W ") Then w.Add(r.Substring(2))
            Next
        End SyncLock
        Return w
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' kill sends SIGTERM by default; the HasExited check avoids signalling a process that has
        ' already ended.
        If Not p.HasExited Then Process.Start("kill", CStr(p.Id)).WaitForExit()
        ' The parameterless WaitForExit also waits until the asynchronous output has been fully
        ' read, which is why Scritture is complete only after Dispose.
        p.WaitForExit()
    End Sub

End Class
