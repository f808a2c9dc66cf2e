<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DemoTweak
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DemoTweak))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenPes2012demoexeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveDEMOexeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.OpenSETTINGSexeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveSETTINGSexeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.PesonlinedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PescornernetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ModdingwaycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblVersion = New System.Windows.Forms.Label
        Me.TrackBarResolution = New System.Windows.Forms.TrackBar
        Me.lblResolution = New System.Windows.Forms.Label
        Me.TextBoxPfadSettings = New System.Windows.Forms.TextBox
        Me.LabelX = New System.Windows.Forms.Label
        Me.TextBoxResolution2 = New System.Windows.Forms.TextBox
        Me.TextBoxResolution1 = New System.Windows.Forms.TextBox
        Me.LabelResolution = New System.Windows.Forms.Label
        Me.LabelResolution1 = New System.Windows.Forms.Label
        Me.CheckBoxResolutionManual = New System.Windows.Forms.CheckBox
        Me.TextBoxSummeResolution = New System.Windows.Forms.TextBox
        Me.lblResolutionManual = New System.Windows.Forms.Label
        Me.GroupBoxSettings = New System.Windows.Forms.GroupBox
        Me.LabelCameraType = New System.Windows.Forms.Label
        Me.LabelCameraFar = New System.Windows.Forms.Label
        Me.LabelCameraNear = New System.Windows.Forms.Label
        Me.NumericUpDownFar = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownNear = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownHeight = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxCamera = New System.Windows.Forms.ComboBox
        Me.LabelMatchTime = New System.Windows.Forms.Label
        Me.GroupBoxCamera = New System.Windows.Forms.GroupBox
        Me.TextBoxWideFar = New System.Windows.Forms.TextBox
        Me.TextBoxWideNear = New System.Windows.Forms.TextBox
        Me.TextBoxWideHeight = New System.Windows.Forms.TextBox
        Me.TextBoxNormalLongFar = New System.Windows.Forms.TextBox
        Me.TextBoxNormalLongNear = New System.Windows.Forms.TextBox
        Me.TextBoxNormalLongHeight = New System.Windows.Forms.TextBox
        Me.TextBoxNormalMediumFar = New System.Windows.Forms.TextBox
        Me.TextBoxNormalMediumNear = New System.Windows.Forms.TextBox
        Me.TextBoxNormalMediumHeight = New System.Windows.Forms.TextBox
        Me.TextBoxNormalCloseFar = New System.Windows.Forms.TextBox
        Me.TextBoxNormalCloseNear = New System.Windows.Forms.TextBox
        Me.TextBoxNormalCloseHeight = New System.Windows.Forms.TextBox
        Me.LabelCameraHeight = New System.Windows.Forms.Label
        Me.ComboBoxTime = New System.Windows.Forms.ComboBox
        Me.GroupBoxGame = New System.Windows.Forms.GroupBox
        Me.CheckBoxPenalty = New System.Windows.Forms.CheckBox
        Me.LabelPenalty = New System.Windows.Forms.Label
        Me.TextBoxPfad = New System.Windows.Forms.TextBox
        Me.TextBoxTime2 = New System.Windows.Forms.TextBox
        Me.TextBoxTime1 = New System.Windows.Forms.TextBox
        Me.ButtonAccept = New System.Windows.Forms.Button
        Me.lblLoadGame = New System.Windows.Forms.Label
        Me.lblLoadSettings = New System.Windows.Forms.Label
        Me.TextBoxPenalty = New System.Windows.Forms.TextBox
        Me.LabelCameraAngel = New System.Windows.Forms.Label
        Me.NumericUpDownCameraAngel = New System.Windows.Forms.NumericUpDown
        Me.CheckBoxSetAngel = New System.Windows.Forms.CheckBox
        Me.TextBoxAngleLong = New System.Windows.Forms.TextBox
        Me.TextBoxAngleMedium = New System.Windows.Forms.TextBox
        Me.TextBoxAngleClose = New System.Windows.Forms.TextBox
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TrackBarResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSettings.SuspendLayout()
        CType(Me.NumericUpDownFar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCamera.SuspendLayout()
        Me.GroupBoxGame.SuspendLayout()
        CType(Me.NumericUpDownCameraAngel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 243)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(316, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(154, 17)
        Me.ToolStripStatusLabel1.Text = "Copyright © 2011 by LorroTo"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.ReadmeToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(316, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenPes2012demoexeToolStripMenuItem, Me.SaveDEMOexeToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenSETTINGSexeToolStripMenuItem, Me.SaveSETTINGSexeToolStripMenuItem, Me.ToolStripSeparator2, Me.CloseToolStripMenuItem})
        Me.MenuToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'OpenPes2012demoexeToolStripMenuItem
        '
        Me.OpenPes2012demoexeToolStripMenuItem.Image = CType(resources.GetObject("OpenPes2012demoexeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenPes2012demoexeToolStripMenuItem.Name = "OpenPes2012demoexeToolStripMenuItem"
        Me.OpenPes2012demoexeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenPes2012demoexeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OpenPes2012demoexeToolStripMenuItem.Text = "open ( Game )"
        '
        'SaveDEMOexeToolStripMenuItem
        '
        Me.SaveDEMOexeToolStripMenuItem.Image = CType(resources.GetObject("SaveDEMOexeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveDEMOexeToolStripMenuItem.Name = "SaveDEMOexeToolStripMenuItem"
        Me.SaveDEMOexeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveDEMOexeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SaveDEMOexeToolStripMenuItem.Text = "save ( Game )"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(213, 6)
        '
        'OpenSETTINGSexeToolStripMenuItem
        '
        Me.OpenSETTINGSexeToolStripMenuItem.Image = CType(resources.GetObject("OpenSETTINGSexeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenSETTINGSexeToolStripMenuItem.Name = "OpenSETTINGSexeToolStripMenuItem"
        Me.OpenSETTINGSexeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.OpenSETTINGSexeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OpenSETTINGSexeToolStripMenuItem.Text = "open ( Settings )"
        Me.OpenSETTINGSexeToolStripMenuItem.Visible = False
        '
        'SaveSETTINGSexeToolStripMenuItem
        '
        Me.SaveSETTINGSexeToolStripMenuItem.Image = CType(resources.GetObject("SaveSETTINGSexeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveSETTINGSexeToolStripMenuItem.Name = "SaveSETTINGSexeToolStripMenuItem"
        Me.SaveSETTINGSexeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.SaveSETTINGSexeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SaveSETTINGSexeToolStripMenuItem.Text = "save ( Settings )"
        Me.SaveSETTINGSexeToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(213, 6)
        Me.ToolStripSeparator2.Visible = False
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.CloseToolStripMenuItem.Text = "Close ..."
        '
        'ReadmeToolStripMenuItem
        '
        Me.ReadmeToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadmeToolStripMenuItem.Image = CType(resources.GetObject("ReadmeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReadmeToolStripMenuItem.Name = "ReadmeToolStripMenuItem"
        Me.ReadmeToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.ReadmeToolStripMenuItem.Text = "Readme"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator3, Me.PesonlinedeToolStripMenuItem, Me.ToolStripSeparator4, Me.PescornernetToolStripMenuItem, Me.ToolStripSeparator5, Me.ModdingwaycomToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(212, 6)
        '
        'PesonlinedeToolStripMenuItem
        '
        Me.PesonlinedeToolStripMenuItem.Image = CType(resources.GetObject("PesonlinedeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesonlinedeToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.PesonlinedeToolStripMenuItem.Name = "PesonlinedeToolStripMenuItem"
        Me.PesonlinedeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.PesonlinedeToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PesonlinedeToolStripMenuItem.Text = "pes.online.de"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(212, 6)
        '
        'PescornernetToolStripMenuItem
        '
        Me.PescornernetToolStripMenuItem.Image = CType(resources.GetObject("PescornernetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PescornernetToolStripMenuItem.Name = "PescornernetToolStripMenuItem"
        Me.PescornernetToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.PescornernetToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PescornernetToolStripMenuItem.Text = "pescorner.net"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(212, 6)
        '
        'ModdingwaycomToolStripMenuItem
        '
        Me.ModdingwaycomToolStripMenuItem.Image = CType(resources.GetObject("ModdingwaycomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModdingwaycomToolStripMenuItem.Name = "ModdingwaycomToolStripMenuItem"
        Me.ModdingwaycomToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.ModdingwaycomToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.ModdingwaycomToolStripMenuItem.Text = "moddingway.com"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblVersion.Location = New System.Drawing.Point(275, 6)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(32, 13)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "v 1.0"
        '
        'TrackBarResolution
        '
        Me.TrackBarResolution.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBarResolution.Location = New System.Drawing.Point(6, 20)
        Me.TrackBarResolution.Maximum = 8
        Me.TrackBarResolution.Name = "TrackBarResolution"
        Me.TrackBarResolution.Size = New System.Drawing.Size(284, 45)
        Me.TrackBarResolution.TabIndex = 3
        '
        'lblResolution
        '
        Me.lblResolution.AutoSize = True
        Me.lblResolution.Location = New System.Drawing.Point(83, 52)
        Me.lblResolution.Name = "lblResolution"
        Me.lblResolution.Size = New System.Drawing.Size(19, 13)
        Me.lblResolution.TabIndex = 4
        Me.lblResolution.Text = "..."
        '
        'TextBoxPfadSettings
        '
        Me.TextBoxPfadSettings.Location = New System.Drawing.Point(409, 61)
        Me.TextBoxPfadSettings.Name = "TextBoxPfadSettings"
        Me.TextBoxPfadSettings.Size = New System.Drawing.Size(251, 21)
        Me.TextBoxPfadSettings.TabIndex = 17
        '
        'LabelX
        '
        Me.LabelX.AutoSize = True
        Me.LabelX.Location = New System.Drawing.Point(215, 71)
        Me.LabelX.Name = "LabelX"
        Me.LabelX.Size = New System.Drawing.Size(13, 13)
        Me.LabelX.TabIndex = 16
        Me.LabelX.Text = "X"
        '
        'TextBoxResolution2
        '
        Me.TextBoxResolution2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxResolution2.Location = New System.Drawing.Point(229, 64)
        Me.TextBoxResolution2.Name = "TextBoxResolution2"
        Me.TextBoxResolution2.Size = New System.Drawing.Size(51, 21)
        Me.TextBoxResolution2.TabIndex = 15
        Me.TextBoxResolution2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxResolution1
        '
        Me.TextBoxResolution1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxResolution1.Location = New System.Drawing.Point(162, 64)
        Me.TextBoxResolution1.Name = "TextBoxResolution1"
        Me.TextBoxResolution1.Size = New System.Drawing.Size(51, 21)
        Me.TextBoxResolution1.TabIndex = 14
        Me.TextBoxResolution1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelResolution
        '
        Me.LabelResolution.AutoSize = True
        Me.LabelResolution.Location = New System.Drawing.Point(-84, 255)
        Me.LabelResolution.Name = "LabelResolution"
        Me.LabelResolution.Size = New System.Drawing.Size(61, 13)
        Me.LabelResolution.TabIndex = 13
        Me.LabelResolution.Text = "Resolution:"
        '
        'LabelResolution1
        '
        Me.LabelResolution1.AutoSize = True
        Me.LabelResolution1.Location = New System.Drawing.Point(16, 52)
        Me.LabelResolution1.Name = "LabelResolution1"
        Me.LabelResolution1.Size = New System.Drawing.Size(61, 13)
        Me.LabelResolution1.TabIndex = 18
        Me.LabelResolution1.Text = "Resolution:"
        '
        'CheckBoxResolutionManual
        '
        Me.CheckBoxResolutionManual.AutoSize = True
        Me.CheckBoxResolutionManual.Location = New System.Drawing.Point(142, 70)
        Me.CheckBoxResolutionManual.Name = "CheckBoxResolutionManual"
        Me.CheckBoxResolutionManual.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxResolutionManual.TabIndex = 19
        Me.CheckBoxResolutionManual.UseVisualStyleBackColor = True
        '
        'TextBoxSummeResolution
        '
        Me.TextBoxSummeResolution.Location = New System.Drawing.Point(559, 164)
        Me.TextBoxSummeResolution.Name = "TextBoxSummeResolution"
        Me.TextBoxSummeResolution.Size = New System.Drawing.Size(119, 21)
        Me.TextBoxSummeResolution.TabIndex = 20
        '
        'lblResolutionManual
        '
        Me.lblResolutionManual.AutoSize = True
        Me.lblResolutionManual.Location = New System.Drawing.Point(16, 71)
        Me.lblResolutionManual.Name = "lblResolutionManual"
        Me.lblResolutionManual.Size = New System.Drawing.Size(124, 13)
        Me.lblResolutionManual.TabIndex = 21
        Me.lblResolutionManual.Text = "set Resolution manually:"
        '
        'GroupBoxSettings
        '
        Me.GroupBoxSettings.Controls.Add(Me.lblResolutionManual)
        Me.GroupBoxSettings.Controls.Add(Me.CheckBoxResolutionManual)
        Me.GroupBoxSettings.Controls.Add(Me.LabelResolution1)
        Me.GroupBoxSettings.Controls.Add(Me.LabelX)
        Me.GroupBoxSettings.Controls.Add(Me.TextBoxResolution2)
        Me.GroupBoxSettings.Controls.Add(Me.TextBoxResolution1)
        Me.GroupBoxSettings.Controls.Add(Me.lblResolution)
        Me.GroupBoxSettings.Controls.Add(Me.TrackBarResolution)
        Me.GroupBoxSettings.Location = New System.Drawing.Point(725, 84)
        Me.GroupBoxSettings.Name = "GroupBoxSettings"
        Me.GroupBoxSettings.Size = New System.Drawing.Size(295, 106)
        Me.GroupBoxSettings.TabIndex = 22
        Me.GroupBoxSettings.TabStop = False
        '
        'LabelCameraType
        '
        Me.LabelCameraType.AutoSize = True
        Me.LabelCameraType.Location = New System.Drawing.Point(24, 23)
        Me.LabelCameraType.Name = "LabelCameraType"
        Me.LabelCameraType.Size = New System.Drawing.Size(75, 13)
        Me.LabelCameraType.TabIndex = 33
        Me.LabelCameraType.Text = "Camera Type:"
        '
        'LabelCameraFar
        '
        Me.LabelCameraFar.AutoSize = True
        Me.LabelCameraFar.Location = New System.Drawing.Point(24, 107)
        Me.LabelCameraFar.Name = "LabelCameraFar"
        Me.LabelCameraFar.Size = New System.Drawing.Size(92, 13)
        Me.LabelCameraFar.TabIndex = 32
        Me.LabelCameraFar.Text = "Zomm ( far side ):"
        '
        'LabelCameraNear
        '
        Me.LabelCameraNear.AutoSize = True
        Me.LabelCameraNear.Location = New System.Drawing.Point(24, 80)
        Me.LabelCameraNear.Name = "LabelCameraNear"
        Me.LabelCameraNear.Size = New System.Drawing.Size(99, 13)
        Me.LabelCameraNear.TabIndex = 31
        Me.LabelCameraNear.Text = "Zoom ( near Side ):"
        '
        'NumericUpDownFar
        '
        Me.NumericUpDownFar.Location = New System.Drawing.Point(200, 105)
        Me.NumericUpDownFar.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownFar.Name = "NumericUpDownFar"
        Me.NumericUpDownFar.Size = New System.Drawing.Size(72, 21)
        Me.NumericUpDownFar.TabIndex = 29
        Me.NumericUpDownFar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNear
        '
        Me.NumericUpDownNear.Location = New System.Drawing.Point(200, 78)
        Me.NumericUpDownNear.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownNear.Name = "NumericUpDownNear"
        Me.NumericUpDownNear.Size = New System.Drawing.Size(72, 21)
        Me.NumericUpDownNear.TabIndex = 28
        Me.NumericUpDownNear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownHeight
        '
        Me.NumericUpDownHeight.Location = New System.Drawing.Point(200, 51)
        Me.NumericUpDownHeight.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHeight.Name = "NumericUpDownHeight"
        Me.NumericUpDownHeight.Size = New System.Drawing.Size(72, 21)
        Me.NumericUpDownHeight.TabIndex = 26
        Me.NumericUpDownHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxCamera
        '
        Me.ComboBoxCamera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCamera.FormattingEnabled = True
        Me.ComboBoxCamera.Items.AddRange(New Object() {"Long", "Wide", "Pitch Line"})
        Me.ComboBoxCamera.Location = New System.Drawing.Point(154, 20)
        Me.ComboBoxCamera.Name = "ComboBoxCamera"
        Me.ComboBoxCamera.Size = New System.Drawing.Size(118, 21)
        Me.ComboBoxCamera.TabIndex = 25
        '
        'LabelMatchTime
        '
        Me.LabelMatchTime.AutoSize = True
        Me.LabelMatchTime.Location = New System.Drawing.Point(442, 356)
        Me.LabelMatchTime.Name = "LabelMatchTime"
        Me.LabelMatchTime.Size = New System.Drawing.Size(65, 13)
        Me.LabelMatchTime.TabIndex = 24
        Me.LabelMatchTime.Text = "Match Time:"
        '
        'GroupBoxCamera
        '
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxWideFar)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxWideNear)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxWideHeight)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalLongFar)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalLongNear)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalLongHeight)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalMediumFar)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalMediumNear)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalMediumHeight)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalCloseFar)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalCloseNear)
        Me.GroupBoxCamera.Controls.Add(Me.TextBoxNormalCloseHeight)
        Me.GroupBoxCamera.Location = New System.Drawing.Point(429, 191)
        Me.GroupBoxCamera.Name = "GroupBoxCamera"
        Me.GroupBoxCamera.Size = New System.Drawing.Size(249, 115)
        Me.GroupBoxCamera.TabIndex = 27
        Me.GroupBoxCamera.TabStop = False
        Me.GroupBoxCamera.Text = "Camera"
        '
        'TextBoxWideFar
        '
        Me.TextBoxWideFar.Location = New System.Drawing.Point(182, 77)
        Me.TextBoxWideFar.Name = "TextBoxWideFar"
        Me.TextBoxWideFar.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxWideFar.TabIndex = 35
        '
        'TextBoxWideNear
        '
        Me.TextBoxWideNear.Location = New System.Drawing.Point(182, 50)
        Me.TextBoxWideNear.Name = "TextBoxWideNear"
        Me.TextBoxWideNear.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxWideNear.TabIndex = 34
        '
        'TextBoxWideHeight
        '
        Me.TextBoxWideHeight.Location = New System.Drawing.Point(182, 23)
        Me.TextBoxWideHeight.Name = "TextBoxWideHeight"
        Me.TextBoxWideHeight.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxWideHeight.TabIndex = 33
        '
        'TextBoxNormalLongFar
        '
        Me.TextBoxNormalLongFar.Location = New System.Drawing.Point(127, 77)
        Me.TextBoxNormalLongFar.Name = "TextBoxNormalLongFar"
        Me.TextBoxNormalLongFar.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalLongFar.TabIndex = 32
        '
        'TextBoxNormalLongNear
        '
        Me.TextBoxNormalLongNear.Location = New System.Drawing.Point(127, 50)
        Me.TextBoxNormalLongNear.Name = "TextBoxNormalLongNear"
        Me.TextBoxNormalLongNear.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalLongNear.TabIndex = 31
        '
        'TextBoxNormalLongHeight
        '
        Me.TextBoxNormalLongHeight.Location = New System.Drawing.Point(127, 23)
        Me.TextBoxNormalLongHeight.Name = "TextBoxNormalLongHeight"
        Me.TextBoxNormalLongHeight.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalLongHeight.TabIndex = 30
        '
        'TextBoxNormalMediumFar
        '
        Me.TextBoxNormalMediumFar.Location = New System.Drawing.Point(72, 77)
        Me.TextBoxNormalMediumFar.Name = "TextBoxNormalMediumFar"
        Me.TextBoxNormalMediumFar.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalMediumFar.TabIndex = 29
        '
        'TextBoxNormalMediumNear
        '
        Me.TextBoxNormalMediumNear.Location = New System.Drawing.Point(72, 50)
        Me.TextBoxNormalMediumNear.Name = "TextBoxNormalMediumNear"
        Me.TextBoxNormalMediumNear.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalMediumNear.TabIndex = 28
        '
        'TextBoxNormalMediumHeight
        '
        Me.TextBoxNormalMediumHeight.Location = New System.Drawing.Point(72, 23)
        Me.TextBoxNormalMediumHeight.Name = "TextBoxNormalMediumHeight"
        Me.TextBoxNormalMediumHeight.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalMediumHeight.TabIndex = 27
        '
        'TextBoxNormalCloseFar
        '
        Me.TextBoxNormalCloseFar.Location = New System.Drawing.Point(17, 77)
        Me.TextBoxNormalCloseFar.Name = "TextBoxNormalCloseFar"
        Me.TextBoxNormalCloseFar.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalCloseFar.TabIndex = 26
        '
        'TextBoxNormalCloseNear
        '
        Me.TextBoxNormalCloseNear.Location = New System.Drawing.Point(17, 50)
        Me.TextBoxNormalCloseNear.Name = "TextBoxNormalCloseNear"
        Me.TextBoxNormalCloseNear.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalCloseNear.TabIndex = 25
        '
        'TextBoxNormalCloseHeight
        '
        Me.TextBoxNormalCloseHeight.Location = New System.Drawing.Point(17, 23)
        Me.TextBoxNormalCloseHeight.Name = "TextBoxNormalCloseHeight"
        Me.TextBoxNormalCloseHeight.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxNormalCloseHeight.TabIndex = 24
        '
        'LabelCameraHeight
        '
        Me.LabelCameraHeight.AutoSize = True
        Me.LabelCameraHeight.Location = New System.Drawing.Point(24, 53)
        Me.LabelCameraHeight.Name = "LabelCameraHeight"
        Me.LabelCameraHeight.Size = New System.Drawing.Size(42, 13)
        Me.LabelCameraHeight.TabIndex = 30
        Me.LabelCameraHeight.Text = "Height:"
        '
        'ComboBoxTime
        '
        Me.ComboBoxTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime.FormattingEnabled = True
        Me.ComboBoxTime.Items.AddRange(New Object() {"5 Minutes", "10 Minutes", "15 Minutes", "20 Minutes", "25 Minutes", "30 Minutes", "35 Minutes", "40 Minutes", "45 Minutes", "60 Minutes", "75 Minutes", "90 Minutes"})
        Me.ComboBoxTime.Location = New System.Drawing.Point(572, 353)
        Me.ComboBoxTime.Name = "ComboBoxTime"
        Me.ComboBoxTime.Size = New System.Drawing.Size(118, 21)
        Me.ComboBoxTime.TabIndex = 23
        '
        'GroupBoxGame
        '
        Me.GroupBoxGame.Controls.Add(Me.LabelCameraAngel)
        Me.GroupBoxGame.Controls.Add(Me.NumericUpDownCameraAngel)
        Me.GroupBoxGame.Controls.Add(Me.CheckBoxSetAngel)
        Me.GroupBoxGame.Controls.Add(Me.LabelCameraType)
        Me.GroupBoxGame.Controls.Add(Me.LabelCameraFar)
        Me.GroupBoxGame.Controls.Add(Me.LabelCameraNear)
        Me.GroupBoxGame.Controls.Add(Me.NumericUpDownFar)
        Me.GroupBoxGame.Controls.Add(Me.NumericUpDownNear)
        Me.GroupBoxGame.Controls.Add(Me.NumericUpDownHeight)
        Me.GroupBoxGame.Controls.Add(Me.ComboBoxCamera)
        Me.GroupBoxGame.Controls.Add(Me.LabelCameraHeight)
        Me.GroupBoxGame.Location = New System.Drawing.Point(12, 34)
        Me.GroupBoxGame.Name = "GroupBoxGame"
        Me.GroupBoxGame.Size = New System.Drawing.Size(295, 174)
        Me.GroupBoxGame.TabIndex = 34
        Me.GroupBoxGame.TabStop = False
        '
        'CheckBoxPenalty
        '
        Me.CheckBoxPenalty.AutoSize = True
        Me.CheckBoxPenalty.Location = New System.Drawing.Point(556, 94)
        Me.CheckBoxPenalty.Name = "CheckBoxPenalty"
        Me.CheckBoxPenalty.Size = New System.Drawing.Size(58, 17)
        Me.CheckBoxPenalty.TabIndex = 35
        Me.CheckBoxPenalty.Text = "Yes ..."
        Me.CheckBoxPenalty.UseVisualStyleBackColor = True
        '
        'LabelPenalty
        '
        Me.LabelPenalty.AutoSize = True
        Me.LabelPenalty.Location = New System.Drawing.Point(426, 95)
        Me.LabelPenalty.Name = "LabelPenalty"
        Me.LabelPenalty.Size = New System.Drawing.Size(47, 13)
        Me.LabelPenalty.TabIndex = 34
        Me.LabelPenalty.Text = "Penalty:"
        '
        'TextBoxPfad
        '
        Me.TextBoxPfad.Location = New System.Drawing.Point(409, 34)
        Me.TextBoxPfad.Name = "TextBoxPfad"
        Me.TextBoxPfad.Size = New System.Drawing.Size(247, 21)
        Me.TextBoxPfad.TabIndex = 35
        '
        'TextBoxTime2
        '
        Me.TextBoxTime2.Location = New System.Drawing.Point(501, 156)
        Me.TextBoxTime2.Name = "TextBoxTime2"
        Me.TextBoxTime2.Size = New System.Drawing.Size(45, 21)
        Me.TextBoxTime2.TabIndex = 37
        Me.TextBoxTime2.Text = "1"
        '
        'TextBoxTime1
        '
        Me.TextBoxTime1.Location = New System.Drawing.Point(501, 129)
        Me.TextBoxTime1.Name = "TextBoxTime1"
        Me.TextBoxTime1.Size = New System.Drawing.Size(45, 21)
        Me.TextBoxTime1.TabIndex = 36
        '
        'ButtonAccept
        '
        Me.ButtonAccept.Image = CType(resources.GetObject("ButtonAccept.Image"), System.Drawing.Image)
        Me.ButtonAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonAccept.Location = New System.Drawing.Point(199, 212)
        Me.ButtonAccept.Name = "ButtonAccept"
        Me.ButtonAccept.Size = New System.Drawing.Size(108, 25)
        Me.ButtonAccept.TabIndex = 38
        Me.ButtonAccept.Text = "accept ..."
        Me.ButtonAccept.UseVisualStyleBackColor = True
        '
        'lblLoadGame
        '
        Me.lblLoadGame.AutoSize = True
        Me.lblLoadGame.Location = New System.Drawing.Point(10, 216)
        Me.lblLoadGame.Name = "lblLoadGame"
        Me.lblLoadGame.Size = New System.Drawing.Size(19, 13)
        Me.lblLoadGame.TabIndex = 39
        Me.lblLoadGame.Text = "..."
        '
        'lblLoadSettings
        '
        Me.lblLoadSettings.AutoSize = True
        Me.lblLoadSettings.Location = New System.Drawing.Point(821, 241)
        Me.lblLoadSettings.Name = "lblLoadSettings"
        Me.lblLoadSettings.Size = New System.Drawing.Size(19, 13)
        Me.lblLoadSettings.TabIndex = 40
        Me.lblLoadSettings.Text = "..."
        '
        'TextBoxPenalty
        '
        Me.TextBoxPenalty.Location = New System.Drawing.Point(446, 155)
        Me.TextBoxPenalty.Name = "TextBoxPenalty"
        Me.TextBoxPenalty.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxPenalty.TabIndex = 255
        Me.TextBoxPenalty.Text = "0"
        '
        'LabelCameraAngel
        '
        Me.LabelCameraAngel.AutoSize = True
        Me.LabelCameraAngel.Location = New System.Drawing.Point(24, 139)
        Me.LabelCameraAngel.Name = "LabelCameraAngel"
        Me.LabelCameraAngel.Size = New System.Drawing.Size(78, 13)
        Me.LabelCameraAngel.TabIndex = 53
        Me.LabelCameraAngel.Text = "Camera Angle:"
        '
        'NumericUpDownCameraAngel
        '
        Me.NumericUpDownCameraAngel.BackColor = System.Drawing.Color.White
        Me.NumericUpDownCameraAngel.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownCameraAngel.Location = New System.Drawing.Point(117, 135)
        Me.NumericUpDownCameraAngel.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownCameraAngel.Name = "NumericUpDownCameraAngel"
        Me.NumericUpDownCameraAngel.Size = New System.Drawing.Size(61, 21)
        Me.NumericUpDownCameraAngel.TabIndex = 54
        Me.NumericUpDownCameraAngel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxSetAngel
        '
        Me.CheckBoxSetAngel.AutoSize = True
        Me.CheckBoxSetAngel.Location = New System.Drawing.Point(201, 138)
        Me.CheckBoxSetAngel.Name = "CheckBoxSetAngel"
        Me.CheckBoxSetAngel.Size = New System.Drawing.Size(71, 17)
        Me.CheckBoxSetAngel.TabIndex = 55
        Me.CheckBoxSetAngel.Text = "set Angle"
        Me.CheckBoxSetAngel.UseVisualStyleBackColor = True
        '
        'TextBoxAngleLong
        '
        Me.TextBoxAngleLong.Location = New System.Drawing.Point(725, 285)
        Me.TextBoxAngleLong.Name = "TextBoxAngleLong"
        Me.TextBoxAngleLong.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleLong.TabIndex = 258
        '
        'TextBoxAngleMedium
        '
        Me.TextBoxAngleMedium.Location = New System.Drawing.Point(725, 258)
        Me.TextBoxAngleMedium.Name = "TextBoxAngleMedium"
        Me.TextBoxAngleMedium.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleMedium.TabIndex = 257
        '
        'TextBoxAngleClose
        '
        Me.TextBoxAngleClose.Location = New System.Drawing.Point(725, 232)
        Me.TextBoxAngleClose.Name = "TextBoxAngleClose"
        Me.TextBoxAngleClose.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleClose.TabIndex = 256
        '
        'DemoTweak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(316, 265)
        Me.Controls.Add(Me.TextBoxAngleLong)
        Me.Controls.Add(Me.TextBoxAngleMedium)
        Me.Controls.Add(Me.TextBoxAngleClose)
        Me.Controls.Add(Me.CheckBoxPenalty)
        Me.Controls.Add(Me.TextBoxPenalty)
        Me.Controls.Add(Me.LabelPenalty)
        Me.Controls.Add(Me.lblLoadSettings)
        Me.Controls.Add(Me.lblLoadGame)
        Me.Controls.Add(Me.ButtonAccept)
        Me.Controls.Add(Me.TextBoxTime2)
        Me.Controls.Add(Me.LabelMatchTime)
        Me.Controls.Add(Me.TextBoxTime1)
        Me.Controls.Add(Me.TextBoxPfad)
        Me.Controls.Add(Me.ComboBoxTime)
        Me.Controls.Add(Me.GroupBoxGame)
        Me.Controls.Add(Me.GroupBoxCamera)
        Me.Controls.Add(Me.GroupBoxSettings)
        Me.Controls.Add(Me.TextBoxSummeResolution)
        Me.Controls.Add(Me.TextBoxPfadSettings)
        Me.Controls.Add(Me.LabelResolution)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DemoTweak"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PES 2012 - Demo Tweak"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TrackBarResolution, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSettings.ResumeLayout(False)
        Me.GroupBoxSettings.PerformLayout()
        CType(Me.NumericUpDownFar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCamera.ResumeLayout(False)
        Me.GroupBoxCamera.PerformLayout()
        Me.GroupBoxGame.ResumeLayout(False)
        Me.GroupBoxGame.PerformLayout()
        CType(Me.NumericUpDownCameraAngel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenPes2012demoexeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDEMOexeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenSETTINGSexeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSETTINGSexeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReadmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PesonlinedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PescornernetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ModdingwaycomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents TrackBarResolution As System.Windows.Forms.TrackBar
    Friend WithEvents lblResolution As System.Windows.Forms.Label
    Friend WithEvents TextBoxPfadSettings As System.Windows.Forms.TextBox
    Friend WithEvents LabelX As System.Windows.Forms.Label
    Friend WithEvents TextBoxResolution2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxResolution1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelResolution As System.Windows.Forms.Label
    Friend WithEvents LabelResolution1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxResolutionManual As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxSummeResolution As System.Windows.Forms.TextBox
    Friend WithEvents lblResolutionManual As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSettings As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCameraType As System.Windows.Forms.Label
    Friend WithEvents LabelCameraFar As System.Windows.Forms.Label
    Friend WithEvents LabelCameraNear As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownFar As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownNear As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxCamera As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMatchTime As System.Windows.Forms.Label
    Friend WithEvents GroupBoxCamera As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxWideFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWideNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWideHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalLongFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalLongNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalLongHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalMediumFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalMediumNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalMediumHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalCloseFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalCloseNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalCloseHeight As System.Windows.Forms.TextBox
    Friend WithEvents LabelCameraHeight As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTime As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxGame As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxPfad As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTime2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTime1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAccept As System.Windows.Forms.Button
    Friend WithEvents lblLoadGame As System.Windows.Forms.Label
    Friend WithEvents lblLoadSettings As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPenalty As System.Windows.Forms.CheckBox
    Friend WithEvents LabelPenalty As System.Windows.Forms.Label
    Friend WithEvents TextBoxPenalty As System.Windows.Forms.TextBox
    Friend WithEvents LabelCameraAngel As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCameraAngel As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxSetAngel As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxAngleLong As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAngleMedium As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAngleClose As System.Windows.Forms.TextBox

End Class
