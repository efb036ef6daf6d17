''' <summary>
''' Welcome form that finds the library folder in the registry, lays out its controls from the form
''' size, and keeps an info.txt file in the parent of that folder holding a company name and a
''' licence-acceptance flag. Load must run first because it sets GlobalVar.bibpath and acceptation,
''' which the PictureBox2 click then uses to rewrite the file and choose the next form. Load creates
''' the file with a 0 flag on first run; otherwise it reads the name into TextBox1 and the flag into
''' acceptation. The other picture boxes open forms or web pages, and hovering over some of them
''' shows a paired label.
''' </summary>
Public Class Accueil
    ''' <summary>
    ''' 0 until Load reads the stored value; Contrat_de_licence sets it to 1 on acceptance.
    ''' </summary>
    Friend acceptation As Integer
    ''' <summary>
    ''' Overwrites info.txt (append is False) in the two-line "key =value" format that Load splits
    ''' on "=". The first line has no space after "=", so the name comes back unchanged. The second
    ''' line comes back as " 0" or " 1", with a leading space.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim sw As IO.StreamWriter
        Dim NomSociete As String = TextBox1.Text
        ' The file sits beside the library folder: a bibpath of C:\App\bibliothèque gives
        ' C:\App\info.txt.
        sw = My.Computer.FileSystem.OpenTextFileWriter(GlobalVar.bibpath.Substring(0, GlobalVar.bibpath.LastIndexOf("\")) + "\info.txt", False)
        sw.WriteLine("nom societe =" + NomSociete)
        sw.WriteLine("acceptation contrat licence = " & acceptation)
        sw.Close()
        ' A stored flag of 0 routes to the licence form; any other value opens Form1 directly.
        If acceptation = 0 Then Contrat_de_licence.Show() Else Form1.Show()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        A_propos_du_logiciel.Show()
    End Sub


    Private Sub Accueil_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
    End Sub

    Private Sub Accueil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tries the native key first, then the Wow6432Node view where 32-bit installs register on
        ' 64-bit Windows, then the startup folder. GetValue returns the default "rien" when the
        ' value is absent and Nothing when the key is absent, so both cases are tested.
        GlobalVar.bibpath = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Université de Meldato\Pro' Fluid 44", "BibPath", "rien")
        If GlobalVar.bibpath = "rien" Or GlobalVar.bibpath Is Nothing Then GlobalVar.bibpath = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Université de Meldato\Pro' Fluid 44", "BibPath", "rien")
        If GlobalVar.bibpath = "rien" Or GlobalVar.bibpath Is Nothing Then GlobalVar.bibpath = Application.StartupPath + "\bibliothèque"
        ' Positions depend on the form's size at load. With Width 1000, Left 0 and a 200-wide
        ' PictureBox1, Left = 500 - 100 = 400. PictureBox2 then sits 400 px below PictureBox1, and
        ' PictureBox9 100 px below PictureBox2.
        PictureBox1.Left = (Me.Width - Me.Left) / 2 - (PictureBox1.Width / 2)
        PictureBox1.Top = (Me.Height - Me.Top) / 3 - (PictureBox1.Height / 2)
        PictureBox2.Left = (Me.Width - Me.Left) / 2 - (PictureBox2.Width / 2)
        PictureBox2.Top = PictureBox1.Top + 400
        PictureBox9.Left = (Me.Width - Me.Left) / 2 - (PictureBox9.Width / 2)
        PictureBox9.Top = PictureBox2.Top + 100
        PictureBox3.Top = (Me.Height) - 125
        PictureBox3.Left = (Me.Width) - 185
        Label6.Top = (Me.Height) - 175
        Label6.Left = (Me.Width) - 185
        PictureBox6.Top = (Me.Height) - 100
        PictureBox6.Left = (Me.Width - Me.Left) / 2 - (PictureBox6.Width / 2)
        Label1.Top = (Me.Height) - 85
        Label1.Left = (Me.Width - Me.Left) / 2 - (Label1.Width / 2)
        PictureBox8.Top = (Me.Height) - 350
        PictureBox7.Top = (Me.Height) - 240
        PictureBox4.Top = (Me.Height) - 150
        PictureBox10.Top = (Me.Height) - 367

        ' These fields sit midway between PictureBox9 and PictureBox6: tops of 600 and 800 give
        ' 700. Label3 and TextBox2 go 30 px lower, and each text box is 80 px right of its label.
        Label2.Top = (PictureBox6.Top - PictureBox9.Top) / 2 + PictureBox9.Top
        Label2.Left = 2 * (Me.Width - Me.Left) / 3

        TextBox1.Top = (PictureBox6.Top - PictureBox9.Top) / 2 + PictureBox9.Top
        TextBox1.Left = Label2.Left + 80

        Label3.Left = Label2.Left
        Label3.Top = (PictureBox6.Top - PictureBox9.Top) / 2 + PictureBox9.Top + 30

        TextBox2.Left = Label2.Left + 80
        TextBox2.Top = (PictureBox6.Top - PictureBox9.Top) / 2 + PictureBox9.Top + 30

        Label7.Top = (Me.Height) - 310
        Label5.Top = (Me.Height) - 110
        Label4.Top = (Me.Height) - 210

        ' On first run the file gets an empty name and a 0 flag, so acceptation stays 0 and the
        ' next click shows the licence form.
        If Not System.IO.File.Exists(GlobalVar.bibpath.Substring(0, GlobalVar.bibpath.LastIndexOf("\")) + "\info.txt") Then
            Dim sw As IO.StreamWriter
            Dim fs As New IO.FileStream(GlobalVar.bibpath.Substring(0, GlobalVar.bibpath.LastIndexOf("\")) + "\info.txt", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
            sw = New IO.StreamWriter(fs)
            sw.WriteLine("nom societe =")
            sw.WriteLine("acceptation contrat licence = 0")
            sw.Close()
            fs.Close()
        Else
            ' Each line must contain "=" and the file must have two lines; otherwise indexing (1)
            ' or splitting a Nothing line throws.
            Dim sr As IO.StreamReader = IO.File.OpenText(GlobalVar.bibpath.Substring(0, GlobalVar.bibpath.LastIndexOf("\")) + "\info.txt")
            Dim ligne As String
            ligne = sr.ReadLine
            TextBox1.Text = ligne.Split("="c)(1)
            ligne = sr.ReadLine
            ' The implicit String-to-Integer conversion accepts the leading space written by the
            ' click handler.
            acceptation = ligne.Split("="c)(1)
            sr.Close()
        End If
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' Opens the page in the default browser through the shell URL handler; Shell returns
        ' without waiting.
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.institut.example/")
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.departement.example/site/")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.universite.example/index_flash.jsp")
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' Quitting goes through the confirmation form rather than closing directly.
        Quitter_oui_non.Show()
    End Sub

    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        ' Each hover label is shown only while the pointer is over its picture box: Label7 with
        ' PictureBox8, Label4 with PictureBox7, Label5 with PictureBox4, Label6 with PictureBox3.
        Label7.Visible = True
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        Label7.Visible = False
    End Sub

    Private Sub PictureBox7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter
        Label4.Visible = True
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        Label4.Visible = False
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        Label5.Visible = True
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Label5.Visible = False
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        Label6.Visible = True
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        Label6.Visible = False
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
