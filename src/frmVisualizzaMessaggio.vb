''' <summary>
''' Finestra dei messaggi, posta al centro della finestra che la apre. tipo 1 informa (solo OK),
''' tipo 2 chiede conferma (OK o Annulla).
''' </summary>
Public Class frmVisualizzaMessaggio

    Public Sub New(ByVal tipo As Integer, ByVal testo As String, ByVal posizione As Point, ByVal dimensione As Size)

        InitializeComponent()

        lblMessaggio.Text = testo
        If tipo = 2 Then
            Me.Text = My.Resources.Attenzione
        Else
            Me.Text = My.Resources.Messaggio
            btnAnnulla.Visible = False
            btnOk.Left = (Me.ClientSize.Width - btnOk.Width) \ 2
        End If
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(posizione.X + (dimensione.Width - Me.Width) \ 2, posizione.Y + (dimensione.Height - Me.Height) \ 2)

    End Sub

End Class
