<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVisualizzaMessaggio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMessaggio = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblMessaggio
        '
        Me.lblMessaggio.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblMessaggio.ForeColor = System.Drawing.Color.White
        Me.lblMessaggio.Location = New System.Drawing.Point(12, 12)
        Me.lblMessaggio.Name = "lblMessaggio"
        Me.lblMessaggio.Size = New System.Drawing.Size(410, 150)
        Me.lblMessaggio.TabIndex = 0
        Me.lblMessaggio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOk
        '
        Me.btnOk.BackgroundImage = My.Resources.Resources.ok_trasp
        Me.btnOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(70, 172)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 57)
        Me.btnOk.TabIndex = 1
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnAnnulla
        '
        Me.btnAnnulla.BackgroundImage = My.Resources.Resources.annulla_trasp
        Me.btnAnnulla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAnnulla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(277, 172)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(87, 57)
        Me.btnAnnulla.TabIndex = 2
        Me.btnAnnulla.UseVisualStyleBackColor = True
        '
        'frmVisualizzaMessaggio
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(434, 241)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblMessaggio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVisualizzaMessaggio"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMessaggio As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
End Class
