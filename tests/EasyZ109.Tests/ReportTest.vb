Imports System.Linq
Imports System.Text.RegularExpressions

''' <summary>
''' Il report dalla pagina dei dip-switch: btnReport apre frmReport, il suo PDF tiene didascalie e
''' valori della finestra.
''' </summary>
Public Class ReportTest
    Implements IDisposable

    ReadOnly f As EasyZ109.Procedura_guidata = NuovaFinestra()

    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi(f)
    End Sub

    Function Testo(ByVal nome As String) As String
        Return CType(Campo(f, nome), Control).Text
    End Function

    ''' <summary>
    ''' Offline, nuova configurazione del modello con l'ingresso scelto e ogni combo a una voce,
    ''' poi Avanti fino alla pagina dei dip-switch.
    ''' </summary>
    Sub Configura(ByVal modello As String, ByVal ingresso As Integer)
        Clic(f, "Button2_Click")
        Clic(f, "btnOffline_Click")
        Clic(f, "btnOffline" & modello & "_Click")
        Messaggi(Sub() Clic(f, "btnNuovaCfg_Click"))
        CType(Campo(f, "cmbInput"), ComboBox).SelectedIndex = ingresso
        For Each nome As String In {"cmbRej", "cmbRes", "cmbFili", "cmbOutTipo", "cmbOutFiltro", "cmbOutLin", "cmbAllarmeTipo", "cmbAllarmeTipo2", "cmbAllarmeFault"}
            CType(Campo(f, nome), ComboBox).SelectedIndex = 1
        Next
        CType(Campo(f, "nudFineScalaIngresso1"), NumericUpDown).Value = 15
        Do While Campo(f, "stato") <> 6
            Clic(f, "btnAvanti_Click")
        Loop
    End Sub

    ''' <summary>
    ''' Report dalla pagina dei dip-switch; il suo pulsante PDF salva il file (dialogo guidato), la
    ''' stampa si annulla, OK lo chiude. Restituisce il report e i testi scritti nel PDF.
    ''' </summary>
    Function Report(ByRef pdf As String) As EasyZ109.frmReport
        Dim nome As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        Dim r As EasyZ109.frmReport = Nothing
        Dim passo As Integer = 0
        Dim fine As Date = Now.AddSeconds(20)
        ConTimer(Sub() Clic(f, "btnReport_Click"),
                 Sub()
                     Dim aperti As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
                     Dim vista As EasyZ109.frmReport = aperti.OfType(Of EasyZ109.frmReport).FirstOrDefault()
                     If vista IsNot Nothing Then r = vista
                     Dim dialogo As Form = aperti.Find(Function(x) x IsNot f AndAlso x IsNot vista)
                     If Now > fine Then
                         ' Il report non ha fatto il suo lavoro: si chiude tutto, il test fallisce.
                         aperti.ForEach(Sub(x) If x IsNot f Then x.Hide())
                     ElseIf dialogo IsNot Nothing AndAlso dialogo.Text = EasyZ109.My.Resources.SelPDFSaveFile Then
                         dialogo.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = nome
                         CType(dialogo.AcceptButton, Button).PerformClick()
                     ElseIf dialogo IsNot Nothing Then
                         ' Il dialogo di stampa: nessuna stampante qui, si annulla.
                         dialogo.Close()
                         passo = 3
                     ElseIf vista IsNot Nothing AndAlso passo = 0 Then
                         passo = 1
                         r.BeginInvoke(Sub() Clic(r, "btnPDF_Click"))
                     ElseIf vista IsNot Nothing AndAlso passo = 1 AndAlso IO.File.Exists(nome) Then
                         passo = 2
                         r.BeginInvoke(Sub() Clic(r, "btnPrint_Click"))
                     ElseIf vista IsNot Nothing AndAlso passo = 3 Then
                         Clic(r, "btnOk_Click")
                     End If
                 End Sub)
        Assert.Equal(3, passo)
        pdf = Text.Encoding.GetEncoding(28591).GetString(IO.File.ReadAllBytes(nome))
        IO.File.Delete(nome)
        Return r
    End Function

    ''' <summary>I testi che il PDF scrive (Tj), senza i caratteri di escape.</summary>
    Shared Function Testi(ByVal pdf As String) As List(Of String)
        Return Regex.Matches(pdf, "\(((?:\\.|[^\\)])*)\) Tj").Cast(Of Match).Select(Function(m) Regex.Replace(m.Groups(1).Value, "\\(.)", "$1")).ToList()
    End Function

    <Theory>
    <InlineData("Z109REG2", "Z109REG2", 14)>
    <InlineData("Z109REGBP", "Z109REG-BP", 12)>
    Public Sub ReportPdfConDidascalieEValori(ByVal modello As String, ByVal titolo As String, ByVal immagini As Integer)
        ' Ingresso in corrente (uA): la linearizzazione d'uscita è visibile.
        Configura(modello, 2)
        Dim pdf As String = Nothing
        Dim r As EasyZ109.frmReport = Report(pdf)
        Assert.StartsWith("%PDF-", pdf)
        Assert.EndsWith("%%EOF" & vbLf, pdf)
        Dim t As List(Of String) = Testi(pdf)
        Assert.Contains(titolo, t)
        Assert.Contains(Testo("Label_version"), t)
        For Each nome As String In {"Label67", "Label198", "cmbInput", "Label7", "cmbOutTipo", "lblOutlin", "cmbOutLin", "Label64", "Label72", "cmbAllarmeFault"}
            Assert.Contains(Testo(nome), t)
        Next
        Assert.Contains("15 uA", t)
        ' Z109REGBP lascia vuote le due immagini di SW3.
        Assert.Equal(immagini, Regex.Matches(pdf, "/Subtype /Image").Count)
        Assert.False(r.Visible)
        ' Chiuso con OK, il report riabilita la finestra principale.
        Assert.True(f.Enabled)
    End Sub

    <Fact>
    Public Sub PdfNonScrittoDaErrore()
        ' La cartella scelta non esiste: il PDF non si scrive e il report lo dice.
        Configura("Z109REG2", 2)
        Dim nome As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString(), "report.pdf")
        Dim testo As String = Nothing
        Dim avviato As Boolean = False
        Dim fine As Date = Now.AddSeconds(20)
        ConTimer(Sub() Clic(f, "btnReport_Click"),
                 Sub()
                     Dim aperti As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
                     Dim vista As EasyZ109.frmReport = aperti.OfType(Of EasyZ109.frmReport).FirstOrDefault()
                     Dim msg As EasyZ109.frmVisualizzaMessaggio = aperti.OfType(Of EasyZ109.frmVisualizzaMessaggio).FirstOrDefault()
                     Dim dialogo As Form = aperti.Find(Function(x) x IsNot f AndAlso x IsNot vista AndAlso x IsNot msg)
                     If Now > fine Then
                         aperti.ForEach(Sub(x) If x IsNot f Then x.Hide())
                     ElseIf msg IsNot Nothing Then
                         testo = msg.Controls("lblMessaggio").Text
                         msg.DialogResult = DialogResult.OK
                     ElseIf dialogo IsNot Nothing Then
                         dialogo.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = nome
                         CType(dialogo.AcceptButton, Button).PerformClick()
                     ElseIf vista IsNot Nothing AndAlso testo IsNot Nothing Then
                         Clic(vista, "btnOk_Click")
                     ElseIf vista IsNot Nothing AndAlso Not avviato Then
                         avviato = True
                         vista.BeginInvoke(Sub() Clic(vista, "btnPDF_Click"))
                     End If
                 End Sub)
        Assert.StartsWith(EasyZ109.My.Resources.Errore & ": ", testo)
        Assert.False(IO.File.Exists(nome))
    End Sub

    <Fact>
    Public Sub DidascaliaNascostaDaRigaVuota()
        ' PT100 mostra i fili; NTC i due parametri NTC; nessuno dei due la linearizzazione d'uscita.
        For Each ingresso As Integer In {4, 18}
            Configura("Z109REG2", ingresso)
            Dim pdf As String = Nothing
            Dim riga As DataRow = CType(Campo(Report(pdf), "dsReport"), DataSet).Tables(0).Rows(0)
            Dim t As List(Of String) = Testi(pdf)
            For Each d As String() In {({"lblFili", "dstipoMis", "tipoMis"}), ({"LabelNTCR25", "dsntcr25", "ntcr25"}), ({"LabelNTCB", "dsntcb", "ntcb"}), ({"lblOutlin", "dsestrazRadix", "estrazRadix"})}
                If (d(0) = "lblFili") = (ingresso = 4) AndAlso d(0) <> "lblOutlin" Then
                    Assert.Contains(Testo(d(0)), t)
                    Assert.Contains(CStr(riga(d(2))), t)
                Else
                    Assert.DoesNotContain(Testo(d(0)), t)
                    Assert.Equal("", riga(d(1)))
                    Assert.Equal("", riga(d(2)))
                End If
            Next
        Next
    End Sub

End Class
