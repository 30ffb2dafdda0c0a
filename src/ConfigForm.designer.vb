Partial Class ConfigForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigForm))
        Me.CbProfiles = New System.Windows.Forms.ComboBox()
        Me.Tc = New System.Windows.Forms.TabControl()
        Me.TpGlobal = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CbRR = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CbForceRR = New System.Windows.Forms.CheckBox()
        Me.CbAFLevel = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.CbForceAF = New System.Windows.Forms.CheckBox()
        Me.CbQuadVertexBuffer = New System.Windows.Forms.CheckBox()
        Me.CbMRT = New System.Windows.Forms.CheckBox()
        Me.CbEnableShaders3_0 = New System.Windows.Forms.CheckBox()
        Me.PbGlobal = New System.Windows.Forms.PictureBox()
        Me.LGlobalInfo = New System.Windows.Forms.Label()
        Me.CbSkipShaderOptim = New System.Windows.Forms.CheckBox()
        Me.CbBugFixMode = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CbAA = New System.Windows.Forms.CheckBox()
        Me.CbAlternativeDepth = New System.Windows.Forms.CheckBox()
        Me.CbStart = New System.Windows.Forms.CheckBox()
        Me.LtbDepthBias = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpBloom = New System.Windows.Forms.TabPage()
        Me.CbBloom = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LBloomInfo = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NudBloomFadeTime = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CbOversaturation = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CbBloomQ = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PbBloom = New System.Windows.Forms.PictureBox()
        Me.LtbBloomAdaptation = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomCurveNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomAdaptationMult = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomLimit = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomCurveDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomScreenLevelNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomConstantPowerNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomPowerNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomScreenLevelDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomConstantPowerDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbBloomPowerDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpReflection = New System.Windows.Forms.TabPage()
        Me.CbReflection = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CbReflectionFlip = New System.Windows.Forms.CheckBox()
        Me.CbEnvBump = New System.Windows.Forms.CheckBox()
        Me.CbSinglePass = New System.Windows.Forms.CheckBox()
        Me.LReflectionInfo = New System.Windows.Forms.Label()
        Me.CbLowRes = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CbAdditiveReflection = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CbReflectionQ = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CbCurrentFrame = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PbReflection = New System.Windows.Forms.PictureBox()
        Me.LtbReflectionDepthBias = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbEnvBumpOffset = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbEnvBumpAmount = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbReflectionSourceTFactor = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbReflectionSourceSpecular = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbReflectionChromePower = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbReflectionPower = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpOcclusion = New System.Windows.Forms.TabPage()
        Me.CbOcclusion = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.LOcclusionInfo = New System.Windows.Forms.Label()
        Me.CbIndirectLighting = New System.Windows.Forms.CheckBox()
        Me.CbAmbientOcclusion = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CbOcclusionFilterQ = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CbOcclusionQ = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.CbOcclusionFilter = New System.Windows.Forms.CheckBox()
        Me.PbOcclusion = New System.Windows.Forms.PictureBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.LtbOccAdditiveIlluminationLevel = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbOccIlluminationLevel = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbOccBrighteningLevel = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbOccDarkeningLevel = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpShadow = New System.Windows.Forms.TabPage()
        Me.CbShadow = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.CbShadowFilter = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CbShadowFilterQ = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CbShadowQ = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PbShadow = New System.Windows.Forms.PictureBox()
        Me.LShadowInfo = New System.Windows.Forms.Label()
        Me.LtbShadowBlurRange = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbShadowScreenLevelNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbShadowScreenLevelDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbShadowIntensityNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbShadowIntensityDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbShadowFadeEnd = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbShadowFadeStart = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpWater = New System.Windows.Forms.TabPage()
        Me.CbWater = New System.Windows.Forms.CheckBox()
        Me.PbWater = New System.Windows.Forms.PictureBox()
        Me.LWaterInfo = New System.Windows.Forms.Label()
        Me.CbWaterQ = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CbWaterSmooth = New System.Windows.Forms.CheckBox()
        Me.LtbWaterFactor = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpDof = New System.Windows.Forms.TabPage()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.LDofInfo = New System.Windows.Forms.Label()
        Me.PbDof = New System.Windows.Forms.PictureBox()
        Me.CbDof = New System.Windows.Forms.CheckBox()
        Me.CbDofQ = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.LtbDofBlurinessRange = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbDofFocusRange = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbDofPasses = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpMotion = New System.Windows.Forms.TabPage()
        Me.LtbMotionBlurVelocity = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbMotionBlurRotation = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.CbMotionBlur = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.CbMotionBlurQ = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LMotionBlurInfo = New System.Windows.Forms.Label()
        Me.PbMotionBlur = New System.Windows.Forms.PictureBox()
        Me.TpLighting = New System.Windows.Forms.TabPage()
        Me.LPplInfo = New System.Windows.Forms.Label()
        Me.PbPpl = New System.Windows.Forms.PictureBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.LtbPPLSpecularGlossMult = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbPPLSpecularGlossMax = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbPPLSpecularGlossMin = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbPPLSpecularColorMult = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbPPLSpecularColorMax = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbPPLSpecularColorMin = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpColor = New System.Windows.Forms.TabPage()
        Me.CbPaletteTexture = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PbColor = New System.Windows.Forms.PictureBox()
        Me.LColorInfo = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LtbColorSaturationDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbColorSaturationNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbColorCurveDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbColorCurveNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbColorScreenNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbColorScreenDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbColorDarkeningNight = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.LtbColorDarkeningDay = New ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar()
        Me.TpInput = New System.Windows.Forms.TabPage()
        Me.BRestoreInput = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.PbInput = New System.Windows.Forms.PictureBox()
        Me.LInputInfo = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IkbFps = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbScreenshot = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbWater = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbShadow = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbCombination = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbReflection = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbOcclusion = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbBloom = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.IkbMod = New ENBSeries_Configurator_for_GTA_SA.InputKeyBox()
        Me.GetEnbFile = New System.Windows.Forms.OpenFileDialog()
        Me.MMain = New System.Windows.Forms.MenuStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BAutoConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEnbWeb = New System.Windows.Forms.ToolStripMenuItem()
        Me.BBrowseProfiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSysReq = New System.Windows.Forms.ToolStripMenuItem()
        Me.BProbSolve = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.BSettings = New System.Windows.Forms.ToolStripButton()
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.BSave = New System.Windows.Forms.ToolStripSplitButton()
        Me.BSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.CbActiveProfile = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FirstRunTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BgwActive = New System.ComponentModel.BackgroundWorker()
        Me.Tc.SuspendLayout()
        Me.TpGlobal.SuspendLayout()
        CType(Me.PbGlobal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpBloom.SuspendLayout()
        CType(Me.NudBloomFadeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbBloom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpReflection.SuspendLayout()
        CType(Me.PbReflection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpOcclusion.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbOcclusion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpShadow.SuspendLayout()
        CType(Me.PbShadow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpWater.SuspendLayout()
        CType(Me.PbWater, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpDof.SuspendLayout()
        CType(Me.PbDof, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpMotion.SuspendLayout()
        CType(Me.PbMotionBlur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpLighting.SuspendLayout()
        CType(Me.PbPpl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpColor.SuspendLayout()
        CType(Me.PbColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpInput.SuspendLayout()
        CType(Me.PbInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'CbProfiles
        '
        Me.CbProfiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CbProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbProfiles.DropDownWidth = 150
        Me.CbProfiles.FormattingEnabled = True
        Me.CbProfiles.IntegralHeight = False
        Me.CbProfiles.Location = New System.Drawing.Point(12, 389)
        Me.CbProfiles.Name = "CbProfiles"
        Me.CbProfiles.Size = New System.Drawing.Size(93, 21)
        Me.CbProfiles.TabIndex = 1
        '
        'Tc
        '
        Me.Tc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tc.CausesValidation = False
        Me.Tc.Controls.Add(Me.TpGlobal)
        Me.Tc.Controls.Add(Me.TpBloom)
        Me.Tc.Controls.Add(Me.TpReflection)
        Me.Tc.Controls.Add(Me.TpOcclusion)
        Me.Tc.Controls.Add(Me.TpShadow)
        Me.Tc.Controls.Add(Me.TpWater)
        Me.Tc.Controls.Add(Me.TpDof)
        Me.Tc.Controls.Add(Me.TpMotion)
        Me.Tc.Controls.Add(Me.TpLighting)
        Me.Tc.Controls.Add(Me.TpColor)
        Me.Tc.Controls.Add(Me.TpInput)
        Me.Tc.ItemSize = New System.Drawing.Size(62, 20)
        Me.Tc.Location = New System.Drawing.Point(12, 12)
        Me.Tc.Name = "Tc"
        Me.Tc.SelectedIndex = 0
        Me.Tc.ShowToolTips = True
        Me.Tc.Size = New System.Drawing.Size(609, 357)
        Me.Tc.TabIndex = 3
        '
        'TpGlobal
        '
        Me.TpGlobal.AutoScroll = True
        Me.TpGlobal.Controls.Add(Me.Label6)
        Me.TpGlobal.Controls.Add(Me.CbRR)
        Me.TpGlobal.Controls.Add(Me.Label48)
        Me.TpGlobal.Controls.Add(Me.CbForceRR)
        Me.TpGlobal.Controls.Add(Me.CbAFLevel)
        Me.TpGlobal.Controls.Add(Me.Label47)
        Me.TpGlobal.Controls.Add(Me.CbForceAF)
        Me.TpGlobal.Controls.Add(Me.CbQuadVertexBuffer)
        Me.TpGlobal.Controls.Add(Me.CbMRT)
        Me.TpGlobal.Controls.Add(Me.CbEnableShaders3_0)
        Me.TpGlobal.Controls.Add(Me.PbGlobal)
        Me.TpGlobal.Controls.Add(Me.LGlobalInfo)
        Me.TpGlobal.Controls.Add(Me.CbSkipShaderOptim)
        Me.TpGlobal.Controls.Add(Me.CbBugFixMode)
        Me.TpGlobal.Controls.Add(Me.Label2)
        Me.TpGlobal.Controls.Add(Me.CbAA)
        Me.TpGlobal.Controls.Add(Me.CbAlternativeDepth)
        Me.TpGlobal.Controls.Add(Me.CbStart)
        Me.TpGlobal.Controls.Add(Me.LtbDepthBias)
        Me.TpGlobal.Location = New System.Drawing.Point(4, 24)
        Me.TpGlobal.Name = "TpGlobal"
        Me.TpGlobal.Padding = New System.Windows.Forms.Padding(3)
        Me.TpGlobal.Size = New System.Drawing.Size(601, 329)
        Me.TpGlobal.TabIndex = 0
        Me.TpGlobal.Text = "Global"
        Me.TpGlobal.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 279)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Depth bias:"
        '
        'CbRR
        '
        Me.CbRR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbRR.Enabled = False
        Me.CbRR.FormattingEnabled = True
        Me.CbRR.Items.AddRange(New Object() {"60 Hz", "70 Hz", "75 Hz", "85 Hz", "100 Hz"})
        Me.CbRR.Location = New System.Drawing.Point(303, 199)
        Me.CbRR.Name = "CbRR"
        Me.CbRR.Size = New System.Drawing.Size(76, 21)
        Me.CbRR.TabIndex = 17
        Me.CbRR.Tag = "displayRefreshRateHz"
        Me.CbRR.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Enabled = False
        Me.Label48.Location = New System.Drawing.Point(161, 202)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(136, 13)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Custom display refresh rate:"
        Me.Label48.Visible = False
        '
        'CbForceRR
        '
        Me.CbForceRR.AutoSize = True
        Me.CbForceRR.Enabled = False
        Me.CbForceRR.Location = New System.Drawing.Point(6, 201)
        Me.CbForceRR.Name = "CbForceRR"
        Me.CbForceRR.Size = New System.Drawing.Size(132, 17)
        Me.CbForceRR.TabIndex = 15
        Me.CbForceRR.Tag = "forceDisplayRefreshRate"
        Me.CbForceRR.Text = "Force user refresh rate"
        Me.CbForceRR.UseVisualStyleBackColor = True
        Me.CbForceRR.Visible = False
        '
        'CbAFLevel
        '
        Me.CbAFLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbAFLevel.FormattingEnabled = True
        Me.CbAFLevel.Items.AddRange(New Object() {"1 x", "2 x", "4 x", "8 x", "16 x"})
        Me.CbAFLevel.Location = New System.Drawing.Point(330, 172)
        Me.CbAFLevel.Name = "CbAFLevel"
        Me.CbAFLevel.Size = New System.Drawing.Size(49, 21)
        Me.CbAFLevel.TabIndex = 14
        Me.CbAFLevel.Tag = "maxAnisotropy"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(172, 175)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(152, 13)
        Me.Label47.TabIndex = 13
        Me.Label47.Text = "Maximum anisotropy filter level:"
        '
        'CbForceAF
        '
        Me.CbForceAF.AutoSize = True
        Me.CbForceAF.Location = New System.Drawing.Point(6, 174)
        Me.CbForceAF.Name = "CbForceAF"
        Me.CbForceAF.Size = New System.Drawing.Size(143, 17)
        Me.CbForceAF.TabIndex = 12
        Me.CbForceAF.Tag = "forceAnisotropicFiltering"
        Me.CbForceAF.Text = "Force anisotropic filtering"
        Me.CbForceAF.UseVisualStyleBackColor = True
        '
        'CbQuadVertexBuffer
        '
        Me.CbQuadVertexBuffer.AutoSize = True
        Me.CbQuadVertexBuffer.Location = New System.Drawing.Point(6, 128)
        Me.CbQuadVertexBuffer.Name = "CbQuadVertexBuffer"
        Me.CbQuadVertexBuffer.Size = New System.Drawing.Size(148, 17)
        Me.CbQuadVertexBuffer.TabIndex = 11
        Me.CbQuadVertexBuffer.Tag = "quadVertexBuffer"
        Me.CbQuadVertexBuffer.Text = "Enable quad vertex buffer"
        Me.CbQuadVertexBuffer.UseVisualStyleBackColor = True
        '
        'CbMRT
        '
        Me.CbMRT.AutoSize = True
        Me.CbMRT.Location = New System.Drawing.Point(6, 151)
        Me.CbMRT.Name = "CbMRT"
        Me.CbMRT.Size = New System.Drawing.Size(119, 17)
        Me.CbMRT.TabIndex = 10
        Me.CbMRT.Tag = "mrtRendering"
        Me.CbMRT.Text = "Use MRT rendering"
        Me.CbMRT.UseVisualStyleBackColor = True
        Me.CbMRT.Visible = False
        '
        'CbEnableShaders3_0
        '
        Me.CbEnableShaders3_0.AutoSize = True
        Me.CbEnableShaders3_0.Location = New System.Drawing.Point(6, 82)
        Me.CbEnableShaders3_0.Name = "CbEnableShaders3_0"
        Me.CbEnableShaders3_0.Size = New System.Drawing.Size(117, 17)
        Me.CbEnableShaders3_0.TabIndex = 9
        Me.CbEnableShaders3_0.Tag = "shaders3_0"
        Me.CbEnableShaders3_0.Text = "Enable 3.0 shaders"
        Me.CbEnableShaders3_0.UseVisualStyleBackColor = True
        '
        'PbGlobal
        '
        Me.PbGlobal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbGlobal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbGlobal.Image = My.Resources.Resources.globaldiff
        Me.PbGlobal.Location = New System.Drawing.Point(395, 6)
        Me.PbGlobal.Name = "PbGlobal"
        Me.PbGlobal.Size = New System.Drawing.Size(200, 90)
        Me.PbGlobal.TabIndex = 8
        Me.PbGlobal.TabStop = False
        '
        'LGlobalInfo
        '
        Me.LGlobalInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LGlobalInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LGlobalInfo.Location = New System.Drawing.Point(395, 99)
        Me.LGlobalInfo.Name = "LGlobalInfo"
        Me.LGlobalInfo.Size = New System.Drawing.Size(200, 218)
        Me.LGlobalInfo.TabIndex = 6
        '
        'CbSkipShaderOptim
        '
        Me.CbSkipShaderOptim.AutoSize = True
        Me.CbSkipShaderOptim.Location = New System.Drawing.Point(6, 105)
        Me.CbSkipShaderOptim.Name = "CbSkipShaderOptim"
        Me.CbSkipShaderOptim.Size = New System.Drawing.Size(154, 17)
        Me.CbSkipShaderOptim.TabIndex = 5
        Me.CbSkipShaderOptim.Tag = "disableShaderOptim"
        Me.CbSkipShaderOptim.Text = "Disable shader optimization"
        Me.CbSkipShaderOptim.UseVisualStyleBackColor = True
        '
        'CbBugFixMode
        '
        Me.CbBugFixMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbBugFixMode.DropDownWidth = 350
        Me.CbBugFixMode.FormattingEnabled = True
        Me.CbBugFixMode.Items.AddRange(New Object() {"0 (R32G32F) - High quality and middle performance", "1 (R32F) - High quality and fast performance", "2 (A32R32G32B32F) - High quality and very slow performance", "3 (R16F) - Low quality and fastest performance", "4 (R16G16F) - Low quality and fast performance", "5 (A16R16G16B16F) - Low quality and middle performance"})
        Me.CbBugFixMode.Location = New System.Drawing.Point(83, 231)
        Me.CbBugFixMode.Name = "CbBugFixMode"
        Me.CbBugFixMode.Size = New System.Drawing.Size(296, 21)
        Me.CbBugFixMode.TabIndex = 4
        Me.CbBugFixMode.Tag = "bugfixMode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 234)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Bug-fix mode:"
        '
        'CbAA
        '
        Me.CbAA.AutoSize = True
        Me.CbAA.Location = New System.Drawing.Point(6, 59)
        Me.CbAA.Name = "CbAA"
        Me.CbAA.Size = New System.Drawing.Size(95, 17)
        Me.CbAA.TabIndex = 2
        Me.CbAA.Tag = "antialias"
        Me.CbAA.Text = "Allow anti-alias"
        Me.CbAA.UseVisualStyleBackColor = True
        '
        'CbAlternativeDepth
        '
        Me.CbAlternativeDepth.AutoSize = True
        Me.CbAlternativeDepth.Location = New System.Drawing.Point(6, 36)
        Me.CbAlternativeDepth.Name = "CbAlternativeDepth"
        Me.CbAlternativeDepth.Size = New System.Drawing.Size(147, 17)
        Me.CbAlternativeDepth.TabIndex = 1
        Me.CbAlternativeDepth.Tag = "alternativeDepth"
        Me.CbAlternativeDepth.Text = "Activate alternative depth"
        Me.CbAlternativeDepth.UseVisualStyleBackColor = True
        '
        'CbStart
        '
        Me.CbStart.AutoSize = True
        Me.CbStart.Location = New System.Drawing.Point(6, 6)
        Me.CbStart.Name = "CbStart"
        Me.CbStart.Size = New System.Drawing.Size(125, 17)
        Me.CbStart.TabIndex = 0
        Me.CbStart.Tag = "activateAtStart"
        Me.CbStart.Text = "Activate ENB at start"
        Me.CbStart.UseVisualStyleBackColor = True
        '
        'LtbDepthBias
        '
        Me.LtbDepthBias.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbDepthBias.BoundLabelsEnabled = False
        Me.LtbDepthBias.BoundsStringFormat = "{0:0}"
        Me.LtbDepthBias.LargeChange = 250
        Me.LtbDepthBias.Location = New System.Drawing.Point(83, 266)
        Me.LtbDepthBias.Maximum = 1000
        Me.LtbDepthBias.Minimum = 0
        Me.LtbDepthBias.Name = "LtbDepthBias"
        Me.LtbDepthBias.ShowBoundLabels = False
        Me.LtbDepthBias.ShowValueLabel = True
        Me.LtbDepthBias.Size = New System.Drawing.Size(202, 48)
        Me.LtbDepthBias.SmallChange = 50
        Me.LtbDepthBias.TabIndex = 23
        Me.LtbDepthBias.Tag = "depthbias"
        Me.LtbDepthBias.TickFrequency = 100
        Me.LtbDepthBias.Value = 0
        Me.LtbDepthBias.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbDepthBias.ValueStringFormat = "{0:0} m"
        '
        'TpBloom
        '
        Me.TpBloom.AutoScroll = True
        Me.TpBloom.Controls.Add(Me.CbBloom)
        Me.TpBloom.Controls.Add(Me.Label49)
        Me.TpBloom.Controls.Add(Me.LBloomInfo)
        Me.TpBloom.Controls.Add(Me.Label22)
        Me.TpBloom.Controls.Add(Me.NudBloomFadeTime)
        Me.TpBloom.Controls.Add(Me.Label21)
        Me.TpBloom.Controls.Add(Me.CbOversaturation)
        Me.TpBloom.Controls.Add(Me.Label32)
        Me.TpBloom.Controls.Add(Me.Label31)
        Me.TpBloom.Controls.Add(Me.Label29)
        Me.TpBloom.Controls.Add(Me.Label30)
        Me.TpBloom.Controls.Add(Me.Label27)
        Me.TpBloom.Controls.Add(Me.Label28)
        Me.TpBloom.Controls.Add(Me.Label26)
        Me.TpBloom.Controls.Add(Me.Label25)
        Me.TpBloom.Controls.Add(Me.CbBloomQ)
        Me.TpBloom.Controls.Add(Me.Label24)
        Me.TpBloom.Controls.Add(Me.Label23)
        Me.TpBloom.Controls.Add(Me.Label19)
        Me.TpBloom.Controls.Add(Me.PbBloom)
        Me.TpBloom.Controls.Add(Me.LtbBloomAdaptation)
        Me.TpBloom.Controls.Add(Me.LtbBloomCurveNight)
        Me.TpBloom.Controls.Add(Me.LtbBloomAdaptationMult)
        Me.TpBloom.Controls.Add(Me.LtbBloomLimit)
        Me.TpBloom.Controls.Add(Me.LtbBloomCurveDay)
        Me.TpBloom.Controls.Add(Me.LtbBloomScreenLevelNight)
        Me.TpBloom.Controls.Add(Me.LtbBloomConstantPowerNight)
        Me.TpBloom.Controls.Add(Me.LtbBloomPowerNight)
        Me.TpBloom.Controls.Add(Me.LtbBloomScreenLevelDay)
        Me.TpBloom.Controls.Add(Me.LtbBloomConstantPowerDay)
        Me.TpBloom.Controls.Add(Me.LtbBloomPowerDay)
        Me.TpBloom.Location = New System.Drawing.Point(4, 24)
        Me.TpBloom.Name = "TpBloom"
        Me.TpBloom.Padding = New System.Windows.Forms.Padding(3)
        Me.TpBloom.Size = New System.Drawing.Size(601, 329)
        Me.TpBloom.TabIndex = 4
        Me.TpBloom.Text = "Bloom"
        Me.TpBloom.UseVisualStyleBackColor = True
        '
        'CbBloom
        '
        Me.CbBloom.AutoSize = True
        Me.CbBloom.Location = New System.Drawing.Point(6, 8)
        Me.CbBloom.Name = "CbBloom"
        Me.CbBloom.Size = New System.Drawing.Size(125, 17)
        Me.CbBloom.TabIndex = 46
        Me.CbBloom.Tag = "bloom"
        Me.CbBloom.Text = "Enable bloom effects"
        Me.CbBloom.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(246, 220)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(59, 13)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "Bloom limit:"
        '
        'LBloomInfo
        '
        Me.LBloomInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBloomInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBloomInfo.Location = New System.Drawing.Point(395, 99)
        Me.LBloomInfo.Name = "LBloomInfo"
        Me.LBloomInfo.Size = New System.Drawing.Size(200, 218)
        Me.LBloomInfo.TabIndex = 29
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(116, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "seconds"
        '
        'NudBloomFadeTime
        '
        Me.NudBloomFadeTime.Location = New System.Drawing.Point(65, 32)
        Me.NudBloomFadeTime.Name = "NudBloomFadeTime"
        Me.NudBloomFadeTime.Size = New System.Drawing.Size(45, 20)
        Me.NudBloomFadeTime.TabIndex = 5
        Me.NudBloomFadeTime.Tag = "bloomFadeTime"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Fade time:"
        '
        'CbOversaturation
        '
        Me.CbOversaturation.AutoSize = True
        Me.CbOversaturation.Location = New System.Drawing.Point(258, 33)
        Me.CbOversaturation.Name = "CbOversaturation"
        Me.CbOversaturation.Size = New System.Drawing.Size(121, 17)
        Me.CbOversaturation.TabIndex = 28
        Me.CbOversaturation.Tag = "oversaturation"
        Me.CbOversaturation.Text = "Allow oversaturation"
        Me.CbOversaturation.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(122, 262)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 13)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "Adaptation multiplier:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(122, 198)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(86, 13)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "Adaptation level:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 262)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(108, 13)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Gamma curve (night):"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 198)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(102, 13)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Gamma curve (day):"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(119, 124)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(116, 13)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "Constant power (night):"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(246, 124)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 13)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "Screen level (night):"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 123)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Power (night):"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(246, 59)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 13)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "Screen level (day):"
        '
        'CbBloomQ
        '
        Me.CbBloomQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbBloomQ.FormattingEnabled = True
        Me.CbBloomQ.Items.AddRange(New Object() {"Maximal", "Normal", "Minimal"})
        Me.CbBloomQ.Location = New System.Drawing.Point(259, 6)
        Me.CbBloomQ.Name = "CbBloomQ"
        Me.CbBloomQ.Size = New System.Drawing.Size(120, 21)
        Me.CbBloomQ.TabIndex = 10
        Me.CbBloomQ.Tag = "bloomQ"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(181, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Bloom quality:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(119, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 13)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Constant power (day):"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Power (day):"
        '
        'PbBloom
        '
        Me.PbBloom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbBloom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbBloom.Image = My.Resources.Resources.bloomdiff2
        Me.PbBloom.Location = New System.Drawing.Point(395, 6)
        Me.PbBloom.Name = "PbBloom"
        Me.PbBloom.Size = New System.Drawing.Size(200, 90)
        Me.PbBloom.TabIndex = 30
        Me.PbBloom.TabStop = False
        '
        'LtbBloomAdaptation
        '
        Me.LtbBloomAdaptation.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomAdaptation.BoundLabelsEnabled = False
        Me.LtbBloomAdaptation.BoundsStringFormat = "{0:0}"
        Me.LtbBloomAdaptation.LargeChange = 10
        Me.LtbBloomAdaptation.Location = New System.Drawing.Point(122, 214)
        Me.LtbBloomAdaptation.Maximum = 100
        Me.LtbBloomAdaptation.Minimum = 0
        Me.LtbBloomAdaptation.Name = "LtbBloomAdaptation"
        Me.LtbBloomAdaptation.ShowBoundLabels = False
        Me.LtbBloomAdaptation.ShowValueLabel = True
        Me.LtbBloomAdaptation.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomAdaptation.SmallChange = 1
        Me.LtbBloomAdaptation.TabIndex = 45
        Me.LtbBloomAdaptation.Tag = "bloomAdaptationLevel"
        Me.LtbBloomAdaptation.TickFrequency = 10
        Me.LtbBloomAdaptation.Value = 0
        Me.LtbBloomAdaptation.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomAdaptation.ValueStringFormat = "{0:0} %"
        '
        'LtbBloomCurveNight
        '
        Me.LtbBloomCurveNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomCurveNight.BoundLabelsEnabled = False
        Me.LtbBloomCurveNight.BoundsStringFormat = "{0:0}"
        Me.LtbBloomCurveNight.LargeChange = 10
        Me.LtbBloomCurveNight.Location = New System.Drawing.Point(9, 278)
        Me.LtbBloomCurveNight.Maximum = 10
        Me.LtbBloomCurveNight.Minimum = -10
        Me.LtbBloomCurveNight.Name = "LtbBloomCurveNight"
        Me.LtbBloomCurveNight.ShowBoundLabels = False
        Me.LtbBloomCurveNight.ShowValueLabel = True
        Me.LtbBloomCurveNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomCurveNight.SmallChange = 1
        Me.LtbBloomCurveNight.TabIndex = 44
        Me.LtbBloomCurveNight.Tag = "bloomGammaNightCurve"
        Me.LtbBloomCurveNight.TickFrequency = 2
        Me.LtbBloomCurveNight.Value = 0
        Me.LtbBloomCurveNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomCurveNight.ValueStringFormat = "{0:0}"
        '
        'LtbBloomAdaptationMult
        '
        Me.LtbBloomAdaptationMult.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomAdaptationMult.BoundLabelsEnabled = False
        Me.LtbBloomAdaptationMult.BoundsStringFormat = "{0:0}"
        Me.LtbBloomAdaptationMult.LargeChange = 10
        Me.LtbBloomAdaptationMult.Location = New System.Drawing.Point(122, 278)
        Me.LtbBloomAdaptationMult.Maximum = 100
        Me.LtbBloomAdaptationMult.Minimum = 0
        Me.LtbBloomAdaptationMult.Name = "LtbBloomAdaptationMult"
        Me.LtbBloomAdaptationMult.ShowBoundLabels = False
        Me.LtbBloomAdaptationMult.ShowValueLabel = True
        Me.LtbBloomAdaptationMult.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomAdaptationMult.SmallChange = 1
        Me.LtbBloomAdaptationMult.TabIndex = 43
        Me.LtbBloomAdaptationMult.Tag = "bloomAdaptationMultiplier"
        Me.LtbBloomAdaptationMult.TickFrequency = 10
        Me.LtbBloomAdaptationMult.Value = 0
        Me.LtbBloomAdaptationMult.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomAdaptationMult.ValueStringFormat = "{0:0} %"
        '
        'LtbBloomLimit
        '
        Me.LtbBloomLimit.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomLimit.BoundLabelsEnabled = False
        Me.LtbBloomLimit.BoundsStringFormat = "{0:0}"
        Me.LtbBloomLimit.LargeChange = 10
        Me.LtbBloomLimit.Location = New System.Drawing.Point(249, 234)
        Me.LtbBloomLimit.Maximum = 100
        Me.LtbBloomLimit.Minimum = 0
        Me.LtbBloomLimit.Name = "LtbBloomLimit"
        Me.LtbBloomLimit.ShowBoundLabels = False
        Me.LtbBloomLimit.ShowValueLabel = True
        Me.LtbBloomLimit.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomLimit.SmallChange = 1
        Me.LtbBloomLimit.TabIndex = 42
        Me.LtbBloomLimit.Tag = "bloomLimit"
        Me.LtbBloomLimit.TickFrequency = 10
        Me.LtbBloomLimit.Value = 0
        Me.LtbBloomLimit.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomLimit.ValueStringFormat = "{0:0}"
        '
        'LtbBloomCurveDay
        '
        Me.LtbBloomCurveDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomCurveDay.BoundLabelsEnabled = False
        Me.LtbBloomCurveDay.BoundsStringFormat = "{0:0}"
        Me.LtbBloomCurveDay.LargeChange = 10
        Me.LtbBloomCurveDay.Location = New System.Drawing.Point(9, 214)
        Me.LtbBloomCurveDay.Maximum = 10
        Me.LtbBloomCurveDay.Minimum = -10
        Me.LtbBloomCurveDay.Name = "LtbBloomCurveDay"
        Me.LtbBloomCurveDay.ShowBoundLabels = False
        Me.LtbBloomCurveDay.ShowValueLabel = True
        Me.LtbBloomCurveDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomCurveDay.SmallChange = 1
        Me.LtbBloomCurveDay.TabIndex = 40
        Me.LtbBloomCurveDay.Tag = "bloomGammaDayCurve"
        Me.LtbBloomCurveDay.TickFrequency = 2
        Me.LtbBloomCurveDay.Value = 0
        Me.LtbBloomCurveDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomCurveDay.ValueStringFormat = "{0:0}"
        '
        'LtbBloomScreenLevelNight
        '
        Me.LtbBloomScreenLevelNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomScreenLevelNight.BoundLabelsEnabled = False
        Me.LtbBloomScreenLevelNight.BoundsStringFormat = "{0:0}"
        Me.LtbBloomScreenLevelNight.LargeChange = 10
        Me.LtbBloomScreenLevelNight.Location = New System.Drawing.Point(249, 140)
        Me.LtbBloomScreenLevelNight.Maximum = 100
        Me.LtbBloomScreenLevelNight.Minimum = 0
        Me.LtbBloomScreenLevelNight.Name = "LtbBloomScreenLevelNight"
        Me.LtbBloomScreenLevelNight.ShowBoundLabels = False
        Me.LtbBloomScreenLevelNight.ShowValueLabel = True
        Me.LtbBloomScreenLevelNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomScreenLevelNight.SmallChange = 1
        Me.LtbBloomScreenLevelNight.TabIndex = 39
        Me.LtbBloomScreenLevelNight.Tag = "bloomScreenNightLevel"
        Me.LtbBloomScreenLevelNight.TickFrequency = 10
        Me.LtbBloomScreenLevelNight.Value = 0
        Me.LtbBloomScreenLevelNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomScreenLevelNight.ValueStringFormat = "{0:0} %"
        '
        'LtbBloomConstantPowerNight
        '
        Me.LtbBloomConstantPowerNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomConstantPowerNight.BoundLabelsEnabled = False
        Me.LtbBloomConstantPowerNight.BoundsStringFormat = "{0:0}"
        Me.LtbBloomConstantPowerNight.LargeChange = 10
        Me.LtbBloomConstantPowerNight.Location = New System.Drawing.Point(122, 140)
        Me.LtbBloomConstantPowerNight.Maximum = 100
        Me.LtbBloomConstantPowerNight.Minimum = 0
        Me.LtbBloomConstantPowerNight.Name = "LtbBloomConstantPowerNight"
        Me.LtbBloomConstantPowerNight.ShowBoundLabels = False
        Me.LtbBloomConstantPowerNight.ShowValueLabel = True
        Me.LtbBloomConstantPowerNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomConstantPowerNight.SmallChange = 1
        Me.LtbBloomConstantPowerNight.TabIndex = 38
        Me.LtbBloomConstantPowerNight.Tag = "bloomConstantNightPower"
        Me.LtbBloomConstantPowerNight.TickFrequency = 10
        Me.LtbBloomConstantPowerNight.Value = 0
        Me.LtbBloomConstantPowerNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomConstantPowerNight.ValueStringFormat = "{0:0}"
        '
        'LtbBloomPowerNight
        '
        Me.LtbBloomPowerNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomPowerNight.BoundLabelsEnabled = False
        Me.LtbBloomPowerNight.BoundsStringFormat = "{0:0}"
        Me.LtbBloomPowerNight.LargeChange = 10
        Me.LtbBloomPowerNight.Location = New System.Drawing.Point(9, 140)
        Me.LtbBloomPowerNight.Maximum = 100
        Me.LtbBloomPowerNight.Minimum = 0
        Me.LtbBloomPowerNight.Name = "LtbBloomPowerNight"
        Me.LtbBloomPowerNight.ShowBoundLabels = False
        Me.LtbBloomPowerNight.ShowValueLabel = True
        Me.LtbBloomPowerNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomPowerNight.SmallChange = 1
        Me.LtbBloomPowerNight.TabIndex = 37
        Me.LtbBloomPowerNight.Tag = "bloomNightPower"
        Me.LtbBloomPowerNight.TickFrequency = 10
        Me.LtbBloomPowerNight.Value = 0
        Me.LtbBloomPowerNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomPowerNight.ValueStringFormat = "{0:0}"
        '
        'LtbBloomScreenLevelDay
        '
        Me.LtbBloomScreenLevelDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomScreenLevelDay.BoundLabelsEnabled = False
        Me.LtbBloomScreenLevelDay.BoundsStringFormat = "{0:0}"
        Me.LtbBloomScreenLevelDay.LargeChange = 10
        Me.LtbBloomScreenLevelDay.Location = New System.Drawing.Point(249, 75)
        Me.LtbBloomScreenLevelDay.Maximum = 100
        Me.LtbBloomScreenLevelDay.Minimum = 0
        Me.LtbBloomScreenLevelDay.Name = "LtbBloomScreenLevelDay"
        Me.LtbBloomScreenLevelDay.ShowBoundLabels = False
        Me.LtbBloomScreenLevelDay.ShowValueLabel = True
        Me.LtbBloomScreenLevelDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomScreenLevelDay.SmallChange = 1
        Me.LtbBloomScreenLevelDay.TabIndex = 36
        Me.LtbBloomScreenLevelDay.Tag = "bloomScreenDayLevel"
        Me.LtbBloomScreenLevelDay.TickFrequency = 10
        Me.LtbBloomScreenLevelDay.Value = 0
        Me.LtbBloomScreenLevelDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomScreenLevelDay.ValueStringFormat = "{0:0} %"
        '
        'LtbBloomConstantPowerDay
        '
        Me.LtbBloomConstantPowerDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomConstantPowerDay.BoundLabelsEnabled = False
        Me.LtbBloomConstantPowerDay.BoundsStringFormat = "{0:0}"
        Me.LtbBloomConstantPowerDay.LargeChange = 10
        Me.LtbBloomConstantPowerDay.Location = New System.Drawing.Point(122, 75)
        Me.LtbBloomConstantPowerDay.Maximum = 100
        Me.LtbBloomConstantPowerDay.Minimum = 0
        Me.LtbBloomConstantPowerDay.Name = "LtbBloomConstantPowerDay"
        Me.LtbBloomConstantPowerDay.ShowBoundLabels = False
        Me.LtbBloomConstantPowerDay.ShowValueLabel = True
        Me.LtbBloomConstantPowerDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomConstantPowerDay.SmallChange = 1
        Me.LtbBloomConstantPowerDay.TabIndex = 35
        Me.LtbBloomConstantPowerDay.Tag = "bloomConstantDayPower"
        Me.LtbBloomConstantPowerDay.TickFrequency = 10
        Me.LtbBloomConstantPowerDay.Value = 0
        Me.LtbBloomConstantPowerDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomConstantPowerDay.ValueStringFormat = "{0:0}"
        '
        'LtbBloomPowerDay
        '
        Me.LtbBloomPowerDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbBloomPowerDay.BoundLabelsEnabled = False
        Me.LtbBloomPowerDay.BoundsStringFormat = "{0:0}"
        Me.LtbBloomPowerDay.LargeChange = 10
        Me.LtbBloomPowerDay.Location = New System.Drawing.Point(9, 75)
        Me.LtbBloomPowerDay.Maximum = 100
        Me.LtbBloomPowerDay.Minimum = 0
        Me.LtbBloomPowerDay.Name = "LtbBloomPowerDay"
        Me.LtbBloomPowerDay.ShowBoundLabels = False
        Me.LtbBloomPowerDay.ShowValueLabel = True
        Me.LtbBloomPowerDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbBloomPowerDay.SmallChange = 1
        Me.LtbBloomPowerDay.TabIndex = 34
        Me.LtbBloomPowerDay.Tag = "bloomDayPower"
        Me.LtbBloomPowerDay.TickFrequency = 10
        Me.LtbBloomPowerDay.Value = 0
        Me.LtbBloomPowerDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbBloomPowerDay.ValueStringFormat = "{0:0}"
        '
        'TpReflection
        '
        Me.TpReflection.AutoScroll = True
        Me.TpReflection.Controls.Add(Me.CbReflection)
        Me.TpReflection.Controls.Add(Me.Label65)
        Me.TpReflection.Controls.Add(Me.Label4)
        Me.TpReflection.Controls.Add(Me.CbReflectionFlip)
        Me.TpReflection.Controls.Add(Me.CbEnvBump)
        Me.TpReflection.Controls.Add(Me.CbSinglePass)
        Me.TpReflection.Controls.Add(Me.LReflectionInfo)
        Me.TpReflection.Controls.Add(Me.CbLowRes)
        Me.TpReflection.Controls.Add(Me.Label18)
        Me.TpReflection.Controls.Add(Me.CbAdditiveReflection)
        Me.TpReflection.Controls.Add(Me.Label20)
        Me.TpReflection.Controls.Add(Me.Label17)
        Me.TpReflection.Controls.Add(Me.CbReflectionQ)
        Me.TpReflection.Controls.Add(Me.Label16)
        Me.TpReflection.Controls.Add(Me.CbCurrentFrame)
        Me.TpReflection.Controls.Add(Me.Label15)
        Me.TpReflection.Controls.Add(Me.Label14)
        Me.TpReflection.Controls.Add(Me.PbReflection)
        Me.TpReflection.Controls.Add(Me.LtbReflectionDepthBias)
        Me.TpReflection.Controls.Add(Me.LtbEnvBumpOffset)
        Me.TpReflection.Controls.Add(Me.LtbEnvBumpAmount)
        Me.TpReflection.Controls.Add(Me.LtbReflectionSourceTFactor)
        Me.TpReflection.Controls.Add(Me.LtbReflectionSourceSpecular)
        Me.TpReflection.Controls.Add(Me.LtbReflectionChromePower)
        Me.TpReflection.Controls.Add(Me.LtbReflectionPower)
        Me.TpReflection.Location = New System.Drawing.Point(4, 24)
        Me.TpReflection.Name = "TpReflection"
        Me.TpReflection.Padding = New System.Windows.Forms.Padding(3)
        Me.TpReflection.Size = New System.Drawing.Size(601, 329)
        Me.TpReflection.TabIndex = 3
        Me.TpReflection.Text = "Reflection"
        Me.TpReflection.UseVisualStyleBackColor = True
        '
        'CbReflection
        '
        Me.CbReflection.AutoSize = True
        Me.CbReflection.Location = New System.Drawing.Point(6, 8)
        Me.CbReflection.Name = "CbReflection"
        Me.CbReflection.Size = New System.Drawing.Size(105, 17)
        Me.CbReflection.TabIndex = 41
        Me.CbReflection.Tag = "reflection"
        Me.CbReflection.Text = "Enable reflection"
        Me.CbReflection.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(251, 246)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(88, 13)
        Me.Label65.TabIndex = 38
        Me.Label65.Text = "ENV Bump offset"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(251, 181)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "ENV Bump amount"
        '
        'CbReflectionFlip
        '
        Me.CbReflectionFlip.AutoSize = True
        Me.CbReflectionFlip.Location = New System.Drawing.Point(6, 267)
        Me.CbReflectionFlip.Name = "CbReflectionFlip"
        Me.CbReflectionFlip.Size = New System.Drawing.Size(90, 17)
        Me.CbReflectionFlip.TabIndex = 24
        Me.CbReflectionFlip.Tag = "reflectionFlip"
        Me.CbReflectionFlip.Text = "Reflection flip"
        Me.CbReflectionFlip.UseVisualStyleBackColor = True
        '
        'CbEnvBump
        '
        Me.CbEnvBump.AutoSize = True
        Me.CbEnvBump.Location = New System.Drawing.Point(6, 290)
        Me.CbEnvBump.Name = "CbEnvBump"
        Me.CbEnvBump.Size = New System.Drawing.Size(142, 17)
        Me.CbEnvBump.TabIndex = 23
        Me.CbEnvBump.Tag = "envBumpMapping"
        Me.CbEnvBump.Text = "Use ENV bump mapping"
        Me.CbEnvBump.UseVisualStyleBackColor = True
        '
        'CbSinglePass
        '
        Me.CbSinglePass.AutoSize = True
        Me.CbSinglePass.Location = New System.Drawing.Point(6, 244)
        Me.CbSinglePass.Name = "CbSinglePass"
        Me.CbSinglePass.Size = New System.Drawing.Size(149, 17)
        Me.CbSinglePass.TabIndex = 22
        Me.CbSinglePass.Tag = "singlePassReflection"
        Me.CbSinglePass.Text = "Use Single Pass reflection"
        Me.CbSinglePass.UseVisualStyleBackColor = True
        '
        'LReflectionInfo
        '
        Me.LReflectionInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LReflectionInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LReflectionInfo.Location = New System.Drawing.Point(395, 99)
        Me.LReflectionInfo.Name = "LReflectionInfo"
        Me.LReflectionInfo.Size = New System.Drawing.Size(200, 218)
        Me.LReflectionInfo.TabIndex = 20
        '
        'CbLowRes
        '
        Me.CbLowRes.AutoSize = True
        Me.CbLowRes.Location = New System.Drawing.Point(6, 221)
        Me.CbLowRes.Name = "CbLowRes"
        Me.CbLowRes.Size = New System.Drawing.Size(127, 17)
        Me.CbLowRes.TabIndex = 19
        Me.CbLowRes.Tag = "lowresReflection"
        Me.CbLowRes.Text = "Use low-res reflection"
        Me.CbLowRes.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(251, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Reflection depth bias:"
        '
        'CbAdditiveReflection
        '
        Me.CbAdditiveReflection.AutoSize = True
        Me.CbAdditiveReflection.Location = New System.Drawing.Point(6, 198)
        Me.CbAdditiveReflection.Name = "CbAdditiveReflection"
        Me.CbAdditiveReflection.Size = New System.Drawing.Size(131, 17)
        Me.CbAdditiveReflection.TabIndex = 13
        Me.CbAdditiveReflection.Tag = "additiveReflection"
        Me.CbAdditiveReflection.Text = "Use additive reflection"
        Me.CbAdditiveReflection.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(122, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Source texture factor:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(122, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 13)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Source specular:"
        '
        'CbReflectionQ
        '
        Me.CbReflectionQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbReflectionQ.FormattingEnabled = True
        Me.CbReflectionQ.Items.AddRange(New Object() {"Best quality, slowest speed", "Balanced quality and speed", "Lowest quality, fastest speed"})
        Me.CbReflectionQ.Location = New System.Drawing.Point(259, 6)
        Me.CbReflectionQ.Name = "CbReflectionQ"
        Me.CbReflectionQ.Size = New System.Drawing.Size(120, 21)
        Me.CbReflectionQ.TabIndex = 7
        Me.CbReflectionQ.Tag = "reflectionQ"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(162, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Reflection quality:"
        '
        'CbCurrentFrame
        '
        Me.CbCurrentFrame.AutoSize = True
        Me.CbCurrentFrame.Location = New System.Drawing.Point(6, 175)
        Me.CbCurrentFrame.Name = "CbCurrentFrame"
        Me.CbCurrentFrame.Size = New System.Drawing.Size(156, 17)
        Me.CbCurrentFrame.TabIndex = 4
        Me.CbCurrentFrame.Tag = "currentFrameReflection"
        Me.CbCurrentFrame.Text = "Use current frame reflection"
        Me.CbCurrentFrame.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 103)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Chrome power:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Reflection power:"
        '
        'PbReflection
        '
        Me.PbReflection.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbReflection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbReflection.Image = My.Resources.Resources.carrefdiff
        Me.PbReflection.Location = New System.Drawing.Point(395, 6)
        Me.PbReflection.Name = "PbReflection"
        Me.PbReflection.Size = New System.Drawing.Size(200, 90)
        Me.PbReflection.TabIndex = 21
        Me.PbReflection.TabStop = False
        '
        'LtbReflectionDepthBias
        '
        Me.LtbReflectionDepthBias.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbReflectionDepthBias.BoundLabelsEnabled = False
        Me.LtbReflectionDepthBias.BoundsStringFormat = "{0:0}"
        Me.LtbReflectionDepthBias.LargeChange = 10
        Me.LtbReflectionDepthBias.Location = New System.Drawing.Point(254, 54)
        Me.LtbReflectionDepthBias.Maximum = 1000
        Me.LtbReflectionDepthBias.Minimum = 0
        Me.LtbReflectionDepthBias.Name = "LtbReflectionDepthBias"
        Me.LtbReflectionDepthBias.ShowBoundLabels = False
        Me.LtbReflectionDepthBias.ShowValueLabel = True
        Me.LtbReflectionDepthBias.Size = New System.Drawing.Size(101, 45)
        Me.LtbReflectionDepthBias.SmallChange = 10
        Me.LtbReflectionDepthBias.TabIndex = 40
        Me.LtbReflectionDepthBias.Tag = "reflectionDepthBias"
        Me.LtbReflectionDepthBias.TickFrequency = 100
        Me.LtbReflectionDepthBias.Value = 0
        Me.LtbReflectionDepthBias.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbReflectionDepthBias.ValueStringFormat = "{0:0}"
        '
        'LtbEnvBumpOffset
        '
        Me.LtbEnvBumpOffset.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbEnvBumpOffset.BoundLabelsEnabled = False
        Me.LtbEnvBumpOffset.BoundsStringFormat = "{0:0}"
        Me.LtbEnvBumpOffset.LargeChange = 10
        Me.LtbEnvBumpOffset.Location = New System.Drawing.Point(254, 262)
        Me.LtbEnvBumpOffset.Maximum = 1000
        Me.LtbEnvBumpOffset.Minimum = 0
        Me.LtbEnvBumpOffset.Name = "LtbEnvBumpOffset"
        Me.LtbEnvBumpOffset.ShowBoundLabels = False
        Me.LtbEnvBumpOffset.ShowValueLabel = True
        Me.LtbEnvBumpOffset.Size = New System.Drawing.Size(101, 45)
        Me.LtbEnvBumpOffset.SmallChange = 10
        Me.LtbEnvBumpOffset.TabIndex = 39
        Me.LtbEnvBumpOffset.Tag = "envBumpOffset"
        Me.LtbEnvBumpOffset.TickFrequency = 100
        Me.LtbEnvBumpOffset.Value = 0
        Me.LtbEnvBumpOffset.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbEnvBumpOffset.ValueStringFormat = "{0:0}"
        '
        'LtbEnvBumpAmount
        '
        Me.LtbEnvBumpAmount.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbEnvBumpAmount.BoundLabelsEnabled = False
        Me.LtbEnvBumpAmount.BoundsStringFormat = "{0:0}"
        Me.LtbEnvBumpAmount.LargeChange = 10
        Me.LtbEnvBumpAmount.Location = New System.Drawing.Point(254, 197)
        Me.LtbEnvBumpAmount.Maximum = 1000
        Me.LtbEnvBumpAmount.Minimum = 0
        Me.LtbEnvBumpAmount.Name = "LtbEnvBumpAmount"
        Me.LtbEnvBumpAmount.ShowBoundLabels = False
        Me.LtbEnvBumpAmount.ShowValueLabel = True
        Me.LtbEnvBumpAmount.Size = New System.Drawing.Size(101, 45)
        Me.LtbEnvBumpAmount.SmallChange = 10
        Me.LtbEnvBumpAmount.TabIndex = 37
        Me.LtbEnvBumpAmount.Tag = "envBumpFactor"
        Me.LtbEnvBumpAmount.TickFrequency = 100
        Me.LtbEnvBumpAmount.Value = 0
        Me.LtbEnvBumpAmount.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbEnvBumpAmount.ValueStringFormat = "{0:0}"
        '
        'LtbReflectionSourceTFactor
        '
        Me.LtbReflectionSourceTFactor.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbReflectionSourceTFactor.BoundLabelsEnabled = False
        Me.LtbReflectionSourceTFactor.BoundsStringFormat = "{0:0}"
        Me.LtbReflectionSourceTFactor.LargeChange = 10
        Me.LtbReflectionSourceTFactor.Location = New System.Drawing.Point(125, 119)
        Me.LtbReflectionSourceTFactor.Maximum = 100
        Me.LtbReflectionSourceTFactor.Minimum = 0
        Me.LtbReflectionSourceTFactor.Name = "LtbReflectionSourceTFactor"
        Me.LtbReflectionSourceTFactor.ShowBoundLabels = False
        Me.LtbReflectionSourceTFactor.ShowValueLabel = True
        Me.LtbReflectionSourceTFactor.Size = New System.Drawing.Size(101, 45)
        Me.LtbReflectionSourceTFactor.SmallChange = 1
        Me.LtbReflectionSourceTFactor.TabIndex = 36
        Me.LtbReflectionSourceTFactor.Tag = "reflectionSourceTextureFactor"
        Me.LtbReflectionSourceTFactor.TickFrequency = 10
        Me.LtbReflectionSourceTFactor.Value = 0
        Me.LtbReflectionSourceTFactor.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbReflectionSourceTFactor.ValueStringFormat = "{0:0} %"
        '
        'LtbReflectionSourceSpecular
        '
        Me.LtbReflectionSourceSpecular.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbReflectionSourceSpecular.BoundLabelsEnabled = False
        Me.LtbReflectionSourceSpecular.BoundsStringFormat = "{0:0}"
        Me.LtbReflectionSourceSpecular.LargeChange = 10
        Me.LtbReflectionSourceSpecular.Location = New System.Drawing.Point(125, 54)
        Me.LtbReflectionSourceSpecular.Maximum = 100
        Me.LtbReflectionSourceSpecular.Minimum = 0
        Me.LtbReflectionSourceSpecular.Name = "LtbReflectionSourceSpecular"
        Me.LtbReflectionSourceSpecular.ShowBoundLabels = False
        Me.LtbReflectionSourceSpecular.ShowValueLabel = True
        Me.LtbReflectionSourceSpecular.Size = New System.Drawing.Size(101, 45)
        Me.LtbReflectionSourceSpecular.SmallChange = 1
        Me.LtbReflectionSourceSpecular.TabIndex = 35
        Me.LtbReflectionSourceSpecular.Tag = "reflectionSourceSpecular"
        Me.LtbReflectionSourceSpecular.TickFrequency = 10
        Me.LtbReflectionSourceSpecular.Value = 0
        Me.LtbReflectionSourceSpecular.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbReflectionSourceSpecular.ValueStringFormat = "{0:0} %"
        '
        'LtbReflectionChromePower
        '
        Me.LtbReflectionChromePower.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbReflectionChromePower.BoundLabelsEnabled = False
        Me.LtbReflectionChromePower.BoundsStringFormat = "{0:0}"
        Me.LtbReflectionChromePower.LargeChange = 10
        Me.LtbReflectionChromePower.Location = New System.Drawing.Point(6, 119)
        Me.LtbReflectionChromePower.Maximum = 100
        Me.LtbReflectionChromePower.Minimum = 0
        Me.LtbReflectionChromePower.Name = "LtbReflectionChromePower"
        Me.LtbReflectionChromePower.ShowBoundLabels = False
        Me.LtbReflectionChromePower.ShowValueLabel = True
        Me.LtbReflectionChromePower.Size = New System.Drawing.Size(101, 45)
        Me.LtbReflectionChromePower.SmallChange = 1
        Me.LtbReflectionChromePower.TabIndex = 34
        Me.LtbReflectionChromePower.Tag = "chromePower"
        Me.LtbReflectionChromePower.TickFrequency = 10
        Me.LtbReflectionChromePower.Value = 0
        Me.LtbReflectionChromePower.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbReflectionChromePower.ValueStringFormat = "{0:0}"
        '
        'LtbReflectionPower
        '
        Me.LtbReflectionPower.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbReflectionPower.BoundLabelsEnabled = False
        Me.LtbReflectionPower.BoundsStringFormat = "{0:0}"
        Me.LtbReflectionPower.LargeChange = 10
        Me.LtbReflectionPower.Location = New System.Drawing.Point(6, 54)
        Me.LtbReflectionPower.Maximum = 100
        Me.LtbReflectionPower.Minimum = 0
        Me.LtbReflectionPower.Name = "LtbReflectionPower"
        Me.LtbReflectionPower.ShowBoundLabels = False
        Me.LtbReflectionPower.ShowValueLabel = True
        Me.LtbReflectionPower.Size = New System.Drawing.Size(101, 45)
        Me.LtbReflectionPower.SmallChange = 1
        Me.LtbReflectionPower.TabIndex = 33
        Me.LtbReflectionPower.Tag = "reflectionPower"
        Me.LtbReflectionPower.TickFrequency = 10
        Me.LtbReflectionPower.Value = 0
        Me.LtbReflectionPower.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbReflectionPower.ValueStringFormat = "{0:0}"
        '
        'TpOcclusion
        '
        Me.TpOcclusion.Controls.Add(Me.CbOcclusion)
        Me.TpOcclusion.Controls.Add(Me.CheckBox24)
        Me.TpOcclusion.Controls.Add(Me.NumericUpDown5)
        Me.TpOcclusion.Controls.Add(Me.Label53)
        Me.TpOcclusion.Controls.Add(Me.LOcclusionInfo)
        Me.TpOcclusion.Controls.Add(Me.CbIndirectLighting)
        Me.TpOcclusion.Controls.Add(Me.CbAmbientOcclusion)
        Me.TpOcclusion.Controls.Add(Me.Label38)
        Me.TpOcclusion.Controls.Add(Me.Label37)
        Me.TpOcclusion.Controls.Add(Me.Label36)
        Me.TpOcclusion.Controls.Add(Me.Label35)
        Me.TpOcclusion.Controls.Add(Me.CbOcclusionFilterQ)
        Me.TpOcclusion.Controls.Add(Me.Label34)
        Me.TpOcclusion.Controls.Add(Me.CbOcclusionQ)
        Me.TpOcclusion.Controls.Add(Me.Label33)
        Me.TpOcclusion.Controls.Add(Me.CbOcclusionFilter)
        Me.TpOcclusion.Controls.Add(Me.PbOcclusion)
        Me.TpOcclusion.Controls.Add(Me.CheckBox25)
        Me.TpOcclusion.Controls.Add(Me.LtbOccAdditiveIlluminationLevel)
        Me.TpOcclusion.Controls.Add(Me.LtbOccIlluminationLevel)
        Me.TpOcclusion.Controls.Add(Me.LtbOccBrighteningLevel)
        Me.TpOcclusion.Controls.Add(Me.LtbOccDarkeningLevel)
        Me.TpOcclusion.Location = New System.Drawing.Point(4, 24)
        Me.TpOcclusion.Name = "TpOcclusion"
        Me.TpOcclusion.Padding = New System.Windows.Forms.Padding(3)
        Me.TpOcclusion.Size = New System.Drawing.Size(601, 329)
        Me.TpOcclusion.TabIndex = 5
        Me.TpOcclusion.Text = "Occlusion"
        Me.TpOcclusion.UseVisualStyleBackColor = True
        '
        'CbOcclusion
        '
        Me.CbOcclusion.AutoSize = True
        Me.CbOcclusion.Location = New System.Drawing.Point(6, 8)
        Me.CbOcclusion.Name = "CbOcclusion"
        Me.CbOcclusion.Size = New System.Drawing.Size(107, 17)
        Me.CbOcclusion.TabIndex = 39
        Me.CbOcclusion.Tag = "occlusion"
        Me.CbOcclusion.Text = "Enable occlusion"
        Me.CbOcclusion.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(139, 298)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox24.TabIndex = 28
        Me.CheckBox24.Tag = "occlusionAlphaTest"
        Me.CheckBox24.Text = "? Use for alpha test"
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox24.Visible = False
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(93, 294)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown5.TabIndex = 27
        Me.NumericUpDown5.Tag = "occlusionFadeDistance"
        Me.NumericUpDown5.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(3, 298)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(86, 13)
        Me.Label53.TabIndex = 26
        Me.Label53.Text = "? Fade distance:"
        Me.Label53.Visible = False
        '
        'LOcclusionInfo
        '
        Me.LOcclusionInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LOcclusionInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LOcclusionInfo.Location = New System.Drawing.Point(395, 99)
        Me.LOcclusionInfo.Name = "LOcclusionInfo"
        Me.LOcclusionInfo.Size = New System.Drawing.Size(200, 218)
        Me.LOcclusionInfo.TabIndex = 24
        '
        'CbIndirectLighting
        '
        Me.CbIndirectLighting.AutoSize = True
        Me.CbIndirectLighting.Location = New System.Drawing.Point(6, 81)
        Me.CbIndirectLighting.Name = "CbIndirectLighting"
        Me.CbIndirectLighting.Size = New System.Drawing.Size(118, 17)
        Me.CbIndirectLighting.TabIndex = 23
        Me.CbIndirectLighting.Tag = "indirectLighting"
        Me.CbIndirectLighting.Text = "Use indirect lighting"
        Me.CbIndirectLighting.UseVisualStyleBackColor = True
        '
        'CbAmbientOcclusion
        '
        Me.CbAmbientOcclusion.AutoSize = True
        Me.CbAmbientOcclusion.Location = New System.Drawing.Point(6, 58)
        Me.CbAmbientOcclusion.Name = "CbAmbientOcclusion"
        Me.CbAmbientOcclusion.Size = New System.Drawing.Size(133, 17)
        Me.CbAmbientOcclusion.TabIndex = 22
        Me.CbAmbientOcclusion.Tag = "ambientOcclusion"
        Me.CbAmbientOcclusion.Text = "Use ambient occlusion"
        Me.CbAmbientOcclusion.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(145, 171)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(127, 13)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "Additive illumination level:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(145, 106)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(87, 13)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "Illumination level:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 171)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 13)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Brightening level:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 106)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 13)
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "Darkening level:"
        '
        'CbOcclusionFilterQ
        '
        Me.CbOcclusionFilterQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbOcclusionFilterQ.FormattingEnabled = True
        Me.CbOcclusionFilterQ.Items.AddRange(New Object() {"Maximal quality, slowest performance", "Medium quality, balanced performance", "Minimal quality, fastest performance"})
        Me.CbOcclusionFilterQ.Location = New System.Drawing.Point(259, 33)
        Me.CbOcclusionFilterQ.Name = "CbOcclusionFilterQ"
        Me.CbOcclusionFilterQ.Size = New System.Drawing.Size(120, 21)
        Me.CbOcclusionFilterQ.TabIndex = 13
        Me.CbOcclusionFilterQ.Tag = "filterQ"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(188, 36)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 13)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "Filter quality:"
        '
        'CbOcclusionQ
        '
        Me.CbOcclusionQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbOcclusionQ.FormattingEnabled = True
        Me.CbOcclusionQ.Items.AddRange(New Object() {"Maximal quality, slowest performance", "Medium quality, balanced performance", "Minimal quality, fastest performance"})
        Me.CbOcclusionQ.Location = New System.Drawing.Point(259, 6)
        Me.CbOcclusionQ.Name = "CbOcclusionQ"
        Me.CbOcclusionQ.Size = New System.Drawing.Size(120, 21)
        Me.CbOcclusionQ.TabIndex = 11
        Me.CbOcclusionQ.Tag = "occlusionQ"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(163, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Occlusion quality:"
        '
        'CbOcclusionFilter
        '
        Me.CbOcclusionFilter.AutoSize = True
        Me.CbOcclusionFilter.Location = New System.Drawing.Point(6, 35)
        Me.CbOcclusionFilter.Name = "CbOcclusionFilter"
        Me.CbOcclusionFilter.Size = New System.Drawing.Size(123, 17)
        Me.CbOcclusionFilter.TabIndex = 0
        Me.CbOcclusionFilter.Tag = "noiseFiltering"
        Me.CbOcclusionFilter.Text = "Enable noise filtering"
        Me.CbOcclusionFilter.UseVisualStyleBackColor = True
        '
        'PbOcclusion
        '
        Me.PbOcclusion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbOcclusion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbOcclusion.Image = My.Resources.Resources.ssaodiff
        Me.PbOcclusion.Location = New System.Drawing.Point(395, 6)
        Me.PbOcclusion.Name = "PbOcclusion"
        Me.PbOcclusion.Size = New System.Drawing.Size(200, 90)
        Me.PbOcclusion.TabIndex = 25
        Me.PbOcclusion.TabStop = False
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(259, 297)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox25.TabIndex = 29
        Me.CheckBox25.Tag = "occlusionAlphaBlend"
        Me.CheckBox25.Text = "? Use for alpha blend"
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox25.Visible = False
        '
        'LtbOccAdditiveIlluminationLevel
        '
        Me.LtbOccAdditiveIlluminationLevel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbOccAdditiveIlluminationLevel.BoundLabelsEnabled = False
        Me.LtbOccAdditiveIlluminationLevel.BoundsStringFormat = "{0:0}"
        Me.LtbOccAdditiveIlluminationLevel.LargeChange = 10
        Me.LtbOccAdditiveIlluminationLevel.Location = New System.Drawing.Point(148, 187)
        Me.LtbOccAdditiveIlluminationLevel.Maximum = 100
        Me.LtbOccAdditiveIlluminationLevel.Minimum = 0
        Me.LtbOccAdditiveIlluminationLevel.Name = "LtbOccAdditiveIlluminationLevel"
        Me.LtbOccAdditiveIlluminationLevel.ShowBoundLabels = False
        Me.LtbOccAdditiveIlluminationLevel.ShowValueLabel = True
        Me.LtbOccAdditiveIlluminationLevel.Size = New System.Drawing.Size(101, 45)
        Me.LtbOccAdditiveIlluminationLevel.SmallChange = 1
        Me.LtbOccAdditiveIlluminationLevel.TabIndex = 38
        Me.LtbOccAdditiveIlluminationLevel.Tag = "additiveIlluminationLevel"
        Me.LtbOccAdditiveIlluminationLevel.TickFrequency = 10
        Me.LtbOccAdditiveIlluminationLevel.Value = 0
        Me.LtbOccAdditiveIlluminationLevel.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbOccAdditiveIlluminationLevel.ValueStringFormat = "{0:0}"
        '
        'LtbOccIlluminationLevel
        '
        Me.LtbOccIlluminationLevel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbOccIlluminationLevel.BoundLabelsEnabled = False
        Me.LtbOccIlluminationLevel.BoundsStringFormat = "{0:0}"
        Me.LtbOccIlluminationLevel.LargeChange = 10
        Me.LtbOccIlluminationLevel.Location = New System.Drawing.Point(148, 122)
        Me.LtbOccIlluminationLevel.Maximum = 100
        Me.LtbOccIlluminationLevel.Minimum = 0
        Me.LtbOccIlluminationLevel.Name = "LtbOccIlluminationLevel"
        Me.LtbOccIlluminationLevel.ShowBoundLabels = False
        Me.LtbOccIlluminationLevel.ShowValueLabel = True
        Me.LtbOccIlluminationLevel.Size = New System.Drawing.Size(101, 45)
        Me.LtbOccIlluminationLevel.SmallChange = 1
        Me.LtbOccIlluminationLevel.TabIndex = 37
        Me.LtbOccIlluminationLevel.Tag = "illuminationLevel"
        Me.LtbOccIlluminationLevel.TickFrequency = 10
        Me.LtbOccIlluminationLevel.Value = 0
        Me.LtbOccIlluminationLevel.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbOccIlluminationLevel.ValueStringFormat = "{0:0}"
        '
        'LtbOccBrighteningLevel
        '
        Me.LtbOccBrighteningLevel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbOccBrighteningLevel.BoundLabelsEnabled = False
        Me.LtbOccBrighteningLevel.BoundsStringFormat = "{0:0}"
        Me.LtbOccBrighteningLevel.LargeChange = 10
        Me.LtbOccBrighteningLevel.Location = New System.Drawing.Point(10, 187)
        Me.LtbOccBrighteningLevel.Maximum = 100
        Me.LtbOccBrighteningLevel.Minimum = 0
        Me.LtbOccBrighteningLevel.Name = "LtbOccBrighteningLevel"
        Me.LtbOccBrighteningLevel.ShowBoundLabels = False
        Me.LtbOccBrighteningLevel.ShowValueLabel = True
        Me.LtbOccBrighteningLevel.Size = New System.Drawing.Size(101, 45)
        Me.LtbOccBrighteningLevel.SmallChange = 1
        Me.LtbOccBrighteningLevel.TabIndex = 36
        Me.LtbOccBrighteningLevel.Tag = "occlusionBrighteningLevel"
        Me.LtbOccBrighteningLevel.TickFrequency = 10
        Me.LtbOccBrighteningLevel.Value = 0
        Me.LtbOccBrighteningLevel.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbOccBrighteningLevel.ValueStringFormat = "{0:0}"
        '
        'LtbOccDarkeningLevel
        '
        Me.LtbOccDarkeningLevel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbOccDarkeningLevel.BoundLabelsEnabled = False
        Me.LtbOccDarkeningLevel.BoundsStringFormat = "{0:0}"
        Me.LtbOccDarkeningLevel.LargeChange = 10
        Me.LtbOccDarkeningLevel.Location = New System.Drawing.Point(10, 122)
        Me.LtbOccDarkeningLevel.Maximum = 100
        Me.LtbOccDarkeningLevel.Minimum = 0
        Me.LtbOccDarkeningLevel.Name = "LtbOccDarkeningLevel"
        Me.LtbOccDarkeningLevel.ShowBoundLabels = False
        Me.LtbOccDarkeningLevel.ShowValueLabel = True
        Me.LtbOccDarkeningLevel.Size = New System.Drawing.Size(101, 45)
        Me.LtbOccDarkeningLevel.SmallChange = 1
        Me.LtbOccDarkeningLevel.TabIndex = 35
        Me.LtbOccDarkeningLevel.Tag = "occlusionDarkeningLevel"
        Me.LtbOccDarkeningLevel.TickFrequency = 10
        Me.LtbOccDarkeningLevel.Value = 0
        Me.LtbOccDarkeningLevel.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbOccDarkeningLevel.ValueStringFormat = "{0:0}"
        '
        'TpShadow
        '
        Me.TpShadow.Controls.Add(Me.CbShadow)
        Me.TpShadow.Controls.Add(Me.Label62)
        Me.TpShadow.Controls.Add(Me.CbShadowFilter)
        Me.TpShadow.Controls.Add(Me.Label61)
        Me.TpShadow.Controls.Add(Me.Label60)
        Me.TpShadow.Controls.Add(Me.Label59)
        Me.TpShadow.Controls.Add(Me.Label58)
        Me.TpShadow.Controls.Add(Me.Label57)
        Me.TpShadow.Controls.Add(Me.CbShadowFilterQ)
        Me.TpShadow.Controls.Add(Me.Label55)
        Me.TpShadow.Controls.Add(Me.CbShadowQ)
        Me.TpShadow.Controls.Add(Me.Label56)
        Me.TpShadow.Controls.Add(Me.Label54)
        Me.TpShadow.Controls.Add(Me.PbShadow)
        Me.TpShadow.Controls.Add(Me.LShadowInfo)
        Me.TpShadow.Controls.Add(Me.LtbShadowBlurRange)
        Me.TpShadow.Controls.Add(Me.LtbShadowScreenLevelNight)
        Me.TpShadow.Controls.Add(Me.LtbShadowScreenLevelDay)
        Me.TpShadow.Controls.Add(Me.LtbShadowIntensityNight)
        Me.TpShadow.Controls.Add(Me.LtbShadowIntensityDay)
        Me.TpShadow.Controls.Add(Me.LtbShadowFadeEnd)
        Me.TpShadow.Controls.Add(Me.LtbShadowFadeStart)
        Me.TpShadow.Location = New System.Drawing.Point(4, 24)
        Me.TpShadow.Name = "TpShadow"
        Me.TpShadow.Padding = New System.Windows.Forms.Padding(3)
        Me.TpShadow.Size = New System.Drawing.Size(601, 329)
        Me.TpShadow.TabIndex = 9
        Me.TpShadow.Text = "Shadow"
        Me.TpShadow.UseVisualStyleBackColor = True
        '
        'CbShadow
        '
        Me.CbShadow.AutoSize = True
        Me.CbShadow.Location = New System.Drawing.Point(6, 8)
        Me.CbShadow.Name = "CbShadow"
        Me.CbShadow.Size = New System.Drawing.Size(99, 17)
        Me.CbShadow.TabIndex = 43
        Me.CbShadow.Tag = "shadow"
        Me.CbShadow.Text = "Enable shadow"
        Me.CbShadow.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 215)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(58, 13)
        Me.Label62.TabIndex = 41
        Me.Label62.Text = "Blur range:"
        '
        'CbShadowFilter
        '
        Me.CbShadowFilter.AutoSize = True
        Me.CbShadowFilter.Location = New System.Drawing.Point(6, 35)
        Me.CbShadowFilter.Name = "CbShadowFilter"
        Me.CbShadowFilter.Size = New System.Drawing.Size(121, 17)
        Me.CbShadowFilter.TabIndex = 40
        Me.CbShadowFilter.Tag = "shadowFilter"
        Me.CbShadowFilter.Text = "Enable shadow filter"
        Me.CbShadowFilter.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(260, 137)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(101, 13)
        Me.Label61.TabIndex = 39
        Me.Label61.Text = "Screen level (night):"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(260, 73)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(95, 13)
        Me.Label60.TabIndex = 37
        Me.Label60.Text = "Screen level (day):"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(123, 137)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(122, 13)
        Me.Label59.TabIndex = 35
        Me.Label59.Text = "Shadow intensity (night):"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(123, 72)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(116, 13)
        Me.Label58.TabIndex = 33
        Me.Label58.Text = "Shadow intensity (day):"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 137)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 13)
        Me.Label57.TabIndex = 30
        Me.Label57.Text = "Fade end:"
        '
        'CbShadowFilterQ
        '
        Me.CbShadowFilterQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbShadowFilterQ.FormattingEnabled = True
        Me.CbShadowFilterQ.Items.AddRange(New Object() {"Maximal quality, slowest performance", "Medium quality, balanced performance", "Minimal quality, fastest performance"})
        Me.CbShadowFilterQ.Location = New System.Drawing.Point(259, 33)
        Me.CbShadowFilterQ.Name = "CbShadowFilterQ"
        Me.CbShadowFilterQ.Size = New System.Drawing.Size(120, 21)
        Me.CbShadowFilterQ.TabIndex = 29
        Me.CbShadowFilterQ.Tag = "shadowFilterQ"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(188, 36)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 13)
        Me.Label55.TabIndex = 28
        Me.Label55.Text = "Filter quality:"
        '
        'CbShadowQ
        '
        Me.CbShadowQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbShadowQ.FormattingEnabled = True
        Me.CbShadowQ.Items.AddRange(New Object() {"Maximal quality, slowest performance", "Medium quality, balanced performance", "Minimal quality, fastest performance"})
        Me.CbShadowQ.Location = New System.Drawing.Point(259, 6)
        Me.CbShadowQ.Name = "CbShadowQ"
        Me.CbShadowQ.Size = New System.Drawing.Size(120, 21)
        Me.CbShadowQ.TabIndex = 27
        Me.CbShadowQ.Tag = "shadowQ"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(171, 9)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(82, 13)
        Me.Label56.TabIndex = 26
        Me.Label56.Text = "Shadow quality:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 73)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(57, 13)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "Fade start:"
        '
        'PbShadow
        '
        Me.PbShadow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbShadow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbShadow.Image = My.Resources.Resources.shadowdiff2
        Me.PbShadow.Location = New System.Drawing.Point(395, 6)
        Me.PbShadow.Name = "PbShadow"
        Me.PbShadow.Size = New System.Drawing.Size(200, 90)
        Me.PbShadow.TabIndex = 23
        Me.PbShadow.TabStop = False
        '
        'LShadowInfo
        '
        Me.LShadowInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LShadowInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LShadowInfo.Location = New System.Drawing.Point(395, 99)
        Me.LShadowInfo.Name = "LShadowInfo"
        Me.LShadowInfo.Size = New System.Drawing.Size(200, 218)
        Me.LShadowInfo.TabIndex = 22
        '
        'LtbShadowBlurRange
        '
        Me.LtbShadowBlurRange.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbShadowBlurRange.BoundLabelsEnabled = False
        Me.LtbShadowBlurRange.BoundsStringFormat = "{0:0}"
        Me.LtbShadowBlurRange.LargeChange = 10
        Me.LtbShadowBlurRange.Location = New System.Drawing.Point(9, 231)
        Me.LtbShadowBlurRange.Maximum = 100
        Me.LtbShadowBlurRange.Minimum = 0
        Me.LtbShadowBlurRange.Name = "LtbShadowBlurRange"
        Me.LtbShadowBlurRange.ShowBoundLabels = False
        Me.LtbShadowBlurRange.ShowValueLabel = True
        Me.LtbShadowBlurRange.Size = New System.Drawing.Size(101, 45)
        Me.LtbShadowBlurRange.SmallChange = 1
        Me.LtbShadowBlurRange.TabIndex = 42
        Me.LtbShadowBlurRange.Tag = "shadowBlurRange"
        Me.LtbShadowBlurRange.TickFrequency = 10
        Me.LtbShadowBlurRange.Value = 0
        Me.LtbShadowBlurRange.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbShadowBlurRange.ValueStringFormat = "{0:0}"
        '
        'LtbShadowScreenLevelNight
        '
        Me.LtbShadowScreenLevelNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbShadowScreenLevelNight.BoundLabelsEnabled = False
        Me.LtbShadowScreenLevelNight.BoundsStringFormat = "{0:0}"
        Me.LtbShadowScreenLevelNight.LargeChange = 10
        Me.LtbShadowScreenLevelNight.Location = New System.Drawing.Point(263, 153)
        Me.LtbShadowScreenLevelNight.Maximum = 100
        Me.LtbShadowScreenLevelNight.Minimum = 0
        Me.LtbShadowScreenLevelNight.Name = "LtbShadowScreenLevelNight"
        Me.LtbShadowScreenLevelNight.ShowBoundLabels = False
        Me.LtbShadowScreenLevelNight.ShowValueLabel = True
        Me.LtbShadowScreenLevelNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbShadowScreenLevelNight.SmallChange = 1
        Me.LtbShadowScreenLevelNight.TabIndex = 38
        Me.LtbShadowScreenLevelNight.Tag = "shadowScreenLevelNight"
        Me.LtbShadowScreenLevelNight.TickFrequency = 10
        Me.LtbShadowScreenLevelNight.Value = 0
        Me.LtbShadowScreenLevelNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbShadowScreenLevelNight.ValueStringFormat = "{0:0} %"
        '
        'LtbShadowScreenLevelDay
        '
        Me.LtbShadowScreenLevelDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbShadowScreenLevelDay.BoundLabelsEnabled = False
        Me.LtbShadowScreenLevelDay.BoundsStringFormat = "{0:0}"
        Me.LtbShadowScreenLevelDay.LargeChange = 10
        Me.LtbShadowScreenLevelDay.Location = New System.Drawing.Point(263, 89)
        Me.LtbShadowScreenLevelDay.Maximum = 100
        Me.LtbShadowScreenLevelDay.Minimum = 0
        Me.LtbShadowScreenLevelDay.Name = "LtbShadowScreenLevelDay"
        Me.LtbShadowScreenLevelDay.ShowBoundLabels = False
        Me.LtbShadowScreenLevelDay.ShowValueLabel = True
        Me.LtbShadowScreenLevelDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbShadowScreenLevelDay.SmallChange = 1
        Me.LtbShadowScreenLevelDay.TabIndex = 36
        Me.LtbShadowScreenLevelDay.Tag = "shadowScreenLevelDay"
        Me.LtbShadowScreenLevelDay.TickFrequency = 10
        Me.LtbShadowScreenLevelDay.Value = 0
        Me.LtbShadowScreenLevelDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbShadowScreenLevelDay.ValueStringFormat = "{0:0} %"
        '
        'LtbShadowIntensityNight
        '
        Me.LtbShadowIntensityNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbShadowIntensityNight.BoundLabelsEnabled = False
        Me.LtbShadowIntensityNight.BoundsStringFormat = "{0:0}"
        Me.LtbShadowIntensityNight.LargeChange = 10
        Me.LtbShadowIntensityNight.Location = New System.Drawing.Point(126, 153)
        Me.LtbShadowIntensityNight.Maximum = 100
        Me.LtbShadowIntensityNight.Minimum = 0
        Me.LtbShadowIntensityNight.Name = "LtbShadowIntensityNight"
        Me.LtbShadowIntensityNight.ShowBoundLabels = False
        Me.LtbShadowIntensityNight.ShowValueLabel = True
        Me.LtbShadowIntensityNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbShadowIntensityNight.SmallChange = 1
        Me.LtbShadowIntensityNight.TabIndex = 34
        Me.LtbShadowIntensityNight.Tag = "shadowAmountNight"
        Me.LtbShadowIntensityNight.TickFrequency = 10
        Me.LtbShadowIntensityNight.Value = 0
        Me.LtbShadowIntensityNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbShadowIntensityNight.ValueStringFormat = "{0:0} %"
        '
        'LtbShadowIntensityDay
        '
        Me.LtbShadowIntensityDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbShadowIntensityDay.BoundLabelsEnabled = False
        Me.LtbShadowIntensityDay.BoundsStringFormat = "{0:0}"
        Me.LtbShadowIntensityDay.LargeChange = 10
        Me.LtbShadowIntensityDay.Location = New System.Drawing.Point(126, 88)
        Me.LtbShadowIntensityDay.Maximum = 100
        Me.LtbShadowIntensityDay.Minimum = 0
        Me.LtbShadowIntensityDay.Name = "LtbShadowIntensityDay"
        Me.LtbShadowIntensityDay.ShowBoundLabels = False
        Me.LtbShadowIntensityDay.ShowValueLabel = True
        Me.LtbShadowIntensityDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbShadowIntensityDay.SmallChange = 1
        Me.LtbShadowIntensityDay.TabIndex = 32
        Me.LtbShadowIntensityDay.Tag = "shadowAmountDay"
        Me.LtbShadowIntensityDay.TickFrequency = 10
        Me.LtbShadowIntensityDay.Value = 0
        Me.LtbShadowIntensityDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbShadowIntensityDay.ValueStringFormat = "{0:0} %"
        '
        'LtbShadowFadeEnd
        '
        Me.LtbShadowFadeEnd.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbShadowFadeEnd.BoundLabelsEnabled = False
        Me.LtbShadowFadeEnd.BoundsStringFormat = "{0:0}"
        Me.LtbShadowFadeEnd.LargeChange = 10
        Me.LtbShadowFadeEnd.Location = New System.Drawing.Point(9, 153)
        Me.LtbShadowFadeEnd.Maximum = 1000
        Me.LtbShadowFadeEnd.Minimum = 0
        Me.LtbShadowFadeEnd.Name = "LtbShadowFadeEnd"
        Me.LtbShadowFadeEnd.ShowBoundLabels = False
        Me.LtbShadowFadeEnd.ShowValueLabel = True
        Me.LtbShadowFadeEnd.Size = New System.Drawing.Size(101, 45)
        Me.LtbShadowFadeEnd.SmallChange = 1
        Me.LtbShadowFadeEnd.TabIndex = 31
        Me.LtbShadowFadeEnd.Tag = "shadowFadeEnd"
        Me.LtbShadowFadeEnd.TickFrequency = 100
        Me.LtbShadowFadeEnd.Value = 0
        Me.LtbShadowFadeEnd.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbShadowFadeEnd.ValueStringFormat = "{0:0} m"
        '
        'LtbShadowFadeStart
        '
        Me.LtbShadowFadeStart.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbShadowFadeStart.BoundLabelsEnabled = False
        Me.LtbShadowFadeStart.BoundsStringFormat = "{0:0}"
        Me.LtbShadowFadeStart.LargeChange = 10
        Me.LtbShadowFadeStart.Location = New System.Drawing.Point(9, 89)
        Me.LtbShadowFadeStart.Maximum = 1000
        Me.LtbShadowFadeStart.Minimum = 0
        Me.LtbShadowFadeStart.Name = "LtbShadowFadeStart"
        Me.LtbShadowFadeStart.ShowBoundLabels = False
        Me.LtbShadowFadeStart.ShowValueLabel = True
        Me.LtbShadowFadeStart.Size = New System.Drawing.Size(101, 45)
        Me.LtbShadowFadeStart.SmallChange = 1
        Me.LtbShadowFadeStart.TabIndex = 24
        Me.LtbShadowFadeStart.Tag = "shadowFadeStart"
        Me.LtbShadowFadeStart.TickFrequency = 100
        Me.LtbShadowFadeStart.Value = 0
        Me.LtbShadowFadeStart.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbShadowFadeStart.ValueStringFormat = "{0:0} m"
        '
        'TpWater
        '
        Me.TpWater.Controls.Add(Me.CbWater)
        Me.TpWater.Controls.Add(Me.PbWater)
        Me.TpWater.Controls.Add(Me.LWaterInfo)
        Me.TpWater.Controls.Add(Me.CbWaterQ)
        Me.TpWater.Controls.Add(Me.Label46)
        Me.TpWater.Controls.Add(Me.Label45)
        Me.TpWater.Controls.Add(Me.CbWaterSmooth)
        Me.TpWater.Controls.Add(Me.LtbWaterFactor)
        Me.TpWater.Location = New System.Drawing.Point(4, 24)
        Me.TpWater.Name = "TpWater"
        Me.TpWater.Padding = New System.Windows.Forms.Padding(3)
        Me.TpWater.Size = New System.Drawing.Size(601, 329)
        Me.TpWater.TabIndex = 8
        Me.TpWater.Text = "Water"
        Me.TpWater.UseVisualStyleBackColor = True
        '
        'CbWater
        '
        Me.CbWater.AutoSize = True
        Me.CbWater.Location = New System.Drawing.Point(6, 8)
        Me.CbWater.Name = "CbWater"
        Me.CbWater.Size = New System.Drawing.Size(123, 17)
        Me.CbWater.TabIndex = 25
        Me.CbWater.Tag = "water"
        Me.CbWater.Text = "Enable water effects"
        Me.CbWater.UseVisualStyleBackColor = True
        '
        'PbWater
        '
        Me.PbWater.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbWater.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbWater.Image = My.Resources.Resources.waterdiff2
        Me.PbWater.Location = New System.Drawing.Point(395, 6)
        Me.PbWater.Name = "PbWater"
        Me.PbWater.Size = New System.Drawing.Size(200, 90)
        Me.PbWater.TabIndex = 23
        Me.PbWater.TabStop = False
        '
        'LWaterInfo
        '
        Me.LWaterInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LWaterInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LWaterInfo.Location = New System.Drawing.Point(395, 99)
        Me.LWaterInfo.Name = "LWaterInfo"
        Me.LWaterInfo.Size = New System.Drawing.Size(200, 218)
        Me.LWaterInfo.TabIndex = 22
        '
        'CbWaterQ
        '
        Me.CbWaterQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbWaterQ.FormattingEnabled = True
        Me.CbWaterQ.Items.AddRange(New Object() {"Maximal", "Normal", "Minimal"})
        Me.CbWaterQ.Location = New System.Drawing.Point(259, 6)
        Me.CbWaterQ.Name = "CbWaterQ"
        Me.CbWaterQ.Size = New System.Drawing.Size(120, 21)
        Me.CbWaterQ.TabIndex = 21
        Me.CbWaterQ.Tag = "waterQ"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(181, 9)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 13)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "Water quality:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(3, 73)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(285, 13)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = "Factor of water semitransparency at difference deep levels:"
        '
        'CbWaterSmooth
        '
        Me.CbWaterSmooth.AutoSize = True
        Me.CbWaterSmooth.Location = New System.Drawing.Point(6, 36)
        Me.CbWaterSmooth.Name = "CbWaterSmooth"
        Me.CbWaterSmooth.Size = New System.Drawing.Size(269, 17)
        Me.CbWaterSmooth.TabIndex = 0
        Me.CbWaterSmooth.Tag = "waterDeepSmooth"
        Me.CbWaterSmooth.Text = "Use smooth transition between different deep levels"
        Me.CbWaterSmooth.UseVisualStyleBackColor = True
        Me.CbWaterSmooth.Visible = False
        '
        'LtbWaterFactor
        '
        Me.LtbWaterFactor.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbWaterFactor.BoundLabelsEnabled = False
        Me.LtbWaterFactor.BoundsStringFormat = "{0:0}"
        Me.LtbWaterFactor.LargeChange = 100
        Me.LtbWaterFactor.Location = New System.Drawing.Point(6, 89)
        Me.LtbWaterFactor.Maximum = 1000
        Me.LtbWaterFactor.Minimum = 0
        Me.LtbWaterFactor.Name = "LtbWaterFactor"
        Me.LtbWaterFactor.ShowBoundLabels = False
        Me.LtbWaterFactor.ShowValueLabel = True
        Me.LtbWaterFactor.Size = New System.Drawing.Size(202, 45)
        Me.LtbWaterFactor.SmallChange = 10
        Me.LtbWaterFactor.TabIndex = 24
        Me.LtbWaterFactor.Tag = "waterDeepness"
        Me.LtbWaterFactor.TickFrequency = 100
        Me.LtbWaterFactor.Value = 0
        Me.LtbWaterFactor.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbWaterFactor.ValueStringFormat = "{0:0}"
        '
        'TpDof
        '
        Me.TpDof.Controls.Add(Me.Label77)
        Me.TpDof.Controls.Add(Me.Label76)
        Me.TpDof.Controls.Add(Me.Label75)
        Me.TpDof.Controls.Add(Me.LDofInfo)
        Me.TpDof.Controls.Add(Me.PbDof)
        Me.TpDof.Controls.Add(Me.CbDof)
        Me.TpDof.Controls.Add(Me.CbDofQ)
        Me.TpDof.Controls.Add(Me.Label73)
        Me.TpDof.Controls.Add(Me.LtbDofBlurinessRange)
        Me.TpDof.Controls.Add(Me.LtbDofFocusRange)
        Me.TpDof.Controls.Add(Me.LtbDofPasses)
        Me.TpDof.Location = New System.Drawing.Point(4, 24)
        Me.TpDof.Name = "TpDof"
        Me.TpDof.Padding = New System.Windows.Forms.Padding(3)
        Me.TpDof.Size = New System.Drawing.Size(601, 329)
        Me.TpDof.TabIndex = 13
        Me.TpDof.Text = "Depth of field"
        Me.TpDof.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(130, 44)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(82, 13)
        Me.Label77.TabIndex = 61
        Me.Label77.Text = "Bluriness range:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(3, 44)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(69, 13)
        Me.Label76.TabIndex = 58
        Me.Label76.Text = "Focus range:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(3, 130)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(95, 13)
        Me.Label75.TabIndex = 57
        Me.Label75.Text = "Number of passes:"
        '
        'LDofInfo
        '
        Me.LDofInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LDofInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LDofInfo.Location = New System.Drawing.Point(395, 99)
        Me.LDofInfo.Name = "LDofInfo"
        Me.LDofInfo.Size = New System.Drawing.Size(200, 218)
        Me.LDofInfo.TabIndex = 54
        '
        'PbDof
        '
        Me.PbDof.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbDof.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbDof.Image = My.Resources.Resources.dofdiff
        Me.PbDof.Location = New System.Drawing.Point(395, 6)
        Me.PbDof.Name = "PbDof"
        Me.PbDof.Size = New System.Drawing.Size(200, 90)
        Me.PbDof.TabIndex = 55
        Me.PbDof.TabStop = False
        '
        'CbDof
        '
        Me.CbDof.AutoSize = True
        Me.CbDof.Location = New System.Drawing.Point(6, 8)
        Me.CbDof.Name = "CbDof"
        Me.CbDof.Size = New System.Drawing.Size(123, 17)
        Me.CbDof.TabIndex = 29
        Me.CbDof.Tag = "dof"
        Me.CbDof.Text = "Enable depth of field"
        Me.CbDof.UseVisualStyleBackColor = True
        '
        'CbDofQ
        '
        Me.CbDofQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbDofQ.FormattingEnabled = True
        Me.CbDofQ.Items.AddRange(New Object() {"Maximal", "Normal", "Minimal"})
        Me.CbDofQ.Location = New System.Drawing.Point(259, 6)
        Me.CbDofQ.Name = "CbDofQ"
        Me.CbDofQ.Size = New System.Drawing.Size(120, 21)
        Me.CbDofQ.TabIndex = 28
        Me.CbDofQ.Tag = "dofQuality"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(188, 9)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(65, 13)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "DOF quality:"
        '
        'LtbDofBlurinessRange
        '
        Me.LtbDofBlurinessRange.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbDofBlurinessRange.BoundLabelsEnabled = False
        Me.LtbDofBlurinessRange.BoundsStringFormat = "{0:0}"
        Me.LtbDofBlurinessRange.LargeChange = 2
        Me.LtbDofBlurinessRange.Location = New System.Drawing.Point(133, 60)
        Me.LtbDofBlurinessRange.Maximum = 10
        Me.LtbDofBlurinessRange.Minimum = 0
        Me.LtbDofBlurinessRange.Name = "LtbDofBlurinessRange"
        Me.LtbDofBlurinessRange.ShowBoundLabels = False
        Me.LtbDofBlurinessRange.ShowValueLabel = True
        Me.LtbDofBlurinessRange.Size = New System.Drawing.Size(101, 45)
        Me.LtbDofBlurinessRange.SmallChange = 1
        Me.LtbDofBlurinessRange.TabIndex = 60
        Me.LtbDofBlurinessRange.Tag = "dofBlurinessRange"
        Me.LtbDofBlurinessRange.TickFrequency = 1
        Me.LtbDofBlurinessRange.Value = 0
        Me.LtbDofBlurinessRange.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbDofBlurinessRange.ValueStringFormat = "{0:0}"
        '
        'LtbDofFocusRange
        '
        Me.LtbDofFocusRange.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbDofFocusRange.BoundLabelsEnabled = False
        Me.LtbDofFocusRange.BoundsStringFormat = "{0:0}"
        Me.LtbDofFocusRange.LargeChange = 100
        Me.LtbDofFocusRange.Location = New System.Drawing.Point(6, 60)
        Me.LtbDofFocusRange.Maximum = 1000
        Me.LtbDofFocusRange.Minimum = 0
        Me.LtbDofFocusRange.Name = "LtbDofFocusRange"
        Me.LtbDofFocusRange.ShowBoundLabels = False
        Me.LtbDofFocusRange.ShowValueLabel = True
        Me.LtbDofFocusRange.Size = New System.Drawing.Size(101, 45)
        Me.LtbDofFocusRange.SmallChange = 10
        Me.LtbDofFocusRange.TabIndex = 59
        Me.LtbDofFocusRange.Tag = "dofFocusRange"
        Me.LtbDofFocusRange.TickFrequency = 100
        Me.LtbDofFocusRange.Value = 0
        Me.LtbDofFocusRange.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbDofFocusRange.ValueStringFormat = "{0:0}"
        '
        'LtbDofPasses
        '
        Me.LtbDofPasses.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbDofPasses.BoundLabelsEnabled = False
        Me.LtbDofPasses.BoundsStringFormat = "{0:0}"
        Me.LtbDofPasses.LargeChange = 2
        Me.LtbDofPasses.Location = New System.Drawing.Point(6, 146)
        Me.LtbDofPasses.Maximum = 5
        Me.LtbDofPasses.Minimum = 0
        Me.LtbDofPasses.Name = "LtbDofPasses"
        Me.LtbDofPasses.ShowBoundLabels = False
        Me.LtbDofPasses.ShowValueLabel = True
        Me.LtbDofPasses.Size = New System.Drawing.Size(101, 45)
        Me.LtbDofPasses.SmallChange = 1
        Me.LtbDofPasses.TabIndex = 56
        Me.LtbDofPasses.Tag = "dofNumberOfPasses"
        Me.LtbDofPasses.TickFrequency = 1
        Me.LtbDofPasses.Value = 0
        Me.LtbDofPasses.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbDofPasses.ValueStringFormat = "{0:0} passes"
        '
        'TpMotion
        '
        Me.TpMotion.Controls.Add(Me.LtbMotionBlurVelocity)
        Me.TpMotion.Controls.Add(Me.LtbMotionBlurRotation)
        Me.TpMotion.Controls.Add(Me.CbMotionBlur)
        Me.TpMotion.Controls.Add(Me.Label51)
        Me.TpMotion.Controls.Add(Me.Label52)
        Me.TpMotion.Controls.Add(Me.CbMotionBlurQ)
        Me.TpMotion.Controls.Add(Me.Label50)
        Me.TpMotion.Controls.Add(Me.LMotionBlurInfo)
        Me.TpMotion.Controls.Add(Me.PbMotionBlur)
        Me.TpMotion.Location = New System.Drawing.Point(4, 24)
        Me.TpMotion.Name = "TpMotion"
        Me.TpMotion.Padding = New System.Windows.Forms.Padding(3)
        Me.TpMotion.Size = New System.Drawing.Size(601, 329)
        Me.TpMotion.TabIndex = 11
        Me.TpMotion.Text = "Motion blur"
        Me.TpMotion.UseVisualStyleBackColor = True
        '
        'LtbMotionBlurVelocity
        '
        Me.LtbMotionBlurVelocity.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbMotionBlurVelocity.BoundLabelsEnabled = False
        Me.LtbMotionBlurVelocity.BoundsStringFormat = "{0:0}"
        Me.LtbMotionBlurVelocity.LargeChange = 250
        Me.LtbMotionBlurVelocity.Location = New System.Drawing.Point(9, 69)
        Me.LtbMotionBlurVelocity.Maximum = 10000
        Me.LtbMotionBlurVelocity.Minimum = 0
        Me.LtbMotionBlurVelocity.Name = "LtbMotionBlurVelocity"
        Me.LtbMotionBlurVelocity.ShowBoundLabels = False
        Me.LtbMotionBlurVelocity.ShowValueLabel = True
        Me.LtbMotionBlurVelocity.Size = New System.Drawing.Size(208, 45)
        Me.LtbMotionBlurVelocity.SmallChange = 50
        Me.LtbMotionBlurVelocity.TabIndex = 37
        Me.LtbMotionBlurVelocity.Tag = "motionblurVelocity"
        Me.LtbMotionBlurVelocity.TickFrequency = 500
        Me.LtbMotionBlurVelocity.Value = 0
        Me.LtbMotionBlurVelocity.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbMotionBlurVelocity.ValueStringFormat = "{0:0}"
        '
        'LtbMotionBlurRotation
        '
        Me.LtbMotionBlurRotation.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbMotionBlurRotation.BoundLabelsEnabled = False
        Me.LtbMotionBlurRotation.BoundsStringFormat = "{0:0}"
        Me.LtbMotionBlurRotation.LargeChange = 250
        Me.LtbMotionBlurRotation.Location = New System.Drawing.Point(9, 141)
        Me.LtbMotionBlurRotation.Maximum = 10000
        Me.LtbMotionBlurRotation.Minimum = 0
        Me.LtbMotionBlurRotation.Name = "LtbMotionBlurRotation"
        Me.LtbMotionBlurRotation.ShowBoundLabels = False
        Me.LtbMotionBlurRotation.ShowValueLabel = True
        Me.LtbMotionBlurRotation.Size = New System.Drawing.Size(208, 45)
        Me.LtbMotionBlurRotation.SmallChange = 50
        Me.LtbMotionBlurRotation.TabIndex = 36
        Me.LtbMotionBlurRotation.Tag = "motionblurRotation"
        Me.LtbMotionBlurRotation.TickFrequency = 500
        Me.LtbMotionBlurRotation.Value = 0
        Me.LtbMotionBlurRotation.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbMotionBlurRotation.ValueStringFormat = "{0:0}"
        '
        'CbMotionBlur
        '
        Me.CbMotionBlur.AutoSize = True
        Me.CbMotionBlur.Location = New System.Drawing.Point(6, 8)
        Me.CbMotionBlur.Name = "CbMotionBlur"
        Me.CbMotionBlur.Size = New System.Drawing.Size(113, 17)
        Me.CbMotionBlur.TabIndex = 30
        Me.CbMotionBlur.Tag = "motionblur"
        Me.CbMotionBlur.Text = "Enable motion blur"
        Me.CbMotionBlur.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 125)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(100, 13)
        Me.Label51.TabIndex = 29
        Me.Label51.Text = "Motion blur rotation:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 53)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(101, 13)
        Me.Label52.TabIndex = 27
        Me.Label52.Text = "Motion blur velocity:"
        '
        'CbMotionBlurQ
        '
        Me.CbMotionBlurQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbMotionBlurQ.FormattingEnabled = True
        Me.CbMotionBlurQ.Items.AddRange(New Object() {"Maximal", "Normal", "Minimal"})
        Me.CbMotionBlurQ.Location = New System.Drawing.Point(259, 6)
        Me.CbMotionBlurQ.Name = "CbMotionBlurQ"
        Me.CbMotionBlurQ.Size = New System.Drawing.Size(120, 21)
        Me.CbMotionBlurQ.TabIndex = 25
        Me.CbMotionBlurQ.Tag = "motionblurQ"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(158, 9)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(95, 13)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "Motion blur quality:"
        '
        'LMotionBlurInfo
        '
        Me.LMotionBlurInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LMotionBlurInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LMotionBlurInfo.Location = New System.Drawing.Point(395, 99)
        Me.LMotionBlurInfo.Name = "LMotionBlurInfo"
        Me.LMotionBlurInfo.Size = New System.Drawing.Size(200, 218)
        Me.LMotionBlurInfo.TabIndex = 22
        '
        'PbMotionBlur
        '
        Me.PbMotionBlur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbMotionBlur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbMotionBlur.Image = My.Resources.Resources.motionblurdiff
        Me.PbMotionBlur.Location = New System.Drawing.Point(395, 6)
        Me.PbMotionBlur.Name = "PbMotionBlur"
        Me.PbMotionBlur.Size = New System.Drawing.Size(200, 90)
        Me.PbMotionBlur.TabIndex = 23
        Me.PbMotionBlur.TabStop = False
        '
        'TpLighting
        '
        Me.TpLighting.Controls.Add(Me.LPplInfo)
        Me.TpLighting.Controls.Add(Me.PbPpl)
        Me.TpLighting.Controls.Add(Me.Label69)
        Me.TpLighting.Controls.Add(Me.Label70)
        Me.TpLighting.Controls.Add(Me.Label71)
        Me.TpLighting.Controls.Add(Me.Label68)
        Me.TpLighting.Controls.Add(Me.Label3)
        Me.TpLighting.Controls.Add(Me.Label67)
        Me.TpLighting.Controls.Add(Me.LtbPPLSpecularGlossMult)
        Me.TpLighting.Controls.Add(Me.LtbPPLSpecularGlossMax)
        Me.TpLighting.Controls.Add(Me.LtbPPLSpecularGlossMin)
        Me.TpLighting.Controls.Add(Me.LtbPPLSpecularColorMult)
        Me.TpLighting.Controls.Add(Me.LtbPPLSpecularColorMax)
        Me.TpLighting.Controls.Add(Me.LtbPPLSpecularColorMin)
        Me.TpLighting.Location = New System.Drawing.Point(4, 24)
        Me.TpLighting.Name = "TpLighting"
        Me.TpLighting.Padding = New System.Windows.Forms.Padding(3)
        Me.TpLighting.Size = New System.Drawing.Size(601, 329)
        Me.TpLighting.TabIndex = 12
        Me.TpLighting.Text = "Lighting"
        Me.TpLighting.UseVisualStyleBackColor = True
        '
        'LPplInfo
        '
        Me.LPplInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LPplInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LPplInfo.Location = New System.Drawing.Point(395, 99)
        Me.LPplInfo.Name = "LPplInfo"
        Me.LPplInfo.Size = New System.Drawing.Size(200, 218)
        Me.LPplInfo.TabIndex = 52
        '
        'PbPpl
        '
        Me.PbPpl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbPpl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbPpl.Image = My.Resources.Resources.ppldiff
        Me.PbPpl.Location = New System.Drawing.Point(395, 6)
        Me.PbPpl.Name = "PbPpl"
        Me.PbPpl.Size = New System.Drawing.Size(200, 90)
        Me.PbPpl.TabIndex = 53
        Me.PbPpl.TabStop = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(170, 142)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(143, 13)
        Me.Label69.TabIndex = 50
        Me.Label69.Text = "Specular glossiness multiplier"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(170, 68)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(131, 13)
        Me.Label70.TabIndex = 47
        Me.Label70.Text = "Specular glossiness (max):"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(170, 3)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(128, 13)
        Me.Label71.TabIndex = 46
        Me.Label71.Text = "Specular glossiness (min):"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 142)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(118, 13)
        Me.Label68.TabIndex = 44
        Me.Label68.Text = "Specular color multiplier"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Specular color (max):"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(103, 13)
        Me.Label67.TabIndex = 40
        Me.Label67.Text = "Specular color (min):"
        '
        'LtbPPLSpecularGlossMult
        '
        Me.LtbPPLSpecularGlossMult.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbPPLSpecularGlossMult.BoundLabelsEnabled = False
        Me.LtbPPLSpecularGlossMult.BoundsStringFormat = "{0:0}"
        Me.LtbPPLSpecularGlossMult.LargeChange = 10
        Me.LtbPPLSpecularGlossMult.Location = New System.Drawing.Point(173, 158)
        Me.LtbPPLSpecularGlossMult.Maximum = 100
        Me.LtbPPLSpecularGlossMult.Minimum = 0
        Me.LtbPPLSpecularGlossMult.Name = "LtbPPLSpecularGlossMult"
        Me.LtbPPLSpecularGlossMult.ShowBoundLabels = False
        Me.LtbPPLSpecularGlossMult.ShowValueLabel = True
        Me.LtbPPLSpecularGlossMult.Size = New System.Drawing.Size(101, 45)
        Me.LtbPPLSpecularGlossMult.SmallChange = 1
        Me.LtbPPLSpecularGlossMult.TabIndex = 51
        Me.LtbPPLSpecularGlossMult.Tag = "specularGlossinessMultiplier"
        Me.LtbPPLSpecularGlossMult.TickFrequency = 10
        Me.LtbPPLSpecularGlossMult.Value = 0
        Me.LtbPPLSpecularGlossMult.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbPPLSpecularGlossMult.ValueStringFormat = "{0:0} %"
        '
        'LtbPPLSpecularGlossMax
        '
        Me.LtbPPLSpecularGlossMax.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbPPLSpecularGlossMax.BoundLabelsEnabled = False
        Me.LtbPPLSpecularGlossMax.BoundsStringFormat = "{0:0}"
        Me.LtbPPLSpecularGlossMax.LargeChange = 10
        Me.LtbPPLSpecularGlossMax.Location = New System.Drawing.Point(173, 84)
        Me.LtbPPLSpecularGlossMax.Maximum = 100
        Me.LtbPPLSpecularGlossMax.Minimum = 0
        Me.LtbPPLSpecularGlossMax.Name = "LtbPPLSpecularGlossMax"
        Me.LtbPPLSpecularGlossMax.ShowBoundLabels = False
        Me.LtbPPLSpecularGlossMax.ShowValueLabel = True
        Me.LtbPPLSpecularGlossMax.Size = New System.Drawing.Size(101, 45)
        Me.LtbPPLSpecularGlossMax.SmallChange = 1
        Me.LtbPPLSpecularGlossMax.TabIndex = 49
        Me.LtbPPLSpecularGlossMax.Tag = "specularGlossinessMax"
        Me.LtbPPLSpecularGlossMax.TickFrequency = 10
        Me.LtbPPLSpecularGlossMax.Value = 0
        Me.LtbPPLSpecularGlossMax.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbPPLSpecularGlossMax.ValueStringFormat = "{0:0} %"
        '
        'LtbPPLSpecularGlossMin
        '
        Me.LtbPPLSpecularGlossMin.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbPPLSpecularGlossMin.BoundLabelsEnabled = False
        Me.LtbPPLSpecularGlossMin.BoundsStringFormat = "{0:0}"
        Me.LtbPPLSpecularGlossMin.LargeChange = 10
        Me.LtbPPLSpecularGlossMin.Location = New System.Drawing.Point(173, 19)
        Me.LtbPPLSpecularGlossMin.Maximum = 100
        Me.LtbPPLSpecularGlossMin.Minimum = 0
        Me.LtbPPLSpecularGlossMin.Name = "LtbPPLSpecularGlossMin"
        Me.LtbPPLSpecularGlossMin.ShowBoundLabels = False
        Me.LtbPPLSpecularGlossMin.ShowValueLabel = True
        Me.LtbPPLSpecularGlossMin.Size = New System.Drawing.Size(101, 45)
        Me.LtbPPLSpecularGlossMin.SmallChange = 1
        Me.LtbPPLSpecularGlossMin.TabIndex = 48
        Me.LtbPPLSpecularGlossMin.Tag = "specularGlossinessMin"
        Me.LtbPPLSpecularGlossMin.TickFrequency = 10
        Me.LtbPPLSpecularGlossMin.Value = 0
        Me.LtbPPLSpecularGlossMin.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbPPLSpecularGlossMin.ValueStringFormat = "{0:0} %"
        '
        'LtbPPLSpecularColorMult
        '
        Me.LtbPPLSpecularColorMult.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbPPLSpecularColorMult.BoundLabelsEnabled = False
        Me.LtbPPLSpecularColorMult.BoundsStringFormat = "{0:0}"
        Me.LtbPPLSpecularColorMult.LargeChange = 10
        Me.LtbPPLSpecularColorMult.Location = New System.Drawing.Point(9, 158)
        Me.LtbPPLSpecularColorMult.Maximum = 100
        Me.LtbPPLSpecularColorMult.Minimum = 0
        Me.LtbPPLSpecularColorMult.Name = "LtbPPLSpecularColorMult"
        Me.LtbPPLSpecularColorMult.ShowBoundLabels = False
        Me.LtbPPLSpecularColorMult.ShowValueLabel = True
        Me.LtbPPLSpecularColorMult.Size = New System.Drawing.Size(101, 45)
        Me.LtbPPLSpecularColorMult.SmallChange = 1
        Me.LtbPPLSpecularColorMult.TabIndex = 45
        Me.LtbPPLSpecularColorMult.Tag = "specularColorMultiplier"
        Me.LtbPPLSpecularColorMult.TickFrequency = 10
        Me.LtbPPLSpecularColorMult.Value = 0
        Me.LtbPPLSpecularColorMult.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbPPLSpecularColorMult.ValueStringFormat = "{0:0} %"
        '
        'LtbPPLSpecularColorMax
        '
        Me.LtbPPLSpecularColorMax.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbPPLSpecularColorMax.BoundLabelsEnabled = False
        Me.LtbPPLSpecularColorMax.BoundsStringFormat = "{0:0}"
        Me.LtbPPLSpecularColorMax.LargeChange = 10
        Me.LtbPPLSpecularColorMax.Location = New System.Drawing.Point(9, 84)
        Me.LtbPPLSpecularColorMax.Maximum = 100
        Me.LtbPPLSpecularColorMax.Minimum = 0
        Me.LtbPPLSpecularColorMax.Name = "LtbPPLSpecularColorMax"
        Me.LtbPPLSpecularColorMax.ShowBoundLabels = False
        Me.LtbPPLSpecularColorMax.ShowValueLabel = True
        Me.LtbPPLSpecularColorMax.Size = New System.Drawing.Size(101, 45)
        Me.LtbPPLSpecularColorMax.SmallChange = 1
        Me.LtbPPLSpecularColorMax.TabIndex = 43
        Me.LtbPPLSpecularColorMax.Tag = "specularColorMax"
        Me.LtbPPLSpecularColorMax.TickFrequency = 10
        Me.LtbPPLSpecularColorMax.Value = 0
        Me.LtbPPLSpecularColorMax.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbPPLSpecularColorMax.ValueStringFormat = "{0:0} %"
        '
        'LtbPPLSpecularColorMin
        '
        Me.LtbPPLSpecularColorMin.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbPPLSpecularColorMin.BoundLabelsEnabled = False
        Me.LtbPPLSpecularColorMin.BoundsStringFormat = "{0:0}"
        Me.LtbPPLSpecularColorMin.LargeChange = 10
        Me.LtbPPLSpecularColorMin.Location = New System.Drawing.Point(9, 19)
        Me.LtbPPLSpecularColorMin.Maximum = 100
        Me.LtbPPLSpecularColorMin.Minimum = 0
        Me.LtbPPLSpecularColorMin.Name = "LtbPPLSpecularColorMin"
        Me.LtbPPLSpecularColorMin.ShowBoundLabels = False
        Me.LtbPPLSpecularColorMin.ShowValueLabel = True
        Me.LtbPPLSpecularColorMin.Size = New System.Drawing.Size(101, 45)
        Me.LtbPPLSpecularColorMin.SmallChange = 1
        Me.LtbPPLSpecularColorMin.TabIndex = 42
        Me.LtbPPLSpecularColorMin.Tag = "specularColorMin"
        Me.LtbPPLSpecularColorMin.TickFrequency = 10
        Me.LtbPPLSpecularColorMin.Value = 0
        Me.LtbPPLSpecularColorMin.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbPPLSpecularColorMin.ValueStringFormat = "{0:0} %"
        '
        'TpColor
        '
        Me.TpColor.Controls.Add(Me.CbPaletteTexture)
        Me.TpColor.Controls.Add(Me.Label5)
        Me.TpColor.Controls.Add(Me.Label66)
        Me.TpColor.Controls.Add(Me.PbColor)
        Me.TpColor.Controls.Add(Me.LColorInfo)
        Me.TpColor.Controls.Add(Me.Label43)
        Me.TpColor.Controls.Add(Me.Label44)
        Me.TpColor.Controls.Add(Me.Label41)
        Me.TpColor.Controls.Add(Me.Label42)
        Me.TpColor.Controls.Add(Me.Label40)
        Me.TpColor.Controls.Add(Me.Label39)
        Me.TpColor.Controls.Add(Me.LtbColorSaturationDay)
        Me.TpColor.Controls.Add(Me.LtbColorSaturationNight)
        Me.TpColor.Controls.Add(Me.LtbColorCurveDay)
        Me.TpColor.Controls.Add(Me.LtbColorCurveNight)
        Me.TpColor.Controls.Add(Me.LtbColorScreenNight)
        Me.TpColor.Controls.Add(Me.LtbColorScreenDay)
        Me.TpColor.Controls.Add(Me.LtbColorDarkeningNight)
        Me.TpColor.Controls.Add(Me.LtbColorDarkeningDay)
        Me.TpColor.Location = New System.Drawing.Point(4, 24)
        Me.TpColor.Name = "TpColor"
        Me.TpColor.Padding = New System.Windows.Forms.Padding(3)
        Me.TpColor.Size = New System.Drawing.Size(601, 329)
        Me.TpColor.TabIndex = 6
        Me.TpColor.Text = "Color"
        Me.TpColor.UseVisualStyleBackColor = True
        '
        'CbPaletteTexture
        '
        Me.CbPaletteTexture.AutoSize = True
        Me.CbPaletteTexture.Location = New System.Drawing.Point(9, 277)
        Me.CbPaletteTexture.Name = "CbPaletteTexture"
        Me.CbPaletteTexture.Size = New System.Drawing.Size(115, 17)
        Me.CbPaletteTexture.TabIndex = 45
        Me.CbPaletteTexture.Tag = "colorPaletteTexture"
        Me.CbPaletteTexture.Text = "Use palette texture"
        Me.CbPaletteTexture.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(168, 201)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Color saturation (night):"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(168, 138)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(109, 13)
        Me.Label66.TabIndex = 41
        Me.Label66.Text = "Color saturation (day):"
        '
        'PbColor
        '
        Me.PbColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbColor.Image = My.Resources.Resources.colordiff
        Me.PbColor.Location = New System.Drawing.Point(395, 6)
        Me.PbColor.Name = "PbColor"
        Me.PbColor.Size = New System.Drawing.Size(200, 90)
        Me.PbColor.TabIndex = 30
        Me.PbColor.TabStop = False
        '
        'LColorInfo
        '
        Me.LColorInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LColorInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LColorInfo.Location = New System.Drawing.Point(395, 99)
        Me.LColorInfo.Name = "LColorInfo"
        Me.LColorInfo.Size = New System.Drawing.Size(200, 218)
        Me.LColorInfo.TabIndex = 29
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 201)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(108, 13)
        Me.Label43.TabIndex = 27
        Me.Label43.Text = "Gamma curve (night):"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 138)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 13)
        Me.Label44.TabIndex = 25
        Me.Label44.Text = "Gamma curve (day):"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(168, 66)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 13)
        Me.Label41.TabIndex = 23
        Me.Label41.Text = "Screen level (night):"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(168, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(95, 13)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Screen level (day):"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 66)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(129, 13)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "Darkening amount (night):"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(123, 13)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "Darkening amount (day):"
        '
        'LtbColorSaturationDay
        '
        Me.LtbColorSaturationDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorSaturationDay.BoundLabelsEnabled = False
        Me.LtbColorSaturationDay.BoundsStringFormat = "{0:0}"
        Me.LtbColorSaturationDay.LargeChange = 5
        Me.LtbColorSaturationDay.Location = New System.Drawing.Point(171, 153)
        Me.LtbColorSaturationDay.Maximum = 10
        Me.LtbColorSaturationDay.Minimum = -10
        Me.LtbColorSaturationDay.Name = "LtbColorSaturationDay"
        Me.LtbColorSaturationDay.ShowBoundLabels = False
        Me.LtbColorSaturationDay.ShowValueLabel = True
        Me.LtbColorSaturationDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorSaturationDay.SmallChange = 1
        Me.LtbColorSaturationDay.TabIndex = 44
        Me.LtbColorSaturationDay.Tag = "colorSaturationDay"
        Me.LtbColorSaturationDay.TickFrequency = 2
        Me.LtbColorSaturationDay.Value = 0
        Me.LtbColorSaturationDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorSaturationDay.ValueStringFormat = "{0:0}"
        '
        'LtbColorSaturationNight
        '
        Me.LtbColorSaturationNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorSaturationNight.BoundLabelsEnabled = False
        Me.LtbColorSaturationNight.BoundsStringFormat = "{0:0}"
        Me.LtbColorSaturationNight.LargeChange = 5
        Me.LtbColorSaturationNight.Location = New System.Drawing.Point(171, 217)
        Me.LtbColorSaturationNight.Maximum = 10
        Me.LtbColorSaturationNight.Minimum = -10
        Me.LtbColorSaturationNight.Name = "LtbColorSaturationNight"
        Me.LtbColorSaturationNight.ShowBoundLabels = False
        Me.LtbColorSaturationNight.ShowValueLabel = True
        Me.LtbColorSaturationNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorSaturationNight.SmallChange = 1
        Me.LtbColorSaturationNight.TabIndex = 43
        Me.LtbColorSaturationNight.Tag = "colorSaturationNight"
        Me.LtbColorSaturationNight.TickFrequency = 2
        Me.LtbColorSaturationNight.Value = 0
        Me.LtbColorSaturationNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorSaturationNight.ValueStringFormat = "{0:0}"
        '
        'LtbColorCurveDay
        '
        Me.LtbColorCurveDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorCurveDay.BoundLabelsEnabled = False
        Me.LtbColorCurveDay.BoundsStringFormat = "{0:0}"
        Me.LtbColorCurveDay.LargeChange = 5
        Me.LtbColorCurveDay.Location = New System.Drawing.Point(9, 153)
        Me.LtbColorCurveDay.Maximum = 10
        Me.LtbColorCurveDay.Minimum = -10
        Me.LtbColorCurveDay.Name = "LtbColorCurveDay"
        Me.LtbColorCurveDay.ShowBoundLabels = False
        Me.LtbColorCurveDay.ShowValueLabel = True
        Me.LtbColorCurveDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorCurveDay.SmallChange = 1
        Me.LtbColorCurveDay.TabIndex = 40
        Me.LtbColorCurveDay.Tag = "colorGammaCurveDay"
        Me.LtbColorCurveDay.TickFrequency = 2
        Me.LtbColorCurveDay.Value = 0
        Me.LtbColorCurveDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorCurveDay.ValueStringFormat = "{0:0}"
        '
        'LtbColorCurveNight
        '
        Me.LtbColorCurveNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorCurveNight.BoundLabelsEnabled = False
        Me.LtbColorCurveNight.BoundsStringFormat = "{0:0}"
        Me.LtbColorCurveNight.LargeChange = 5
        Me.LtbColorCurveNight.Location = New System.Drawing.Point(9, 217)
        Me.LtbColorCurveNight.Maximum = 10
        Me.LtbColorCurveNight.Minimum = -10
        Me.LtbColorCurveNight.Name = "LtbColorCurveNight"
        Me.LtbColorCurveNight.ShowBoundLabels = False
        Me.LtbColorCurveNight.ShowValueLabel = True
        Me.LtbColorCurveNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorCurveNight.SmallChange = 1
        Me.LtbColorCurveNight.TabIndex = 39
        Me.LtbColorCurveNight.Tag = "colorGammaCurveNight"
        Me.LtbColorCurveNight.TickFrequency = 2
        Me.LtbColorCurveNight.Value = 0
        Me.LtbColorCurveNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorCurveNight.ValueStringFormat = "{0:0}"
        '
        'LtbColorScreenNight
        '
        Me.LtbColorScreenNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorScreenNight.BoundLabelsEnabled = False
        Me.LtbColorScreenNight.BoundsStringFormat = "{0:0}"
        Me.LtbColorScreenNight.LargeChange = 10
        Me.LtbColorScreenNight.Location = New System.Drawing.Point(171, 82)
        Me.LtbColorScreenNight.Maximum = 100
        Me.LtbColorScreenNight.Minimum = 0
        Me.LtbColorScreenNight.Name = "LtbColorScreenNight"
        Me.LtbColorScreenNight.ShowBoundLabels = False
        Me.LtbColorScreenNight.ShowValueLabel = True
        Me.LtbColorScreenNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorScreenNight.SmallChange = 1
        Me.LtbColorScreenNight.TabIndex = 38
        Me.LtbColorScreenNight.Tag = "colorScreenLevelNight"
        Me.LtbColorScreenNight.TickFrequency = 10
        Me.LtbColorScreenNight.Value = 0
        Me.LtbColorScreenNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorScreenNight.ValueStringFormat = "{0:0} %"
        '
        'LtbColorScreenDay
        '
        Me.LtbColorScreenDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorScreenDay.BoundLabelsEnabled = False
        Me.LtbColorScreenDay.BoundsStringFormat = "{0:0}"
        Me.LtbColorScreenDay.LargeChange = 10
        Me.LtbColorScreenDay.Location = New System.Drawing.Point(171, 18)
        Me.LtbColorScreenDay.Maximum = 100
        Me.LtbColorScreenDay.Minimum = 0
        Me.LtbColorScreenDay.Name = "LtbColorScreenDay"
        Me.LtbColorScreenDay.ShowBoundLabels = False
        Me.LtbColorScreenDay.ShowValueLabel = True
        Me.LtbColorScreenDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorScreenDay.SmallChange = 1
        Me.LtbColorScreenDay.TabIndex = 37
        Me.LtbColorScreenDay.Tag = "colorScreenLevelDay"
        Me.LtbColorScreenDay.TickFrequency = 10
        Me.LtbColorScreenDay.Value = 0
        Me.LtbColorScreenDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorScreenDay.ValueStringFormat = "{0:0} %"
        '
        'LtbColorDarkeningNight
        '
        Me.LtbColorDarkeningNight.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorDarkeningNight.BoundLabelsEnabled = False
        Me.LtbColorDarkeningNight.BoundsStringFormat = "{0:0}"
        Me.LtbColorDarkeningNight.LargeChange = 10
        Me.LtbColorDarkeningNight.Location = New System.Drawing.Point(9, 82)
        Me.LtbColorDarkeningNight.Maximum = 100
        Me.LtbColorDarkeningNight.Minimum = -100
        Me.LtbColorDarkeningNight.Name = "LtbColorDarkeningNight"
        Me.LtbColorDarkeningNight.ShowBoundLabels = False
        Me.LtbColorDarkeningNight.ShowValueLabel = True
        Me.LtbColorDarkeningNight.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorDarkeningNight.SmallChange = 1
        Me.LtbColorDarkeningNight.TabIndex = 36
        Me.LtbColorDarkeningNight.Tag = "colorDarkeningAmountNight"
        Me.LtbColorDarkeningNight.TickFrequency = 20
        Me.LtbColorDarkeningNight.Value = 0
        Me.LtbColorDarkeningNight.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorDarkeningNight.ValueStringFormat = "{0:0}"
        '
        'LtbColorDarkeningDay
        '
        Me.LtbColorDarkeningDay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LtbColorDarkeningDay.BoundLabelsEnabled = False
        Me.LtbColorDarkeningDay.BoundsStringFormat = "{0:0}"
        Me.LtbColorDarkeningDay.LargeChange = 10
        Me.LtbColorDarkeningDay.Location = New System.Drawing.Point(9, 18)
        Me.LtbColorDarkeningDay.Maximum = 100
        Me.LtbColorDarkeningDay.Minimum = -100
        Me.LtbColorDarkeningDay.Name = "LtbColorDarkeningDay"
        Me.LtbColorDarkeningDay.ShowBoundLabels = False
        Me.LtbColorDarkeningDay.ShowValueLabel = True
        Me.LtbColorDarkeningDay.Size = New System.Drawing.Size(101, 45)
        Me.LtbColorDarkeningDay.SmallChange = 1
        Me.LtbColorDarkeningDay.TabIndex = 35
        Me.LtbColorDarkeningDay.Tag = "colorDarkeningAmountDay"
        Me.LtbColorDarkeningDay.TickFrequency = 20
        Me.LtbColorDarkeningDay.Value = 0
        Me.LtbColorDarkeningDay.ValueLabelAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LtbColorDarkeningDay.ValueStringFormat = "{0:0}"
        '
        'TpInput
        '
        Me.TpInput.Controls.Add(Me.BRestoreInput)
        Me.TpInput.Controls.Add(Me.Label63)
        Me.TpInput.Controls.Add(Me.Label64)
        Me.TpInput.Controls.Add(Me.PbInput)
        Me.TpInput.Controls.Add(Me.LInputInfo)
        Me.TpInput.Controls.Add(Me.Label13)
        Me.TpInput.Controls.Add(Me.Label12)
        Me.TpInput.Controls.Add(Me.Label11)
        Me.TpInput.Controls.Add(Me.Label10)
        Me.TpInput.Controls.Add(Me.Label9)
        Me.TpInput.Controls.Add(Me.Label8)
        Me.TpInput.Controls.Add(Me.Label7)
        Me.TpInput.Controls.Add(Me.IkbFps)
        Me.TpInput.Controls.Add(Me.IkbScreenshot)
        Me.TpInput.Controls.Add(Me.IkbWater)
        Me.TpInput.Controls.Add(Me.IkbShadow)
        Me.TpInput.Controls.Add(Me.IkbCombination)
        Me.TpInput.Controls.Add(Me.IkbReflection)
        Me.TpInput.Controls.Add(Me.IkbOcclusion)
        Me.TpInput.Controls.Add(Me.IkbBloom)
        Me.TpInput.Controls.Add(Me.IkbMod)
        Me.TpInput.Location = New System.Drawing.Point(4, 24)
        Me.TpInput.Name = "TpInput"
        Me.TpInput.Padding = New System.Windows.Forms.Padding(3)
        Me.TpInput.Size = New System.Drawing.Size(601, 329)
        Me.TpInput.TabIndex = 2
        Me.TpInput.Text = "Input"
        Me.TpInput.UseVisualStyleBackColor = True
        '
        'BRestoreInput
        '
        Me.BRestoreInput.Location = New System.Drawing.Point(203, 148)
        Me.BRestoreInput.Name = "BRestoreInput"
        Me.BRestoreInput.Size = New System.Drawing.Size(139, 39)
        Me.BRestoreInput.TabIndex = 37
        Me.BRestoreInput.Text = "Restore to default input"
        Me.BRestoreInput.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(3, 177)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(80, 13)
        Me.Label63.TabIndex = 35
        Me.Label63.Text = "Show FPS key:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(3, 151)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(84, 13)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "Screenshot key:"
        '
        'PbInput
        '
        Me.PbInput.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PbInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbInput.Image = My.Resources.Resources.input
        Me.PbInput.Location = New System.Drawing.Point(395, 6)
        Me.PbInput.Name = "PbInput"
        Me.PbInput.Size = New System.Drawing.Size(200, 90)
        Me.PbInput.TabIndex = 32
        Me.PbInput.TabStop = False
        '
        'LInputInfo
        '
        Me.LInputInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LInputInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LInputInfo.Location = New System.Drawing.Point(395, 99)
        Me.LInputInfo.Name = "LInputInfo"
        Me.LInputInfo.Size = New System.Drawing.Size(200, 218)
        Me.LInputInfo.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(200, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Water key:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(200, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Shadow key:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Combination key:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(200, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Reflection key:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Occlusion key:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Bloom key:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Mod key:"
        '
        'IkbFps
        '
        Me.IkbFps.AllowCombinations = True
        Me.IkbFps.InputKey = System.Windows.Forms.Keys.None
        Me.IkbFps.Location = New System.Drawing.Point(88, 174)
        Me.IkbFps.Name = "IkbFps"
        Me.IkbFps.ReadOnly = True
        Me.IkbFps.Size = New System.Drawing.Size(60, 20)
        Me.IkbFps.TabIndex = 36
        Me.IkbFps.Tag = "inputShowFps"
        Me.IkbFps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbScreenshot
        '
        Me.IkbScreenshot.AllowCombinations = True
        Me.IkbScreenshot.InputKey = System.Windows.Forms.Keys.Multiply
        Me.IkbScreenshot.Location = New System.Drawing.Point(88, 148)
        Me.IkbScreenshot.Name = "IkbScreenshot"
        Me.IkbScreenshot.ReadOnly = True
        Me.IkbScreenshot.Size = New System.Drawing.Size(60, 20)
        Me.IkbScreenshot.TabIndex = 34
        Me.IkbScreenshot.Tag = "inputScreenshot"
        Me.IkbScreenshot.Text = "Multiply"
        Me.IkbScreenshot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbWater
        '
        Me.IkbWater.AllowCombinations = True
        Me.IkbWater.InputKey = System.Windows.Forms.Keys.F7
        Me.IkbWater.Location = New System.Drawing.Point(282, 64)
        Me.IkbWater.Name = "IkbWater"
        Me.IkbWater.ReadOnly = True
        Me.IkbWater.Size = New System.Drawing.Size(60, 20)
        Me.IkbWater.TabIndex = 13
        Me.IkbWater.Tag = "inputWater"
        Me.IkbWater.Text = "F7"
        Me.IkbWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbShadow
        '
        Me.IkbShadow.AllowCombinations = True
        Me.IkbShadow.InputKey = System.Windows.Forms.Keys.F8
        Me.IkbShadow.Location = New System.Drawing.Point(282, 38)
        Me.IkbShadow.Name = "IkbShadow"
        Me.IkbShadow.ReadOnly = True
        Me.IkbShadow.Size = New System.Drawing.Size(60, 20)
        Me.IkbShadow.TabIndex = 11
        Me.IkbShadow.Tag = "inputShadow"
        Me.IkbShadow.Text = "F8"
        Me.IkbShadow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbCombination
        '
        Me.IkbCombination.AllowCombinations = True
        Me.IkbCombination.InputKey = System.Windows.Forms.Keys.ShiftKey
        Me.IkbCombination.Location = New System.Drawing.Point(100, 108)
        Me.IkbCombination.Name = "IkbCombination"
        Me.IkbCombination.ReadOnly = True
        Me.IkbCombination.Size = New System.Drawing.Size(116, 20)
        Me.IkbCombination.TabIndex = 9
        Me.IkbCombination.Tag = "inputCombo"
        Me.IkbCombination.Text = "ShiftKey"
        Me.IkbCombination.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbReflection
        '
        Me.IkbReflection.AllowCombinations = True
        Me.IkbReflection.InputKey = System.Windows.Forms.Keys.F11
        Me.IkbReflection.Location = New System.Drawing.Point(282, 12)
        Me.IkbReflection.Name = "IkbReflection"
        Me.IkbReflection.ReadOnly = True
        Me.IkbReflection.Size = New System.Drawing.Size(60, 20)
        Me.IkbReflection.TabIndex = 7
        Me.IkbReflection.Tag = "inputReflection"
        Me.IkbReflection.Text = "F11"
        Me.IkbReflection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbOcclusion
        '
        Me.IkbOcclusion.AllowCombinations = True
        Me.IkbOcclusion.InputKey = System.Windows.Forms.Keys.F10
        Me.IkbOcclusion.Location = New System.Drawing.Point(88, 64)
        Me.IkbOcclusion.Name = "IkbOcclusion"
        Me.IkbOcclusion.ReadOnly = True
        Me.IkbOcclusion.Size = New System.Drawing.Size(60, 20)
        Me.IkbOcclusion.TabIndex = 5
        Me.IkbOcclusion.Tag = "inputOcclusion"
        Me.IkbOcclusion.Text = "F10"
        Me.IkbOcclusion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbBloom
        '
        Me.IkbBloom.AllowCombinations = True
        Me.IkbBloom.InputKey = System.Windows.Forms.Keys.F9
        Me.IkbBloom.Location = New System.Drawing.Point(88, 38)
        Me.IkbBloom.Name = "IkbBloom"
        Me.IkbBloom.ReadOnly = True
        Me.IkbBloom.Size = New System.Drawing.Size(60, 20)
        Me.IkbBloom.TabIndex = 3
        Me.IkbBloom.Tag = "inputBloom"
        Me.IkbBloom.Text = "F9"
        Me.IkbBloom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IkbMod
        '
        Me.IkbMod.AllowCombinations = True
        Me.IkbMod.InputKey = System.Windows.Forms.Keys.F12
        Me.IkbMod.Location = New System.Drawing.Point(88, 12)
        Me.IkbMod.Name = "IkbMod"
        Me.IkbMod.ReadOnly = True
        Me.IkbMod.Size = New System.Drawing.Size(60, 20)
        Me.IkbMod.TabIndex = 1
        Me.IkbMod.Tag = "inputMod"
        Me.IkbMod.Text = "F12"
        Me.IkbMod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GetEnbFile
        '
        Me.GetEnbFile.FileName = "enbseries.ini"
        Me.GetEnbFile.Filter = "Ini files (*.ini)|*.ini|All files|*.*"
        Me.GetEnbFile.Title = "Load an external ENBSeries ini"
        '
        'MMain
        '
        Me.MMain.AutoSize = False
        Me.MMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.BExit, Me.ToolStripDropDownButton2, Me.BSettings, Me.BNew, Me.BSave, Me.CbActiveProfile})
        Me.MMain.Location = New System.Drawing.Point(0, 368)
        Me.MMain.Name = "MMain"
        Me.MMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MMain.Size = New System.Drawing.Size(634, 51)
        Me.MMain.TabIndex = 14
        Me.MMain.Text = "MenuStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(10, 42)
        Me.ToolStripStatusLabel1.Text = " "
        '
        'BExit
        '
        Me.BExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExit.AutoSize = False
        Me.BExit.Image = My.Resources.Resources.shutdown_red_x241
        Me.BExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExit.Margin = New System.Windows.Forms.Padding(0, 1, 15, 2)
        Me.BExit.Name = "BExit"
        Me.BExit.Size = New System.Drawing.Size(75, 44)
        Me.BExit.Text = "Exit"
        Me.BExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButton2.AutoSize = False
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BAutoConfig, Me.BEnbWeb, Me.BBrowseProfiles, Me.ToolStripSeparator2, Me.BSysReq, Me.BProbSolve, Me.ToolStripSeparator1, Me.BAbout})
        Me.ToolStripDropDownButton2.Image = My.Resources.Resources.idea_x24
        Me.ToolStripDropDownButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Margin = New System.Windows.Forms.Padding(0, 1, 6, 2)
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(70, 44)
        Me.ToolStripDropDownButton2.Text = "Extra"
        Me.ToolStripDropDownButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BAutoConfig
        '
        Me.BAutoConfig.Image = My.Resources.Resources.performance_x16
        Me.BAutoConfig.Name = "BAutoConfig"
        Me.BAutoConfig.Size = New System.Drawing.Size(316, 22)
        Me.BAutoConfig.Text = "Automatically configure ENBSeries"
        '
        'BEnbWeb
        '
        Me.BEnbWeb.Name = "BEnbWeb"
        Me.BEnbWeb.Size = New System.Drawing.Size(316, 22)
        Me.BEnbWeb.Text = "Go to the ENBSeries website"
        '
        'BBrowseProfiles
        '
        Me.BBrowseProfiles.Name = "BBrowseProfiles"
        Me.BBrowseProfiles.Size = New System.Drawing.Size(316, 22)
        Me.BBrowseProfiles.Text = "Browse the Profiles folder"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(313, 6)
        '
        'BSysReq
        '
        Me.BSysReq.Name = "BSysReq"
        Me.BSysReq.Size = New System.Drawing.Size(316, 22)
        Me.BSysReq.Text = "View the ENBSeries system requirements page"
        '
        'BProbSolve
        '
        Me.BProbSolve.Name = "BProbSolve"
        Me.BProbSolve.Size = New System.Drawing.Size(316, 22)
        Me.BProbSolve.Text = "Problem solving"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(313, 6)
        '
        'BAbout
        '
        Me.BAbout.Image = CType(resources.GetObject("BAbout.Image"), System.Drawing.Image)
        Me.BAbout.Name = "BAbout"
        Me.BAbout.Size = New System.Drawing.Size(316, 22)
        Me.BAbout.Text = "About ENBSeries Configurator"
        '
        'BSettings
        '
        Me.BSettings.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BSettings.AutoSize = False
        Me.BSettings.Image = My.Resources.Resources.settings_x24
        Me.BSettings.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BSettings.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.BSettings.Name = "BSettings"
        Me.BSettings.Size = New System.Drawing.Size(75, 44)
        Me.BSettings.Text = "Settings"
        Me.BSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BNew
        '
        Me.BNew.AutoSize = False
        Me.BNew.Image = My.Resources.Resources.new_txt_x24
        Me.BNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BNew.Margin = New System.Windows.Forms.Padding(100, 1, 0, 2)
        Me.BNew.Name = "BNew"
        Me.BNew.Size = New System.Drawing.Size(50, 44)
        Me.BNew.Text = "New"
        Me.BNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BSave
        '
        Me.BSave.AutoSize = False
        Me.BSave.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BSaveAs, Me.ToolStripSeparator3, Me.BDelete})
        Me.BSave.Image = My.Resources.Resources.save_x24
        Me.BSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BSave.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.BSave.Name = "BSave"
        Me.BSave.Size = New System.Drawing.Size(75, 44)
        Me.BSave.Text = "Save"
        Me.BSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BSaveAs
        '
        Me.BSaveAs.Name = "BSaveAs"
        Me.BSaveAs.Size = New System.Drawing.Size(152, 22)
        Me.BSaveAs.Text = "Save as..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'BDelete
        '
        Me.BDelete.Image = My.Resources.Resources.del_x16
        Me.BDelete.Name = "BDelete"
        Me.BDelete.Size = New System.Drawing.Size(152, 22)
        Me.BDelete.Text = "Delete profile"
        '
        'CbActiveProfile
        '
        Me.CbActiveProfile.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CbActiveProfile.AutoSize = False
        Me.CbActiveProfile.CheckOnClick = True
        Me.CbActiveProfile.Image = My.Resources.Resources.set_txt_x24
        Me.CbActiveProfile.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CbActiveProfile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CbActiveProfile.Margin = New System.Windows.Forms.Padding(10, 1, 20, 2)
        Me.CbActiveProfile.Name = "CbActiveProfile"
        Me.CbActiveProfile.Size = New System.Drawing.Size(110, 44)
        Me.CbActiveProfile.Text = "Set as active profile"
        Me.CbActiveProfile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 372)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Profiles:"
        '
        'FirstRunTimer
        '
        '
        'BgwActive
        '
        '
        'ConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 419)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CbProfiles)
        Me.Controls.Add(Me.MMain)
        Me.Controls.Add(Me.Tc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MMain
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 312)
        Me.Name = "ConfigForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "ENBSeries Configurator for GTA SA"
        Me.Tc.ResumeLayout(False)
        Me.TpGlobal.ResumeLayout(False)
        Me.TpGlobal.PerformLayout()
        CType(Me.PbGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpBloom.ResumeLayout(False)
        Me.TpBloom.PerformLayout()
        CType(Me.NudBloomFadeTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbBloom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpReflection.ResumeLayout(False)
        Me.TpReflection.PerformLayout()
        CType(Me.PbReflection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpOcclusion.ResumeLayout(False)
        Me.TpOcclusion.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbOcclusion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpShadow.ResumeLayout(False)
        Me.TpShadow.PerformLayout()
        CType(Me.PbShadow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpWater.ResumeLayout(False)
        Me.TpWater.PerformLayout()
        CType(Me.PbWater, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpDof.ResumeLayout(False)
        Me.TpDof.PerformLayout()
        CType(Me.PbDof, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpMotion.ResumeLayout(False)
        Me.TpMotion.PerformLayout()
        CType(Me.PbMotionBlur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpLighting.ResumeLayout(False)
        Me.TpLighting.PerformLayout()
        CType(Me.PbPpl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpColor.ResumeLayout(False)
        Me.TpColor.PerformLayout()
        CType(Me.PbColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpInput.ResumeLayout(False)
        Me.TpInput.PerformLayout()
        CType(Me.PbInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MMain.ResumeLayout(False)
        Me.MMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
