Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdOK = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdAbout = New System.Windows.Forms.Button
        Me.cmdBuy = New System.Windows.Forms.Button
        Me.cmdGeneral = New System.Windows.Forms.Button
        Me.cmdCDRipping = New System.Windows.Forms.Button
        Me.cmdMP3 = New System.Windows.Forms.Button
        Me.cmdM4A = New System.Windows.Forms.Button
        Me.cmdAAC = New System.Windows.Forms.Button
        Me.cmdWMA = New System.Windows.Forms.Button
        Me.cmdOGG = New System.Windows.Forms.Button
        Me.cmdWAV = New System.Windows.Forms.Button
        Me.cmdFLAC = New System.Windows.Forms.Button
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.lblWebsite = New System.Windows.Forms.Label
        Me.fbDirectory = New System.Windows.Forms.FolderBrowserDialog
        Me.lblCommandLine = New System.Windows.Forms.TextBox
        Me.lblCmdID = New System.Windows.Forms.Label
        Me.lbItems = New System.Windows.Forms.ListBox
        Me.pGeneral = New System.Windows.Forms.Panel
        Me.picGeneral = New System.Windows.Forms.PictureBox
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.gbExtractTime = New System.Windows.Forms.GroupBox
        Me.lblEnd = New System.Windows.Forms.Label
        Me.EdCutEnd = New System.Windows.Forms.TrackBar
        Me.lblBegin = New System.Windows.Forms.Label
        Me.EdCutBegin = New System.Windows.Forms.TrackBar
        Me.LabelExtractTo = New System.Windows.Forms.Label
        Me.lblStart = New System.Windows.Forms.Label
        Me.chkOpenFolder = New System.Windows.Forms.CheckBox
        Me.chkDelete = New System.Windows.Forms.CheckBox
        Me.chkSound = New System.Windows.Forms.CheckBox
        Me.chkOverwrite = New System.Windows.Forms.CheckBox
        Me.txtDirectory = New System.Windows.Forms.TextBox
        Me.lblConvertedFolder = New System.Windows.Forms.Label
        Me.lblCopyrights = New System.Windows.Forms.Label
        Me.pFLAC = New System.Windows.Forms.Panel
        Me.picFLAC = New System.Windows.Forms.PictureBox
        Me.gbFLAC = New System.Windows.Forms.GroupBox
        Me.lstFLAC = New System.Windows.Forms.ListBox
        Me.picFLACSettings = New System.Windows.Forms.PictureBox
        Me.pWMA = New System.Windows.Forms.Panel
        Me.picWMA = New System.Windows.Forms.PictureBox
        Me.gbWMAProfile = New System.Windows.Forms.GroupBox
        Me.lstWMA = New System.Windows.Forms.ListBox
        Me.picWMASettings = New System.Windows.Forms.PictureBox
        Me.pOGG = New System.Windows.Forms.Panel
        Me.picOGG = New System.Windows.Forms.PictureBox
        Me.gbOGG = New System.Windows.Forms.GroupBox
        Me.rbOGGQuality = New System.Windows.Forms.RadioButton
        Me.rbOGGBitrate = New System.Windows.Forms.RadioButton
        Me.chkOGGTag = New System.Windows.Forms.CheckBox
        Me.lblOGG10 = New System.Windows.Forms.Label
        Me.lblOGG8 = New System.Windows.Forms.Label
        Me.lblOGG6 = New System.Windows.Forms.Label
        Me.lblOGG4 = New System.Windows.Forms.Label
        Me.lblOGG2 = New System.Windows.Forms.Label
        Me.lblOGG0 = New System.Windows.Forms.Label
        Me.tbOGGQuality = New System.Windows.Forms.TrackBar
        Me.cboOGGBitrate = New System.Windows.Forms.ComboBox
        Me.cboOGGSampleSize = New System.Windows.Forms.ComboBox
        Me.lblOGGSampleSize = New System.Windows.Forms.Label
        Me.lblOGGChannels = New System.Windows.Forms.Label
        Me.cboOGGChannels = New System.Windows.Forms.ComboBox
        Me.cboOGGSampleRate = New System.Windows.Forms.ComboBox
        Me.lblOGGSampleRate = New System.Windows.Forms.Label
        Me.lblOGGCodec = New System.Windows.Forms.Label
        Me.cboOGGCodec = New System.Windows.Forms.ComboBox
        Me.picOGGSettings = New System.Windows.Forms.PictureBox
        Me.pAAC = New System.Windows.Forms.Panel
        Me.picAAC = New System.Windows.Forms.PictureBox
        Me.gbAAC = New System.Windows.Forms.GroupBox
        Me.rbAACQuality = New System.Windows.Forms.RadioButton
        Me.rbAACBitrate = New System.Windows.Forms.RadioButton
        Me.lblAAC500 = New System.Windows.Forms.Label
        Me.lblAAC400 = New System.Windows.Forms.Label
        Me.lblAAC300 = New System.Windows.Forms.Label
        Me.lblAAC200 = New System.Windows.Forms.Label
        Me.lblAAC100 = New System.Windows.Forms.Label
        Me.lblAAC0 = New System.Windows.Forms.Label
        Me.tbAACQuality = New System.Windows.Forms.TrackBar
        Me.cboAACBitrate = New System.Windows.Forms.ComboBox
        Me.cboAACSampleSize = New System.Windows.Forms.ComboBox
        Me.lblAACSampleSize = New System.Windows.Forms.Label
        Me.lblAACChannels = New System.Windows.Forms.Label
        Me.cboAACChannels = New System.Windows.Forms.ComboBox
        Me.cboAACSampleRate = New System.Windows.Forms.ComboBox
        Me.lblAACSampleRate = New System.Windows.Forms.Label
        Me.lblAACCodec = New System.Windows.Forms.Label
        Me.cboAACCodec = New System.Windows.Forms.ComboBox
        Me.picAACSettings = New System.Windows.Forms.PictureBox
        Me.pM4A = New System.Windows.Forms.Panel
        Me.picM4A = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbM4AQuality = New System.Windows.Forms.RadioButton
        Me.rbM4ABitrate = New System.Windows.Forms.RadioButton
        Me.chkM4ATag = New System.Windows.Forms.CheckBox
        Me.lblM4A500 = New System.Windows.Forms.Label
        Me.lblM4A400 = New System.Windows.Forms.Label
        Me.lblM4A300 = New System.Windows.Forms.Label
        Me.lblM4A200 = New System.Windows.Forms.Label
        Me.lblM4A100 = New System.Windows.Forms.Label
        Me.lblM4A0 = New System.Windows.Forms.Label
        Me.tbM4AQuality = New System.Windows.Forms.TrackBar
        Me.cboM4ABitrate = New System.Windows.Forms.ComboBox
        Me.cboM4ASampleSize = New System.Windows.Forms.ComboBox
        Me.lblM4ASampleSize = New System.Windows.Forms.Label
        Me.lblM4AChannels = New System.Windows.Forms.Label
        Me.cboM4AChannels = New System.Windows.Forms.ComboBox
        Me.cboM4ASampleRate = New System.Windows.Forms.ComboBox
        Me.lblM4ASampleRate = New System.Windows.Forms.Label
        Me.lblM4ACodec = New System.Windows.Forms.Label
        Me.cboM4ACodec = New System.Windows.Forms.ComboBox
        Me.picm4asettings = New System.Windows.Forms.PictureBox
        Me.pMP3 = New System.Windows.Forms.Panel
        Me.picMP3 = New System.Windows.Forms.PictureBox
        Me.gbMP3 = New System.Windows.Forms.GroupBox
        Me.lblMP3VBRQuality = New System.Windows.Forms.Label
        Me.cboMP3VBRQuality = New System.Windows.Forms.ComboBox
        Me.lblMP3VBRMax = New System.Windows.Forms.Label
        Me.lblMP3VBRMin = New System.Windows.Forms.Label
        Me.cboMP3VBRMax = New System.Windows.Forms.ComboBox
        Me.cboMP3VBRMin = New System.Windows.Forms.ComboBox
        Me.cboMP3CBR = New System.Windows.Forms.ComboBox
        Me.rbMP3VBR = New System.Windows.Forms.RadioButton
        Me.rbMP3CBR = New System.Windows.Forms.RadioButton
        Me.chkMP3Tag = New System.Windows.Forms.CheckBox
        Me.cboMP3SampleSize = New System.Windows.Forms.ComboBox
        Me.lblMP3SampleSize = New System.Windows.Forms.Label
        Me.lblMP3Channels = New System.Windows.Forms.Label
        Me.cboMP3Channels = New System.Windows.Forms.ComboBox
        Me.cboMP3SampleRate = New System.Windows.Forms.ComboBox
        Me.lblMP3SampleRate = New System.Windows.Forms.Label
        Me.lblMP3Codec = New System.Windows.Forms.Label
        Me.cboMP3Codec = New System.Windows.Forms.ComboBox
        Me.picMP3Settings = New System.Windows.Forms.PictureBox
        Me.pCDA = New System.Windows.Forms.Panel
        Me.picCDA = New System.Windows.Forms.PictureBox
        Me.gbCDA = New System.Windows.Forms.GroupBox
        Me.chkCDACDDB = New System.Windows.Forms.CheckBox
        Me.chkCDATrackNoFilename = New System.Windows.Forms.CheckBox
        Me.chkCDAAlbumFilename = New System.Windows.Forms.CheckBox
        Me.chkCDAArtistFilename = New System.Windows.Forms.CheckBox
        Me.chkCDAArtistFolder = New System.Windows.Forms.CheckBox
        Me.cboRippingMethod = New System.Windows.Forms.ComboBox
        Me.lblGrabMethod = New System.Windows.Forms.Label
        Me.picCDASettings = New System.Windows.Forms.PictureBox
        Me.pWAV = New System.Windows.Forms.Panel
        Me.picWAV = New System.Windows.Forms.PictureBox
        Me.gbWAVAttributes = New System.Windows.Forms.GroupBox
        Me.lblWAVBitrate = New System.Windows.Forms.Label
        Me.cboWAVBitrate = New System.Windows.Forms.ComboBox
        Me.cboWAVSampleSize = New System.Windows.Forms.ComboBox
        Me.lblWAVSampleSize = New System.Windows.Forms.Label
        Me.lblWAVChannels = New System.Windows.Forms.Label
        Me.cboWAVChannels = New System.Windows.Forms.ComboBox
        Me.cboWAVSampleRate = New System.Windows.Forms.ComboBox
        Me.lblWAVSampleRate = New System.Windows.Forms.Label
        Me.lblWAVCodec = New System.Windows.Forms.Label
        Me.cboWAVCodec = New System.Windows.Forms.ComboBox
        Me.picWAVSettings = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtFile = New System.Windows.Forms.TextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.pGeneral.SuspendLayout()
        CType(Me.picGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbExtractTime.SuspendLayout()
        CType(Me.EdCutEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EdCutBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFLAC.SuspendLayout()
        CType(Me.picFLAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFLAC.SuspendLayout()
        CType(Me.picFLACSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pWMA.SuspendLayout()
        CType(Me.picWMA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbWMAProfile.SuspendLayout()
        CType(Me.picWMASettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pOGG.SuspendLayout()
        CType(Me.picOGG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOGG.SuspendLayout()
        CType(Me.tbOGGQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOGGSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pAAC.SuspendLayout()
        CType(Me.picAAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAAC.SuspendLayout()
        CType(Me.tbAACQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAACSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pM4A.SuspendLayout()
        CType(Me.picM4A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tbM4AQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picm4asettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pMP3.SuspendLayout()
        CType(Me.picMP3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMP3.SuspendLayout()
        CType(Me.picMP3Settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pCDA.SuspendLayout()
        CType(Me.picCDA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCDA.SuspendLayout()
        CType(Me.picCDASettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pWAV.SuspendLayout()
        CType(Me.picWAV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbWAVAttributes.SuspendLayout()
        CType(Me.picWAVSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(12, 428)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(89, 25)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "&OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "OK")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(107, 428)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(89, 25)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Cancel")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.Location = New System.Drawing.Point(478, 428)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(89, 25)
        Me.cmdHelp.TabIndex = 4
        Me.cmdHelp.Text = "&Help"
        Me.ToolTip1.SetToolTip(Me.cmdHelp, "Help")
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cmdAbout
        '
        Me.cmdAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbout.Location = New System.Drawing.Point(383, 428)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(89, 25)
        Me.cmdAbout.TabIndex = 3
        Me.cmdAbout.Text = "&About"
        Me.ToolTip1.SetToolTip(Me.cmdAbout, "About Zaldalor")
        Me.cmdAbout.UseVisualStyleBackColor = True
        '
        'cmdBuy
        '
        Me.cmdBuy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuy.Location = New System.Drawing.Point(288, 428)
        Me.cmdBuy.Name = "cmdBuy"
        Me.cmdBuy.Size = New System.Drawing.Size(89, 25)
        Me.cmdBuy.TabIndex = 2
        Me.cmdBuy.Text = "&Buy Now"
        Me.ToolTip1.SetToolTip(Me.cmdBuy, "Buy Now")
        Me.cmdBuy.UseVisualStyleBackColor = True
        '
        'cmdGeneral
        '
        Me.cmdGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGeneral.Image = CType(resources.GetObject("cmdGeneral.Image"), System.Drawing.Image)
        Me.cmdGeneral.Location = New System.Drawing.Point(12, 12)
        Me.cmdGeneral.Name = "cmdGeneral"
        Me.cmdGeneral.Size = New System.Drawing.Size(97, 42)
        Me.cmdGeneral.TabIndex = 33
        Me.cmdGeneral.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdGeneral, "General Settings")
        Me.cmdGeneral.UseCompatibleTextRendering = True
        Me.cmdGeneral.UseVisualStyleBackColor = True
        '
        'cmdCDRipping
        '
        Me.cmdCDRipping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCDRipping.Image = CType(resources.GetObject("cmdCDRipping.Image"), System.Drawing.Image)
        Me.cmdCDRipping.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCDRipping.Location = New System.Drawing.Point(12, 57)
        Me.cmdCDRipping.Name = "cmdCDRipping"
        Me.cmdCDRipping.Size = New System.Drawing.Size(97, 42)
        Me.cmdCDRipping.TabIndex = 34
        Me.cmdCDRipping.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCDRipping.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdCDRipping, "CDA / CD Ripping Settings")
        Me.cmdCDRipping.UseCompatibleTextRendering = True
        Me.cmdCDRipping.UseVisualStyleBackColor = True
        '
        'cmdMP3
        '
        Me.cmdMP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMP3.Image = CType(resources.GetObject("cmdMP3.Image"), System.Drawing.Image)
        Me.cmdMP3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdMP3.Location = New System.Drawing.Point(12, 102)
        Me.cmdMP3.Name = "cmdMP3"
        Me.cmdMP3.Size = New System.Drawing.Size(97, 42)
        Me.cmdMP3.TabIndex = 35
        Me.cmdMP3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdMP3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdMP3, "MP3 Settings")
        Me.cmdMP3.UseCompatibleTextRendering = True
        Me.cmdMP3.UseVisualStyleBackColor = True
        '
        'cmdM4A
        '
        Me.cmdM4A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdM4A.Image = CType(resources.GetObject("cmdM4A.Image"), System.Drawing.Image)
        Me.cmdM4A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdM4A.Location = New System.Drawing.Point(12, 147)
        Me.cmdM4A.Name = "cmdM4A"
        Me.cmdM4A.Size = New System.Drawing.Size(97, 42)
        Me.cmdM4A.TabIndex = 36
        Me.cmdM4A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdM4A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdM4A, "M4A Settings")
        Me.cmdM4A.UseCompatibleTextRendering = True
        Me.cmdM4A.UseVisualStyleBackColor = True
        '
        'cmdAAC
        '
        Me.cmdAAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAAC.Image = CType(resources.GetObject("cmdAAC.Image"), System.Drawing.Image)
        Me.cmdAAC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAAC.Location = New System.Drawing.Point(12, 192)
        Me.cmdAAC.Name = "cmdAAC"
        Me.cmdAAC.Size = New System.Drawing.Size(97, 42)
        Me.cmdAAC.TabIndex = 37
        Me.cmdAAC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAAC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdAAC, "AAC Settings")
        Me.cmdAAC.UseCompatibleTextRendering = True
        Me.cmdAAC.UseVisualStyleBackColor = True
        '
        'cmdWMA
        '
        Me.cmdWMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWMA.Image = CType(resources.GetObject("cmdWMA.Image"), System.Drawing.Image)
        Me.cmdWMA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdWMA.Location = New System.Drawing.Point(12, 237)
        Me.cmdWMA.Name = "cmdWMA"
        Me.cmdWMA.Size = New System.Drawing.Size(97, 42)
        Me.cmdWMA.TabIndex = 38
        Me.cmdWMA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdWMA.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdWMA, "WMA Settings")
        Me.cmdWMA.UseCompatibleTextRendering = True
        Me.cmdWMA.UseVisualStyleBackColor = True
        '
        'cmdOGG
        '
        Me.cmdOGG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOGG.Image = CType(resources.GetObject("cmdOGG.Image"), System.Drawing.Image)
        Me.cmdOGG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOGG.Location = New System.Drawing.Point(12, 282)
        Me.cmdOGG.Name = "cmdOGG"
        Me.cmdOGG.Size = New System.Drawing.Size(97, 42)
        Me.cmdOGG.TabIndex = 39
        Me.cmdOGG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOGG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdOGG, "OGG Settings")
        Me.cmdOGG.UseCompatibleTextRendering = True
        Me.cmdOGG.UseVisualStyleBackColor = True
        '
        'cmdWAV
        '
        Me.cmdWAV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWAV.Image = CType(resources.GetObject("cmdWAV.Image"), System.Drawing.Image)
        Me.cmdWAV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdWAV.Location = New System.Drawing.Point(12, 327)
        Me.cmdWAV.Name = "cmdWAV"
        Me.cmdWAV.Size = New System.Drawing.Size(97, 42)
        Me.cmdWAV.TabIndex = 40
        Me.cmdWAV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdWAV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdWAV, "WAV Settings")
        Me.cmdWAV.UseCompatibleTextRendering = True
        Me.cmdWAV.UseVisualStyleBackColor = True
        '
        'cmdFLAC
        '
        Me.cmdFLAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFLAC.Image = CType(resources.GetObject("cmdFLAC.Image"), System.Drawing.Image)
        Me.cmdFLAC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFLAC.Location = New System.Drawing.Point(12, 372)
        Me.cmdFLAC.Name = "cmdFLAC"
        Me.cmdFLAC.Size = New System.Drawing.Size(97, 42)
        Me.cmdFLAC.TabIndex = 41
        Me.cmdFLAC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdFLAC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdFLAC, "FLAC Settings")
        Me.cmdFLAC.UseCompatibleTextRendering = True
        Me.cmdFLAC.UseVisualStyleBackColor = True
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowse.Location = New System.Drawing.Point(342, 133)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(89, 25)
        Me.cmdBrowse.TabIndex = 8
        Me.cmdBrowse.Text = "&Browse..."
        Me.ToolTip1.SetToolTip(Me.cmdBrowse, "Browse")
        Me.cmdBrowse.UseVisualStyleBackColor = True
        '
        'lblWebsite
        '
        Me.lblWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsite.ForeColor = System.Drawing.Color.Blue
        Me.lblWebsite.Location = New System.Drawing.Point(97, 60)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.Size = New System.Drawing.Size(176, 16)
        Me.lblWebsite.TabIndex = 6
        Me.lblWebsite.Text = "http://www.raldavioshareware.com"
        Me.ToolTip1.SetToolTip(Me.lblWebsite, "http://www.raldavioshareware.com")
        '
        'lblCommandLine
        '
        Me.lblCommandLine.Location = New System.Drawing.Point(12, 505)
        Me.lblCommandLine.Multiline = True
        Me.lblCommandLine.Name = "lblCommandLine"
        Me.lblCommandLine.Size = New System.Drawing.Size(421, 30)
        Me.lblCommandLine.TabIndex = 36
        '
        'lblCmdID
        '
        Me.lblCmdID.AutoSize = True
        Me.lblCmdID.Location = New System.Drawing.Point(12, 489)
        Me.lblCmdID.Name = "lblCmdID"
        Me.lblCmdID.Size = New System.Drawing.Size(31, 13)
        Me.lblCmdID.TabIndex = 37
        Me.lblCmdID.Text = "none"
        '
        'lbItems
        '
        Me.lbItems.FormattingEnabled = True
        Me.lbItems.Location = New System.Drawing.Point(12, 541)
        Me.lbItems.Name = "lbItems"
        Me.lbItems.Size = New System.Drawing.Size(421, 30)
        Me.lbItems.TabIndex = 38
        '
        'pGeneral
        '
        Me.pGeneral.Controls.Add(Me.picGeneral)
        Me.pGeneral.Controls.Add(Me.picLogo)
        Me.pGeneral.Controls.Add(Me.gbExtractTime)
        Me.pGeneral.Controls.Add(Me.chkOpenFolder)
        Me.pGeneral.Controls.Add(Me.chkDelete)
        Me.pGeneral.Controls.Add(Me.chkSound)
        Me.pGeneral.Controls.Add(Me.chkOverwrite)
        Me.pGeneral.Controls.Add(Me.cmdBrowse)
        Me.pGeneral.Controls.Add(Me.txtDirectory)
        Me.pGeneral.Controls.Add(Me.lblConvertedFolder)
        Me.pGeneral.Controls.Add(Me.lblWebsite)
        Me.pGeneral.Controls.Add(Me.lblCopyrights)
        Me.pGeneral.Location = New System.Drawing.Point(122, 13)
        Me.pGeneral.Name = "pGeneral"
        Me.pGeneral.Size = New System.Drawing.Size(443, 401)
        Me.pGeneral.TabIndex = 55
        '
        'picGeneral
        '
        Me.picGeneral.Image = CType(resources.GetObject("picGeneral.Image"), System.Drawing.Image)
        Me.picGeneral.Location = New System.Drawing.Point(0, 0)
        Me.picGeneral.Name = "picGeneral"
        Me.picGeneral.Size = New System.Drawing.Size(443, 15)
        Me.picGeneral.TabIndex = 37
        Me.picGeneral.TabStop = False
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(10, 27)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(82, 78)
        Me.picLogo.TabIndex = 36
        Me.picLogo.TabStop = False
        '
        'gbExtractTime
        '
        Me.gbExtractTime.Controls.Add(Me.lblEnd)
        Me.gbExtractTime.Controls.Add(Me.EdCutEnd)
        Me.gbExtractTime.Controls.Add(Me.lblBegin)
        Me.gbExtractTime.Controls.Add(Me.EdCutBegin)
        Me.gbExtractTime.Controls.Add(Me.LabelExtractTo)
        Me.gbExtractTime.Controls.Add(Me.lblStart)
        Me.gbExtractTime.Location = New System.Drawing.Point(10, 314)
        Me.gbExtractTime.Name = "gbExtractTime"
        Me.gbExtractTime.Size = New System.Drawing.Size(421, 86)
        Me.gbExtractTime.TabIndex = 35
        Me.gbExtractTime.TabStop = False
        Me.gbExtractTime.Text = "Conversion Points (%)"
        '
        'lblEnd
        '
        Me.lblEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd.Location = New System.Drawing.Point(374, 41)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Size = New System.Drawing.Size(33, 16)
        Me.lblEnd.TabIndex = 31
        Me.lblEnd.Text = "100%"
        '
        'EdCutEnd
        '
        Me.EdCutEnd.Location = New System.Drawing.Point(243, 36)
        Me.EdCutEnd.Maximum = 100
        Me.EdCutEnd.Name = "EdCutEnd"
        Me.EdCutEnd.Size = New System.Drawing.Size(137, 45)
        Me.EdCutEnd.TabIndex = 14
        Me.EdCutEnd.TickStyle = System.Windows.Forms.TickStyle.None
        Me.EdCutEnd.Value = 100
        '
        'lblBegin
        '
        Me.lblBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBegin.Location = New System.Drawing.Point(174, 41)
        Me.lblBegin.Name = "lblBegin"
        Me.lblBegin.Size = New System.Drawing.Size(38, 16)
        Me.lblBegin.TabIndex = 29
        Me.lblBegin.Text = "0%"
        '
        'EdCutBegin
        '
        Me.EdCutBegin.Location = New System.Drawing.Point(44, 36)
        Me.EdCutBegin.Maximum = 100
        Me.EdCutBegin.Name = "EdCutBegin"
        Me.EdCutBegin.Size = New System.Drawing.Size(137, 45)
        Me.EdCutBegin.TabIndex = 13
        Me.EdCutBegin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'LabelExtractTo
        '
        Me.LabelExtractTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelExtractTo.Location = New System.Drawing.Point(217, 41)
        Me.LabelExtractTo.Name = "LabelExtractTo"
        Me.LabelExtractTo.Size = New System.Drawing.Size(32, 16)
        Me.LabelExtractTo.TabIndex = 27
        Me.LabelExtractTo.Text = "End:"
        '
        'lblStart
        '
        Me.lblStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.Location = New System.Drawing.Point(14, 41)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(32, 16)
        Me.lblStart.TabIndex = 26
        Me.lblStart.Text = "Start:"
        '
        'chkOpenFolder
        '
        Me.chkOpenFolder.AutoSize = True
        Me.chkOpenFolder.Checked = True
        Me.chkOpenFolder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOpenFolder.Location = New System.Drawing.Point(10, 269)
        Me.chkOpenFolder.Name = "chkOpenFolder"
        Me.chkOpenFolder.Size = New System.Drawing.Size(224, 17)
        Me.chkOpenFolder.TabIndex = 12
        Me.chkOpenFolder.Text = " Open folder when conversion is complete"
        Me.chkOpenFolder.UseVisualStyleBackColor = True
        '
        'chkDelete
        '
        Me.chkDelete.AutoSize = True
        Me.chkDelete.Location = New System.Drawing.Point(10, 239)
        Me.chkDelete.Name = "chkDelete"
        Me.chkDelete.Size = New System.Drawing.Size(257, 17)
        Me.chkDelete.TabIndex = 11
        Me.chkDelete.Text = " Delete original files when conversion is complete"
        Me.chkDelete.UseVisualStyleBackColor = True
        '
        'chkSound
        '
        Me.chkSound.AutoSize = True
        Me.chkSound.Checked = True
        Me.chkSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSound.Location = New System.Drawing.Point(10, 209)
        Me.chkSound.Name = "chkSound"
        Me.chkSound.Size = New System.Drawing.Size(221, 17)
        Me.chkSound.TabIndex = 10
        Me.chkSound.Text = " Play sound when conversion is complete"
        Me.chkSound.UseVisualStyleBackColor = True
        '
        'chkOverwrite
        '
        Me.chkOverwrite.AutoSize = True
        Me.chkOverwrite.Checked = True
        Me.chkOverwrite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOverwrite.Location = New System.Drawing.Point(10, 179)
        Me.chkOverwrite.Name = "chkOverwrite"
        Me.chkOverwrite.Size = New System.Drawing.Size(182, 17)
        Me.chkOverwrite.TabIndex = 9
        Me.chkOverwrite.Text = " Prompt for overwrite existing files"
        Me.chkOverwrite.UseVisualStyleBackColor = True
        '
        'txtDirectory
        '
        Me.txtDirectory.BackColor = System.Drawing.Color.White
        Me.txtDirectory.Enabled = False
        Me.txtDirectory.Location = New System.Drawing.Point(10, 136)
        Me.txtDirectory.Name = "txtDirectory"
        Me.txtDirectory.Size = New System.Drawing.Size(320, 20)
        Me.txtDirectory.TabIndex = 7
        Me.txtDirectory.Text = "C:\"
        '
        'lblConvertedFolder
        '
        Me.lblConvertedFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertedFolder.Location = New System.Drawing.Point(7, 117)
        Me.lblConvertedFolder.Name = "lblConvertedFolder"
        Me.lblConvertedFolder.Size = New System.Drawing.Size(347, 16)
        Me.lblConvertedFolder.TabIndex = 28
        Me.lblConvertedFolder.Text = "Converted Audio Directory:"
        '
        'lblCopyrights
        '
        Me.lblCopyrights.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyrights.Location = New System.Drawing.Point(97, 44)
        Me.lblCopyrights.Name = "lblCopyrights"
        Me.lblCopyrights.Size = New System.Drawing.Size(343, 16)
        Me.lblCopyrights.TabIndex = 26
        Me.lblCopyrights.Text = "Copyright © 2001-2017 Raldavio Software Sdn Bhd. All Rights Reserved"
        '
        'pFLAC
        '
        Me.pFLAC.Controls.Add(Me.picFLAC)
        Me.pFLAC.Controls.Add(Me.gbFLAC)
        Me.pFLAC.Controls.Add(Me.picFLACSettings)
        Me.pFLAC.Location = New System.Drawing.Point(122, 13)
        Me.pFLAC.Name = "pFLAC"
        Me.pFLAC.Size = New System.Drawing.Size(443, 401)
        Me.pFLAC.TabIndex = 87
        Me.pFLAC.Visible = False
        '
        'picFLAC
        '
        Me.picFLAC.Image = CType(resources.GetObject("picFLAC.Image"), System.Drawing.Image)
        Me.picFLAC.Location = New System.Drawing.Point(0, 0)
        Me.picFLAC.Name = "picFLAC"
        Me.picFLAC.Size = New System.Drawing.Size(443, 15)
        Me.picFLAC.TabIndex = 55
        Me.picFLAC.TabStop = False
        '
        'gbFLAC
        '
        Me.gbFLAC.Controls.Add(Me.lstFLAC)
        Me.gbFLAC.Location = New System.Drawing.Point(10, 116)
        Me.gbFLAC.Name = "gbFLAC"
        Me.gbFLAC.Size = New System.Drawing.Size(421, 284)
        Me.gbFLAC.TabIndex = 54
        Me.gbFLAC.TabStop = False
        Me.gbFLAC.Text = "Profile"
        '
        'lstFLAC
        '
        Me.lstFLAC.FormattingEnabled = True
        Me.lstFLAC.Items.AddRange(New Object() {"FLAC PCM; 8-bit; 48,000 Hz; Stereo", "FLAC PCM; 8-bit; 48,000 Hz; Mono", "FLAC PCM; 8-bit; 44,100 Hz; Stereo", "FLAC PCM; 8-bit; 44,100 Hz; Mono", "FLAC PCM; 8-bit; 32,000 Hz; Stereo", "FLAC PCM; 8-bit; 32,000 Hz; Mono", "FLAC PCM; 8-bit; 24,000 Hz; Stereo", "FLAC PCM; 8-bit; 24,000 Hz; Mono", "FLAC PCM; 8-bit; 22,050 Hz; Stereo", "FLAC PCM; 8-bit; 22,050 Hz; Mono", "FLAC PCM; 8-bit; 16,000 Hz; Stereo", "FLAC PCM; 8-bit; 16,000 Hz; Mono", "FLAC PCM; 8-bit; 12,000 Hz; Stereo", "FLAC PCM; 8-bit; 12,000 Hz; Mono", "FLAC PCM; 8-bit; 11,025 Hz; Stereo", "FLAC PCM; 8-bit; 11,025 Hz; Mono", "FLAC PCM; 8-bit; 8,000 Hz; Stereo", "FLAC PCM; 8-bit; 8,000 Hz; Mono", "FLAC PCM; 16-bit; 48,000 Hz; Stereo", "FLAC PCM; 16-bit; 48,000 Hz; Mono", "FLAC PCM; 16-bit; 44,100 Hz; Stereo", "FLAC PCM; 16-bit; 44,100 Hz; Mono", "FLAC PCM; 16-bit; 32,000 Hz; Stereo", "FLAC PCM; 16-bit; 32,000 Hz; Mono", "FLAC PCM; 16-bit; 24,000 Hz; Stereo", "FLAC PCM; 16-bit; 24,000 Hz; Mono", "FLAC PCM; 16-bit; 22,050 Hz; Stereo", "FLAC PCM; 16-bit; 22,050 Hz; Mono", "FLAC PCM; 16-bit; 16,000 Hz; Stereo", "FLAC PCM; 16-bit; 16,000 Hz; Mono", "FLAC PCM; 16-bit; 12,000 Hz; Stereo", "FLAC PCM; 16-bit; 12,000 Hz; Mono", "FLAC PCM; 16-bit; 11,025 Hz; Stereo", "FLAC PCM; 16-bit; 11,025 Hz; Mono", "FLAC PCM; 16-bit; 8,000 Hz; Stereo", "FLAC PCM; 16-bit; 8,000 Hz; Mono", "FLAC PCM; 24-bit; 48,000 Hz; Stereo", "FLAC PCM; 24-bit; 48,000 Hz; Mono", "FLAC PCM; 24-bit; 44,100 Hz; Stereo", "FLAC PCM; 24-bit; 44,100 Hz; Mono", "FLAC PCM; 24-bit; 32,000 Hz; Stereo", "FLAC PCM; 24-bit; 32,000 Hz; Mono", "FLAC PCM; 24-bit; 24,000 Hz; Stereo", "FLAC PCM; 24-bit; 24,000 Hz; Mono", "FLAC PCM; 24-bit; 22,050 Hz; Stereo", "FLAC PCM; 24-bit; 22,050 Hz; Mono", "FLAC PCM; 24-bit; 16,000 Hz; Stereo", "FLAC PCM; 24-bit; 16,000 Hz; Mono", "FLAC PCM; 24-bit; 12,000 Hz; Stereo", "FLAC PCM; 24-bit; 12,000 Hz; Mono", "FLAC PCM; 24-bit; 11,025 Hz; Stereo", "FLAC PCM; 24-bit; 11,025 Hz; Mono", "FLAC PCM; 24-bit; 8,000 Hz; Stereo", "FLAC PCM; 24-bit; 8,000 Hz; Mono"})
        Me.lstFLAC.Location = New System.Drawing.Point(17, 20)
        Me.lstFLAC.Name = "lstFLAC"
        Me.lstFLAC.Size = New System.Drawing.Size(388, 251)
        Me.lstFLAC.TabIndex = 56
        '
        'picFLACSettings
        '
        Me.picFLACSettings.Image = CType(resources.GetObject("picFLACSettings.Image"), System.Drawing.Image)
        Me.picFLACSettings.Location = New System.Drawing.Point(42, 48)
        Me.picFLACSettings.Name = "picFLACSettings"
        Me.picFLACSettings.Size = New System.Drawing.Size(368, 50)
        Me.picFLACSettings.TabIndex = 53
        Me.picFLACSettings.TabStop = False
        '
        'pWMA
        '
        Me.pWMA.Controls.Add(Me.picWMA)
        Me.pWMA.Controls.Add(Me.gbWMAProfile)
        Me.pWMA.Controls.Add(Me.picWMASettings)
        Me.pWMA.Location = New System.Drawing.Point(122, 13)
        Me.pWMA.Name = "pWMA"
        Me.pWMA.Size = New System.Drawing.Size(443, 401)
        Me.pWMA.TabIndex = 90
        Me.pWMA.Visible = False
        '
        'picWMA
        '
        Me.picWMA.Image = CType(resources.GetObject("picWMA.Image"), System.Drawing.Image)
        Me.picWMA.Location = New System.Drawing.Point(0, 0)
        Me.picWMA.Name = "picWMA"
        Me.picWMA.Size = New System.Drawing.Size(443, 15)
        Me.picWMA.TabIndex = 51
        Me.picWMA.TabStop = False
        '
        'gbWMAProfile
        '
        Me.gbWMAProfile.Controls.Add(Me.lstWMA)
        Me.gbWMAProfile.Location = New System.Drawing.Point(10, 116)
        Me.gbWMAProfile.Name = "gbWMAProfile"
        Me.gbWMAProfile.Size = New System.Drawing.Size(421, 284)
        Me.gbWMAProfile.TabIndex = 50
        Me.gbWMAProfile.TabStop = False
        Me.gbWMAProfile.Text = "Profile"
        '
        'lstWMA
        '
        Me.lstWMA.FormattingEnabled = True
        Me.lstWMA.Items.AddRange(New Object() {"WMA; 48,000 Hz; Stereo; VBR; Quality 98", "WMA; 48,000 Hz; Stereo; VBR; Quality 90", "WMA; 44,100 Hz; Stereo; VBR; Quality 98", "WMA; 44,100 Hz; Stereo; VBR; Quality 90", "WMA; 44,100 Hz; Stereo; VBR; Quality 75", "WMA; 44,100 Hz; Stereo; VBR; Quality 50", "WMA; 44,100 Hz; Stereo; VBR; Quality 25", "WMA; 44,100 Hz; Stereo; VBR; Quality 10", "WMA; 48,000 Hz; Stereo; CBR; 192 kbps", "WMA; 48,000 Hz; Stereo; CBR; 160 kbps", "WMA; 48,000 Hz; Stereo; CBR; 128 kbps", "WMA; 48,000 Hz; Stereo; CBR; 96 kbps", "WMA; 48,000 Hz; Stereo; CBR; 64 kbps", "WMA; 44,100 Hz; Stereo; CBR; 320 kbps", "WMA; 44,100 Hz; Stereo; CBR; 256 kbps", "WMA; 44,100 Hz; Stereo; CBR; 192 kbps", "WMA; 44,100 Hz; Stereo; CBR; 160 kbps", "WMA; 44,100 Hz; Stereo; CBR; 128 kbps", "WMA; 44,100 Hz; Stereo; CBR; 96 kbps", "WMA; 44,100 Hz; Stereo; CBR; 80 kbps", "WMA; 44,100 Hz; Stereo; CBR; 64 kbps", "WMA; 44,100 Hz; Stereo; CBR; 48 kbps", "WMA; 44,100 Hz; Stereo; CBR; 32 kbps", "WMA; 44,100 Hz; Mono; CBR; 48 kbps", "WMA; 44,100 Hz; Mono; CBR; 32 kbps", "WMA; 44,100 Hz; Mono; CBR; 20 kbps", "WMA; 32,000 Hz; Stereo; CBR; 48 kbps", "WMA; 32,000 Hz; Stereo; CBR; 40 kbps", "WMA; 32,000 Hz; Stereo; CBR; 32 kbps", "WMA; 32,000 Hz; Mono; CBR; 20 kbps", "WMA; 22,050 Hz; Stereo; CBR; 32 kbps", "WMA; 22,050 Hz; Stereo; CBR; 22 kbps", "WMA; 22,050 Hz; Stereo; CBR; 20 kbps", "WMA; 22,050 Hz; Mono; CBR; 20 kbps", "WMA; 22,050 Hz; Mono; CBR; 16 kbps", "WMA; 16,000 Hz; Stereo; CBR; 20 kbps", "WMA; 16,000 Hz; Stereo; CBR; 16 kbps", "WMA; 16,000 Hz; Mono; CBR; 16 kbps", "WMA; 16,000 Hz; Mono; CBR; 12 kbps", "WMA; 16,000 Hz; Mono; CBR; 10 kbps", "WMA; 11,025 Hz; Mono; CBR; 10 kbps", "WMA; 11,025 Hz; Mono; CBR; 8 kbps", "WMA; 8,000 Hz; Stereo; CBR; 12 kbps", "WMA; 8,000 Hz; Mono; CBR; 8 kbps", "WMA; 8,000 Hz; Mono; CBR; 6 kbps", "WMA; 8,000 Hz; Mono; CBR; 5 kbps", "WMA Pro; 24 bits; 48,000 Hz; Stereo; 24 bits; CBR; 440 kbps", "WMA Pro; 24 bits; 48,000 Hz; Stereo; 24 bits; CBR; 384 kbps", "WMA Pro; 24 bits; 48,000 Hz; Stereo; 24 bits; CBR; 256 kbps", "WMA Pro; 24 bits; 48,000 Hz; Stereo; 24 bits; CBR; 192 kbps", "WMA Pro; 24 bits; 48,000 Hz; Stereo; 24 bits; CBR; 128 kbps", "WMA Pro; 24 bits; 44,100 Hz; Stereo; 24 bits; CBR; 440 kbps", "WMA Pro; 24 bits; 44,100 Hz; Stereo; 24 bits; CBR; 384 kbps", "WMA Pro; 24 bits; 44,100 Hz; Stereo; 24 bits; CBR; 256 kbps", "WMA Pro; 24 bits; 44,100 Hz; Stereo; 24 bits; CBR; 192 kbps", "WMA Pro; 24 bits; 44,100 Hz; Stereo; 24 bits; CBR; 128 kbps", "WMA Pro; 24 bits; 96,000 Hz; Stereo; 24 bits; CBR; 440 kbps", "WMA Pro; 24 bits; 96,000 Hz; Stereo; 24 bits; CBR; 384 kbps", "WMA Pro; 24 bits; 96,000 Hz; Stereo; 24 bits; CBR; 256 kbps", "WMA Pro; 24 bits; 96,000 Hz; Stereo; 24 bits; CBR; 192 kbps", "WMA Pro; 24 bits; 96,000 Hz; Stereo; 24 bits; CBR; 128 kbps"})
        Me.lstWMA.Location = New System.Drawing.Point(17, 20)
        Me.lstWMA.Name = "lstWMA"
        Me.lstWMA.Size = New System.Drawing.Size(388, 251)
        Me.lstWMA.TabIndex = 41
        '
        'picWMASettings
        '
        Me.picWMASettings.Image = CType(resources.GetObject("picWMASettings.Image"), System.Drawing.Image)
        Me.picWMASettings.Location = New System.Drawing.Point(42, 48)
        Me.picWMASettings.Name = "picWMASettings"
        Me.picWMASettings.Size = New System.Drawing.Size(368, 50)
        Me.picWMASettings.TabIndex = 49
        Me.picWMASettings.TabStop = False
        '
        'pOGG
        '
        Me.pOGG.Controls.Add(Me.picOGG)
        Me.pOGG.Controls.Add(Me.gbOGG)
        Me.pOGG.Controls.Add(Me.picOGGSettings)
        Me.pOGG.Location = New System.Drawing.Point(122, 13)
        Me.pOGG.Name = "pOGG"
        Me.pOGG.Size = New System.Drawing.Size(443, 401)
        Me.pOGG.TabIndex = 95
        Me.pOGG.Visible = False
        '
        'picOGG
        '
        Me.picOGG.Image = CType(resources.GetObject("picOGG.Image"), System.Drawing.Image)
        Me.picOGG.InitialImage = Nothing
        Me.picOGG.Location = New System.Drawing.Point(0, 0)
        Me.picOGG.Name = "picOGG"
        Me.picOGG.Size = New System.Drawing.Size(443, 15)
        Me.picOGG.TabIndex = 68
        Me.picOGG.TabStop = False
        '
        'gbOGG
        '
        Me.gbOGG.Controls.Add(Me.rbOGGQuality)
        Me.gbOGG.Controls.Add(Me.rbOGGBitrate)
        Me.gbOGG.Controls.Add(Me.chkOGGTag)
        Me.gbOGG.Controls.Add(Me.lblOGG10)
        Me.gbOGG.Controls.Add(Me.lblOGG8)
        Me.gbOGG.Controls.Add(Me.lblOGG6)
        Me.gbOGG.Controls.Add(Me.lblOGG4)
        Me.gbOGG.Controls.Add(Me.lblOGG2)
        Me.gbOGG.Controls.Add(Me.lblOGG0)
        Me.gbOGG.Controls.Add(Me.tbOGGQuality)
        Me.gbOGG.Controls.Add(Me.cboOGGBitrate)
        Me.gbOGG.Controls.Add(Me.cboOGGSampleSize)
        Me.gbOGG.Controls.Add(Me.lblOGGSampleSize)
        Me.gbOGG.Controls.Add(Me.lblOGGChannels)
        Me.gbOGG.Controls.Add(Me.cboOGGChannels)
        Me.gbOGG.Controls.Add(Me.cboOGGSampleRate)
        Me.gbOGG.Controls.Add(Me.lblOGGSampleRate)
        Me.gbOGG.Controls.Add(Me.lblOGGCodec)
        Me.gbOGG.Controls.Add(Me.cboOGGCodec)
        Me.gbOGG.Location = New System.Drawing.Point(10, 116)
        Me.gbOGG.Name = "gbOGG"
        Me.gbOGG.Size = New System.Drawing.Size(421, 284)
        Me.gbOGG.TabIndex = 67
        Me.gbOGG.TabStop = False
        Me.gbOGG.Text = "Attributes"
        '
        'rbOGGQuality
        '
        Me.rbOGGQuality.AutoSize = True
        Me.rbOGGQuality.Location = New System.Drawing.Point(67, 193)
        Me.rbOGGQuality.Name = "rbOGGQuality"
        Me.rbOGGQuality.Size = New System.Drawing.Size(97, 17)
        Me.rbOGGQuality.TabIndex = 48
        Me.rbOGGQuality.Text = "Quality ( VBR ):"
        Me.rbOGGQuality.UseVisualStyleBackColor = True
        '
        'rbOGGBitrate
        '
        Me.rbOGGBitrate.AutoSize = True
        Me.rbOGGBitrate.Checked = True
        Me.rbOGGBitrate.Location = New System.Drawing.Point(67, 160)
        Me.rbOGGBitrate.Name = "rbOGGBitrate"
        Me.rbOGGBitrate.Size = New System.Drawing.Size(95, 17)
        Me.rbOGGBitrate.TabIndex = 46
        Me.rbOGGBitrate.TabStop = True
        Me.rbOGGBitrate.Text = "Bitrate ( CBR ):"
        Me.rbOGGBitrate.UseVisualStyleBackColor = True
        '
        'chkOGGTag
        '
        Me.chkOGGTag.AutoSize = True
        Me.chkOGGTag.Checked = True
        Me.chkOGGTag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOGGTag.Location = New System.Drawing.Point(265, 251)
        Me.chkOGGTag.Name = "chkOGGTag"
        Me.chkOGGTag.Size = New System.Drawing.Size(99, 17)
        Me.chkOGGTag.TabIndex = 50
        Me.chkOGGTag.Text = "include file tags"
        Me.chkOGGTag.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.chkOGGTag.UseVisualStyleBackColor = True
        '
        'lblOGG10
        '
        Me.lblOGG10.AutoSize = True
        Me.lblOGG10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOGG10.Location = New System.Drawing.Point(340, 224)
        Me.lblOGG10.Name = "lblOGG10"
        Me.lblOGG10.Size = New System.Drawing.Size(19, 13)
        Me.lblOGG10.TabIndex = 81
        Me.lblOGG10.Text = "10"
        '
        'lblOGG8
        '
        Me.lblOGG8.AutoSize = True
        Me.lblOGG8.Location = New System.Drawing.Point(309, 224)
        Me.lblOGG8.Name = "lblOGG8"
        Me.lblOGG8.Size = New System.Drawing.Size(13, 13)
        Me.lblOGG8.TabIndex = 80
        Me.lblOGG8.Text = "8"
        '
        'lblOGG6
        '
        Me.lblOGG6.AutoSize = True
        Me.lblOGG6.Location = New System.Drawing.Point(275, 224)
        Me.lblOGG6.Name = "lblOGG6"
        Me.lblOGG6.Size = New System.Drawing.Size(13, 13)
        Me.lblOGG6.TabIndex = 79
        Me.lblOGG6.Text = "6"
        '
        'lblOGG4
        '
        Me.lblOGG4.AutoSize = True
        Me.lblOGG4.Location = New System.Drawing.Point(240, 224)
        Me.lblOGG4.Name = "lblOGG4"
        Me.lblOGG4.Size = New System.Drawing.Size(13, 13)
        Me.lblOGG4.TabIndex = 78
        Me.lblOGG4.Text = "4"
        '
        'lblOGG2
        '
        Me.lblOGG2.AutoSize = True
        Me.lblOGG2.Location = New System.Drawing.Point(206, 224)
        Me.lblOGG2.Name = "lblOGG2"
        Me.lblOGG2.Size = New System.Drawing.Size(13, 13)
        Me.lblOGG2.TabIndex = 77
        Me.lblOGG2.Text = "2"
        '
        'lblOGG0
        '
        Me.lblOGG0.AutoSize = True
        Me.lblOGG0.Location = New System.Drawing.Point(172, 224)
        Me.lblOGG0.Name = "lblOGG0"
        Me.lblOGG0.Size = New System.Drawing.Size(13, 13)
        Me.lblOGG0.TabIndex = 76
        Me.lblOGG0.Text = "0"
        '
        'tbOGGQuality
        '
        Me.tbOGGQuality.Location = New System.Drawing.Point(165, 191)
        Me.tbOGGQuality.Name = "tbOGGQuality"
        Me.tbOGGQuality.Size = New System.Drawing.Size(198, 45)
        Me.tbOGGQuality.TabIndex = 49
        Me.tbOGGQuality.TickFrequency = 50
        Me.tbOGGQuality.Value = 5
        '
        'cboOGGBitrate
        '
        Me.cboOGGBitrate.BackColor = System.Drawing.SystemColors.Window
        Me.cboOGGBitrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOGGBitrate.FormattingEnabled = True
        Me.cboOGGBitrate.Items.AddRange(New Object() {"320 Kbps", "256 Kbps", "224 Kbps", "192 Kbps", "160 Kbps", "128 Kbps", "112 Kbps", "96 Kbps", "80 Kbps", "64 Kbps", "56 Kbps", "48 Kbps", "40 kbps", "32 kbps", "24 kbps", "16 kbps", "8 kbps"})
        Me.cboOGGBitrate.Location = New System.Drawing.Point(174, 158)
        Me.cboOGGBitrate.Name = "cboOGGBitrate"
        Me.cboOGGBitrate.Size = New System.Drawing.Size(120, 21)
        Me.cboOGGBitrate.TabIndex = 47
        '
        'cboOGGSampleSize
        '
        Me.cboOGGSampleSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOGGSampleSize.FormattingEnabled = True
        Me.cboOGGSampleSize.Items.AddRange(New Object() {"16-bit"})
        Me.cboOGGSampleSize.Location = New System.Drawing.Point(174, 92)
        Me.cboOGGSampleSize.Name = "cboOGGSampleSize"
        Me.cboOGGSampleSize.Size = New System.Drawing.Size(120, 21)
        Me.cboOGGSampleSize.TabIndex = 44
        '
        'lblOGGSampleSize
        '
        Me.lblOGGSampleSize.AutoSize = True
        Me.lblOGGSampleSize.Location = New System.Drawing.Point(63, 95)
        Me.lblOGGSampleSize.Name = "lblOGGSampleSize"
        Me.lblOGGSampleSize.Size = New System.Drawing.Size(68, 13)
        Me.lblOGGSampleSize.TabIndex = 69
        Me.lblOGGSampleSize.Text = "Sample Size:"
        '
        'lblOGGChannels
        '
        Me.lblOGGChannels.AutoSize = True
        Me.lblOGGChannels.Location = New System.Drawing.Point(63, 128)
        Me.lblOGGChannels.Name = "lblOGGChannels"
        Me.lblOGGChannels.Size = New System.Drawing.Size(54, 13)
        Me.lblOGGChannels.TabIndex = 68
        Me.lblOGGChannels.Text = "Channels:"
        '
        'cboOGGChannels
        '
        Me.cboOGGChannels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOGGChannels.FormattingEnabled = True
        Me.cboOGGChannels.Items.AddRange(New Object() {"Mono", "Stereo"})
        Me.cboOGGChannels.Location = New System.Drawing.Point(174, 125)
        Me.cboOGGChannels.Name = "cboOGGChannels"
        Me.cboOGGChannels.Size = New System.Drawing.Size(120, 21)
        Me.cboOGGChannels.TabIndex = 45
        '
        'cboOGGSampleRate
        '
        Me.cboOGGSampleRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOGGSampleRate.FormattingEnabled = True
        Me.cboOGGSampleRate.Items.AddRange(New Object() {"48,000 Hz", "44,100 Hz", "32,000 Hz", "24,000 Hz", "22,050 Hz", "16,000 Hz", "12,000 Hz", "11,025 Hz", "8,000 Hz"})
        Me.cboOGGSampleRate.Location = New System.Drawing.Point(174, 59)
        Me.cboOGGSampleRate.Name = "cboOGGSampleRate"
        Me.cboOGGSampleRate.Size = New System.Drawing.Size(120, 21)
        Me.cboOGGSampleRate.TabIndex = 43
        '
        'lblOGGSampleRate
        '
        Me.lblOGGSampleRate.AutoSize = True
        Me.lblOGGSampleRate.Location = New System.Drawing.Point(63, 62)
        Me.lblOGGSampleRate.Name = "lblOGGSampleRate"
        Me.lblOGGSampleRate.Size = New System.Drawing.Size(71, 13)
        Me.lblOGGSampleRate.TabIndex = 65
        Me.lblOGGSampleRate.Text = "Sample Rate:"
        '
        'lblOGGCodec
        '
        Me.lblOGGCodec.AutoSize = True
        Me.lblOGGCodec.Location = New System.Drawing.Point(63, 29)
        Me.lblOGGCodec.Name = "lblOGGCodec"
        Me.lblOGGCodec.Size = New System.Drawing.Size(41, 13)
        Me.lblOGGCodec.TabIndex = 64
        Me.lblOGGCodec.Text = "Codec:"
        '
        'cboOGGCodec
        '
        Me.cboOGGCodec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOGGCodec.FormattingEnabled = True
        Me.cboOGGCodec.Items.AddRange(New Object() {"OGG Vorbis"})
        Me.cboOGGCodec.Location = New System.Drawing.Point(174, 26)
        Me.cboOGGCodec.Name = "cboOGGCodec"
        Me.cboOGGCodec.Size = New System.Drawing.Size(181, 21)
        Me.cboOGGCodec.TabIndex = 42
        '
        'picOGGSettings
        '
        Me.picOGGSettings.Image = CType(resources.GetObject("picOGGSettings.Image"), System.Drawing.Image)
        Me.picOGGSettings.Location = New System.Drawing.Point(42, 48)
        Me.picOGGSettings.Name = "picOGGSettings"
        Me.picOGGSettings.Size = New System.Drawing.Size(368, 50)
        Me.picOGGSettings.TabIndex = 50
        Me.picOGGSettings.TabStop = False
        '
        'pAAC
        '
        Me.pAAC.Controls.Add(Me.picAAC)
        Me.pAAC.Controls.Add(Me.gbAAC)
        Me.pAAC.Controls.Add(Me.picAACSettings)
        Me.pAAC.Location = New System.Drawing.Point(122, 13)
        Me.pAAC.Name = "pAAC"
        Me.pAAC.Size = New System.Drawing.Size(443, 401)
        Me.pAAC.TabIndex = 96
        Me.pAAC.Visible = False
        '
        'picAAC
        '
        Me.picAAC.Image = CType(resources.GetObject("picAAC.Image"), System.Drawing.Image)
        Me.picAAC.Location = New System.Drawing.Point(0, 0)
        Me.picAAC.Name = "picAAC"
        Me.picAAC.Size = New System.Drawing.Size(443, 15)
        Me.picAAC.TabIndex = 66
        Me.picAAC.TabStop = False
        '
        'gbAAC
        '
        Me.gbAAC.Controls.Add(Me.rbAACQuality)
        Me.gbAAC.Controls.Add(Me.rbAACBitrate)
        Me.gbAAC.Controls.Add(Me.lblAAC500)
        Me.gbAAC.Controls.Add(Me.lblAAC400)
        Me.gbAAC.Controls.Add(Me.lblAAC300)
        Me.gbAAC.Controls.Add(Me.lblAAC200)
        Me.gbAAC.Controls.Add(Me.lblAAC100)
        Me.gbAAC.Controls.Add(Me.lblAAC0)
        Me.gbAAC.Controls.Add(Me.tbAACQuality)
        Me.gbAAC.Controls.Add(Me.cboAACBitrate)
        Me.gbAAC.Controls.Add(Me.cboAACSampleSize)
        Me.gbAAC.Controls.Add(Me.lblAACSampleSize)
        Me.gbAAC.Controls.Add(Me.lblAACChannels)
        Me.gbAAC.Controls.Add(Me.cboAACChannels)
        Me.gbAAC.Controls.Add(Me.cboAACSampleRate)
        Me.gbAAC.Controls.Add(Me.lblAACSampleRate)
        Me.gbAAC.Controls.Add(Me.lblAACCodec)
        Me.gbAAC.Controls.Add(Me.cboAACCodec)
        Me.gbAAC.Location = New System.Drawing.Point(10, 116)
        Me.gbAAC.Name = "gbAAC"
        Me.gbAAC.Size = New System.Drawing.Size(421, 284)
        Me.gbAAC.TabIndex = 65
        Me.gbAAC.TabStop = False
        Me.gbAAC.Text = "Attributes"
        '
        'rbAACQuality
        '
        Me.rbAACQuality.AutoSize = True
        Me.rbAACQuality.Location = New System.Drawing.Point(67, 211)
        Me.rbAACQuality.Name = "rbAACQuality"
        Me.rbAACQuality.Size = New System.Drawing.Size(97, 17)
        Me.rbAACQuality.TabIndex = 86
        Me.rbAACQuality.Text = "Quality ( VBR ):"
        Me.rbAACQuality.UseVisualStyleBackColor = True
        '
        'rbAACBitrate
        '
        Me.rbAACBitrate.AutoSize = True
        Me.rbAACBitrate.Checked = True
        Me.rbAACBitrate.Location = New System.Drawing.Point(67, 176)
        Me.rbAACBitrate.Name = "rbAACBitrate"
        Me.rbAACBitrate.Size = New System.Drawing.Size(95, 17)
        Me.rbAACBitrate.TabIndex = 85
        Me.rbAACBitrate.TabStop = True
        Me.rbAACBitrate.Text = "Bitrate ( ABR ):"
        Me.rbAACBitrate.UseVisualStyleBackColor = True
        '
        'lblAAC500
        '
        Me.lblAAC500.AutoSize = True
        Me.lblAAC500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAAC500.Location = New System.Drawing.Point(337, 242)
        Me.lblAAC500.Name = "lblAAC500"
        Me.lblAAC500.Size = New System.Drawing.Size(25, 13)
        Me.lblAAC500.TabIndex = 81
        Me.lblAAC500.Text = "500"
        '
        'lblAAC400
        '
        Me.lblAAC400.AutoSize = True
        Me.lblAAC400.Location = New System.Drawing.Point(306, 242)
        Me.lblAAC400.Name = "lblAAC400"
        Me.lblAAC400.Size = New System.Drawing.Size(25, 13)
        Me.lblAAC400.TabIndex = 80
        Me.lblAAC400.Text = "400"
        '
        'lblAAC300
        '
        Me.lblAAC300.AutoSize = True
        Me.lblAAC300.Location = New System.Drawing.Point(271, 242)
        Me.lblAAC300.Name = "lblAAC300"
        Me.lblAAC300.Size = New System.Drawing.Size(25, 13)
        Me.lblAAC300.TabIndex = 79
        Me.lblAAC300.Text = "300"
        '
        'lblAAC200
        '
        Me.lblAAC200.AutoSize = True
        Me.lblAAC200.Location = New System.Drawing.Point(236, 242)
        Me.lblAAC200.Name = "lblAAC200"
        Me.lblAAC200.Size = New System.Drawing.Size(25, 13)
        Me.lblAAC200.TabIndex = 78
        Me.lblAAC200.Text = "200"
        '
        'lblAAC100
        '
        Me.lblAAC100.AutoSize = True
        Me.lblAAC100.Location = New System.Drawing.Point(201, 242)
        Me.lblAAC100.Name = "lblAAC100"
        Me.lblAAC100.Size = New System.Drawing.Size(25, 13)
        Me.lblAAC100.TabIndex = 77
        Me.lblAAC100.Text = "100"
        '
        'lblAAC0
        '
        Me.lblAAC0.AutoSize = True
        Me.lblAAC0.Location = New System.Drawing.Point(169, 242)
        Me.lblAAC0.Name = "lblAAC0"
        Me.lblAAC0.Size = New System.Drawing.Size(19, 13)
        Me.lblAAC0.TabIndex = 76
        Me.lblAAC0.Text = "10"
        '
        'tbAACQuality
        '
        Me.tbAACQuality.Location = New System.Drawing.Point(165, 209)
        Me.tbAACQuality.Maximum = 500
        Me.tbAACQuality.Minimum = 10
        Me.tbAACQuality.Name = "tbAACQuality"
        Me.tbAACQuality.Size = New System.Drawing.Size(198, 45)
        Me.tbAACQuality.TabIndex = 75
        Me.tbAACQuality.TickFrequency = 50
        Me.tbAACQuality.Value = 500
        '
        'cboAACBitrate
        '
        Me.cboAACBitrate.BackColor = System.Drawing.SystemColors.Window
        Me.cboAACBitrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAACBitrate.FormattingEnabled = True
        Me.cboAACBitrate.Items.AddRange(New Object() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps"})
        Me.cboAACBitrate.Location = New System.Drawing.Point(174, 174)
        Me.cboAACBitrate.Name = "cboAACBitrate"
        Me.cboAACBitrate.Size = New System.Drawing.Size(120, 21)
        Me.cboAACBitrate.TabIndex = 71
        '
        'cboAACSampleSize
        '
        Me.cboAACSampleSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAACSampleSize.FormattingEnabled = True
        Me.cboAACSampleSize.Items.AddRange(New Object() {"16-bit"})
        Me.cboAACSampleSize.Location = New System.Drawing.Point(174, 104)
        Me.cboAACSampleSize.Name = "cboAACSampleSize"
        Me.cboAACSampleSize.Size = New System.Drawing.Size(120, 21)
        Me.cboAACSampleSize.TabIndex = 70
        '
        'lblAACSampleSize
        '
        Me.lblAACSampleSize.AutoSize = True
        Me.lblAACSampleSize.Location = New System.Drawing.Point(63, 107)
        Me.lblAACSampleSize.Name = "lblAACSampleSize"
        Me.lblAACSampleSize.Size = New System.Drawing.Size(68, 13)
        Me.lblAACSampleSize.TabIndex = 69
        Me.lblAACSampleSize.Text = "Sample Size:"
        '
        'lblAACChannels
        '
        Me.lblAACChannels.AutoSize = True
        Me.lblAACChannels.Location = New System.Drawing.Point(63, 142)
        Me.lblAACChannels.Name = "lblAACChannels"
        Me.lblAACChannels.Size = New System.Drawing.Size(54, 13)
        Me.lblAACChannels.TabIndex = 68
        Me.lblAACChannels.Text = "Channels:"
        '
        'cboAACChannels
        '
        Me.cboAACChannels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAACChannels.FormattingEnabled = True
        Me.cboAACChannels.Items.AddRange(New Object() {"Mono", "Stereo"})
        Me.cboAACChannels.Location = New System.Drawing.Point(174, 139)
        Me.cboAACChannels.Name = "cboAACChannels"
        Me.cboAACChannels.Size = New System.Drawing.Size(120, 21)
        Me.cboAACChannels.TabIndex = 67
        '
        'cboAACSampleRate
        '
        Me.cboAACSampleRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAACSampleRate.FormattingEnabled = True
        Me.cboAACSampleRate.Items.AddRange(New Object() {"48,000 Hz", "44,100 Hz", "32,000 Hz", "24,000 Hz", "22,050 Hz", "16,000 Hz", "11,025 Hz", "8,000 Hz"})
        Me.cboAACSampleRate.Location = New System.Drawing.Point(174, 69)
        Me.cboAACSampleRate.Name = "cboAACSampleRate"
        Me.cboAACSampleRate.Size = New System.Drawing.Size(120, 21)
        Me.cboAACSampleRate.TabIndex = 66
        '
        'lblAACSampleRate
        '
        Me.lblAACSampleRate.AutoSize = True
        Me.lblAACSampleRate.Location = New System.Drawing.Point(63, 72)
        Me.lblAACSampleRate.Name = "lblAACSampleRate"
        Me.lblAACSampleRate.Size = New System.Drawing.Size(71, 13)
        Me.lblAACSampleRate.TabIndex = 65
        Me.lblAACSampleRate.Text = "Sample Rate:"
        '
        'lblAACCodec
        '
        Me.lblAACCodec.AutoSize = True
        Me.lblAACCodec.Location = New System.Drawing.Point(63, 37)
        Me.lblAACCodec.Name = "lblAACCodec"
        Me.lblAACCodec.Size = New System.Drawing.Size(41, 13)
        Me.lblAACCodec.TabIndex = 64
        Me.lblAACCodec.Text = "Codec:"
        '
        'cboAACCodec
        '
        Me.cboAACCodec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAACCodec.FormattingEnabled = True
        Me.cboAACCodec.Items.AddRange(New Object() {"MPEG-2/4 Audio"})
        Me.cboAACCodec.Location = New System.Drawing.Point(174, 34)
        Me.cboAACCodec.Name = "cboAACCodec"
        Me.cboAACCodec.Size = New System.Drawing.Size(181, 21)
        Me.cboAACCodec.TabIndex = 63
        '
        'picAACSettings
        '
        Me.picAACSettings.Image = CType(resources.GetObject("picAACSettings.Image"), System.Drawing.Image)
        Me.picAACSettings.Location = New System.Drawing.Point(42, 48)
        Me.picAACSettings.Name = "picAACSettings"
        Me.picAACSettings.Size = New System.Drawing.Size(368, 50)
        Me.picAACSettings.TabIndex = 48
        Me.picAACSettings.TabStop = False
        '
        'pM4A
        '
        Me.pM4A.Controls.Add(Me.picM4A)
        Me.pM4A.Controls.Add(Me.GroupBox1)
        Me.pM4A.Controls.Add(Me.picm4asettings)
        Me.pM4A.Location = New System.Drawing.Point(122, 13)
        Me.pM4A.Name = "pM4A"
        Me.pM4A.Size = New System.Drawing.Size(443, 401)
        Me.pM4A.TabIndex = 97
        Me.pM4A.Visible = False
        '
        'picM4A
        '
        Me.picM4A.Image = CType(resources.GetObject("picM4A.Image"), System.Drawing.Image)
        Me.picM4A.Location = New System.Drawing.Point(0, 0)
        Me.picM4A.Name = "picM4A"
        Me.picM4A.Size = New System.Drawing.Size(443, 15)
        Me.picM4A.TabIndex = 67
        Me.picM4A.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbM4AQuality)
        Me.GroupBox1.Controls.Add(Me.rbM4ABitrate)
        Me.GroupBox1.Controls.Add(Me.chkM4ATag)
        Me.GroupBox1.Controls.Add(Me.lblM4A500)
        Me.GroupBox1.Controls.Add(Me.lblM4A400)
        Me.GroupBox1.Controls.Add(Me.lblM4A300)
        Me.GroupBox1.Controls.Add(Me.lblM4A200)
        Me.GroupBox1.Controls.Add(Me.lblM4A100)
        Me.GroupBox1.Controls.Add(Me.lblM4A0)
        Me.GroupBox1.Controls.Add(Me.tbM4AQuality)
        Me.GroupBox1.Controls.Add(Me.cboM4ABitrate)
        Me.GroupBox1.Controls.Add(Me.cboM4ASampleSize)
        Me.GroupBox1.Controls.Add(Me.lblM4ASampleSize)
        Me.GroupBox1.Controls.Add(Me.lblM4AChannels)
        Me.GroupBox1.Controls.Add(Me.cboM4AChannels)
        Me.GroupBox1.Controls.Add(Me.cboM4ASampleRate)
        Me.GroupBox1.Controls.Add(Me.lblM4ASampleRate)
        Me.GroupBox1.Controls.Add(Me.lblM4ACodec)
        Me.GroupBox1.Controls.Add(Me.cboM4ACodec)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 116)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(421, 284)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Attributes"
        '
        'rbM4AQuality
        '
        Me.rbM4AQuality.AutoSize = True
        Me.rbM4AQuality.Location = New System.Drawing.Point(67, 193)
        Me.rbM4AQuality.Name = "rbM4AQuality"
        Me.rbM4AQuality.Size = New System.Drawing.Size(97, 17)
        Me.rbM4AQuality.TabIndex = 38
        Me.rbM4AQuality.Text = "Quality ( VBR ):"
        Me.rbM4AQuality.UseVisualStyleBackColor = True
        '
        'rbM4ABitrate
        '
        Me.rbM4ABitrate.AutoSize = True
        Me.rbM4ABitrate.Checked = True
        Me.rbM4ABitrate.Location = New System.Drawing.Point(67, 160)
        Me.rbM4ABitrate.Name = "rbM4ABitrate"
        Me.rbM4ABitrate.Size = New System.Drawing.Size(95, 17)
        Me.rbM4ABitrate.TabIndex = 36
        Me.rbM4ABitrate.TabStop = True
        Me.rbM4ABitrate.Text = "Bitrate ( ABR ):"
        Me.rbM4ABitrate.UseVisualStyleBackColor = True
        '
        'chkM4ATag
        '
        Me.chkM4ATag.AutoSize = True
        Me.chkM4ATag.Checked = True
        Me.chkM4ATag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM4ATag.Location = New System.Drawing.Point(265, 251)
        Me.chkM4ATag.Name = "chkM4ATag"
        Me.chkM4ATag.Size = New System.Drawing.Size(99, 17)
        Me.chkM4ATag.TabIndex = 40
        Me.chkM4ATag.Text = "include file tags"
        Me.chkM4ATag.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.chkM4ATag.UseVisualStyleBackColor = True
        '
        'lblM4A500
        '
        Me.lblM4A500.AutoSize = True
        Me.lblM4A500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM4A500.Location = New System.Drawing.Point(337, 224)
        Me.lblM4A500.Name = "lblM4A500"
        Me.lblM4A500.Size = New System.Drawing.Size(25, 13)
        Me.lblM4A500.TabIndex = 81
        Me.lblM4A500.Text = "500"
        '
        'lblM4A400
        '
        Me.lblM4A400.AutoSize = True
        Me.lblM4A400.Location = New System.Drawing.Point(306, 224)
        Me.lblM4A400.Name = "lblM4A400"
        Me.lblM4A400.Size = New System.Drawing.Size(25, 13)
        Me.lblM4A400.TabIndex = 80
        Me.lblM4A400.Text = "400"
        '
        'lblM4A300
        '
        Me.lblM4A300.AutoSize = True
        Me.lblM4A300.Location = New System.Drawing.Point(271, 224)
        Me.lblM4A300.Name = "lblM4A300"
        Me.lblM4A300.Size = New System.Drawing.Size(25, 13)
        Me.lblM4A300.TabIndex = 79
        Me.lblM4A300.Text = "300"
        '
        'lblM4A200
        '
        Me.lblM4A200.AutoSize = True
        Me.lblM4A200.Location = New System.Drawing.Point(235, 224)
        Me.lblM4A200.Name = "lblM4A200"
        Me.lblM4A200.Size = New System.Drawing.Size(25, 13)
        Me.lblM4A200.TabIndex = 78
        Me.lblM4A200.Text = "200"
        '
        'lblM4A100
        '
        Me.lblM4A100.AutoSize = True
        Me.lblM4A100.Location = New System.Drawing.Point(201, 224)
        Me.lblM4A100.Name = "lblM4A100"
        Me.lblM4A100.Size = New System.Drawing.Size(25, 13)
        Me.lblM4A100.TabIndex = 77
        Me.lblM4A100.Text = "100"
        '
        'lblM4A0
        '
        Me.lblM4A0.AutoSize = True
        Me.lblM4A0.Location = New System.Drawing.Point(169, 224)
        Me.lblM4A0.Name = "lblM4A0"
        Me.lblM4A0.Size = New System.Drawing.Size(19, 13)
        Me.lblM4A0.TabIndex = 76
        Me.lblM4A0.Text = "10"
        '
        'tbM4AQuality
        '
        Me.tbM4AQuality.Location = New System.Drawing.Point(165, 191)
        Me.tbM4AQuality.Maximum = 500
        Me.tbM4AQuality.Minimum = 10
        Me.tbM4AQuality.Name = "tbM4AQuality"
        Me.tbM4AQuality.Size = New System.Drawing.Size(198, 45)
        Me.tbM4AQuality.TabIndex = 39
        Me.tbM4AQuality.TickFrequency = 50
        Me.tbM4AQuality.Value = 100
        '
        'cboM4ABitrate
        '
        Me.cboM4ABitrate.BackColor = System.Drawing.SystemColors.Window
        Me.cboM4ABitrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboM4ABitrate.FormattingEnabled = True
        Me.cboM4ABitrate.Items.AddRange(New Object() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps"})
        Me.cboM4ABitrate.Location = New System.Drawing.Point(174, 158)
        Me.cboM4ABitrate.Name = "cboM4ABitrate"
        Me.cboM4ABitrate.Size = New System.Drawing.Size(120, 21)
        Me.cboM4ABitrate.TabIndex = 37
        '
        'cboM4ASampleSize
        '
        Me.cboM4ASampleSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboM4ASampleSize.FormattingEnabled = True
        Me.cboM4ASampleSize.Items.AddRange(New Object() {"16-bit"})
        Me.cboM4ASampleSize.Location = New System.Drawing.Point(174, 92)
        Me.cboM4ASampleSize.Name = "cboM4ASampleSize"
        Me.cboM4ASampleSize.Size = New System.Drawing.Size(120, 21)
        Me.cboM4ASampleSize.TabIndex = 34
        '
        'lblM4ASampleSize
        '
        Me.lblM4ASampleSize.AutoSize = True
        Me.lblM4ASampleSize.Location = New System.Drawing.Point(63, 95)
        Me.lblM4ASampleSize.Name = "lblM4ASampleSize"
        Me.lblM4ASampleSize.Size = New System.Drawing.Size(68, 13)
        Me.lblM4ASampleSize.TabIndex = 69
        Me.lblM4ASampleSize.Text = "Sample Size:"
        '
        'lblM4AChannels
        '
        Me.lblM4AChannels.AutoSize = True
        Me.lblM4AChannels.Location = New System.Drawing.Point(63, 128)
        Me.lblM4AChannels.Name = "lblM4AChannels"
        Me.lblM4AChannels.Size = New System.Drawing.Size(54, 13)
        Me.lblM4AChannels.TabIndex = 68
        Me.lblM4AChannels.Text = "Channels:"
        '
        'cboM4AChannels
        '
        Me.cboM4AChannels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboM4AChannels.FormattingEnabled = True
        Me.cboM4AChannels.Items.AddRange(New Object() {"Mono", "Stereo"})
        Me.cboM4AChannels.Location = New System.Drawing.Point(174, 125)
        Me.cboM4AChannels.Name = "cboM4AChannels"
        Me.cboM4AChannels.Size = New System.Drawing.Size(120, 21)
        Me.cboM4AChannels.TabIndex = 35
        '
        'cboM4ASampleRate
        '
        Me.cboM4ASampleRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboM4ASampleRate.FormattingEnabled = True
        Me.cboM4ASampleRate.Items.AddRange(New Object() {"48,000 Hz", "44,100 Hz", "32,000 Hz", "24,000 Hz", "22,050 Hz", "16,000 Hz", "11,025 Hz", "8,000 Hz"})
        Me.cboM4ASampleRate.Location = New System.Drawing.Point(174, 59)
        Me.cboM4ASampleRate.Name = "cboM4ASampleRate"
        Me.cboM4ASampleRate.Size = New System.Drawing.Size(120, 21)
        Me.cboM4ASampleRate.TabIndex = 33
        '
        'lblM4ASampleRate
        '
        Me.lblM4ASampleRate.AutoSize = True
        Me.lblM4ASampleRate.Location = New System.Drawing.Point(63, 62)
        Me.lblM4ASampleRate.Name = "lblM4ASampleRate"
        Me.lblM4ASampleRate.Size = New System.Drawing.Size(71, 13)
        Me.lblM4ASampleRate.TabIndex = 65
        Me.lblM4ASampleRate.Text = "Sample Rate:"
        '
        'lblM4ACodec
        '
        Me.lblM4ACodec.AutoSize = True
        Me.lblM4ACodec.Location = New System.Drawing.Point(63, 29)
        Me.lblM4ACodec.Name = "lblM4ACodec"
        Me.lblM4ACodec.Size = New System.Drawing.Size(41, 13)
        Me.lblM4ACodec.TabIndex = 64
        Me.lblM4ACodec.Text = "Codec:"
        '
        'cboM4ACodec
        '
        Me.cboM4ACodec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboM4ACodec.FormattingEnabled = True
        Me.cboM4ACodec.Items.AddRange(New Object() {"MPEG-2/4 Audio"})
        Me.cboM4ACodec.Location = New System.Drawing.Point(174, 26)
        Me.cboM4ACodec.Name = "cboM4ACodec"
        Me.cboM4ACodec.Size = New System.Drawing.Size(181, 21)
        Me.cboM4ACodec.TabIndex = 32
        '
        'picm4asettings
        '
        Me.picm4asettings.Image = CType(resources.GetObject("picm4asettings.Image"), System.Drawing.Image)
        Me.picm4asettings.Location = New System.Drawing.Point(42, 48)
        Me.picm4asettings.Name = "picm4asettings"
        Me.picm4asettings.Size = New System.Drawing.Size(368, 50)
        Me.picm4asettings.TabIndex = 47
        Me.picm4asettings.TabStop = False
        '
        'pMP3
        '
        Me.pMP3.Controls.Add(Me.picMP3)
        Me.pMP3.Controls.Add(Me.gbMP3)
        Me.pMP3.Controls.Add(Me.picMP3Settings)
        Me.pMP3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pMP3.Location = New System.Drawing.Point(122, 13)
        Me.pMP3.Name = "pMP3"
        Me.pMP3.Size = New System.Drawing.Size(443, 401)
        Me.pMP3.TabIndex = 98
        Me.pMP3.Visible = False
        '
        'picMP3
        '
        Me.picMP3.Image = CType(resources.GetObject("picMP3.Image"), System.Drawing.Image)
        Me.picMP3.Location = New System.Drawing.Point(0, 0)
        Me.picMP3.Name = "picMP3"
        Me.picMP3.Size = New System.Drawing.Size(443, 15)
        Me.picMP3.TabIndex = 69
        Me.picMP3.TabStop = False
        '
        'gbMP3
        '
        Me.gbMP3.Controls.Add(Me.lblMP3VBRQuality)
        Me.gbMP3.Controls.Add(Me.cboMP3VBRQuality)
        Me.gbMP3.Controls.Add(Me.lblMP3VBRMax)
        Me.gbMP3.Controls.Add(Me.lblMP3VBRMin)
        Me.gbMP3.Controls.Add(Me.cboMP3VBRMax)
        Me.gbMP3.Controls.Add(Me.cboMP3VBRMin)
        Me.gbMP3.Controls.Add(Me.cboMP3CBR)
        Me.gbMP3.Controls.Add(Me.rbMP3VBR)
        Me.gbMP3.Controls.Add(Me.rbMP3CBR)
        Me.gbMP3.Controls.Add(Me.chkMP3Tag)
        Me.gbMP3.Controls.Add(Me.cboMP3SampleSize)
        Me.gbMP3.Controls.Add(Me.lblMP3SampleSize)
        Me.gbMP3.Controls.Add(Me.lblMP3Channels)
        Me.gbMP3.Controls.Add(Me.cboMP3Channels)
        Me.gbMP3.Controls.Add(Me.cboMP3SampleRate)
        Me.gbMP3.Controls.Add(Me.lblMP3SampleRate)
        Me.gbMP3.Controls.Add(Me.lblMP3Codec)
        Me.gbMP3.Controls.Add(Me.cboMP3Codec)
        Me.gbMP3.Location = New System.Drawing.Point(10, 116)
        Me.gbMP3.Name = "gbMP3"
        Me.gbMP3.Size = New System.Drawing.Size(421, 284)
        Me.gbMP3.TabIndex = 68
        Me.gbMP3.TabStop = False
        Me.gbMP3.Text = "Attributes"
        '
        'lblMP3VBRQuality
        '
        Me.lblMP3VBRQuality.AutoSize = True
        Me.lblMP3VBRQuality.Location = New System.Drawing.Point(300, 223)
        Me.lblMP3VBRQuality.Name = "lblMP3VBRQuality"
        Me.lblMP3VBRQuality.Size = New System.Drawing.Size(49, 13)
        Me.lblMP3VBRQuality.TabIndex = 93
        Me.lblMP3VBRQuality.Text = "( quality )"
        '
        'cboMP3VBRQuality
        '
        Me.cboMP3VBRQuality.BackColor = System.Drawing.SystemColors.Window
        Me.cboMP3VBRQuality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3VBRQuality.FormattingEnabled = True
        Me.cboMP3VBRQuality.Items.AddRange(New Object() {"0 ( highest )", "1", "2", "3", "4", "5", "6", "7", "8", "9 ( lowest )"})
        Me.cboMP3VBRQuality.Location = New System.Drawing.Point(175, 220)
        Me.cboMP3VBRQuality.Name = "cboMP3VBRQuality"
        Me.cboMP3VBRQuality.Size = New System.Drawing.Size(120, 21)
        Me.cboMP3VBRQuality.TabIndex = 30
        '
        'lblMP3VBRMax
        '
        Me.lblMP3VBRMax.AutoSize = True
        Me.lblMP3VBRMax.Location = New System.Drawing.Point(300, 195)
        Me.lblMP3VBRMax.Name = "lblMP3VBRMax"
        Me.lblMP3VBRMax.Size = New System.Drawing.Size(62, 13)
        Me.lblMP3VBRMax.TabIndex = 91
        Me.lblMP3VBRMax.Text = "( maximum )"
        '
        'lblMP3VBRMin
        '
        Me.lblMP3VBRMin.AutoSize = True
        Me.lblMP3VBRMin.Location = New System.Drawing.Point(300, 167)
        Me.lblMP3VBRMin.Name = "lblMP3VBRMin"
        Me.lblMP3VBRMin.Size = New System.Drawing.Size(59, 13)
        Me.lblMP3VBRMin.TabIndex = 90
        Me.lblMP3VBRMin.Text = "( minimum )"
        '
        'cboMP3VBRMax
        '
        Me.cboMP3VBRMax.BackColor = System.Drawing.SystemColors.Window
        Me.cboMP3VBRMax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3VBRMax.FormattingEnabled = True
        Me.cboMP3VBRMax.Items.AddRange(New Object() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps"})
        Me.cboMP3VBRMax.Location = New System.Drawing.Point(175, 192)
        Me.cboMP3VBRMax.Name = "cboMP3VBRMax"
        Me.cboMP3VBRMax.Size = New System.Drawing.Size(120, 21)
        Me.cboMP3VBRMax.TabIndex = 29
        '
        'cboMP3VBRMin
        '
        Me.cboMP3VBRMin.BackColor = System.Drawing.SystemColors.Window
        Me.cboMP3VBRMin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3VBRMin.FormattingEnabled = True
        Me.cboMP3VBRMin.Items.AddRange(New Object() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps"})
        Me.cboMP3VBRMin.Location = New System.Drawing.Point(174, 164)
        Me.cboMP3VBRMin.Name = "cboMP3VBRMin"
        Me.cboMP3VBRMin.Size = New System.Drawing.Size(120, 21)
        Me.cboMP3VBRMin.TabIndex = 28
        '
        'cboMP3CBR
        '
        Me.cboMP3CBR.BackColor = System.Drawing.SystemColors.Window
        Me.cboMP3CBR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3CBR.FormattingEnabled = True
        Me.cboMP3CBR.Items.AddRange(New Object() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps"})
        Me.cboMP3CBR.Location = New System.Drawing.Point(174, 136)
        Me.cboMP3CBR.Name = "cboMP3CBR"
        Me.cboMP3CBR.Size = New System.Drawing.Size(120, 21)
        Me.cboMP3CBR.TabIndex = 26
        '
        'rbMP3VBR
        '
        Me.rbMP3VBR.AutoSize = True
        Me.rbMP3VBR.Location = New System.Drawing.Point(67, 167)
        Me.rbMP3VBR.Name = "rbMP3VBR"
        Me.rbMP3VBR.Size = New System.Drawing.Size(95, 17)
        Me.rbMP3VBR.TabIndex = 27
        Me.rbMP3VBR.Text = "Bitrate ( VBR ):"
        Me.rbMP3VBR.UseVisualStyleBackColor = True
        '
        'rbMP3CBR
        '
        Me.rbMP3CBR.AutoSize = True
        Me.rbMP3CBR.Checked = True
        Me.rbMP3CBR.Location = New System.Drawing.Point(67, 139)
        Me.rbMP3CBR.Name = "rbMP3CBR"
        Me.rbMP3CBR.Size = New System.Drawing.Size(95, 17)
        Me.rbMP3CBR.TabIndex = 25
        Me.rbMP3CBR.TabStop = True
        Me.rbMP3CBR.Text = "Bitrate ( CBR ):"
        Me.rbMP3CBR.UseVisualStyleBackColor = True
        '
        'chkMP3Tag
        '
        Me.chkMP3Tag.AutoSize = True
        Me.chkMP3Tag.Checked = True
        Me.chkMP3Tag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMP3Tag.Location = New System.Drawing.Point(265, 251)
        Me.chkMP3Tag.Name = "chkMP3Tag"
        Me.chkMP3Tag.Size = New System.Drawing.Size(99, 17)
        Me.chkMP3Tag.TabIndex = 31
        Me.chkMP3Tag.Text = "include file tags"
        Me.chkMP3Tag.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.chkMP3Tag.UseVisualStyleBackColor = True
        '
        'cboMP3SampleSize
        '
        Me.cboMP3SampleSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3SampleSize.FormattingEnabled = True
        Me.cboMP3SampleSize.Items.AddRange(New Object() {"16-bit"})
        Me.cboMP3SampleSize.Location = New System.Drawing.Point(174, 80)
        Me.cboMP3SampleSize.Name = "cboMP3SampleSize"
        Me.cboMP3SampleSize.Size = New System.Drawing.Size(120, 21)
        Me.cboMP3SampleSize.TabIndex = 23
        '
        'lblMP3SampleSize
        '
        Me.lblMP3SampleSize.AutoSize = True
        Me.lblMP3SampleSize.Location = New System.Drawing.Point(63, 83)
        Me.lblMP3SampleSize.Name = "lblMP3SampleSize"
        Me.lblMP3SampleSize.Size = New System.Drawing.Size(68, 13)
        Me.lblMP3SampleSize.TabIndex = 69
        Me.lblMP3SampleSize.Text = "Sample Size:"
        '
        'lblMP3Channels
        '
        Me.lblMP3Channels.AutoSize = True
        Me.lblMP3Channels.Location = New System.Drawing.Point(63, 111)
        Me.lblMP3Channels.Name = "lblMP3Channels"
        Me.lblMP3Channels.Size = New System.Drawing.Size(54, 13)
        Me.lblMP3Channels.TabIndex = 68
        Me.lblMP3Channels.Text = "Channels:"
        '
        'cboMP3Channels
        '
        Me.cboMP3Channels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3Channels.FormattingEnabled = True
        Me.cboMP3Channels.Items.AddRange(New Object() {"Mono", "Stereo"})
        Me.cboMP3Channels.Location = New System.Drawing.Point(174, 108)
        Me.cboMP3Channels.Name = "cboMP3Channels"
        Me.cboMP3Channels.Size = New System.Drawing.Size(120, 21)
        Me.cboMP3Channels.TabIndex = 24
        '
        'cboMP3SampleRate
        '
        Me.cboMP3SampleRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3SampleRate.FormattingEnabled = True
        Me.cboMP3SampleRate.Items.AddRange(New Object() {"48,000 Hz", "44,100 Hz", "32,000 Hz", "24,000 Hz", "22,050 Hz", "16,000 Hz", "12,000 Hz", "11,025 Hz", "8,000 Hz"})
        Me.cboMP3SampleRate.Location = New System.Drawing.Point(174, 52)
        Me.cboMP3SampleRate.Name = "cboMP3SampleRate"
        Me.cboMP3SampleRate.Size = New System.Drawing.Size(120, 21)
        Me.cboMP3SampleRate.TabIndex = 22
        '
        'lblMP3SampleRate
        '
        Me.lblMP3SampleRate.AutoSize = True
        Me.lblMP3SampleRate.Location = New System.Drawing.Point(63, 55)
        Me.lblMP3SampleRate.Name = "lblMP3SampleRate"
        Me.lblMP3SampleRate.Size = New System.Drawing.Size(71, 13)
        Me.lblMP3SampleRate.TabIndex = 65
        Me.lblMP3SampleRate.Text = "Sample Rate:"
        '
        'lblMP3Codec
        '
        Me.lblMP3Codec.AutoSize = True
        Me.lblMP3Codec.Location = New System.Drawing.Point(63, 27)
        Me.lblMP3Codec.Name = "lblMP3Codec"
        Me.lblMP3Codec.Size = New System.Drawing.Size(41, 13)
        Me.lblMP3Codec.TabIndex = 64
        Me.lblMP3Codec.Text = "Codec:"
        '
        'cboMP3Codec
        '
        Me.cboMP3Codec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMP3Codec.FormattingEnabled = True
        Me.cboMP3Codec.Items.AddRange(New Object() {"MP3"})
        Me.cboMP3Codec.Location = New System.Drawing.Point(174, 24)
        Me.cboMP3Codec.Name = "cboMP3Codec"
        Me.cboMP3Codec.Size = New System.Drawing.Size(181, 21)
        Me.cboMP3Codec.TabIndex = 21
        '
        'picMP3Settings
        '
        Me.picMP3Settings.Image = CType(resources.GetObject("picMP3Settings.Image"), System.Drawing.Image)
        Me.picMP3Settings.Location = New System.Drawing.Point(42, 48)
        Me.picMP3Settings.Name = "picMP3Settings"
        Me.picMP3Settings.Size = New System.Drawing.Size(368, 50)
        Me.picMP3Settings.TabIndex = 5
        Me.picMP3Settings.TabStop = False
        '
        'pCDA
        '
        Me.pCDA.Controls.Add(Me.picCDA)
        Me.pCDA.Controls.Add(Me.gbCDA)
        Me.pCDA.Controls.Add(Me.picCDASettings)
        Me.pCDA.Location = New System.Drawing.Point(122, 13)
        Me.pCDA.Name = "pCDA"
        Me.pCDA.Size = New System.Drawing.Size(443, 401)
        Me.pCDA.TabIndex = 99
        Me.pCDA.Visible = False
        '
        'picCDA
        '
        Me.picCDA.Image = CType(resources.GetObject("picCDA.Image"), System.Drawing.Image)
        Me.picCDA.Location = New System.Drawing.Point(0, 0)
        Me.picCDA.Name = "picCDA"
        Me.picCDA.Size = New System.Drawing.Size(443, 15)
        Me.picCDA.TabIndex = 70
        Me.picCDA.TabStop = False
        '
        'gbCDA
        '
        Me.gbCDA.Controls.Add(Me.chkCDACDDB)
        Me.gbCDA.Controls.Add(Me.chkCDATrackNoFilename)
        Me.gbCDA.Controls.Add(Me.chkCDAAlbumFilename)
        Me.gbCDA.Controls.Add(Me.chkCDAArtistFilename)
        Me.gbCDA.Controls.Add(Me.chkCDAArtistFolder)
        Me.gbCDA.Controls.Add(Me.cboRippingMethod)
        Me.gbCDA.Controls.Add(Me.lblGrabMethod)
        Me.gbCDA.Location = New System.Drawing.Point(10, 116)
        Me.gbCDA.Name = "gbCDA"
        Me.gbCDA.Size = New System.Drawing.Size(421, 284)
        Me.gbCDA.TabIndex = 69
        Me.gbCDA.TabStop = False
        Me.gbCDA.Text = "Attributes"
        '
        'chkCDACDDB
        '
        Me.chkCDACDDB.AutoSize = True
        Me.chkCDACDDB.Checked = True
        Me.chkCDACDDB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCDACDDB.Location = New System.Drawing.Point(20, 89)
        Me.chkCDACDDB.Name = "chkCDACDDB"
        Me.chkCDACDDB.Size = New System.Drawing.Size(187, 17)
        Me.chkCDACDDB.TabIndex = 16
        Me.chkCDACDDB.Text = "Retrieve CD track info from CDDB"
        Me.chkCDACDDB.UseVisualStyleBackColor = True
        '
        'chkCDATrackNoFilename
        '
        Me.chkCDATrackNoFilename.AutoSize = True
        Me.chkCDATrackNoFilename.Location = New System.Drawing.Point(40, 209)
        Me.chkCDATrackNoFilename.Name = "chkCDATrackNoFilename"
        Me.chkCDATrackNoFilename.Size = New System.Drawing.Size(199, 17)
        Me.chkCDATrackNoFilename.TabIndex = 20
        Me.chkCDATrackNoFilename.Text = "Use track number in song's file name"
        Me.chkCDATrackNoFilename.UseVisualStyleBackColor = True
        '
        'chkCDAAlbumFilename
        '
        Me.chkCDAAlbumFilename.AutoSize = True
        Me.chkCDAAlbumFilename.Location = New System.Drawing.Point(40, 179)
        Me.chkCDAAlbumFilename.Name = "chkCDAAlbumFilename"
        Me.chkCDAAlbumFilename.Size = New System.Drawing.Size(165, 17)
        Me.chkCDAAlbumFilename.TabIndex = 19
        Me.chkCDAAlbumFilename.Text = "Use album in song's file name"
        Me.chkCDAAlbumFilename.UseVisualStyleBackColor = True
        '
        'chkCDAArtistFilename
        '
        Me.chkCDAArtistFilename.AutoSize = True
        Me.chkCDAArtistFilename.Checked = True
        Me.chkCDAArtistFilename.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCDAArtistFilename.Location = New System.Drawing.Point(40, 149)
        Me.chkCDAArtistFilename.Name = "chkCDAArtistFilename"
        Me.chkCDAArtistFilename.Size = New System.Drawing.Size(159, 17)
        Me.chkCDAArtistFilename.TabIndex = 18
        Me.chkCDAArtistFilename.Text = "Use artist in song's file name"
        Me.chkCDAArtistFilename.UseVisualStyleBackColor = True
        '
        'chkCDAArtistFolder
        '
        Me.chkCDAArtistFolder.AutoSize = True
        Me.chkCDAArtistFolder.Checked = True
        Me.chkCDAArtistFolder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCDAArtistFolder.Location = New System.Drawing.Point(40, 119)
        Me.chkCDAArtistFolder.Name = "chkCDAArtistFolder"
        Me.chkCDAArtistFolder.Size = New System.Drawing.Size(205, 17)
        Me.chkCDAArtistFolder.TabIndex = 17
        Me.chkCDAArtistFolder.Text = "Store songs in folder with artist's name"
        Me.chkCDAArtistFolder.UseVisualStyleBackColor = True
        '
        'cboRippingMethod
        '
        Me.cboRippingMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRippingMethod.FormattingEnabled = True
        Me.cboRippingMethod.Items.AddRange(New Object() {"Burst Mode (Fast, no Error Correction)", "Synch Mode (Correct Jitter Errors)", "Secure Mode (Double Precision Error Correction)", "Paranoid Mode (Small Blocks Read, drive cache disable)"})
        Me.cboRippingMethod.Location = New System.Drawing.Point(20, 46)
        Me.cboRippingMethod.Name = "cboRippingMethod"
        Me.cboRippingMethod.Size = New System.Drawing.Size(380, 21)
        Me.cboRippingMethod.TabIndex = 15
        '
        'lblGrabMethod
        '
        Me.lblGrabMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrabMethod.Location = New System.Drawing.Point(17, 27)
        Me.lblGrabMethod.Name = "lblGrabMethod"
        Me.lblGrabMethod.Size = New System.Drawing.Size(347, 16)
        Me.lblGrabMethod.TabIndex = 69
        Me.lblGrabMethod.Text = "Ripping method:"
        '
        'picCDASettings
        '
        Me.picCDASettings.Image = CType(resources.GetObject("picCDASettings.Image"), System.Drawing.Image)
        Me.picCDASettings.Location = New System.Drawing.Point(42, 48)
        Me.picCDASettings.Name = "picCDASettings"
        Me.picCDASettings.Size = New System.Drawing.Size(368, 50)
        Me.picCDASettings.TabIndex = 48
        Me.picCDASettings.TabStop = False
        '
        'pWAV
        '
        Me.pWAV.Controls.Add(Me.picWAV)
        Me.pWAV.Controls.Add(Me.gbWAVAttributes)
        Me.pWAV.Controls.Add(Me.picWAVSettings)
        Me.pWAV.Location = New System.Drawing.Point(122, 13)
        Me.pWAV.Name = "pWAV"
        Me.pWAV.Size = New System.Drawing.Size(443, 401)
        Me.pWAV.TabIndex = 100
        Me.pWAV.Visible = False
        '
        'picWAV
        '
        Me.picWAV.BackgroundImage = CType(resources.GetObject("picWAV.BackgroundImage"), System.Drawing.Image)
        Me.picWAV.Image = CType(resources.GetObject("picWAV.Image"), System.Drawing.Image)
        Me.picWAV.Location = New System.Drawing.Point(0, 0)
        Me.picWAV.Name = "picWAV"
        Me.picWAV.Size = New System.Drawing.Size(443, 15)
        Me.picWAV.TabIndex = 64
        Me.picWAV.TabStop = False
        '
        'gbWAVAttributes
        '
        Me.gbWAVAttributes.Controls.Add(Me.lblWAVBitrate)
        Me.gbWAVAttributes.Controls.Add(Me.cboWAVBitrate)
        Me.gbWAVAttributes.Controls.Add(Me.cboWAVSampleSize)
        Me.gbWAVAttributes.Controls.Add(Me.lblWAVSampleSize)
        Me.gbWAVAttributes.Controls.Add(Me.lblWAVChannels)
        Me.gbWAVAttributes.Controls.Add(Me.cboWAVChannels)
        Me.gbWAVAttributes.Controls.Add(Me.cboWAVSampleRate)
        Me.gbWAVAttributes.Controls.Add(Me.lblWAVSampleRate)
        Me.gbWAVAttributes.Controls.Add(Me.lblWAVCodec)
        Me.gbWAVAttributes.Controls.Add(Me.cboWAVCodec)
        Me.gbWAVAttributes.Location = New System.Drawing.Point(10, 116)
        Me.gbWAVAttributes.Name = "gbWAVAttributes"
        Me.gbWAVAttributes.Size = New System.Drawing.Size(421, 284)
        Me.gbWAVAttributes.TabIndex = 63
        Me.gbWAVAttributes.TabStop = False
        Me.gbWAVAttributes.Text = "Attributes"
        '
        'lblWAVBitrate
        '
        Me.lblWAVBitrate.AutoSize = True
        Me.lblWAVBitrate.Location = New System.Drawing.Point(63, 199)
        Me.lblWAVBitrate.Name = "lblWAVBitrate"
        Me.lblWAVBitrate.Size = New System.Drawing.Size(40, 13)
        Me.lblWAVBitrate.TabIndex = 72
        Me.lblWAVBitrate.Text = "Bitrate:"
        '
        'cboWAVBitrate
        '
        Me.cboWAVBitrate.BackColor = System.Drawing.SystemColors.Window
        Me.cboWAVBitrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWAVBitrate.Enabled = False
        Me.cboWAVBitrate.FormattingEnabled = True
        Me.cboWAVBitrate.Items.AddRange(New Object() {"3072 kbps", "2822 kbps", "2304 kbps", "2116 kbps", "2048 kbps", "1536 kbps", "1411 kbps", "1152 kbps", "1058 kbps", "1024 kbps", "768 kbps", "705 kbps", "576 kbps", "529 kbps", "512 kbps", "384 kbps", "352 kbps", "288 kbps", "264 kbps", "256 kbps", "192 kbps", "176 kbps", "128 kbps", "96 kbps", "88 kbps", "71 kbps", "64 kbps", "44 kbps", "35 kbps", "32 kbps", "17 kbps", "13 kbps"})
        Me.cboWAVBitrate.Location = New System.Drawing.Point(174, 196)
        Me.cboWAVBitrate.Name = "cboWAVBitrate"
        Me.cboWAVBitrate.Size = New System.Drawing.Size(120, 21)
        Me.cboWAVBitrate.TabIndex = 55
        '
        'cboWAVSampleSize
        '
        Me.cboWAVSampleSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWAVSampleSize.FormattingEnabled = True
        Me.cboWAVSampleSize.Items.AddRange(New Object() {"8-bit", "16-bit", "24-bit", "32-bit"})
        Me.cboWAVSampleSize.Location = New System.Drawing.Point(174, 126)
        Me.cboWAVSampleSize.Name = "cboWAVSampleSize"
        Me.cboWAVSampleSize.Size = New System.Drawing.Size(120, 21)
        Me.cboWAVSampleSize.TabIndex = 5
        '
        'lblWAVSampleSize
        '
        Me.lblWAVSampleSize.AutoSize = True
        Me.lblWAVSampleSize.Location = New System.Drawing.Point(63, 129)
        Me.lblWAVSampleSize.Name = "lblWAVSampleSize"
        Me.lblWAVSampleSize.Size = New System.Drawing.Size(68, 13)
        Me.lblWAVSampleSize.TabIndex = 69
        Me.lblWAVSampleSize.Text = "Sample Size:"
        '
        'lblWAVChannels
        '
        Me.lblWAVChannels.AutoSize = True
        Me.lblWAVChannels.Location = New System.Drawing.Point(63, 164)
        Me.lblWAVChannels.Name = "lblWAVChannels"
        Me.lblWAVChannels.Size = New System.Drawing.Size(54, 13)
        Me.lblWAVChannels.TabIndex = 68
        Me.lblWAVChannels.Text = "Channels:"
        '
        'cboWAVChannels
        '
        Me.cboWAVChannels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWAVChannels.FormattingEnabled = True
        Me.cboWAVChannels.Items.AddRange(New Object() {"Mono", "Stereo"})
        Me.cboWAVChannels.Location = New System.Drawing.Point(174, 161)
        Me.cboWAVChannels.Name = "cboWAVChannels"
        Me.cboWAVChannels.Size = New System.Drawing.Size(120, 21)
        Me.cboWAVChannels.TabIndex = 54
        '
        'cboWAVSampleRate
        '
        Me.cboWAVSampleRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWAVSampleRate.FormattingEnabled = True
        Me.cboWAVSampleRate.Items.AddRange(New Object() {"48,000 Hz", "44,100 Hz", "32,000 Hz", "24,000 Hz", "22,050 Hz", "16,000 Hz", "12,000 Hz", "11,025 Hz", "8,000 Hz"})
        Me.cboWAVSampleRate.Location = New System.Drawing.Point(174, 91)
        Me.cboWAVSampleRate.Name = "cboWAVSampleRate"
        Me.cboWAVSampleRate.Size = New System.Drawing.Size(120, 21)
        Me.cboWAVSampleRate.TabIndex = 52
        '
        'lblWAVSampleRate
        '
        Me.lblWAVSampleRate.AutoSize = True
        Me.lblWAVSampleRate.Location = New System.Drawing.Point(63, 94)
        Me.lblWAVSampleRate.Name = "lblWAVSampleRate"
        Me.lblWAVSampleRate.Size = New System.Drawing.Size(71, 13)
        Me.lblWAVSampleRate.TabIndex = 65
        Me.lblWAVSampleRate.Text = "Sample Rate:"
        '
        'lblWAVCodec
        '
        Me.lblWAVCodec.AutoSize = True
        Me.lblWAVCodec.Location = New System.Drawing.Point(63, 51)
        Me.lblWAVCodec.Name = "lblWAVCodec"
        Me.lblWAVCodec.Size = New System.Drawing.Size(41, 13)
        Me.lblWAVCodec.TabIndex = 64
        Me.lblWAVCodec.Text = "Codec:"
        '
        'cboWAVCodec
        '
        Me.cboWAVCodec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWAVCodec.FormattingEnabled = True
        Me.cboWAVCodec.Items.AddRange(New Object() {"PCM", "CCITT A-law", "CCITT u-law", "IMA ADPCM", "MS GSM 6.10", "Microsoft ADPCM"})
        Me.cboWAVCodec.Location = New System.Drawing.Point(174, 48)
        Me.cboWAVCodec.Name = "cboWAVCodec"
        Me.cboWAVCodec.Size = New System.Drawing.Size(181, 21)
        Me.cboWAVCodec.TabIndex = 51
        '
        'picWAVSettings
        '
        Me.picWAVSettings.Image = CType(resources.GetObject("picWAVSettings.Image"), System.Drawing.Image)
        Me.picWAVSettings.Location = New System.Drawing.Point(42, 48)
        Me.picWAVSettings.Name = "picWAVSettings"
        Me.picWAVSettings.Size = New System.Drawing.Size(368, 50)
        Me.picWAVSettings.TabIndex = 52
        Me.picWAVSettings.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(444, 515)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(61, 20)
        Me.txtFile.TabIndex = 73
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 463)
        Me.Controls.Add(Me.txtFile)
        Me.Controls.Add(Me.pWAV)
        Me.Controls.Add(Me.pCDA)
        Me.Controls.Add(Me.pMP3)
        Me.Controls.Add(Me.pM4A)
        Me.Controls.Add(Me.pAAC)
        Me.Controls.Add(Me.pOGG)
        Me.Controls.Add(Me.pWMA)
        Me.Controls.Add(Me.pFLAC)
        Me.Controls.Add(Me.pGeneral)
        Me.Controls.Add(Me.lblCmdID)
        Me.Controls.Add(Me.lbItems)
        Me.Controls.Add(Me.lblCommandLine)
        Me.Controls.Add(Me.cmdFLAC)
        Me.Controls.Add(Me.cmdWAV)
        Me.Controls.Add(Me.cmdOGG)
        Me.Controls.Add(Me.cmdWMA)
        Me.Controls.Add(Me.cmdAAC)
        Me.Controls.Add(Me.cmdM4A)
        Me.Controls.Add(Me.cmdMP3)
        Me.Controls.Add(Me.cmdCDRipping)
        Me.Controls.Add(Me.cmdGeneral)
        Me.Controls.Add(Me.cmdBuy)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZaldaLor"
        Me.pGeneral.ResumeLayout(False)
        Me.pGeneral.PerformLayout()
        CType(Me.picGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbExtractTime.ResumeLayout(False)
        Me.gbExtractTime.PerformLayout()
        CType(Me.EdCutEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EdCutBegin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFLAC.ResumeLayout(False)
        CType(Me.picFLAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFLAC.ResumeLayout(False)
        CType(Me.picFLACSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pWMA.ResumeLayout(False)
        CType(Me.picWMA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbWMAProfile.ResumeLayout(False)
        CType(Me.picWMASettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pOGG.ResumeLayout(False)
        CType(Me.picOGG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOGG.ResumeLayout(False)
        Me.gbOGG.PerformLayout()
        CType(Me.tbOGGQuality, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOGGSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pAAC.ResumeLayout(False)
        CType(Me.picAAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAAC.ResumeLayout(False)
        Me.gbAAC.PerformLayout()
        CType(Me.tbAACQuality, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAACSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pM4A.ResumeLayout(False)
        CType(Me.picM4A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tbM4AQuality, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picm4asettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMP3.ResumeLayout(False)
        CType(Me.picMP3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMP3.ResumeLayout(False)
        Me.gbMP3.PerformLayout()
        CType(Me.picMP3Settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pCDA.ResumeLayout(False)
        CType(Me.picCDA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCDA.ResumeLayout(False)
        Me.gbCDA.PerformLayout()
        CType(Me.picCDASettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pWAV.ResumeLayout(False)
        CType(Me.picWAV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbWAVAttributes.ResumeLayout(False)
        Me.gbWAVAttributes.PerformLayout()
        CType(Me.picWAVSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
