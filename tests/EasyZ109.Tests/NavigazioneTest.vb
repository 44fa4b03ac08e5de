''' <summary>
''' Avvio del programma e navigazione tra le pagine con Avanti, Indietro e Home.
''' </summary>
Public Class NavigazioneTest
    Implements IDisposable

    ReadOnly f As EasyZ109.Procedura_guidata = NuovaFinestra()

    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi(f)
    End Sub

    Function Stato() As Integer
        Return Campo(f, "stato")
    End Function

    Function Pulsante(ByVal nome As String) As Button
        Return Campo(f, nome)
    End Function

    <Fact>
    Public Sub AvvioMostraBenvenutoConVersione()
        Assert.IsType(Of EasyZ109.Procedura_guidata)(f)
        Assert.Equal(0, Stato())
        Assert.Equal("TabPage35", Pagina(f).Name)
        ' The label must be VER followed by exactly two dot-separated numbers, such as VER 3.10; a
        ' third component fails the match.
        Assert.Matches("^VER \d+\.\d+$", CType(Campo(f, "Label_version"), Label).Text)
        Assert.False(Pulsante("btnIndietro").Enabled)
        Assert.True(Pulsante("btnAvanti").Enabled)
    End Sub

    <Fact>
    Public Sub AvantiEIndietroTraBenvenutoEScelta()
        ' Avanti moves from state 0 to state 1, the connection choice, where only Indietro is
        ' enabled.
        Clic(f, "btnAvanti_Click")
        Assert.Equal(1, Stato())
        Assert.Equal("TabPage30", Pagina(f).Name)
        Assert.True(Pulsante("btnIndietro").Enabled)
        Assert.False(Pulsante("btnAvanti").Enabled)
        Clic(f, "btnIndietro_Click")
        Assert.Equal(0, Stato())
        Assert.Equal("TabPage35", Pagina(f).Name)
        ' Indietro sulla prima pagina resta sulla prima.
        Clic(f, "btnIndietro_Click")
        Assert.Equal("TabPage35", Pagina(f).Name)
    End Sub

    <Fact>
    Public Sub HomeTornaAllaSceltaDellaConnessione()
        Clic(f, "btnOffline_Click")
        Assert.Equal("TabPage7", Pagina(f).Name)
        ' Button2 acts as Home here. Unlike arriving through Avanti, it leaves Avanti enabled on
        ' TabPage30.
        Clic(f, "Button2_Click")
        Assert.Equal(1, Stato())
        Assert.Equal("TabPage30", Pagina(f).Name)
        Assert.True(Pulsante("btnAvanti").Enabled)
    End Sub

    <Fact>
    Public Sub PagineDiConfigurazioneSecondoIlModello()
        ' REG2 passa per la pagina allarme, gli altri modelli la saltano in entrambi i versi.
        Clic(f, "btnOffline_Click")
        Clic(f, "btnOfflineZ109REG2_Click")
        Assert.Equal("TabPage27", Pagina(f).Name)
        Messaggi(Sub() Clic(f, "btnNuovaCfg_Click"))
        Assert.Equal("TabPage2", Pagina(f).Name)
        Clic(f, "btnAvanti_Click")
        Assert.Equal("TabPage3", Pagina(f).Name)
        Clic(f, "btnAvanti_Click")
        Assert.Equal("TabPage4", Pagina(f).Name)
        Clic(f, "btnAvanti_Click")
        Assert.Equal("TabPage26", Pagina(f).Name)
        Clic(f, "btnIndietro_Click")
        Assert.Equal("TabPage4", Pagina(f).Name)

        ' Home and a second model start the path over. UI2 goes from TabPage2 through 3 directly
        ' to 26, and pressing Indietro twice from 3 returns to TabPage27, the page shown right
        ' after the model is chosen.
        Clic(f, "Button2_Click")
        Clic(f, "btnOffline_Click")
        Clic(f, "btnOfflineZ109UI2_Click")
        Messaggi(Sub() Clic(f, "btnNuovaCfg_Click"))
        Clic(f, "btnAvanti_Click")
        Clic(f, "btnAvanti_Click")
        Assert.Equal("TabPage26", Pagina(f).Name)
        Clic(f, "btnIndietro_Click")
        Assert.Equal("TabPage3", Pagina(f).Name)
        Clic(f, "btnIndietro_Click")
        Clic(f, "btnIndietro_Click")
        Assert.Equal("TabPage27", Pagina(f).Name)
    End Sub

    <Fact>
    Public Sub UscitaChiedeConferma()
        ' Closing the window asks for confirmation. Answering Cancel keeps the window open, and
        ' FinePrg is the only message shown.
        Dim testi = Messaggi(Sub() f.Close(), DialogResult.Cancel)
        Assert.Equal({EasyZ109.My.Resources.FinePrg}, testi)
        Assert.True(f.Visible)
    End Sub

End Class
