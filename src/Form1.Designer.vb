Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.lstPregledac = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPrezime = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtGodine = New System.Windows.Forms.TextBox
        Me.lblClanoviPorodice = New System.Windows.Forms.Label
        Me.btnDodaj = New System.Windows.Forms.Button
        Me.btnDodjeliPrezimePorodice = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtIme = New System.Windows.Forms.TextBox
        Me.lblPregledac = New System.Windows.Forms.Label
        Me.btnPrebroj = New System.Windows.Forms.Button
        Me.btnOcisti = New System.Windows.Forms.Button
        Me.btnIzbrišiIzabranogClana = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileSacuvaj = New System.Windows.Forms.MenuItem
        Me.mnuFileUcitaj = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuFileZasluge = New System.Windows.Forms.MenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        '
        'lstPregledac
        '
        Me.lstPregledac.Location = New System.Drawing.Point(112, 112)
        Me.lstPregledac.Name = "lstPregledac"
        Me.lstPregledac.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstPregledac.Size = New System.Drawing.Size(192, 56)
        Me.lstPregledac.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Prezime porodice:"
        '
        'txtPrezime
        '
        Me.txtPrezime.Location = New System.Drawing.Point(80, 16)
        Me.txtPrezime.Name = "txtPrezime"
        Me.txtPrezime.Size = New System.Drawing.Size(160, 20)
        Me.txtPrezime.TabIndex = 2
        Me.txtPrezime.Text = ""
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(216, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 32)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Godine osobe:"
        '
        'txtGodine
        '
        Me.txtGodine.Location = New System.Drawing.Point(272, 56)
        Me.txtGodine.Name = "txtGodine"
        Me.txtGodine.Size = New System.Drawing.Size(32, 20)
        Me.txtGodine.TabIndex = 4
        Me.txtGodine.Text = ""
        '
        'lblClanoviPorodice
        '
        Me.lblClanoviPorodice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblClanoviPorodice.Location = New System.Drawing.Point(104, 88)
        Me.lblClanoviPorodice.Name = "lblClanoviPorodice"
        Me.lblClanoviPorodice.Size = New System.Drawing.Size(192, 16)
        Me.lblClanoviPorodice.TabIndex = 5
        Me.lblClanoviPorodice.Text = "Clanovi porodice:"
        '
        'btnDodaj
        '
        Me.btnDodaj.Location = New System.Drawing.Point(312, 56)
        Me.btnDodaj.Name = "btnDodaj"
        Me.btnDodaj.Size = New System.Drawing.Size(56, 24)
        Me.btnDodaj.TabIndex = 6
        Me.btnDodaj.Text = "Dodaj"
        '
        'btnDodjeliPrezimePorodice
        '
        Me.btnDodjeliPrezimePorodice.Location = New System.Drawing.Point(248, 16)
        Me.btnDodjeliPrezimePorodice.Name = "btnDodjeliPrezimePorodice"
        Me.btnDodjeliPrezimePorodice.Size = New System.Drawing.Size(152, 24)
        Me.btnDodjeliPrezimePorodice.TabIndex = 7
        Me.btnDodjeliPrezimePorodice.Text = "Dodjeli prezime porodice"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(32, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 32)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Ime    osobe:"
        '
        'txtIme
        '
        Me.txtIme.Location = New System.Drawing.Point(88, 56)
        Me.txtIme.Name = "txtIme"
        Me.txtIme.Size = New System.Drawing.Size(120, 20)
        Me.txtIme.TabIndex = 9
        Me.txtIme.Text = ""
        '
        'lblPregledac
        '
        Me.lblPregledac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPregledac.Location = New System.Drawing.Point(288, 184)
        Me.lblPregledac.Name = "lblPregledac"
        Me.lblPregledac.Size = New System.Drawing.Size(112, 40)
        Me.lblPregledac.TabIndex = 10
        '
        'btnPrebroj
        '
        Me.btnPrebroj.Location = New System.Drawing.Point(8, 192)
        Me.btnPrebroj.Name = "btnPrebroj"
        Me.btnPrebroj.Size = New System.Drawing.Size(64, 24)
        Me.btnPrebroj.TabIndex = 11
        Me.btnPrebroj.Text = "Prebroj"
        '
        'btnOcisti
        '
        Me.btnOcisti.Location = New System.Drawing.Point(80, 192)
        Me.btnOcisti.Name = "btnOcisti"
        Me.btnOcisti.Size = New System.Drawing.Size(64, 24)
        Me.btnOcisti.TabIndex = 12
        Me.btnOcisti.Text = "Ocisti"
        '
        'btnIzbrišiIzabranogClana
        '
        Me.btnIzbrišiIzabranogClana.Location = New System.Drawing.Point(152, 192)
        Me.btnIzbrišiIzabranogClana.Name = "btnIzbrišiIzabranogClana"
        Me.btnIzbrišiIzabranogClana.Size = New System.Drawing.Size(128, 24)
        Me.btnIzbrišiIzabranogClana.TabIndex = 13
        Me.btnIzbrišiIzabranogClana.Text = "Izbriši Izabranog Clana"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileSacuvaj, Me.mnuFileUcitaj, Me.MenuItem2, Me.mnuFileExit, Me.MenuItem4, Me.mnuFileZasluge})
        Me.mnuFile.Text = "File"
        '
        'mnuFileSacuvaj
        '
        Me.mnuFileSacuvaj.Index = 0
        Me.mnuFileSacuvaj.Text = "Sacuvaj"
        '
        'mnuFileUcitaj
        '
        Me.mnuFileUcitaj.Index = 1
        Me.mnuFileUcitaj.Text = "Ucitaj"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "-"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 3
        Me.mnuFileExit.Text = "Izlaz"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 4
        Me.MenuItem4.Text = "-"
        '
        'mnuFileZasluge
        '
        Me.mnuFileZasluge.Index = 5
        Me.mnuFileZasluge.Text = "Zasluge"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckFileExists = True
        Me.SaveFileDialog1.CreatePrompt = True
        Me.SaveFileDialog1.FileName = "doc1"
        Me.SaveFileDialog1.Filter = "Sacuvani fajlovi (*.lsti) | .lsti File"
        Me.SaveFileDialog1.RestoreDirectory = True
        Me.SaveFileDialog1.ShowHelp = True
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 241)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnIzbrišiIzabranogClana, Me.btnOcisti, Me.btnPrebroj, Me.txtIme, Me.Label4, Me.btnDodjeliPrezimePorodice, Me.btnDodaj, Me.lblClanoviPorodice, Me.txtGodine, Me.Label2, Me.txtPrezime, Me.Label1, Me.lstPregledac, Me.lblPregledac})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Editor"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuFileZasluge As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents btnIzbrišiIzabranogClana As System.Windows.Forms.Button
    Friend WithEvents btnOcisti As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPrezime As System.Windows.Forms.TextBox
    Friend WithEvents lblPregledac As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnDodaj As System.Windows.Forms.Button
    Friend WithEvents btnDodjeliPrezimePorodice As System.Windows.Forms.Button
    Friend WithEvents lstPregledac As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrebroj As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents txtIme As System.Windows.Forms.TextBox
    Friend WithEvents mnuFileSacuvaj As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileUcitaj As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents txtGodine As System.Windows.Forms.TextBox
    Friend WithEvents lblClanoviPorodice As System.Windows.Forms.Label

End Class
