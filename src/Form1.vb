' Keeps a family roster in a list box, where each added member is shown as name, age and "god.". A
' family name must be assigned first, which enables the entry fields and stores the name in a
' shared field. Saving writes every list item, one per line, to one file and that stored name to a
' second file, then opens a separate save form. If no name was assigned, an empty line is written
' for it.
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Each call replaces both files rather than appending, because the writers are opened from the
    ''' path alone.
    ''' </summary>
    Public Sub GlavniUpisivac()
        'Pravi upisivac
        w1 = New System.IO.StreamWriter("...\ProgramskiFajlovi\sta.lsti")

        Dim k As Integer

        For k = 0 To lstPregledac.Items.Count - 1
            ' Items are written in list order, so reading the lines back gives the same order.
            w1.WriteLine(lstPregledac.Items(k))
        Next

        w1.Close()

        'Pravi drugi upisivac, upisuje prezime porodice

        w2 = New System.IO.StreamWriter("...\ProgramskiFajlovi\sta.namep")

        w2.WriteLine(ImePorodice)

        w2.Close()

    End Sub
    Private w1 As System.IO.StreamWriter
    Private w2 As System.IO.StreamWriter
    Private ImePorodice As String

    Private Sub btnDodjeliPrezimePorodice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDodjeliPrezimePorodice.Click
        lblClanoviPorodice.Text = "Clanovi porodice:" & " " & txtPrezime.Text
        ' These controls are what make adding members possible once a family name is chosen.
        btnDodaj.Enabled = True
        txtIme.Enabled = True
        txtGodine.Enabled = True
        ImePorodice = txtPrezime.Text
    End Sub

    Private Sub btnDodaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDodaj.Click
        ' Fields are not checked, so "Marko" and "12" give "Marko 12 god.", and empty fields give
        ' "  god.".
        lstPregledac.Items.Add((txtIme.Text & " " & txtGodine.Text) & " " & "god.")
    End Sub

    Private Sub btnPrebroj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrebroj.Click
        lblPregledac.Text = "U ovoj porodici ima" & " " & lstPregledac.Items.Count & " " & "clanova"
    End Sub

    Private Sub btnOcisti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOcisti.Click
        lstPregledac.Items.Clear()
    End Sub

    Private Sub btnIzbrišiIzabranogClana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzbrišiIzabranogClana.Click
        ' Every selected member is removed, the last first, so the other indices stay valid.
        Dim izabrani(lstPregledac.SelectedIndices.Count - 1) As Integer
        ' The indices are copied first because removing items changes SelectedIndices. With
        ' nothing selected the array is empty and the loop does nothing.
        lstPregledac.SelectedIndices.CopyTo(izabrani, 0)
        Dim k As Integer
        For k = izabrani.Length - 1 To 0 Step -1
            lstPregledac.Items.RemoveAt(izabrani(k))
        Next
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

    Private Sub mnuFileZasluge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileZasluge.Click
        MsgBox("Program napravio Petar Petrovic, program osmislio Jovan Petrovic", MsgBoxStyle.Information, "Zasluge")
    End Sub

    Private Sub mnuFileSacuvaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSacuvaj.Click
        ' The files are written before the save form opens.
        GlavniUpisivac()
        Dim Sacuvaj As New frmSave
        Sacuvaj.Show()
    End Sub

    Private Sub mnuFileUcitaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileUcitaj.Click
        Dim Ucitaj As New frmLoad
        Ucitaj.Show()
    End Sub

End Class
