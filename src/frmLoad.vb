Partial Public Class frmLoad

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmLoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cita prezime porodice i clanove koje je upisao Form1.GlavniUpisivac
        Dim r1 As New System.IO.StreamReader("...\ProgramskiFajlovi\sta.namep")
        lblPrezime.Text = r1.ReadLine()
        r1.Close()

        Dim r2 As New System.IO.StreamReader("...\ProgramskiFajlovi\sta.lsti")
        Do While r2.Peek() >= 0
            lstClanovi.Items.Add(r2.ReadLine())
        Loop
        r2.Close()
    End Sub

End Class
