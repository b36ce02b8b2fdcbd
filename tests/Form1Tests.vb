' Drives Form1 as a user does: the form is shown, its text boxes filled, its buttons and menu
' items clicked. Run with MONO_IOMAP=all, so the program's backslash paths resolve under Mono.
Public Class Form1Tests

    ''' <summary>
    ''' Builds a shown Form1 whose family surname is set to "Petrovic", then adds one member per
    ''' name/age pair. The data directory is created first because saving writes into it and frmLoad
    ''' reads from it. An odd number of arguments makes clanovi(i + 1) go out of range. With no
    ''' arguments, only the surname is set.
    ''' </summary>
    Private Shared Function Porodica(ByVal ParamArray clanovi() As String) As Form1
        Directory.CreateDirectory("...\ProgramskiFajlovi")
        Dim f As New Form1
        f.Show()
        f.txtPrezime.Text = "Petrovic"
        f.btnDodjeliPrezimePorodice.PerformClick()
        ' Step 2 walks the arguments in pairs. For example, "Ana", "12", "Jovan", "40" gives two
        ' Dodaj clicks, for i = 0 and i = 2.
        For i As Integer = 0 To clanovi.Length - 1 Step 2
            f.txtIme.Text = clanovi(i)
            f.txtGodine.Text = clanovi(i + 1)
            f.btnDodaj.PerformClick()
        Next
        Return f
    End Function

    ''' <summary>
    ''' Cast(Of String) throws if any list item is not a String, so the helper only suits lists
    ''' filled with text entries.
    ''' </summary>
    Private Shared Function Clanovi(ByVal lista As ListBox) As String()
        Return lista.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub StartShowsEditorWithIconAndFileMenu()
        Dim f As New Form1
        f.Show()
        Assert.Equal("Editor", f.Text)
        Assert.NotNull(f.Icon)
        ' The comparison is exact and in order, so the "-" separator entries count as items just
        ' like the named ones.
        Assert.Equal({"Sacuvaj", "Ucitaj", "-", "Izlaz", "-", "Zasluge"},
                     f.mnuFile.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub DodjeliPrezimeNamesTheFamilyAndEnablesTheMemberFields()
        Dim f = Porodica()
        Assert.Equal("Clanovi porodice: Petrovic", f.lblClanoviPorodice.Text)
        Assert.True(f.txtIme.Enabled AndAlso f.txtGodine.Enabled AndAlso f.btnDodaj.Enabled)

        ' A corrected surname replaces the one shown.
        f.txtPrezime.Text = "Jovanovic"
        f.btnDodjeliPrezimePorodice.PerformClick()
        Assert.Equal("Clanovi porodice: Jovanovic", f.lblClanoviPorodice.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub DodajListsNameAndAge()
        Dim f = Porodica("Ana", "12", "Jovan", "40")
        Assert.Equal({"Ana 12 god.", "Jovan 40 god."}, Clanovi(f.lstPregledac))
        f.Close()
    End Sub

    <Fact>
    Public Sub PrebrojCountsTheMembers()
        Dim f = Porodica("Ana", "12", "Jovan", "40")
        f.btnPrebroj.PerformClick()
        Assert.Equal("U ovoj porodici ima 2 clanova", f.lblPregledac.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub IzbrisiRemovesOnlyTheSelectedMember()
        Dim f = Porodica("Ana", "12", "Jovan", "40", "Mila", "7")
        f.lstPregledac.SetSelected(1, True)
        f.btnIzbrišiIzabranogClana.PerformClick()
        Assert.Equal({"Ana 12 god.", "Mila 7 god."}, Clanovi(f.lstPregledac))

        ' Every selected member leaves the list.
        f.lstPregledac.SetSelected(0, True)
        ' Both remaining rows are selected before a single click, so this assertion holds only if
        ' the button removes every selected row, not just the first.
        f.lstPregledac.SetSelected(1, True)
        f.btnIzbrišiIzabranogClana.PerformClick()
        Assert.Empty(f.lstPregledac.Items)
        f.Close()
    End Sub

    <Fact>
    Public Sub OcistiEmptiesTheList()
        Dim f = Porodica("Ana", "12")
        f.btnOcisti.PerformClick()
        Assert.Empty(f.lstPregledac.Items)
        f.Close()
    End Sub

    <Fact>
    Public Sub SacuvajWritesBothFilesThenOpensTheSaveWindow()
        Dim f = Porodica("Ana", "12", "Jovan", "40")
        f.mnuFileSacuvaj.PerformClick()
        ' ReadAllLines compares the whole file line by line. Any extra or reordered line fails the
        ' test.
        Assert.Equal({"Ana 12 god.", "Jovan 40 god."}, File.ReadAllLines("...\ProgramskiFajlovi\sta.lsti"))
        Assert.Equal({"Petrovic"}, File.ReadAllLines("...\ProgramskiFajlovi\sta.namep"))
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(o) TypeOf o Is frmSave)

        ' Saving again overwrites the members' file.
        f.btnOcisti.PerformClick()
        ' After Ocisti the list is empty. An empty file proves the earlier contents were replaced
        ' rather than appended to.
        f.mnuFileSacuvaj.PerformClick()
        Assert.Empty(File.ReadAllLines("...\ProgramskiFajlovi\sta.lsti"))
        f.Close()
    End Sub

    <Fact>
    Public Sub UcitajShowsTheSavedFamily()
        Dim f = Porodica("Ana", "12", "Jovan", "40")
        ' Writes the current family out first, so frmLoad reads these two members rather than
        ' whatever an earlier test left on disk.
        f.GlavniUpisivac()
        f.mnuFileUcitaj.PerformClick()
        ' Last() takes the most recently opened frmLoad, in case earlier instances are still open.
        Dim ucitaj = Application.OpenForms.OfType(Of frmLoad)().Last()
        Assert.Equal("Petrovic", ucitaj.lblPrezime.Text)
        Assert.Equal({"Ana 12 god.", "Jovan 40 god."}, Clanovi(ucitaj.lstClanovi))
        ucitaj.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub ZaslugeShowsTheCredits()
        Dim f As New Form1
        f.Show()
        Dim naslov As String = Nothing
        ' The tick handler runs on the UI thread while the window opened by the click is up. It
        ' polls every 200 ms for a form titled "Zasluge". It stops the timer before closing that
        ' form, so no further tick looks again. If no such form appears, naslov stays Nothing and
        ' the assertion fails.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.Text = "Zasluge")
                               If box IsNot Nothing Then
                                   t.Stop()
                                   naslov = box.Text
                                   box.Close()
                               End If
                           End Sub
        t.Start()
        f.mnuFileZasluge.PerformClick()
        Assert.Equal("Zasluge", naslov)
        f.Close()
    End Sub

    <Fact>
    Public Sub IzlazClosesTheWindow()
        Dim f As New Form1
        f.Show()
        f.mnuFileExit.PerformClick()
        ' A shown, non-modal form is disposed when it closes, so IsDisposed confirms that Izlaz
        ' closed the window.
        Assert.True(f.IsDisposed)
    End Sub

End Class
