Imports System.IO

''' <summary>
''' Nuova configurazione dai file di default dei modelli, salvataggio e caricamento da file.
''' </summary>
Public Class ConfigurazioneTest
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own window, and Dispose closes it; xUnit creates a new instance
    ''' for every test, so window state does not carry over from one test to the next.
    ''' </summary>
    ReadOnly f As EasyZ109.Procedura_guidata = NuovaFinestra()
    ''' <summary>
    ''' The GUID in N format makes the folder name unique for each instance. Only the tests that
    ''' write files create the folder.
    ''' </summary>
    ReadOnly cartella As String = Path.Combine(Path.GetTempPath(), "easyz109_cfg_" & Guid.NewGuid().ToString("N"))

    ' Sotto il test host l'eseguibile non è EasyZ109.exe: i file di default, copiati dalla build
    ' accanto all'assembly, si cercano qui.
    Shared ReadOnly bin As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>
    ''' Runs once before the class is first used. Every public field of the window type whose name
    ''' starts with default_ini_ keeps its file name but is pointed into bin. SetValue with Nothing
    ''' as the target only works if those fields are Shared.
    ''' </summary>
    Shared Sub New()
        For Each c As Reflection.FieldInfo In GetType(EasyZ109.Procedura_guidata).GetFields()
            If c.Name.StartsWith("default_ini_") Then c.SetValue(Nothing, Path.Combine(bin, Path.GetFileName(c.GetValue(Nothing))))
        Next
    End Sub

    ''' <summary>
    ''' The window is closed first, then the folder is deleted with its contents; the Exists check
    ''' covers tests that never created it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi(f)
        If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
    End Sub

    ''' <summary>
    ''' Esegue azione rispondendo alla finestra di scelta file con percorso (pulsante Salva/Apri).
    ''' </summary>
    Shared Sub ConFile(ByVal percorso As String, ByVal azione As Action)
        ' Keeps the callback from answering twice, since it can run again while the same dialog is
        ' still visible after the click.
        Dim fatto As Boolean = False
        ConTimer(azione, Sub()
                             ' The dialog is found by its runtime type name among the visible open
                             ' forms; until it appears the callback returns without doing
                             ' anything.
                             Dim d As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible)
                             If d Is Nothing Or fatto Then Exit Sub
                             fatto = True
                             ' The editable DropDown combo is the file-name box: setting the path
                             ' there and pressing AcceptButton confirms it the same way Save or
                             ' Open would.
                             d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = percorso
                             CType(d.AcceptButton, Button).PerformClick()
                         End Sub)
    End Sub

    Function Nud(ByVal nome As String) As NumericUpDown
        Return Campo(f, nome)
    End Function

    Function Cmb(ByVal nome As String) As ComboBox
        Return Campo(f, nome)
    End Function

    <Theory>
    <InlineData("btnOfflineZ109REG2_Click", "default.z109reg2")>
    <InlineData("btnOfflineZ109UI2_Click", "default.z109ui2")>
    <InlineData("btnOfflineZ109PT2_Click", "default.z109pt2")>
    <InlineData("btnOfflineZ109TC2_Click", "default.z109tc2")>
    <InlineData("btnOfflineZ109REG1_Click", "default.z109reg1")>
    <InlineData("btnOfflineZ109REGBP_Click", "default.z109regbp")>
    Public Sub NuovaConfigurazioneCaricaIlDefaultDelModello(ByVal modello As String, ByVal file As String)
        Dim def As String = Path.Combine(bin, file)
        Clic(f, "btnOffline_Click")
        Clic(f, modello)
        Assert.Empty(Messaggi(Sub() Clic(f, "btnNuovaCfg_Click")))
        Assert.Equal("TabPage2", Pagina(f).Name)
        ' indice returns the element after the first comma as the expected combo index. A missing
        ' key reads as "", whose Split has no element 1, so the test throws instead of comparing.
        Dim indice = Function(sez As String, chiave As String) CInt(EasyZ109.clsINI.INI_LEGGI(def, sez, chiave, "").Split(","c)(1))
        ' valore converts the whole value to Decimal to match NumericUpDown.Value; an empty value
        ' makes CDec throw.
        Dim valore = Function(sez As String, chiave As String) CDec(EasyZ109.clsINI.INI_LEGGI(def, sez, chiave, ""))
        Assert.Equal(indice("INPUT", "TYPE"), Cmb("cmbInput").SelectedIndex)
        Assert.Equal(valore("INPUT", "SCALEBEGIN"), Nud("nudInizioScalaIngresso1").Value)
        Assert.Equal(valore("INPUT", "SCALEEND"), Nud("nudFineScalaIngresso1").Value)
        Assert.Equal(indice("ALARM", "OUTTYPE"), Cmb("cmbOutTipo").SelectedIndex)
        Assert.Equal(valore("OUTPUT", "SCALEBEGIN"), Nud("nudOutInizioScala").Value)
        Assert.Equal(valore("OUTPUT", "SCALEEND"), Nud("nudOutFineScala").Value)
        Assert.Equal(valore("OUTPUT", "SUP"), Nud("numOutSup").Value)
        Assert.Equal(valore("ALARM", "VALUE"), Nud("numAllarme").Value)
        Assert.Equal(indice("ALARM", "TYPE1"), Cmb("cmbAllarmeTipo").SelectedIndex)
    End Sub

    <Fact>
    Public Sub ConfigurazioneSalvataRitornaUgualeDalFile()
        Dim nf As String = Path.Combine(cartella, "prova.z109reg2")
        Directory.CreateDirectory(cartella)
        Clic(f, "btnOffline_Click")
        Clic(f, "btnOfflineZ109REG2_Click")
        Messaggi(Sub() Clic(f, "btnNuovaCfg_Click"))
        ' These edits are the values the reload must bring back; cmbRej is checked here but not in
        ' the default-file test.
        Cmb("cmbInput").SelectedIndex = 4
        Nud("nudFineScalaIngresso1").Value = 300
        Cmb("cmbOutTipo").SelectedIndex = 1
        Nud("nudOutFineScala").Value = 20
        Nud("numAllarme").Value = 150
        Cmb("cmbRej").SelectedIndex = 2
        ConFile(nf, Sub() Clic(f, "btnSaveCfgFile_Click"))
        Assert.True(File.Exists(nf))

        ' A second new configuration resets the form, and the cmbInput check confirms the reset.
        ' That way the values asserted after the load must come from the file.
        Messaggi(Sub() Clic(f, "btnNuovaCfg_Click"))
        Assert.Equal(0, Cmb("cmbInput").SelectedIndex)
        Clic(f, "btnModCfg_Click")
        ConFile(nf, Sub() Clic(f, "btnLoadFile_Click"))
        ' State 9 on TabPage29 is also where a successful load from the module lands in
        ' ModuloTest.
        Assert.Equal(9, Campo(f, "stato"))
        Assert.Equal("TabPage29", Pagina(f).Name)
        Assert.Equal(4, Cmb("cmbInput").SelectedIndex)
        Assert.Equal(300D, Nud("nudFineScalaIngresso1").Value)
        Assert.Equal(1, Cmb("cmbOutTipo").SelectedIndex)
        Assert.Equal(20D, Nud("nudOutFineScala").Value)
        Assert.Equal(150D, Nud("numAllarme").Value)
        Assert.Equal(2, Cmb("cmbRej").SelectedIndex)
    End Sub

    <Fact>
    Public Sub FileSenzaUnaChiaveDaErroreESiResta()
        Dim nf As String = Path.Combine(cartella, "rotto.z109reg2")
        Directory.CreateDirectory(cartella)
        ' Writes a copy of the default REG2 file without any line starting with SCALEEND, which
        ' removes that key from every section that has it.
        File.WriteAllLines(nf, File.ReadAllLines(Path.Combine(bin, "default.z109reg2")).Where(Function(r) Not r.StartsWith("SCALEEND")))
        Clic(f, "btnOffline_Click")
        Clic(f, "btnOfflineZ109REG2_Click")
        Clic(f, "btnModCfg_Click")
        Dim testi As List(Of String) = Nothing
        ' testi is assigned inside the lambda so the messages raised by the load are still
        ' available after ConFile returns.
        ConFile(nf, Sub() testi = Messaggi(Sub() Clic(f, "btnLoadFile_Click")))
        Assert.Equal(EasyZ109.My.Resources.ErrLoadFile, testi(0))
        ' The state after btnModCfg is unchanged, so the failed load did not move the wizard
        ' forward.
        Assert.Equal(8, Campo(f, "stato"))
    End Sub

End Class
