<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.grbUtilites = New System.Windows.Forms.GroupBox
        Me.btnHalo = New System.Windows.Forms.Button
        Me.btnGuerilla = New System.Windows.Forms.Button
        Me.btnSapien = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAboutProgram = New System.Windows.Forms.ToolStripMenuItem
        Me.grbTask = New System.Windows.Forms.GroupBox
        Me.tbcEditor = New System.Windows.Forms.TabControl
        Me.tbpLevel = New System.Windows.Forms.TabPage
        Me.grbLevel = New System.Windows.Forms.GroupBox
        Me.btnLevelCompile = New System.Windows.Forms.Button
        Me.txtLevel = New System.Windows.Forms.TextBox
        Me.btnLevel = New System.Windows.Forms.Button
        Me.grbRad = New System.Windows.Forms.GroupBox
        Me.txtThreshold = New System.Windows.Forms.TextBox
        Me.rad1 = New System.Windows.Forms.RadioButton
        Me.rad0 = New System.Windows.Forms.RadioButton
        Me.btnRadiosityCompile = New System.Windows.Forms.Button
        Me.trbRad = New System.Windows.Forms.TrackBar
        Me.txtRad = New System.Windows.Forms.TextBox
        Me.btnRadBrowse = New System.Windows.Forms.Button
        Me.tbpScript = New System.Windows.Forms.TabPage
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.txtScript = New System.Windows.Forms.TextBox
        Me.rtbScript = New System.Windows.Forms.RichTextBox
        Me.tbpBitmap = New System.Windows.Forms.TabPage
        Me.btnBitmapCompile = New System.Windows.Forms.Button
        Me.txtBitmap = New System.Windows.Forms.TextBox
        Me.btnBitBrowse = New System.Windows.Forms.Button
        Me.tbpModels = New System.Windows.Forms.TabPage
        Me.grbCollision = New System.Windows.Forms.GroupBox
        Me.btnCollision = New System.Windows.Forms.Button
        Me.txtCollision = New System.Windows.Forms.TextBox
        Me.btnBrowseCollision = New System.Windows.Forms.Button
        Me.grbModel = New System.Windows.Forms.GroupBox
        Me.btnModel = New System.Windows.Forms.Button
        Me.txtModel = New System.Windows.Forms.TextBox
        Me.btnBrowseModel = New System.Windows.Forms.Button
        Me.tbpAniPhys = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPhysics = New System.Windows.Forms.Button
        Me.txtPhysics = New System.Windows.Forms.TextBox
        Me.btnBrowsePhysics = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnAnimtions = New System.Windows.Forms.Button
        Me.txtAnimations = New System.Windows.Forms.TextBox
        Me.btnBrowseAnimations = New System.Windows.Forms.Button
        Me.tbpPackaging = New System.Windows.Forms.TabPage
        Me.txtLevelCompile = New System.Windows.Forms.TextBox
        Me.btnPackage = New System.Windows.Forms.Button
        Me.btnLevelBrowse = New System.Windows.Forms.Button
        Me.ofdScenario = New System.Windows.Forms.OpenFileDialog
        Me.ofdCompile = New System.Windows.Forms.OpenFileDialog
        Me.ofdBitmaps = New System.Windows.Forms.OpenFileDialog
        Me.ofdPackaging = New System.Windows.Forms.OpenFileDialog
        Me.ofdModel = New System.Windows.Forms.OpenFileDialog
        Me.ofdCollision = New System.Windows.Forms.OpenFileDialog
        Me.ofdOpen = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.VScrollBar2 = New System.Windows.Forms.VScrollBar
        Me.Button10 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.ofdAnimations = New System.Windows.Forms.OpenFileDialog
        Me.ofdPhysics = New System.Windows.Forms.OpenFileDialog
        Me.grbUtilites.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.grbTask.SuspendLayout()
        Me.tbcEditor.SuspendLayout()
        Me.tbpLevel.SuspendLayout()
        Me.grbLevel.SuspendLayout()
        Me.grbRad.SuspendLayout()
        CType(Me.trbRad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpScript.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.tbpBitmap.SuspendLayout()
        Me.tbpModels.SuspendLayout()
        Me.grbCollision.SuspendLayout()
        Me.grbModel.SuspendLayout()
        Me.tbpAniPhys.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbpPackaging.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grbUtilites
        '
        Me.grbUtilites.Controls.Add(Me.btnHalo)
        Me.grbUtilites.Controls.Add(Me.btnGuerilla)
        Me.grbUtilites.Controls.Add(Me.btnSapien)
        Me.grbUtilites.Location = New System.Drawing.Point(12, 28)
        Me.grbUtilites.Name = "grbUtilites"
        Me.grbUtilites.Size = New System.Drawing.Size(723, 62)
        Me.grbUtilites.TabIndex = 3
        Me.grbUtilites.TabStop = False
        Me.grbUtilites.Text = "Halo Ce Editing Utilties"
        '
        'btnHalo
        '
        Me.btnHalo.Location = New System.Drawing.Point(416, 19)
        Me.btnHalo.Name = "btnHalo"
        Me.btnHalo.Size = New System.Drawing.Size(101, 33)
        Me.btnHalo.TabIndex = 6
        Me.btnHalo.Text = "Run Halo CE"
        Me.btnHalo.UseVisualStyleBackColor = True
        '
        'btnGuerilla
        '
        Me.btnGuerilla.Location = New System.Drawing.Point(299, 19)
        Me.btnGuerilla.Name = "btnGuerilla"
        Me.btnGuerilla.Size = New System.Drawing.Size(101, 33)
        Me.btnGuerilla.TabIndex = 5
        Me.btnGuerilla.Text = "Run Guerilla"
        Me.btnGuerilla.UseVisualStyleBackColor = True
        '
        'btnSapien
        '
        Me.btnSapien.Location = New System.Drawing.Point(184, 19)
        Me.btnSapien.Name = "btnSapien"
        Me.btnSapien.Size = New System.Drawing.Size(101, 33)
        Me.btnSapien.TabIndex = 4
        Me.btnSapien.Text = "Run Sapien"
        Me.btnSapien.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAbout})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(744, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(92, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuAbout
        '
        Me.mnuAbout.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.mnuAboutProgram})
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(52, 20)
        Me.mnuAbout.Text = "About"
        '
        'mnuHelp
        '
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(107, 22)
        Me.mnuHelp.Text = "Help"
        '
        'mnuAboutProgram
        '
        Me.mnuAboutProgram.Name = "mnuAboutProgram"
        Me.mnuAboutProgram.Size = New System.Drawing.Size(107, 22)
        Me.mnuAboutProgram.Text = "About"
        '
        'grbTask
        '
        Me.grbTask.Controls.Add(Me.tbcEditor)
        Me.grbTask.Location = New System.Drawing.Point(12, 87)
        Me.grbTask.Name = "grbTask"
        Me.grbTask.Size = New System.Drawing.Size(723, 432)
        Me.grbTask.TabIndex = 8
        Me.grbTask.TabStop = False
        Me.grbTask.Text = "Specific Tasks"
        '
        'tbcEditor
        '
        Me.tbcEditor.Controls.Add(Me.tbpLevel)
        Me.tbcEditor.Controls.Add(Me.tbpScript)
        Me.tbcEditor.Controls.Add(Me.tbpBitmap)
        Me.tbcEditor.Controls.Add(Me.tbpModels)
        Me.tbcEditor.Controls.Add(Me.tbpAniPhys)
        Me.tbcEditor.Controls.Add(Me.tbpPackaging)
        Me.tbcEditor.Location = New System.Drawing.Point(6, 19)
        Me.tbcEditor.Name = "tbcEditor"
        Me.tbcEditor.SelectedIndex = 0
        Me.tbcEditor.Size = New System.Drawing.Size(711, 407)
        Me.tbcEditor.TabIndex = 9
        '
        'tbpLevel
        '
        Me.tbpLevel.Controls.Add(Me.grbLevel)
        Me.tbpLevel.Controls.Add(Me.grbRad)
        Me.tbpLevel.Location = New System.Drawing.Point(4, 22)
        Me.tbpLevel.Name = "tbpLevel"
        Me.tbpLevel.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpLevel.Size = New System.Drawing.Size(703, 381)
        Me.tbpLevel.TabIndex = 0
        Me.tbpLevel.Text = "Level Compiling"
        Me.tbpLevel.UseVisualStyleBackColor = True
        '
        'grbLevel
        '
        Me.grbLevel.Controls.Add(Me.btnLevelCompile)
        Me.grbLevel.Controls.Add(Me.txtLevel)
        Me.grbLevel.Controls.Add(Me.btnLevel)
        Me.grbLevel.Location = New System.Drawing.Point(6, 193)
        Me.grbLevel.Name = "grbLevel"
        Me.grbLevel.Size = New System.Drawing.Size(691, 157)
        Me.grbLevel.TabIndex = 6
        Me.grbLevel.TabStop = False
        Me.grbLevel.Text = "Level Compiling"
        '
        'btnLevelCompile
        '
        Me.btnLevelCompile.Location = New System.Drawing.Point(168, 97)
        Me.btnLevelCompile.Name = "btnLevelCompile"
        Me.btnLevelCompile.Size = New System.Drawing.Size(333, 36)
        Me.btnLevelCompile.TabIndex = 5
        Me.btnLevelCompile.Text = "Compile Level"
        Me.btnLevelCompile.UseVisualStyleBackColor = True
        '
        'txtLevel
        '
        Me.txtLevel.Location = New System.Drawing.Point(136, 42)
        Me.txtLevel.Name = "txtLevel"
        Me.txtLevel.ReadOnly = True
        Me.txtLevel.Size = New System.Drawing.Size(515, 20)
        Me.txtLevel.TabIndex = 4
        Me.txtLevel.Text = "Select a .jms file to compile"
        '
        'btnLevel
        '
        Me.btnLevel.Location = New System.Drawing.Point(25, 33)
        Me.btnLevel.Name = "btnLevel"
        Me.btnLevel.Size = New System.Drawing.Size(95, 36)
        Me.btnLevel.TabIndex = 3
        Me.btnLevel.Text = "Browse"
        Me.btnLevel.UseVisualStyleBackColor = True
        '
        'grbRad
        '
        Me.grbRad.Controls.Add(Me.txtThreshold)
        Me.grbRad.Controls.Add(Me.rad1)
        Me.grbRad.Controls.Add(Me.rad0)
        Me.grbRad.Controls.Add(Me.btnRadiosityCompile)
        Me.grbRad.Controls.Add(Me.trbRad)
        Me.grbRad.Controls.Add(Me.txtRad)
        Me.grbRad.Controls.Add(Me.btnRadBrowse)
        Me.grbRad.Location = New System.Drawing.Point(6, 6)
        Me.grbRad.Name = "grbRad"
        Me.grbRad.Size = New System.Drawing.Size(691, 181)
        Me.grbRad.TabIndex = 3
        Me.grbRad.TabStop = False
        Me.grbRad.Text = "Light Quality"
        '
        'txtThreshold
        '
        Me.txtThreshold.Location = New System.Drawing.Point(248, 100)
        Me.txtThreshold.Name = "txtThreshold"
        Me.txtThreshold.ReadOnly = True
        Me.txtThreshold.Size = New System.Drawing.Size(136, 20)
        Me.txtThreshold.TabIndex = 9
        Me.txtThreshold.Text = "Threshold is "
        '
        'rad1
        '
        Me.rad1.AutoSize = True
        Me.rad1.Location = New System.Drawing.Point(531, 150)
        Me.rad1.Name = "rad1"
        Me.rad1.Size = New System.Drawing.Size(66, 17)
        Me.rad1.TabIndex = 8
        Me.rad1.TabStop = True
        Me.rad1.Text = "Quality 1"
        Me.rad1.UseVisualStyleBackColor = True
        '
        'rad0
        '
        Me.rad0.AutoSize = True
        Me.rad0.Location = New System.Drawing.Point(531, 126)
        Me.rad0.Name = "rad0"
        Me.rad0.Size = New System.Drawing.Size(66, 17)
        Me.rad0.TabIndex = 7
        Me.rad0.TabStop = True
        Me.rad0.Text = "Quality 0"
        Me.rad0.UseVisualStyleBackColor = True
        '
        'btnRadiosityCompile
        '
        Me.btnRadiosityCompile.Location = New System.Drawing.Point(168, 130)
        Me.btnRadiosityCompile.Name = "btnRadiosityCompile"
        Me.btnRadiosityCompile.Size = New System.Drawing.Size(333, 36)
        Me.btnRadiosityCompile.TabIndex = 6
        Me.btnRadiosityCompile.Text = "Run Radiosity"
        Me.btnRadiosityCompile.UseVisualStyleBackColor = True
        '
        'trbRad
        '
        Me.trbRad.BackColor = System.Drawing.SystemColors.Window
        Me.trbRad.Location = New System.Drawing.Point(25, 75)
        Me.trbRad.Name = "trbRad"
        Me.trbRad.Size = New System.Drawing.Size(626, 45)
        Me.trbRad.TabIndex = 5
        '
        'txtRad
        '
        Me.txtRad.Location = New System.Drawing.Point(136, 42)
        Me.txtRad.Name = "txtRad"
        Me.txtRad.ReadOnly = True
        Me.txtRad.Size = New System.Drawing.Size(515, 20)
        Me.txtRad.TabIndex = 4
        Me.txtRad.Text = "Select a .Scenario  file to run Radiosity"
        '
        'btnRadBrowse
        '
        Me.btnRadBrowse.Location = New System.Drawing.Point(25, 33)
        Me.btnRadBrowse.Name = "btnRadBrowse"
        Me.btnRadBrowse.Size = New System.Drawing.Size(95, 36)
        Me.btnRadBrowse.TabIndex = 3
        Me.btnRadBrowse.Text = "Browse"
        Me.btnRadBrowse.UseVisualStyleBackColor = True
        '
        'tbpScript
        '
        Me.tbpScript.Controls.Add(Me.MenuStrip2)
        Me.tbpScript.Controls.Add(Me.txtScript)
        Me.tbpScript.Controls.Add(Me.rtbScript)
        Me.tbpScript.Location = New System.Drawing.Point(4, 22)
        Me.tbpScript.Name = "tbpScript"
        Me.tbpScript.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpScript.Size = New System.Drawing.Size(703, 381)
        Me.tbpScript.TabIndex = 1
        Me.tbpScript.Text = "Script Editor"
        Me.tbpScript.UseVisualStyleBackColor = True
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.Color.Snow
        Me.MenuStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpen, Me.mnuNew, Me.mnuSave})
        Me.MenuStrip2.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(697, 24)
        Me.MenuStrip2.TabIndex = 4
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'mnuOpen
        '
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.Size = New System.Drawing.Size(48, 20)
        Me.mnuOpen.Text = "Open"
        '
        'mnuNew
        '
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.Size = New System.Drawing.Size(43, 20)
        Me.mnuNew.Text = "New"
        '
        'mnuSave
        '
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.Size = New System.Drawing.Size(43, 20)
        Me.mnuSave.Text = "Save"
        '
        'txtScript
        '
        Me.txtScript.Location = New System.Drawing.Point(6, 35)
        Me.txtScript.Name = "txtScript"
        Me.txtScript.ReadOnly = True
        Me.txtScript.Size = New System.Drawing.Size(691, 20)
        Me.txtScript.TabIndex = 2
        '
        'rtbScript
        '
        Me.rtbScript.Location = New System.Drawing.Point(0, 61)
        Me.rtbScript.Name = "rtbScript"
        Me.rtbScript.Size = New System.Drawing.Size(700, 314)
        Me.rtbScript.TabIndex = 1
        Me.rtbScript.Text = ""
        '
        'tbpBitmap
        '
        Me.tbpBitmap.Controls.Add(Me.btnBitmapCompile)
        Me.tbpBitmap.Controls.Add(Me.txtBitmap)
        Me.tbpBitmap.Controls.Add(Me.btnBitBrowse)
        Me.tbpBitmap.Location = New System.Drawing.Point(4, 22)
        Me.tbpBitmap.Name = "tbpBitmap"
        Me.tbpBitmap.Size = New System.Drawing.Size(703, 381)
        Me.tbpBitmap.TabIndex = 2
        Me.tbpBitmap.Text = "Bitmap Creation"
        Me.tbpBitmap.UseVisualStyleBackColor = True
        '
        'btnBitmapCompile
        '
        Me.btnBitmapCompile.Location = New System.Drawing.Point(174, 82)
        Me.btnBitmapCompile.Name = "btnBitmapCompile"
        Me.btnBitmapCompile.Size = New System.Drawing.Size(333, 37)
        Me.btnBitmapCompile.TabIndex = 2
        Me.btnBitmapCompile.Text = "Compile Bitmap"
        Me.btnBitmapCompile.UseVisualStyleBackColor = True
        '
        'txtBitmap
        '
        Me.txtBitmap.Location = New System.Drawing.Point(136, 42)
        Me.txtBitmap.Name = "txtBitmap"
        Me.txtBitmap.ReadOnly = True
        Me.txtBitmap.Size = New System.Drawing.Size(504, 20)
        Me.txtBitmap.TabIndex = 1
        Me.txtBitmap.Text = "Select an image file to compile"
        '
        'btnBitBrowse
        '
        Me.btnBitBrowse.Location = New System.Drawing.Point(25, 33)
        Me.btnBitBrowse.Name = "btnBitBrowse"
        Me.btnBitBrowse.Size = New System.Drawing.Size(95, 36)
        Me.btnBitBrowse.TabIndex = 0
        Me.btnBitBrowse.Text = "Browse"
        Me.btnBitBrowse.UseVisualStyleBackColor = True
        '
        'tbpModels
        '
        Me.tbpModels.Controls.Add(Me.grbCollision)
        Me.tbpModels.Controls.Add(Me.grbModel)
        Me.tbpModels.Location = New System.Drawing.Point(4, 22)
        Me.tbpModels.Name = "tbpModels"
        Me.tbpModels.Size = New System.Drawing.Size(703, 381)
        Me.tbpModels.TabIndex = 4
        Me.tbpModels.Text = "Models / Collision"
        Me.tbpModels.UseVisualStyleBackColor = True
        '
        'grbCollision
        '
        Me.grbCollision.Controls.Add(Me.btnCollision)
        Me.grbCollision.Controls.Add(Me.txtCollision)
        Me.grbCollision.Controls.Add(Me.btnBrowseCollision)
        Me.grbCollision.Location = New System.Drawing.Point(6, 179)
        Me.grbCollision.Name = "grbCollision"
        Me.grbCollision.Size = New System.Drawing.Size(691, 157)
        Me.grbCollision.TabIndex = 3
        Me.grbCollision.TabStop = False
        Me.grbCollision.Text = "Collision Compiling"
        '
        'btnCollision
        '
        Me.btnCollision.Location = New System.Drawing.Point(168, 98)
        Me.btnCollision.Name = "btnCollision"
        Me.btnCollision.Size = New System.Drawing.Size(333, 36)
        Me.btnCollision.TabIndex = 2
        Me.btnCollision.Text = "Compile Collision"
        Me.btnCollision.UseVisualStyleBackColor = True
        '
        'txtCollision
        '
        Me.txtCollision.Location = New System.Drawing.Point(136, 42)
        Me.txtCollision.Name = "txtCollision"
        Me.txtCollision.ReadOnly = True
        Me.txtCollision.Size = New System.Drawing.Size(504, 20)
        Me.txtCollision.TabIndex = 1
        Me.txtCollision.Text = "Select a .jms  file to Compile Collision Models"
        '
        'btnBrowseCollision
        '
        Me.btnBrowseCollision.Location = New System.Drawing.Point(25, 33)
        Me.btnBrowseCollision.Name = "btnBrowseCollision"
        Me.btnBrowseCollision.Size = New System.Drawing.Size(95, 36)
        Me.btnBrowseCollision.TabIndex = 0
        Me.btnBrowseCollision.Text = "Browse"
        Me.btnBrowseCollision.UseVisualStyleBackColor = True
        '
        'grbModel
        '
        Me.grbModel.Controls.Add(Me.btnModel)
        Me.grbModel.Controls.Add(Me.txtModel)
        Me.grbModel.Controls.Add(Me.btnBrowseModel)
        Me.grbModel.Location = New System.Drawing.Point(6, 6)
        Me.grbModel.Name = "grbModel"
        Me.grbModel.Size = New System.Drawing.Size(691, 157)
        Me.grbModel.TabIndex = 2
        Me.grbModel.TabStop = False
        Me.grbModel.Text = "Model Compiling"
        '
        'btnModel
        '
        Me.btnModel.Location = New System.Drawing.Point(168, 98)
        Me.btnModel.Name = "btnModel"
        Me.btnModel.Size = New System.Drawing.Size(333, 36)
        Me.btnModel.TabIndex = 2
        Me.btnModel.Text = "Compile Model"
        Me.btnModel.UseVisualStyleBackColor = True
        '
        'txtModel
        '
        Me.txtModel.Location = New System.Drawing.Point(136, 42)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.ReadOnly = True
        Me.txtModel.Size = New System.Drawing.Size(504, 20)
        Me.txtModel.TabIndex = 1
        Me.txtModel.Text = "Select a .jms  file to Compile Model"
        '
        'btnBrowseModel
        '
        Me.btnBrowseModel.Location = New System.Drawing.Point(25, 33)
        Me.btnBrowseModel.Name = "btnBrowseModel"
        Me.btnBrowseModel.Size = New System.Drawing.Size(95, 36)
        Me.btnBrowseModel.TabIndex = 0
        Me.btnBrowseModel.Text = "Browse"
        Me.btnBrowseModel.UseVisualStyleBackColor = True
        '
        'tbpAniPhys
        '
        Me.tbpAniPhys.Controls.Add(Me.GroupBox2)
        Me.tbpAniPhys.Controls.Add(Me.GroupBox1)
        Me.tbpAniPhys.Location = New System.Drawing.Point(4, 22)
        Me.tbpAniPhys.Name = "tbpAniPhys"
        Me.tbpAniPhys.Size = New System.Drawing.Size(703, 381)
        Me.tbpAniPhys.TabIndex = 5
        Me.tbpAniPhys.Text = "Animations/ Physics"
        Me.tbpAniPhys.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPhysics)
        Me.GroupBox2.Controls.Add(Me.txtPhysics)
        Me.GroupBox2.Controls.Add(Me.btnBrowsePhysics)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 179)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(691, 157)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Physics"
        '
        'btnPhysics
        '
        Me.btnPhysics.Location = New System.Drawing.Point(168, 98)
        Me.btnPhysics.Name = "btnPhysics"
        Me.btnPhysics.Size = New System.Drawing.Size(333, 36)
        Me.btnPhysics.TabIndex = 2
        Me.btnPhysics.Text = "Compile Physics"
        Me.btnPhysics.UseVisualStyleBackColor = True
        '
        'txtPhysics
        '
        Me.txtPhysics.Location = New System.Drawing.Point(136, 42)
        Me.txtPhysics.Name = "txtPhysics"
        Me.txtPhysics.ReadOnly = True
        Me.txtPhysics.Size = New System.Drawing.Size(504, 20)
        Me.txtPhysics.TabIndex = 1
        Me.txtPhysics.Text = "Select a .jms  file to Compile Physics"
        '
        'btnBrowsePhysics
        '
        Me.btnBrowsePhysics.Location = New System.Drawing.Point(25, 33)
        Me.btnBrowsePhysics.Name = "btnBrowsePhysics"
        Me.btnBrowsePhysics.Size = New System.Drawing.Size(95, 36)
        Me.btnBrowsePhysics.TabIndex = 0
        Me.btnBrowsePhysics.Text = "Browse"
        Me.btnBrowsePhysics.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnAnimtions)
        Me.GroupBox1.Controls.Add(Me.txtAnimations)
        Me.GroupBox1.Controls.Add(Me.btnBrowseAnimations)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(691, 157)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Animations"
        '
        'btnAnimtions
        '
        Me.btnAnimtions.Location = New System.Drawing.Point(168, 98)
        Me.btnAnimtions.Name = "btnAnimtions"
        Me.btnAnimtions.Size = New System.Drawing.Size(333, 36)
        Me.btnAnimtions.TabIndex = 2
        Me.btnAnimtions.Text = "Compile Animations"
        Me.btnAnimtions.UseVisualStyleBackColor = True
        '
        'txtAnimations
        '
        Me.txtAnimations.Location = New System.Drawing.Point(147, 48)
        Me.txtAnimations.Name = "txtAnimations"
        Me.txtAnimations.ReadOnly = True
        Me.txtAnimations.Size = New System.Drawing.Size(504, 20)
        Me.txtAnimations.TabIndex = 1
        Me.txtAnimations.Text = "Please Select a .jma  .jmm  .jmt  .jmr  .jmo file"
        '
        'btnBrowseAnimations
        '
        Me.btnBrowseAnimations.Location = New System.Drawing.Point(25, 33)
        Me.btnBrowseAnimations.Name = "btnBrowseAnimations"
        Me.btnBrowseAnimations.Size = New System.Drawing.Size(95, 36)
        Me.btnBrowseAnimations.TabIndex = 0
        Me.btnBrowseAnimations.Text = "Browse"
        Me.btnBrowseAnimations.UseVisualStyleBackColor = True
        '
        'tbpPackaging
        '
        Me.tbpPackaging.Controls.Add(Me.txtLevelCompile)
        Me.tbpPackaging.Controls.Add(Me.btnPackage)
        Me.tbpPackaging.Controls.Add(Me.btnLevelBrowse)
        Me.tbpPackaging.Location = New System.Drawing.Point(4, 22)
        Me.tbpPackaging.Name = "tbpPackaging"
        Me.tbpPackaging.Size = New System.Drawing.Size(703, 381)
        Me.tbpPackaging.TabIndex = 3
        Me.tbpPackaging.Text = "Packaging"
        Me.tbpPackaging.UseVisualStyleBackColor = True
        '
        'txtLevelCompile
        '
        Me.txtLevelCompile.Location = New System.Drawing.Point(136, 42)
        Me.txtLevelCompile.Name = "txtLevelCompile"
        Me.txtLevelCompile.ReadOnly = True
        Me.txtLevelCompile.Size = New System.Drawing.Size(468, 20)
        Me.txtLevelCompile.TabIndex = 2
        Me.txtLevelCompile.Text = "Select a .scenerio file to package"
        '
        'btnPackage
        '
        Me.btnPackage.Location = New System.Drawing.Point(174, 89)
        Me.btnPackage.Name = "btnPackage"
        Me.btnPackage.Size = New System.Drawing.Size(333, 40)
        Me.btnPackage.TabIndex = 1
        Me.btnPackage.Text = "Package Level"
        Me.btnPackage.UseVisualStyleBackColor = True
        '
        'btnLevelBrowse
        '
        Me.btnLevelBrowse.Location = New System.Drawing.Point(25, 33)
        Me.btnLevelBrowse.Name = "btnLevelBrowse"
        Me.btnLevelBrowse.Size = New System.Drawing.Size(95, 36)
        Me.btnLevelBrowse.TabIndex = 0
        Me.btnLevelBrowse.Text = "Browse"
        Me.btnLevelBrowse.UseVisualStyleBackColor = True
        '
        'ofdScenario
        '
        Me.ofdScenario.FileName = ".scenario"
        '
        'ofdCompile
        '
        Me.ofdCompile.FileName = ".jms"
        '
        'ofdBitmaps
        '
        Me.ofdBitmaps.FileName = ".tif"
        '
        'ofdPackaging
        '
        Me.ofdPackaging.FileName = ".scenario"
        '
        'ofdModel
        '
        Me.ofdModel.FileName = ".jms"
        '
        'ofdCollision
        '
        Me.ofdCollision.FileName = ".jms"
        '
        'ofdOpen
        '
        Me.ofdOpen.FileName = ".hcs"
        '
        'SaveFileDialog1
        '
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(703, 381)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Level Compiling"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(168, 97)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(333, 36)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Compile Level"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(136, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(515, 20)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "Select a .jms file to compile"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(25, 33)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 36)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Browse"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(248, 100)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(136, 20)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.Text = "Threshold is "
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(531, 150)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton1.TabIndex = 8
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Quality 1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(531, 126)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Quality 0"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(168, 130)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(333, 36)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Run Radiosity"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar1.Location = New System.Drawing.Point(25, 75)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(626, 45)
        Me.TrackBar1.TabIndex = 5
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(136, 42)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(515, 20)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Text = "Select a .Scenario  file to run Radiosity"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(25, 33)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 36)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Browse"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(168, 98)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(333, 36)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "Compile Collision"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(136, 42)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(504, 20)
        Me.TextBox6.TabIndex = 1
        Me.TextBox6.Text = "Select a .jms  file to Compile Collision Models"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(25, 33)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(95, 36)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "Browse"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'VScrollBar2
        '
        Me.VScrollBar2.Location = New System.Drawing.Point(643, -6)
        Me.VScrollBar2.Name = "VScrollBar2"
        Me.VScrollBar2.Size = New System.Drawing.Size(17, 381)
        Me.VScrollBar2.TabIndex = 10
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(168, 98)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(333, 36)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "Compile Model"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(136, 42)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(504, 20)
        Me.TextBox7.TabIndex = 1
        Me.TextBox7.Text = "Select a .jms  file to Compile Model"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(25, 33)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(95, 36)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "Browse"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'ofdAnimations
        '
        '
        'ofdPhysics
        '
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 534)
        Me.Controls.Add(Me.grbTask)
        Me.Controls.Add(Me.grbUtilites)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(760, 570)
        Me.MinimumSize = New System.Drawing.Size(760, 570)
        Me.Name = "Main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Custom Edition Launcher"
        Me.grbUtilites.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grbTask.ResumeLayout(False)
        Me.tbcEditor.ResumeLayout(False)
        Me.tbpLevel.ResumeLayout(False)
        Me.grbLevel.ResumeLayout(False)
        Me.grbLevel.PerformLayout()
        Me.grbRad.ResumeLayout(False)
        Me.grbRad.PerformLayout()
        CType(Me.trbRad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpScript.ResumeLayout(False)
        Me.tbpScript.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.tbpBitmap.ResumeLayout(False)
        Me.tbpBitmap.PerformLayout()
        Me.tbpModels.ResumeLayout(False)
        Me.grbCollision.ResumeLayout(False)
        Me.grbCollision.PerformLayout()
        Me.grbModel.ResumeLayout(False)
        Me.grbModel.PerformLayout()
        Me.tbpAniPhys.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbpPackaging.ResumeLayout(False)
        Me.tbpPackaging.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grbUtilites As System.Windows.Forms.GroupBox
    Friend WithEvents btnHalo As System.Windows.Forms.Button
    Friend WithEvents btnGuerilla As System.Windows.Forms.Button
    Friend WithEvents btnSapien As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAboutProgram As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grbTask As System.Windows.Forms.GroupBox
    Friend WithEvents tbcEditor As System.Windows.Forms.TabControl
    Friend WithEvents tbpLevel As System.Windows.Forms.TabPage
    Friend WithEvents tbpScript As System.Windows.Forms.TabPage
    Friend WithEvents tbpBitmap As System.Windows.Forms.TabPage
    Friend WithEvents tbpPackaging As System.Windows.Forms.TabPage
    Friend WithEvents grbRad As System.Windows.Forms.GroupBox
    Friend WithEvents grbLevel As System.Windows.Forms.GroupBox
    Friend WithEvents btnLevelCompile As System.Windows.Forms.Button
    Friend WithEvents txtLevel As System.Windows.Forms.TextBox
    Friend WithEvents btnLevel As System.Windows.Forms.Button
    Friend WithEvents btnRadiosityCompile As System.Windows.Forms.Button
    Friend WithEvents trbRad As System.Windows.Forms.TrackBar
    Friend WithEvents txtRad As System.Windows.Forms.TextBox
    Friend WithEvents btnRadBrowse As System.Windows.Forms.Button
    Friend WithEvents btnBitmapCompile As System.Windows.Forms.Button
    Friend WithEvents txtBitmap As System.Windows.Forms.TextBox
    Friend WithEvents btnBitBrowse As System.Windows.Forms.Button
    Friend WithEvents txtLevelCompile As System.Windows.Forms.TextBox
    Friend WithEvents btnPackage As System.Windows.Forms.Button
    Friend WithEvents btnLevelBrowse As System.Windows.Forms.Button
    Friend WithEvents ofdScenario As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ofdCompile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ofdBitmaps As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ofdPackaging As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ofdModel As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ofdCollision As System.Windows.Forms.OpenFileDialog
    Friend WithEvents rad1 As System.Windows.Forms.RadioButton
    Friend WithEvents rad0 As System.Windows.Forms.RadioButton
    Friend WithEvents txtThreshold As System.Windows.Forms.TextBox
    Friend WithEvents rtbScript As System.Windows.Forms.RichTextBox
    Friend WithEvents ofdOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbpModels As System.Windows.Forms.TabPage
    Friend WithEvents grbCollision As System.Windows.Forms.GroupBox
    Friend WithEvents btnCollision As System.Windows.Forms.Button
    Friend WithEvents txtCollision As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseCollision As System.Windows.Forms.Button
    Friend WithEvents grbModel As System.Windows.Forms.GroupBox
    Friend WithEvents btnModel As System.Windows.Forms.Button
    Friend WithEvents txtModel As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseModel As System.Windows.Forms.Button
    Friend WithEvents tbpAniPhys As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents VScrollBar2 As System.Windows.Forms.VScrollBar
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseAnimations As System.Windows.Forms.Button
    Friend WithEvents btnAnimtions As System.Windows.Forms.Button
    Friend WithEvents txtAnimations As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPhysics As System.Windows.Forms.Button
    Friend WithEvents txtPhysics As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowsePhysics As System.Windows.Forms.Button
    Friend WithEvents ofdAnimations As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ofdPhysics As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtScript As System.Windows.Forms.TextBox
    Public WithEvents Editor As System.Windows.Forms.RichTextBox
End Class
