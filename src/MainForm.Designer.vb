<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnterCheatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HideControllsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideStatusfieldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideMenubarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeveloperModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Seperator = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.pnlStauts = New System.Windows.Forms.Panel()
        Me.lblBMI = New System.Windows.Forms.Label()
        Me.lblHappyness = New System.Windows.Forms.Label()
        Me.lblHealth = New System.Windows.Forms.Label()
        Me.lblAge = New System.Windows.Forms.Label()
        Me.lblBMIS = New System.Windows.Forms.Label()
        Me.lblHealthS = New System.Windows.Forms.Label()
        Me.lblHappynessS = New System.Windows.Forms.Label()
        Me.lblAgeS = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblNameS = New System.Windows.Forms.Label()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnAsprin = New System.Windows.Forms.Button()
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlDeveloper = New System.Windows.Forms.Panel()
        Me.gbxValues = New System.Windows.Forms.GroupBox()
        Me.lblUpdate = New System.Windows.Forms.Label()
        Me.lblCash = New System.Windows.Forms.Label()
        Me.lblCashS = New System.Windows.Forms.Label()
        Me.lblHappynessLevel = New System.Windows.Forms.Label()
        Me.lblHappynessLevelS = New System.Windows.Forms.Label()
        Me.lblFatLevel = New System.Windows.Forms.Label()
        Me.lblFatLevelS = New System.Windows.Forms.Label()
        Me.lblTanLevel = New System.Windows.Forms.Label()
        Me.lblTanLevelS = New System.Windows.Forms.Label()
        Me.lblEyeShadowLevel = New System.Windows.Forms.Label()
        Me.lblEyeShadowLevelS = New System.Windows.Forms.Label()
        Me.lblHealthLevel = New System.Windows.Forms.Label()
        Me.lblHealthLevelS = New System.Windows.Forms.Label()
        Me.lblDeathPoints = New System.Windows.Forms.Label()
        Me.lblDeathPointsS = New System.Windows.Forms.Label()
        Me.Importer = New System.Windows.Forms.PictureBox()
        Me.txtDev2 = New System.Windows.Forms.TextBox()
        Me.txtDev1 = New System.Windows.Forms.TextBox()
        Me.lblDev4 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.lblDev3 = New System.Windows.Forms.Label()
        Me.pgbWeed = New System.Windows.Forms.ProgressBar()
        Me.lblDev2 = New System.Windows.Forms.Label()
        Me.pgbAge = New System.Windows.Forms.ProgressBar()
        Me.lblDev1 = New System.Windows.Forms.Label()
        Me.pgbBlinkEye = New System.Windows.Forms.ProgressBar()
        Me.TimerAge = New System.Windows.Forms.Timer(Me.components)
        Me.TimerBlinkEye = New System.Windows.Forms.Timer(Me.components)
        Me.btnSmokeWeed = New System.Windows.Forms.Button()
        Me.TimerUpdateValues = New System.Windows.Forms.Timer(Me.components)
        Me.TimerWeed = New System.Windows.Forms.Timer(Me.components)
        Me.pnlCash = New System.Windows.Forms.Panel()
        Me.lblCash2 = New System.Windows.Forms.Label()
        Me.lblCashS2 = New System.Windows.Forms.Label()
        Me.pbxSmoke2 = New System.Windows.Forms.PictureBox()
        Me.pbxSmoke = New System.Windows.Forms.PictureBox()
        Me.pbxWeed = New System.Windows.Forms.PictureBox()
        Me.pbxHair = New System.Windows.Forms.PictureBox()
        Me.pbxMouth = New System.Windows.Forms.PictureBox()
        Me.pbxLeftEye = New System.Windows.Forms.PictureBox()
        Me.pbxRightEye = New System.Windows.Forms.PictureBox()
        Me.pbxMainBody = New System.Windows.Forms.PictureBox()
        Me.txtCommand = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlStauts.SuspendLayout()
        Me.pnlDeveloper.SuspendLayout()
        Me.gbxValues.SuspendLayout()
        CType(Me.Importer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCash.SuspendLayout()
        CType(Me.pbxSmoke2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSmoke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxWeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxHair, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMouth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLeftEye, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRightEye, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMainBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(1360, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuBar"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheatsToolStripMenuItem, Me.RestartToolStripMenuItem, Me.ToolStripSeparator2, Me.HideControllsToolStripMenuItem, Me.HideStatusfieldToolStripMenuItem, Me.HideMenubarToolStripMenuItem, Me.ToolStripSeparator1, Me.DeveloperModeToolStripMenuItem, Me.ToolStripSeparator3, Me.PreferencesToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CheatsToolStripMenuItem
        '
        Me.CheatsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterCheatToolStripMenuItem})
        Me.CheatsToolStripMenuItem.Name = "CheatsToolStripMenuItem"
        Me.CheatsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CheatsToolStripMenuItem.Text = "Cheats"
        '
        'EnterCheatToolStripMenuItem
        '
        Me.EnterCheatToolStripMenuItem.Name = "EnterCheatToolStripMenuItem"
        Me.EnterCheatToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.EnterCheatToolStripMenuItem.Text = "Enter cheat"
        '
        'RestartToolStripMenuItem
        '
        Me.RestartToolStripMenuItem.Name = "RestartToolStripMenuItem"
        Me.RestartToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RestartToolStripMenuItem.Text = "Restart"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(159, 6)
        '
        'HideControllsToolStripMenuItem
        '
        Me.HideControllsToolStripMenuItem.Name = "HideControllsToolStripMenuItem"
        Me.HideControllsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.HideControllsToolStripMenuItem.Text = "Hide controlls"
        '
        'HideStatusfieldToolStripMenuItem
        '
        Me.HideStatusfieldToolStripMenuItem.Name = "HideStatusfieldToolStripMenuItem"
        Me.HideStatusfieldToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.HideStatusfieldToolStripMenuItem.Text = "Hide statusfields"
        '
        'HideMenubarToolStripMenuItem
        '
        Me.HideMenubarToolStripMenuItem.Name = "HideMenubarToolStripMenuItem"
        Me.HideMenubarToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.HideMenubarToolStripMenuItem.Text = "Hide menubar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(159, 6)
        '
        'DeveloperModeToolStripMenuItem
        '
        Me.DeveloperModeToolStripMenuItem.Name = "DeveloperModeToolStripMenuItem"
        Me.DeveloperModeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.DeveloperModeToolStripMenuItem.Tag = "Dev"
        Me.DeveloperModeToolStripMenuItem.Text = "Developer mode"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.AboutToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Seperator})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1360, 740)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'Seperator
        '
        Me.Seperator.Name = "Seperator"
        Me.Seperator.X1 = -2
        Me.Seperator.X2 = 1370
        Me.Seperator.Y1 = 699
        Me.Seperator.Y2 = 699
        '
        'pnlStauts
        '
        Me.pnlStauts.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlStauts.Controls.Add(Me.lblBMI)
        Me.pnlStauts.Controls.Add(Me.lblHappyness)
        Me.pnlStauts.Controls.Add(Me.lblHealth)
        Me.pnlStauts.Controls.Add(Me.lblAge)
        Me.pnlStauts.Controls.Add(Me.lblBMIS)
        Me.pnlStauts.Controls.Add(Me.lblHealthS)
        Me.pnlStauts.Controls.Add(Me.lblHappynessS)
        Me.pnlStauts.Controls.Add(Me.lblAgeS)
        Me.pnlStauts.Controls.Add(Me.lblName)
        Me.pnlStauts.Controls.Add(Me.lblNameS)
        Me.pnlStauts.Location = New System.Drawing.Point(3, 27)
        Me.pnlStauts.Name = "pnlStauts"
        Me.pnlStauts.Size = New System.Drawing.Size(188, 220)
        Me.pnlStauts.TabIndex = 2
        '
        'lblBMI
        '
        Me.lblBMI.AutoSize = True
        Me.lblBMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBMI.Location = New System.Drawing.Point(20, 189)
        Me.lblBMI.Name = "lblBMI"
        Me.lblBMI.Size = New System.Drawing.Size(70, 20)
        Me.lblBMI.TabIndex = 9
        Me.lblBMI.Text = "NoData"
        '
        'lblHappyness
        '
        Me.lblHappyness.AutoSize = True
        Me.lblHappyness.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHappyness.Location = New System.Drawing.Point(20, 149)
        Me.lblHappyness.Name = "lblHappyness"
        Me.lblHappyness.Size = New System.Drawing.Size(70, 20)
        Me.lblHappyness.TabIndex = 8
        Me.lblHappyness.Text = "NoData"
        '
        'lblHealth
        '
        Me.lblHealth.AutoSize = True
        Me.lblHealth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth.Location = New System.Drawing.Point(20, 109)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(70, 20)
        Me.lblHealth.TabIndex = 7
        Me.lblHealth.Text = "NoData"
        '
        'lblAge
        '
        Me.lblAge.AutoSize = True
        Me.lblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge.Location = New System.Drawing.Point(20, 69)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(63, 20)
        Me.lblAge.TabIndex = 6
        Me.lblAge.Text = "NoAge"
        '
        'lblBMIS
        '
        Me.lblBMIS.AutoSize = True
        Me.lblBMIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBMIS.Location = New System.Drawing.Point(9, 169)
        Me.lblBMIS.Name = "lblBMIS"
        Me.lblBMIS.Size = New System.Drawing.Size(157, 20)
        Me.lblBMIS.TabIndex = 5
        Me.lblBMIS.Text = "Body fat percentage:"
        '
        'lblHealthS
        '
        Me.lblHealthS.AutoSize = True
        Me.lblHealthS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthS.Location = New System.Drawing.Point(9, 89)
        Me.lblHealthS.Name = "lblHealthS"
        Me.lblHealthS.Size = New System.Drawing.Size(60, 20)
        Me.lblHealthS.TabIndex = 4
        Me.lblHealthS.Text = "Health:"
        '
        'lblHappynessS
        '
        Me.lblHappynessS.AutoSize = True
        Me.lblHappynessS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHappynessS.Location = New System.Drawing.Point(9, 129)
        Me.lblHappynessS.Name = "lblHappynessS"
        Me.lblHappynessS.Size = New System.Drawing.Size(93, 20)
        Me.lblHappynessS.TabIndex = 3
        Me.lblHappynessS.Text = "Happyness:"
        '
        'lblAgeS
        '
        Me.lblAgeS.AutoSize = True
        Me.lblAgeS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeS.Location = New System.Drawing.Point(9, 49)
        Me.lblAgeS.Name = "lblAgeS"
        Me.lblAgeS.Size = New System.Drawing.Size(42, 20)
        Me.lblAgeS.TabIndex = 2
        Me.lblAgeS.Text = "Age:"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(20, 29)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(77, 20)
        Me.lblName.TabIndex = 1
        Me.lblName.Text = "NoName"
        '
        'lblNameS
        '
        Me.lblNameS.AutoSize = True
        Me.lblNameS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameS.Location = New System.Drawing.Point(9, 9)
        Me.lblNameS.Name = "lblNameS"
        Me.lblNameS.Size = New System.Drawing.Size(55, 20)
        Me.lblNameS.TabIndex = 0
        Me.lblNameS.Text = "Name:"
        '
        'btnEnter
        '
        Me.btnEnter.Location = New System.Drawing.Point(811, 706)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(75, 23)
        Me.btnEnter.TabIndex = 4
        Me.btnEnter.Text = "ENTER"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'btnAsprin
        '
        Me.btnAsprin.Location = New System.Drawing.Point(480, 706)
        Me.btnAsprin.Name = "btnAsprin"
        Me.btnAsprin.Size = New System.Drawing.Size(75, 23)
        Me.btnAsprin.TabIndex = 5
        Me.btnAsprin.Text = "Take asprin"
        Me.btnAsprin.UseVisualStyleBackColor = True
        '
        'pnlDeveloper
        '
        Me.pnlDeveloper.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlDeveloper.Controls.Add(Me.gbxValues)
        Me.pnlDeveloper.Controls.Add(Me.Importer)
        Me.pnlDeveloper.Controls.Add(Me.txtDev2)
        Me.pnlDeveloper.Controls.Add(Me.txtDev1)
        Me.pnlDeveloper.Controls.Add(Me.lblDev4)
        Me.pnlDeveloper.Controls.Add(Me.ProgressBar4)
        Me.pnlDeveloper.Controls.Add(Me.lblDev3)
        Me.pnlDeveloper.Controls.Add(Me.pgbWeed)
        Me.pnlDeveloper.Controls.Add(Me.lblDev2)
        Me.pnlDeveloper.Controls.Add(Me.pgbAge)
        Me.pnlDeveloper.Controls.Add(Me.lblDev1)
        Me.pnlDeveloper.Controls.Add(Me.pgbBlinkEye)
        Me.pnlDeveloper.Location = New System.Drawing.Point(3, 253)
        Me.pnlDeveloper.Name = "pnlDeveloper"
        Me.pnlDeveloper.Size = New System.Drawing.Size(188, 438)
        Me.pnlDeveloper.TabIndex = 6
        Me.pnlDeveloper.Visible = False
        '
        'gbxValues
        '
        Me.gbxValues.Controls.Add(Me.lblUpdate)
        Me.gbxValues.Controls.Add(Me.lblCash)
        Me.gbxValues.Controls.Add(Me.lblCashS)
        Me.gbxValues.Controls.Add(Me.lblHappynessLevel)
        Me.gbxValues.Controls.Add(Me.lblHappynessLevelS)
        Me.gbxValues.Controls.Add(Me.lblFatLevel)
        Me.gbxValues.Controls.Add(Me.lblFatLevelS)
        Me.gbxValues.Controls.Add(Me.lblTanLevel)
        Me.gbxValues.Controls.Add(Me.lblTanLevelS)
        Me.gbxValues.Controls.Add(Me.lblEyeShadowLevel)
        Me.gbxValues.Controls.Add(Me.lblEyeShadowLevelS)
        Me.gbxValues.Controls.Add(Me.lblHealthLevel)
        Me.gbxValues.Controls.Add(Me.lblHealthLevelS)
        Me.gbxValues.Controls.Add(Me.lblDeathPoints)
        Me.gbxValues.Controls.Add(Me.lblDeathPointsS)
        Me.gbxValues.Location = New System.Drawing.Point(3, 299)
        Me.gbxValues.Name = "gbxValues"
        Me.gbxValues.Size = New System.Drawing.Size(182, 136)
        Me.gbxValues.TabIndex = 14
        Me.gbxValues.TabStop = False
        Me.gbxValues.Text = "Values"
        '
        'lblUpdate
        '
        Me.lblUpdate.AutoSize = True
        Me.lblUpdate.ForeColor = System.Drawing.Color.Green
        Me.lblUpdate.Location = New System.Drawing.Point(9, 16)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(94, 13)
        Me.lblUpdate.TabIndex = 14
        Me.lblUpdate.Text = "Update timer is On"
        '
        'lblCash
        '
        Me.lblCash.AutoSize = True
        Me.lblCash.Location = New System.Drawing.Point(128, 109)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(13, 13)
        Me.lblCash.TabIndex = 13
        Me.lblCash.Text = "0"
        '
        'lblCashS
        '
        Me.lblCashS.AutoSize = True
        Me.lblCashS.Location = New System.Drawing.Point(7, 109)
        Me.lblCashS.Name = "lblCashS"
        Me.lblCashS.Size = New System.Drawing.Size(34, 13)
        Me.lblCashS.TabIndex = 12
        Me.lblCashS.Text = "Cash:"
        '
        'lblHappynessLevel
        '
        Me.lblHappynessLevel.AutoSize = True
        Me.lblHappynessLevel.Location = New System.Drawing.Point(128, 96)
        Me.lblHappynessLevel.Name = "lblHappynessLevel"
        Me.lblHappynessLevel.Size = New System.Drawing.Size(13, 13)
        Me.lblHappynessLevel.TabIndex = 11
        Me.lblHappynessLevel.Text = "0"
        '
        'lblHappynessLevelS
        '
        Me.lblHappynessLevelS.AutoSize = True
        Me.lblHappynessLevelS.Location = New System.Drawing.Point(7, 96)
        Me.lblHappynessLevelS.Name = "lblHappynessLevelS"
        Me.lblHappynessLevelS.Size = New System.Drawing.Size(89, 13)
        Me.lblHappynessLevelS.TabIndex = 10
        Me.lblHappynessLevelS.Text = "HappynessLevel:"
        '
        'lblFatLevel
        '
        Me.lblFatLevel.AutoSize = True
        Me.lblFatLevel.Location = New System.Drawing.Point(128, 83)
        Me.lblFatLevel.Name = "lblFatLevel"
        Me.lblFatLevel.Size = New System.Drawing.Size(13, 13)
        Me.lblFatLevel.TabIndex = 9
        Me.lblFatLevel.Text = "0"
        '
        'lblFatLevelS
        '
        Me.lblFatLevelS.AutoSize = True
        Me.lblFatLevelS.Location = New System.Drawing.Point(7, 83)
        Me.lblFatLevelS.Name = "lblFatLevelS"
        Me.lblFatLevelS.Size = New System.Drawing.Size(51, 13)
        Me.lblFatLevelS.TabIndex = 8
        Me.lblFatLevelS.Text = "FatLevel:"
        '
        'lblTanLevel
        '
        Me.lblTanLevel.AutoSize = True
        Me.lblTanLevel.Location = New System.Drawing.Point(128, 70)
        Me.lblTanLevel.Name = "lblTanLevel"
        Me.lblTanLevel.Size = New System.Drawing.Size(13, 13)
        Me.lblTanLevel.TabIndex = 7
        Me.lblTanLevel.Text = "0"
        '
        'lblTanLevelS
        '
        Me.lblTanLevelS.AutoSize = True
        Me.lblTanLevelS.Location = New System.Drawing.Point(7, 70)
        Me.lblTanLevelS.Name = "lblTanLevelS"
        Me.lblTanLevelS.Size = New System.Drawing.Size(55, 13)
        Me.lblTanLevelS.TabIndex = 6
        Me.lblTanLevelS.Text = "TanLevel:"
        '
        'lblEyeShadowLevel
        '
        Me.lblEyeShadowLevel.AutoSize = True
        Me.lblEyeShadowLevel.Location = New System.Drawing.Point(128, 57)
        Me.lblEyeShadowLevel.Name = "lblEyeShadowLevel"
        Me.lblEyeShadowLevel.Size = New System.Drawing.Size(13, 13)
        Me.lblEyeShadowLevel.TabIndex = 5
        Me.lblEyeShadowLevel.Text = "0"
        '
        'lblEyeShadowLevelS
        '
        Me.lblEyeShadowLevelS.AutoSize = True
        Me.lblEyeShadowLevelS.Location = New System.Drawing.Point(7, 57)
        Me.lblEyeShadowLevelS.Name = "lblEyeShadowLevelS"
        Me.lblEyeShadowLevelS.Size = New System.Drawing.Size(93, 13)
        Me.lblEyeShadowLevelS.TabIndex = 4
        Me.lblEyeShadowLevelS.Text = "EyeShadowLevel:"
        '
        'lblHealthLevel
        '
        Me.lblHealthLevel.AutoSize = True
        Me.lblHealthLevel.Location = New System.Drawing.Point(128, 44)
        Me.lblHealthLevel.Name = "lblHealthLevel"
        Me.lblHealthLevel.Size = New System.Drawing.Size(13, 13)
        Me.lblHealthLevel.TabIndex = 3
        Me.lblHealthLevel.Text = "0"
        '
        'lblHealthLevelS
        '
        Me.lblHealthLevelS.AutoSize = True
        Me.lblHealthLevelS.Location = New System.Drawing.Point(7, 44)
        Me.lblHealthLevelS.Name = "lblHealthLevelS"
        Me.lblHealthLevelS.Size = New System.Drawing.Size(67, 13)
        Me.lblHealthLevelS.TabIndex = 2
        Me.lblHealthLevelS.Text = "HealthLevel:"
        '
        'lblDeathPoints
        '
        Me.lblDeathPoints.AutoSize = True
        Me.lblDeathPoints.Location = New System.Drawing.Point(128, 31)
        Me.lblDeathPoints.Name = "lblDeathPoints"
        Me.lblDeathPoints.Size = New System.Drawing.Size(13, 13)
        Me.lblDeathPoints.TabIndex = 1
        Me.lblDeathPoints.Text = "0"
        '
        'lblDeathPointsS
        '
        Me.lblDeathPointsS.AutoSize = True
        Me.lblDeathPointsS.Location = New System.Drawing.Point(7, 31)
        Me.lblDeathPointsS.Name = "lblDeathPointsS"
        Me.lblDeathPointsS.Size = New System.Drawing.Size(67, 13)
        Me.lblDeathPointsS.TabIndex = 0
        Me.lblDeathPointsS.Text = "Deathpoints:"
        '
        'Importer
        '
        Me.Importer.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Importer.Location = New System.Drawing.Point(3, 273)
        Me.Importer.Name = "Importer"
        Me.Importer.Size = New System.Drawing.Size(182, 20)
        Me.Importer.TabIndex = 12
        Me.Importer.TabStop = False
        '
        'txtDev2
        '
        Me.txtDev2.Location = New System.Drawing.Point(3, 186)
        Me.txtDev2.Multiline = True
        Me.txtDev2.Name = "txtDev2"
        Me.txtDev2.ReadOnly = True
        Me.txtDev2.Size = New System.Drawing.Size(182, 81)
        Me.txtDev2.TabIndex = 16
        Me.txtDev2.Text = "LogCat"
        Me.txtDev2.WordWrap = False
        '
        'txtDev1
        '
        Me.txtDev1.Location = New System.Drawing.Point(3, 119)
        Me.txtDev1.Multiline = True
        Me.txtDev1.Name = "txtDev1"
        Me.txtDev1.ReadOnly = True
        Me.txtDev1.Size = New System.Drawing.Size(182, 61)
        Me.txtDev1.TabIndex = 15
        Me.txtDev1.Text = "Type - Command"
        Me.txtDev1.WordWrap = False
        '
        'lblDev4
        '
        Me.lblDev4.AutoSize = True
        Me.lblDev4.Location = New System.Drawing.Point(133, 100)
        Me.lblDev4.Name = "lblDev4"
        Me.lblDev4.Size = New System.Drawing.Size(39, 13)
        Me.lblDev4.TabIndex = 14
        Me.lblDev4.Text = "Timer4"
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(3, 90)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(124, 23)
        Me.ProgressBar4.TabIndex = 13
        '
        'lblDev3
        '
        Me.lblDev3.AutoSize = True
        Me.lblDev3.Location = New System.Drawing.Point(133, 71)
        Me.lblDev3.Name = "lblDev3"
        Me.lblDev3.Size = New System.Drawing.Size(39, 13)
        Me.lblDev3.TabIndex = 12
        Me.lblDev3.Text = "Timer3"
        '
        'pgbWeed
        '
        Me.pgbWeed.Location = New System.Drawing.Point(3, 61)
        Me.pgbWeed.Maximum = 20
        Me.pgbWeed.Name = "pgbWeed"
        Me.pgbWeed.Size = New System.Drawing.Size(124, 23)
        Me.pgbWeed.TabIndex = 11
        '
        'lblDev2
        '
        Me.lblDev2.AutoSize = True
        Me.lblDev2.Location = New System.Drawing.Point(133, 42)
        Me.lblDev2.Name = "lblDev2"
        Me.lblDev2.Size = New System.Drawing.Size(39, 13)
        Me.lblDev2.TabIndex = 10
        Me.lblDev2.Text = "Timer2"
        '
        'pgbAge
        '
        Me.pgbAge.Location = New System.Drawing.Point(3, 32)
        Me.pgbAge.Name = "pgbAge"
        Me.pgbAge.Size = New System.Drawing.Size(124, 23)
        Me.pgbAge.TabIndex = 9
        '
        'lblDev1
        '
        Me.lblDev1.AutoSize = True
        Me.lblDev1.Location = New System.Drawing.Point(133, 13)
        Me.lblDev1.Name = "lblDev1"
        Me.lblDev1.Size = New System.Drawing.Size(39, 13)
        Me.lblDev1.TabIndex = 8
        Me.lblDev1.Text = "Timer1"
        '
        'pgbBlinkEye
        '
        Me.pgbBlinkEye.Location = New System.Drawing.Point(3, 3)
        Me.pgbBlinkEye.Maximum = 200
        Me.pgbBlinkEye.Name = "pgbBlinkEye"
        Me.pgbBlinkEye.Size = New System.Drawing.Size(124, 23)
        Me.pgbBlinkEye.TabIndex = 7
        '
        'TimerAge
        '
        Me.TimerAge.Enabled = True
        Me.TimerAge.Interval = 1800000
        '
        'TimerBlinkEye
        '
        Me.TimerBlinkEye.Interval = 70
        '
        'btnSmokeWeed
        '
        Me.btnSmokeWeed.Location = New System.Drawing.Point(388, 706)
        Me.btnSmokeWeed.Name = "btnSmokeWeed"
        Me.btnSmokeWeed.Size = New System.Drawing.Size(86, 23)
        Me.btnSmokeWeed.TabIndex = 12
        Me.btnSmokeWeed.Text = "Smoke weed"
        Me.btnSmokeWeed.UseVisualStyleBackColor = True
        '
        'pnlCash
        '
        Me.pnlCash.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlCash.Controls.Add(Me.lblCash2)
        Me.pnlCash.Controls.Add(Me.lblCashS2)
        Me.pnlCash.Location = New System.Drawing.Point(1169, 27)
        Me.pnlCash.Name = "pnlCash"
        Me.pnlCash.Size = New System.Drawing.Size(188, 38)
        Me.pnlCash.TabIndex = 15
        '
        'lblCash2
        '
        Me.lblCash2.AutoSize = True
        Me.lblCash2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCash2.Location = New System.Drawing.Point(65, 9)
        Me.lblCash2.Name = "lblCash2"
        Me.lblCash2.Size = New System.Drawing.Size(111, 20)
        Me.lblCash2.TabIndex = 1
        Me.lblCash2.Text = "NoCashData"
        '
        'lblCashS2
        '
        Me.lblCashS2.AutoSize = True
        Me.lblCashS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashS2.Location = New System.Drawing.Point(9, 9)
        Me.lblCashS2.Name = "lblCashS2"
        Me.lblCashS2.Size = New System.Drawing.Size(50, 20)
        Me.lblCashS2.TabIndex = 0
        Me.lblCashS2.Text = "Cash:"
        '
        'pbxSmoke2
        '
        Me.pbxSmoke2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pbxSmoke2.Image = My.Resources.Resources.Weedsmoke2
        Me.pbxSmoke2.Location = New System.Drawing.Point(854, 324)
        Me.pbxSmoke2.Name = "pbxSmoke2"
        Me.pbxSmoke2.Size = New System.Drawing.Size(52, 100)
        Me.pbxSmoke2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSmoke2.TabIndex = 17
        Me.pbxSmoke2.TabStop = False
        Me.pbxSmoke2.Visible = False
        '
        'pbxSmoke
        '
        Me.pbxSmoke.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pbxSmoke.Image = My.Resources.Resources.Weedsmoke
        Me.pbxSmoke.Location = New System.Drawing.Point(853, 341)
        Me.pbxSmoke.Name = "pbxSmoke"
        Me.pbxSmoke.Size = New System.Drawing.Size(53, 103)
        Me.pbxSmoke.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSmoke.TabIndex = 16
        Me.pbxSmoke.TabStop = False
        Me.pbxSmoke.Visible = False
        '
        'pbxWeed
        '
        Me.pbxWeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pbxWeed.Image = My.Resources.Resources.Weed
        Me.pbxWeed.Location = New System.Drawing.Point(702, 450)
        Me.pbxWeed.Name = "pbxWeed"
        Me.pbxWeed.Size = New System.Drawing.Size(174, 37)
        Me.pbxWeed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxWeed.TabIndex = 14
        Me.pbxWeed.TabStop = False
        Me.pbxWeed.Visible = False
        '
        'pbxHair
        '
        Me.pbxHair.Image = My.Resources.Resources.Hair_1
        Me.pbxHair.Location = New System.Drawing.Point(651, 27)
        Me.pbxHair.Name = "pbxHair"
        Me.pbxHair.Size = New System.Drawing.Size(64, 69)
        Me.pbxHair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxHair.TabIndex = 11
        Me.pbxHair.TabStop = False
        '
        'pbxMouth
        '
        Me.pbxMouth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pbxMouth.Image = My.Resources.Resources.MainMouth
        Me.pbxMouth.Location = New System.Drawing.Point(599, 472)
        Me.pbxMouth.MaximumSize = New System.Drawing.Size(174, 38)
        Me.pbxMouth.MinimumSize = New System.Drawing.Size(174, 38)
        Me.pbxMouth.Name = "pbxMouth"
        Me.pbxMouth.Size = New System.Drawing.Size(174, 38)
        Me.pbxMouth.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxMouth.TabIndex = 10
        Me.pbxMouth.TabStop = False
        '
        'pbxLeftEye
        '
        Me.pbxLeftEye.BackColor = System.Drawing.Color.White
        Me.pbxLeftEye.Image = My.Resources.Resources.Left_Eye
        Me.pbxLeftEye.Location = New System.Drawing.Point(537, 251)
        Me.pbxLeftEye.Name = "pbxLeftEye"
        Me.pbxLeftEye.Size = New System.Drawing.Size(79, 74)
        Me.pbxLeftEye.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxLeftEye.TabIndex = 9
        Me.pbxLeftEye.TabStop = False
        '
        'pbxRightEye
        '
        Me.pbxRightEye.BackColor = System.Drawing.Color.White
        Me.pbxRightEye.Image = My.Resources.Resources.Right_Eye
        Me.pbxRightEye.Location = New System.Drawing.Point(754, 251)
        Me.pbxRightEye.Name = "pbxRightEye"
        Me.pbxRightEye.Size = New System.Drawing.Size(79, 74)
        Me.pbxRightEye.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxRightEye.TabIndex = 8
        Me.pbxRightEye.TabStop = False
        '
        'pbxMainBody
        '
        Me.pbxMainBody.BackColor = System.Drawing.Color.Transparent
        Me.pbxMainBody.Image = My.Resources.Resources.Main_wo_hair
        Me.pbxMainBody.Location = New System.Drawing.Point(433, 96)
        Me.pbxMainBody.Name = "pbxMainBody"
        Me.pbxMainBody.Size = New System.Drawing.Size(500, 500)
        Me.pbxMainBody.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMainBody.TabIndex = 7
        Me.pbxMainBody.TabStop = False
        '
        'txtCommand
        '
        Me.txtCommand.Location = New System.Drawing.Point(561, 708)
        Me.txtCommand.Name = "txtCommand"
        Me.txtCommand.Size = New System.Drawing.Size(244, 20)
        Me.txtCommand.TabIndex = 3
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1360, 740)
        Me.Controls.Add(Me.pbxSmoke2)
        Me.Controls.Add(Me.pbxSmoke)
        Me.Controls.Add(Me.pnlCash)
        Me.Controls.Add(Me.pbxWeed)
        Me.Controls.Add(Me.btnSmokeWeed)
        Me.Controls.Add(Me.pbxHair)
        Me.Controls.Add(Me.pbxMouth)
        Me.Controls.Add(Me.pbxLeftEye)
        Me.Controls.Add(Me.pbxRightEye)
        Me.Controls.Add(Me.pbxMainBody)
        Me.Controls.Add(Me.pnlDeveloper)
        Me.Controls.Add(Me.btnAsprin)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.txtCommand)
        Me.Controls.Add(Me.pnlStauts)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Viritual Friend - Useless Utility"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlStauts.ResumeLayout(False)
        Me.pnlStauts.PerformLayout()
        Me.pnlDeveloper.ResumeLayout(False)
        Me.pnlDeveloper.PerformLayout()
        Me.gbxValues.ResumeLayout(False)
        Me.gbxValues.PerformLayout()
        CType(Me.Importer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCash.ResumeLayout(False)
        Me.pnlCash.PerformLayout()
        CType(Me.pbxSmoke2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSmoke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxWeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxHair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMouth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLeftEye, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRightEye, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMainBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideControllsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideStatusfieldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Seperator As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlStauts As System.Windows.Forms.Panel
    Friend WithEvents lblBMI As System.Windows.Forms.Label
    Friend WithEvents lblHappyness As System.Windows.Forms.Label
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents lblAge As System.Windows.Forms.Label
    Friend WithEvents lblBMIS As System.Windows.Forms.Label
    Friend WithEvents lblHealthS As System.Windows.Forms.Label
    Friend WithEvents lblHappynessS As System.Windows.Forms.Label
    Friend WithEvents lblAgeS As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblNameS As System.Windows.Forms.Label
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents btnAsprin As System.Windows.Forms.Button
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
    Friend WithEvents pnlDeveloper As System.Windows.Forms.Panel
    Friend WithEvents txtDev2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDev1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDev4 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDev3 As System.Windows.Forms.Label
    Friend WithEvents pgbWeed As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDev2 As System.Windows.Forms.Label
    Friend WithEvents pgbAge As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDev1 As System.Windows.Forms.Label
    Friend WithEvents pgbBlinkEye As System.Windows.Forms.ProgressBar
    Friend WithEvents pbxMainBody As System.Windows.Forms.PictureBox
    Friend WithEvents pbxRightEye As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLeftEye As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMouth As System.Windows.Forms.PictureBox
    Friend WithEvents pbxHair As System.Windows.Forms.PictureBox
    Friend WithEvents RestartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TimerAge As System.Windows.Forms.Timer
    Friend WithEvents TimerBlinkEye As System.Windows.Forms.Timer
    Friend WithEvents Importer As System.Windows.Forms.PictureBox
    Friend WithEvents DeveloperModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSmokeWeed As System.Windows.Forms.Button
    Friend WithEvents gbxValues As System.Windows.Forms.GroupBox
    Friend WithEvents lblDeathPointsS As System.Windows.Forms.Label
    Friend WithEvents lblDeathPoints As System.Windows.Forms.Label
    Friend WithEvents lblFatLevel As System.Windows.Forms.Label
    Friend WithEvents lblFatLevelS As System.Windows.Forms.Label
    Friend WithEvents lblTanLevel As System.Windows.Forms.Label
    Friend WithEvents lblTanLevelS As System.Windows.Forms.Label
    Friend WithEvents lblEyeShadowLevel As System.Windows.Forms.Label
    Friend WithEvents lblEyeShadowLevelS As System.Windows.Forms.Label
    Friend WithEvents lblHealthLevel As System.Windows.Forms.Label
    Friend WithEvents lblHealthLevelS As System.Windows.Forms.Label
    Friend WithEvents lblCash As System.Windows.Forms.Label
    Friend WithEvents lblCashS As System.Windows.Forms.Label
    Friend WithEvents lblHappynessLevel As System.Windows.Forms.Label
    Friend WithEvents lblHappynessLevelS As System.Windows.Forms.Label
    Friend WithEvents TimerUpdateValues As System.Windows.Forms.Timer
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents pbxWeed As System.Windows.Forms.PictureBox
    Friend WithEvents TimerWeed As System.Windows.Forms.Timer
    Friend WithEvents pnlCash As System.Windows.Forms.Panel
    Friend WithEvents lblCash2 As System.Windows.Forms.Label
    Friend WithEvents lblCashS2 As System.Windows.Forms.Label
    Friend WithEvents pbxSmoke As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSmoke2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheatsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterCheatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideMenubarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtCommand As System.Windows.Forms.TextBox

End Class
