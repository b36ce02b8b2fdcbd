Partial Class frmLoad
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblPrezime = New System.Windows.Forms.Label
        Me.lstClanovi = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'lblPrezime
        '
        Me.lblPrezime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrezime.Location = New System.Drawing.Point(16, 16)
        Me.lblPrezime.Name = "lblPrezime"
        Me.lblPrezime.Size = New System.Drawing.Size(192, 16)
        Me.lblPrezime.TabIndex = 0
        '
        'lstClanovi
        '
        Me.lstClanovi.Location = New System.Drawing.Point(16, 40)
        Me.lstClanovi.Name = "lstClanovi"
        Me.lstClanovi.Size = New System.Drawing.Size(192, 95)
        Me.lstClanovi.TabIndex = 1
        '
        'frmLoad
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(224, 149)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstClanovi, Me.lblPrezime})
        Me.Name = "frmLoad"
        Me.Text = "Ucitaj"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblPrezime As System.Windows.Forms.Label
    Friend WithEvents lstClanovi As System.Windows.Forms.ListBox

End Class
