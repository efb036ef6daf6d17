Public Class Contrat_de_licence

    Private Sub Contrat_de_licence_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Always 1, since only the accept button writes this file.
        Dim acceptation As Integer = 1
        Dim nom_societe = Accueil.TextBox1.Text
        Dim writer As System.IO.StreamWriter
        ' Overwrites info.txt in bibpath's folder, e.g. "C:\app\lib.db" gives "C:\app\info.txt". A
        ' bibpath without a backslash makes Substring throw.
        writer = My.Computer.FileSystem.OpenTextFileWriter(bibpath.Substring(0, bibpath.LastIndexOf("\")) + "\info.txt", False)
        'ecriture dans le fichier info.txt du nom de societe entre par l'utilisateur et du fait que l'utilisateur enregistre la societe, il accepte les termes du contrat de licence"
        writer.WriteLine("nom societe =" + nom_societe)
        writer.WriteLine("acceptation contrat licence = " & acceptation)
        writer.Close()
        Accueil.acceptation = acceptation
        Form1.Show()
        Me.Close()
    End Sub
End Class
