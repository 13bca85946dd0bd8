Partial Class frmIxvoTix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIxvoTix))
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabMedia = New System.Windows.Forms.TabPage
        Me.grpPaperScaling = New System.Windows.Forms.GroupBox
        Me.btnShowScale = New System.Windows.Forms.Button
        Me.nudPaperScaling = New System.Windows.Forms.NumericUpDown
        Me.grpScaling = New System.Windows.Forms.GroupBox
        Me.nudScaling = New System.Windows.Forms.NumericUpDown
        Me.grpMediaType = New System.Windows.Forms.GroupBox
        Me.cboMediaType = New System.Windows.Forms.ComboBox
        Me.grpMediaSource = New System.Windows.Forms.GroupBox
        Me.rbMediaSourceTrayFeed = New System.Windows.Forms.RadioButton
        Me.rbMediaSourceSheetFeed = New System.Windows.Forms.RadioButton
        Me.rbMediaSourceSourceRoll = New System.Windows.Forms.RadioButton
        Me.grpPaperSize = New System.Windows.Forms.GroupBox
        Me.btnShowSize = New System.Windows.Forms.Button
        Me.cboPaperSize = New System.Windows.Forms.ComboBox
        Me.grpAlignment = New System.Windows.Forms.GroupBox
        Me.cboAlignment = New System.Windows.Forms.ComboBox
        Me.grpOrientation = New System.Windows.Forms.GroupBox
        Me.pbOrientation = New System.Windows.Forms.PictureBox
        Me.rbOrientationReversePortrait = New System.Windows.Forms.RadioButton
        Me.rbOrientationReverseLandscape = New System.Windows.Forms.RadioButton
        Me.rbOrientationPortrait = New System.Windows.Forms.RadioButton
        Me.rbOrientationLandScape = New System.Windows.Forms.RadioButton
        Me.tabCopies = New System.Windows.Forms.TabPage
        Me.grpInvert = New System.Windows.Forms.GroupBox
        Me.pbInvert = New System.Windows.Forms.PictureBox
        Me.rbInvertOff = New System.Windows.Forms.RadioButton
        Me.rbInvertOn = New System.Windows.Forms.RadioButton
        Me.grpMirroring = New System.Windows.Forms.GroupBox
        Me.pbMirroring = New System.Windows.Forms.PictureBox
        Me.rbMirroringOff = New System.Windows.Forms.RadioButton
        Me.rbMirroringOn = New System.Windows.Forms.RadioButton
        Me.grpPageOrder = New System.Windows.Forms.GroupBox
        Me.pbPageOrder = New System.Windows.Forms.PictureBox
        Me.rbPageOrderReverse = New System.Windows.Forms.RadioButton
        Me.rbPageOrderForward = New System.Windows.Forms.RadioButton
        Me.grpCollation = New System.Windows.Forms.GroupBox
        Me.pbCollation = New System.Windows.Forms.PictureBox
        Me.rbCollationOff = New System.Windows.Forms.RadioButton
        Me.rbCollationOn = New System.Windows.Forms.RadioButton
        Me.grpCopies = New System.Windows.Forms.GroupBox
        Me.nudCopies = New System.Windows.Forms.NumericUpDown
        Me.tabColorOptions = New System.Windows.Forms.TabPage
        Me.grpColorOptions = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnlSimple = New System.Windows.Forms.Panel
        Me.pbPreset = New System.Windows.Forms.PictureBox
        Me.pnlAdjustments = New System.Windows.Forms.Panel
        Me.nudColorAdjustmentBY = New System.Windows.Forms.NumericUpDown
        Me.nudColorAdjustmentGR = New System.Windows.Forms.NumericUpDown
        Me.nudBrightness = New System.Windows.Forms.NumericUpDown
        Me.lblColorAdjustment = New System.Windows.Forms.Label
        Me.lblBrightness = New System.Windows.Forms.Label
        Me.pbColorAdjustmentGR = New System.Windows.Forms.PictureBox
        Me.pbBrightness = New System.Windows.Forms.PictureBox
        Me.pbColorAdjustmentBY = New System.Windows.Forms.PictureBox
        Me.tbrBrightness = New System.Windows.Forms.TrackBar
        Me.tbrColorAdjustmentGR = New System.Windows.Forms.TrackBar
        Me.tbrColorAdjustmentBY = New System.Windows.Forms.TrackBar
        Me.cboPreset = New System.Windows.Forms.ComboBox
        Me.lblPreset = New System.Windows.Forms.Label
        Me.rbAdvanced = New System.Windows.Forms.RadioButton
        Me.rbSimple = New System.Windows.Forms.RadioButton
        Me.pnlAdvanced = New System.Windows.Forms.Panel
        Me.chkColorTrapping = New System.Windows.Forms.CheckBox
        Me.chkBlackTrapping = New System.Windows.Forms.CheckBox
        Me.cboColorFilter = New System.Windows.Forms.ComboBox
        Me.cboPrintQuality = New System.Windows.Forms.ComboBox
        Me.lblColorFilter = New System.Windows.Forms.Label
        Me.lblPrintQuality = New System.Windows.Forms.Label
        Me.tabStamping = New System.Windows.Forms.TabPage
        Me.grpSeparator = New System.Windows.Forms.GroupBox
        Me.chkSeparatorSet = New System.Windows.Forms.CheckBox
        Me.chkSeparatorJob = New System.Windows.Forms.CheckBox
        Me.grpHeader = New System.Windows.Forms.GroupBox
        Me.cboHeaderSize = New System.Windows.Forms.ComboBox
        Me.lblHeaderSize = New System.Windows.Forms.Label
        Me.chkHeaderEnable = New System.Windows.Forms.CheckBox
        Me.rbHeaderTrail = New System.Windows.Forms.RadioButton
        Me.rbHeaderLead = New System.Windows.Forms.RadioButton
        Me.grpStamp = New System.Windows.Forms.GroupBox
        Me.chkStampEnable = New System.Windows.Forms.CheckBox
        Me.cboStamp = New System.Windows.Forms.ComboBox
        Me.tabPrinterOptions = New System.Windows.Forms.TabPage
        Me.grpOutputFeeder = New System.Windows.Forms.GroupBox
        Me.rbOutputRear = New System.Windows.Forms.RadioButton
        Me.rbOutputFront = New System.Windows.Forms.RadioButton
        Me.grpFolding = New System.Windows.Forms.GroupBox
        Me.chkFolderEnabled = New System.Windows.Forms.CheckBox
        Me.cboFolding = New System.Windows.Forms.ComboBox
        Me.grpOutputFormat = New System.Windows.Forms.GroupBox
        Me.rbOutputFormatDORRELORScript = New System.Windows.Forms.RadioButton
        Me.rbOutputFormatKIPGL = New System.Windows.Forms.RadioButton
        Me.tabAccounting = New System.Windows.Forms.TabPage
        Me.grpJobOwner = New System.Windows.Forms.GroupBox
        Me.pbRequiredDesc = New System.Windows.Forms.PictureBox
        Me.pbRequiredDist = New System.Windows.Forms.PictureBox
        Me.pbRequiredUser = New System.Windows.Forms.PictureBox
        Me.pbRequired = New System.Windows.Forms.PictureBox
        Me.lblRequired = New System.Windows.Forms.Label
        Me.btnJobOwnerDescFind = New System.Windows.Forms.Button
        Me.btnJobOwnerDistFind = New System.Windows.Forms.Button
        Me.btnJobOwnerUserFind = New System.Windows.Forms.Button
        Me.lblJobOwnerDesc = New System.Windows.Forms.Label
        Me.lblJobOwnerDist = New System.Windows.Forms.Label
        Me.lblJobOwnerUser = New System.Windows.Forms.Label
        Me.cboJobOwnerDesc = New System.Windows.Forms.ComboBox
        Me.cboJobOwnerDist = New System.Windows.Forms.ComboBox
        Me.cboJobOwnerUser = New System.Windows.Forms.ComboBox
        Me.tabPrinterStatus = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnInstallRequest = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.grpPrinterMeters = New System.Windows.Forms.GroupBox
        Me.lblPrinterMeters = New System.Windows.Forms.Label
        Me.grpLoadedConsumables = New System.Windows.Forms.GroupBox
        Me.R4 = New System.Windows.Forms.Panel
        Me.R4d = New System.Windows.Forms.Panel
        Me.R4c = New System.Windows.Forms.Panel
        Me.R4b = New System.Windows.Forms.Panel
        Me.R4a = New System.Windows.Forms.Panel
        Me.pnlTonerC = New System.Windows.Forms.Panel
        Me.lblLoadedConsumeablesTonerC = New System.Windows.Forms.Label
        Me.pbLoadedConsumeablesTonerC = New System.Windows.Forms.PictureBox
        Me.R3 = New System.Windows.Forms.Panel
        Me.R3d = New System.Windows.Forms.Panel
        Me.R3c = New System.Windows.Forms.Panel
        Me.R3b = New System.Windows.Forms.Panel
        Me.R3a = New System.Windows.Forms.Panel
        Me.pnlTonerY = New System.Windows.Forms.Panel
        Me.lblLoadedConsumeablesTonerY = New System.Windows.Forms.Label
        Me.pbLoadedConsumeablesTonerY = New System.Windows.Forms.PictureBox
        Me.R2 = New System.Windows.Forms.Panel
        Me.R2d = New System.Windows.Forms.Panel
        Me.R2c = New System.Windows.Forms.Panel
        Me.R2b = New System.Windows.Forms.Panel
        Me.R2a = New System.Windows.Forms.Panel
        Me.pnlTonerM = New System.Windows.Forms.Panel
        Me.lblLoadedConsumeablesTonerM = New System.Windows.Forms.Label
        Me.pbLoadedConsumeablesTonerM = New System.Windows.Forms.PictureBox
        Me.R1 = New System.Windows.Forms.Panel
        Me.R1d = New System.Windows.Forms.Panel
        Me.R1c = New System.Windows.Forms.Panel
        Me.R1b = New System.Windows.Forms.Panel
        Me.R1a = New System.Windows.Forms.Panel
        Me.pnlTonerBK = New System.Windows.Forms.Panel
        Me.lblLoadedConsumeablesTonerBK = New System.Windows.Forms.Label
        Me.pbLoadedConsumeablesTonerBK = New System.Windows.Forms.PictureBox
        Me.lblLoadedConsumeablesRoll5 = New System.Windows.Forms.Label
        Me.lblLoadedConsumeablesRoll4 = New System.Windows.Forms.Label
        Me.lblLoadedConsumeablesRoll3 = New System.Windows.Forms.Label
        Me.lblLoadedConsumeablesRoll2 = New System.Windows.Forms.Label
        Me.lblLoadedConsumeablesRoll1 = New System.Windows.Forms.Label
        Me.grpDriverVersion = New System.Windows.Forms.GroupBox
        Me.lblDriverVersion = New System.Windows.Forms.Label
        Me.grpIPAddress = New System.Windows.Forms.GroupBox
        Me.lblIPAddress = New System.Windows.Forms.Label
        Me.tbRollInfo = New System.Windows.Forms.TextBox
        Me.lblDebug = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.tabMain.SuspendLayout()
        Me.tabMedia.SuspendLayout()
        Me.grpPaperScaling.SuspendLayout()
        CType(Me.nudPaperScaling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpScaling.SuspendLayout()
        CType(Me.nudScaling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMediaType.SuspendLayout()
        Me.grpMediaSource.SuspendLayout()
        Me.grpPaperSize.SuspendLayout()
        Me.grpAlignment.SuspendLayout()
        Me.grpOrientation.SuspendLayout()
        CType(Me.pbOrientation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCopies.SuspendLayout()
        Me.grpInvert.SuspendLayout()
        CType(Me.pbInvert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMirroring.SuspendLayout()
        CType(Me.pbMirroring, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPageOrder.SuspendLayout()
        CType(Me.pbPageOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCollation.SuspendLayout()
        CType(Me.pbCollation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCopies.SuspendLayout()
        CType(Me.nudCopies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabColorOptions.SuspendLayout()
        Me.grpColorOptions.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSimple.SuspendLayout()
        CType(Me.pbPreset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAdjustments.SuspendLayout()
        CType(Me.nudColorAdjustmentBY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudColorAdjustmentGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbColorAdjustmentGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbColorAdjustmentBY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrColorAdjustmentGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrColorAdjustmentBY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAdvanced.SuspendLayout()
        Me.tabStamping.SuspendLayout()
        Me.grpSeparator.SuspendLayout()
        Me.grpHeader.SuspendLayout()
        Me.grpStamp.SuspendLayout()
        Me.tabPrinterOptions.SuspendLayout()
        Me.grpOutputFeeder.SuspendLayout()
        Me.grpFolding.SuspendLayout()
        Me.grpOutputFormat.SuspendLayout()
        Me.tabAccounting.SuspendLayout()
        Me.grpJobOwner.SuspendLayout()
        CType(Me.pbRequiredDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRequiredDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRequiredUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRequired, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrinterStatus.SuspendLayout()
        Me.grpPrinterMeters.SuspendLayout()
        Me.grpLoadedConsumables.SuspendLayout()
        Me.R4.SuspendLayout()
        Me.pnlTonerC.SuspendLayout()
        CType(Me.pbLoadedConsumeablesTonerC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.R3.SuspendLayout()
        Me.pnlTonerY.SuspendLayout()
        CType(Me.pbLoadedConsumeablesTonerY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.R2.SuspendLayout()
        Me.pnlTonerM.SuspendLayout()
        CType(Me.pbLoadedConsumeablesTonerM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.R1.SuspendLayout()
        Me.pnlTonerBK.SuspendLayout()
        CType(Me.pbLoadedConsumeablesTonerBK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDriverVersion.SuspendLayout()
        Me.grpIPAddress.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabMedia)
        Me.tabMain.Controls.Add(Me.tabCopies)
        Me.tabMain.Controls.Add(Me.tabColorOptions)
        Me.tabMain.Controls.Add(Me.tabStamping)
        Me.tabMain.Controls.Add(Me.tabPrinterOptions)
        Me.tabMain.Controls.Add(Me.tabAccounting)
        Me.tabMain.Controls.Add(Me.tabPrinterStatus)
        Me.tabMain.Location = New System.Drawing.Point(20, 125)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(638, 378)
        Me.tabMain.TabIndex = 30
        '
        'tabMedia
        '
        Me.tabMedia.BackColor = System.Drawing.Color.Transparent
        Me.tabMedia.Controls.Add(Me.grpPaperScaling)
        Me.tabMedia.Controls.Add(Me.grpScaling)
        Me.tabMedia.Controls.Add(Me.grpMediaType)
        Me.tabMedia.Controls.Add(Me.grpMediaSource)
        Me.tabMedia.Controls.Add(Me.grpPaperSize)
        Me.tabMedia.Controls.Add(Me.grpAlignment)
        Me.tabMedia.Controls.Add(Me.grpOrientation)
        Me.tabMedia.Location = New System.Drawing.Point(4, 22)
        Me.tabMedia.Name = "tabMedia"
        Me.tabMedia.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMedia.Size = New System.Drawing.Size(630, 352)
        Me.tabMedia.TabIndex = 0
        Me.tabMedia.Text = "tabMedia"
        '
        'grpPaperScaling
        '
        Me.grpPaperScaling.Controls.Add(Me.btnShowScale)
        Me.grpPaperScaling.Controls.Add(Me.nudPaperScaling)
        Me.grpPaperScaling.Location = New System.Drawing.Point(17, 266)
        Me.grpPaperScaling.Name = "grpPaperScaling"
        Me.grpPaperScaling.Size = New System.Drawing.Size(237, 63)
        Me.grpPaperScaling.TabIndex = 3
        Me.grpPaperScaling.TabStop = False
        Me.grpPaperScaling.Text = "Paper Scaling"
        '
        'btnShowScale
        '
        Me.btnShowScale.Location = New System.Drawing.Point(139, 16)
        Me.btnShowScale.Name = "btnShowScale"
        Me.btnShowScale.Size = New System.Drawing.Size(85, 23)
        Me.btnShowScale.TabIndex = 4
        Me.btnShowScale.Text = "btnShowScale"
        Me.btnShowScale.UseVisualStyleBackColor = True
        '
        'nudPaperScaling
        '
        Me.nudPaperScaling.Location = New System.Drawing.Point(16, 19)
        Me.nudPaperScaling.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPaperScaling.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPaperScaling.Name = "nudPaperScaling"
        Me.nudPaperScaling.Size = New System.Drawing.Size(75, 20)
        Me.nudPaperScaling.TabIndex = 3
        Me.nudPaperScaling.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'grpScaling
        '
        Me.grpScaling.Controls.Add(Me.nudScaling)
        Me.grpScaling.Location = New System.Drawing.Point(17, 186)
        Me.grpScaling.Name = "grpScaling"
        Me.grpScaling.Size = New System.Drawing.Size(237, 63)
        Me.grpScaling.TabIndex = 2
        Me.grpScaling.TabStop = False
        Me.grpScaling.Text = "Scaling"
        '
        'nudScaling
        '
        Me.nudScaling.Location = New System.Drawing.Point(15, 19)
        Me.nudScaling.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudScaling.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudScaling.Name = "nudScaling"
        Me.nudScaling.Size = New System.Drawing.Size(75, 20)
        Me.nudScaling.TabIndex = 2
        Me.nudScaling.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'grpMediaType
        '
        Me.grpMediaType.Controls.Add(Me.cboMediaType)
        Me.grpMediaType.Location = New System.Drawing.Point(17, 114)
        Me.grpMediaType.Name = "grpMediaType"
        Me.grpMediaType.Size = New System.Drawing.Size(236, 62)
        Me.grpMediaType.TabIndex = 1
        Me.grpMediaType.TabStop = False
        Me.grpMediaType.Text = "Media Type"
        '
        'cboMediaType
        '
        Me.cboMediaType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMediaType.FormattingEnabled = True
        Me.cboMediaType.Items.AddRange(New Object() {"Bond", "Film", "Vellum", "Custom 1", "Custom 2", "Custom 3", "Custom 4"})
        Me.cboMediaType.Location = New System.Drawing.Point(16, 19)
        Me.cboMediaType.Name = "cboMediaType"
        Me.cboMediaType.Size = New System.Drawing.Size(200, 21)
        Me.cboMediaType.TabIndex = 1
        '
        'grpMediaSource
        '
        Me.grpMediaSource.Controls.Add(Me.rbMediaSourceTrayFeed)
        Me.grpMediaSource.Controls.Add(Me.rbMediaSourceSheetFeed)
        Me.grpMediaSource.Controls.Add(Me.rbMediaSourceSourceRoll)
        Me.grpMediaSource.Location = New System.Drawing.Point(317, 167)
        Me.grpMediaSource.Name = "grpMediaSource"
        Me.grpMediaSource.Size = New System.Drawing.Size(237, 93)
        Me.grpMediaSource.TabIndex = 5
        Me.grpMediaSource.TabStop = False
        Me.grpMediaSource.Text = "Media Source"
        '
        'rbMediaSourceTrayFeed
        '
        Me.rbMediaSourceTrayFeed.AutoSize = True
        Me.rbMediaSourceTrayFeed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbMediaSourceTrayFeed.Location = New System.Drawing.Point(13, 69)
        Me.rbMediaSourceTrayFeed.Name = "rbMediaSourceTrayFeed"
        Me.rbMediaSourceTrayFeed.Size = New System.Drawing.Size(73, 17)
        Me.rbMediaSourceTrayFeed.TabIndex = 6
        Me.rbMediaSourceTrayFeed.Text = "Tray Feed"
        Me.rbMediaSourceTrayFeed.UseVisualStyleBackColor = True
        '
        'rbMediaSourceSheetFeed
        '
        Me.rbMediaSourceSheetFeed.AutoSize = True
        Me.rbMediaSourceSheetFeed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbMediaSourceSheetFeed.Location = New System.Drawing.Point(13, 46)
        Me.rbMediaSourceSheetFeed.Name = "rbMediaSourceSheetFeed"
        Me.rbMediaSourceSheetFeed.Size = New System.Drawing.Size(80, 17)
        Me.rbMediaSourceSheetFeed.TabIndex = 5
        Me.rbMediaSourceSheetFeed.Text = "Sheet Feed"
        Me.rbMediaSourceSheetFeed.UseVisualStyleBackColor = True
        '
        'rbMediaSourceSourceRoll
        '
        Me.rbMediaSourceSourceRoll.AutoSize = True
        Me.rbMediaSourceSourceRoll.Checked = True
        Me.rbMediaSourceSourceRoll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbMediaSourceSourceRoll.Location = New System.Drawing.Point(13, 23)
        Me.rbMediaSourceSourceRoll.Name = "rbMediaSourceSourceRoll"
        Me.rbMediaSourceSourceRoll.Size = New System.Drawing.Size(43, 17)
        Me.rbMediaSourceSourceRoll.TabIndex = 5
        Me.rbMediaSourceSourceRoll.TabStop = True
        Me.rbMediaSourceSourceRoll.Text = "Roll"
        Me.rbMediaSourceSourceRoll.UseVisualStyleBackColor = True
        '
        'grpPaperSize
        '
        Me.grpPaperSize.Controls.Add(Me.btnShowSize)
        Me.grpPaperSize.Controls.Add(Me.cboPaperSize)
        Me.grpPaperSize.Location = New System.Drawing.Point(17, 28)
        Me.grpPaperSize.Name = "grpPaperSize"
        Me.grpPaperSize.Size = New System.Drawing.Size(237, 80)
        Me.grpPaperSize.TabIndex = 0
        Me.grpPaperSize.TabStop = False
        Me.grpPaperSize.Text = "Paper Size"
        '
        'btnShowSize
        '
        Me.btnShowSize.Location = New System.Drawing.Point(139, 49)
        Me.btnShowSize.Name = "btnShowSize"
        Me.btnShowSize.Size = New System.Drawing.Size(84, 22)
        Me.btnShowSize.TabIndex = 1
        Me.btnShowSize.Text = "btnShowSize"
        Me.btnShowSize.UseVisualStyleBackColor = True
        '
        'cboPaperSize
        '
        Me.cboPaperSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaperSize.FormattingEnabled = True
        Me.cboPaperSize.Items.AddRange(New Object() {"11""x8.5""", "12""x18""", "12""x9""", "18""x24""", "24""x36""", "8.5""x11""", "A-Size", "B-Size", "C-Size", "Custom Size", "D-Size", "E-Size"})
        Me.cboPaperSize.Location = New System.Drawing.Point(16, 19)
        Me.cboPaperSize.Name = "cboPaperSize"
        Me.cboPaperSize.Size = New System.Drawing.Size(200, 21)
        Me.cboPaperSize.TabIndex = 0
        '
        'grpAlignment
        '
        Me.grpAlignment.Controls.Add(Me.cboAlignment)
        Me.grpAlignment.Location = New System.Drawing.Point(317, 266)
        Me.grpAlignment.Name = "grpAlignment"
        Me.grpAlignment.Size = New System.Drawing.Size(237, 63)
        Me.grpAlignment.TabIndex = 6
        Me.grpAlignment.TabStop = False
        Me.grpAlignment.Text = "Alignment"
        '
        'cboAlignment
        '
        Me.cboAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlignment.FormattingEnabled = True
        Me.cboAlignment.Items.AddRange(New Object() {"Right", "Center", "Left"})
        Me.cboAlignment.Location = New System.Drawing.Point(13, 19)
        Me.cboAlignment.Name = "cboAlignment"
        Me.cboAlignment.Size = New System.Drawing.Size(200, 21)
        Me.cboAlignment.TabIndex = 6
        '
        'grpOrientation
        '
        Me.grpOrientation.Controls.Add(Me.pbOrientation)
        Me.grpOrientation.Controls.Add(Me.rbOrientationReversePortrait)
        Me.grpOrientation.Controls.Add(Me.rbOrientationReverseLandscape)
        Me.grpOrientation.Controls.Add(Me.rbOrientationPortrait)
        Me.grpOrientation.Controls.Add(Me.rbOrientationLandScape)
        Me.grpOrientation.Location = New System.Drawing.Point(317, 28)
        Me.grpOrientation.Name = "grpOrientation"
        Me.grpOrientation.Size = New System.Drawing.Size(237, 131)
        Me.grpOrientation.TabIndex = 4
        Me.grpOrientation.TabStop = False
        Me.grpOrientation.Text = "Orientation"
        '
        'pbOrientation
        '
        Me.pbOrientation.Image = CType(resources.GetObject("pbOrientation.Image"), System.Drawing.Image)
        Me.pbOrientation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbOrientation.Location = New System.Drawing.Point(157, 37)
        Me.pbOrientation.Name = "pbOrientation"
        Me.pbOrientation.Size = New System.Drawing.Size(66, 66)
        Me.pbOrientation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOrientation.TabIndex = 4
        Me.pbOrientation.TabStop = False
        '
        'rbOrientationReversePortrait
        '
        Me.rbOrientationReversePortrait.AutoSize = True
        Me.rbOrientationReversePortrait.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOrientationReversePortrait.Location = New System.Drawing.Point(13, 95)
        Me.rbOrientationReversePortrait.Name = "rbOrientationReversePortrait"
        Me.rbOrientationReversePortrait.Size = New System.Drawing.Size(101, 17)
        Me.rbOrientationReversePortrait.TabIndex = 4
        Me.rbOrientationReversePortrait.Text = "Reverse Portrait"
        Me.rbOrientationReversePortrait.UseVisualStyleBackColor = True
        '
        'rbOrientationReverseLandscape
        '
        Me.rbOrientationReverseLandscape.AutoSize = True
        Me.rbOrientationReverseLandscape.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOrientationReverseLandscape.Location = New System.Drawing.Point(13, 72)
        Me.rbOrientationReverseLandscape.Name = "rbOrientationReverseLandscape"
        Me.rbOrientationReverseLandscape.Size = New System.Drawing.Size(115, 17)
        Me.rbOrientationReverseLandscape.TabIndex = 4
        Me.rbOrientationReverseLandscape.Text = "Reverse Lanscape"
        Me.rbOrientationReverseLandscape.UseVisualStyleBackColor = True
        '
        'rbOrientationPortrait
        '
        Me.rbOrientationPortrait.AutoSize = True
        Me.rbOrientationPortrait.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOrientationPortrait.Location = New System.Drawing.Point(13, 49)
        Me.rbOrientationPortrait.Name = "rbOrientationPortrait"
        Me.rbOrientationPortrait.Size = New System.Drawing.Size(58, 17)
        Me.rbOrientationPortrait.TabIndex = 4
        Me.rbOrientationPortrait.Text = "Portrait"
        Me.rbOrientationPortrait.UseVisualStyleBackColor = True
        '
        'rbOrientationLandScape
        '
        Me.rbOrientationLandScape.AutoSize = True
        Me.rbOrientationLandScape.Checked = True
        Me.rbOrientationLandScape.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOrientationLandScape.Location = New System.Drawing.Point(13, 26)
        Me.rbOrientationLandScape.Name = "rbOrientationLandScape"
        Me.rbOrientationLandScape.Size = New System.Drawing.Size(78, 17)
        Me.rbOrientationLandScape.TabIndex = 4
        Me.rbOrientationLandScape.TabStop = True
        Me.rbOrientationLandScape.Text = "Landscape"
        Me.rbOrientationLandScape.UseVisualStyleBackColor = True
        '
        'tabCopies
        '
        Me.tabCopies.BackColor = System.Drawing.Color.Transparent
        Me.tabCopies.Controls.Add(Me.grpInvert)
        Me.tabCopies.Controls.Add(Me.grpMirroring)
        Me.tabCopies.Controls.Add(Me.grpPageOrder)
        Me.tabCopies.Controls.Add(Me.grpCollation)
        Me.tabCopies.Controls.Add(Me.grpCopies)
        Me.tabCopies.Location = New System.Drawing.Point(4, 22)
        Me.tabCopies.Name = "tabCopies"
        Me.tabCopies.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCopies.Size = New System.Drawing.Size(630, 352)
        Me.tabCopies.TabIndex = 4
        Me.tabCopies.Text = "tabCopies"
        Me.tabCopies.UseVisualStyleBackColor = True
        '
        'grpInvert
        '
        Me.grpInvert.Controls.Add(Me.pbInvert)
        Me.grpInvert.Controls.Add(Me.rbInvertOff)
        Me.grpInvert.Controls.Add(Me.rbInvertOn)
        Me.grpInvert.Location = New System.Drawing.Point(317, 118)
        Me.grpInvert.Name = "grpInvert"
        Me.grpInvert.Size = New System.Drawing.Size(235, 82)
        Me.grpInvert.TabIndex = 4
        Me.grpInvert.TabStop = False
        Me.grpInvert.Text = "Invert"
        '
        'pbInvert
        '
        Me.pbInvert.Image = CType(resources.GetObject("pbInvert.Image"), System.Drawing.Image)
        Me.pbInvert.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbInvert.Location = New System.Drawing.Point(146, 19)
        Me.pbInvert.Name = "pbInvert"
        Me.pbInvert.Size = New System.Drawing.Size(72, 44)
        Me.pbInvert.TabIndex = 4
        Me.pbInvert.TabStop = False
        '
        'rbInvertOff
        '
        Me.rbInvertOff.AutoSize = True
        Me.rbInvertOff.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbInvertOff.Location = New System.Drawing.Point(16, 48)
        Me.rbInvertOff.Name = "rbInvertOff"
        Me.rbInvertOff.Size = New System.Drawing.Size(39, 17)
        Me.rbInvertOff.TabIndex = 4
        Me.rbInvertOff.Text = "Off"
        Me.rbInvertOff.UseVisualStyleBackColor = True
        '
        'rbInvertOn
        '
        Me.rbInvertOn.AutoSize = True
        Me.rbInvertOn.Checked = True
        Me.rbInvertOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbInvertOn.Location = New System.Drawing.Point(16, 25)
        Me.rbInvertOn.Name = "rbInvertOn"
        Me.rbInvertOn.Size = New System.Drawing.Size(39, 17)
        Me.rbInvertOn.TabIndex = 4
        Me.rbInvertOn.TabStop = True
        Me.rbInvertOn.Text = "On"
        Me.rbInvertOn.UseVisualStyleBackColor = True
        '
        'grpMirroring
        '
        Me.grpMirroring.Controls.Add(Me.pbMirroring)
        Me.grpMirroring.Controls.Add(Me.rbMirroringOff)
        Me.grpMirroring.Controls.Add(Me.rbMirroringOn)
        Me.grpMirroring.Location = New System.Drawing.Point(317, 28)
        Me.grpMirroring.Name = "grpMirroring"
        Me.grpMirroring.Size = New System.Drawing.Size(235, 71)
        Me.grpMirroring.TabIndex = 3
        Me.grpMirroring.TabStop = False
        Me.grpMirroring.Text = "Mirroring"
        '
        'pbMirroring
        '
        Me.pbMirroring.Image = CType(resources.GetObject("pbMirroring.Image"), System.Drawing.Image)
        Me.pbMirroring.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbMirroring.Location = New System.Drawing.Point(146, 15)
        Me.pbMirroring.Name = "pbMirroring"
        Me.pbMirroring.Size = New System.Drawing.Size(72, 50)
        Me.pbMirroring.TabIndex = 4
        Me.pbMirroring.TabStop = False
        '
        'rbMirroringOff
        '
        Me.rbMirroringOff.AutoSize = True
        Me.rbMirroringOff.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbMirroringOff.Location = New System.Drawing.Point(16, 48)
        Me.rbMirroringOff.Name = "rbMirroringOff"
        Me.rbMirroringOff.Size = New System.Drawing.Size(39, 17)
        Me.rbMirroringOff.TabIndex = 3
        Me.rbMirroringOff.Text = "Off"
        Me.rbMirroringOff.UseVisualStyleBackColor = True
        '
        'rbMirroringOn
        '
        Me.rbMirroringOn.AutoSize = True
        Me.rbMirroringOn.Checked = True
        Me.rbMirroringOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbMirroringOn.Location = New System.Drawing.Point(16, 25)
        Me.rbMirroringOn.Name = "rbMirroringOn"
        Me.rbMirroringOn.Size = New System.Drawing.Size(39, 17)
        Me.rbMirroringOn.TabIndex = 3
        Me.rbMirroringOn.TabStop = True
        Me.rbMirroringOn.Text = "On"
        Me.rbMirroringOn.UseVisualStyleBackColor = True
        '
        'grpPageOrder
        '
        Me.grpPageOrder.Controls.Add(Me.pbPageOrder)
        Me.grpPageOrder.Controls.Add(Me.rbPageOrderReverse)
        Me.grpPageOrder.Controls.Add(Me.rbPageOrderForward)
        Me.grpPageOrder.Location = New System.Drawing.Point(17, 224)
        Me.grpPageOrder.Name = "grpPageOrder"
        Me.grpPageOrder.Size = New System.Drawing.Size(214, 93)
        Me.grpPageOrder.TabIndex = 2
        Me.grpPageOrder.TabStop = False
        Me.grpPageOrder.Text = "Page Order"
        '
        'pbPageOrder
        '
        Me.pbPageOrder.Image = CType(resources.GetObject("pbPageOrder.Image"), System.Drawing.Image)
        Me.pbPageOrder.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbPageOrder.Location = New System.Drawing.Point(157, 25)
        Me.pbPageOrder.Name = "pbPageOrder"
        Me.pbPageOrder.Size = New System.Drawing.Size(39, 44)
        Me.pbPageOrder.TabIndex = 2
        Me.pbPageOrder.TabStop = False
        '
        'rbPageOrderReverse
        '
        Me.rbPageOrderReverse.AutoSize = True
        Me.rbPageOrderReverse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbPageOrderReverse.Location = New System.Drawing.Point(17, 52)
        Me.rbPageOrderReverse.Name = "rbPageOrderReverse"
        Me.rbPageOrderReverse.Size = New System.Drawing.Size(65, 17)
        Me.rbPageOrderReverse.TabIndex = 2
        Me.rbPageOrderReverse.Text = "Reverse"
        Me.rbPageOrderReverse.UseVisualStyleBackColor = True
        '
        'rbPageOrderForward
        '
        Me.rbPageOrderForward.AutoSize = True
        Me.rbPageOrderForward.Checked = True
        Me.rbPageOrderForward.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbPageOrderForward.Location = New System.Drawing.Point(17, 29)
        Me.rbPageOrderForward.Name = "rbPageOrderForward"
        Me.rbPageOrderForward.Size = New System.Drawing.Size(63, 17)
        Me.rbPageOrderForward.TabIndex = 2
        Me.rbPageOrderForward.TabStop = True
        Me.rbPageOrderForward.Text = "Forward"
        Me.rbPageOrderForward.UseVisualStyleBackColor = True
        '
        'grpCollation
        '
        Me.grpCollation.Controls.Add(Me.pbCollation)
        Me.grpCollation.Controls.Add(Me.rbCollationOff)
        Me.grpCollation.Controls.Add(Me.rbCollationOn)
        Me.grpCollation.Location = New System.Drawing.Point(17, 118)
        Me.grpCollation.Name = "grpCollation"
        Me.grpCollation.Size = New System.Drawing.Size(214, 82)
        Me.grpCollation.TabIndex = 1
        Me.grpCollation.TabStop = False
        Me.grpCollation.Text = "Collation"
        '
        'pbCollation
        '
        Me.pbCollation.Image = CType(resources.GetObject("pbCollation.Image"), System.Drawing.Image)
        Me.pbCollation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbCollation.Location = New System.Drawing.Point(116, 19)
        Me.pbCollation.Name = "pbCollation"
        Me.pbCollation.Size = New System.Drawing.Size(78, 44)
        Me.pbCollation.TabIndex = 2
        Me.pbCollation.TabStop = False
        '
        'rbCollationOff
        '
        Me.rbCollationOff.AutoSize = True
        Me.rbCollationOff.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbCollationOff.Location = New System.Drawing.Point(16, 42)
        Me.rbCollationOff.Name = "rbCollationOff"
        Me.rbCollationOff.Size = New System.Drawing.Size(39, 17)
        Me.rbCollationOff.TabIndex = 1
        Me.rbCollationOff.Text = "Off"
        Me.rbCollationOff.UseVisualStyleBackColor = True
        '
        'rbCollationOn
        '
        Me.rbCollationOn.AutoSize = True
        Me.rbCollationOn.Checked = True
        Me.rbCollationOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbCollationOn.Location = New System.Drawing.Point(16, 19)
        Me.rbCollationOn.Name = "rbCollationOn"
        Me.rbCollationOn.Size = New System.Drawing.Size(39, 17)
        Me.rbCollationOn.TabIndex = 1
        Me.rbCollationOn.TabStop = True
        Me.rbCollationOn.Text = "On"
        Me.rbCollationOn.UseVisualStyleBackColor = True
        '
        'grpCopies
        '
        Me.grpCopies.Controls.Add(Me.nudCopies)
        Me.grpCopies.Location = New System.Drawing.Point(17, 28)
        Me.grpCopies.Name = "grpCopies"
        Me.grpCopies.Size = New System.Drawing.Size(210, 71)
        Me.grpCopies.TabIndex = 0
        Me.grpCopies.TabStop = False
        Me.grpCopies.Text = "Copies"
        '
        'nudCopies
        '
        Me.nudCopies.Location = New System.Drawing.Point(17, 24)
        Me.nudCopies.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudCopies.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCopies.Name = "nudCopies"
        Me.nudCopies.Size = New System.Drawing.Size(75, 20)
        Me.nudCopies.TabIndex = 0
        Me.nudCopies.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tabColorOptions
        '
        Me.tabColorOptions.BackColor = System.Drawing.Color.SeaShell
        Me.tabColorOptions.Controls.Add(Me.grpColorOptions)
        Me.tabColorOptions.Location = New System.Drawing.Point(4, 22)
        Me.tabColorOptions.Name = "tabColorOptions"
        Me.tabColorOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabColorOptions.Size = New System.Drawing.Size(630, 352)
        Me.tabColorOptions.TabIndex = 6
        Me.tabColorOptions.Text = "tabColorOptions"
        '
        'grpColorOptions
        '
        Me.grpColorOptions.Controls.Add(Me.PictureBox1)
        Me.grpColorOptions.Controls.Add(Me.pnlSimple)
        Me.grpColorOptions.Controls.Add(Me.rbAdvanced)
        Me.grpColorOptions.Controls.Add(Me.rbSimple)
        Me.grpColorOptions.Controls.Add(Me.pnlAdvanced)
        Me.grpColorOptions.Location = New System.Drawing.Point(17, 28)
        Me.grpColorOptions.Name = "grpColorOptions"
        Me.grpColorOptions.Size = New System.Drawing.Size(599, 310)
        Me.grpColorOptions.TabIndex = 3
        Me.grpColorOptions.TabStop = False
        Me.grpColorOptions.Text = "grpColorOptions"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(13, 63)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(579, 4)
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'pnlSimple
        '
        Me.pnlSimple.Controls.Add(Me.pbPreset)
        Me.pnlSimple.Controls.Add(Me.pnlAdjustments)
        Me.pnlSimple.Controls.Add(Me.cboPreset)
        Me.pnlSimple.Controls.Add(Me.lblPreset)
        Me.pnlSimple.Location = New System.Drawing.Point(13, 73)
        Me.pnlSimple.Name = "pnlSimple"
        Me.pnlSimple.Size = New System.Drawing.Size(580, 231)
        Me.pnlSimple.TabIndex = 54
        '
        'pbPreset
        '
        Me.pbPreset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbPreset.Image = CType(resources.GetObject("pbPreset.Image"), System.Drawing.Image)
        Me.pbPreset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbPreset.Location = New System.Drawing.Point(432, 7)
        Me.pbPreset.Name = "pbPreset"
        Me.pbPreset.Size = New System.Drawing.Size(138, 108)
        Me.pbPreset.TabIndex = 2
        Me.pbPreset.TabStop = False
        '
        'pnlAdjustments
        '
        Me.pnlAdjustments.Controls.Add(Me.nudColorAdjustmentBY)
        Me.pnlAdjustments.Controls.Add(Me.nudColorAdjustmentGR)
        Me.pnlAdjustments.Controls.Add(Me.nudBrightness)
        Me.pnlAdjustments.Controls.Add(Me.lblColorAdjustment)
        Me.pnlAdjustments.Controls.Add(Me.lblBrightness)
        Me.pnlAdjustments.Controls.Add(Me.pbColorAdjustmentGR)
        Me.pnlAdjustments.Controls.Add(Me.pbBrightness)
        Me.pnlAdjustments.Controls.Add(Me.pbColorAdjustmentBY)
        Me.pnlAdjustments.Controls.Add(Me.tbrBrightness)
        Me.pnlAdjustments.Controls.Add(Me.tbrColorAdjustmentGR)
        Me.pnlAdjustments.Controls.Add(Me.tbrColorAdjustmentBY)
        Me.pnlAdjustments.Location = New System.Drawing.Point(3, 83)
        Me.pnlAdjustments.Name = "pnlAdjustments"
        Me.pnlAdjustments.Size = New System.Drawing.Size(428, 125)
        Me.pnlAdjustments.TabIndex = 37
        '
        'nudColorAdjustmentBY
        '
        Me.nudColorAdjustmentBY.Location = New System.Drawing.Point(341, 90)
        Me.nudColorAdjustmentBY.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudColorAdjustmentBY.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.nudColorAdjustmentBY.Name = "nudColorAdjustmentBY"
        Me.nudColorAdjustmentBY.Size = New System.Drawing.Size(75, 20)
        Me.nudColorAdjustmentBY.TabIndex = 36
        '
        'nudColorAdjustmentGR
        '
        Me.nudColorAdjustmentGR.Location = New System.Drawing.Point(341, 57)
        Me.nudColorAdjustmentGR.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudColorAdjustmentGR.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.nudColorAdjustmentGR.Name = "nudColorAdjustmentGR"
        Me.nudColorAdjustmentGR.Size = New System.Drawing.Size(75, 20)
        Me.nudColorAdjustmentGR.TabIndex = 35
        '
        'nudBrightness
        '
        Me.nudBrightness.Location = New System.Drawing.Point(341, 22)
        Me.nudBrightness.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudBrightness.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.nudBrightness.Name = "nudBrightness"
        Me.nudBrightness.Size = New System.Drawing.Size(75, 20)
        Me.nudBrightness.TabIndex = 34
        '
        'lblColorAdjustment
        '
        Me.lblColorAdjustment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblColorAdjustment.Location = New System.Drawing.Point(12, 68)
        Me.lblColorAdjustment.Name = "lblColorAdjustment"
        Me.lblColorAdjustment.Size = New System.Drawing.Size(115, 14)
        Me.lblColorAdjustment.TabIndex = 12
        Me.lblColorAdjustment.Text = "lblColorAdjustment"
        Me.lblColorAdjustment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBrightness
        '
        Me.lblBrightness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBrightness.Location = New System.Drawing.Point(12, 29)
        Me.lblBrightness.Name = "lblBrightness"
        Me.lblBrightness.Size = New System.Drawing.Size(115, 14)
        Me.lblBrightness.TabIndex = 11
        Me.lblBrightness.Text = "lblBrightness"
        Me.lblBrightness.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pbColorAdjustmentGR
        '
        Me.pbColorAdjustmentGR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbColorAdjustmentGR.Image = CType(resources.GetObject("pbColorAdjustmentGR.Image"), System.Drawing.Image)
        Me.pbColorAdjustmentGR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbColorAdjustmentGR.Location = New System.Drawing.Point(132, 47)
        Me.pbColorAdjustmentGR.Name = "pbColorAdjustmentGR"
        Me.pbColorAdjustmentGR.Size = New System.Drawing.Size(194, 8)
        Me.pbColorAdjustmentGR.TabIndex = 10
        Me.pbColorAdjustmentGR.TabStop = False
        '
        'pbBrightness
        '
        Me.pbBrightness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbBrightness.Image = CType(resources.GetObject("pbBrightness.Image"), System.Drawing.Image)
        Me.pbBrightness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbBrightness.Location = New System.Drawing.Point(132, 12)
        Me.pbBrightness.Name = "pbBrightness"
        Me.pbBrightness.Size = New System.Drawing.Size(194, 8)
        Me.pbBrightness.TabIndex = 8
        Me.pbBrightness.TabStop = False
        '
        'pbColorAdjustmentBY
        '
        Me.pbColorAdjustmentBY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbColorAdjustmentBY.Image = CType(resources.GetObject("pbColorAdjustmentBY.Image"), System.Drawing.Image)
        Me.pbColorAdjustmentBY.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbColorAdjustmentBY.Location = New System.Drawing.Point(132, 81)
        Me.pbColorAdjustmentBY.Name = "pbColorAdjustmentBY"
        Me.pbColorAdjustmentBY.Size = New System.Drawing.Size(194, 8)
        Me.pbColorAdjustmentBY.TabIndex = 9
        Me.pbColorAdjustmentBY.TabStop = False
        '
        'tbrBrightness
        '
        Me.tbrBrightness.AutoSize = False
        Me.tbrBrightness.BackColor = System.Drawing.SystemColors.Window
        Me.tbrBrightness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbrBrightness.Location = New System.Drawing.Point(125, 11)
        Me.tbrBrightness.Maximum = 60
        Me.tbrBrightness.Minimum = -60
        Me.tbrBrightness.Name = "tbrBrightness"
        Me.tbrBrightness.Size = New System.Drawing.Size(210, 31)
        Me.tbrBrightness.TabIndex = 31
        Me.tbrBrightness.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'tbrColorAdjustmentGR
        '
        Me.tbrColorAdjustmentGR.AutoSize = False
        Me.tbrColorAdjustmentGR.BackColor = System.Drawing.SystemColors.Window
        Me.tbrColorAdjustmentGR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbrColorAdjustmentGR.Location = New System.Drawing.Point(125, 46)
        Me.tbrColorAdjustmentGR.Maximum = 60
        Me.tbrColorAdjustmentGR.Minimum = -60
        Me.tbrColorAdjustmentGR.Name = "tbrColorAdjustmentGR"
        Me.tbrColorAdjustmentGR.Size = New System.Drawing.Size(210, 31)
        Me.tbrColorAdjustmentGR.TabIndex = 32
        Me.tbrColorAdjustmentGR.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'tbrColorAdjustmentBY
        '
        Me.tbrColorAdjustmentBY.AutoSize = False
        Me.tbrColorAdjustmentBY.BackColor = System.Drawing.SystemColors.Window
        Me.tbrColorAdjustmentBY.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tbrColorAdjustmentBY.Location = New System.Drawing.Point(125, 79)
        Me.tbrColorAdjustmentBY.Maximum = 60
        Me.tbrColorAdjustmentBY.Minimum = -60
        Me.tbrColorAdjustmentBY.Name = "tbrColorAdjustmentBY"
        Me.tbrColorAdjustmentBY.Size = New System.Drawing.Size(210, 31)
        Me.tbrColorAdjustmentBY.TabIndex = 33
        Me.tbrColorAdjustmentBY.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'cboPreset
        '
        Me.cboPreset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPreset.FormattingEnabled = True
        Me.cboPreset.Location = New System.Drawing.Point(125, 17)
        Me.cboPreset.Name = "cboPreset"
        Me.cboPreset.Size = New System.Drawing.Size(221, 21)
        Me.cboPreset.TabIndex = 6
        '
        'lblPreset
        '
        Me.lblPreset.AutoSize = True
        Me.lblPreset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPreset.Location = New System.Drawing.Point(20, 17)
        Me.lblPreset.Name = "lblPreset"
        Me.lblPreset.Size = New System.Drawing.Size(47, 13)
        Me.lblPreset.TabIndex = 4
        Me.lblPreset.Text = "lblPreset"
        '
        'rbAdvanced
        '
        Me.rbAdvanced.AutoSize = True
        Me.rbAdvanced.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbAdvanced.Location = New System.Drawing.Point(20, 42)
        Me.rbAdvanced.Name = "rbAdvanced"
        Me.rbAdvanced.Size = New System.Drawing.Size(83, 17)
        Me.rbAdvanced.TabIndex = 58
        Me.rbAdvanced.Text = "rbAdvanced"
        Me.rbAdvanced.UseVisualStyleBackColor = True
        '
        'rbSimple
        '
        Me.rbSimple.AutoSize = True
        Me.rbSimple.Checked = True
        Me.rbSimple.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbSimple.Location = New System.Drawing.Point(20, 19)
        Me.rbSimple.Name = "rbSimple"
        Me.rbSimple.Size = New System.Drawing.Size(65, 17)
        Me.rbSimple.TabIndex = 57
        Me.rbSimple.TabStop = True
        Me.rbSimple.Text = "rbSimple"
        Me.rbSimple.UseVisualStyleBackColor = True
        '
        'pnlAdvanced
        '
        Me.pnlAdvanced.Controls.Add(Me.chkColorTrapping)
        Me.pnlAdvanced.Controls.Add(Me.chkBlackTrapping)
        Me.pnlAdvanced.Controls.Add(Me.cboColorFilter)
        Me.pnlAdvanced.Controls.Add(Me.cboPrintQuality)
        Me.pnlAdvanced.Controls.Add(Me.lblColorFilter)
        Me.pnlAdvanced.Controls.Add(Me.lblPrintQuality)
        Me.pnlAdvanced.Location = New System.Drawing.Point(146, 15)
        Me.pnlAdvanced.Name = "pnlAdvanced"
        Me.pnlAdvanced.Size = New System.Drawing.Size(563, 96)
        Me.pnlAdvanced.TabIndex = 55
        '
        'chkColorTrapping
        '
        Me.chkColorTrapping.AutoSize = True
        Me.chkColorTrapping.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkColorTrapping.Location = New System.Drawing.Point(429, 57)
        Me.chkColorTrapping.Name = "chkColorTrapping"
        Me.chkColorTrapping.Size = New System.Drawing.Size(110, 17)
        Me.chkColorTrapping.TabIndex = 5
        Me.chkColorTrapping.Text = "chkColorTrapping"
        Me.chkColorTrapping.UseVisualStyleBackColor = True
        '
        'chkBlackTrapping
        '
        Me.chkBlackTrapping.AutoSize = True
        Me.chkBlackTrapping.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBlackTrapping.Location = New System.Drawing.Point(429, 21)
        Me.chkBlackTrapping.Name = "chkBlackTrapping"
        Me.chkBlackTrapping.Size = New System.Drawing.Size(113, 17)
        Me.chkBlackTrapping.TabIndex = 5
        Me.chkBlackTrapping.Text = "chkBlackTrapping"
        Me.chkBlackTrapping.UseVisualStyleBackColor = True
        '
        'cboColorFilter
        '
        Me.cboColorFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColorFilter.FormattingEnabled = True
        Me.cboColorFilter.Location = New System.Drawing.Point(125, 53)
        Me.cboColorFilter.Name = "cboColorFilter"
        Me.cboColorFilter.Size = New System.Drawing.Size(221, 21)
        Me.cboColorFilter.TabIndex = 4
        '
        'cboPrintQuality
        '
        Me.cboPrintQuality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrintQuality.FormattingEnabled = True
        Me.cboPrintQuality.Location = New System.Drawing.Point(125, 17)
        Me.cboPrintQuality.Name = "cboPrintQuality"
        Me.cboPrintQuality.Size = New System.Drawing.Size(221, 21)
        Me.cboPrintQuality.TabIndex = 3
        '
        'lblColorFilter
        '
        Me.lblColorFilter.AutoSize = True
        Me.lblColorFilter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblColorFilter.Location = New System.Drawing.Point(20, 53)
        Me.lblColorFilter.Name = "lblColorFilter"
        Me.lblColorFilter.Size = New System.Drawing.Size(63, 13)
        Me.lblColorFilter.TabIndex = 1
        Me.lblColorFilter.Text = "lblColorFilter"
        '
        'lblPrintQuality
        '
        Me.lblPrintQuality.AutoSize = True
        Me.lblPrintQuality.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrintQuality.Location = New System.Drawing.Point(20, 17)
        Me.lblPrintQuality.Name = "lblPrintQuality"
        Me.lblPrintQuality.Size = New System.Drawing.Size(70, 13)
        Me.lblPrintQuality.TabIndex = 0
        Me.lblPrintQuality.Text = "lblPrintQuality"
        '
        'tabStamping
        '
        Me.tabStamping.BackColor = System.Drawing.Color.Transparent
        Me.tabStamping.Controls.Add(Me.grpSeparator)
        Me.tabStamping.Controls.Add(Me.grpHeader)
        Me.tabStamping.Controls.Add(Me.grpStamp)
        Me.tabStamping.Location = New System.Drawing.Point(4, 22)
        Me.tabStamping.Name = "tabStamping"
        Me.tabStamping.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStamping.Size = New System.Drawing.Size(630, 352)
        Me.tabStamping.TabIndex = 1
        Me.tabStamping.Text = "tabStamping"
        Me.tabStamping.UseVisualStyleBackColor = True
        '
        'grpSeparator
        '
        Me.grpSeparator.Controls.Add(Me.chkSeparatorSet)
        Me.grpSeparator.Controls.Add(Me.chkSeparatorJob)
        Me.grpSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.grpSeparator.Location = New System.Drawing.Point(17, 151)
        Me.grpSeparator.Name = "grpSeparator"
        Me.grpSeparator.Size = New System.Drawing.Size(198, 85)
        Me.grpSeparator.TabIndex = 1
        Me.grpSeparator.TabStop = False
        Me.grpSeparator.Text = "Job / Set Separator"
        '
        'chkSeparatorSet
        '
        Me.chkSeparatorSet.AutoSize = True
        Me.chkSeparatorSet.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkSeparatorSet.Location = New System.Drawing.Point(14, 49)
        Me.chkSeparatorSet.Name = "chkSeparatorSet"
        Me.chkSeparatorSet.Size = New System.Drawing.Size(91, 17)
        Me.chkSeparatorSet.TabIndex = 1
        Me.chkSeparatorSet.Text = "Set Separator"
        Me.chkSeparatorSet.UseVisualStyleBackColor = True
        '
        'chkSeparatorJob
        '
        Me.chkSeparatorJob.AutoSize = True
        Me.chkSeparatorJob.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkSeparatorJob.Location = New System.Drawing.Point(14, 26)
        Me.chkSeparatorJob.Name = "chkSeparatorJob"
        Me.chkSeparatorJob.Size = New System.Drawing.Size(92, 17)
        Me.chkSeparatorJob.TabIndex = 1
        Me.chkSeparatorJob.Text = "Job Separator"
        Me.chkSeparatorJob.UseVisualStyleBackColor = True
        '
        'grpHeader
        '
        Me.grpHeader.Controls.Add(Me.cboHeaderSize)
        Me.grpHeader.Controls.Add(Me.lblHeaderSize)
        Me.grpHeader.Controls.Add(Me.chkHeaderEnable)
        Me.grpHeader.Controls.Add(Me.rbHeaderTrail)
        Me.grpHeader.Controls.Add(Me.rbHeaderLead)
        Me.grpHeader.Location = New System.Drawing.Point(317, 28)
        Me.grpHeader.Name = "grpHeader"
        Me.grpHeader.Size = New System.Drawing.Size(213, 134)
        Me.grpHeader.TabIndex = 2
        Me.grpHeader.TabStop = False
        Me.grpHeader.Text = "Header"
        '
        'cboHeaderSize
        '
        Me.cboHeaderSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHeaderSize.FormattingEnabled = True
        Me.cboHeaderSize.Items.AddRange(New Object() {"Default", "Not For Construction", "Not For Production"})
        Me.cboHeaderSize.Location = New System.Drawing.Point(107, 96)
        Me.cboHeaderSize.Name = "cboHeaderSize"
        Me.cboHeaderSize.Size = New System.Drawing.Size(100, 21)
        Me.cboHeaderSize.TabIndex = 2
        '
        'lblHeaderSize
        '
        Me.lblHeaderSize.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHeaderSize.Location = New System.Drawing.Point(6, 99)
        Me.lblHeaderSize.Name = "lblHeaderSize"
        Me.lblHeaderSize.Size = New System.Drawing.Size(95, 13)
        Me.lblHeaderSize.TabIndex = 3
        Me.lblHeaderSize.Text = "Header Size"
        Me.lblHeaderSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkHeaderEnable
        '
        Me.chkHeaderEnable.AutoSize = True
        Me.chkHeaderEnable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkHeaderEnable.Location = New System.Drawing.Point(14, 26)
        Me.chkHeaderEnable.Name = "chkHeaderEnable"
        Me.chkHeaderEnable.Size = New System.Drawing.Size(65, 17)
        Me.chkHeaderEnable.TabIndex = 2
        Me.chkHeaderEnable.Text = "Enabled"
        Me.chkHeaderEnable.UseVisualStyleBackColor = True
        '
        'rbHeaderTrail
        '
        Me.rbHeaderTrail.AutoSize = True
        Me.rbHeaderTrail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbHeaderTrail.Location = New System.Drawing.Point(39, 73)
        Me.rbHeaderTrail.Name = "rbHeaderTrail"
        Me.rbHeaderTrail.Size = New System.Drawing.Size(73, 17)
        Me.rbHeaderTrail.TabIndex = 2
        Me.rbHeaderTrail.TabStop = True
        Me.rbHeaderTrail.Text = "Trail Edge"
        Me.rbHeaderTrail.UseVisualStyleBackColor = True
        '
        'rbHeaderLead
        '
        Me.rbHeaderLead.AutoSize = True
        Me.rbHeaderLead.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbHeaderLead.Location = New System.Drawing.Point(39, 50)
        Me.rbHeaderLead.Name = "rbHeaderLead"
        Me.rbHeaderLead.Size = New System.Drawing.Size(77, 17)
        Me.rbHeaderLead.TabIndex = 2
        Me.rbHeaderLead.TabStop = True
        Me.rbHeaderLead.Text = "Lead Edge"
        Me.rbHeaderLead.UseVisualStyleBackColor = True
        '
        'grpStamp
        '
        Me.grpStamp.Controls.Add(Me.chkStampEnable)
        Me.grpStamp.Controls.Add(Me.cboStamp)
        Me.grpStamp.Location = New System.Drawing.Point(17, 28)
        Me.grpStamp.Name = "grpStamp"
        Me.grpStamp.Size = New System.Drawing.Size(198, 90)
        Me.grpStamp.TabIndex = 0
        Me.grpStamp.TabStop = False
        Me.grpStamp.Text = "Stamp"
        '
        'chkStampEnable
        '
        Me.chkStampEnable.AutoSize = True
        Me.chkStampEnable.Location = New System.Drawing.Point(14, 26)
        Me.chkStampEnable.Name = "chkStampEnable"
        Me.chkStampEnable.Size = New System.Drawing.Size(65, 17)
        Me.chkStampEnable.TabIndex = 1
        Me.chkStampEnable.Text = "Enabled"
        Me.chkStampEnable.UseVisualStyleBackColor = True
        '
        'cboStamp
        '
        Me.cboStamp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStamp.FormattingEnabled = True
        Me.cboStamp.Location = New System.Drawing.Point(14, 50)
        Me.cboStamp.Name = "cboStamp"
        Me.cboStamp.Size = New System.Drawing.Size(158, 21)
        Me.cboStamp.TabIndex = 0
        '
        'tabPrinterOptions
        '
        Me.tabPrinterOptions.BackColor = System.Drawing.Color.Transparent
        Me.tabPrinterOptions.Controls.Add(Me.grpOutputFeeder)
        Me.tabPrinterOptions.Controls.Add(Me.grpFolding)
        Me.tabPrinterOptions.Controls.Add(Me.grpOutputFormat)
        Me.tabPrinterOptions.Location = New System.Drawing.Point(4, 22)
        Me.tabPrinterOptions.Name = "tabPrinterOptions"
        Me.tabPrinterOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrinterOptions.Size = New System.Drawing.Size(630, 352)
        Me.tabPrinterOptions.TabIndex = 2
        Me.tabPrinterOptions.Text = "tabPrinterOptions"
        Me.tabPrinterOptions.UseVisualStyleBackColor = True
        '
        'grpOutputFeeder
        '
        Me.grpOutputFeeder.Controls.Add(Me.rbOutputRear)
        Me.grpOutputFeeder.Controls.Add(Me.rbOutputFront)
        Me.grpOutputFeeder.Location = New System.Drawing.Point(17, 144)
        Me.grpOutputFeeder.Name = "grpOutputFeeder"
        Me.grpOutputFeeder.Size = New System.Drawing.Size(214, 90)
        Me.grpOutputFeeder.TabIndex = 2
        Me.grpOutputFeeder.TabStop = False
        Me.grpOutputFeeder.Text = "Output Feeder"
        '
        'rbOutputRear
        '
        Me.rbOutputRear.AutoSize = True
        Me.rbOutputRear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOutputRear.Location = New System.Drawing.Point(23, 42)
        Me.rbOutputRear.Name = "rbOutputRear"
        Me.rbOutputRear.Size = New System.Drawing.Size(48, 17)
        Me.rbOutputRear.TabIndex = 1
        Me.rbOutputRear.Text = "Rear"
        Me.rbOutputRear.UseVisualStyleBackColor = True
        '
        'rbOutputFront
        '
        Me.rbOutputFront.AutoSize = True
        Me.rbOutputFront.Checked = True
        Me.rbOutputFront.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOutputFront.Location = New System.Drawing.Point(23, 19)
        Me.rbOutputFront.Name = "rbOutputFront"
        Me.rbOutputFront.Size = New System.Drawing.Size(49, 17)
        Me.rbOutputFront.TabIndex = 0
        Me.rbOutputFront.TabStop = True
        Me.rbOutputFront.Text = "Front"
        Me.rbOutputFront.UseVisualStyleBackColor = True
        '
        'grpFolding
        '
        Me.grpFolding.Controls.Add(Me.chkFolderEnabled)
        Me.grpFolding.Controls.Add(Me.cboFolding)
        Me.grpFolding.Location = New System.Drawing.Point(17, 28)
        Me.grpFolding.Name = "grpFolding"
        Me.grpFolding.Size = New System.Drawing.Size(209, 90)
        Me.grpFolding.TabIndex = 0
        Me.grpFolding.TabStop = False
        Me.grpFolding.Text = "Folding"
        '
        'chkFolderEnabled
        '
        Me.chkFolderEnabled.AutoSize = True
        Me.chkFolderEnabled.Location = New System.Drawing.Point(14, 26)
        Me.chkFolderEnabled.Name = "chkFolderEnabled"
        Me.chkFolderEnabled.Size = New System.Drawing.Size(65, 17)
        Me.chkFolderEnabled.TabIndex = 3
        Me.chkFolderEnabled.Text = "Enabled"
        Me.chkFolderEnabled.UseVisualStyleBackColor = True
        '
        'cboFolding
        '
        Me.cboFolding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFolding.Enabled = False
        Me.cboFolding.FormattingEnabled = True
        Me.cboFolding.Items.AddRange(New Object() {"Off", "Automatic", "Preset 1", "Preset 2", "Preset 3", "Preset 4"})
        Me.cboFolding.Location = New System.Drawing.Point(14, 50)
        Me.cboFolding.Name = "cboFolding"
        Me.cboFolding.Size = New System.Drawing.Size(174, 21)
        Me.cboFolding.TabIndex = 2
        '
        'grpOutputFormat
        '
        Me.grpOutputFormat.Controls.Add(Me.rbOutputFormatDORRELORScript)
        Me.grpOutputFormat.Controls.Add(Me.rbOutputFormatKIPGL)
        Me.grpOutputFormat.Location = New System.Drawing.Point(317, 28)
        Me.grpOutputFormat.Name = "grpOutputFormat"
        Me.grpOutputFormat.Size = New System.Drawing.Size(214, 90)
        Me.grpOutputFormat.TabIndex = 1
        Me.grpOutputFormat.TabStop = False
        Me.grpOutputFormat.Text = "Output Format"
        '
        'rbOutputFormatDORRELORScript
        '
        Me.rbOutputFormatDORRELORScript.AutoSize = True
        Me.rbOutputFormatDORRELORScript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOutputFormatDORRELORScript.Location = New System.Drawing.Point(23, 42)
        Me.rbOutputFormatDORRELORScript.Name = "rbOutputFormatDORRELORScript"
        Me.rbOutputFormatDORRELORScript.Size = New System.Drawing.Size(69, 17)
        Me.rbOutputFormatDORRELORScript.TabIndex = 1
        Me.rbOutputFormatDORRELORScript.Text = "DORRELORScript"
        Me.rbOutputFormatDORRELORScript.UseVisualStyleBackColor = True
        '
        'rbOutputFormatKIPGL
        '
        Me.rbOutputFormatKIPGL.AutoSize = True
        Me.rbOutputFormatKIPGL.Checked = True
        Me.rbOutputFormatKIPGL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbOutputFormatKIPGL.Location = New System.Drawing.Point(23, 19)
        Me.rbOutputFormatKIPGL.Name = "rbOutputFormatKIPGL"
        Me.rbOutputFormatKIPGL.Size = New System.Drawing.Size(56, 17)
        Me.rbOutputFormatKIPGL.TabIndex = 0
        Me.rbOutputFormatKIPGL.TabStop = True
        Me.rbOutputFormatKIPGL.Text = "KIPGL"
        Me.rbOutputFormatKIPGL.UseVisualStyleBackColor = True
        '
        'tabAccounting
        '
        Me.tabAccounting.BackColor = System.Drawing.Color.Transparent
        Me.tabAccounting.Controls.Add(Me.grpJobOwner)
        Me.tabAccounting.Location = New System.Drawing.Point(4, 22)
        Me.tabAccounting.Name = "tabAccounting"
        Me.tabAccounting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAccounting.Size = New System.Drawing.Size(630, 352)
        Me.tabAccounting.TabIndex = 3
        Me.tabAccounting.Text = "tabAccounting"
        Me.tabAccounting.UseVisualStyleBackColor = True
        '
        'grpJobOwner
        '
        Me.grpJobOwner.Controls.Add(Me.pbRequiredDesc)
        Me.grpJobOwner.Controls.Add(Me.pbRequiredDist)
        Me.grpJobOwner.Controls.Add(Me.pbRequiredUser)
        Me.grpJobOwner.Controls.Add(Me.pbRequired)
        Me.grpJobOwner.Controls.Add(Me.lblRequired)
        Me.grpJobOwner.Controls.Add(Me.btnJobOwnerDescFind)
        Me.grpJobOwner.Controls.Add(Me.btnJobOwnerDistFind)
        Me.grpJobOwner.Controls.Add(Me.btnJobOwnerUserFind)
        Me.grpJobOwner.Controls.Add(Me.lblJobOwnerDesc)
        Me.grpJobOwner.Controls.Add(Me.lblJobOwnerDist)
        Me.grpJobOwner.Controls.Add(Me.lblJobOwnerUser)
        Me.grpJobOwner.Controls.Add(Me.cboJobOwnerDesc)
        Me.grpJobOwner.Controls.Add(Me.cboJobOwnerDist)
        Me.grpJobOwner.Controls.Add(Me.cboJobOwnerUser)
        Me.grpJobOwner.Location = New System.Drawing.Point(17, 28)
        Me.grpJobOwner.Name = "grpJobOwner"
        Me.grpJobOwner.Size = New System.Drawing.Size(591, 137)
        Me.grpJobOwner.TabIndex = 0
        Me.grpJobOwner.TabStop = False
        Me.grpJobOwner.Text = "Job Owner"
        '
        'pbRequiredDesc
        '
        Me.pbRequiredDesc.Image = CType(resources.GetObject("pbRequiredDesc.Image"), System.Drawing.Image)
        Me.pbRequiredDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbRequiredDesc.Location = New System.Drawing.Point(552, 124)
        Me.pbRequiredDesc.Name = "pbRequiredDesc"
        Me.pbRequiredDesc.Size = New System.Drawing.Size(7, 7)
        Me.pbRequiredDesc.TabIndex = 10
        Me.pbRequiredDesc.TabStop = False
        Me.pbRequiredDesc.Visible = False
        '
        'pbRequiredDist
        '
        Me.pbRequiredDist.Image = CType(resources.GetObject("pbRequiredDist.Image"), System.Drawing.Image)
        Me.pbRequiredDist.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbRequiredDist.Location = New System.Drawing.Point(521, 124)
        Me.pbRequiredDist.Name = "pbRequiredDist"
        Me.pbRequiredDist.Size = New System.Drawing.Size(7, 7)
        Me.pbRequiredDist.TabIndex = 9
        Me.pbRequiredDist.TabStop = False
        Me.pbRequiredDist.Visible = False
        '
        'pbRequiredUser
        '
        Me.pbRequiredUser.Image = CType(resources.GetObject("pbRequiredUser.Image"), System.Drawing.Image)
        Me.pbRequiredUser.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbRequiredUser.Location = New System.Drawing.Point(490, 124)
        Me.pbRequiredUser.Name = "pbRequiredUser"
        Me.pbRequiredUser.Size = New System.Drawing.Size(7, 7)
        Me.pbRequiredUser.TabIndex = 8
        Me.pbRequiredUser.TabStop = False
        Me.pbRequiredUser.Visible = False
        '
        'pbRequired
        '
        Me.pbRequired.Image = CType(resources.GetObject("pbRequired.Image"), System.Drawing.Image)
        Me.pbRequired.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbRequired.Location = New System.Drawing.Point(575, 124)
        Me.pbRequired.Name = "pbRequired"
        Me.pbRequired.Size = New System.Drawing.Size(7, 7)
        Me.pbRequired.TabIndex = 7
        Me.pbRequired.TabStop = False
        Me.pbRequired.Visible = False
        '
        'lblRequired
        '
        Me.lblRequired.AutoSize = True
        Me.lblRequired.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRequired.Location = New System.Drawing.Point(136, 115)
        Me.lblRequired.Name = "lblRequired"
        Me.lblRequired.Size = New System.Drawing.Size(67, 13)
        Me.lblRequired.TabIndex = 6
        Me.lblRequired.Text = "* lblRequired"
        '
        'btnJobOwnerDescFind
        '
        Me.btnJobOwnerDescFind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnJobOwnerDescFind.Location = New System.Drawing.Point(490, 82)
        Me.btnJobOwnerDescFind.Name = "btnJobOwnerDescFind"
        Me.btnJobOwnerDescFind.Size = New System.Drawing.Size(92, 21)
        Me.btnJobOwnerDescFind.TabIndex = 2
        Me.btnJobOwnerDescFind.Text = "btnJobOwnerDescFind"
        Me.btnJobOwnerDescFind.UseVisualStyleBackColor = True
        '
        'btnJobOwnerDistFind
        '
        Me.btnJobOwnerDistFind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnJobOwnerDistFind.Location = New System.Drawing.Point(490, 55)
        Me.btnJobOwnerDistFind.Name = "btnJobOwnerDistFind"
        Me.btnJobOwnerDistFind.Size = New System.Drawing.Size(92, 21)
        Me.btnJobOwnerDistFind.TabIndex = 1
        Me.btnJobOwnerDistFind.Text = "btnJobOwnerDistFind"
        Me.btnJobOwnerDistFind.UseVisualStyleBackColor = True
        '
        'btnJobOwnerUserFind
        '
        Me.btnJobOwnerUserFind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnJobOwnerUserFind.Location = New System.Drawing.Point(490, 28)
        Me.btnJobOwnerUserFind.Name = "btnJobOwnerUserFind"
        Me.btnJobOwnerUserFind.Size = New System.Drawing.Size(92, 21)
        Me.btnJobOwnerUserFind.TabIndex = 0
        Me.btnJobOwnerUserFind.Text = "btnJobOwnerUserFind"
        Me.btnJobOwnerUserFind.UseVisualStyleBackColor = True
        '
        'lblJobOwnerDesc
        '
        Me.lblJobOwnerDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblJobOwnerDesc.Location = New System.Drawing.Point(6, 83)
        Me.lblJobOwnerDesc.Name = "lblJobOwnerDesc"
        Me.lblJobOwnerDesc.Size = New System.Drawing.Size(124, 13)
        Me.lblJobOwnerDesc.TabIndex = 5
        Me.lblJobOwnerDesc.Text = "lblJobOwnerDesc"
        Me.lblJobOwnerDesc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblJobOwnerDist
        '
        Me.lblJobOwnerDist.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblJobOwnerDist.Location = New System.Drawing.Point(9, 56)
        Me.lblJobOwnerDist.Name = "lblJobOwnerDist"
        Me.lblJobOwnerDist.Size = New System.Drawing.Size(121, 13)
        Me.lblJobOwnerDist.TabIndex = 4
        Me.lblJobOwnerDist.Text = "lblJobOwnerDist"
        Me.lblJobOwnerDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblJobOwnerUser
        '
        Me.lblJobOwnerUser.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblJobOwnerUser.Location = New System.Drawing.Point(6, 29)
        Me.lblJobOwnerUser.Name = "lblJobOwnerUser"
        Me.lblJobOwnerUser.Size = New System.Drawing.Size(124, 13)
        Me.lblJobOwnerUser.TabIndex = 3
        Me.lblJobOwnerUser.Text = "lblJobOwnerUser"
        Me.lblJobOwnerUser.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboJobOwnerDesc
        '
        Me.cboJobOwnerDesc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJobOwnerDesc.FormattingEnabled = True
        Me.cboJobOwnerDesc.Location = New System.Drawing.Point(136, 83)
        Me.cboJobOwnerDesc.Name = "cboJobOwnerDesc"
        Me.cboJobOwnerDesc.Size = New System.Drawing.Size(342, 21)
        Me.cboJobOwnerDesc.TabIndex = 2
        '
        'cboJobOwnerDist
        '
        Me.cboJobOwnerDist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJobOwnerDist.FormattingEnabled = True
        Me.cboJobOwnerDist.Location = New System.Drawing.Point(136, 56)
        Me.cboJobOwnerDist.Name = "cboJobOwnerDist"
        Me.cboJobOwnerDist.Size = New System.Drawing.Size(342, 21)
        Me.cboJobOwnerDist.TabIndex = 1
        '
        'cboJobOwnerUser
        '
        Me.cboJobOwnerUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJobOwnerUser.FormattingEnabled = True
        Me.cboJobOwnerUser.Location = New System.Drawing.Point(136, 29)
        Me.cboJobOwnerUser.Name = "cboJobOwnerUser"
        Me.cboJobOwnerUser.Size = New System.Drawing.Size(342, 21)
        Me.cboJobOwnerUser.TabIndex = 0
        '
        'tabPrinterStatus
        '
        Me.tabPrinterStatus.BackColor = System.Drawing.Color.Transparent
        Me.tabPrinterStatus.Controls.Add(Me.Panel1)
        Me.tabPrinterStatus.Controls.Add(Me.btnInstallRequest)
        Me.tabPrinterStatus.Controls.Add(Me.btnRefresh)
        Me.tabPrinterStatus.Controls.Add(Me.grpPrinterMeters)
        Me.tabPrinterStatus.Controls.Add(Me.grpLoadedConsumables)
        Me.tabPrinterStatus.Controls.Add(Me.grpDriverVersion)
        Me.tabPrinterStatus.Controls.Add(Me.grpIPAddress)
        Me.tabPrinterStatus.Location = New System.Drawing.Point(4, 22)
        Me.tabPrinterStatus.Name = "tabPrinterStatus"
        Me.tabPrinterStatus.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrinterStatus.Size = New System.Drawing.Size(630, 352)
        Me.tabPrinterStatus.TabIndex = 5
        Me.tabPrinterStatus.Text = "tabPrinterStatus"
        Me.tabPrinterStatus.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(257, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(59, 22)
        Me.Panel1.TabIndex = 25
        '
        'btnInstallRequest
        '
        Me.btnInstallRequest.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnInstallRequest.Location = New System.Drawing.Point(387, 302)
        Me.btnInstallRequest.Name = "btnInstallRequest"
        Me.btnInstallRequest.Size = New System.Drawing.Size(121, 22)
        Me.btnInstallRequest.TabIndex = 1
        Me.btnInstallRequest.Text = "btnInstallRequest"
        Me.btnInstallRequest.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRefresh.Location = New System.Drawing.Point(530, 302)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(77, 22)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "btnRefresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'grpPrinterMeters
        '
        Me.grpPrinterMeters.Controls.Add(Me.lblPrinterMeters)
        Me.grpPrinterMeters.Location = New System.Drawing.Point(18, 288)
        Me.grpPrinterMeters.Name = "grpPrinterMeters"
        Me.grpPrinterMeters.Size = New System.Drawing.Size(350, 48)
        Me.grpPrinterMeters.TabIndex = 3
        Me.grpPrinterMeters.TabStop = False
        Me.grpPrinterMeters.Text = "Printer Meters"
        '
        'lblPrinterMeters
        '
        Me.lblPrinterMeters.AutoSize = True
        Me.lblPrinterMeters.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrinterMeters.Location = New System.Drawing.Point(6, 23)
        Me.lblPrinterMeters.Name = "lblPrinterMeters"
        Me.lblPrinterMeters.Size = New System.Drawing.Size(153, 13)
        Me.lblPrinterMeters.TabIndex = 0
        Me.lblPrinterMeters.Text = "1002 Sq/Ft    2005 Linear Feet"
        '
        'grpLoadedConsumables
        '
        Me.grpLoadedConsumables.Controls.Add(Me.R4)
        Me.grpLoadedConsumables.Controls.Add(Me.pnlTonerC)
        Me.grpLoadedConsumables.Controls.Add(Me.R3)
        Me.grpLoadedConsumables.Controls.Add(Me.pnlTonerY)
        Me.grpLoadedConsumables.Controls.Add(Me.R2)
        Me.grpLoadedConsumables.Controls.Add(Me.pnlTonerM)
        Me.grpLoadedConsumables.Controls.Add(Me.R1)
        Me.grpLoadedConsumables.Controls.Add(Me.pnlTonerBK)
        Me.grpLoadedConsumables.Controls.Add(Me.lblLoadedConsumeablesRoll5)
        Me.grpLoadedConsumables.Controls.Add(Me.lblLoadedConsumeablesRoll4)
        Me.grpLoadedConsumables.Controls.Add(Me.lblLoadedConsumeablesRoll3)
        Me.grpLoadedConsumables.Controls.Add(Me.lblLoadedConsumeablesRoll2)
        Me.grpLoadedConsumables.Controls.Add(Me.lblLoadedConsumeablesRoll1)
        Me.grpLoadedConsumables.Location = New System.Drawing.Point(18, 85)
        Me.grpLoadedConsumables.Name = "grpLoadedConsumables"
        Me.grpLoadedConsumables.Size = New System.Drawing.Size(589, 197)
        Me.grpLoadedConsumables.TabIndex = 2
        Me.grpLoadedConsumables.TabStop = False
        Me.grpLoadedConsumables.Text = "Loaded Consumables"
        '
        'R4
        '
        Me.R4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.R4.Controls.Add(Me.R4d)
        Me.R4.Controls.Add(Me.R4c)
        Me.R4.Controls.Add(Me.R4b)
        Me.R4.Controls.Add(Me.R4a)
        Me.R4.Location = New System.Drawing.Point(173, 120)
        Me.R4.Name = "R4"
        Me.R4.Size = New System.Drawing.Size(50, 25)
        Me.R4.TabIndex = 34
        '
        'R4d
        '
        Me.R4d.BackColor = System.Drawing.Color.Green
        Me.R4d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R4d.Location = New System.Drawing.Point(34, 0)
        Me.R4d.Name = "R4d"
        Me.R4d.Size = New System.Drawing.Size(10, 21)
        Me.R4d.TabIndex = 3
        '
        'R4c
        '
        Me.R4c.BackColor = System.Drawing.Color.Green
        Me.R4c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R4c.Location = New System.Drawing.Point(23, 0)
        Me.R4c.Name = "R4c"
        Me.R4c.Size = New System.Drawing.Size(10, 21)
        Me.R4c.TabIndex = 2
        '
        'R4b
        '
        Me.R4b.BackColor = System.Drawing.Color.Green
        Me.R4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R4b.Location = New System.Drawing.Point(12, 0)
        Me.R4b.Name = "R4b"
        Me.R4b.Size = New System.Drawing.Size(10, 21)
        Me.R4b.TabIndex = 1
        '
        'R4a
        '
        Me.R4a.BackColor = System.Drawing.Color.Green
        Me.R4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R4a.Location = New System.Drawing.Point(1, 0)
        Me.R4a.Name = "R4a"
        Me.R4a.Size = New System.Drawing.Size(10, 21)
        Me.R4a.TabIndex = 0
        '
        'pnlTonerC
        '
        Me.pnlTonerC.Controls.Add(Me.lblLoadedConsumeablesTonerC)
        Me.pnlTonerC.Controls.Add(Me.pbLoadedConsumeablesTonerC)
        Me.pnlTonerC.Location = New System.Drawing.Point(226, 21)
        Me.pnlTonerC.Name = "pnlTonerC"
        Me.pnlTonerC.Size = New System.Drawing.Size(178, 80)
        Me.pnlTonerC.TabIndex = 24
        '
        'lblLoadedConsumeablesTonerC
        '
        Me.lblLoadedConsumeablesTonerC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesTonerC.Location = New System.Drawing.Point(0, 53)
        Me.lblLoadedConsumeablesTonerC.Name = "lblLoadedConsumeablesTonerC"
        Me.lblLoadedConsumeablesTonerC.Size = New System.Drawing.Size(178, 13)
        Me.lblLoadedConsumeablesTonerC.TabIndex = 18
        Me.lblLoadedConsumeablesTonerC.Text = "Toner Remaining - 75%"
        Me.lblLoadedConsumeablesTonerC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbLoadedConsumeablesTonerC
        '
        Me.pbLoadedConsumeablesTonerC.Image = CType(resources.GetObject("pbLoadedConsumeablesTonerC.Image"), System.Drawing.Image)
        Me.pbLoadedConsumeablesTonerC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbLoadedConsumeablesTonerC.Location = New System.Drawing.Point(69, 9)
        Me.pbLoadedConsumeablesTonerC.Name = "pbLoadedConsumeablesTonerC"
        Me.pbLoadedConsumeablesTonerC.Size = New System.Drawing.Size(40, 33)
        Me.pbLoadedConsumeablesTonerC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLoadedConsumeablesTonerC.TabIndex = 15
        Me.pbLoadedConsumeablesTonerC.TabStop = False
        '
        'R3
        '
        Me.R3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.R3.Controls.Add(Me.R3d)
        Me.R3.Controls.Add(Me.R3c)
        Me.R3.Controls.Add(Me.R3b)
        Me.R3.Controls.Add(Me.R3a)
        Me.R3.Location = New System.Drawing.Point(173, 86)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(50, 25)
        Me.R3.TabIndex = 33
        '
        'R3d
        '
        Me.R3d.BackColor = System.Drawing.Color.Green
        Me.R3d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R3d.Location = New System.Drawing.Point(34, 0)
        Me.R3d.Name = "R3d"
        Me.R3d.Size = New System.Drawing.Size(10, 21)
        Me.R3d.TabIndex = 3
        '
        'R3c
        '
        Me.R3c.BackColor = System.Drawing.Color.Green
        Me.R3c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R3c.Location = New System.Drawing.Point(23, 0)
        Me.R3c.Name = "R3c"
        Me.R3c.Size = New System.Drawing.Size(10, 21)
        Me.R3c.TabIndex = 2
        '
        'R3b
        '
        Me.R3b.BackColor = System.Drawing.Color.Green
        Me.R3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R3b.Location = New System.Drawing.Point(12, 0)
        Me.R3b.Name = "R3b"
        Me.R3b.Size = New System.Drawing.Size(10, 21)
        Me.R3b.TabIndex = 1
        '
        'R3a
        '
        Me.R3a.BackColor = System.Drawing.Color.Green
        Me.R3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R3a.Location = New System.Drawing.Point(1, 0)
        Me.R3a.Name = "R3a"
        Me.R3a.Size = New System.Drawing.Size(10, 21)
        Me.R3a.TabIndex = 0
        '
        'pnlTonerY
        '
        Me.pnlTonerY.Controls.Add(Me.lblLoadedConsumeablesTonerY)
        Me.pnlTonerY.Controls.Add(Me.pbLoadedConsumeablesTonerY)
        Me.pnlTonerY.Location = New System.Drawing.Point(226, 105)
        Me.pnlTonerY.Name = "pnlTonerY"
        Me.pnlTonerY.Size = New System.Drawing.Size(178, 75)
        Me.pnlTonerY.TabIndex = 23
        '
        'lblLoadedConsumeablesTonerY
        '
        Me.lblLoadedConsumeablesTonerY.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesTonerY.Location = New System.Drawing.Point(0, 53)
        Me.lblLoadedConsumeablesTonerY.Name = "lblLoadedConsumeablesTonerY"
        Me.lblLoadedConsumeablesTonerY.Size = New System.Drawing.Size(178, 13)
        Me.lblLoadedConsumeablesTonerY.TabIndex = 20
        Me.lblLoadedConsumeablesTonerY.Text = "Toner Remaining - 75%"
        Me.lblLoadedConsumeablesTonerY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbLoadedConsumeablesTonerY
        '
        Me.pbLoadedConsumeablesTonerY.Image = CType(resources.GetObject("pbLoadedConsumeablesTonerY.Image"), System.Drawing.Image)
        Me.pbLoadedConsumeablesTonerY.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbLoadedConsumeablesTonerY.Location = New System.Drawing.Point(69, 9)
        Me.pbLoadedConsumeablesTonerY.Name = "pbLoadedConsumeablesTonerY"
        Me.pbLoadedConsumeablesTonerY.Size = New System.Drawing.Size(40, 33)
        Me.pbLoadedConsumeablesTonerY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLoadedConsumeablesTonerY.TabIndex = 17
        Me.pbLoadedConsumeablesTonerY.TabStop = False
        '
        'R2
        '
        Me.R2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.R2.Controls.Add(Me.R2d)
        Me.R2.Controls.Add(Me.R2c)
        Me.R2.Controls.Add(Me.R2b)
        Me.R2.Controls.Add(Me.R2a)
        Me.R2.Location = New System.Drawing.Point(173, 52)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(50, 25)
        Me.R2.TabIndex = 32
        '
        'R2d
        '
        Me.R2d.BackColor = System.Drawing.Color.Green
        Me.R2d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R2d.Location = New System.Drawing.Point(34, 0)
        Me.R2d.Name = "R2d"
        Me.R2d.Size = New System.Drawing.Size(10, 21)
        Me.R2d.TabIndex = 3
        '
        'R2c
        '
        Me.R2c.BackColor = System.Drawing.Color.Green
        Me.R2c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R2c.Location = New System.Drawing.Point(23, 0)
        Me.R2c.Name = "R2c"
        Me.R2c.Size = New System.Drawing.Size(10, 21)
        Me.R2c.TabIndex = 2
        '
        'R2b
        '
        Me.R2b.BackColor = System.Drawing.Color.Green
        Me.R2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R2b.Location = New System.Drawing.Point(12, 0)
        Me.R2b.Name = "R2b"
        Me.R2b.Size = New System.Drawing.Size(10, 21)
        Me.R2b.TabIndex = 1
        '
        'R2a
        '
        Me.R2a.BackColor = System.Drawing.Color.Green
        Me.R2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R2a.Location = New System.Drawing.Point(1, 0)
        Me.R2a.Name = "R2a"
        Me.R2a.Size = New System.Drawing.Size(10, 21)
        Me.R2a.TabIndex = 0
        '
        'pnlTonerM
        '
        Me.pnlTonerM.Controls.Add(Me.lblLoadedConsumeablesTonerM)
        Me.pnlTonerM.Controls.Add(Me.pbLoadedConsumeablesTonerM)
        Me.pnlTonerM.Location = New System.Drawing.Point(405, 21)
        Me.pnlTonerM.Name = "pnlTonerM"
        Me.pnlTonerM.Size = New System.Drawing.Size(178, 80)
        Me.pnlTonerM.TabIndex = 22
        '
        'lblLoadedConsumeablesTonerM
        '
        Me.lblLoadedConsumeablesTonerM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesTonerM.Location = New System.Drawing.Point(0, 53)
        Me.lblLoadedConsumeablesTonerM.Name = "lblLoadedConsumeablesTonerM"
        Me.lblLoadedConsumeablesTonerM.Size = New System.Drawing.Size(178, 13)
        Me.lblLoadedConsumeablesTonerM.TabIndex = 19
        Me.lblLoadedConsumeablesTonerM.Text = "Toner Remaining - 75%"
        Me.lblLoadedConsumeablesTonerM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbLoadedConsumeablesTonerM
        '
        Me.pbLoadedConsumeablesTonerM.Image = CType(resources.GetObject("pbLoadedConsumeablesTonerM.Image"), System.Drawing.Image)
        Me.pbLoadedConsumeablesTonerM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbLoadedConsumeablesTonerM.Location = New System.Drawing.Point(69, 9)
        Me.pbLoadedConsumeablesTonerM.Name = "pbLoadedConsumeablesTonerM"
        Me.pbLoadedConsumeablesTonerM.Size = New System.Drawing.Size(40, 33)
        Me.pbLoadedConsumeablesTonerM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLoadedConsumeablesTonerM.TabIndex = 16
        Me.pbLoadedConsumeablesTonerM.TabStop = False
        '
        'R1
        '
        Me.R1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.R1.Controls.Add(Me.R1d)
        Me.R1.Controls.Add(Me.R1c)
        Me.R1.Controls.Add(Me.R1b)
        Me.R1.Controls.Add(Me.R1a)
        Me.R1.Location = New System.Drawing.Point(173, 18)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(50, 25)
        Me.R1.TabIndex = 31
        '
        'R1d
        '
        Me.R1d.BackColor = System.Drawing.Color.Green
        Me.R1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R1d.Location = New System.Drawing.Point(34, 0)
        Me.R1d.Name = "R1d"
        Me.R1d.Size = New System.Drawing.Size(10, 21)
        Me.R1d.TabIndex = 3
        '
        'R1c
        '
        Me.R1c.BackColor = System.Drawing.Color.Green
        Me.R1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R1c.Location = New System.Drawing.Point(23, 0)
        Me.R1c.Name = "R1c"
        Me.R1c.Size = New System.Drawing.Size(10, 21)
        Me.R1c.TabIndex = 2
        '
        'R1b
        '
        Me.R1b.BackColor = System.Drawing.Color.Green
        Me.R1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R1b.Location = New System.Drawing.Point(12, 0)
        Me.R1b.Name = "R1b"
        Me.R1b.Size = New System.Drawing.Size(10, 21)
        Me.R1b.TabIndex = 1
        '
        'R1a
        '
        Me.R1a.BackColor = System.Drawing.Color.Green
        Me.R1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R1a.Location = New System.Drawing.Point(1, 0)
        Me.R1a.Name = "R1a"
        Me.R1a.Size = New System.Drawing.Size(10, 21)
        Me.R1a.TabIndex = 0
        '
        'pnlTonerBK
        '
        Me.pnlTonerBK.Controls.Add(Me.lblLoadedConsumeablesTonerBK)
        Me.pnlTonerBK.Controls.Add(Me.pbLoadedConsumeablesTonerBK)
        Me.pnlTonerBK.Location = New System.Drawing.Point(405, 105)
        Me.pnlTonerBK.Name = "pnlTonerBK"
        Me.pnlTonerBK.Size = New System.Drawing.Size(178, 75)
        Me.pnlTonerBK.TabIndex = 21
        '
        'lblLoadedConsumeablesTonerBK
        '
        Me.lblLoadedConsumeablesTonerBK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesTonerBK.Location = New System.Drawing.Point(0, 53)
        Me.lblLoadedConsumeablesTonerBK.Name = "lblLoadedConsumeablesTonerBK"
        Me.lblLoadedConsumeablesTonerBK.Size = New System.Drawing.Size(178, 13)
        Me.lblLoadedConsumeablesTonerBK.TabIndex = 12
        Me.lblLoadedConsumeablesTonerBK.Text = "Toner Remaining - 75%"
        Me.lblLoadedConsumeablesTonerBK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbLoadedConsumeablesTonerBK
        '
        Me.pbLoadedConsumeablesTonerBK.Image = CType(resources.GetObject("pbLoadedConsumeablesTonerBK.Image"), System.Drawing.Image)
        Me.pbLoadedConsumeablesTonerBK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbLoadedConsumeablesTonerBK.Location = New System.Drawing.Point(69, 9)
        Me.pbLoadedConsumeablesTonerBK.Name = "pbLoadedConsumeablesTonerBK"
        Me.pbLoadedConsumeablesTonerBK.Size = New System.Drawing.Size(40, 33)
        Me.pbLoadedConsumeablesTonerBK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLoadedConsumeablesTonerBK.TabIndex = 11
        Me.pbLoadedConsumeablesTonerBK.TabStop = False
        '
        'lblLoadedConsumeablesRoll5
        '
        Me.lblLoadedConsumeablesRoll5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesRoll5.Location = New System.Drawing.Point(6, 154)
        Me.lblLoadedConsumeablesRoll5.Name = "lblLoadedConsumeablesRoll5"
        Me.lblLoadedConsumeablesRoll5.Size = New System.Drawing.Size(165, 34)
        Me.lblLoadedConsumeablesRoll5.TabIndex = 14
        Me.lblLoadedConsumeablesRoll5.Text = "Roll #5 - 30 Inch - Bond"
        '
        'lblLoadedConsumeablesRoll4
        '
        Me.lblLoadedConsumeablesRoll4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesRoll4.Location = New System.Drawing.Point(6, 120)
        Me.lblLoadedConsumeablesRoll4.Name = "lblLoadedConsumeablesRoll4"
        Me.lblLoadedConsumeablesRoll4.Size = New System.Drawing.Size(165, 34)
        Me.lblLoadedConsumeablesRoll4.TabIndex = 10
        Me.lblLoadedConsumeablesRoll4.Text = "Roll #4 - 30 Inch - Bond"
        '
        'lblLoadedConsumeablesRoll3
        '
        Me.lblLoadedConsumeablesRoll3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesRoll3.Location = New System.Drawing.Point(6, 86)
        Me.lblLoadedConsumeablesRoll3.Name = "lblLoadedConsumeablesRoll3"
        Me.lblLoadedConsumeablesRoll3.Size = New System.Drawing.Size(164, 34)
        Me.lblLoadedConsumeablesRoll3.TabIndex = 9
        Me.lblLoadedConsumeablesRoll3.Text = "Roll #3 - 18 Inch - bond"
        '
        'lblLoadedConsumeablesRoll2
        '
        Me.lblLoadedConsumeablesRoll2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesRoll2.Location = New System.Drawing.Point(6, 52)
        Me.lblLoadedConsumeablesRoll2.Name = "lblLoadedConsumeablesRoll2"
        Me.lblLoadedConsumeablesRoll2.Size = New System.Drawing.Size(165, 34)
        Me.lblLoadedConsumeablesRoll2.TabIndex = 8
        Me.lblLoadedConsumeablesRoll2.Text = "Roll #2 - 36 Inch - Bond"
        '
        'lblLoadedConsumeablesRoll1
        '
        Me.lblLoadedConsumeablesRoll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLoadedConsumeablesRoll1.Location = New System.Drawing.Point(6, 18)
        Me.lblLoadedConsumeablesRoll1.Name = "lblLoadedConsumeablesRoll1"
        Me.lblLoadedConsumeablesRoll1.Size = New System.Drawing.Size(165, 34)
        Me.lblLoadedConsumeablesRoll1.TabIndex = 7
        Me.lblLoadedConsumeablesRoll1.Text = "Roll #1 - 24 Inch - Bond test of extra info to see it wrap and go beyond the max"
        '
        'grpDriverVersion
        '
        Me.grpDriverVersion.Controls.Add(Me.lblDriverVersion)
        Me.grpDriverVersion.Location = New System.Drawing.Point(317, 28)
        Me.grpDriverVersion.Name = "grpDriverVersion"
        Me.grpDriverVersion.Size = New System.Drawing.Size(290, 44)
        Me.grpDriverVersion.TabIndex = 1
        Me.grpDriverVersion.TabStop = False
        Me.grpDriverVersion.Text = "Driver Version"
        '
        'lblDriverVersion
        '
        Me.lblDriverVersion.AutoSize = True
        Me.lblDriverVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDriverVersion.Location = New System.Drawing.Point(6, 23)
        Me.lblDriverVersion.Name = "lblDriverVersion"
        Me.lblDriverVersion.Size = New System.Drawing.Size(28, 13)
        Me.lblDriverVersion.TabIndex = 0
        Me.lblDriverVersion.Text = "3.97"
        '
        'grpIPAddress
        '
        Me.grpIPAddress.Controls.Add(Me.lblIPAddress)
        Me.grpIPAddress.Location = New System.Drawing.Point(17, 28)
        Me.grpIPAddress.Name = "grpIPAddress"
        Me.grpIPAddress.Size = New System.Drawing.Size(258, 44)
        Me.grpIPAddress.TabIndex = 0
        Me.grpIPAddress.TabStop = False
        Me.grpIPAddress.Text = "IP Address"
        '
        'lblIPAddress
        '
        Me.lblIPAddress.AutoSize = True
        Me.lblIPAddress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblIPAddress.Location = New System.Drawing.Point(6, 23)
        Me.lblIPAddress.Name = "lblIPAddress"
        Me.lblIPAddress.Size = New System.Drawing.Size(64, 13)
        Me.lblIPAddress.TabIndex = 0
        Me.lblIPAddress.Text = "192.168.0.5"
        '
        'tbRollInfo
        '
        Me.tbRollInfo.BackColor = System.Drawing.SystemColors.Control
        Me.tbRollInfo.Location = New System.Drawing.Point(20, 504)
        Me.tbRollInfo.Multiline = True
        Me.tbRollInfo.Name = "tbRollInfo"
        Me.tbRollInfo.ReadOnly = True
        Me.tbRollInfo.Size = New System.Drawing.Size(638, 32)
        Me.tbRollInfo.TabIndex = 4
        Me.tbRollInfo.TabStop = False
        Me.tbRollInfo.Text = "Roll Info"
        Me.tbRollInfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDebug
        '
        Me.lblDebug.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDebug.Location = New System.Drawing.Point(20, 108)
        Me.lblDebug.Name = "lblDebug"
        Me.lblDebug.Size = New System.Drawing.Size(633, 13)
        Me.lblDebug.TabIndex = 7
        Me.lblDebug.Text = "Label12"
        Me.lblDebug.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDebug.Visible = False
        '
        'btnOK
        '
        Me.btnOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOK.Location = New System.Drawing.Point(502, 542)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(74, 22)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "btnOK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancel.Location = New System.Drawing.Point(582, 542)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(76, 22)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.MediumBlue
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(20, 11)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(638, 94)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 6
        Me.PictureBox8.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(80, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(78, 44)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'frmIxvoTix
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(679, 568)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblDebug)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.tbRollInfo)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIxvoTix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DORRELOR 7900 - Printing Preferences"
        Me.tabMain.ResumeLayout(False)
        Me.tabMedia.ResumeLayout(False)
        Me.grpPaperScaling.ResumeLayout(False)
        CType(Me.nudPaperScaling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpScaling.ResumeLayout(False)
        CType(Me.nudScaling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMediaType.ResumeLayout(False)
        Me.grpMediaSource.ResumeLayout(False)
        Me.grpMediaSource.PerformLayout()
        Me.grpPaperSize.ResumeLayout(False)
        Me.grpAlignment.ResumeLayout(False)
        Me.grpOrientation.ResumeLayout(False)
        Me.grpOrientation.PerformLayout()
        CType(Me.pbOrientation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCopies.ResumeLayout(False)
        Me.grpInvert.ResumeLayout(False)
        Me.grpInvert.PerformLayout()
        CType(Me.pbInvert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMirroring.ResumeLayout(False)
        Me.grpMirroring.PerformLayout()
        CType(Me.pbMirroring, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPageOrder.ResumeLayout(False)
        Me.grpPageOrder.PerformLayout()
        CType(Me.pbPageOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCollation.ResumeLayout(False)
        Me.grpCollation.PerformLayout()
        CType(Me.pbCollation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCopies.ResumeLayout(False)
        CType(Me.nudCopies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabColorOptions.ResumeLayout(False)
        Me.grpColorOptions.ResumeLayout(False)
        Me.grpColorOptions.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSimple.ResumeLayout(False)
        Me.pnlSimple.PerformLayout()
        CType(Me.pbPreset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAdjustments.ResumeLayout(False)
        CType(Me.nudColorAdjustmentBY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudColorAdjustmentGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbColorAdjustmentGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbColorAdjustmentBY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrColorAdjustmentGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrColorAdjustmentBY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAdvanced.ResumeLayout(False)
        Me.pnlAdvanced.PerformLayout()
        Me.tabStamping.ResumeLayout(False)
        Me.grpSeparator.ResumeLayout(False)
        Me.grpSeparator.PerformLayout()
        Me.grpHeader.ResumeLayout(False)
        Me.grpHeader.PerformLayout()
        Me.grpStamp.ResumeLayout(False)
        Me.grpStamp.PerformLayout()
        Me.tabPrinterOptions.ResumeLayout(False)
        Me.grpOutputFeeder.ResumeLayout(False)
        Me.grpOutputFeeder.PerformLayout()
        Me.grpFolding.ResumeLayout(False)
        Me.grpFolding.PerformLayout()
        Me.grpOutputFormat.ResumeLayout(False)
        Me.grpOutputFormat.PerformLayout()
        Me.tabAccounting.ResumeLayout(False)
        Me.grpJobOwner.ResumeLayout(False)
        Me.grpJobOwner.PerformLayout()
        CType(Me.pbRequiredDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRequiredDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRequiredUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRequired, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrinterStatus.ResumeLayout(False)
        Me.grpPrinterMeters.ResumeLayout(False)
        Me.grpPrinterMeters.PerformLayout()
        Me.grpLoadedConsumables.ResumeLayout(False)
        Me.R4.ResumeLayout(False)
        Me.pnlTonerC.ResumeLayout(False)
        CType(Me.pbLoadedConsumeablesTonerC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.R3.ResumeLayout(False)
        Me.pnlTonerY.ResumeLayout(False)
        CType(Me.pbLoadedConsumeablesTonerY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.R2.ResumeLayout(False)
        Me.pnlTonerM.ResumeLayout(False)
        CType(Me.pbLoadedConsumeablesTonerM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.R1.ResumeLayout(False)
        Me.pnlTonerBK.ResumeLayout(False)
        CType(Me.pbLoadedConsumeablesTonerBK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDriverVersion.ResumeLayout(False)
        Me.grpDriverVersion.PerformLayout()
        Me.grpIPAddress.ResumeLayout(False)
        Me.grpIPAddress.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
