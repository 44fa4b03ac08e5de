Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Accesso ai membri privati della finestra e risposta ai messaggi modali che essa apre.
''' </summary>
Friend Module Aiuto

    Const Tutti As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Un campo privato, o un controllo (WithEvents è una proprietà).</summary>
    Function Campo(ByVal o As Object, ByVal nome As String) As Object
        Dim c As FieldInfo = o.GetType().GetField(nome, Tutti)
        If c Is Nothing Then Return o.GetType().GetProperty(nome, Tutti).GetValue(o)
        Return c.GetValue(o)
    End Function

    Sub Imposta(ByVal o As Object, ByVal nome As String, ByVal valore As Object)
        o.GetType().GetField(nome, Tutti).SetValue(o, valore)
    End Sub

    Function Chiama(ByVal o As Object, ByVal nome As String, ByVal ParamArray argomenti() As Object) As Object
        Try
            Return o.GetType().GetMethod(nome, Tutti).Invoke(o, argomenti)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Chiama il gestore di un evento Click/Tick come farebbe il controllo.</summary>
    Sub Clic(ByVal o As Object, ByVal gestore As String)
        Chiama(o, gestore, o, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Esegue azione con un timer che intanto chiama controlla ogni 50 ms: così si risponde ai
    ''' dialoghi modali che azione apre.
    ''' </summary>
    Sub ConTimer(ByVal azione As Action, ByVal controlla As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub() controlla()
        t.Start()
        Try
            azione()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Esegue azione; ogni frmVisualizzaMessaggio che si apre intanto è chiuso con risposta e il
    ''' suo testo è restituito, nell'ordine.
    ''' </summary>
    Function Messaggi(ByVal azione As Action, Optional ByVal risposta As DialogResult = DialogResult.OK) As List(Of String)
        Dim testi As New List(Of String)
        ConTimer(azione, Sub()
                             For Each f As Form In Application.OpenForms
                                 If TypeOf f Is EasyZ109.frmVisualizzaMessaggio AndAlso f.Visible Then
                                     testi.Add(f.Controls("lblMessaggio").Text)
                                     f.DialogResult = risposta
                                     Exit For
                                 End If
                             Next
                         End Sub)
        Return testi
    End Function

    ''' <summary>La finestra principale creata dall'avvio del programma e mostrata.</summary>
    Function NuovaFinestra() As EasyZ109.Procedura_guidata
        Dim app As Object = Activator.CreateInstance(GetType(EasyZ109.Procedura_guidata).Assembly.GetType("EasyZ109.My.MyApplication"), True)
        Chiama(app, "OnCreateMainForm")
        Dim f As EasyZ109.Procedura_guidata = app.GetType().GetProperty("MainForm", Tutti).GetValue(app)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Chiude la finestra confermando l'uscita.</summary>
    Sub Chiudi(ByVal f As Form)
        Messaggi(Sub() f.Close())
        f.Dispose()
    End Sub

    Function Pagina(ByVal f As Form) As TabPage
        Return CType(Campo(f, "Tab"), TabControl).TabPages(0)
    End Function

End Module
