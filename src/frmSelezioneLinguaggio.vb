''' <summary>
''' Shows a language choice preselected from the culture passed to the constructor; OK stores "it"
''' or "en" in cult and returns OK, while Exit or the closing of frm returns Cancel and leaves cult
''' unset.
''' </summary>
Public Class frmSelezioneLinguaggio

    Private WithEvents frm As Procedura_guidata
    Public cult As String

    Private Sub frmSelezioneLinguaggio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Hide()
        ' -------------------------
        ' ricavo cultura
        ' -------------------------
        If cmbL.SelectedIndex = 0 Then
            cult = "it"
        Else
            cult = "en"
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmEnd(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles frm.FormClosed
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any oldcult other than exactly "it", including Nothing, preselects English at index 1.
    ''' </summary>
    Sub New(ByVal oldcult As String)

        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent()
        If oldcult = "it" Then
            cmbL.SelectedIndex = 0
        Else
            cmbL.SelectedIndex = 1
        End If

    End Sub

End Class
