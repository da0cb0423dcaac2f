Partial Public Class Fenêtre_Krypton1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    Public Sub KryptonForm_Load(sender As System.Object, e As System.EventArgs)
        Variables.Démarrage.DialogResult = Windows.Forms.DialogResult.None
        Variables.Démarrage.Close()
        ' Only the exact text "1" turns the update check on; a trailing newline disables it.
        Variables.miseajour = Variables._computer.FileSystem.ReadAllText(Application.StartupPath & "\StateCheck2.txt", System.Text.Encoding.Default)
        If Variables.miseajour = "1" Then
            Variables.version_actuelle = Variables._manager.Info.Version.ToString
            ' The download overwrites a VersionDispo.txt left by an interrupted run. Offline, or with
            ' the server out of reach, it fails and the check is skipped until the next start.
            Try
                Variables._computer.Network.DownloadFile(System.Configuration.ConfigurationManager.AppSettings("AdresseMiseAJour"), Application.StartupPath & "\VersionDispo.txt", "", "", False, 100000, True)
            Catch ex As System.Net.WebException
                Exit Sub
            End Try
            Variables.version_disponible = Variables._computer.FileSystem.ReadAllText(Application.StartupPath & "\VersionDispo.txt", System.Text.Encoding.Default)
            If Variables.version_actuelle = Variables.version_disponible Then
                notifyIcon1.BalloonTipText = "Aucune mise à jour n'est disponible"
                notifyIcon1.BalloonTipTitle = "Informations"
            Else
                notifyIcon1.BalloonTipText = "Une mise à jour est disponible !"
                notifyIcon1.BalloonTipTitle = "Attention !"
            End If
            notifyIcon1.ShowBalloonTip(1000)
            ' Mono's _computer.FileSystem.DeleteFile calls DeleteDirectory and throws; this form,
            ' which Options.vb uses too, deletes the file.
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(Application.StartupPath & "\VersionDispo.txt", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        End If
    End Sub
    Public Sub options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Variables.Options.ShowDialog()
    End Sub
    Public Sub aProposDeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Variables.AboutDialog.ShowDialog()
    End Sub
End Class
