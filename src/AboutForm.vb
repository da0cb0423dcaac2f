Partial Public Class AboutForm
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    ''' <summary>
    ''' Shows the program's title, version and copyright. The version is the one the update
    ''' check at start compares with the version file.
    ''' </summary>
    Public Sub KryptonForm_Load(sender As System.Object, e As System.EventArgs)
        titre.Text = Variables._manager.Info.Title
        version.Text = "Version " & Variables._manager.Info.Version.ToString
        copyright.Text = Variables._manager.Info.Copyright
    End Sub
    Public Sub fermer_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub
End Class
