<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fenêtre_Krypton1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Public components As System.ComponentModel.IContainer

    Public groupBox1 As System.Windows.Forms.GroupBox
    Public groupBox2 As System.Windows.Forms.GroupBox
    Public pictureBox1 As System.Windows.Forms.PictureBox
    Public label2 As System.Windows.Forms.Label
    Public label1 As System.Windows.Forms.Label
    Public versionwindows As System.Windows.Forms.Label
    Public versionnetframework As System.Windows.Forms.Label
    Public groupBox3 As System.Windows.Forms.GroupBox
    Public nompc As System.Windows.Forms.Label
    Public groupBox4 As System.Windows.Forms.GroupBox
    Public editionwindows As System.Windows.Forms.Label
    Public groupBox5 As System.Windows.Forms.GroupBox
    Public servicepack As System.Windows.Forms.Label
    Public groupBox6 As System.Windows.Forms.GroupBox
    Public nomutilisateur As System.Windows.Forms.Label
    Public groupBox7 As System.Windows.Forms.GroupBox
    Public connexionweb As System.Windows.Forms.Label
    Public menuStrip1 As System.Windows.Forms.MenuStrip
    Public verifWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public optionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public aProposDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public toolTip1 As System.Windows.Forms.ToolTip
    Public notifyIcon1 As System.Windows.Forms.NotifyIcon
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Public Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre_Krypton1))
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.versionwindows = New System.Windows.Forms.Label()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.versionnetframework = New System.Windows.Forms.Label()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.nompc = New System.Windows.Forms.Label()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.editionwindows = New System.Windows.Forms.Label()
        Me.groupBox5 = New System.Windows.Forms.GroupBox()
        Me.servicepack = New System.Windows.Forms.Label()
        Me.groupBox6 = New System.Windows.Forms.GroupBox()
        Me.nomutilisateur = New System.Windows.Forms.Label()
        Me.groupBox7 = New System.Windows.Forms.GroupBox()
        Me.connexionweb = New System.Windows.Forms.Label()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.verifWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.optionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aProposDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.notifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        Me.groupBox6.SuspendLayout()
        Me.groupBox7.SuspendLayout()
        Me.menuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.pictureBox1)
        Me.kryptonPanel1.Controls.Add(Me.label2)
        Me.kryptonPanel1.Controls.Add(Me.label1)
        Me.kryptonPanel1.Controls.Add(Me.groupBox1)
        Me.kryptonPanel1.Controls.Add(Me.groupBox2)
        Me.kryptonPanel1.Controls.Add(Me.groupBox3)
        Me.kryptonPanel1.Controls.Add(Me.groupBox4)
        Me.kryptonPanel1.Controls.Add(Me.groupBox5)
        Me.kryptonPanel1.Controls.Add(Me.groupBox6)
        Me.kryptonPanel1.Controls.Add(Me.groupBox7)
        Me.kryptonPanel1.Controls.Add(Me.menuStrip1)
        Me.kryptonPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonPanel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.Size = New System.Drawing.Size(764, 260)
        Me.kryptonPanel1.TabIndex = 0
        '
        'pictureBox1
        '
        Me.pictureBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.pictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pictureBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
        Me.pictureBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pictureBox1.Location = New System.Drawing.Point(376, 211)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(39, 39)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureBox1.TabIndex = 12
        Me.pictureBox1.TabStop = False
        '
        'label2
        '
        Me.label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label2.Location = New System.Drawing.Point(496, 234)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(202, 16)
        Me.label2.TabIndex = 11
        Me.label2.Text = "2012 - 2014           MiteNex™"
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label1.Location = New System.Drawing.Point(431, 211)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(165, 23)
        Me.label1.TabIndex = 10
        Me.label1.Text = "VerifWindows"
        '
        'groupBox1
        '
        Me.groupBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.groupBox1.Controls.Add(Me.versionwindows)
        Me.groupBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox1.Location = New System.Drawing.Point(3, 27)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(361, 50)
        Me.groupBox1.TabIndex = 3
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Version de Windows"
        '
        'versionwindows
        '
        Me.versionwindows.Cursor = System.Windows.Forms.Cursors.Default
        Me.versionwindows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.versionwindows.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.versionwindows.Location = New System.Drawing.Point(7, 20)
        Me.versionwindows.Name = "versionwindows"
        Me.versionwindows.Size = New System.Drawing.Size(348, 23)
        Me.versionwindows.TabIndex = 0
        Me.versionwindows.Text = "Indisponible"
        '
        'groupBox2
        '
        Me.groupBox2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.groupBox2.Controls.Add(Me.versionnetframework)
        Me.groupBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox2.Location = New System.Drawing.Point(3, 87)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(361, 50)
        Me.groupBox2.TabIndex = 4
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Version du .Net Framework"
        '
        'versionnetframework
        '
        Me.versionnetframework.Cursor = System.Windows.Forms.Cursors.Default
        Me.versionnetframework.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.versionnetframework.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.versionnetframework.Location = New System.Drawing.Point(7, 24)
        Me.versionnetframework.Name = "versionnetframework"
        Me.versionnetframework.Size = New System.Drawing.Size(348, 23)
        Me.versionnetframework.TabIndex = 1
        Me.versionnetframework.Text = "Indisponible"
        '
        'groupBox3
        '
        Me.groupBox3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.groupBox3.Controls.Add(Me.nompc)
        Me.groupBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox3.Location = New System.Drawing.Point(370, 150)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(382, 47)
        Me.groupBox3.TabIndex = 5
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "Nom de l'ordinateur"
        '
        'nompc
        '
        Me.nompc.Cursor = System.Windows.Forms.Cursors.Default
        Me.nompc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.nompc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.nompc.Location = New System.Drawing.Point(6, 16)
        Me.nompc.Name = "nompc"
        Me.nompc.Size = New System.Drawing.Size(348, 23)
        Me.nompc.TabIndex = 1
        Me.nompc.Text = "Indisponible"
        '
        'groupBox4
        '
        Me.groupBox4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.groupBox4.Controls.Add(Me.editionwindows)
        Me.groupBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox4.Location = New System.Drawing.Point(3, 147)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(361, 50)
        Me.groupBox4.TabIndex = 6
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Edition de Windows"
        '
        'editionwindows
        '
        Me.editionwindows.Cursor = System.Windows.Forms.Cursors.Default
        Me.editionwindows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.editionwindows.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.editionwindows.Location = New System.Drawing.Point(7, 24)
        Me.editionwindows.Name = "editionwindows"
        Me.editionwindows.Size = New System.Drawing.Size(348, 23)
        Me.editionwindows.TabIndex = 1
        Me.editionwindows.Text = "Indisponible"
        '
        'groupBox5
        '
        Me.groupBox5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.groupBox5.Controls.Add(Me.servicepack)
        Me.groupBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox5.Location = New System.Drawing.Point(3, 203)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(361, 50)
        Me.groupBox5.TabIndex = 7
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Version du Service Pack"
        '
        'servicepack
        '
        Me.servicepack.Cursor = System.Windows.Forms.Cursors.Default
        Me.servicepack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.servicepack.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.servicepack.Location = New System.Drawing.Point(7, 24)
        Me.servicepack.Name = "servicepack"
        Me.servicepack.Size = New System.Drawing.Size(348, 23)
        Me.servicepack.TabIndex = 1
        Me.servicepack.Text = "Indisponible"
        Me.toolTip1.SetToolTip(Me.servicepack, "Détermine la version du Service Pack de windows")
        '
        'groupBox6
        '
        Me.groupBox6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.groupBox6.Controls.Add(Me.nomutilisateur)
        Me.groupBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox6.Location = New System.Drawing.Point(370, 27)
        Me.groupBox6.Name = "groupBox6"
        Me.groupBox6.Size = New System.Drawing.Size(382, 50)
        Me.groupBox6.TabIndex = 8
        Me.groupBox6.TabStop = False
        Me.groupBox6.Text = "Nom d'utilisateur"
        '
        'nomutilisateur
        '
        Me.nomutilisateur.Cursor = System.Windows.Forms.Cursors.Default
        Me.nomutilisateur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.nomutilisateur.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.nomutilisateur.Location = New System.Drawing.Point(6, 20)
        Me.nomutilisateur.Name = "nomutilisateur"
        Me.nomutilisateur.Size = New System.Drawing.Size(348, 23)
        Me.nomutilisateur.TabIndex = 1
        Me.nomutilisateur.Text = "Indisponible"
        '
        'groupBox7
        '
        Me.groupBox7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.groupBox7.Controls.Add(Me.connexionweb)
        Me.groupBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox7.Location = New System.Drawing.Point(370, 87)
        Me.groupBox7.Name = "groupBox7"
        Me.groupBox7.Size = New System.Drawing.Size(382, 50)
        Me.groupBox7.TabIndex = 9
        Me.groupBox7.TabStop = False
        Me.groupBox7.Text = "Connexion Internet"
        '
        'connexionweb
        '
        Me.connexionweb.Cursor = System.Windows.Forms.Cursors.Default
        Me.connexionweb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.connexionweb.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.connexionweb.Location = New System.Drawing.Point(6, 24)
        Me.connexionweb.Name = "connexionweb"
        Me.connexionweb.Size = New System.Drawing.Size(348, 23)
        Me.connexionweb.TabIndex = 1
        Me.connexionweb.Text = "Indisponible"
        '
        'menuStrip1
        '
        Me.menuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.menuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.verifWindowsToolStripMenuItem})
        Me.menuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(764, 24)
        Me.menuStrip1.TabIndex = 13
        Me.menuStrip1.Text = "menuStrip1"
        '
        'verifWindowsToolStripMenuItem
        '
        Me.verifWindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.optionsToolStripMenuItem, Me.aProposDeToolStripMenuItem})
        Me.verifWindowsToolStripMenuItem.Name = "verifWindowsToolStripMenuItem"
        Me.verifWindowsToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.verifWindowsToolStripMenuItem.Text = "VerifWindows"
        '
        'optionsToolStripMenuItem
        '
        Me.optionsToolStripMenuItem.Image = CType(resources.GetObject("optionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.optionsToolStripMenuItem.Name = "optionsToolStripMenuItem"
        Me.optionsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.optionsToolStripMenuItem.Text = "Options"
        '
        'aProposDeToolStripMenuItem
        '
        Me.aProposDeToolStripMenuItem.Image = CType(resources.GetObject("aProposDeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.aProposDeToolStripMenuItem.Name = "aProposDeToolStripMenuItem"
        Me.aProposDeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.aProposDeToolStripMenuItem.Text = "A propos de"
        '
        'notifyIcon1
        '
        Me.notifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.notifyIcon1.BalloonTipText = "Aucune Mise à jour est disponible"
        Me.notifyIcon1.BalloonTipTitle = "Informations :"
        Me.notifyIcon1.Icon = CType(resources.GetObject("notifyIcon1.Icon"), System.Drawing.Icon)
        Me.notifyIcon1.Text = "VerifWindows"
        Me.notifyIcon1.Visible = True
        '
        'Fenêtre_Krypton1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(764, 260)
        Me.Controls.Add(Me.kryptonPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.menuStrip1
        Me.Name = "Fenêtre_Krypton1"
        Me.Text = "VerifWindows "
        Me.TextExtra = "3.0"
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.kryptonPanel1.PerformLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox6.ResumeLayout(False)
        Me.groupBox7.ResumeLayout(False)
        Me.menuStrip1.ResumeLayout(False)
        Me.menuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf Me.KryptonForm_Load
        AddHandler Me.optionsToolStripMenuItem.Click, AddressOf Me.options_Click
        AddHandler Me.aProposDeToolStripMenuItem.Click, AddressOf Me.aProposDeToolStripMenuItem_Click

    End Sub
End Class
