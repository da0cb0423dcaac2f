<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AboutForm
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public titre As System.Windows.Forms.Label
    Public version As System.Windows.Forms.Label
    Public copyright As System.Windows.Forms.Label
    Public kryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Public Sub InitializeComponent()
        Me.titre = New System.Windows.Forms.Label()
        Me.version = New System.Windows.Forms.Label()
        Me.copyright = New System.Windows.Forms.Label()
        Me.kryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'titre
        '
        Me.titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titre.Location = New System.Drawing.Point(12, 9)
        Me.titre.Name = "titre"
        Me.titre.Size = New System.Drawing.Size(283, 25)
        '
        'version
        '
        Me.version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.version.Location = New System.Drawing.Point(12, 39)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(283, 20)
        '
        'copyright
        '
        Me.copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.copyright.Location = New System.Drawing.Point(12, 62)
        Me.copyright.Name = "copyright"
        Me.copyright.Size = New System.Drawing.Size(283, 20)
        '
        'kryptonButton1
        '
        Me.kryptonButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonButton1.Location = New System.Drawing.Point(12, 89)
        Me.kryptonButton1.Name = "kryptonButton1"
        Me.kryptonButton1.Size = New System.Drawing.Size(283, 25)
        Me.kryptonButton1.TabIndex = 0
        Me.kryptonButton1.Values.Text = "Fermer"
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.titre)
        Me.kryptonPanel1.Controls.Add(Me.version)
        Me.kryptonPanel1.Controls.Add(Me.copyright)
        Me.kryptonPanel1.Controls.Add(Me.kryptonButton1)
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.Size = New System.Drawing.Size(307, 121)
        '
        'AboutForm
        '
        Me.ClientSize = New System.Drawing.Size(307, 121)
        Me.Controls.Add(Me.kryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.Text = "A propos de VerifWindows"
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf Me.KryptonForm_Load
        AddHandler Me.kryptonButton1.Click, AddressOf Me.fermer_Click

    End Sub
End Class
