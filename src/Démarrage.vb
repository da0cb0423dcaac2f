Partial Public Class Démarrage
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    ''' <summary>
    ''' Gathers the machine's details into Variables and the main window's labels, applies the
    ''' tray-icon option that the Options form saves, then shows the main window, whose Load
    ''' closes this form.
    ''' </summary>
    Public Sub KryptonForm_Load(sender As System.Object, e As System.EventArgs)
        Variables.version_windows = Environment.OSVersion.VersionString
        Variables.version_net = Environment.Version.ToString
        Variables.edition_windows = Variables._computer.Info.OSFullName
        Variables.service_pack = Environment.OSVersion.ServicePack
        If Variables.service_pack = "" Then
            Variables.service_pack = "Aucun"
        End If
        Variables.nom_utilisateur = Environment.UserName
        Variables.nom_ordinateur = Environment.MachineName
        If Variables._computer.Network.IsAvailable Then
            Variables.connexion_internet = "Connecté"
        Else
            Variables.connexion_internet = "Non connecté"
        End If
        Variables.Fenêtre_Krypton1.versionwindows.Text = Variables.version_windows
        Variables.Fenêtre_Krypton1.versionnetframework.Text = Variables.version_net
        Variables.Fenêtre_Krypton1.editionwindows.Text = Variables.edition_windows
        Variables.Fenêtre_Krypton1.servicepack.Text = Variables.service_pack
        Variables.Fenêtre_Krypton1.nomutilisateur.Text = Variables.nom_utilisateur
        Variables.Fenêtre_Krypton1.nompc.Text = Variables.nom_ordinateur
        Variables.Fenêtre_Krypton1.connexionweb.Text = Variables.connexion_internet
        ' Only the exact text "1" shows the tray icon, as the Options form reads the same file.
        Variables.iconebarre = Variables._computer.FileSystem.ReadAllText(Application.StartupPath & "\StateCheck3.txt", System.Text.Encoding.Default)
        Variables.Fenêtre_Krypton1.notifyIcon1.Visible = (Variables.iconebarre = "1")
        Variables.Fenêtre_Krypton1.Show()
    End Sub
End Class
