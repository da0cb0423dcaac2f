<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public kryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Public kryptonCheckBox2 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Public kryptonCheckBox3 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Public kryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

    End Sub
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Public Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.kryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.kryptonCheckBox2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'kryptonHeader1
        '
        Me.kryptonHeader1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonHeader1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonHeader1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.kryptonHeader1.Name = "kryptonHeader1"
        Me.kryptonHeader1.Size = New System.Drawing.Size(307, 31)
        Me.kryptonHeader1.TabIndex = 1
        Me.kryptonHeader1.Values.Description = "                             Options"
        Me.kryptonHeader1.Values.Heading = "VerifWindows"
        Me.kryptonHeader1.Values.Image = Nothing
        '
        'kryptonCheckBox2
        '
        Me.kryptonCheckBox2.Checked = True
        Me.kryptonCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.kryptonCheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonCheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonCheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonCheckBox2.Location = New System.Drawing.Point(4, 37)
        Me.kryptonCheckBox2.Name = "kryptonCheckBox2"
        Me.kryptonCheckBox2.Size = New System.Drawing.Size(244, 20)
        Me.kryptonCheckBox2.TabIndex = 2
        Me.kryptonCheckBox2.Values.Text = "Recherche des mises à jour automatique"
        '
        'kryptonCheckBox3
        '
        Me.kryptonCheckBox3.Checked = True
        Me.kryptonCheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.kryptonCheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonCheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonCheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonCheckBox3.Location = New System.Drawing.Point(4, 63)
        Me.kryptonCheckBox3.Name = "kryptonCheckBox3"
        Me.kryptonCheckBox3.Size = New System.Drawing.Size(188, 20)
        Me.kryptonCheckBox3.TabIndex = 3
        Me.kryptonCheckBox3.Values.Text = "Icône dans la barre des tâches "
        '
        'kryptonButton1
        '
        Me.kryptonButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonButton1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.kryptonButton1.Location = New System.Drawing.Point(12, 89)
        Me.kryptonButton1.Name = "kryptonButton1"
        Me.kryptonButton1.Size = New System.Drawing.Size(283, 25)
        Me.kryptonButton1.TabIndex = 4
        Me.kryptonButton1.Values.Text = "Quitter "
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.kryptonButton1)
        Me.kryptonPanel1.Controls.Add(Me.kryptonCheckBox3)
        Me.kryptonPanel1.Controls.Add(Me.kryptonCheckBox2)
        Me.kryptonPanel1.Controls.Add(Me.kryptonHeader1)
        Me.kryptonPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonPanel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.Size = New System.Drawing.Size(307, 121)
        Me.kryptonPanel1.TabIndex = 0
        '
        'Options
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(307, 121)
        Me.ControlBox = False
        Me.Controls.Add(Me.kryptonPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Options"
        Me.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.kryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf KryptonForm_Load
        AddHandler Me.kryptonButton1.Click, AddressOf quitter_Click
        AddHandler Me.kryptonCheckBox3.CheckStateChanged, AddressOf kryptonCheckBox3_CheckStateChanged

    End Sub

End Class
