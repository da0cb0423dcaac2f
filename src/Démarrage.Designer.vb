<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Démarrage
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public label1 As System.Windows.Forms.Label
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Public Sub InitializeComponent()
        Me.label1 = New System.Windows.Forms.Label()
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label1.Name = "label1"
        Me.label1.Text = "Chargement des informations..."
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.label1)
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.Size = New System.Drawing.Size(300, 80)
        '
        'Démarrage
        '
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.Controls.Add(Me.kryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Démarrage"
        Me.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VerifWindows"
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf Me.KryptonForm_Load

    End Sub
End Class
