Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Aides des tests : les formulaires par défaut du programme, le clic d'un contrôle sans PerformClick,
' et la remise à l'état de départ (aucun formulaire ouvert, info.txt effacé).
Friend Module Outils

    Public ReadOnly Property F As Global.PrireNo.My.MyProject.MyForms
        Get
            Return Global.PrireNo.My.MyProject.Forms
        End Get
    End Property

    Public Sub Clic(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Public Sub Evenement(ByVal c As Object, ByVal nom As String, Optional ByVal args As EventArgs = Nothing)
        c.GetType().GetMethod(nom, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {If(args Is Nothing, GetType(EventArgs), args.GetType())}, Nothing).Invoke(c, New Object() {If(args, EventArgs.Empty)})
    End Sub

    Public Function Champ(ByVal o As Object, ByVal nom As String) As Object
        Return o.GetType().GetField(nom, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(o)
    End Function

    Public ReadOnly Property InfoTxt As String
        Get
            Return Path.Combine(Application.StartupPath, "info.txt")
        End Get
    End Property

    ' Ferme tout et démarre Accueil comme le programme (licence acceptée si demandé). L'hôte de test
    ' n'est pas à côté de l'exécutable : la bibliothèque est celle copiée avec PrireNo.exe.
    Public Sub Demarrer(Optional ByVal licenceAcceptee As Boolean = True)
        For Each fo As Form In Application.OpenForms.Cast(Of Form).ToList()
            fo.Dispose()
        Next
        Application.DoEvents()
        File.WriteAllLines(InfoTxt, {"nom societe =Société Test", "acceptation contrat licence = " & If(licenceAcceptee, 1, 0)})
        F.Accueil = Nothing
        F.Accueil.Show()
        Global.PrireNo.GlobalVar.bibpath = Path.GetDirectoryName(Bibliotheque) & "\bibliothèque"
    End Sub

    ' Le dossier bibliothèque copié à côté de PrireNo.exe.
    Public ReadOnly Property Bibliotheque As String
        Get
            Return Path.Combine(Path.GetDirectoryName(New Uri(GetType(Global.PrireNo.Accueil).Assembly.CodeBase).LocalPath), "bibliothèque")
        End Get
    End Property

    ' Nombre de pages imprimées par l'imprimante PDF (~/PDF), après attente d'une nouvelle.
    Public Function PagesImprimees(ByVal avant As Integer) As Integer
        Dim dossier = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        For i = 1 To 60
            Dim n = If(Directory.Exists(dossier), Directory.GetFiles(dossier, "*.pdf").Length, 0)
            If n > avant OrElse avant < 0 Then Return n
            Threading.Thread.Sleep(500)
        Next
        Return avant
    End Function
End Module
