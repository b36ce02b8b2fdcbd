Partial Class frmSave
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblSacuvano = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblSacuvano
        '
        Me.lblSacuvano.Location = New System.Drawing.Point(16, 16)
        Me.lblSacuvano.Name = "lblSacuvano"
        Me.lblSacuvano.Size = New System.Drawing.Size(200, 24)
        Me.lblSacuvano.TabIndex = 0
        Me.lblSacuvano.Text = "Porodica je sacuvana."
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(80, 48)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(64, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'frmSave
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(232, 85)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnOK, Me.lblSacuvano})
        Me.Name = "frmSave"
        Me.Text = "Sacuvaj"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblSacuvano As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

End Class
