Partial Class settingsWindow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settingsWindow))
        Me.tabs = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.BGFXPath = New System.Windows.Forms.TextBox()
        Me.BGFXButton = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.hashPath = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.artworkPath = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.biosPathTxt = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.diffPathTxt = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.snapshotPathTxt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.savestatePathTxt = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nvramPathTxt = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cfgPathTxt = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cheatPathTxt = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.romPathTXT = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mamePathTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.inputPathTxt = New System.Windows.Forms.TextBox()
        Me.inputBtn = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.commentsPathTxt = New System.Windows.Forms.TextBox()
        Me.commentsBtn = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.fontPathTxt = New System.Windows.Forms.TextBox()
        Me.fontBtn = New System.Windows.Forms.Button()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.crosshairPathTxt = New System.Windows.Forms.TextBox()
        Me.crosshairBtn = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.loosePathTxt = New System.Windows.Forms.TextBox()
        Me.looseBtn = New System.Windows.Forms.Button()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ctrlrPathTxt = New System.Windows.Forms.TextBox()
        Me.ctrlrBtn = New System.Windows.Forms.Button()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.samplesPathTxt = New System.Windows.Forms.TextBox()
        Me.samplesBtn = New System.Windows.Forms.Button()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.languagePathTxt = New System.Windows.Forms.TextBox()
        Me.languageBtn = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.pluginsPathTxt = New System.Windows.Forms.TextBox()
        Me.PluginsBtn = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.SystemsGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.refreshSpeedOpt = New System.Windows.Forms.CheckBox()
        Me.lowLatencyOpt = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.numprocVal = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.speedVal = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.throttleOpt = New System.Windows.Forms.CheckBox()
        Me.frameskipVal = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.frameskipSlider = New System.Windows.Forms.TrackBar()
        Me.autoframeskipOpt = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.beamIntWeightVal = New System.Windows.Forms.MaskedTextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.BGFXLUT_Btn = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.BGFXLUT = New System.Windows.Forms.TextBox()
        Me.FlickerValue = New System.Windows.Forms.MaskedTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.beamMaxWidthValue = New System.Windows.Forms.MaskedTextBox()
        Me.beamMinWidthValue = New System.Windows.Forms.MaskedTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.intScaleYValue = New System.Windows.Forms.MaskedTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.intScaleXValue = New System.Windows.Forms.MaskedTextBox()
        Me.centerVertOpt = New System.Windows.Forms.CheckBox()
        Me.centerHorzOpt = New System.Windows.Forms.CheckBox()
        Me.FlipYOpt = New System.Windows.Forms.CheckBox()
        Me.FlipXOpt = New System.Windows.Forms.CheckBox()
        Me.autoRotateLeftOpt = New System.Windows.Forms.CheckBox()
        Me.autoRotateRightOpt = New System.Windows.Forms.CheckBox()
        Me.rotateLeftOpt = New System.Windows.Forms.CheckBox()
        Me.rotateRightOpt = New System.Windows.Forms.CheckBox()
        Me.integerOverscanOpt = New System.Windows.Forms.CheckBox()
        Me.autostretchXYOpt = New System.Windows.Forms.CheckBox()
        Me.unevenStretchYOpt = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.unevenStretchXOpt = New System.Windows.Forms.CheckBox()
        Me.unevenStretchOpt = New System.Windows.Forms.CheckBox()
        Me.BGFXShadowButton = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.BGFXShadow = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.BGFXChainsList = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.BGFXList = New System.Windows.Forms.ComboBox()
        Me.pausebrightnessValue = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PauseBrightnessSlider = New System.Windows.Forms.TrackBar()
        Me.gammaValue = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GammaSlider = New System.Windows.Forms.TrackBar()
        Me.contrastValue = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ContrastSlider = New System.Windows.Forms.TrackBar()
        Me.brightnessValue = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.BrightnessSlider = New System.Windows.Forms.TrackBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.effectList = New System.Windows.Forms.ComboBox()
        Me.trippleBufferOpt = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.priorityVal = New System.Windows.Forms.ComboBox()
        Me.prescaleVal = New System.Windows.Forms.MaskedTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.filterOpt = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.videoType = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numScreensVal = New System.Windows.Forms.ComboBox()
        Me.syncRefreshOpt = New System.Windows.Forms.CheckBox()
        Me.waitSyncOpt = New System.Windows.Forms.CheckBox()
        Me.aspectOpt = New System.Windows.Forms.CheckBox()
        Me.maxWindowOpt = New System.Windows.Forms.CheckBox()
        Me.windowModeOpt = New System.Windows.Forms.CheckBox()
        Me.resSwitchOpt = New System.Windows.Forms.CheckBox()
        Me.rotateOpt = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.volumedBTxt = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.volumedBVAL = New System.Windows.Forms.TrackBar()
        Me.palLabel = New System.Windows.Forms.Label()
        Me.portAudioLatency = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.portAudioDeviceVal = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.portAudioAPIVal = New System.Windows.Forms.TextBox()
        Me.soundOpt = New System.Windows.Forms.CheckBox()
        Me.audiolatencyVal = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.audioLatencySlider = New System.Windows.Forms.TrackBar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.samplerateVal = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.audioOutputVal = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.languageTxt = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.httpRootTxt = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.httpPortTxt = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.remotePortTxt = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.remoteHostTxt = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.localPortTxt = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.localHostTxt = New System.Windows.Forms.TextBox()
        Me.nvramSaveOpt = New System.Windows.Forms.CheckBox()
        Me.skipSystemInfoOpt = New System.Windows.Forms.CheckBox()
        Me.httpserverOpt = New System.Windows.Forms.CheckBox()
        Me.CommFrameSyncOpt = New System.Windows.Forms.CheckBox()
        Me.PluginsOpt = New System.Windows.Forms.CheckBox()
        Me.ArtWorkCropOpt = New System.Windows.Forms.CheckBox()
        Me.mouseCursorOpt = New System.Windows.Forms.CheckBox()
        Me.quitOpt = New System.Windows.Forms.CheckBox()
        Me.cheatOpt = New System.Windows.Forms.CheckBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.glslScreenBtn9 = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.glslScreen9 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn9 = New System.Windows.Forms.Button()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.glslMAME9 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.glslPrescaleVal = New System.Windows.Forms.TextBox()
        Me.GLSLFilterOpt = New System.Windows.Forms.CheckBox()
        Me.GLSLOpt = New System.Windows.Forms.CheckBox()
        Me.pboOpt = New System.Windows.Forms.CheckBox()
        Me.vboOpt = New System.Windows.Forms.CheckBox()
        Me.notextureRectOpt = New System.Windows.Forms.CheckBox()
        Me.forcepowerOpt = New System.Windows.Forms.CheckBox()
        Me.bilinearFliterOpt = New System.Windows.Forms.CheckBox()
        Me.glslScreenBtn8 = New System.Windows.Forms.Button()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.glslScreen8 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn7 = New System.Windows.Forms.Button()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.glslScreen7 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn6 = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.glslScreen6 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn5 = New System.Windows.Forms.Button()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.glslScreen5 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn4 = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.glslScreen4 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn3 = New System.Windows.Forms.Button()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.glslScreen3 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn2 = New System.Windows.Forms.Button()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.glslScreen2 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn1 = New System.Windows.Forms.Button()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.glslScreen1 = New System.Windows.Forms.TextBox()
        Me.glslScreenBtn0 = New System.Windows.Forms.Button()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.glslScreen0 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn8 = New System.Windows.Forms.Button()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.glslMAME8 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn7 = New System.Windows.Forms.Button()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.glslMAME7 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn6 = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.glslMAME6 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn5 = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.glslMAME5 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn4 = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.glslMAME4 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn3 = New System.Windows.Forms.Button()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.glslMAME3 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn2 = New System.Windows.Forms.Button()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.glslMAME2 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn1 = New System.Windows.Forms.Button()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.glslMAME1 = New System.Windows.Forms.TextBox()
        Me.glslMAMEBtn0 = New System.Windows.Forms.Button()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.glslMAME0 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.mousedeviceList = New System.Windows.Forms.ComboBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.positionaldeviceList = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lightgundeviceList = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.trackballdeviceList = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.dialdeviceList = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.pedaldeviceList = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.adstickDeviceList = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.paddleDeviceList = New System.Windows.Forms.ComboBox()
        Me.joystickContOpt = New System.Windows.Forms.CheckBox()
        Me.lightgunOpt = New System.Windows.Forms.CheckBox()
        Me.joysticksaturationValue = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.JoystickSaturationSlider = New System.Windows.Forms.TrackBar()
        Me.JoystickDeadzoneValue = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.JoystickDeadZoneSlider = New System.Windows.Forms.TrackBar()
        Me.multimouseOpt = New System.Windows.Forms.CheckBox()
        Me.multikeyboardOpt = New System.Windows.Forms.CheckBox()
        Me.coinlockoutOpt = New System.Windows.Forms.CheckBox()
        Me.joystickOpt = New System.Windows.Forms.CheckBox()
        Me.mouseInputOpt = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.mameiniTxt = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.close_btn = New System.Windows.Forms.Button()
        Me.save_btn = New System.Windows.Forms.Button()
        Me.tabs.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.SystemsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.frameskipSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PauseBrightnessSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContrastSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrightnessSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.volumedBVAL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audioLatencySlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.JoystickSaturationSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JoystickDeadZoneSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabs
        '
        Me.tabs.AccessibleName = ""
        Me.tabs.Controls.Add(Me.TabPage1)
        Me.tabs.Controls.Add(Me.TabPage9)
        Me.tabs.Controls.Add(Me.TabPage6)
        Me.tabs.Controls.Add(Me.TabPage2)
        Me.tabs.Controls.Add(Me.TabPage3)
        Me.tabs.Controls.Add(Me.TabPage4)
        Me.tabs.Controls.Add(Me.TabPage5)
        Me.tabs.Controls.Add(Me.TabPage10)
        Me.tabs.Controls.Add(Me.TabPage7)
        Me.tabs.Location = New System.Drawing.Point(11, 13)
        Me.tabs.Name = "tabs"
        Me.tabs.SelectedIndex = 0
        Me.tabs.Size = New System.Drawing.Size(870, 577)
        Me.tabs.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.BGFXPath)
        Me.TabPage1.Controls.Add(Me.BGFXButton)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.hashPath)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.artworkPath)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.biosPathTxt)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.diffPathTxt)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.snapshotPathTxt)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.savestatePathTxt)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.nvramPathTxt)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.cfgPathTxt)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.cheatPathTxt)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.romPathTXT)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.mamePathTxt)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(862, 551)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Paths"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label35.Location = New System.Drawing.Point(8, 493)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 13)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Path to BGFX"
        '
        'BGFXPath
        '
        Me.BGFXPath.Enabled = False
        Me.BGFXPath.Location = New System.Drawing.Point(6, 512)
        Me.BGFXPath.Name = "BGFXPath"
        Me.BGFXPath.Size = New System.Drawing.Size(679, 20)
        Me.BGFXPath.TabIndex = 37
        '
        'BGFXButton
        '
        Me.BGFXButton.Enabled = False
        Me.BGFXButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BGFXButton.Location = New System.Drawing.Point(749, 510)
        Me.BGFXButton.Name = "BGFXButton"
        Me.BGFXButton.Size = New System.Drawing.Size(75, 23)
        Me.BGFXButton.TabIndex = 36
        Me.BGFXButton.Text = "Select"
        Me.BGFXButton.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label34.Location = New System.Drawing.Point(8, 448)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(74, 13)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "Path to HASH"
        '
        'hashPath
        '
        Me.hashPath.Enabled = False
        Me.hashPath.Location = New System.Drawing.Point(6, 467)
        Me.hashPath.Name = "hashPath"
        Me.hashPath.Size = New System.Drawing.Size(679, 20)
        Me.hashPath.TabIndex = 34
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button13.Location = New System.Drawing.Point(749, 465)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 33
        Me.Button13.Text = "Select"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label21.Location = New System.Drawing.Point(6, 402)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 13)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Path to Artwork"
        '
        'artworkPath
        '
        Me.artworkPath.Enabled = False
        Me.artworkPath.Location = New System.Drawing.Point(6, 421)
        Me.artworkPath.Name = "artworkPath"
        Me.artworkPath.Size = New System.Drawing.Size(679, 20)
        Me.artworkPath.TabIndex = 31
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button11.Location = New System.Drawing.Point(747, 419)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 30
        Me.Button11.Text = "Select"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(8, 359)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Path to BIOS"
        '
        'biosPathTxt
        '
        Me.biosPathTxt.Enabled = False
        Me.biosPathTxt.Location = New System.Drawing.Point(6, 378)
        Me.biosPathTxt.Name = "biosPathTxt"
        Me.biosPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.biosPathTxt.TabIndex = 28
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button10.Location = New System.Drawing.Point(746, 376)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 27
        Me.Button10.Text = "Select"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(6, 316)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Path to DIFF"
        '
        'diffPathTxt
        '
        Me.diffPathTxt.Enabled = False
        Me.diffPathTxt.Location = New System.Drawing.Point(6, 334)
        Me.diffPathTxt.Name = "diffPathTxt"
        Me.diffPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.diffPathTxt.TabIndex = 25
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button9.Location = New System.Drawing.Point(746, 334)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 24
        Me.Button9.Text = "Select"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(6, 273)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Path to Snapshot"
        '
        'snapshotPathTxt
        '
        Me.snapshotPathTxt.Enabled = False
        Me.snapshotPathTxt.Location = New System.Drawing.Point(6, 291)
        Me.snapshotPathTxt.Name = "snapshotPathTxt"
        Me.snapshotPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.snapshotPathTxt.TabIndex = 22
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button8.Location = New System.Drawing.Point(746, 290)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 21
        Me.Button8.Text = "Select"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Location = New System.Drawing.Point(6, 230)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Path to Save State"
        '
        'savestatePathTxt
        '
        Me.savestatePathTxt.Enabled = False
        Me.savestatePathTxt.Location = New System.Drawing.Point(6, 248)
        Me.savestatePathTxt.Name = "savestatePathTxt"
        Me.savestatePathTxt.Size = New System.Drawing.Size(679, 20)
        Me.savestatePathTxt.TabIndex = 19
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button7.Location = New System.Drawing.Point(746, 249)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "Select"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(6, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Path to NVRAM"
        '
        'nvramPathTxt
        '
        Me.nvramPathTxt.Enabled = False
        Me.nvramPathTxt.Location = New System.Drawing.Point(6, 205)
        Me.nvramPathTxt.Name = "nvramPathTxt"
        Me.nvramPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.nvramPathTxt.TabIndex = 16
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button6.Location = New System.Drawing.Point(746, 205)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Select"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(6, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Path to CFG"
        '
        'cfgPathTxt
        '
        Me.cfgPathTxt.Enabled = False
        Me.cfgPathTxt.Location = New System.Drawing.Point(6, 162)
        Me.cfgPathTxt.Name = "cfgPathTxt"
        Me.cfgPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.cfgPathTxt.TabIndex = 13
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button5.Location = New System.Drawing.Point(746, 161)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "Select"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(6, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Path to Cheat"
        '
        'cheatPathTxt
        '
        Me.cheatPathTxt.Enabled = False
        Me.cheatPathTxt.Location = New System.Drawing.Point(6, 119)
        Me.cheatPathTxt.Name = "cheatPathTxt"
        Me.cheatPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.cheatPathTxt.TabIndex = 10
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button4.Location = New System.Drawing.Point(746, 117)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Select"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(6, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Path to Games"
        '
        'romPathTXT
        '
        Me.romPathTXT.Enabled = False
        Me.romPathTXT.Location = New System.Drawing.Point(6, 78)
        Me.romPathTXT.Name = "romPathTXT"
        Me.romPathTXT.Size = New System.Drawing.Size(679, 20)
        Me.romPathTXT.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button2.Location = New System.Drawing.Point(746, 74)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Select"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Path to MAME"
        '
        'mamePathTxt
        '
        Me.mamePathTxt.Location = New System.Drawing.Point(6, 35)
        Me.mamePathTxt.Name = "mamePathTxt"
        Me.mamePathTxt.Size = New System.Drawing.Size(679, 20)
        Me.mamePathTxt.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(746, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Select"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.Label85)
        Me.TabPage9.Controls.Add(Me.inputPathTxt)
        Me.TabPage9.Controls.Add(Me.inputBtn)
        Me.TabPage9.Controls.Add(Me.Label84)
        Me.TabPage9.Controls.Add(Me.commentsPathTxt)
        Me.TabPage9.Controls.Add(Me.commentsBtn)
        Me.TabPage9.Controls.Add(Me.Label83)
        Me.TabPage9.Controls.Add(Me.fontPathTxt)
        Me.TabPage9.Controls.Add(Me.fontBtn)
        Me.TabPage9.Controls.Add(Me.Label82)
        Me.TabPage9.Controls.Add(Me.crosshairPathTxt)
        Me.TabPage9.Controls.Add(Me.crosshairBtn)
        Me.TabPage9.Controls.Add(Me.Label81)
        Me.TabPage9.Controls.Add(Me.loosePathTxt)
        Me.TabPage9.Controls.Add(Me.looseBtn)
        Me.TabPage9.Controls.Add(Me.Label80)
        Me.TabPage9.Controls.Add(Me.ctrlrPathTxt)
        Me.TabPage9.Controls.Add(Me.ctrlrBtn)
        Me.TabPage9.Controls.Add(Me.Label79)
        Me.TabPage9.Controls.Add(Me.samplesPathTxt)
        Me.TabPage9.Controls.Add(Me.samplesBtn)
        Me.TabPage9.Controls.Add(Me.Label78)
        Me.TabPage9.Controls.Add(Me.languagePathTxt)
        Me.TabPage9.Controls.Add(Me.languageBtn)
        Me.TabPage9.Controls.Add(Me.Label77)
        Me.TabPage9.Controls.Add(Me.pluginsPathTxt)
        Me.TabPage9.Controls.Add(Me.PluginsBtn)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(862, 551)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "More Paths"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label85.Location = New System.Drawing.Point(6, 409)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(68, 13)
        Me.Label85.TabIndex = 65
        Me.Label85.Text = "Path to Input"
        '
        'inputPathTxt
        '
        Me.inputPathTxt.Enabled = False
        Me.inputPathTxt.Location = New System.Drawing.Point(6, 427)
        Me.inputPathTxt.Name = "inputPathTxt"
        Me.inputPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.inputPathTxt.TabIndex = 64
        '
        'inputBtn
        '
        Me.inputBtn.Enabled = False
        Me.inputBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.inputBtn.Location = New System.Drawing.Point(746, 422)
        Me.inputBtn.Name = "inputBtn"
        Me.inputBtn.Size = New System.Drawing.Size(75, 23)
        Me.inputBtn.TabIndex = 63
        Me.inputBtn.Text = "Select"
        Me.inputBtn.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label84.Location = New System.Drawing.Point(6, 360)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(93, 13)
        Me.Label84.TabIndex = 62
        Me.Label84.Text = "Path to Comments"
        '
        'commentsPathTxt
        '
        Me.commentsPathTxt.Enabled = False
        Me.commentsPathTxt.Location = New System.Drawing.Point(6, 378)
        Me.commentsPathTxt.Name = "commentsPathTxt"
        Me.commentsPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.commentsPathTxt.TabIndex = 61
        '
        'commentsBtn
        '
        Me.commentsBtn.Enabled = False
        Me.commentsBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.commentsBtn.Location = New System.Drawing.Point(746, 373)
        Me.commentsBtn.Name = "commentsBtn"
        Me.commentsBtn.Size = New System.Drawing.Size(75, 23)
        Me.commentsBtn.TabIndex = 60
        Me.commentsBtn.Text = "Select"
        Me.commentsBtn.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label83.Location = New System.Drawing.Point(6, 311)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(65, 13)
        Me.Label83.TabIndex = 59
        Me.Label83.Text = "Path to Font"
        '
        'fontPathTxt
        '
        Me.fontPathTxt.Enabled = False
        Me.fontPathTxt.Location = New System.Drawing.Point(6, 329)
        Me.fontPathTxt.Name = "fontPathTxt"
        Me.fontPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.fontPathTxt.TabIndex = 58
        '
        'fontBtn
        '
        Me.fontBtn.Enabled = False
        Me.fontBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.fontBtn.Location = New System.Drawing.Point(746, 324)
        Me.fontBtn.Name = "fontBtn"
        Me.fontBtn.Size = New System.Drawing.Size(75, 23)
        Me.fontBtn.TabIndex = 57
        Me.fontBtn.Text = "Select"
        Me.fontBtn.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label82.Location = New System.Drawing.Point(6, 262)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(87, 13)
        Me.Label82.TabIndex = 56
        Me.Label82.Text = "Path to Crosshair"
        '
        'crosshairPathTxt
        '
        Me.crosshairPathTxt.Enabled = False
        Me.crosshairPathTxt.Location = New System.Drawing.Point(6, 280)
        Me.crosshairPathTxt.Name = "crosshairPathTxt"
        Me.crosshairPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.crosshairPathTxt.TabIndex = 55
        '
        'crosshairBtn
        '
        Me.crosshairBtn.Enabled = False
        Me.crosshairBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.crosshairBtn.Location = New System.Drawing.Point(746, 275)
        Me.crosshairBtn.Name = "crosshairBtn"
        Me.crosshairBtn.Size = New System.Drawing.Size(75, 23)
        Me.crosshairBtn.TabIndex = 54
        Me.crosshairBtn.Text = "Select"
        Me.crosshairBtn.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label81.Location = New System.Drawing.Point(6, 213)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(118, 13)
        Me.Label81.TabIndex = 53
        Me.Label81.Text = "Path to Loose Software"
        '
        'loosePathTxt
        '
        Me.loosePathTxt.Enabled = False
        Me.loosePathTxt.Location = New System.Drawing.Point(6, 231)
        Me.loosePathTxt.Name = "loosePathTxt"
        Me.loosePathTxt.Size = New System.Drawing.Size(679, 20)
        Me.loosePathTxt.TabIndex = 52
        '
        'looseBtn
        '
        Me.looseBtn.Enabled = False
        Me.looseBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.looseBtn.Location = New System.Drawing.Point(746, 226)
        Me.looseBtn.Name = "looseBtn"
        Me.looseBtn.Size = New System.Drawing.Size(75, 23)
        Me.looseBtn.TabIndex = 51
        Me.looseBtn.Text = "Select"
        Me.looseBtn.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label80.Location = New System.Drawing.Point(6, 164)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(80, 13)
        Me.Label80.TabIndex = 50
        Me.Label80.Text = "Path to CTRLR"
        '
        'ctrlrPathTxt
        '
        Me.ctrlrPathTxt.Enabled = False
        Me.ctrlrPathTxt.Location = New System.Drawing.Point(6, 182)
        Me.ctrlrPathTxt.Name = "ctrlrPathTxt"
        Me.ctrlrPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.ctrlrPathTxt.TabIndex = 49
        '
        'ctrlrBtn
        '
        Me.ctrlrBtn.Enabled = False
        Me.ctrlrBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ctrlrBtn.Location = New System.Drawing.Point(746, 177)
        Me.ctrlrBtn.Name = "ctrlrBtn"
        Me.ctrlrBtn.Size = New System.Drawing.Size(75, 23)
        Me.ctrlrBtn.TabIndex = 48
        Me.ctrlrBtn.Text = "Select"
        Me.ctrlrBtn.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label79.Location = New System.Drawing.Point(6, 115)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(84, 13)
        Me.Label79.TabIndex = 47
        Me.Label79.Text = "Path to Samples"
        '
        'samplesPathTxt
        '
        Me.samplesPathTxt.Enabled = False
        Me.samplesPathTxt.Location = New System.Drawing.Point(6, 133)
        Me.samplesPathTxt.Name = "samplesPathTxt"
        Me.samplesPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.samplesPathTxt.TabIndex = 46
        '
        'samplesBtn
        '
        Me.samplesBtn.Enabled = False
        Me.samplesBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.samplesBtn.Location = New System.Drawing.Point(746, 128)
        Me.samplesBtn.Name = "samplesBtn"
        Me.samplesBtn.Size = New System.Drawing.Size(75, 23)
        Me.samplesBtn.TabIndex = 45
        Me.samplesBtn.Text = "Select"
        Me.samplesBtn.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label78.Location = New System.Drawing.Point(6, 66)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(92, 13)
        Me.Label78.TabIndex = 44
        Me.Label78.Text = "Path to Language"
        '
        'languagePathTxt
        '
        Me.languagePathTxt.Enabled = False
        Me.languagePathTxt.Location = New System.Drawing.Point(6, 84)
        Me.languagePathTxt.Name = "languagePathTxt"
        Me.languagePathTxt.Size = New System.Drawing.Size(679, 20)
        Me.languagePathTxt.TabIndex = 43
        '
        'languageBtn
        '
        Me.languageBtn.Enabled = False
        Me.languageBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.languageBtn.Location = New System.Drawing.Point(746, 79)
        Me.languageBtn.Name = "languageBtn"
        Me.languageBtn.Size = New System.Drawing.Size(75, 23)
        Me.languageBtn.TabIndex = 42
        Me.languageBtn.Text = "Select"
        Me.languageBtn.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label77.Location = New System.Drawing.Point(6, 17)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(78, 13)
        Me.Label77.TabIndex = 41
        Me.Label77.Text = "Path to Plugins"
        '
        'pluginsPathTxt
        '
        Me.pluginsPathTxt.Enabled = False
        Me.pluginsPathTxt.Location = New System.Drawing.Point(6, 35)
        Me.pluginsPathTxt.Name = "pluginsPathTxt"
        Me.pluginsPathTxt.Size = New System.Drawing.Size(679, 20)
        Me.pluginsPathTxt.TabIndex = 40
        '
        'PluginsBtn
        '
        Me.PluginsBtn.Enabled = False
        Me.PluginsBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PluginsBtn.Location = New System.Drawing.Point(746, 30)
        Me.PluginsBtn.Name = "PluginsBtn"
        Me.PluginsBtn.Size = New System.Drawing.Size(75, 23)
        Me.PluginsBtn.TabIndex = 39
        Me.PluginsBtn.Text = "Select"
        Me.PluginsBtn.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Label25)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Controls.Add(Me.Label24)
        Me.TabPage6.Controls.Add(Me.Label23)
        Me.TabPage6.Controls.Add(Me.Button12)
        Me.TabPage6.Controls.Add(Me.SystemsGridView)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(862, 551)
        Me.TabPage6.TabIndex = 7
        Me.TabPage6.Text = "Systems"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(22, 502)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(480, 19)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "* Green text Systems may still have issues and may not be fully working."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(22, 484)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(437, 19)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "* Grayed text Systems are not working or not useable at this time."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(22, 452)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(575, 19)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "* Some Systems require a HASH file to run and they should be placed in the hash f" & _
    "older."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(22, 434)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(542, 19)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "* Some Systems require a BIOS to run and they should be placed in the bios folder" & _
    "."
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(755, 429)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 3
        Me.Button12.Text = "Select"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'SystemsGridView
        '
        Me.SystemsGridView.AllowUserToAddRows = False
        Me.SystemsGridView.AllowUserToDeleteRows = False
        Me.SystemsGridView.AllowUserToResizeColumns = False
        Me.SystemsGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SystemsGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.SystemsGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.SystemsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SystemsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column3, Me.Column5})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SystemsGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.SystemsGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.SystemsGridView.GridColor = System.Drawing.Color.Black
        Me.SystemsGridView.Location = New System.Drawing.Point(6, 6)
        Me.SystemsGridView.MultiSelect = False
        Me.SystemsGridView.Name = "SystemsGridView"
        Me.SystemsGridView.RowHeadersVisible = False
        Me.SystemsGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.SystemsGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SystemsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SystemsGridView.ShowCellErrors = False
        Me.SystemsGridView.ShowEditingIcon = False
        Me.SystemsGridView.ShowRowErrors = False
        Me.SystemsGridView.Size = New System.Drawing.Size(850, 417)
        Me.SystemsGridView.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "Systems"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 275
        '
        'Column2
        '
        Me.Column2.HeaderText = "Path To Games"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 550
        '
        'Column4
        '
        Me.Column4.HeaderText = "ID"
        Me.Column4.Name = "Column4"
        Me.Column4.Visible = False
        '
        'Column3
        '
        Me.Column3.HeaderText = "Command"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Visible = False
        '
        'Column5
        '
        Me.Column5.HeaderText = "Enabled"
        Me.Column5.Name = "Column5"
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.refreshSpeedOpt)
        Me.TabPage2.Controls.Add(Me.lowLatencyOpt)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.numprocVal)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.speedVal)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.throttleOpt)
        Me.TabPage2.Controls.Add(Me.frameskipVal)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.frameskipSlider)
        Me.TabPage2.Controls.Add(Me.autoframeskipOpt)
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(862, 551)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Performance"
        '
        'refreshSpeedOpt
        '
        Me.refreshSpeedOpt.AutoSize = True
        Me.refreshSpeedOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.refreshSpeedOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.refreshSpeedOpt.Location = New System.Drawing.Point(14, 161)
        Me.refreshSpeedOpt.Name = "refreshSpeedOpt"
        Me.refreshSpeedOpt.Size = New System.Drawing.Size(97, 17)
        Me.refreshSpeedOpt.TabIndex = 14
        Me.refreshSpeedOpt.Text = "Refresh Speed"
        Me.refreshSpeedOpt.UseVisualStyleBackColor = True
        '
        'lowLatencyOpt
        '
        Me.lowLatencyOpt.AutoSize = True
        Me.lowLatencyOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lowLatencyOpt.Checked = True
        Me.lowLatencyOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.lowLatencyOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lowLatencyOpt.Location = New System.Drawing.Point(14, 231)
        Me.lowLatencyOpt.Name = "lowLatencyOpt"
        Me.lowLatencyOpt.Size = New System.Drawing.Size(87, 17)
        Me.lowLatencyOpt.TabIndex = 13
        Me.lowLatencyOpt.Text = "Low Latency"
        Me.lowLatencyOpt.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(211, 59)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(279, 19)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Auto Frameskip must be off to take effect."
        '
        'numprocVal
        '
        Me.numprocVal.Location = New System.Drawing.Point(133, 195)
        Me.numprocVal.Name = "numprocVal"
        Me.numprocVal.Size = New System.Drawing.Size(42, 20)
        Me.numprocVal.TabIndex = 11
        Me.numprocVal.Text = "auto"
        Me.numprocVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label13.Location = New System.Drawing.Point(14, 198)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Number Of Processors"
        '
        'speedVal
        '
        Me.speedVal.Location = New System.Drawing.Point(59, 125)
        Me.speedVal.Mask = "999.99"
        Me.speedVal.Name = "speedVal"
        Me.speedVal.Size = New System.Drawing.Size(42, 20)
        Me.speedVal.TabIndex = 8
        Me.speedVal.Text = "  10"
        Me.speedVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Location = New System.Drawing.Point(14, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Speed"
        '
        'throttleOpt
        '
        Me.throttleOpt.AutoSize = True
        Me.throttleOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.throttleOpt.Checked = True
        Me.throttleOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.throttleOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.throttleOpt.Location = New System.Drawing.Point(14, 91)
        Me.throttleOpt.Name = "throttleOpt"
        Me.throttleOpt.Size = New System.Drawing.Size(62, 17)
        Me.throttleOpt.TabIndex = 5
        Me.throttleOpt.Text = "Throttle"
        Me.throttleOpt.UseVisualStyleBackColor = True
        '
        'frameskipVal
        '
        Me.frameskipVal.AutoSize = True
        Me.frameskipVal.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.frameskipVal.Location = New System.Drawing.Point(192, 63)
        Me.frameskipVal.Name = "frameskipVal"
        Me.frameskipVal.Size = New System.Drawing.Size(13, 13)
        Me.frameskipVal.TabIndex = 4
        Me.frameskipVal.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(14, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Frameskip"
        '
        'frameskipSlider
        '
        Me.frameskipSlider.Location = New System.Drawing.Point(82, 58)
        Me.frameskipSlider.Maximum = 12
        Me.frameskipSlider.Name = "frameskipSlider"
        Me.frameskipSlider.Size = New System.Drawing.Size(104, 45)
        Me.frameskipSlider.TabIndex = 1
        '
        'autoframeskipOpt
        '
        Me.autoframeskipOpt.AutoSize = True
        Me.autoframeskipOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.autoframeskipOpt.Checked = True
        Me.autoframeskipOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.autoframeskipOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.autoframeskipOpt.Location = New System.Drawing.Point(14, 21)
        Me.autoframeskipOpt.Name = "autoframeskipOpt"
        Me.autoframeskipOpt.Size = New System.Drawing.Size(99, 17)
        Me.autoframeskipOpt.TabIndex = 0
        Me.autoframeskipOpt.Text = "Auto Frameskip"
        Me.autoframeskipOpt.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.beamIntWeightVal)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.BGFXLUT_Btn)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.BGFXLUT)
        Me.TabPage3.Controls.Add(Me.FlickerValue)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.beamMaxWidthValue)
        Me.TabPage3.Controls.Add(Me.beamMinWidthValue)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.intScaleYValue)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.intScaleXValue)
        Me.TabPage3.Controls.Add(Me.centerVertOpt)
        Me.TabPage3.Controls.Add(Me.centerHorzOpt)
        Me.TabPage3.Controls.Add(Me.FlipYOpt)
        Me.TabPage3.Controls.Add(Me.FlipXOpt)
        Me.TabPage3.Controls.Add(Me.autoRotateLeftOpt)
        Me.TabPage3.Controls.Add(Me.autoRotateRightOpt)
        Me.TabPage3.Controls.Add(Me.rotateLeftOpt)
        Me.TabPage3.Controls.Add(Me.rotateRightOpt)
        Me.TabPage3.Controls.Add(Me.integerOverscanOpt)
        Me.TabPage3.Controls.Add(Me.autostretchXYOpt)
        Me.TabPage3.Controls.Add(Me.unevenStretchYOpt)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.unevenStretchXOpt)
        Me.TabPage3.Controls.Add(Me.unevenStretchOpt)
        Me.TabPage3.Controls.Add(Me.BGFXShadowButton)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.BGFXShadow)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.BGFXChainsList)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.BGFXList)
        Me.TabPage3.Controls.Add(Me.pausebrightnessValue)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.PauseBrightnessSlider)
        Me.TabPage3.Controls.Add(Me.gammaValue)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.GammaSlider)
        Me.TabPage3.Controls.Add(Me.contrastValue)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.ContrastSlider)
        Me.TabPage3.Controls.Add(Me.brightnessValue)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.BrightnessSlider)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.effectList)
        Me.TabPage3.Controls.Add(Me.trippleBufferOpt)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.priorityVal)
        Me.TabPage3.Controls.Add(Me.prescaleVal)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.filterOpt)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.videoType)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.numScreensVal)
        Me.TabPage3.Controls.Add(Me.syncRefreshOpt)
        Me.TabPage3.Controls.Add(Me.waitSyncOpt)
        Me.TabPage3.Controls.Add(Me.aspectOpt)
        Me.TabPage3.Controls.Add(Me.maxWindowOpt)
        Me.TabPage3.Controls.Add(Me.windowModeOpt)
        Me.TabPage3.Controls.Add(Me.resSwitchOpt)
        Me.TabPage3.Controls.Add(Me.rotateOpt)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(862, 551)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Video"
        '
        'beamIntWeightVal
        '
        Me.beamIntWeightVal.Location = New System.Drawing.Point(780, 123)
        Me.beamIntWeightVal.Mask = "999.99"
        Me.beamIntWeightVal.Name = "beamIntWeightVal"
        Me.beamIntWeightVal.Size = New System.Drawing.Size(42, 20)
        Me.beamIntWeightVal.TabIndex = 68
        Me.beamIntWeightVal.Text = "  10"
        Me.beamIntWeightVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label76.Location = New System.Drawing.Point(651, 130)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(113, 13)
        Me.Label76.TabIndex = 67
        Me.Label76.Text = "Beam Intensity Weight"
        '
        'BGFXLUT_Btn
        '
        Me.BGFXLUT_Btn.Location = New System.Drawing.Point(780, 522)
        Me.BGFXLUT_Btn.Name = "BGFXLUT_Btn"
        Me.BGFXLUT_Btn.Size = New System.Drawing.Size(75, 23)
        Me.BGFXLUT_Btn.TabIndex = 66
        Me.BGFXLUT_Btn.Text = "Select"
        Me.BGFXLUT_Btn.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label45.Location = New System.Drawing.Point(487, 508)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(98, 13)
        Me.Label45.TabIndex = 65
        Me.Label45.Text = "BGFX LUT Texture"
        '
        'BGFXLUT
        '
        Me.BGFXLUT.Location = New System.Drawing.Point(488, 525)
        Me.BGFXLUT.Name = "BGFXLUT"
        Me.BGFXLUT.Size = New System.Drawing.Size(278, 20)
        Me.BGFXLUT.TabIndex = 64
        '
        'FlickerValue
        '
        Me.FlickerValue.Location = New System.Drawing.Point(780, 149)
        Me.FlickerValue.Mask = "999.99"
        Me.FlickerValue.Name = "FlickerValue"
        Me.FlickerValue.Size = New System.Drawing.Size(42, 20)
        Me.FlickerValue.TabIndex = 63
        Me.FlickerValue.Text = "  000"
        Me.FlickerValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label44.Location = New System.Drawing.Point(651, 156)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 13)
        Me.Label44.TabIndex = 62
        Me.Label44.Text = "Flicker"
        '
        'beamMaxWidthValue
        '
        Me.beamMaxWidthValue.Location = New System.Drawing.Point(780, 97)
        Me.beamMaxWidthValue.Mask = "999.99"
        Me.beamMaxWidthValue.Name = "beamMaxWidthValue"
        Me.beamMaxWidthValue.Size = New System.Drawing.Size(42, 20)
        Me.beamMaxWidthValue.TabIndex = 61
        Me.beamMaxWidthValue.Text = "  10"
        Me.beamMaxWidthValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'beamMinWidthValue
        '
        Me.beamMinWidthValue.Location = New System.Drawing.Point(780, 71)
        Me.beamMinWidthValue.Mask = "999.99"
        Me.beamMinWidthValue.Name = "beamMinWidthValue"
        Me.beamMinWidthValue.Size = New System.Drawing.Size(42, 20)
        Me.beamMinWidthValue.TabIndex = 60
        Me.beamMinWidthValue.Text = "  10"
        Me.beamMinWidthValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label43.Location = New System.Drawing.Point(651, 104)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(112, 13)
        Me.Label43.TabIndex = 59
        Me.Label43.Text = "Beam Maximum Width"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label42.Location = New System.Drawing.Point(651, 78)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(109, 13)
        Me.Label42.TabIndex = 57
        Me.Label42.Text = "Beam Minimum Width"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label41.Location = New System.Drawing.Point(651, 45)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 13)
        Me.Label41.TabIndex = 55
        Me.Label41.Text = "Integer Scale Y"
        '
        'intScaleYValue
        '
        Me.intScaleYValue.Location = New System.Drawing.Point(780, 42)
        Me.intScaleYValue.Mask = "999"
        Me.intScaleYValue.Name = "intScaleYValue"
        Me.intScaleYValue.Size = New System.Drawing.Size(31, 20)
        Me.intScaleYValue.TabIndex = 54
        Me.intScaleYValue.Text = "0"
        Me.intScaleYValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label40.Location = New System.Drawing.Point(651, 19)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 13)
        Me.Label40.TabIndex = 53
        Me.Label40.Text = "Integer Scale X"
        '
        'intScaleXValue
        '
        Me.intScaleXValue.Location = New System.Drawing.Point(780, 16)
        Me.intScaleXValue.Mask = "999"
        Me.intScaleXValue.Name = "intScaleXValue"
        Me.intScaleXValue.Size = New System.Drawing.Size(31, 20)
        Me.intScaleXValue.TabIndex = 52
        Me.intScaleXValue.Text = "0"
        Me.intScaleXValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'centerVertOpt
        '
        Me.centerVertOpt.AutoSize = True
        Me.centerVertOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.centerVertOpt.Checked = True
        Me.centerVertOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.centerVertOpt.Enabled = False
        Me.centerVertOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.centerVertOpt.Location = New System.Drawing.Point(300, 175)
        Me.centerVertOpt.Name = "centerVertOpt"
        Me.centerVertOpt.Size = New System.Drawing.Size(102, 17)
        Me.centerVertOpt.TabIndex = 51
        Me.centerVertOpt.Text = "Center Vertically"
        Me.centerVertOpt.UseVisualStyleBackColor = True
        Me.centerVertOpt.Visible = False
        '
        'centerHorzOpt
        '
        Me.centerHorzOpt.AutoSize = True
        Me.centerHorzOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.centerHorzOpt.Checked = True
        Me.centerHorzOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.centerHorzOpt.Enabled = False
        Me.centerHorzOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.centerHorzOpt.Location = New System.Drawing.Point(300, 152)
        Me.centerHorzOpt.Name = "centerHorzOpt"
        Me.centerHorzOpt.Size = New System.Drawing.Size(114, 17)
        Me.centerHorzOpt.TabIndex = 50
        Me.centerHorzOpt.Text = "Center Horizontally"
        Me.centerHorzOpt.UseVisualStyleBackColor = True
        Me.centerHorzOpt.Visible = False
        '
        'FlipYOpt
        '
        Me.FlipYOpt.AutoSize = True
        Me.FlipYOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlipYOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FlipYOpt.Location = New System.Drawing.Point(300, 132)
        Me.FlipYOpt.Name = "FlipYOpt"
        Me.FlipYOpt.Size = New System.Drawing.Size(52, 17)
        Me.FlipYOpt.TabIndex = 49
        Me.FlipYOpt.Text = "Flip Y"
        Me.FlipYOpt.UseVisualStyleBackColor = True
        '
        'FlipXOpt
        '
        Me.FlipXOpt.AutoSize = True
        Me.FlipXOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlipXOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FlipXOpt.Location = New System.Drawing.Point(300, 109)
        Me.FlipXOpt.Name = "FlipXOpt"
        Me.FlipXOpt.Size = New System.Drawing.Size(52, 17)
        Me.FlipXOpt.TabIndex = 48
        Me.FlipXOpt.Text = "Flip X"
        Me.FlipXOpt.UseVisualStyleBackColor = True
        '
        'autoRotateLeftOpt
        '
        Me.autoRotateLeftOpt.AutoSize = True
        Me.autoRotateLeftOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.autoRotateLeftOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.autoRotateLeftOpt.Location = New System.Drawing.Point(300, 88)
        Me.autoRotateLeftOpt.Name = "autoRotateLeftOpt"
        Me.autoRotateLeftOpt.Size = New System.Drawing.Size(104, 17)
        Me.autoRotateLeftOpt.TabIndex = 47
        Me.autoRotateLeftOpt.Text = "Auto Rotate Left"
        Me.autoRotateLeftOpt.UseVisualStyleBackColor = True
        '
        'autoRotateRightOpt
        '
        Me.autoRotateRightOpt.AutoSize = True
        Me.autoRotateRightOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.autoRotateRightOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.autoRotateRightOpt.Location = New System.Drawing.Point(300, 65)
        Me.autoRotateRightOpt.Name = "autoRotateRightOpt"
        Me.autoRotateRightOpt.Size = New System.Drawing.Size(111, 17)
        Me.autoRotateRightOpt.TabIndex = 46
        Me.autoRotateRightOpt.Text = "Auto Rotate Right"
        Me.autoRotateRightOpt.UseVisualStyleBackColor = True
        '
        'rotateLeftOpt
        '
        Me.rotateLeftOpt.AutoSize = True
        Me.rotateLeftOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rotateLeftOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rotateLeftOpt.Location = New System.Drawing.Point(300, 42)
        Me.rotateLeftOpt.Name = "rotateLeftOpt"
        Me.rotateLeftOpt.Size = New System.Drawing.Size(79, 17)
        Me.rotateLeftOpt.TabIndex = 45
        Me.rotateLeftOpt.Text = "Rotate Left"
        Me.rotateLeftOpt.UseVisualStyleBackColor = True
        '
        'rotateRightOpt
        '
        Me.rotateRightOpt.AutoSize = True
        Me.rotateRightOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rotateRightOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rotateRightOpt.Location = New System.Drawing.Point(300, 19)
        Me.rotateRightOpt.Name = "rotateRightOpt"
        Me.rotateRightOpt.Size = New System.Drawing.Size(86, 17)
        Me.rotateRightOpt.TabIndex = 44
        Me.rotateRightOpt.Text = "Rotate Right"
        Me.rotateRightOpt.UseVisualStyleBackColor = True
        '
        'integerOverscanOpt
        '
        Me.integerOverscanOpt.AutoSize = True
        Me.integerOverscanOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.integerOverscanOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.integerOverscanOpt.Location = New System.Drawing.Point(22, 330)
        Me.integerOverscanOpt.Name = "integerOverscanOpt"
        Me.integerOverscanOpt.Size = New System.Drawing.Size(108, 17)
        Me.integerOverscanOpt.TabIndex = 43
        Me.integerOverscanOpt.Text = "Integer Overscan"
        Me.integerOverscanOpt.UseVisualStyleBackColor = True
        '
        'autostretchXYOpt
        '
        Me.autostretchXYOpt.AutoSize = True
        Me.autostretchXYOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.autostretchXYOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.autostretchXYOpt.Location = New System.Drawing.Point(22, 307)
        Me.autostretchXYOpt.Name = "autostretchXYOpt"
        Me.autostretchXYOpt.Size = New System.Drawing.Size(102, 17)
        Me.autostretchXYOpt.TabIndex = 42
        Me.autostretchXYOpt.Text = "Auto Stretch XY"
        Me.autostretchXYOpt.UseVisualStyleBackColor = True
        '
        'unevenStretchYOpt
        '
        Me.unevenStretchYOpt.AutoSize = True
        Me.unevenStretchYOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unevenStretchYOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.unevenStretchYOpt.Location = New System.Drawing.Point(22, 283)
        Me.unevenStretchYOpt.Name = "unevenStretchYOpt"
        Me.unevenStretchYOpt.Size = New System.Drawing.Size(109, 17)
        Me.unevenStretchYOpt.TabIndex = 41
        Me.unevenStretchYOpt.Text = "Unevenstretch  Y"
        Me.unevenStretchYOpt.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(484, 361)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(297, 19)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "Set Video Type to BGFX to use BGFX options."
        '
        'unevenStretchXOpt
        '
        Me.unevenStretchXOpt.AutoSize = True
        Me.unevenStretchXOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unevenStretchXOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.unevenStretchXOpt.Location = New System.Drawing.Point(22, 259)
        Me.unevenStretchXOpt.Name = "unevenStretchXOpt"
        Me.unevenStretchXOpt.Size = New System.Drawing.Size(109, 17)
        Me.unevenStretchXOpt.TabIndex = 39
        Me.unevenStretchXOpt.Text = "Unevenstretch  X"
        Me.unevenStretchXOpt.UseVisualStyleBackColor = True
        '
        'unevenStretchOpt
        '
        Me.unevenStretchOpt.AutoSize = True
        Me.unevenStretchOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unevenStretchOpt.Checked = True
        Me.unevenStretchOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.unevenStretchOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.unevenStretchOpt.Location = New System.Drawing.Point(22, 235)
        Me.unevenStretchOpt.Name = "unevenStretchOpt"
        Me.unevenStretchOpt.Size = New System.Drawing.Size(102, 17)
        Me.unevenStretchOpt.TabIndex = 38
        Me.unevenStretchOpt.Text = "Unevenstretch  "
        Me.unevenStretchOpt.UseVisualStyleBackColor = True
        '
        'BGFXShadowButton
        '
        Me.BGFXShadowButton.Location = New System.Drawing.Point(780, 475)
        Me.BGFXShadowButton.Name = "BGFXShadowButton"
        Me.BGFXShadowButton.Size = New System.Drawing.Size(75, 23)
        Me.BGFXShadowButton.TabIndex = 37
        Me.BGFXShadowButton.Text = "Select"
        Me.BGFXShadowButton.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label38.Location = New System.Drawing.Point(487, 461)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(106, 13)
        Me.Label38.TabIndex = 36
        Me.Label38.Text = "BGFX Shadow Mask"
        '
        'BGFXShadow
        '
        Me.BGFXShadow.Location = New System.Drawing.Point(488, 477)
        Me.BGFXShadow.Name = "BGFXShadow"
        Me.BGFXShadow.Size = New System.Drawing.Size(278, 20)
        Me.BGFXShadow.TabIndex = 35
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label37.Location = New System.Drawing.Point(485, 420)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(107, 13)
        Me.Label37.TabIndex = 34
        Me.Label37.Text = "BGFX Screen Chains"
        '
        'BGFXChainsList
        '
        Me.BGFXChainsList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BGFXChainsList.FormattingEnabled = True
        Me.BGFXChainsList.Location = New System.Drawing.Point(626, 417)
        Me.BGFXChainsList.Name = "BGFXChainsList"
        Me.BGFXChainsList.Size = New System.Drawing.Size(137, 21)
        Me.BGFXChainsList.TabIndex = 33
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label36.Location = New System.Drawing.Point(485, 387)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(81, 13)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "BGFX Backend"
        '
        'BGFXList
        '
        Me.BGFXList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BGFXList.FormattingEnabled = True
        Me.BGFXList.Location = New System.Drawing.Point(626, 387)
        Me.BGFXList.Name = "BGFXList"
        Me.BGFXList.Size = New System.Drawing.Size(137, 21)
        Me.BGFXList.TabIndex = 31
        '
        'pausebrightnessValue
        '
        Me.pausebrightnessValue.AutoSize = True
        Me.pausebrightnessValue.ForeColor = System.Drawing.Color.White
        Me.pausebrightnessValue.Location = New System.Drawing.Point(503, 336)
        Me.pausebrightnessValue.Name = "pausebrightnessValue"
        Me.pausebrightnessValue.Size = New System.Drawing.Size(28, 13)
        Me.pausebrightnessValue.TabIndex = 30
        Me.pausebrightnessValue.Text = "0.65"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(300, 336)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 13)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Pause Brightness"
        '
        'PauseBrightnessSlider
        '
        Me.PauseBrightnessSlider.Location = New System.Drawing.Point(387, 333)
        Me.PauseBrightnessSlider.Maximum = 100
        Me.PauseBrightnessSlider.Minimum = 10
        Me.PauseBrightnessSlider.Name = "PauseBrightnessSlider"
        Me.PauseBrightnessSlider.Size = New System.Drawing.Size(104, 45)
        Me.PauseBrightnessSlider.TabIndex = 28
        Me.PauseBrightnessSlider.Value = 65
        '
        'gammaValue
        '
        Me.gammaValue.AutoSize = True
        Me.gammaValue.ForeColor = System.Drawing.Color.White
        Me.gammaValue.Location = New System.Drawing.Point(503, 288)
        Me.gammaValue.Name = "gammaValue"
        Me.gammaValue.Size = New System.Drawing.Size(22, 13)
        Me.gammaValue.TabIndex = 27
        Me.gammaValue.Text = "1.0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(303, 288)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(43, 13)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "Gamma"
        '
        'GammaSlider
        '
        Me.GammaSlider.Location = New System.Drawing.Point(387, 288)
        Me.GammaSlider.Maximum = 30
        Me.GammaSlider.Minimum = 1
        Me.GammaSlider.Name = "GammaSlider"
        Me.GammaSlider.Size = New System.Drawing.Size(104, 45)
        Me.GammaSlider.TabIndex = 25
        Me.GammaSlider.Value = 10
        '
        'contrastValue
        '
        Me.contrastValue.AutoSize = True
        Me.contrastValue.ForeColor = System.Drawing.Color.White
        Me.contrastValue.Location = New System.Drawing.Point(503, 236)
        Me.contrastValue.Name = "contrastValue"
        Me.contrastValue.Size = New System.Drawing.Size(22, 13)
        Me.contrastValue.TabIndex = 24
        Me.contrastValue.Text = "1.0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(300, 243)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 23
        Me.Label29.Text = "Contrast"
        '
        'ContrastSlider
        '
        Me.ContrastSlider.Location = New System.Drawing.Point(387, 243)
        Me.ContrastSlider.Maximum = 20
        Me.ContrastSlider.Minimum = 1
        Me.ContrastSlider.Name = "ContrastSlider"
        Me.ContrastSlider.Size = New System.Drawing.Size(104, 45)
        Me.ContrastSlider.TabIndex = 22
        Me.ContrastSlider.Value = 10
        '
        'brightnessValue
        '
        Me.brightnessValue.AutoSize = True
        Me.brightnessValue.ForeColor = System.Drawing.Color.White
        Me.brightnessValue.Location = New System.Drawing.Point(503, 198)
        Me.brightnessValue.Name = "brightnessValue"
        Me.brightnessValue.Size = New System.Drawing.Size(22, 13)
        Me.brightnessValue.TabIndex = 21
        Me.brightnessValue.Text = "1.0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(300, 198)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Brightness"
        '
        'BrightnessSlider
        '
        Me.BrightnessSlider.Location = New System.Drawing.Point(387, 198)
        Me.BrightnessSlider.Maximum = 20
        Me.BrightnessSlider.Minimum = 1
        Me.BrightnessSlider.Name = "BrightnessSlider"
        Me.BrightnessSlider.Size = New System.Drawing.Size(104, 45)
        Me.BrightnessSlider.TabIndex = 19
        Me.BrightnessSlider.Value = 10
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label22.Location = New System.Drawing.Point(22, 507)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Effect"
        '
        'effectList
        '
        Me.effectList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.effectList.FormattingEnabled = True
        Me.effectList.Location = New System.Drawing.Point(132, 507)
        Me.effectList.Name = "effectList"
        Me.effectList.Size = New System.Drawing.Size(137, 21)
        Me.effectList.TabIndex = 17
        '
        'trippleBufferOpt
        '
        Me.trippleBufferOpt.AutoSize = True
        Me.trippleBufferOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.trippleBufferOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.trippleBufferOpt.Location = New System.Drawing.Point(22, 211)
        Me.trippleBufferOpt.Name = "trippleBufferOpt"
        Me.trippleBufferOpt.Size = New System.Drawing.Size(83, 17)
        Me.trippleBufferOpt.TabIndex = 16
        Me.trippleBufferOpt.Text = "Triple Buffer"
        Me.trippleBufferOpt.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label20.Location = New System.Drawing.Point(22, 477)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Priority     "
        '
        'priorityVal
        '
        Me.priorityVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.priorityVal.FormattingEnabled = True
        Me.priorityVal.Location = New System.Drawing.Point(132, 475)
        Me.priorityVal.Name = "priorityVal"
        Me.priorityVal.Size = New System.Drawing.Size(78, 21)
        Me.priorityVal.TabIndex = 14
        '
        'prescaleVal
        '
        Me.prescaleVal.Location = New System.Drawing.Point(132, 378)
        Me.prescaleVal.Name = "prescaleVal"
        Me.prescaleVal.Size = New System.Drawing.Size(42, 20)
        Me.prescaleVal.TabIndex = 13
        Me.prescaleVal.Text = "1"
        Me.prescaleVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label18.Location = New System.Drawing.Point(22, 387)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Prescale"
        '
        'filterOpt
        '
        Me.filterOpt.AutoSize = True
        Me.filterOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.filterOpt.Checked = True
        Me.filterOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.filterOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.filterOpt.Location = New System.Drawing.Point(22, 187)
        Me.filterOpt.Name = "filterOpt"
        Me.filterOpt.Size = New System.Drawing.Size(48, 17)
        Me.filterOpt.TabIndex = 11
        Me.filterOpt.Text = "Filter"
        Me.filterOpt.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label15.Location = New System.Drawing.Point(22, 447)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Video Type"
        '
        'videoType
        '
        Me.videoType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.videoType.FormattingEnabled = True
        Me.videoType.Location = New System.Drawing.Point(132, 443)
        Me.videoType.Name = "videoType"
        Me.videoType.Size = New System.Drawing.Size(121, 21)
        Me.videoType.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label14.Location = New System.Drawing.Point(22, 417)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Number Of Screens"
        '
        'numScreensVal
        '
        Me.numScreensVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.numScreensVal.FormattingEnabled = True
        Me.numScreensVal.Location = New System.Drawing.Point(132, 409)
        Me.numScreensVal.Name = "numScreensVal"
        Me.numScreensVal.Size = New System.Drawing.Size(78, 21)
        Me.numScreensVal.TabIndex = 7
        '
        'syncRefreshOpt
        '
        Me.syncRefreshOpt.AutoSize = True
        Me.syncRefreshOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.syncRefreshOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.syncRefreshOpt.Location = New System.Drawing.Point(22, 163)
        Me.syncRefreshOpt.Name = "syncRefreshOpt"
        Me.syncRefreshOpt.Size = New System.Drawing.Size(90, 17)
        Me.syncRefreshOpt.TabIndex = 6
        Me.syncRefreshOpt.Text = "Sync Refresh"
        Me.syncRefreshOpt.UseVisualStyleBackColor = True
        '
        'waitSyncOpt
        '
        Me.waitSyncOpt.AutoSize = True
        Me.waitSyncOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.waitSyncOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.waitSyncOpt.Location = New System.Drawing.Point(22, 139)
        Me.waitSyncOpt.Name = "waitSyncOpt"
        Me.waitSyncOpt.Size = New System.Drawing.Size(75, 17)
        Me.waitSyncOpt.TabIndex = 5
        Me.waitSyncOpt.Text = "Wait Sync"
        Me.waitSyncOpt.UseVisualStyleBackColor = True
        '
        'aspectOpt
        '
        Me.aspectOpt.AutoSize = True
        Me.aspectOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.aspectOpt.Checked = True
        Me.aspectOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.aspectOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.aspectOpt.Location = New System.Drawing.Point(22, 115)
        Me.aspectOpt.Name = "aspectOpt"
        Me.aspectOpt.Size = New System.Drawing.Size(87, 17)
        Me.aspectOpt.TabIndex = 4
        Me.aspectOpt.Text = "Keep Aspect"
        Me.aspectOpt.UseVisualStyleBackColor = True
        '
        'maxWindowOpt
        '
        Me.maxWindowOpt.AutoSize = True
        Me.maxWindowOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.maxWindowOpt.Checked = True
        Me.maxWindowOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.maxWindowOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.maxWindowOpt.Location = New System.Drawing.Point(22, 91)
        Me.maxWindowOpt.Name = "maxWindowOpt"
        Me.maxWindowOpt.Size = New System.Drawing.Size(111, 17)
        Me.maxWindowOpt.TabIndex = 3
        Me.maxWindowOpt.Text = "Maximize Window"
        Me.maxWindowOpt.UseVisualStyleBackColor = True
        '
        'windowModeOpt
        '
        Me.windowModeOpt.AutoSize = True
        Me.windowModeOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.windowModeOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.windowModeOpt.Location = New System.Drawing.Point(22, 67)
        Me.windowModeOpt.Name = "windowModeOpt"
        Me.windowModeOpt.Size = New System.Drawing.Size(95, 17)
        Me.windowModeOpt.TabIndex = 2
        Me.windowModeOpt.Text = "Window Mode"
        Me.windowModeOpt.UseVisualStyleBackColor = True
        '
        'resSwitchOpt
        '
        Me.resSwitchOpt.AutoSize = True
        Me.resSwitchOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.resSwitchOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.resSwitchOpt.Location = New System.Drawing.Point(22, 43)
        Me.resSwitchOpt.Name = "resSwitchOpt"
        Me.resSwitchOpt.Size = New System.Drawing.Size(125, 17)
        Me.resSwitchOpt.TabIndex = 1
        Me.resSwitchOpt.Text = "Resolution Switching"
        Me.resSwitchOpt.UseVisualStyleBackColor = True
        '
        'rotateOpt
        '
        Me.rotateOpt.AutoSize = True
        Me.rotateOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rotateOpt.Checked = True
        Me.rotateOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.rotateOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rotateOpt.Location = New System.Drawing.Point(22, 19)
        Me.rotateOpt.Name = "rotateOpt"
        Me.rotateOpt.Size = New System.Drawing.Size(58, 17)
        Me.rotateOpt.TabIndex = 0
        Me.rotateOpt.Text = "Rotate"
        Me.rotateOpt.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.volumedBTxt)
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.Controls.Add(Me.volumedBVAL)
        Me.TabPage4.Controls.Add(Me.palLabel)
        Me.TabPage4.Controls.Add(Me.portAudioLatency)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.portAudioDeviceVal)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.portAudioAPIVal)
        Me.TabPage4.Controls.Add(Me.soundOpt)
        Me.TabPage4.Controls.Add(Me.audiolatencyVal)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.audioLatencySlider)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.samplerateVal)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.audioOutputVal)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(862, 551)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Sound"
        '
        'volumedBTxt
        '
        Me.volumedBTxt.AutoSize = True
        Me.volumedBTxt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.volumedBTxt.Location = New System.Drawing.Point(735, 82)
        Me.volumedBTxt.Name = "volumedBTxt"
        Me.volumedBTxt.Size = New System.Drawing.Size(13, 13)
        Me.volumedBTxt.TabIndex = 45
        Me.volumedBTxt.Text = "0"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label49.Location = New System.Drawing.Point(545, 82)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 13)
        Me.Label49.TabIndex = 44
        Me.Label49.Text = "Voulume dB"
        '
        'volumedBVAL
        '
        Me.volumedBVAL.LargeChange = 20
        Me.volumedBVAL.Location = New System.Drawing.Point(625, 77)
        Me.volumedBVAL.Maximum = 0
        Me.volumedBVAL.Minimum = -32
        Me.volumedBVAL.Name = "volumedBVAL"
        Me.volumedBVAL.Size = New System.Drawing.Size(104, 45)
        Me.volumedBVAL.TabIndex = 43
        '
        'palLabel
        '
        Me.palLabel.AutoSize = True
        Me.palLabel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.palLabel.Location = New System.Drawing.Point(20, 157)
        Me.palLabel.Name = "palLabel"
        Me.palLabel.Size = New System.Drawing.Size(97, 13)
        Me.palLabel.TabIndex = 42
        Me.palLabel.Text = "Port Audio Latency"
        '
        'portAudioLatency
        '
        Me.portAudioLatency.Location = New System.Drawing.Point(132, 154)
        Me.portAudioLatency.Name = "portAudioLatency"
        Me.portAudioLatency.Size = New System.Drawing.Size(131, 20)
        Me.portAudioLatency.TabIndex = 41
        Me.portAudioLatency.Text = "0"
        Me.portAudioLatency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label47.Location = New System.Drawing.Point(20, 131)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(93, 13)
        Me.Label47.TabIndex = 40
        Me.Label47.Text = "Port Audio Device"
        '
        'portAudioDeviceVal
        '
        Me.portAudioDeviceVal.Location = New System.Drawing.Point(132, 128)
        Me.portAudioDeviceVal.Name = "portAudioDeviceVal"
        Me.portAudioDeviceVal.Size = New System.Drawing.Size(131, 20)
        Me.portAudioDeviceVal.TabIndex = 39
        Me.portAudioDeviceVal.Text = "none"
        Me.portAudioDeviceVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label46.Location = New System.Drawing.Point(20, 105)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 13)
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "Port Audio API"
        '
        'portAudioAPIVal
        '
        Me.portAudioAPIVal.Location = New System.Drawing.Point(132, 102)
        Me.portAudioAPIVal.Name = "portAudioAPIVal"
        Me.portAudioAPIVal.Size = New System.Drawing.Size(131, 20)
        Me.portAudioAPIVal.TabIndex = 37
        Me.portAudioAPIVal.Text = "default"
        Me.portAudioAPIVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soundOpt
        '
        Me.soundOpt.AutoSize = True
        Me.soundOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.soundOpt.Checked = True
        Me.soundOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.soundOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundOpt.Location = New System.Drawing.Point(548, 117)
        Me.soundOpt.Name = "soundOpt"
        Me.soundOpt.Size = New System.Drawing.Size(57, 17)
        Me.soundOpt.TabIndex = 18
        Me.soundOpt.Text = "Sound"
        Me.soundOpt.UseVisualStyleBackColor = True
        Me.soundOpt.Visible = False
        '
        'audiolatencyVal
        '
        Me.audiolatencyVal.AutoSize = True
        Me.audiolatencyVal.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.audiolatencyVal.Location = New System.Drawing.Point(735, 31)
        Me.audiolatencyVal.Name = "audiolatencyVal"
        Me.audiolatencyVal.Size = New System.Drawing.Size(13, 13)
        Me.audiolatencyVal.TabIndex = 17
        Me.audiolatencyVal.Text = "2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label19.Location = New System.Drawing.Point(545, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 13)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Audio Latency"
        '
        'audioLatencySlider
        '
        Me.audioLatencySlider.LargeChange = 1
        Me.audioLatencySlider.Location = New System.Drawing.Point(625, 26)
        Me.audioLatencySlider.Maximum = 5
        Me.audioLatencySlider.Name = "audioLatencySlider"
        Me.audioLatencySlider.Size = New System.Drawing.Size(104, 45)
        Me.audioLatencySlider.TabIndex = 15
        Me.audioLatencySlider.Value = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label17.Location = New System.Drawing.Point(21, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Samplerate"
        '
        'samplerateVal
        '
        Me.samplerateVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.samplerateVal.FormattingEnabled = True
        Me.samplerateVal.Location = New System.Drawing.Point(132, 55)
        Me.samplerateVal.Name = "samplerateVal"
        Me.samplerateVal.Size = New System.Drawing.Size(121, 21)
        Me.samplerateVal.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label16.Location = New System.Drawing.Point(21, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(105, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Audio Ouput Method"
        Me.Label16.Visible = False
        '
        'audioOutputVal
        '
        Me.audioOutputVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.audioOutputVal.FormattingEnabled = True
        Me.audioOutputVal.Location = New System.Drawing.Point(132, 19)
        Me.audioOutputVal.Name = "audioOutputVal"
        Me.audioOutputVal.Size = New System.Drawing.Size(121, 21)
        Me.audioOutputVal.TabIndex = 11
        Me.audioOutputVal.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Controls.Add(Me.languageTxt)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.httpRootTxt)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.httpPortTxt)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.remotePortTxt)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.remoteHostTxt)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.localPortTxt)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.localHostTxt)
        Me.TabPage5.Controls.Add(Me.nvramSaveOpt)
        Me.TabPage5.Controls.Add(Me.skipSystemInfoOpt)
        Me.TabPage5.Controls.Add(Me.httpserverOpt)
        Me.TabPage5.Controls.Add(Me.CommFrameSyncOpt)
        Me.TabPage5.Controls.Add(Me.PluginsOpt)
        Me.TabPage5.Controls.Add(Me.ArtWorkCropOpt)
        Me.TabPage5.Controls.Add(Me.mouseCursorOpt)
        Me.TabPage5.Controls.Add(Me.quitOpt)
        Me.TabPage5.Controls.Add(Me.cheatOpt)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(862, 551)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Options"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label55.Location = New System.Drawing.Point(492, 229)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(55, 13)
        Me.Label55.TabIndex = 50
        Me.Label55.Text = "Language"
        '
        'languageTxt
        '
        Me.languageTxt.Location = New System.Drawing.Point(654, 226)
        Me.languageTxt.Name = "languageTxt"
        Me.languageTxt.Size = New System.Drawing.Size(164, 20)
        Me.languageTxt.TabIndex = 49
        Me.languageTxt.Text = "English"
        Me.languageTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label54.Location = New System.Drawing.Point(492, 174)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(62, 13)
        Me.Label54.TabIndex = 48
        Me.Label54.Text = "HTTP Root"
        '
        'httpRootTxt
        '
        Me.httpRootTxt.Location = New System.Drawing.Point(654, 171)
        Me.httpRootTxt.Name = "httpRootTxt"
        Me.httpRootTxt.Size = New System.Drawing.Size(164, 20)
        Me.httpRootTxt.TabIndex = 47
        Me.httpRootTxt.Text = "web"
        Me.httpRootTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label53.Location = New System.Drawing.Point(492, 146)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 13)
        Me.Label53.TabIndex = 46
        Me.Label53.Text = "HTTP Port"
        '
        'httpPortTxt
        '
        Me.httpPortTxt.Location = New System.Drawing.Point(654, 143)
        Me.httpPortTxt.Name = "httpPortTxt"
        Me.httpPortTxt.Size = New System.Drawing.Size(164, 20)
        Me.httpPortTxt.TabIndex = 45
        Me.httpPortTxt.Text = "8080"
        Me.httpPortTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label52.Location = New System.Drawing.Point(492, 118)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(66, 13)
        Me.Label52.TabIndex = 44
        Me.Label52.Text = "Remote Port"
        '
        'remotePortTxt
        '
        Me.remotePortTxt.Location = New System.Drawing.Point(654, 115)
        Me.remotePortTxt.Name = "remotePortTxt"
        Me.remotePortTxt.Size = New System.Drawing.Size(164, 20)
        Me.remotePortTxt.TabIndex = 43
        Me.remotePortTxt.Text = "15122"
        Me.remotePortTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label51.Location = New System.Drawing.Point(492, 90)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(69, 13)
        Me.Label51.TabIndex = 42
        Me.Label51.Text = "Remote Host"
        '
        'remoteHostTxt
        '
        Me.remoteHostTxt.Location = New System.Drawing.Point(654, 87)
        Me.remoteHostTxt.Name = "remoteHostTxt"
        Me.remoteHostTxt.Size = New System.Drawing.Size(164, 20)
        Me.remoteHostTxt.TabIndex = 41
        Me.remoteHostTxt.Text = "0.0.0.0"
        Me.remoteHostTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label50.Location = New System.Drawing.Point(492, 62)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 13)
        Me.Label50.TabIndex = 40
        Me.Label50.Text = "Local Port"
        '
        'localPortTxt
        '
        Me.localPortTxt.Location = New System.Drawing.Point(654, 59)
        Me.localPortTxt.Name = "localPortTxt"
        Me.localPortTxt.Size = New System.Drawing.Size(164, 20)
        Me.localPortTxt.TabIndex = 39
        Me.localPortTxt.Text = "15122"
        Me.localPortTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label48.Location = New System.Drawing.Point(492, 34)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(58, 13)
        Me.Label48.TabIndex = 38
        Me.Label48.Text = "Local Host"
        '
        'localHostTxt
        '
        Me.localHostTxt.Location = New System.Drawing.Point(654, 31)
        Me.localHostTxt.Name = "localHostTxt"
        Me.localHostTxt.Size = New System.Drawing.Size(164, 20)
        Me.localHostTxt.TabIndex = 37
        Me.localHostTxt.Text = "0.0.0.0"
        Me.localHostTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nvramSaveOpt
        '
        Me.nvramSaveOpt.AutoSize = True
        Me.nvramSaveOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.nvramSaveOpt.Checked = True
        Me.nvramSaveOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.nvramSaveOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nvramSaveOpt.Location = New System.Drawing.Point(21, 274)
        Me.nvramSaveOpt.Name = "nvramSaveOpt"
        Me.nvramSaveOpt.Size = New System.Drawing.Size(93, 17)
        Me.nvramSaveOpt.TabIndex = 9
        Me.nvramSaveOpt.Text = "NVRAM Save"
        Me.nvramSaveOpt.UseVisualStyleBackColor = True
        '
        'skipSystemInfoOpt
        '
        Me.skipSystemInfoOpt.AutoSize = True
        Me.skipSystemInfoOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.skipSystemInfoOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.skipSystemInfoOpt.Location = New System.Drawing.Point(21, 242)
        Me.skipSystemInfoOpt.Name = "skipSystemInfoOpt"
        Me.skipSystemInfoOpt.Size = New System.Drawing.Size(105, 17)
        Me.skipSystemInfoOpt.TabIndex = 8
        Me.skipSystemInfoOpt.Text = "Skip System Info"
        Me.skipSystemInfoOpt.UseVisualStyleBackColor = True
        '
        'httpserverOpt
        '
        Me.httpserverOpt.AutoSize = True
        Me.httpserverOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.httpserverOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.httpserverOpt.Location = New System.Drawing.Point(21, 210)
        Me.httpserverOpt.Name = "httpserverOpt"
        Me.httpserverOpt.Size = New System.Drawing.Size(89, 17)
        Me.httpserverOpt.TabIndex = 7
        Me.httpserverOpt.Text = "HTTP Server"
        Me.httpserverOpt.UseVisualStyleBackColor = True
        '
        'CommFrameSyncOpt
        '
        Me.CommFrameSyncOpt.AutoSize = True
        Me.CommFrameSyncOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CommFrameSyncOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CommFrameSyncOpt.Location = New System.Drawing.Point(21, 178)
        Me.CommFrameSyncOpt.Name = "CommFrameSyncOpt"
        Me.CommFrameSyncOpt.Size = New System.Drawing.Size(157, 17)
        Me.CommFrameSyncOpt.TabIndex = 6
        Me.CommFrameSyncOpt.Text = "Communication Frame Sync"
        Me.CommFrameSyncOpt.UseVisualStyleBackColor = True
        '
        'PluginsOpt
        '
        Me.PluginsOpt.AutoSize = True
        Me.PluginsOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PluginsOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PluginsOpt.Location = New System.Drawing.Point(21, 146)
        Me.PluginsOpt.Name = "PluginsOpt"
        Me.PluginsOpt.Size = New System.Drawing.Size(60, 17)
        Me.PluginsOpt.TabIndex = 5
        Me.PluginsOpt.Text = "Plugins"
        Me.PluginsOpt.UseVisualStyleBackColor = True
        '
        'ArtWorkCropOpt
        '
        Me.ArtWorkCropOpt.AutoSize = True
        Me.ArtWorkCropOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ArtWorkCropOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ArtWorkCropOpt.Location = New System.Drawing.Point(21, 114)
        Me.ArtWorkCropOpt.Name = "ArtWorkCropOpt"
        Me.ArtWorkCropOpt.Size = New System.Drawing.Size(87, 17)
        Me.ArtWorkCropOpt.TabIndex = 4
        Me.ArtWorkCropOpt.Text = "Artwork Crop"
        Me.ArtWorkCropOpt.UseVisualStyleBackColor = True
        '
        'mouseCursorOpt
        '
        Me.mouseCursorOpt.AutoSize = True
        Me.mouseCursorOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.mouseCursorOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.mouseCursorOpt.Location = New System.Drawing.Point(21, 82)
        Me.mouseCursorOpt.Name = "mouseCursorOpt"
        Me.mouseCursorOpt.Size = New System.Drawing.Size(128, 17)
        Me.mouseCursorOpt.TabIndex = 3
        Me.mouseCursorOpt.Text = "Display Mouse Cursor"
        Me.mouseCursorOpt.UseVisualStyleBackColor = True
        '
        'quitOpt
        '
        Me.quitOpt.AutoSize = True
        Me.quitOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.quitOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.quitOpt.Location = New System.Drawing.Point(21, 50)
        Me.quitOpt.Name = "quitOpt"
        Me.quitOpt.Size = New System.Drawing.Size(83, 17)
        Me.quitOpt.TabIndex = 2
        Me.quitOpt.Text = "Confirm Quit"
        Me.quitOpt.UseVisualStyleBackColor = True
        '
        'cheatOpt
        '
        Me.cheatOpt.AutoSize = True
        Me.cheatOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cheatOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cheatOpt.Location = New System.Drawing.Point(21, 18)
        Me.cheatOpt.Name = "cheatOpt"
        Me.cheatOpt.Size = New System.Drawing.Size(54, 17)
        Me.cheatOpt.TabIndex = 1
        Me.cheatOpt.Text = "Cheat"
        Me.cheatOpt.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.glslScreenBtn9)
        Me.TabPage10.Controls.Add(Me.Label106)
        Me.TabPage10.Controls.Add(Me.glslScreen9)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn9)
        Me.TabPage10.Controls.Add(Me.Label105)
        Me.TabPage10.Controls.Add(Me.glslMAME9)
        Me.TabPage10.Controls.Add(Me.Label104)
        Me.TabPage10.Controls.Add(Me.glslPrescaleVal)
        Me.TabPage10.Controls.Add(Me.GLSLFilterOpt)
        Me.TabPage10.Controls.Add(Me.GLSLOpt)
        Me.TabPage10.Controls.Add(Me.pboOpt)
        Me.TabPage10.Controls.Add(Me.vboOpt)
        Me.TabPage10.Controls.Add(Me.notextureRectOpt)
        Me.TabPage10.Controls.Add(Me.forcepowerOpt)
        Me.TabPage10.Controls.Add(Me.bilinearFliterOpt)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn8)
        Me.TabPage10.Controls.Add(Me.Label95)
        Me.TabPage10.Controls.Add(Me.glslScreen8)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn7)
        Me.TabPage10.Controls.Add(Me.Label96)
        Me.TabPage10.Controls.Add(Me.glslScreen7)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn6)
        Me.TabPage10.Controls.Add(Me.Label97)
        Me.TabPage10.Controls.Add(Me.glslScreen6)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn5)
        Me.TabPage10.Controls.Add(Me.Label98)
        Me.TabPage10.Controls.Add(Me.glslScreen5)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn4)
        Me.TabPage10.Controls.Add(Me.Label99)
        Me.TabPage10.Controls.Add(Me.glslScreen4)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn3)
        Me.TabPage10.Controls.Add(Me.Label100)
        Me.TabPage10.Controls.Add(Me.glslScreen3)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn2)
        Me.TabPage10.Controls.Add(Me.Label101)
        Me.TabPage10.Controls.Add(Me.glslScreen2)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn1)
        Me.TabPage10.Controls.Add(Me.Label102)
        Me.TabPage10.Controls.Add(Me.glslScreen1)
        Me.TabPage10.Controls.Add(Me.glslScreenBtn0)
        Me.TabPage10.Controls.Add(Me.Label103)
        Me.TabPage10.Controls.Add(Me.glslScreen0)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn8)
        Me.TabPage10.Controls.Add(Me.Label94)
        Me.TabPage10.Controls.Add(Me.glslMAME8)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn7)
        Me.TabPage10.Controls.Add(Me.Label93)
        Me.TabPage10.Controls.Add(Me.glslMAME7)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn6)
        Me.TabPage10.Controls.Add(Me.Label92)
        Me.TabPage10.Controls.Add(Me.glslMAME6)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn5)
        Me.TabPage10.Controls.Add(Me.Label91)
        Me.TabPage10.Controls.Add(Me.glslMAME5)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn4)
        Me.TabPage10.Controls.Add(Me.Label90)
        Me.TabPage10.Controls.Add(Me.glslMAME4)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn3)
        Me.TabPage10.Controls.Add(Me.Label89)
        Me.TabPage10.Controls.Add(Me.glslMAME3)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn2)
        Me.TabPage10.Controls.Add(Me.Label88)
        Me.TabPage10.Controls.Add(Me.glslMAME2)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn1)
        Me.TabPage10.Controls.Add(Me.Label87)
        Me.TabPage10.Controls.Add(Me.glslMAME1)
        Me.TabPage10.Controls.Add(Me.glslMAMEBtn0)
        Me.TabPage10.Controls.Add(Me.Label86)
        Me.TabPage10.Controls.Add(Me.glslMAME0)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(862, 551)
        Me.TabPage10.TabIndex = 10
        Me.TabPage10.Text = "OpenGL"
        '
        'glslScreenBtn9
        '
        Me.glslScreenBtn9.Location = New System.Drawing.Point(761, 497)
        Me.glslScreenBtn9.Name = "glslScreenBtn9"
        Me.glslScreenBtn9.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn9.TabIndex = 106
        Me.glslScreenBtn9.Text = "Select"
        Me.glslScreenBtn9.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label106.Location = New System.Drawing.Point(468, 484)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(117, 13)
        Me.Label106.TabIndex = 105
        Me.Label106.Text = "GLSL Shader Screen 9"
        '
        'glslScreen9
        '
        Me.glslScreen9.Location = New System.Drawing.Point(469, 499)
        Me.glslScreen9.Name = "glslScreen9"
        Me.glslScreen9.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen9.TabIndex = 104
        Me.glslScreen9.Text = "none"
        '
        'glslMAMEBtn9
        '
        Me.glslMAMEBtn9.Location = New System.Drawing.Point(317, 496)
        Me.glslMAMEBtn9.Name = "glslMAMEBtn9"
        Me.glslMAMEBtn9.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn9.TabIndex = 103
        Me.glslMAMEBtn9.Text = "Select"
        Me.glslMAMEBtn9.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label105.Location = New System.Drawing.Point(24, 483)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(115, 13)
        Me.Label105.TabIndex = 102
        Me.Label105.Text = "GLSL Shader MAME 9"
        '
        'glslMAME9
        '
        Me.glslMAME9.Location = New System.Drawing.Point(25, 498)
        Me.glslMAME9.Name = "glslMAME9"
        Me.glslMAME9.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME9.TabIndex = 101
        Me.glslMAME9.Text = "none"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label104.Location = New System.Drawing.Point(230, 62)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(48, 13)
        Me.Label104.TabIndex = 100
        Me.Label104.Text = "Prescale"
        '
        'glslPrescaleVal
        '
        Me.glslPrescaleVal.Location = New System.Drawing.Point(284, 59)
        Me.glslPrescaleVal.Name = "glslPrescaleVal"
        Me.glslPrescaleVal.Size = New System.Drawing.Size(42, 20)
        Me.glslPrescaleVal.TabIndex = 99
        Me.glslPrescaleVal.Text = "1"
        Me.glslPrescaleVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GLSLFilterOpt
        '
        Me.GLSLFilterOpt.AutoSize = True
        Me.GLSLFilterOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GLSLFilterOpt.Checked = True
        Me.GLSLFilterOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GLSLFilterOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GLSLFilterOpt.Location = New System.Drawing.Point(227, 36)
        Me.GLSLFilterOpt.Name = "GLSLFilterOpt"
        Me.GLSLFilterOpt.Size = New System.Drawing.Size(78, 17)
        Me.GLSLFilterOpt.TabIndex = 98
        Me.GLSLFilterOpt.Text = "GLSL Filter"
        Me.GLSLFilterOpt.UseVisualStyleBackColor = True
        '
        'GLSLOpt
        '
        Me.GLSLOpt.AutoSize = True
        Me.GLSLOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GLSLOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GLSLOpt.Location = New System.Drawing.Point(228, 16)
        Me.GLSLOpt.Name = "GLSLOpt"
        Me.GLSLOpt.Size = New System.Drawing.Size(53, 17)
        Me.GLSLOpt.TabIndex = 97
        Me.GLSLOpt.Text = "GLSL"
        Me.GLSLOpt.UseVisualStyleBackColor = True
        '
        'pboOpt
        '
        Me.pboOpt.AutoSize = True
        Me.pboOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pboOpt.Checked = True
        Me.pboOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.pboOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pboOpt.Location = New System.Drawing.Point(24, 108)
        Me.pboOpt.Name = "pboOpt"
        Me.pboOpt.Size = New System.Drawing.Size(48, 17)
        Me.pboOpt.TabIndex = 96
        Me.pboOpt.Text = "PBO"
        Me.pboOpt.UseVisualStyleBackColor = True
        '
        'vboOpt
        '
        Me.vboOpt.AutoSize = True
        Me.vboOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.vboOpt.Checked = True
        Me.vboOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.vboOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.vboOpt.Location = New System.Drawing.Point(24, 85)
        Me.vboOpt.Name = "vboOpt"
        Me.vboOpt.Size = New System.Drawing.Size(48, 17)
        Me.vboOpt.TabIndex = 95
        Me.vboOpt.Text = "VBO"
        Me.vboOpt.UseVisualStyleBackColor = True
        '
        'notextureRectOpt
        '
        Me.notextureRectOpt.AutoSize = True
        Me.notextureRectOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.notextureRectOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.notextureRectOpt.Location = New System.Drawing.Point(24, 62)
        Me.notextureRectOpt.Name = "notextureRectOpt"
        Me.notextureRectOpt.Size = New System.Drawing.Size(131, 17)
        Me.notextureRectOpt.TabIndex = 94
        Me.notextureRectOpt.Text = "No Texture Rectangle"
        Me.notextureRectOpt.UseVisualStyleBackColor = True
        '
        'forcepowerOpt
        '
        Me.forcepowerOpt.AutoSize = True
        Me.forcepowerOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.forcepowerOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.forcepowerOpt.Location = New System.Drawing.Point(24, 39)
        Me.forcepowerOpt.Name = "forcepowerOpt"
        Me.forcepowerOpt.Size = New System.Drawing.Size(151, 17)
        Me.forcepowerOpt.TabIndex = 93
        Me.forcepowerOpt.Text = "Force Power of 2 Textures"
        Me.forcepowerOpt.UseVisualStyleBackColor = True
        '
        'bilinearFliterOpt
        '
        Me.bilinearFliterOpt.AutoSize = True
        Me.bilinearFliterOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bilinearFliterOpt.Checked = True
        Me.bilinearFliterOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.bilinearFliterOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.bilinearFliterOpt.Location = New System.Drawing.Point(24, 16)
        Me.bilinearFliterOpt.Name = "bilinearFliterOpt"
        Me.bilinearFliterOpt.Size = New System.Drawing.Size(85, 17)
        Me.bilinearFliterOpt.TabIndex = 92
        Me.bilinearFliterOpt.Text = "Bilinear Filter"
        Me.bilinearFliterOpt.UseVisualStyleBackColor = True
        '
        'glslScreenBtn8
        '
        Me.glslScreenBtn8.Location = New System.Drawing.Point(761, 460)
        Me.glslScreenBtn8.Name = "glslScreenBtn8"
        Me.glslScreenBtn8.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn8.TabIndex = 91
        Me.glslScreenBtn8.Text = "Select"
        Me.glslScreenBtn8.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label95.Location = New System.Drawing.Point(468, 447)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(117, 13)
        Me.Label95.TabIndex = 90
        Me.Label95.Text = "GLSL Shader Screen 8"
        '
        'glslScreen8
        '
        Me.glslScreen8.Location = New System.Drawing.Point(469, 462)
        Me.glslScreen8.Name = "glslScreen8"
        Me.glslScreen8.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen8.TabIndex = 89
        Me.glslScreen8.Text = "none"
        '
        'glslScreenBtn7
        '
        Me.glslScreenBtn7.Location = New System.Drawing.Point(761, 425)
        Me.glslScreenBtn7.Name = "glslScreenBtn7"
        Me.glslScreenBtn7.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn7.TabIndex = 88
        Me.glslScreenBtn7.Text = "Select"
        Me.glslScreenBtn7.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label96.Location = New System.Drawing.Point(468, 412)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(117, 13)
        Me.Label96.TabIndex = 87
        Me.Label96.Text = "GLSL Shader Screen 7"
        '
        'glslScreen7
        '
        Me.glslScreen7.Location = New System.Drawing.Point(469, 427)
        Me.glslScreen7.Name = "glslScreen7"
        Me.glslScreen7.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen7.TabIndex = 86
        Me.glslScreen7.Text = "none"
        '
        'glslScreenBtn6
        '
        Me.glslScreenBtn6.Location = New System.Drawing.Point(761, 390)
        Me.glslScreenBtn6.Name = "glslScreenBtn6"
        Me.glslScreenBtn6.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn6.TabIndex = 85
        Me.glslScreenBtn6.Text = "Select"
        Me.glslScreenBtn6.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label97.Location = New System.Drawing.Point(468, 377)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(117, 13)
        Me.Label97.TabIndex = 84
        Me.Label97.Text = "GLSL Shader Screen 6"
        '
        'glslScreen6
        '
        Me.glslScreen6.Location = New System.Drawing.Point(469, 392)
        Me.glslScreen6.Name = "glslScreen6"
        Me.glslScreen6.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen6.TabIndex = 83
        Me.glslScreen6.Text = "none"
        '
        'glslScreenBtn5
        '
        Me.glslScreenBtn5.Location = New System.Drawing.Point(761, 355)
        Me.glslScreenBtn5.Name = "glslScreenBtn5"
        Me.glslScreenBtn5.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn5.TabIndex = 82
        Me.glslScreenBtn5.Text = "Select"
        Me.glslScreenBtn5.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label98.Location = New System.Drawing.Point(468, 342)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(117, 13)
        Me.Label98.TabIndex = 81
        Me.Label98.Text = "GLSL Shader Screen 5"
        '
        'glslScreen5
        '
        Me.glslScreen5.Location = New System.Drawing.Point(469, 357)
        Me.glslScreen5.Name = "glslScreen5"
        Me.glslScreen5.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen5.TabIndex = 80
        Me.glslScreen5.Text = "none"
        '
        'glslScreenBtn4
        '
        Me.glslScreenBtn4.Location = New System.Drawing.Point(761, 320)
        Me.glslScreenBtn4.Name = "glslScreenBtn4"
        Me.glslScreenBtn4.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn4.TabIndex = 79
        Me.glslScreenBtn4.Text = "Select"
        Me.glslScreenBtn4.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label99.Location = New System.Drawing.Point(468, 307)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(117, 13)
        Me.Label99.TabIndex = 78
        Me.Label99.Text = "GLSL Shader Screen 4"
        '
        'glslScreen4
        '
        Me.glslScreen4.Location = New System.Drawing.Point(469, 322)
        Me.glslScreen4.Name = "glslScreen4"
        Me.glslScreen4.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen4.TabIndex = 77
        Me.glslScreen4.Text = "none"
        '
        'glslScreenBtn3
        '
        Me.glslScreenBtn3.Location = New System.Drawing.Point(761, 285)
        Me.glslScreenBtn3.Name = "glslScreenBtn3"
        Me.glslScreenBtn3.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn3.TabIndex = 76
        Me.glslScreenBtn3.Text = "Select"
        Me.glslScreenBtn3.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label100.Location = New System.Drawing.Point(468, 272)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(117, 13)
        Me.Label100.TabIndex = 75
        Me.Label100.Text = "GLSL Shader Screen 3"
        '
        'glslScreen3
        '
        Me.glslScreen3.Location = New System.Drawing.Point(469, 287)
        Me.glslScreen3.Name = "glslScreen3"
        Me.glslScreen3.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen3.TabIndex = 74
        Me.glslScreen3.Text = "none"
        '
        'glslScreenBtn2
        '
        Me.glslScreenBtn2.Location = New System.Drawing.Point(761, 250)
        Me.glslScreenBtn2.Name = "glslScreenBtn2"
        Me.glslScreenBtn2.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn2.TabIndex = 73
        Me.glslScreenBtn2.Text = "Select"
        Me.glslScreenBtn2.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label101.Location = New System.Drawing.Point(468, 237)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(117, 13)
        Me.Label101.TabIndex = 72
        Me.Label101.Text = "GLSL Shader Screen 2"
        '
        'glslScreen2
        '
        Me.glslScreen2.Location = New System.Drawing.Point(469, 252)
        Me.glslScreen2.Name = "glslScreen2"
        Me.glslScreen2.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen2.TabIndex = 71
        Me.glslScreen2.Text = "none"
        '
        'glslScreenBtn1
        '
        Me.glslScreenBtn1.Location = New System.Drawing.Point(761, 215)
        Me.glslScreenBtn1.Name = "glslScreenBtn1"
        Me.glslScreenBtn1.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn1.TabIndex = 70
        Me.glslScreenBtn1.Text = "Select"
        Me.glslScreenBtn1.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label102.Location = New System.Drawing.Point(468, 202)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(117, 13)
        Me.Label102.TabIndex = 69
        Me.Label102.Text = "GLSL Shader Screen 1"
        '
        'glslScreen1
        '
        Me.glslScreen1.Location = New System.Drawing.Point(469, 217)
        Me.glslScreen1.Name = "glslScreen1"
        Me.glslScreen1.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen1.TabIndex = 68
        Me.glslScreen1.Text = "none"
        '
        'glslScreenBtn0
        '
        Me.glslScreenBtn0.Location = New System.Drawing.Point(761, 180)
        Me.glslScreenBtn0.Name = "glslScreenBtn0"
        Me.glslScreenBtn0.Size = New System.Drawing.Size(75, 23)
        Me.glslScreenBtn0.TabIndex = 67
        Me.glslScreenBtn0.Text = "Select"
        Me.glslScreenBtn0.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label103.Location = New System.Drawing.Point(468, 166)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(117, 13)
        Me.Label103.TabIndex = 66
        Me.Label103.Text = "GLSL Shader Screen 0"
        '
        'glslScreen0
        '
        Me.glslScreen0.Location = New System.Drawing.Point(469, 182)
        Me.glslScreen0.Name = "glslScreen0"
        Me.glslScreen0.Size = New System.Drawing.Size(278, 20)
        Me.glslScreen0.TabIndex = 65
        Me.glslScreen0.Text = "none"
        '
        'glslMAMEBtn8
        '
        Me.glslMAMEBtn8.Location = New System.Drawing.Point(317, 459)
        Me.glslMAMEBtn8.Name = "glslMAMEBtn8"
        Me.glslMAMEBtn8.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn8.TabIndex = 64
        Me.glslMAMEBtn8.Text = "Select"
        Me.glslMAMEBtn8.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label94.Location = New System.Drawing.Point(24, 446)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(115, 13)
        Me.Label94.TabIndex = 63
        Me.Label94.Text = "GLSL Shader MAME 8"
        '
        'glslMAME8
        '
        Me.glslMAME8.Location = New System.Drawing.Point(25, 461)
        Me.glslMAME8.Name = "glslMAME8"
        Me.glslMAME8.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME8.TabIndex = 62
        Me.glslMAME8.Text = "none"
        '
        'glslMAMEBtn7
        '
        Me.glslMAMEBtn7.Location = New System.Drawing.Point(317, 424)
        Me.glslMAMEBtn7.Name = "glslMAMEBtn7"
        Me.glslMAMEBtn7.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn7.TabIndex = 61
        Me.glslMAMEBtn7.Text = "Select"
        Me.glslMAMEBtn7.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label93.Location = New System.Drawing.Point(24, 411)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(115, 13)
        Me.Label93.TabIndex = 60
        Me.Label93.Text = "GLSL Shader MAME 7"
        '
        'glslMAME7
        '
        Me.glslMAME7.Location = New System.Drawing.Point(25, 426)
        Me.glslMAME7.Name = "glslMAME7"
        Me.glslMAME7.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME7.TabIndex = 59
        Me.glslMAME7.Text = "none"
        '
        'glslMAMEBtn6
        '
        Me.glslMAMEBtn6.Location = New System.Drawing.Point(317, 389)
        Me.glslMAMEBtn6.Name = "glslMAMEBtn6"
        Me.glslMAMEBtn6.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn6.TabIndex = 58
        Me.glslMAMEBtn6.Text = "Select"
        Me.glslMAMEBtn6.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label92.Location = New System.Drawing.Point(24, 376)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(115, 13)
        Me.Label92.TabIndex = 57
        Me.Label92.Text = "GLSL Shader MAME 6"
        '
        'glslMAME6
        '
        Me.glslMAME6.Location = New System.Drawing.Point(25, 391)
        Me.glslMAME6.Name = "glslMAME6"
        Me.glslMAME6.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME6.TabIndex = 56
        Me.glslMAME6.Text = "none"
        '
        'glslMAMEBtn5
        '
        Me.glslMAMEBtn5.Location = New System.Drawing.Point(317, 354)
        Me.glslMAMEBtn5.Name = "glslMAMEBtn5"
        Me.glslMAMEBtn5.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn5.TabIndex = 55
        Me.glslMAMEBtn5.Text = "Select"
        Me.glslMAMEBtn5.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label91.Location = New System.Drawing.Point(24, 341)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(115, 13)
        Me.Label91.TabIndex = 54
        Me.Label91.Text = "GLSL Shader MAME 5"
        '
        'glslMAME5
        '
        Me.glslMAME5.Location = New System.Drawing.Point(25, 356)
        Me.glslMAME5.Name = "glslMAME5"
        Me.glslMAME5.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME5.TabIndex = 53
        Me.glslMAME5.Text = "none"
        '
        'glslMAMEBtn4
        '
        Me.glslMAMEBtn4.Location = New System.Drawing.Point(317, 319)
        Me.glslMAMEBtn4.Name = "glslMAMEBtn4"
        Me.glslMAMEBtn4.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn4.TabIndex = 52
        Me.glslMAMEBtn4.Text = "Select"
        Me.glslMAMEBtn4.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label90.Location = New System.Drawing.Point(24, 306)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(115, 13)
        Me.Label90.TabIndex = 51
        Me.Label90.Text = "GLSL Shader MAME 4"
        '
        'glslMAME4
        '
        Me.glslMAME4.Location = New System.Drawing.Point(25, 321)
        Me.glslMAME4.Name = "glslMAME4"
        Me.glslMAME4.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME4.TabIndex = 50
        Me.glslMAME4.Text = "none"
        '
        'glslMAMEBtn3
        '
        Me.glslMAMEBtn3.Location = New System.Drawing.Point(317, 284)
        Me.glslMAMEBtn3.Name = "glslMAMEBtn3"
        Me.glslMAMEBtn3.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn3.TabIndex = 49
        Me.glslMAMEBtn3.Text = "Select"
        Me.glslMAMEBtn3.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label89.Location = New System.Drawing.Point(24, 271)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(115, 13)
        Me.Label89.TabIndex = 48
        Me.Label89.Text = "GLSL Shader MAME 3"
        '
        'glslMAME3
        '
        Me.glslMAME3.Location = New System.Drawing.Point(25, 286)
        Me.glslMAME3.Name = "glslMAME3"
        Me.glslMAME3.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME3.TabIndex = 47
        Me.glslMAME3.Text = "none"
        '
        'glslMAMEBtn2
        '
        Me.glslMAMEBtn2.Location = New System.Drawing.Point(317, 249)
        Me.glslMAMEBtn2.Name = "glslMAMEBtn2"
        Me.glslMAMEBtn2.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn2.TabIndex = 46
        Me.glslMAMEBtn2.Text = "Select"
        Me.glslMAMEBtn2.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label88.Location = New System.Drawing.Point(24, 236)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(115, 13)
        Me.Label88.TabIndex = 45
        Me.Label88.Text = "GLSL Shader MAME 2"
        '
        'glslMAME2
        '
        Me.glslMAME2.Location = New System.Drawing.Point(25, 251)
        Me.glslMAME2.Name = "glslMAME2"
        Me.glslMAME2.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME2.TabIndex = 44
        Me.glslMAME2.Text = "none"
        '
        'glslMAMEBtn1
        '
        Me.glslMAMEBtn1.Location = New System.Drawing.Point(317, 214)
        Me.glslMAMEBtn1.Name = "glslMAMEBtn1"
        Me.glslMAMEBtn1.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn1.TabIndex = 43
        Me.glslMAMEBtn1.Text = "Select"
        Me.glslMAMEBtn1.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label87.Location = New System.Drawing.Point(24, 201)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(115, 13)
        Me.Label87.TabIndex = 42
        Me.Label87.Text = "GLSL Shader MAME 1"
        '
        'glslMAME1
        '
        Me.glslMAME1.Location = New System.Drawing.Point(25, 216)
        Me.glslMAME1.Name = "glslMAME1"
        Me.glslMAME1.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME1.TabIndex = 41
        Me.glslMAME1.Text = "none"
        '
        'glslMAMEBtn0
        '
        Me.glslMAMEBtn0.Location = New System.Drawing.Point(317, 179)
        Me.glslMAMEBtn0.Name = "glslMAMEBtn0"
        Me.glslMAMEBtn0.Size = New System.Drawing.Size(75, 23)
        Me.glslMAMEBtn0.TabIndex = 40
        Me.glslMAMEBtn0.Text = "Select"
        Me.glslMAMEBtn0.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label86.Location = New System.Drawing.Point(24, 165)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(115, 13)
        Me.Label86.TabIndex = 39
        Me.Label86.Text = "GLSL Shader MAME 0"
        '
        'glslMAME0
        '
        Me.glslMAME0.Location = New System.Drawing.Point(25, 181)
        Me.glslMAME0.Name = "glslMAME0"
        Me.glslMAME0.Size = New System.Drawing.Size(278, 20)
        Me.glslMAME0.TabIndex = 38
        Me.glslMAME0.Text = "none"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.Label63)
        Me.TabPage7.Controls.Add(Me.mousedeviceList)
        Me.TabPage7.Controls.Add(Me.Label62)
        Me.TabPage7.Controls.Add(Me.positionaldeviceList)
        Me.TabPage7.Controls.Add(Me.Label61)
        Me.TabPage7.Controls.Add(Me.lightgundeviceList)
        Me.TabPage7.Controls.Add(Me.Label60)
        Me.TabPage7.Controls.Add(Me.trackballdeviceList)
        Me.TabPage7.Controls.Add(Me.Label59)
        Me.TabPage7.Controls.Add(Me.dialdeviceList)
        Me.TabPage7.Controls.Add(Me.Label58)
        Me.TabPage7.Controls.Add(Me.pedaldeviceList)
        Me.TabPage7.Controls.Add(Me.Label57)
        Me.TabPage7.Controls.Add(Me.adstickDeviceList)
        Me.TabPage7.Controls.Add(Me.Label56)
        Me.TabPage7.Controls.Add(Me.paddleDeviceList)
        Me.TabPage7.Controls.Add(Me.joystickContOpt)
        Me.TabPage7.Controls.Add(Me.lightgunOpt)
        Me.TabPage7.Controls.Add(Me.joysticksaturationValue)
        Me.TabPage7.Controls.Add(Me.Label33)
        Me.TabPage7.Controls.Add(Me.JoystickSaturationSlider)
        Me.TabPage7.Controls.Add(Me.JoystickDeadzoneValue)
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.JoystickDeadZoneSlider)
        Me.TabPage7.Controls.Add(Me.multimouseOpt)
        Me.TabPage7.Controls.Add(Me.multikeyboardOpt)
        Me.TabPage7.Controls.Add(Me.coinlockoutOpt)
        Me.TabPage7.Controls.Add(Me.joystickOpt)
        Me.TabPage7.Controls.Add(Me.mouseInputOpt)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(862, 551)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Input"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label63.Location = New System.Drawing.Point(23, 491)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(76, 13)
        Me.Label63.TabIndex = 51
        Me.Label63.Text = "Mouse Device"
        '
        'mousedeviceList
        '
        Me.mousedeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mousedeviceList.FormattingEnabled = True
        Me.mousedeviceList.Location = New System.Drawing.Point(134, 488)
        Me.mousedeviceList.Name = "mousedeviceList"
        Me.mousedeviceList.Size = New System.Drawing.Size(121, 21)
        Me.mousedeviceList.TabIndex = 50
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label62.Location = New System.Drawing.Point(23, 455)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(89, 13)
        Me.Label62.TabIndex = 49
        Me.Label62.Text = "Positional Device"
        '
        'positionaldeviceList
        '
        Me.positionaldeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.positionaldeviceList.FormattingEnabled = True
        Me.positionaldeviceList.Location = New System.Drawing.Point(134, 452)
        Me.positionaldeviceList.Name = "positionaldeviceList"
        Me.positionaldeviceList.Size = New System.Drawing.Size(121, 21)
        Me.positionaldeviceList.TabIndex = 48
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label61.Location = New System.Drawing.Point(23, 419)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(85, 13)
        Me.Label61.TabIndex = 47
        Me.Label61.Text = "Lightgun Device"
        '
        'lightgundeviceList
        '
        Me.lightgundeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lightgundeviceList.FormattingEnabled = True
        Me.lightgundeviceList.Location = New System.Drawing.Point(134, 416)
        Me.lightgundeviceList.Name = "lightgundeviceList"
        Me.lightgundeviceList.Size = New System.Drawing.Size(121, 21)
        Me.lightgundeviceList.TabIndex = 46
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label60.Location = New System.Drawing.Point(23, 383)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(88, 13)
        Me.Label60.TabIndex = 45
        Me.Label60.Text = "Trackball Device"
        '
        'trackballdeviceList
        '
        Me.trackballdeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.trackballdeviceList.FormattingEnabled = True
        Me.trackballdeviceList.Location = New System.Drawing.Point(134, 380)
        Me.trackballdeviceList.Name = "trackballdeviceList"
        Me.trackballdeviceList.Size = New System.Drawing.Size(121, 21)
        Me.trackballdeviceList.TabIndex = 44
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label59.Location = New System.Drawing.Point(23, 347)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(62, 13)
        Me.Label59.TabIndex = 43
        Me.Label59.Text = "Dial Device"
        '
        'dialdeviceList
        '
        Me.dialdeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dialdeviceList.FormattingEnabled = True
        Me.dialdeviceList.Location = New System.Drawing.Point(134, 344)
        Me.dialdeviceList.Name = "dialdeviceList"
        Me.dialdeviceList.Size = New System.Drawing.Size(121, 21)
        Me.dialdeviceList.TabIndex = 42
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label58.Location = New System.Drawing.Point(23, 311)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(71, 13)
        Me.Label58.TabIndex = 41
        Me.Label58.Text = "Pedal Device"
        '
        'pedaldeviceList
        '
        Me.pedaldeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pedaldeviceList.FormattingEnabled = True
        Me.pedaldeviceList.Location = New System.Drawing.Point(134, 308)
        Me.pedaldeviceList.Name = "pedaldeviceList"
        Me.pedaldeviceList.Size = New System.Drawing.Size(121, 21)
        Me.pedaldeviceList.TabIndex = 40
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label57.Location = New System.Drawing.Point(23, 275)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(81, 13)
        Me.Label57.TabIndex = 39
        Me.Label57.Text = "AdStick Device"
        '
        'adstickDeviceList
        '
        Me.adstickDeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.adstickDeviceList.FormattingEnabled = True
        Me.adstickDeviceList.Location = New System.Drawing.Point(134, 272)
        Me.adstickDeviceList.Name = "adstickDeviceList"
        Me.adstickDeviceList.Size = New System.Drawing.Size(121, 21)
        Me.adstickDeviceList.TabIndex = 38
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label56.Location = New System.Drawing.Point(23, 239)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 13)
        Me.Label56.TabIndex = 37
        Me.Label56.Text = "Paddle Device"
        '
        'paddleDeviceList
        '
        Me.paddleDeviceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.paddleDeviceList.FormattingEnabled = True
        Me.paddleDeviceList.Location = New System.Drawing.Point(134, 236)
        Me.paddleDeviceList.Name = "paddleDeviceList"
        Me.paddleDeviceList.Size = New System.Drawing.Size(121, 21)
        Me.paddleDeviceList.TabIndex = 36
        '
        'joystickContOpt
        '
        Me.joystickContOpt.AutoSize = True
        Me.joystickContOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.joystickContOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.joystickContOpt.Location = New System.Drawing.Point(18, 187)
        Me.joystickContOpt.Name = "joystickContOpt"
        Me.joystickContOpt.Size = New System.Drawing.Size(129, 17)
        Me.joystickContOpt.TabIndex = 35
        Me.joystickContOpt.Text = "Joystick Contradictory"
        Me.joystickContOpt.UseVisualStyleBackColor = True
        '
        'lightgunOpt
        '
        Me.lightgunOpt.AutoSize = True
        Me.lightgunOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lightgunOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lightgunOpt.Location = New System.Drawing.Point(18, 160)
        Me.lightgunOpt.Name = "lightgunOpt"
        Me.lightgunOpt.Size = New System.Drawing.Size(67, 17)
        Me.lightgunOpt.TabIndex = 34
        Me.lightgunOpt.Text = "Lightgun"
        Me.lightgunOpt.UseVisualStyleBackColor = True
        '
        'joysticksaturationValue
        '
        Me.joysticksaturationValue.AutoSize = True
        Me.joysticksaturationValue.ForeColor = System.Drawing.Color.White
        Me.joysticksaturationValue.Location = New System.Drawing.Point(727, 80)
        Me.joysticksaturationValue.Name = "joysticksaturationValue"
        Me.joysticksaturationValue.Size = New System.Drawing.Size(28, 13)
        Me.joysticksaturationValue.TabIndex = 33
        Me.joysticksaturationValue.Text = "0.85"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(501, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 13)
        Me.Label33.TabIndex = 32
        Me.Label33.Text = "Joystick Saturation"
        '
        'JoystickSaturationSlider
        '
        Me.JoystickSaturationSlider.Location = New System.Drawing.Point(604, 76)
        Me.JoystickSaturationSlider.Maximum = 100
        Me.JoystickSaturationSlider.Name = "JoystickSaturationSlider"
        Me.JoystickSaturationSlider.Size = New System.Drawing.Size(104, 45)
        Me.JoystickSaturationSlider.TabIndex = 31
        Me.JoystickSaturationSlider.Value = 85
        '
        'JoystickDeadzoneValue
        '
        Me.JoystickDeadzoneValue.AutoSize = True
        Me.JoystickDeadzoneValue.ForeColor = System.Drawing.Color.White
        Me.JoystickDeadzoneValue.Location = New System.Drawing.Point(727, 29)
        Me.JoystickDeadzoneValue.Name = "JoystickDeadzoneValue"
        Me.JoystickDeadzoneValue.Size = New System.Drawing.Size(22, 13)
        Me.JoystickDeadzoneValue.TabIndex = 30
        Me.JoystickDeadzoneValue.Text = "0.3"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(501, 29)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(97, 13)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "Joystick Deadzone"
        '
        'JoystickDeadZoneSlider
        '
        Me.JoystickDeadZoneSlider.Location = New System.Drawing.Point(604, 25)
        Me.JoystickDeadZoneSlider.Name = "JoystickDeadZoneSlider"
        Me.JoystickDeadZoneSlider.Size = New System.Drawing.Size(104, 45)
        Me.JoystickDeadZoneSlider.TabIndex = 28
        Me.JoystickDeadZoneSlider.Value = 3
        '
        'multimouseOpt
        '
        Me.multimouseOpt.AutoSize = True
        Me.multimouseOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.multimouseOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.multimouseOpt.Location = New System.Drawing.Point(18, 133)
        Me.multimouseOpt.Name = "multimouseOpt"
        Me.multimouseOpt.Size = New System.Drawing.Size(79, 17)
        Me.multimouseOpt.TabIndex = 10
        Me.multimouseOpt.Text = "Multimouse"
        Me.multimouseOpt.UseVisualStyleBackColor = True
        '
        'multikeyboardOpt
        '
        Me.multikeyboardOpt.AutoSize = True
        Me.multikeyboardOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.multikeyboardOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.multikeyboardOpt.Location = New System.Drawing.Point(18, 106)
        Me.multikeyboardOpt.Name = "multikeyboardOpt"
        Me.multikeyboardOpt.Size = New System.Drawing.Size(92, 17)
        Me.multikeyboardOpt.TabIndex = 9
        Me.multikeyboardOpt.Text = "Multikeyboard"
        Me.multikeyboardOpt.UseVisualStyleBackColor = True
        '
        'coinlockoutOpt
        '
        Me.coinlockoutOpt.AutoSize = True
        Me.coinlockoutOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.coinlockoutOpt.Checked = True
        Me.coinlockoutOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.coinlockoutOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.coinlockoutOpt.Location = New System.Drawing.Point(18, 25)
        Me.coinlockoutOpt.Name = "coinlockoutOpt"
        Me.coinlockoutOpt.Size = New System.Drawing.Size(83, 17)
        Me.coinlockoutOpt.TabIndex = 8
        Me.coinlockoutOpt.Text = "Coin Lokout"
        Me.coinlockoutOpt.UseVisualStyleBackColor = True
        '
        'joystickOpt
        '
        Me.joystickOpt.AutoSize = True
        Me.joystickOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.joystickOpt.Checked = True
        Me.joystickOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.joystickOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.joystickOpt.Location = New System.Drawing.Point(18, 79)
        Me.joystickOpt.Name = "joystickOpt"
        Me.joystickOpt.Size = New System.Drawing.Size(127, 17)
        Me.joystickOpt.TabIndex = 7
        Me.joystickOpt.Text = "Enable Joystick Input"
        Me.joystickOpt.UseVisualStyleBackColor = True
        '
        'mouseInputOpt
        '
        Me.mouseInputOpt.AutoSize = True
        Me.mouseInputOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.mouseInputOpt.Checked = True
        Me.mouseInputOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mouseInputOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.mouseInputOpt.Location = New System.Drawing.Point(18, 52)
        Me.mouseInputOpt.Name = "mouseInputOpt"
        Me.mouseInputOpt.Size = New System.Drawing.Size(121, 17)
        Me.mouseInputOpt.TabIndex = 6
        Me.mouseInputOpt.Text = "Enable Mouse Input"
        Me.mouseInputOpt.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(-234, 584)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Path to MAME.ini"
        Me.Label3.Visible = False
        '
        'mameiniTxt
        '
        Me.mameiniTxt.Enabled = False
        Me.mameiniTxt.Location = New System.Drawing.Point(-202, 616)
        Me.mameiniTxt.Name = "mameiniTxt"
        Me.mameiniTxt.Size = New System.Drawing.Size(679, 20)
        Me.mameiniTxt.TabIndex = 7
        Me.mameiniTxt.Visible = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button3.Location = New System.Drawing.Point(538, 613)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Select"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'close_btn
        '
        Me.close_btn.Location = New System.Drawing.Point(669, 614)
        Me.close_btn.Name = "close_btn"
        Me.close_btn.Size = New System.Drawing.Size(75, 23)
        Me.close_btn.TabIndex = 1
        Me.close_btn.Text = "Cancel"
        Me.close_btn.UseVisualStyleBackColor = True
        '
        'save_btn
        '
        Me.save_btn.Location = New System.Drawing.Point(802, 613)
        Me.save_btn.Name = "save_btn"
        Me.save_btn.Size = New System.Drawing.Size(75, 23)
        Me.save_btn.TabIndex = 2
        Me.save_btn.Text = "Save"
        Me.save_btn.UseVisualStyleBackColor = True
        '
        'settingsWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(904, 645)
        Me.ControlBox = False
        Me.Controls.Add(Me.save_btn)
        Me.Controls.Add(Me.close_btn)
        Me.Controls.Add(Me.tabs)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.mameiniTxt)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "settingsWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.tabs.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.SystemsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.frameskipSlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PauseBrightnessSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContrastSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrightnessSlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.volumedBVAL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audioLatencySlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.JoystickSaturationSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JoystickDeadZoneSlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
