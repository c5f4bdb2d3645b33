Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DesignerRectTracker17 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim cBlendItems1 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems2 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker18 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker1 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim cBlendItems3 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems4 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker2 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker3 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim cBlendItems5 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems6 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker4 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker5 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim cBlendItems7 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems8 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker6 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker7 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim cBlendItems9 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems10 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker8 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker9 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim cBlendItems11 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems12 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker10 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker11 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim cBlendItems13 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems14 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker12 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker13 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim cBlendItems15 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems16 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker14 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_Controls = New System.Windows.Forms.GroupBox
        Me.Label_ShowCandlesticks = New System.Windows.Forms.Label
        Me.btn_ShowCandlesticks = New CustomControlsLib.MyButton
        Me.txt_PlotScale = New CustomControlsLib.MyTextBox
        Me.Label_PlotScale = New System.Windows.Forms.Label
        Me.txt_FirSeconds = New CustomControlsLib.MyTextBox
        Me.txt_ScrollSpeed = New CustomControlsLib.MyTextBox
        Me.Label_ScrollSpeed = New System.Windows.Forms.Label
        Me.Label_FirSeconds = New System.Windows.Forms.Label
        Me.Label_TotalSeconds = New System.Windows.Forms.Label
        Me.txt_TubeSens = New CustomControlsLib.MyTextBox
        Me.Label_Sens = New System.Windows.Forms.Label
        Me.GroupBox_InOutSlots = New System.Windows.Forms.GroupBox
        Me.btn_OutputLinear = New System.Windows.Forms.CheckBox
        Me.txt_SlotOut = New CustomControlsLib.MyTextBox
        Me.Label_SlotOutput = New System.Windows.Forms.Label
        Me.txt_SlotIn = New CustomControlsLib.MyTextBox
        Me.Label_SlotInput = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox_RadiationValues = New System.Windows.Forms.GroupBox
        Me.Label_Precision = New System.Windows.Forms.Label
        Me.lbl_Precision = New System.Windows.Forms.Label
        Me.lbl_uRH = New System.Windows.Forms.Label
        Me.Label_uRh = New System.Windows.Forms.Label
        Me.lbl_uSH = New System.Windows.Forms.Label
        Me.Label_uSh = New System.Windows.Forms.Label
        Me.lbl_CPM = New System.Windows.Forms.Label
        Me.Label_CPM = New System.Windows.Forms.Label
        Me.lbl_CPS = New System.Windows.Forms.Label
        Me.Label_CPS = New System.Windows.Forms.Label
        Me.GroupBox_RadiationPlot = New System.Windows.Forms.GroupBox
        Me.lbl_Time = New System.Windows.Forms.Label
        Me.pbox_ScrollingScope = New System.Windows.Forms.PictureBox
        Me.GroupBox_SensorProps = New System.Windows.Forms.GroupBox
        Me.cmb_SensorType = New CustomControlsLib.MyComboBox
        Me.Label_SensorType = New System.Windows.Forms.Label
        Me.txt_TubeDeadTime = New CustomControlsLib.MyTextBox
        Me.Label_DeadTime = New System.Windows.Forms.Label
        Me.txt_TubeBkg = New CustomControlsLib.MyTextBox
        Me.Label_Background = New System.Windows.Forms.Label
        Me.lbl_Counts = New System.Windows.Forms.Label
        Me.Label_TotalCounts = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_Counts = New System.Windows.Forms.GroupBox
        Me.lbl_TotalSeconds = New System.Windows.Forms.Label
        Me.GroupBox_Sounds = New System.Windows.Forms.GroupBox
        Me.txt_AlarmLevel = New CustomControlsLib.MyTextBox
        Me.Label_AlarmLevel = New System.Windows.Forms.Label
        Me.txt_AlarmFrequency = New CustomControlsLib.MyTextBox
        Me.Label_AlarmFrequency = New System.Windows.Forms.Label
        Me.txt_AlarmVolume = New CustomControlsLib.MyTextBox
        Me.Label_AlarmVolume = New System.Windows.Forms.Label
        Me.txt_ClickFrequency = New CustomControlsLib.MyTextBox
        Me.Label_ClickFrequency = New System.Windows.Forms.Label
        Me.txt_ClickVolume = New CustomControlsLib.MyTextBox
        Me.Label_ClickVolume = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Menu_File = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_LoadConfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_SaveConfigurationAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_SaveImage = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_SavePlotImage = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Tools = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Tools_RadiationEnergy = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Tools_ShowAnalogGauge = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Tools_SoundDefaults = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Tools_AllParamsDefaults = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Tools_AllSensorDefaults = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_SensorType = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_LND7312 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_LND712 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_2xSBM20 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_SBM20 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_STS5 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_SI29BG = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_2xBPW34 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Defaults_Sensor_1xBPW34 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_English = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Italian = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Francais = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Espanol = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Deutsch = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_ProgramHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Help_RadioactiveSamples = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_RadiationScales = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_AmbientalRadiation = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_Isotopes = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_ClinicalEffects = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_GeigerTubes = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_GeigerTubesCase = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_LND7312_Case = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Help_Procedures = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Help_OpenProgramFolder = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_About = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton_SaveImage = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_Run = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_StartMeasure = New System.Windows.Forms.ToolStripButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage_Operation = New System.Windows.Forms.TabPage
        Me.TabPage_Options = New System.Windows.Forms.TabPage
        Me.TabPage_LogFile = New System.Windows.Forms.TabPage
        Me.GroupBox_LogFile = New System.Windows.Forms.GroupBox
        Me.chk_ExportWithHeader = New System.Windows.Forms.CheckBox
        Me.lbl_FieldSeparator = New System.Windows.Forms.Label
        Me.txt_FieldSeparator = New CustomControlsLib.MyTextBox
        Me.lbl_DecimalSeparator = New System.Windows.Forms.Label
        Me.txt_DecimalSeparator = New CustomControlsLib.MyTextBox
        Me.btn_LogToFile = New CustomControlsLib.MyButton
        Me.txt_LogToFileTime = New CustomControlsLib.MyTextBox
        Me.Label_LogFileTime = New System.Windows.Forms.Label
        Me.GroupBox_ImagesAndFtp = New System.Windows.Forms.GroupBox
        Me.btn_SendDataToHttp = New CustomControlsLib.MyButton
        Me.cmb_LogImageType = New CustomControlsLib.MyComboBox
        Me.Label_ImageFormat = New System.Windows.Forms.Label
        Me.btn_SendLogFileToFtp = New CustomControlsLib.MyButton
        Me.btn_LogChangeNames = New CustomControlsLib.MyButton
        Me.btn_WebSettings = New CustomControlsLib.MyButton
        Me.txt_LogToImagesTime = New CustomControlsLib.MyTextBox
        Me.Label_LogImagesTime = New System.Windows.Forms.Label
        Me.btn_SendImagesToFtp = New CustomControlsLib.MyButton
        Me.btn_LogToImages = New CustomControlsLib.MyButton
        Me.GroupBox_Controls.SuspendLayout()
        Me.GroupBox_InOutSlots.SuspendLayout()
        Me.GroupBox_RadiationValues.SuspendLayout()
        Me.GroupBox_RadiationPlot.SuspendLayout()
        CType(Me.pbox_ScrollingScope, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_SensorProps.SuspendLayout()
        Me.GroupBox_Counts.SuspendLayout()
        Me.GroupBox_Sounds.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_Operation.SuspendLayout()
        Me.TabPage_Options.SuspendLayout()
        Me.TabPage_LogFile.SuspendLayout()
        Me.GroupBox_LogFile.SuspendLayout()
        Me.GroupBox_ImagesAndFtp.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Controls
        '
        Me.GroupBox_Controls.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_Controls.Controls.Add(Me.Label_ShowCandlesticks)
        Me.GroupBox_Controls.Controls.Add(Me.btn_ShowCandlesticks)
        Me.GroupBox_Controls.Controls.Add(Me.txt_PlotScale)
        Me.GroupBox_Controls.Controls.Add(Me.Label_PlotScale)
        Me.GroupBox_Controls.Controls.Add(Me.txt_FirSeconds)
        Me.GroupBox_Controls.Controls.Add(Me.txt_ScrollSpeed)
        Me.GroupBox_Controls.Controls.Add(Me.Label_ScrollSpeed)
        Me.GroupBox_Controls.Controls.Add(Me.Label_FirSeconds)
        Me.GroupBox_Controls.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Controls.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_Controls.Location = New System.Drawing.Point(4, 208)
        Me.GroupBox_Controls.Name = "GroupBox_Controls"
        Me.GroupBox_Controls.Size = New System.Drawing.Size(152, 96)
        Me.GroupBox_Controls.TabIndex = 2
        Me.GroupBox_Controls.TabStop = False
        Me.GroupBox_Controls.Text = "Controls"
        '
        'Label_ShowCandlesticks
        '
        Me.Label_ShowCandlesticks.AutoSize = True
        Me.Label_ShowCandlesticks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ShowCandlesticks.ForeColor = System.Drawing.Color.Black
        Me.Label_ShowCandlesticks.Location = New System.Drawing.Point(9, 76)
        Me.Label_ShowCandlesticks.Name = "Label_ShowCandlesticks"
        Me.Label_ShowCandlesticks.Size = New System.Drawing.Size(93, 13)
        Me.Label_ShowCandlesticks.TabIndex = 127
        Me.Label_ShowCandlesticks.Text = "Show candlesticks"
        '
        'btn_ShowCandlesticks
        '
        Me.btn_ShowCandlesticks.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker17.IsActive = False
        DesignerRectTracker17.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker17.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_ShowCandlesticks.CenterPtTracker = DesignerRectTracker17
        Me.btn_ShowCandlesticks.CheckButton = True
        Me.btn_ShowCandlesticks.Checked = True
        cBlendItems1.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems1.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_ShowCandlesticks.ColorFillBlend = cBlendItems1
        cBlendItems2.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems2.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_ShowCandlesticks.ColorFillBlendChecked = cBlendItems2
        Me.btn_ShowCandlesticks.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_ShowCandlesticks.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_ShowCandlesticks.Corners.All = CType(4, Short)
        Me.btn_ShowCandlesticks.Corners.LowerLeft = CType(4, Short)
        Me.btn_ShowCandlesticks.Corners.LowerRight = CType(4, Short)
        Me.btn_ShowCandlesticks.Corners.UpperLeft = CType(4, Short)
        Me.btn_ShowCandlesticks.Corners.UpperRight = CType(4, Short)
        Me.btn_ShowCandlesticks.DimFactorGray = -25
        Me.btn_ShowCandlesticks.DimFactorOver = 30
        Me.btn_ShowCandlesticks.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_ShowCandlesticks.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_ShowCandlesticks.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_ShowCandlesticks.FocalPoints.CenterPtY = 0.862069!
        Me.btn_ShowCandlesticks.FocalPoints.FocusPtX = 0!
        Me.btn_ShowCandlesticks.FocalPoints.FocusPtY = 0!
        Me.btn_ShowCandlesticks.FocalPointsChecked.CenterPtX = 0.5238096!
        Me.btn_ShowCandlesticks.FocalPointsChecked.CenterPtY = 0.2666667!
        Me.btn_ShowCandlesticks.FocalPointsChecked.FocusPtX = 0!
        Me.btn_ShowCandlesticks.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker18.IsActive = False
        DesignerRectTracker18.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker18.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_ShowCandlesticks.FocusPtTracker = DesignerRectTracker18
        Me.btn_ShowCandlesticks.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ShowCandlesticks.ForeColor = System.Drawing.Color.DarkOrange
        Me.btn_ShowCandlesticks.Image = Nothing
        Me.btn_ShowCandlesticks.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_ShowCandlesticks.ImageIndex = 0
        Me.btn_ShowCandlesticks.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_ShowCandlesticks.Location = New System.Drawing.Point(101, 76)
        Me.btn_ShowCandlesticks.Name = "btn_ShowCandlesticks"
        Me.btn_ShowCandlesticks.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_ShowCandlesticks.SideImage = Nothing
        Me.btn_ShowCandlesticks.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_ShowCandlesticks.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_ShowCandlesticks.Size = New System.Drawing.Size(42, 15)
        Me.btn_ShowCandlesticks.TabIndex = 126
        Me.btn_ShowCandlesticks.Text = "Show"
        Me.btn_ShowCandlesticks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_ShowCandlesticks.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_ShowCandlesticks.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_ShowCandlesticks.TextShadow = System.Drawing.Color.Transparent
        '
        'txt_PlotScale
        '
        Me.txt_PlotScale.ArrowsIncrement = 0.1
        Me.txt_PlotScale.BackColor = System.Drawing.Color.MintCream
        Me.txt_PlotScale.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_PlotScale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_PlotScale.Decimals = 1
        Me.txt_PlotScale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PlotScale.ForeColor = System.Drawing.Color.Black
        Me.txt_PlotScale.Increment = 3.0E-02
        Me.txt_PlotScale.Location = New System.Drawing.Point(101, 57)
        Me.txt_PlotScale.MaxLength = 5
        Me.txt_PlotScale.MaxValue = 3
        Me.txt_PlotScale.MinValue = 1
        Me.txt_PlotScale.Name = "txt_PlotScale"
        Me.txt_PlotScale.NumericValue = 1
        Me.txt_PlotScale.NumericValueInteger = 1
        Me.txt_PlotScale.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_PlotScale.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_PlotScale.RoundingStep = 0
        Me.txt_PlotScale.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_PlotScale.Size = New System.Drawing.Size(42, 16)
        Me.txt_PlotScale.TabIndex = 124
        Me.txt_PlotScale.Text = "1.0"
        Me.txt_PlotScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_PlotScale
        '
        Me.Label_PlotScale.AutoSize = True
        Me.Label_PlotScale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PlotScale.ForeColor = System.Drawing.Color.Black
        Me.Label_PlotScale.Location = New System.Drawing.Point(9, 59)
        Me.Label_PlotScale.Name = "Label_PlotScale"
        Me.Label_PlotScale.Size = New System.Drawing.Size(52, 13)
        Me.Label_PlotScale.TabIndex = 125
        Me.Label_PlotScale.Text = "Plot scale"
        '
        'txt_FirSeconds
        '
        Me.txt_FirSeconds.ArrowsIncrement = 1
        Me.txt_FirSeconds.BackColor = System.Drawing.Color.MintCream
        Me.txt_FirSeconds.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_FirSeconds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_FirSeconds.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FirSeconds.ForeColor = System.Drawing.Color.Black
        Me.txt_FirSeconds.Increment = 0.1
        Me.txt_FirSeconds.Location = New System.Drawing.Point(101, 19)
        Me.txt_FirSeconds.MaxLength = 4
        Me.txt_FirSeconds.MaxValue = 30
        Me.txt_FirSeconds.MinValue = 0
        Me.txt_FirSeconds.Name = "txt_FirSeconds"
        Me.txt_FirSeconds.NumericValue = 10
        Me.txt_FirSeconds.NumericValueInteger = 10
        Me.txt_FirSeconds.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_FirSeconds.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_FirSeconds.RoundingStep = 0
        Me.txt_FirSeconds.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_FirSeconds.Size = New System.Drawing.Size(42, 16)
        Me.txt_FirSeconds.TabIndex = 4
        Me.txt_FirSeconds.Text = "10"
        Me.txt_FirSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_ScrollSpeed
        '
        Me.txt_ScrollSpeed.ArrowsIncrement = 1
        Me.txt_ScrollSpeed.BackColor = System.Drawing.Color.MintCream
        Me.txt_ScrollSpeed.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_ScrollSpeed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ScrollSpeed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ScrollSpeed.ForeColor = System.Drawing.Color.Black
        Me.txt_ScrollSpeed.Increment = 0.1
        Me.txt_ScrollSpeed.Location = New System.Drawing.Point(101, 38)
        Me.txt_ScrollSpeed.MaxLength = 5
        Me.txt_ScrollSpeed.MaxValue = 100
        Me.txt_ScrollSpeed.MinValue = 1
        Me.txt_ScrollSpeed.Name = "txt_ScrollSpeed"
        Me.txt_ScrollSpeed.NumericValue = 10
        Me.txt_ScrollSpeed.NumericValueInteger = 10
        Me.txt_ScrollSpeed.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_ScrollSpeed.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_ScrollSpeed.RoundingStep = 0
        Me.txt_ScrollSpeed.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_ScrollSpeed.Size = New System.Drawing.Size(42, 16)
        Me.txt_ScrollSpeed.TabIndex = 6
        Me.txt_ScrollSpeed.Text = "10"
        Me.txt_ScrollSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ScrollSpeed
        '
        Me.Label_ScrollSpeed.AutoSize = True
        Me.Label_ScrollSpeed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ScrollSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_ScrollSpeed.Location = New System.Drawing.Point(9, 40)
        Me.Label_ScrollSpeed.Name = "Label_ScrollSpeed"
        Me.Label_ScrollSpeed.Size = New System.Drawing.Size(64, 13)
        Me.Label_ScrollSpeed.TabIndex = 123
        Me.Label_ScrollSpeed.Text = "Scroll speed"
        '
        'Label_FirSeconds
        '
        Me.Label_FirSeconds.AutoSize = True
        Me.Label_FirSeconds.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FirSeconds.ForeColor = System.Drawing.Color.Black
        Me.Label_FirSeconds.Location = New System.Drawing.Point(9, 21)
        Me.Label_FirSeconds.Name = "Label_FirSeconds"
        Me.Label_FirSeconds.Size = New System.Drawing.Size(66, 13)
        Me.Label_FirSeconds.TabIndex = 20
        Me.Label_FirSeconds.Text = "FIR seconds"
        '
        'Label_TotalSeconds
        '
        Me.Label_TotalSeconds.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label_TotalSeconds.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TotalSeconds.ForeColor = System.Drawing.Color.Black
        Me.Label_TotalSeconds.Location = New System.Drawing.Point(9, 86)
        Me.Label_TotalSeconds.Name = "Label_TotalSeconds"
        Me.Label_TotalSeconds.Size = New System.Drawing.Size(81, 13)
        Me.Label_TotalSeconds.TabIndex = 125
        Me.Label_TotalSeconds.Text = "Total seconds"
        '
        'txt_TubeSens
        '
        Me.txt_TubeSens.ArrowsIncrement = 0.1
        Me.txt_TubeSens.BackColor = System.Drawing.Color.MintCream
        Me.txt_TubeSens.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_TubeSens.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_TubeSens.Decimals = 2
        Me.txt_TubeSens.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_TubeSens.ForeColor = System.Drawing.Color.Black
        Me.txt_TubeSens.Increment = 3.0E-02
        Me.txt_TubeSens.Location = New System.Drawing.Point(96, 42)
        Me.txt_TubeSens.MaxLength = 5
        Me.txt_TubeSens.MaxValue = 9999
        Me.txt_TubeSens.MinValue = 0.1
        Me.txt_TubeSens.Name = "txt_TubeSens"
        Me.txt_TubeSens.NumericValue = 25
        Me.txt_TubeSens.NumericValueInteger = 25
        Me.txt_TubeSens.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_TubeSens.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_TubeSens.RoundingStep = 0.0!
        Me.txt_TubeSens.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_TubeSens.Size = New System.Drawing.Size(49, 16)
        Me.txt_TubeSens.TabIndex = 11
        Me.txt_TubeSens.Text = "25"
        Me.txt_TubeSens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Sens
        '
        Me.Label_Sens.AutoSize = True
        Me.Label_Sens.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sens.ForeColor = System.Drawing.Color.Black
        Me.Label_Sens.Location = New System.Drawing.Point(9, 44)
        Me.Label_Sens.Name = "Label_Sens"
        Me.Label_Sens.Size = New System.Drawing.Size(85, 13)
        Me.Label_Sens.TabIndex = 121
        Me.Label_Sens.Text = "Sens. CPS/mR/h"
        '
        'GroupBox_InOutSlots
        '
        Me.GroupBox_InOutSlots.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_InOutSlots.Controls.Add(Me.btn_OutputLinear)
        Me.GroupBox_InOutSlots.Controls.Add(Me.txt_SlotOut)
        Me.GroupBox_InOutSlots.Controls.Add(Me.Label_SlotOutput)
        Me.GroupBox_InOutSlots.Controls.Add(Me.txt_SlotIn)
        Me.GroupBox_InOutSlots.Controls.Add(Me.Label_SlotInput)
        Me.GroupBox_InOutSlots.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_InOutSlots.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_InOutSlots.Location = New System.Drawing.Point(4, 117)
        Me.GroupBox_InOutSlots.Name = "GroupBox_InOutSlots"
        Me.GroupBox_InOutSlots.Size = New System.Drawing.Size(152, 61)
        Me.GroupBox_InOutSlots.TabIndex = 5
        Me.GroupBox_InOutSlots.TabStop = False
        Me.GroupBox_InOutSlots.Text = "InOut Slots"
        '
        'btn_OutputLinear
        '
        Me.btn_OutputLinear.Appearance = System.Windows.Forms.Appearance.Button
        Me.btn_OutputLinear.BackColor = System.Drawing.Color.Beige
        Me.btn_OutputLinear.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_OutputLinear.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OutputLinear.Location = New System.Drawing.Point(56, 38)
        Me.btn_OutputLinear.Name = "btn_OutputLinear"
        Me.btn_OutputLinear.Size = New System.Drawing.Size(42, 18)
        Me.btn_OutputLinear.TabIndex = 131
        Me.btn_OutputLinear.Text = "Linear"
        Me.btn_OutputLinear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_OutputLinear.UseCompatibleTextRendering = True
        Me.btn_OutputLinear.UseVisualStyleBackColor = False
        '
        'txt_SlotOut
        '
        Me.txt_SlotOut.ArrowsIncrement = 1
        Me.txt_SlotOut.BackColor = System.Drawing.Color.MintCream
        Me.txt_SlotOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_SlotOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_SlotOut.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_SlotOut.ForeColor = System.Drawing.Color.Black
        Me.txt_SlotOut.Increment = 0.2
        Me.txt_SlotOut.Location = New System.Drawing.Point(101, 38)
        Me.txt_SlotOut.MaxLength = 3
        Me.txt_SlotOut.MaxValue = 999
        Me.txt_SlotOut.MinValue = -1
        Me.txt_SlotOut.Name = "txt_SlotOut"
        Me.txt_SlotOut.NumericValue = -1
        Me.txt_SlotOut.NumericValueInteger = -1
        Me.txt_SlotOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_SlotOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_SlotOut.RoundingStep = 0
        Me.txt_SlotOut.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_SlotOut.Size = New System.Drawing.Size(42, 16)
        Me.txt_SlotOut.TabIndex = 14
        Me.txt_SlotOut.Text = "-1"
        Me.txt_SlotOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_SlotOutput
        '
        Me.Label_SlotOutput.AutoSize = True
        Me.Label_SlotOutput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SlotOutput.ForeColor = System.Drawing.Color.Black
        Me.Label_SlotOutput.Location = New System.Drawing.Point(9, 40)
        Me.Label_SlotOutput.Name = "Label_SlotOutput"
        Me.Label_SlotOutput.Size = New System.Drawing.Size(41, 13)
        Me.Label_SlotOutput.TabIndex = 130
        Me.Label_SlotOutput.Text = "Output"
        '
        'txt_SlotIn
        '
        Me.txt_SlotIn.ArrowsIncrement = 1
        Me.txt_SlotIn.BackColor = System.Drawing.Color.MintCream
        Me.txt_SlotIn.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_SlotIn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_SlotIn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_SlotIn.ForeColor = System.Drawing.Color.Black
        Me.txt_SlotIn.Increment = 0.2
        Me.txt_SlotIn.Location = New System.Drawing.Point(101, 19)
        Me.txt_SlotIn.MaxLength = 3
        Me.txt_SlotIn.MaxValue = 999
        Me.txt_SlotIn.MinValue = -1
        Me.txt_SlotIn.Name = "txt_SlotIn"
        Me.txt_SlotIn.NumericValue = 1
        Me.txt_SlotIn.NumericValueInteger = 1
        Me.txt_SlotIn.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_SlotIn.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_SlotIn.RoundingStep = 0
        Me.txt_SlotIn.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_SlotIn.Size = New System.Drawing.Size(42, 16)
        Me.txt_SlotIn.TabIndex = 13
        Me.txt_SlotIn.Text = "1"
        Me.txt_SlotIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_SlotInput
        '
        Me.Label_SlotInput.AutoSize = True
        Me.Label_SlotInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SlotInput.ForeColor = System.Drawing.Color.Black
        Me.Label_SlotInput.Location = New System.Drawing.Point(9, 21)
        Me.Label_SlotInput.Name = "Label_SlotInput"
        Me.Label_SlotInput.Size = New System.Drawing.Size(33, 13)
        Me.Label_SlotInput.TabIndex = 128
        Me.Label_SlotInput.Text = "Input"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Vol. UP"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(73, 202)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Vol. DW"
        '
        'GroupBox_RadiationValues
        '
        Me.GroupBox_RadiationValues.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GroupBox_RadiationValues.Controls.Add(Me.Label_Precision)
        Me.GroupBox_RadiationValues.Controls.Add(Me.lbl_Precision)
        Me.GroupBox_RadiationValues.Controls.Add(Me.lbl_uRH)
        Me.GroupBox_RadiationValues.Controls.Add(Me.Label_uRh)
        Me.GroupBox_RadiationValues.Controls.Add(Me.lbl_uSH)
        Me.GroupBox_RadiationValues.Controls.Add(Me.Label_uSh)
        Me.GroupBox_RadiationValues.Controls.Add(Me.Label5)
        Me.GroupBox_RadiationValues.Controls.Add(Me.Label1)
        Me.GroupBox_RadiationValues.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_RadiationValues.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_RadiationValues.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox_RadiationValues.Name = "GroupBox_RadiationValues"
        Me.GroupBox_RadiationValues.Size = New System.Drawing.Size(152, 89)
        Me.GroupBox_RadiationValues.TabIndex = 1
        Me.GroupBox_RadiationValues.TabStop = False
        Me.GroupBox_RadiationValues.Text = "Radiation values"
        '
        'Label_Precision
        '
        Me.Label_Precision.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Precision.ForeColor = System.Drawing.Color.Black
        Me.Label_Precision.Location = New System.Drawing.Point(9, 67)
        Me.Label_Precision.Name = "Label_Precision"
        Me.Label_Precision.Size = New System.Drawing.Size(75, 13)
        Me.Label_Precision.TabIndex = 32
        Me.Label_Precision.Text = "Precision"
        '
        'lbl_Precision
        '
        Me.lbl_Precision.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Precision.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Precision.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Precision.ForeColor = System.Drawing.Color.Black
        Me.lbl_Precision.Location = New System.Drawing.Point(84, 65)
        Me.lbl_Precision.Name = "lbl_Precision"
        Me.lbl_Precision.Size = New System.Drawing.Size(54, 17)
        Me.lbl_Precision.TabIndex = 3
        Me.lbl_Precision.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_uRH
        '
        Me.lbl_uRH.BackColor = System.Drawing.Color.MintCream
        Me.lbl_uRH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_uRH.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_uRH.ForeColor = System.Drawing.Color.Black
        Me.lbl_uRH.Location = New System.Drawing.Point(59, 44)
        Me.lbl_uRH.Name = "lbl_uRH"
        Me.lbl_uRH.Size = New System.Drawing.Size(79, 17)
        Me.lbl_uRH.TabIndex = 2
        Me.lbl_uRH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_uRh
        '
        Me.Label_uRh.AutoSize = True
        Me.Label_uRh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_uRh.ForeColor = System.Drawing.Color.Black
        Me.Label_uRh.Location = New System.Drawing.Point(9, 45)
        Me.Label_uRh.Name = "Label_uRh"
        Me.Label_uRh.Size = New System.Drawing.Size(39, 14)
        Me.Label_uRh.TabIndex = 29
        Me.Label_uRh.Text = "uR/h"
        '
        'lbl_uSH
        '
        Me.lbl_uSH.BackColor = System.Drawing.Color.MintCream
        Me.lbl_uSH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_uSH.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_uSH.ForeColor = System.Drawing.Color.Black
        Me.lbl_uSH.Location = New System.Drawing.Point(59, 22)
        Me.lbl_uSH.Name = "lbl_uSH"
        Me.lbl_uSH.Size = New System.Drawing.Size(79, 17)
        Me.lbl_uSH.TabIndex = 1
        Me.lbl_uSH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_uSh
        '
        Me.Label_uSh.AutoSize = True
        Me.Label_uSh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_uSh.ForeColor = System.Drawing.Color.Black
        Me.Label_uSh.Location = New System.Drawing.Point(9, 23)
        Me.Label_uSh.Name = "Label_uSh"
        Me.Label_uSh.Size = New System.Drawing.Size(38, 14)
        Me.Label_uSh.TabIndex = 27
        Me.Label_uSh.Text = "uS/h"
        '
        'lbl_CPM
        '
        Me.lbl_CPM.BackColor = System.Drawing.Color.MintCream
        Me.lbl_CPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_CPM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CPM.ForeColor = System.Drawing.Color.Black
        Me.lbl_CPM.Location = New System.Drawing.Point(76, 41)
        Me.lbl_CPM.Name = "lbl_CPM"
        Me.lbl_CPM.Size = New System.Drawing.Size(65, 17)
        Me.lbl_CPM.TabIndex = 10
        Me.lbl_CPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CPM
        '
        Me.Label_CPM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CPM.ForeColor = System.Drawing.Color.Black
        Me.Label_CPM.Location = New System.Drawing.Point(9, 43)
        Me.Label_CPM.Name = "Label_CPM"
        Me.Label_CPM.Size = New System.Drawing.Size(66, 13)
        Me.Label_CPM.TabIndex = 25
        Me.Label_CPM.Text = "CPM"
        '
        'lbl_CPS
        '
        Me.lbl_CPS.BackColor = System.Drawing.Color.MintCream
        Me.lbl_CPS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_CPS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CPS.ForeColor = System.Drawing.Color.Black
        Me.lbl_CPS.Location = New System.Drawing.Point(76, 20)
        Me.lbl_CPS.Name = "lbl_CPS"
        Me.lbl_CPS.Size = New System.Drawing.Size(65, 17)
        Me.lbl_CPS.TabIndex = 9
        Me.lbl_CPS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CPS
        '
        Me.Label_CPS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CPS.ForeColor = System.Drawing.Color.Black
        Me.Label_CPS.Location = New System.Drawing.Point(9, 22)
        Me.Label_CPS.Name = "Label_CPS"
        Me.Label_CPS.Size = New System.Drawing.Size(67, 13)
        Me.Label_CPS.TabIndex = 23
        Me.Label_CPS.Text = "CPS"
        '
        'GroupBox_RadiationPlot
        '
        Me.GroupBox_RadiationPlot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_RadiationPlot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GroupBox_RadiationPlot.Controls.Add(Me.lbl_Time)
        Me.GroupBox_RadiationPlot.Controls.Add(Me.pbox_ScrollingScope)
        Me.GroupBox_RadiationPlot.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_RadiationPlot.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_RadiationPlot.Location = New System.Drawing.Point(173, 53)
        Me.GroupBox_RadiationPlot.Name = "GroupBox_RadiationPlot"
        Me.GroupBox_RadiationPlot.Size = New System.Drawing.Size(354, 332)
        Me.GroupBox_RadiationPlot.TabIndex = 151
        Me.GroupBox_RadiationPlot.TabStop = False
        Me.GroupBox_RadiationPlot.Text = "Radiation plot ( uS/h )"
        '
        'lbl_Time
        '
        Me.lbl_Time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Time.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lbl_Time.ForeColor = System.Drawing.Color.Navy
        Me.lbl_Time.Location = New System.Drawing.Point(207, 0)
        Me.lbl_Time.Name = "lbl_Time"
        Me.lbl_Time.Size = New System.Drawing.Size(139, 19)
        Me.lbl_Time.TabIndex = 155
        Me.lbl_Time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbox_ScrollingScope
        '
        Me.pbox_ScrollingScope.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbox_ScrollingScope.BackColor = System.Drawing.Color.AliceBlue
        Me.pbox_ScrollingScope.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbox_ScrollingScope.Location = New System.Drawing.Point(8, 22)
        Me.pbox_ScrollingScope.Name = "pbox_ScrollingScope"
        Me.pbox_ScrollingScope.Size = New System.Drawing.Size(338, 302)
        Me.pbox_ScrollingScope.TabIndex = 154
        Me.pbox_ScrollingScope.TabStop = False
        '
        'GroupBox_SensorProps
        '
        Me.GroupBox_SensorProps.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_SensorProps.Controls.Add(Me.cmb_SensorType)
        Me.GroupBox_SensorProps.Controls.Add(Me.Label_Sens)
        Me.GroupBox_SensorProps.Controls.Add(Me.Label_SensorType)
        Me.GroupBox_SensorProps.Controls.Add(Me.txt_TubeDeadTime)
        Me.GroupBox_SensorProps.Controls.Add(Me.Label_DeadTime)
        Me.GroupBox_SensorProps.Controls.Add(Me.txt_TubeBkg)
        Me.GroupBox_SensorProps.Controls.Add(Me.Label_Background)
        Me.GroupBox_SensorProps.Controls.Add(Me.txt_TubeSens)
        Me.GroupBox_SensorProps.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_SensorProps.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_SensorProps.Location = New System.Drawing.Point(4, 5)
        Me.GroupBox_SensorProps.Name = "GroupBox_SensorProps"
        Me.GroupBox_SensorProps.Size = New System.Drawing.Size(152, 107)
        Me.GroupBox_SensorProps.TabIndex = 4
        Me.GroupBox_SensorProps.TabStop = False
        Me.GroupBox_SensorProps.Text = "Sensor props"
        '
        'cmb_SensorType
        '
        Me.cmb_SensorType.ArrowButtonColor = System.Drawing.Color.Transparent
        Me.cmb_SensorType.ArrowColor = System.Drawing.Color.Transparent
        Me.cmb_SensorType.BackColor = System.Drawing.Color.MintCream
        Me.cmb_SensorType.BackColor_Focused = System.Drawing.Color.MintCream
        Me.cmb_SensorType.BackColor_Over = System.Drawing.Color.Moccasin
        Me.cmb_SensorType.BorderColor = System.Drawing.Color.PowderBlue
        Me.cmb_SensorType.BorderSize = 1
        Me.cmb_SensorType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb_SensorType.DropDown_BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_SensorType.DropDown_BackSelected = System.Drawing.Color.LightBlue
        Me.cmb_SensorType.DropDown_BorderColor = System.Drawing.Color.Gainsboro
        Me.cmb_SensorType.DropDown_ForeColor = System.Drawing.Color.Black
        Me.cmb_SensorType.DropDown_ForeSelected = System.Drawing.Color.Black
        Me.cmb_SensorType.DropDownHeight = 500
        Me.cmb_SensorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_SensorType.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmb_SensorType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_SensorType.ForeColor = System.Drawing.Color.Black
        Me.cmb_SensorType.IntegralHeight = False
        Me.cmb_SensorType.ItemHeight = 12
        Me.cmb_SensorType.Items.AddRange(New Object() {"Geiger", "Counter", "IonChamber"})
        Me.cmb_SensorType.Location = New System.Drawing.Point(76, 21)
        Me.cmb_SensorType.Name = "cmb_SensorType"
        Me.cmb_SensorType.ShadowColor = System.Drawing.Color.Transparent
        Me.cmb_SensorType.Size = New System.Drawing.Size(70, 18)
        Me.cmb_SensorType.TabIndex = 128
        Me.cmb_SensorType.TabStop = False
        Me.cmb_SensorType.TextPosition = 4
        '
        'Label_SensorType
        '
        Me.Label_SensorType.AutoSize = True
        Me.Label_SensorType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SensorType.ForeColor = System.Drawing.Color.Black
        Me.Label_SensorType.Location = New System.Drawing.Point(9, 23)
        Me.Label_SensorType.Name = "Label_SensorType"
        Me.Label_SensorType.Size = New System.Drawing.Size(65, 13)
        Me.Label_SensorType.TabIndex = 126
        Me.Label_SensorType.Text = "Sensor type"
        '
        'txt_TubeDeadTime
        '
        Me.txt_TubeDeadTime.ArrowsIncrement = 1
        Me.txt_TubeDeadTime.BackColor = System.Drawing.Color.MintCream
        Me.txt_TubeDeadTime.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_TubeDeadTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_TubeDeadTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_TubeDeadTime.ForeColor = System.Drawing.Color.Black
        Me.txt_TubeDeadTime.Increment = 0.3
        Me.txt_TubeDeadTime.Location = New System.Drawing.Point(96, 82)
        Me.txt_TubeDeadTime.MaxLength = 5
        Me.txt_TubeDeadTime.MaxValue = 999999
        Me.txt_TubeDeadTime.MinValue = 0
        Me.txt_TubeDeadTime.Name = "txt_TubeDeadTime"
        Me.txt_TubeDeadTime.NumericValue = 0
        Me.txt_TubeDeadTime.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_TubeDeadTime.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_TubeDeadTime.RoundingStep = 0
        Me.txt_TubeDeadTime.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_TubeDeadTime.Size = New System.Drawing.Size(49, 16)
        Me.txt_TubeDeadTime.TabIndex = 125
        Me.txt_TubeDeadTime.Text = "0"
        Me.txt_TubeDeadTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_DeadTime
        '
        Me.Label_DeadTime.AutoSize = True
        Me.Label_DeadTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DeadTime.ForeColor = System.Drawing.Color.Black
        Me.Label_DeadTime.Location = New System.Drawing.Point(9, 84)
        Me.Label_DeadTime.Name = "Label_DeadTime"
        Me.Label_DeadTime.Size = New System.Drawing.Size(84, 13)
        Me.Label_DeadTime.TabIndex = 124
        Me.Label_DeadTime.Text = "Dead time  uSec"
        '
        'txt_TubeBkg
        '
        Me.txt_TubeBkg.ArrowsIncrement = 1.0E-02
        Me.txt_TubeBkg.BackColor = System.Drawing.Color.MintCream
        Me.txt_TubeBkg.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_TubeBkg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_TubeBkg.Decimals = 2
        Me.txt_TubeBkg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_TubeBkg.ForeColor = System.Drawing.Color.Black
        Me.txt_TubeBkg.Increment = 3.0E-03
        Me.txt_TubeBkg.Location = New System.Drawing.Point(96, 62)
        Me.txt_TubeBkg.MaxLength = 5
        Me.txt_TubeBkg.MaxValue = 9999
        Me.txt_TubeBkg.MinValue = 0
        Me.txt_TubeBkg.Name = "txt_TubeBkg"
        Me.txt_TubeBkg.NumericValue = 0.2
        Me.txt_TubeBkg.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_TubeBkg.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_TubeBkg.RoundingStep = 0.0!
        Me.txt_TubeBkg.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_TubeBkg.Size = New System.Drawing.Size(49, 16)
        Me.txt_TubeBkg.TabIndex = 12
        Me.txt_TubeBkg.Text = "0.20"
        Me.txt_TubeBkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Background
        '
        Me.Label_Background.AutoSize = True
        Me.Label_Background.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Background.ForeColor = System.Drawing.Color.Black
        Me.Label_Background.Location = New System.Drawing.Point(9, 64)
        Me.Label_Background.Name = "Label_Background"
        Me.Label_Background.Size = New System.Drawing.Size(85, 13)
        Me.Label_Background.TabIndex = 123
        Me.Label_Background.Text = "Background CPS"
        '
        'lbl_Counts
        '
        Me.lbl_Counts.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Counts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Counts.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Counts.ForeColor = System.Drawing.Color.Black
        Me.lbl_Counts.Location = New System.Drawing.Point(88, 63)
        Me.lbl_Counts.Name = "lbl_Counts"
        Me.lbl_Counts.Size = New System.Drawing.Size(53, 17)
        Me.lbl_Counts.TabIndex = 8
        Me.lbl_Counts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TotalCounts
        '
        Me.Label_TotalCounts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TotalCounts.ForeColor = System.Drawing.Color.Black
        Me.Label_TotalCounts.Location = New System.Drawing.Point(9, 65)
        Me.Label_TotalCounts.Name = "Label_TotalCounts"
        Me.Label_TotalCounts.Size = New System.Drawing.Size(79, 13)
        Me.Label_TotalCounts.TabIndex = 124
        Me.Label_TotalCounts.Text = "Total counts"
        '
        'GroupBox_Counts
        '
        Me.GroupBox_Counts.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GroupBox_Counts.Controls.Add(Me.Label_TotalSeconds)
        Me.GroupBox_Counts.Controls.Add(Me.lbl_TotalSeconds)
        Me.GroupBox_Counts.Controls.Add(Me.lbl_Counts)
        Me.GroupBox_Counts.Controls.Add(Me.Label_CPS)
        Me.GroupBox_Counts.Controls.Add(Me.Label_TotalCounts)
        Me.GroupBox_Counts.Controls.Add(Me.Label_CPM)
        Me.GroupBox_Counts.Controls.Add(Me.lbl_CPS)
        Me.GroupBox_Counts.Controls.Add(Me.lbl_CPM)
        Me.GroupBox_Counts.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Counts.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_Counts.Location = New System.Drawing.Point(4, 96)
        Me.GroupBox_Counts.Name = "GroupBox_Counts"
        Me.GroupBox_Counts.Size = New System.Drawing.Size(152, 108)
        Me.GroupBox_Counts.TabIndex = 3
        Me.GroupBox_Counts.TabStop = False
        Me.GroupBox_Counts.Text = "Counts"
        '
        'lbl_TotalSeconds
        '
        Me.lbl_TotalSeconds.BackColor = System.Drawing.Color.MintCream
        Me.lbl_TotalSeconds.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_TotalSeconds.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TotalSeconds.ForeColor = System.Drawing.Color.Black
        Me.lbl_TotalSeconds.Location = New System.Drawing.Point(88, 84)
        Me.lbl_TotalSeconds.Name = "lbl_TotalSeconds"
        Me.lbl_TotalSeconds.Size = New System.Drawing.Size(53, 17)
        Me.lbl_TotalSeconds.TabIndex = 125
        Me.lbl_TotalSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_Sounds
        '
        Me.GroupBox_Sounds.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_Sounds.Controls.Add(Me.txt_AlarmLevel)
        Me.GroupBox_Sounds.Controls.Add(Me.Label_AlarmLevel)
        Me.GroupBox_Sounds.Controls.Add(Me.txt_AlarmFrequency)
        Me.GroupBox_Sounds.Controls.Add(Me.Label_AlarmFrequency)
        Me.GroupBox_Sounds.Controls.Add(Me.txt_AlarmVolume)
        Me.GroupBox_Sounds.Controls.Add(Me.Label_AlarmVolume)
        Me.GroupBox_Sounds.Controls.Add(Me.txt_ClickFrequency)
        Me.GroupBox_Sounds.Controls.Add(Me.Label_ClickFrequency)
        Me.GroupBox_Sounds.Controls.Add(Me.txt_ClickVolume)
        Me.GroupBox_Sounds.Controls.Add(Me.Label_ClickVolume)
        Me.GroupBox_Sounds.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Sounds.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_Sounds.Location = New System.Drawing.Point(4, 184)
        Me.GroupBox_Sounds.Name = "GroupBox_Sounds"
        Me.GroupBox_Sounds.Size = New System.Drawing.Size(152, 119)
        Me.GroupBox_Sounds.TabIndex = 152
        Me.GroupBox_Sounds.TabStop = False
        Me.GroupBox_Sounds.Text = "Sounds"
        '
        'txt_AlarmLevel
        '
        Me.txt_AlarmLevel.ArrowsIncrement = 1.0E-02
        Me.txt_AlarmLevel.BackColor = System.Drawing.Color.MintCream
        Me.txt_AlarmLevel.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_AlarmLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_AlarmLevel.Decimals = 2
        Me.txt_AlarmLevel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AlarmLevel.ForeColor = System.Drawing.Color.Black
        Me.txt_AlarmLevel.Increment = 1.0E-02
        Me.txt_AlarmLevel.Location = New System.Drawing.Point(101, 96)
        Me.txt_AlarmLevel.MaxLength = 7
        Me.txt_AlarmLevel.MaxValue = 9999
        Me.txt_AlarmLevel.MinValue = 1.0E-02
        Me.txt_AlarmLevel.Name = "txt_AlarmLevel"
        Me.txt_AlarmLevel.NumericValue = 10
        Me.txt_AlarmLevel.NumericValueInteger = 10
        Me.txt_AlarmLevel.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_AlarmLevel.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_AlarmLevel.RoundingStep = 0.0!
        Me.txt_AlarmLevel.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_AlarmLevel.Size = New System.Drawing.Size(42, 16)
        Me.txt_AlarmLevel.TabIndex = 135
        Me.txt_AlarmLevel.Text = "10"
        Me.txt_AlarmLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_AlarmLevel
        '
        Me.Label_AlarmLevel.AutoSize = True
        Me.Label_AlarmLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AlarmLevel.ForeColor = System.Drawing.Color.Black
        Me.Label_AlarmLevel.Location = New System.Drawing.Point(9, 98)
        Me.Label_AlarmLevel.Name = "Label_AlarmLevel"
        Me.Label_AlarmLevel.Size = New System.Drawing.Size(84, 13)
        Me.Label_AlarmLevel.TabIndex = 134
        Me.Label_AlarmLevel.Text = "Alarm level uS/h"
        '
        'txt_AlarmFrequency
        '
        Me.txt_AlarmFrequency.ArrowsIncrement = 1
        Me.txt_AlarmFrequency.BackColor = System.Drawing.Color.MintCream
        Me.txt_AlarmFrequency.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_AlarmFrequency.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_AlarmFrequency.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AlarmFrequency.ForeColor = System.Drawing.Color.Black
        Me.txt_AlarmFrequency.Increment = 0.3
        Me.txt_AlarmFrequency.Location = New System.Drawing.Point(101, 78)
        Me.txt_AlarmFrequency.MaxLength = 3
        Me.txt_AlarmFrequency.MaxValue = 40
        Me.txt_AlarmFrequency.MinValue = 1
        Me.txt_AlarmFrequency.Name = "txt_AlarmFrequency"
        Me.txt_AlarmFrequency.NumericValue = 10
        Me.txt_AlarmFrequency.NumericValueInteger = 10
        Me.txt_AlarmFrequency.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_AlarmFrequency.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_AlarmFrequency.RoundingStep = 0.0!
        Me.txt_AlarmFrequency.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_AlarmFrequency.Size = New System.Drawing.Size(42, 16)
        Me.txt_AlarmFrequency.TabIndex = 133
        Me.txt_AlarmFrequency.Text = "10"
        Me.txt_AlarmFrequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_AlarmFrequency
        '
        Me.Label_AlarmFrequency.AutoSize = True
        Me.Label_AlarmFrequency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AlarmFrequency.ForeColor = System.Drawing.Color.Black
        Me.Label_AlarmFrequency.Location = New System.Drawing.Point(9, 80)
        Me.Label_AlarmFrequency.Name = "Label_AlarmFrequency"
        Me.Label_AlarmFrequency.Size = New System.Drawing.Size(86, 13)
        Me.Label_AlarmFrequency.TabIndex = 132
        Me.Label_AlarmFrequency.Text = "Alarm frequency"
        '
        'txt_AlarmVolume
        '
        Me.txt_AlarmVolume.ArrowsIncrement = 1
        Me.txt_AlarmVolume.BackColor = System.Drawing.Color.MintCream
        Me.txt_AlarmVolume.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_AlarmVolume.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_AlarmVolume.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AlarmVolume.ForeColor = System.Drawing.Color.Black
        Me.txt_AlarmVolume.Increment = 0.3
        Me.txt_AlarmVolume.Location = New System.Drawing.Point(101, 60)
        Me.txt_AlarmVolume.MaxLength = 3
        Me.txt_AlarmVolume.MaxValue = 100
        Me.txt_AlarmVolume.MinValue = 0
        Me.txt_AlarmVolume.Name = "txt_AlarmVolume"
        Me.txt_AlarmVolume.NumericValue = 50
        Me.txt_AlarmVolume.NumericValueInteger = 50
        Me.txt_AlarmVolume.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_AlarmVolume.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_AlarmVolume.RoundingStep = 0.0!
        Me.txt_AlarmVolume.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_AlarmVolume.Size = New System.Drawing.Size(42, 16)
        Me.txt_AlarmVolume.TabIndex = 131
        Me.txt_AlarmVolume.Text = "50"
        Me.txt_AlarmVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_AlarmVolume
        '
        Me.Label_AlarmVolume.AutoSize = True
        Me.Label_AlarmVolume.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AlarmVolume.ForeColor = System.Drawing.Color.Black
        Me.Label_AlarmVolume.Location = New System.Drawing.Point(9, 62)
        Me.Label_AlarmVolume.Name = "Label_AlarmVolume"
        Me.Label_AlarmVolume.Size = New System.Drawing.Size(71, 13)
        Me.Label_AlarmVolume.TabIndex = 130
        Me.Label_AlarmVolume.Text = "Alarm volume"
        '
        'txt_ClickFrequency
        '
        Me.txt_ClickFrequency.ArrowsIncrement = 1
        Me.txt_ClickFrequency.BackColor = System.Drawing.Color.MintCream
        Me.txt_ClickFrequency.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_ClickFrequency.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ClickFrequency.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ClickFrequency.ForeColor = System.Drawing.Color.Black
        Me.txt_ClickFrequency.Increment = 0.3
        Me.txt_ClickFrequency.Location = New System.Drawing.Point(101, 37)
        Me.txt_ClickFrequency.MaxLength = 3
        Me.txt_ClickFrequency.MaxValue = 80
        Me.txt_ClickFrequency.MinValue = 5
        Me.txt_ClickFrequency.Name = "txt_ClickFrequency"
        Me.txt_ClickFrequency.NumericValue = 30
        Me.txt_ClickFrequency.NumericValueInteger = 30
        Me.txt_ClickFrequency.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_ClickFrequency.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_ClickFrequency.RoundingStep = 0.0!
        Me.txt_ClickFrequency.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_ClickFrequency.Size = New System.Drawing.Size(42, 16)
        Me.txt_ClickFrequency.TabIndex = 129
        Me.txt_ClickFrequency.Text = "30"
        Me.txt_ClickFrequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ClickFrequency
        '
        Me.Label_ClickFrequency.AutoSize = True
        Me.Label_ClickFrequency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ClickFrequency.ForeColor = System.Drawing.Color.Black
        Me.Label_ClickFrequency.Location = New System.Drawing.Point(9, 39)
        Me.Label_ClickFrequency.Name = "Label_ClickFrequency"
        Me.Label_ClickFrequency.Size = New System.Drawing.Size(80, 13)
        Me.Label_ClickFrequency.TabIndex = 128
        Me.Label_ClickFrequency.Text = "Click frequency"
        '
        'txt_ClickVolume
        '
        Me.txt_ClickVolume.ArrowsIncrement = 1
        Me.txt_ClickVolume.BackColor = System.Drawing.Color.MintCream
        Me.txt_ClickVolume.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_ClickVolume.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ClickVolume.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ClickVolume.ForeColor = System.Drawing.Color.Black
        Me.txt_ClickVolume.Increment = 0.3
        Me.txt_ClickVolume.Location = New System.Drawing.Point(101, 19)
        Me.txt_ClickVolume.MaxLength = 3
        Me.txt_ClickVolume.MaxValue = 100
        Me.txt_ClickVolume.MinValue = 0
        Me.txt_ClickVolume.Name = "txt_ClickVolume"
        Me.txt_ClickVolume.NumericValue = 50
        Me.txt_ClickVolume.NumericValueInteger = 50
        Me.txt_ClickVolume.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_ClickVolume.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_ClickVolume.RoundingStep = 0.0!
        Me.txt_ClickVolume.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_ClickVolume.Size = New System.Drawing.Size(42, 16)
        Me.txt_ClickVolume.TabIndex = 127
        Me.txt_ClickVolume.Text = "50"
        Me.txt_ClickVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ClickVolume
        '
        Me.Label_ClickVolume.AutoSize = True
        Me.Label_ClickVolume.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ClickVolume.ForeColor = System.Drawing.Color.Black
        Me.Label_ClickVolume.Location = New System.Drawing.Point(9, 21)
        Me.Label_ClickVolume.Name = "Label_ClickVolume"
        Me.Label_ClickVolume.Size = New System.Drawing.Size(65, 13)
        Me.Label_ClickVolume.TabIndex = 126
        Me.Label_ClickVolume.Text = "Click volume"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File, Me.Menu_Tools, Me.Menu_SensorType, Me.Menu_Language, Me.Menu_Help, Me.Menu_About})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(532, 24)
        Me.MenuStrip1.TabIndex = 153
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Menu_File
        '
        Me.Menu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File_LoadConfiguration, Me.Menu_File_SaveConfigurationAs, Me.ToolStripSeparator8, Me.Menu_File_SaveImage, Me.Menu_File_SavePlotImage, Me.ToolStripSeparator4, Me.Menu_File_Exit})
        Me.Menu_File.Name = "Menu_File"
        Me.Menu_File.Size = New System.Drawing.Size(35, 20)
        Me.Menu_File.Text = "File"
        '
        'Menu_File_LoadConfiguration
        '
        Me.Menu_File_LoadConfiguration.Image = CType(resources.GetObject("Menu_File_LoadConfiguration.Image"), System.Drawing.Image)
        Me.Menu_File_LoadConfiguration.Name = "Menu_File_LoadConfiguration"
        Me.Menu_File_LoadConfiguration.Size = New System.Drawing.Size(189, 22)
        Me.Menu_File_LoadConfiguration.Text = "Load configuration"
        '
        'Menu_File_SaveConfigurationAs
        '
        Me.Menu_File_SaveConfigurationAs.Image = CType(resources.GetObject("Menu_File_SaveConfigurationAs.Image"), System.Drawing.Image)
        Me.Menu_File_SaveConfigurationAs.Name = "Menu_File_SaveConfigurationAs"
        Me.Menu_File_SaveConfigurationAs.Size = New System.Drawing.Size(189, 22)
        Me.Menu_File_SaveConfigurationAs.Text = "Save configuration as"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(186, 6)
        '
        'Menu_File_SaveImage
        '
        Me.Menu_File_SaveImage.Image = CType(resources.GetObject("Menu_File_SaveImage.Image"), System.Drawing.Image)
        Me.Menu_File_SaveImage.Name = "Menu_File_SaveImage"
        Me.Menu_File_SaveImage.Size = New System.Drawing.Size(189, 22)
        Me.Menu_File_SaveImage.Text = "Save image"
        '
        'Menu_File_SavePlotImage
        '
        Me.Menu_File_SavePlotImage.Image = CType(resources.GetObject("Menu_File_SavePlotImage.Image"), System.Drawing.Image)
        Me.Menu_File_SavePlotImage.Name = "Menu_File_SavePlotImage"
        Me.Menu_File_SavePlotImage.Size = New System.Drawing.Size(189, 22)
        Me.Menu_File_SavePlotImage.Text = "Save plot area image"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(186, 6)
        '
        'Menu_File_Exit
        '
        Me.Menu_File_Exit.Name = "Menu_File_Exit"
        Me.Menu_File_Exit.Size = New System.Drawing.Size(189, 22)
        Me.Menu_File_Exit.Text = "Exit"
        '
        'Menu_Tools
        '
        Me.Menu_Tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Tools_RadiationEnergy, Me.Menu_Tools_ShowAnalogGauge, Me.ToolStripSeparator1, Me.Menu_Tools_SoundDefaults, Me.Menu_Tools_AllParamsDefaults, Me.Menu_Tools_AllSensorDefaults})
        Me.Menu_Tools.Name = "Menu_Tools"
        Me.Menu_Tools.Size = New System.Drawing.Size(44, 20)
        Me.Menu_Tools.Text = "Tools"
        '
        'Menu_Tools_RadiationEnergy
        '
        Me.Menu_Tools_RadiationEnergy.Enabled = False
        Me.Menu_Tools_RadiationEnergy.Name = "Menu_Tools_RadiationEnergy"
        Me.Menu_Tools_RadiationEnergy.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Tools_RadiationEnergy.Text = "Radiation Energy and Materials"
        '
        'Menu_Tools_ShowAnalogGauge
        '
        Me.Menu_Tools_ShowAnalogGauge.Name = "Menu_Tools_ShowAnalogGauge"
        Me.Menu_Tools_ShowAnalogGauge.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Tools_ShowAnalogGauge.Text = "Show analog gauge"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(241, 6)
        '
        'Menu_Tools_SoundDefaults
        '
        Me.Menu_Tools_SoundDefaults.Name = "Menu_Tools_SoundDefaults"
        Me.Menu_Tools_SoundDefaults.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Tools_SoundDefaults.Text = "Sound defaults"
        '
        'Menu_Tools_AllParamsDefaults
        '
        Me.Menu_Tools_AllParamsDefaults.Name = "Menu_Tools_AllParamsDefaults"
        Me.Menu_Tools_AllParamsDefaults.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Tools_AllParamsDefaults.Text = "All params to factory defaults"
        '
        'Menu_Tools_AllSensorDefaults
        '
        Me.Menu_Tools_AllSensorDefaults.Name = "Menu_Tools_AllSensorDefaults"
        Me.Menu_Tools_AllSensorDefaults.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Tools_AllSensorDefaults.Text = "All sensor data to factory default"
        '
        'Menu_SensorType
        '
        Me.Menu_SensorType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Defaults_Sensor_LND7312, Me.Menu_Defaults_Sensor_LND712, Me.Menu_Defaults_Sensor_2xSBM20, Me.Menu_Defaults_Sensor_SBM20, Me.Menu_Defaults_Sensor_STS5, Me.Menu_Defaults_Sensor_SI29BG, Me.Menu_Defaults_Sensor_2xBPW34, Me.Menu_Defaults_Sensor_1xBPW34})
        Me.Menu_SensorType.Name = "Menu_SensorType"
        Me.Menu_SensorType.Size = New System.Drawing.Size(77, 20)
        Me.Menu_SensorType.Text = "Sensor type"
        '
        'Menu_Defaults_Sensor_LND7312
        '
        Me.Menu_Defaults_Sensor_LND7312.Name = "Menu_Defaults_Sensor_LND7312"
        Me.Menu_Defaults_Sensor_LND7312.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_LND7312.Text = "Geiger tube LND-7312"
        '
        'Menu_Defaults_Sensor_LND712
        '
        Me.Menu_Defaults_Sensor_LND712.Name = "Menu_Defaults_Sensor_LND712"
        Me.Menu_Defaults_Sensor_LND712.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_LND712.Text = "Geiger tube LND-712"
        '
        'Menu_Defaults_Sensor_2xSBM20
        '
        Me.Menu_Defaults_Sensor_2xSBM20.Name = "Menu_Defaults_Sensor_2xSBM20"
        Me.Menu_Defaults_Sensor_2xSBM20.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_2xSBM20.Text = "Geiger tube 2xSBM-20"
        '
        'Menu_Defaults_Sensor_SBM20
        '
        Me.Menu_Defaults_Sensor_SBM20.Name = "Menu_Defaults_Sensor_SBM20"
        Me.Menu_Defaults_Sensor_SBM20.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_SBM20.Text = "Geiger tube SBM-20"
        '
        'Menu_Defaults_Sensor_STS5
        '
        Me.Menu_Defaults_Sensor_STS5.Name = "Menu_Defaults_Sensor_STS5"
        Me.Menu_Defaults_Sensor_STS5.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_STS5.Text = "Geiger tube  STS-5"
        '
        'Menu_Defaults_Sensor_SI29BG
        '
        Me.Menu_Defaults_Sensor_SI29BG.Name = "Menu_Defaults_Sensor_SI29BG"
        Me.Menu_Defaults_Sensor_SI29BG.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_SI29BG.Text = "Geiger tube SI-29BG"
        '
        'Menu_Defaults_Sensor_2xBPW34
        '
        Me.Menu_Defaults_Sensor_2xBPW34.Name = "Menu_Defaults_Sensor_2xBPW34"
        Me.Menu_Defaults_Sensor_2xBPW34.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_2xBPW34.Text = "Pin diodes 2xBPW34"
        '
        'Menu_Defaults_Sensor_1xBPW34
        '
        Me.Menu_Defaults_Sensor_1xBPW34.Name = "Menu_Defaults_Sensor_1xBPW34"
        Me.Menu_Defaults_Sensor_1xBPW34.Size = New System.Drawing.Size(192, 22)
        Me.Menu_Defaults_Sensor_1xBPW34.Text = "Pin diodes 1xBPW34"
        '
        'Menu_Language
        '
        Me.Menu_Language.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Language_English, Me.Menu_Language_Italian, Me.Menu_Language_Francais, Me.Menu_Language_Espanol, Me.Menu_Language_Deutsch})
        Me.Menu_Language.Name = "Menu_Language"
        Me.Menu_Language.Size = New System.Drawing.Size(66, 20)
        Me.Menu_Language.Text = "Language"
        '
        'Menu_Language_English
        '
        Me.Menu_Language_English.Image = CType(resources.GetObject("Menu_Language_English.Image"), System.Drawing.Image)
        Me.Menu_Language_English.Name = "Menu_Language_English"
        Me.Menu_Language_English.Size = New System.Drawing.Size(125, 22)
        Me.Menu_Language_English.Text = "English"
        '
        'Menu_Language_Italian
        '
        Me.Menu_Language_Italian.Image = CType(resources.GetObject("Menu_Language_Italian.Image"), System.Drawing.Image)
        Me.Menu_Language_Italian.Name = "Menu_Language_Italian"
        Me.Menu_Language_Italian.Size = New System.Drawing.Size(125, 22)
        Me.Menu_Language_Italian.Text = "Italiano"
        '
        'Menu_Language_Francais
        '
        Me.Menu_Language_Francais.Image = CType(resources.GetObject("Menu_Language_Francais.Image"), System.Drawing.Image)
        Me.Menu_Language_Francais.Name = "Menu_Language_Francais"
        Me.Menu_Language_Francais.Size = New System.Drawing.Size(125, 22)
        Me.Menu_Language_Francais.Text = "Francais"
        '
        'Menu_Language_Espanol
        '
        Me.Menu_Language_Espanol.Image = CType(resources.GetObject("Menu_Language_Espanol.Image"), System.Drawing.Image)
        Me.Menu_Language_Espanol.Name = "Menu_Language_Espanol"
        Me.Menu_Language_Espanol.Size = New System.Drawing.Size(125, 22)
        Me.Menu_Language_Espanol.Text = "Espanol"
        '
        'Menu_Language_Deutsch
        '
        Me.Menu_Language_Deutsch.Image = CType(resources.GetObject("Menu_Language_Deutsch.Image"), System.Drawing.Image)
        Me.Menu_Language_Deutsch.Name = "Menu_Language_Deutsch"
        Me.Menu_Language_Deutsch.Size = New System.Drawing.Size(125, 22)
        Me.Menu_Language_Deutsch.Text = "Deutsch"
        '
        'Menu_Help
        '
        Me.Menu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Help_ProgramHelp, Me.ToolStripSeparator2, Me.Menu_Help_AmbientalRadiation, Me.Menu_Help_ClinicalEffects, Me.Menu_Help_GeigerTubes, Me.Menu_Help_GeigerTubesCase, Me.Menu_Help_LND7312_Case, Me.Menu_Help_RadioactiveSamples, Me.Menu_Help_RadiationScales, Me.Menu_Help_Isotopes, Me.ToolStripSeparator3, Me.Menu_Help_Procedures, Me.ToolStripSeparator6, Me.Menu_Help_OpenProgramFolder})
        Me.Menu_Help.Name = "Menu_Help"
        Me.Menu_Help.Size = New System.Drawing.Size(40, 20)
        Me.Menu_Help.Text = "Help"
        '
        'Menu_Help_ProgramHelp
        '
        Me.Menu_Help_ProgramHelp.Image = CType(resources.GetObject("Menu_Help_ProgramHelp.Image"), System.Drawing.Image)
        Me.Menu_Help_ProgramHelp.Name = "Menu_Help_ProgramHelp"
        Me.Menu_Help_ProgramHelp.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_ProgramHelp.Text = "Program help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(196, 6)
        '
        'Menu_Help_RadioactiveSamples
        '
        Me.Menu_Help_RadioactiveSamples.Image = CType(resources.GetObject("Menu_Help_RadioactiveSamples.Image"), System.Drawing.Image)
        Me.Menu_Help_RadioactiveSamples.Name = "Menu_Help_RadioactiveSamples"
        Me.Menu_Help_RadioactiveSamples.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_RadioactiveSamples.Text = "Radioactive samples"
        '
        'Menu_Help_RadiationScales
        '
        Me.Menu_Help_RadiationScales.Image = CType(resources.GetObject("Menu_Help_RadiationScales.Image"), System.Drawing.Image)
        Me.Menu_Help_RadiationScales.Name = "Menu_Help_RadiationScales"
        Me.Menu_Help_RadiationScales.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_RadiationScales.Text = "Radiation scales"
        '
        'Menu_Help_AmbientalRadiation
        '
        Me.Menu_Help_AmbientalRadiation.Image = CType(resources.GetObject("Menu_Help_AmbientalRadiation.Image"), System.Drawing.Image)
        Me.Menu_Help_AmbientalRadiation.Name = "Menu_Help_AmbientalRadiation"
        Me.Menu_Help_AmbientalRadiation.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_AmbientalRadiation.Text = "Ambiental radiation"
        '
        'Menu_Help_Isotopes
        '
        Me.Menu_Help_Isotopes.Image = CType(resources.GetObject("Menu_Help_Isotopes.Image"), System.Drawing.Image)
        Me.Menu_Help_Isotopes.Name = "Menu_Help_Isotopes"
        Me.Menu_Help_Isotopes.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_Isotopes.Text = "Isotopes"
        '
        'Menu_Help_ClinicalEffects
        '
        Me.Menu_Help_ClinicalEffects.Image = CType(resources.GetObject("Menu_Help_ClinicalEffects.Image"), System.Drawing.Image)
        Me.Menu_Help_ClinicalEffects.Name = "Menu_Help_ClinicalEffects"
        Me.Menu_Help_ClinicalEffects.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_ClinicalEffects.Text = "Clinical effects"
        '
        'Menu_Help_GeigerTubes
        '
        Me.Menu_Help_GeigerTubes.Image = CType(resources.GetObject("Menu_Help_GeigerTubes.Image"), System.Drawing.Image)
        Me.Menu_Help_GeigerTubes.Name = "Menu_Help_GeigerTubes"
        Me.Menu_Help_GeigerTubes.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_GeigerTubes.Text = "Geiger tubes"
        '
        'Menu_Help_GeigerTubesCase
        '
        Me.Menu_Help_GeigerTubesCase.Image = CType(resources.GetObject("Menu_Help_GeigerTubesCase.Image"), System.Drawing.Image)
        Me.Menu_Help_GeigerTubesCase.Name = "Menu_Help_GeigerTubesCase"
        Me.Menu_Help_GeigerTubesCase.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_GeigerTubesCase.Text = "A case for Geiger tubes"
        '
        'Menu_Help_LND7312_Case
        '
        Me.Menu_Help_LND7312_Case.Image = CType(resources.GetObject("Menu_Help_LND7312_Case.Image"), System.Drawing.Image)
        Me.Menu_Help_LND7312_Case.Name = "Menu_Help_LND7312_Case"
        Me.Menu_Help_LND7312_Case.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_LND7312_Case.Text = "A case for the LND7312"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(196, 6)
        '
        'Menu_Help_Procedures
        '
        Me.Menu_Help_Procedures.Image = CType(resources.GetObject("Menu_Help_Procedures.Image"), System.Drawing.Image)
        Me.Menu_Help_Procedures.Name = "Menu_Help_Procedures"
        Me.Menu_Help_Procedures.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_Procedures.Text = "Procedures"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(196, 6)
        '
        'Menu_Help_OpenProgramFolder
        '
        Me.Menu_Help_OpenProgramFolder.Image = CType(resources.GetObject("Menu_Help_OpenProgramFolder.Image"), System.Drawing.Image)
        Me.Menu_Help_OpenProgramFolder.Name = "Menu_Help_OpenProgramFolder"
        Me.Menu_Help_OpenProgramFolder.Size = New System.Drawing.Size(199, 22)
        Me.Menu_Help_OpenProgramFolder.Text = "Open program folder"
        '
        'Menu_About
        '
        Me.Menu_About.Name = "Menu_About"
        Me.Menu_About.Size = New System.Drawing.Size(48, 20)
        Me.Menu_About.Text = "About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_SaveImage, Me.ToolStripSeparator5, Me.ToolStripButton_Run, Me.ToolStripSeparator7, Me.ToolStripButton_StartMeasure})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(532, 25)
        Me.ToolStrip1.TabIndex = 154
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_SaveImage
        '
        Me.ToolStripButton_SaveImage.Image = CType(resources.GetObject("ToolStripButton_SaveImage.Image"), System.Drawing.Image)
        Me.ToolStripButton_SaveImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_SaveImage.Name = "ToolStripButton_SaveImage"
        Me.ToolStripButton_SaveImage.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripButton_SaveImage.Text = "Save image"
        Me.ToolStripButton_SaveImage.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Run
        '
        Me.ToolStripButton_Run.Checked = True
        Me.ToolStripButton_Run.CheckOnClick = True
        Me.ToolStripButton_Run.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripButton_Run.Image = CType(resources.GetObject("ToolStripButton_Run.Image"), System.Drawing.Image)
        Me.ToolStripButton_Run.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Run.Name = "ToolStripButton_Run"
        Me.ToolStripButton_Run.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripButton_Run.Text = "Run"
        Me.ToolStripButton_Run.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_StartMeasure
        '
        Me.ToolStripButton_StartMeasure.Image = My.Resources.Resources.Radiation
        Me.ToolStripButton_StartMeasure.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_StartMeasure.Name = "ToolStripButton_StartMeasure"
        Me.ToolStripButton_StartMeasure.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripButton_StartMeasure.Text = "Start new measure"
        Me.ToolStripButton_StartMeasure.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_Operation)
        Me.TabControl1.Controls.Add(Me.TabPage_Options)
        Me.TabControl1.Controls.Add(Me.TabPage_LogFile)
        Me.TabControl1.Location = New System.Drawing.Point(2, 53)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(169, 334)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage_Operation
        '
        Me.TabPage_Operation.Controls.Add(Me.GroupBox_RadiationValues)
        Me.TabPage_Operation.Controls.Add(Me.GroupBox_Controls)
        Me.TabPage_Operation.Controls.Add(Me.GroupBox_Counts)
        Me.TabPage_Operation.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Operation.Name = "TabPage_Operation"
        Me.TabPage_Operation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Operation.Size = New System.Drawing.Size(161, 308)
        Me.TabPage_Operation.TabIndex = 0
        Me.TabPage_Operation.Text = "Operation"
        Me.TabPage_Operation.UseVisualStyleBackColor = True
        '
        'TabPage_Options
        '
        Me.TabPage_Options.Controls.Add(Me.GroupBox_SensorProps)
        Me.TabPage_Options.Controls.Add(Me.GroupBox_Sounds)
        Me.TabPage_Options.Controls.Add(Me.GroupBox_InOutSlots)
        Me.TabPage_Options.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Options.Name = "TabPage_Options"
        Me.TabPage_Options.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Options.Size = New System.Drawing.Size(161, 308)
        Me.TabPage_Options.TabIndex = 1
        Me.TabPage_Options.Text = "Options"
        Me.TabPage_Options.UseVisualStyleBackColor = True
        '
        'TabPage_LogFile
        '
        Me.TabPage_LogFile.Controls.Add(Me.GroupBox_LogFile)
        Me.TabPage_LogFile.Controls.Add(Me.GroupBox_ImagesAndFtp)
        Me.TabPage_LogFile.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_LogFile.Name = "TabPage_LogFile"
        Me.TabPage_LogFile.Size = New System.Drawing.Size(161, 308)
        Me.TabPage_LogFile.TabIndex = 2
        Me.TabPage_LogFile.Text = "Logs"
        Me.TabPage_LogFile.UseVisualStyleBackColor = True
        '
        'GroupBox_LogFile
        '
        Me.GroupBox_LogFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_LogFile.Controls.Add(Me.chk_ExportWithHeader)
        Me.GroupBox_LogFile.Controls.Add(Me.lbl_FieldSeparator)
        Me.GroupBox_LogFile.Controls.Add(Me.txt_FieldSeparator)
        Me.GroupBox_LogFile.Controls.Add(Me.lbl_DecimalSeparator)
        Me.GroupBox_LogFile.Controls.Add(Me.txt_DecimalSeparator)
        Me.GroupBox_LogFile.Controls.Add(Me.btn_LogToFile)
        Me.GroupBox_LogFile.Controls.Add(Me.txt_LogToFileTime)
        Me.GroupBox_LogFile.Controls.Add(Me.Label_LogFileTime)
        Me.GroupBox_LogFile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_LogFile.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_LogFile.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox_LogFile.Name = "GroupBox_LogFile"
        Me.GroupBox_LogFile.Size = New System.Drawing.Size(152, 119)
        Me.GroupBox_LogFile.TabIndex = 6
        Me.GroupBox_LogFile.TabStop = False
        Me.GroupBox_LogFile.Text = "Log file"
        '
        'chk_ExportWithHeader
        '
        Me.chk_ExportWithHeader.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_ExportWithHeader.Checked = True
        Me.chk_ExportWithHeader.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_ExportWithHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_ExportWithHeader.ForeColor = System.Drawing.Color.Black
        Me.chk_ExportWithHeader.Location = New System.Drawing.Point(6, 19)
        Me.chk_ExportWithHeader.Name = "chk_ExportWithHeader"
        Me.chk_ExportWithHeader.Size = New System.Drawing.Size(134, 17)
        Me.chk_ExportWithHeader.TabIndex = 149
        Me.chk_ExportWithHeader.Text = "Export with header"
        Me.chk_ExportWithHeader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_ExportWithHeader.UseVisualStyleBackColor = True
        '
        'lbl_FieldSeparator
        '
        Me.lbl_FieldSeparator.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FieldSeparator.ForeColor = System.Drawing.Color.Black
        Me.lbl_FieldSeparator.Location = New System.Drawing.Point(6, 56)
        Me.lbl_FieldSeparator.Name = "lbl_FieldSeparator"
        Me.lbl_FieldSeparator.Size = New System.Drawing.Size(115, 13)
        Me.lbl_FieldSeparator.TabIndex = 148
        Me.lbl_FieldSeparator.Text = "Field separator"
        Me.lbl_FieldSeparator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_FieldSeparator
        '
        Me.txt_FieldSeparator.ArrowsIncrement = 0.0!
        Me.txt_FieldSeparator.BackColor = System.Drawing.Color.MintCream
        Me.txt_FieldSeparator.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_FieldSeparator.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_FieldSeparator.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FieldSeparator.ForeColor = System.Drawing.Color.Black
        Me.txt_FieldSeparator.Increment = 0.0!
        Me.txt_FieldSeparator.Location = New System.Drawing.Point(123, 54)
        Me.txt_FieldSeparator.MaxLength = 1
        Me.txt_FieldSeparator.MaxValue = 0
        Me.txt_FieldSeparator.MinValue = 0
        Me.txt_FieldSeparator.Name = "txt_FieldSeparator"
        Me.txt_FieldSeparator.NumericValue = 0
        Me.txt_FieldSeparator.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_FieldSeparator.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_FieldSeparator.RoundingStep = 0.0!
        Me.txt_FieldSeparator.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_FieldSeparator.Size = New System.Drawing.Size(19, 16)
        Me.txt_FieldSeparator.TabIndex = 147
        Me.txt_FieldSeparator.Text = ","
        Me.txt_FieldSeparator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_DecimalSeparator
        '
        Me.lbl_DecimalSeparator.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DecimalSeparator.ForeColor = System.Drawing.Color.Black
        Me.lbl_DecimalSeparator.Location = New System.Drawing.Point(7, 38)
        Me.lbl_DecimalSeparator.Name = "lbl_DecimalSeparator"
        Me.lbl_DecimalSeparator.Size = New System.Drawing.Size(115, 13)
        Me.lbl_DecimalSeparator.TabIndex = 146
        Me.lbl_DecimalSeparator.Text = "Decimal separator"
        Me.lbl_DecimalSeparator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_DecimalSeparator
        '
        Me.txt_DecimalSeparator.ArrowsIncrement = 0.0!
        Me.txt_DecimalSeparator.BackColor = System.Drawing.Color.MintCream
        Me.txt_DecimalSeparator.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_DecimalSeparator.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_DecimalSeparator.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DecimalSeparator.ForeColor = System.Drawing.Color.Black
        Me.txt_DecimalSeparator.Increment = 0.0!
        Me.txt_DecimalSeparator.Location = New System.Drawing.Point(123, 36)
        Me.txt_DecimalSeparator.MaxLength = 1
        Me.txt_DecimalSeparator.MaxValue = 0
        Me.txt_DecimalSeparator.MinValue = 0
        Me.txt_DecimalSeparator.Name = "txt_DecimalSeparator"
        Me.txt_DecimalSeparator.NumericValue = 0
        Me.txt_DecimalSeparator.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_DecimalSeparator.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_DecimalSeparator.RoundingStep = 0.0!
        Me.txt_DecimalSeparator.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_DecimalSeparator.Size = New System.Drawing.Size(19, 16)
        Me.txt_DecimalSeparator.TabIndex = 145
        Me.txt_DecimalSeparator.Text = "."
        Me.txt_DecimalSeparator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_LogToFile
        '
        Me.btn_LogToFile.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LogToFile.CenterPtTracker = DesignerRectTracker1
        Me.btn_LogToFile.CheckButton = True
        cBlendItems3.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems3.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_LogToFile.ColorFillBlend = cBlendItems3
        cBlendItems4.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems4.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_LogToFile.ColorFillBlendChecked = cBlendItems4
        Me.btn_LogToFile.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_LogToFile.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_LogToFile.Corners.All = CType(4, Short)
        Me.btn_LogToFile.Corners.LowerLeft = CType(4, Short)
        Me.btn_LogToFile.Corners.LowerRight = CType(4, Short)
        Me.btn_LogToFile.Corners.UpperLeft = CType(4, Short)
        Me.btn_LogToFile.Corners.UpperRight = CType(4, Short)
        Me.btn_LogToFile.DimFactorGray = -25
        Me.btn_LogToFile.DimFactorOver = 30
        Me.btn_LogToFile.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LogToFile.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LogToFile.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_LogToFile.FocalPoints.CenterPtY = 0.862069!
        Me.btn_LogToFile.FocalPoints.FocusPtX = 0!
        Me.btn_LogToFile.FocalPoints.FocusPtY = 0!
        Me.btn_LogToFile.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_LogToFile.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_LogToFile.FocalPointsChecked.FocusPtX = 0!
        Me.btn_LogToFile.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LogToFile.FocusPtTracker = DesignerRectTracker2
        Me.btn_LogToFile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LogToFile.Image = Nothing
        Me.btn_LogToFile.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_LogToFile.ImageIndex = 0
        Me.btn_LogToFile.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_LogToFile.Location = New System.Drawing.Point(11, 95)
        Me.btn_LogToFile.Name = "btn_LogToFile"
        Me.btn_LogToFile.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_LogToFile.SideImage = Nothing
        Me.btn_LogToFile.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_LogToFile.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_LogToFile.Size = New System.Drawing.Size(130, 18)
        Me.btn_LogToFile.TabIndex = 80
        Me.btn_LogToFile.Text = "Log to text file"
        Me.btn_LogToFile.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LogToFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_LogToFile.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_LogToFile.TextShadow = System.Drawing.Color.Transparent
        '
        'txt_LogToFileTime
        '
        Me.txt_LogToFileTime.ArrowsIncrement = 1
        Me.txt_LogToFileTime.BackColor = System.Drawing.Color.MintCream
        Me.txt_LogToFileTime.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_LogToFileTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_LogToFileTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LogToFileTime.ForeColor = System.Drawing.Color.Black
        Me.txt_LogToFileTime.Increment = 0.3
        Me.txt_LogToFileTime.Location = New System.Drawing.Point(102, 75)
        Me.txt_LogToFileTime.MaxLength = 5
        Me.txt_LogToFileTime.MaxValue = 600
        Me.txt_LogToFileTime.MinValue = 1
        Me.txt_LogToFileTime.Name = "txt_LogToFileTime"
        Me.txt_LogToFileTime.NumericValue = 10
        Me.txt_LogToFileTime.NumericValueInteger = 10
        Me.txt_LogToFileTime.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_LogToFileTime.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_LogToFileTime.RoundingStep = 0.0!
        Me.txt_LogToFileTime.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_LogToFileTime.Size = New System.Drawing.Size(42, 16)
        Me.txt_LogToFileTime.TabIndex = 11
        Me.txt_LogToFileTime.Text = " 10"
        Me.txt_LogToFileTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_LogFileTime
        '
        Me.Label_LogFileTime.AutoSize = True
        Me.Label_LogFileTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LogFileTime.ForeColor = System.Drawing.Color.Black
        Me.Label_LogFileTime.Location = New System.Drawing.Point(18, 76)
        Me.Label_LogFileTime.Name = "Label_LogFileTime"
        Me.Label_LogFileTime.Size = New System.Drawing.Size(85, 13)
        Me.Label_LogFileTime.TabIndex = 121
        Me.Label_LogFileTime.Text = "Repetition   sec."
        '
        'GroupBox_ImagesAndFtp
        '
        Me.GroupBox_ImagesAndFtp.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.btn_SendDataToHttp)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.cmb_LogImageType)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.Label_ImageFormat)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.btn_SendLogFileToFtp)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.btn_LogChangeNames)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.btn_WebSettings)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.txt_LogToImagesTime)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.Label_LogImagesTime)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.btn_SendImagesToFtp)
        Me.GroupBox_ImagesAndFtp.Controls.Add(Me.btn_LogToImages)
        Me.GroupBox_ImagesAndFtp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_ImagesAndFtp.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox_ImagesAndFtp.Location = New System.Drawing.Point(4, 130)
        Me.GroupBox_ImagesAndFtp.Name = "GroupBox_ImagesAndFtp"
        Me.GroupBox_ImagesAndFtp.Size = New System.Drawing.Size(152, 177)
        Me.GroupBox_ImagesAndFtp.TabIndex = 7
        Me.GroupBox_ImagesAndFtp.TabStop = False
        Me.GroupBox_ImagesAndFtp.Text = "Images - Ftp - Http"
        '
        'btn_SendDataToHttp
        '
        Me.btn_SendDataToHttp.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SendDataToHttp.CenterPtTracker = DesignerRectTracker3
        Me.btn_SendDataToHttp.CheckButton = True
        cBlendItems5.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems5.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_SendDataToHttp.ColorFillBlend = cBlendItems5
        cBlendItems6.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems6.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_SendDataToHttp.ColorFillBlendChecked = cBlendItems6
        Me.btn_SendDataToHttp.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_SendDataToHttp.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_SendDataToHttp.Corners.All = CType(4, Short)
        Me.btn_SendDataToHttp.Corners.LowerLeft = CType(4, Short)
        Me.btn_SendDataToHttp.Corners.LowerRight = CType(4, Short)
        Me.btn_SendDataToHttp.Corners.UpperLeft = CType(4, Short)
        Me.btn_SendDataToHttp.Corners.UpperRight = CType(4, Short)
        Me.btn_SendDataToHttp.DimFactorGray = -10
        Me.btn_SendDataToHttp.DimFactorOver = 30
        Me.btn_SendDataToHttp.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SendDataToHttp.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SendDataToHttp.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_SendDataToHttp.FocalPoints.CenterPtY = 0.862069!
        Me.btn_SendDataToHttp.FocalPoints.FocusPtX = 0!
        Me.btn_SendDataToHttp.FocalPoints.FocusPtY = 0!
        Me.btn_SendDataToHttp.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_SendDataToHttp.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_SendDataToHttp.FocalPointsChecked.FocusPtX = 0!
        Me.btn_SendDataToHttp.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SendDataToHttp.FocusPtTracker = DesignerRectTracker4
        Me.btn_SendDataToHttp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SendDataToHttp.Image = Nothing
        Me.btn_SendDataToHttp.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_SendDataToHttp.ImageIndex = 0
        Me.btn_SendDataToHttp.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_SendDataToHttp.Location = New System.Drawing.Point(11, 132)
        Me.btn_SendDataToHttp.Name = "btn_SendDataToHttp"
        Me.btn_SendDataToHttp.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_SendDataToHttp.SideImage = Nothing
        Me.btn_SendDataToHttp.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_SendDataToHttp.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_SendDataToHttp.Size = New System.Drawing.Size(130, 18)
        Me.btn_SendDataToHttp.TabIndex = 156
        Me.btn_SendDataToHttp.Text = "Send data to HTTP"
        Me.btn_SendDataToHttp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SendDataToHttp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_SendDataToHttp.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_SendDataToHttp.TextShadow = System.Drawing.Color.Transparent
        '
        'cmb_LogImageType
        '
        Me.cmb_LogImageType.ArrowButtonColor = System.Drawing.Color.Transparent
        Me.cmb_LogImageType.ArrowColor = System.Drawing.Color.Transparent
        Me.cmb_LogImageType.BackColor = System.Drawing.Color.MintCream
        Me.cmb_LogImageType.BackColor_Focused = System.Drawing.Color.MintCream
        Me.cmb_LogImageType.BackColor_Over = System.Drawing.Color.Moccasin
        Me.cmb_LogImageType.BorderColor = System.Drawing.Color.PowderBlue
        Me.cmb_LogImageType.BorderSize = 1
        Me.cmb_LogImageType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb_LogImageType.DropDown_BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_LogImageType.DropDown_BackSelected = System.Drawing.Color.LightBlue
        Me.cmb_LogImageType.DropDown_BorderColor = System.Drawing.Color.Gainsboro
        Me.cmb_LogImageType.DropDown_ForeColor = System.Drawing.Color.Black
        Me.cmb_LogImageType.DropDown_ForeSelected = System.Drawing.Color.Black
        Me.cmb_LogImageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_LogImageType.DropDownWidth = 24
        Me.cmb_LogImageType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb_LogImageType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_LogImageType.ForeColor = System.Drawing.Color.Black
        Me.cmb_LogImageType.IntegralHeight = False
        Me.cmb_LogImageType.ItemHeight = 14
        Me.cmb_LogImageType.Items.AddRange(New Object() {"JPG", "PNG", "GIF"})
        Me.cmb_LogImageType.Location = New System.Drawing.Point(107, 34)
        Me.cmb_LogImageType.Name = "cmb_LogImageType"
        Me.cmb_LogImageType.ShadowColor = System.Drawing.Color.Transparent
        Me.cmb_LogImageType.Size = New System.Drawing.Size(34, 20)
        Me.cmb_LogImageType.TabIndex = 220
        Me.cmb_LogImageType.TextPosition = 4
        '
        'Label_ImageFormat
        '
        Me.Label_ImageFormat.AutoSize = True
        Me.Label_ImageFormat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ImageFormat.ForeColor = System.Drawing.Color.Black
        Me.Label_ImageFormat.Location = New System.Drawing.Point(15, 37)
        Me.Label_ImageFormat.Name = "Label_ImageFormat"
        Me.Label_ImageFormat.Size = New System.Drawing.Size(72, 13)
        Me.Label_ImageFormat.TabIndex = 127
        Me.Label_ImageFormat.Text = "Image format"
        '
        'btn_SendLogFileToFtp
        '
        Me.btn_SendLogFileToFtp.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker5.IsActive = False
        DesignerRectTracker5.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker5.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SendLogFileToFtp.CenterPtTracker = DesignerRectTracker5
        Me.btn_SendLogFileToFtp.CheckButton = True
        cBlendItems7.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems7.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_SendLogFileToFtp.ColorFillBlend = cBlendItems7
        cBlendItems8.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems8.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_SendLogFileToFtp.ColorFillBlendChecked = cBlendItems8
        Me.btn_SendLogFileToFtp.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_SendLogFileToFtp.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_SendLogFileToFtp.Corners.All = CType(4, Short)
        Me.btn_SendLogFileToFtp.Corners.LowerLeft = CType(4, Short)
        Me.btn_SendLogFileToFtp.Corners.LowerRight = CType(4, Short)
        Me.btn_SendLogFileToFtp.Corners.UpperLeft = CType(4, Short)
        Me.btn_SendLogFileToFtp.Corners.UpperRight = CType(4, Short)
        Me.btn_SendLogFileToFtp.DimFactorGray = -10
        Me.btn_SendLogFileToFtp.DimFactorOver = 30
        Me.btn_SendLogFileToFtp.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SendLogFileToFtp.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SendLogFileToFtp.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_SendLogFileToFtp.FocalPoints.CenterPtY = 0.862069!
        Me.btn_SendLogFileToFtp.FocalPoints.FocusPtX = 0!
        Me.btn_SendLogFileToFtp.FocalPoints.FocusPtY = 0!
        Me.btn_SendLogFileToFtp.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_SendLogFileToFtp.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_SendLogFileToFtp.FocalPointsChecked.FocusPtX = 0!
        Me.btn_SendLogFileToFtp.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker6.IsActive = False
        DesignerRectTracker6.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker6.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SendLogFileToFtp.FocusPtTracker = DesignerRectTracker6
        Me.btn_SendLogFileToFtp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SendLogFileToFtp.Image = Nothing
        Me.btn_SendLogFileToFtp.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_SendLogFileToFtp.ImageIndex = 0
        Me.btn_SendLogFileToFtp.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_SendLogFileToFtp.Location = New System.Drawing.Point(11, 113)
        Me.btn_SendLogFileToFtp.Name = "btn_SendLogFileToFtp"
        Me.btn_SendLogFileToFtp.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_SendLogFileToFtp.SideImage = Nothing
        Me.btn_SendLogFileToFtp.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_SendLogFileToFtp.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_SendLogFileToFtp.Size = New System.Drawing.Size(130, 18)
        Me.btn_SendLogFileToFtp.TabIndex = 126
        Me.btn_SendLogFileToFtp.Text = "Send log file to FTP"
        Me.btn_SendLogFileToFtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SendLogFileToFtp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_SendLogFileToFtp.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_SendLogFileToFtp.TextShadow = System.Drawing.Color.Transparent
        '
        'btn_LogChangeNames
        '
        Me.btn_LogChangeNames.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker7.IsActive = False
        DesignerRectTracker7.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker7.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LogChangeNames.CenterPtTracker = DesignerRectTracker7
        Me.btn_LogChangeNames.CheckButton = True
        cBlendItems9.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems9.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_LogChangeNames.ColorFillBlend = cBlendItems9
        cBlendItems10.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems10.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_LogChangeNames.ColorFillBlendChecked = cBlendItems10
        Me.btn_LogChangeNames.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_LogChangeNames.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_LogChangeNames.Corners.All = CType(4, Short)
        Me.btn_LogChangeNames.Corners.LowerLeft = CType(4, Short)
        Me.btn_LogChangeNames.Corners.LowerRight = CType(4, Short)
        Me.btn_LogChangeNames.Corners.UpperLeft = CType(4, Short)
        Me.btn_LogChangeNames.Corners.UpperRight = CType(4, Short)
        Me.btn_LogChangeNames.DimFactorGray = -10
        Me.btn_LogChangeNames.DimFactorOver = 30
        Me.btn_LogChangeNames.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LogChangeNames.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LogChangeNames.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_LogChangeNames.FocalPoints.CenterPtY = 0.862069!
        Me.btn_LogChangeNames.FocalPoints.FocusPtX = 0!
        Me.btn_LogChangeNames.FocalPoints.FocusPtY = 0!
        Me.btn_LogChangeNames.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_LogChangeNames.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_LogChangeNames.FocalPointsChecked.FocusPtX = 0!
        Me.btn_LogChangeNames.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker8.IsActive = False
        DesignerRectTracker8.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker8.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LogChangeNames.FocusPtTracker = DesignerRectTracker8
        Me.btn_LogChangeNames.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LogChangeNames.Image = Nothing
        Me.btn_LogChangeNames.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_LogChangeNames.ImageIndex = 0
        Me.btn_LogChangeNames.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_LogChangeNames.Location = New System.Drawing.Point(11, 74)
        Me.btn_LogChangeNames.Name = "btn_LogChangeNames"
        Me.btn_LogChangeNames.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_LogChangeNames.SideImage = Nothing
        Me.btn_LogChangeNames.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_LogChangeNames.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_LogChangeNames.Size = New System.Drawing.Size(130, 18)
        Me.btn_LogChangeNames.TabIndex = 125
        Me.btn_LogChangeNames.Text = "Change img. names"
        Me.btn_LogChangeNames.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LogChangeNames.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_LogChangeNames.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_LogChangeNames.TextShadow = System.Drawing.Color.Transparent
        '
        'btn_WebSettings
        '
        Me.btn_WebSettings.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker9.IsActive = False
        DesignerRectTracker9.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker9.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_WebSettings.CenterPtTracker = DesignerRectTracker9
        cBlendItems11.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems11.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_WebSettings.ColorFillBlend = cBlendItems11
        cBlendItems12.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems12.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_WebSettings.ColorFillBlendChecked = cBlendItems12
        Me.btn_WebSettings.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_WebSettings.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_WebSettings.Corners.All = CType(4, Short)
        Me.btn_WebSettings.Corners.LowerLeft = CType(4, Short)
        Me.btn_WebSettings.Corners.LowerRight = CType(4, Short)
        Me.btn_WebSettings.Corners.UpperLeft = CType(4, Short)
        Me.btn_WebSettings.Corners.UpperRight = CType(4, Short)
        Me.btn_WebSettings.DimFactorGray = -10
        Me.btn_WebSettings.DimFactorOver = 30
        Me.btn_WebSettings.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_WebSettings.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_WebSettings.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_WebSettings.FocalPoints.CenterPtY = 0.862069!
        Me.btn_WebSettings.FocalPoints.FocusPtX = 0!
        Me.btn_WebSettings.FocalPoints.FocusPtY = 0!
        Me.btn_WebSettings.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_WebSettings.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_WebSettings.FocalPointsChecked.FocusPtX = 0!
        Me.btn_WebSettings.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker10.IsActive = False
        DesignerRectTracker10.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker10.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_WebSettings.FocusPtTracker = DesignerRectTracker10
        Me.btn_WebSettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_WebSettings.Image = Nothing
        Me.btn_WebSettings.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_WebSettings.ImageIndex = 0
        Me.btn_WebSettings.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_WebSettings.Location = New System.Drawing.Point(11, 155)
        Me.btn_WebSettings.Name = "btn_WebSettings"
        Me.btn_WebSettings.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_WebSettings.SideImage = Nothing
        Me.btn_WebSettings.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_WebSettings.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_WebSettings.Size = New System.Drawing.Size(130, 18)
        Me.btn_WebSettings.TabIndex = 124
        Me.btn_WebSettings.Text = "WEB settings"
        Me.btn_WebSettings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_WebSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_WebSettings.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_WebSettings.TextShadow = System.Drawing.Color.Transparent
        '
        'txt_LogToImagesTime
        '
        Me.txt_LogToImagesTime.ArrowsIncrement = 1
        Me.txt_LogToImagesTime.BackColor = System.Drawing.Color.MintCream
        Me.txt_LogToImagesTime.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_LogToImagesTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_LogToImagesTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LogToImagesTime.ForeColor = System.Drawing.Color.Black
        Me.txt_LogToImagesTime.Increment = 0.3
        Me.txt_LogToImagesTime.Location = New System.Drawing.Point(99, 17)
        Me.txt_LogToImagesTime.MaxLength = 5
        Me.txt_LogToImagesTime.MaxValue = 600
        Me.txt_LogToImagesTime.MinValue = 1
        Me.txt_LogToImagesTime.Name = "txt_LogToImagesTime"
        Me.txt_LogToImagesTime.NumericValue = 10
        Me.txt_LogToImagesTime.NumericValueInteger = 10
        Me.txt_LogToImagesTime.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_LogToImagesTime.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_LogToImagesTime.RoundingStep = 0.0!
        Me.txt_LogToImagesTime.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_LogToImagesTime.Size = New System.Drawing.Size(42, 16)
        Me.txt_LogToImagesTime.TabIndex = 122
        Me.txt_LogToImagesTime.Text = "10"
        Me.txt_LogToImagesTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_LogImagesTime
        '
        Me.Label_LogImagesTime.AutoSize = True
        Me.Label_LogImagesTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LogImagesTime.ForeColor = System.Drawing.Color.Black
        Me.Label_LogImagesTime.Location = New System.Drawing.Point(15, 19)
        Me.Label_LogImagesTime.Name = "Label_LogImagesTime"
        Me.Label_LogImagesTime.Size = New System.Drawing.Size(85, 13)
        Me.Label_LogImagesTime.TabIndex = 123
        Me.Label_LogImagesTime.Text = "Repetition   min."
        '
        'btn_SendImagesToFtp
        '
        Me.btn_SendImagesToFtp.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker11.IsActive = False
        DesignerRectTracker11.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker11.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SendImagesToFtp.CenterPtTracker = DesignerRectTracker11
        Me.btn_SendImagesToFtp.CheckButton = True
        cBlendItems13.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems13.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_SendImagesToFtp.ColorFillBlend = cBlendItems13
        cBlendItems14.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems14.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_SendImagesToFtp.ColorFillBlendChecked = cBlendItems14
        Me.btn_SendImagesToFtp.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_SendImagesToFtp.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_SendImagesToFtp.Corners.All = CType(4, Short)
        Me.btn_SendImagesToFtp.Corners.LowerLeft = CType(4, Short)
        Me.btn_SendImagesToFtp.Corners.LowerRight = CType(4, Short)
        Me.btn_SendImagesToFtp.Corners.UpperLeft = CType(4, Short)
        Me.btn_SendImagesToFtp.Corners.UpperRight = CType(4, Short)
        Me.btn_SendImagesToFtp.DimFactorGray = -10
        Me.btn_SendImagesToFtp.DimFactorOver = 30
        Me.btn_SendImagesToFtp.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SendImagesToFtp.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SendImagesToFtp.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_SendImagesToFtp.FocalPoints.CenterPtY = 0.862069!
        Me.btn_SendImagesToFtp.FocalPoints.FocusPtX = 0!
        Me.btn_SendImagesToFtp.FocalPoints.FocusPtY = 0!
        Me.btn_SendImagesToFtp.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_SendImagesToFtp.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_SendImagesToFtp.FocalPointsChecked.FocusPtX = 0!
        Me.btn_SendImagesToFtp.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker12.IsActive = False
        DesignerRectTracker12.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker12.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SendImagesToFtp.FocusPtTracker = DesignerRectTracker12
        Me.btn_SendImagesToFtp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SendImagesToFtp.Image = Nothing
        Me.btn_SendImagesToFtp.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_SendImagesToFtp.ImageIndex = 0
        Me.btn_SendImagesToFtp.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_SendImagesToFtp.Location = New System.Drawing.Point(11, 93)
        Me.btn_SendImagesToFtp.Name = "btn_SendImagesToFtp"
        Me.btn_SendImagesToFtp.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_SendImagesToFtp.SideImage = Nothing
        Me.btn_SendImagesToFtp.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_SendImagesToFtp.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_SendImagesToFtp.Size = New System.Drawing.Size(130, 18)
        Me.btn_SendImagesToFtp.TabIndex = 82
        Me.btn_SendImagesToFtp.Text = "Send images to FTP"
        Me.btn_SendImagesToFtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SendImagesToFtp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_SendImagesToFtp.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_SendImagesToFtp.TextShadow = System.Drawing.Color.Transparent
        '
        'btn_LogToImages
        '
        Me.btn_LogToImages.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker13.IsActive = False
        DesignerRectTracker13.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker13.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LogToImages.CenterPtTracker = DesignerRectTracker13
        Me.btn_LogToImages.CheckButton = True
        cBlendItems15.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems15.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_LogToImages.ColorFillBlend = cBlendItems15
        cBlendItems16.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems16.iPoint = New Single() {0.0!, 0.5017794!, 1.0!}
        Me.btn_LogToImages.ColorFillBlendChecked = cBlendItems16
        Me.btn_LogToImages.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_LogToImages.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_LogToImages.Corners.All = CType(4, Short)
        Me.btn_LogToImages.Corners.LowerLeft = CType(4, Short)
        Me.btn_LogToImages.Corners.LowerRight = CType(4, Short)
        Me.btn_LogToImages.Corners.UpperLeft = CType(4, Short)
        Me.btn_LogToImages.Corners.UpperRight = CType(4, Short)
        Me.btn_LogToImages.DimFactorGray = -10
        Me.btn_LogToImages.DimFactorOver = 30
        Me.btn_LogToImages.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LogToImages.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LogToImages.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_LogToImages.FocalPoints.CenterPtY = 0.862069!
        Me.btn_LogToImages.FocalPoints.FocusPtX = 0!
        Me.btn_LogToImages.FocalPoints.FocusPtY = 0!
        Me.btn_LogToImages.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_LogToImages.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_LogToImages.FocalPointsChecked.FocusPtX = 0!
        Me.btn_LogToImages.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker14.IsActive = False
        DesignerRectTracker14.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker14.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LogToImages.FocusPtTracker = DesignerRectTracker14
        Me.btn_LogToImages.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LogToImages.Image = Nothing
        Me.btn_LogToImages.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_LogToImages.ImageIndex = 0
        Me.btn_LogToImages.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_LogToImages.Location = New System.Drawing.Point(11, 55)
        Me.btn_LogToImages.Name = "btn_LogToImages"
        Me.btn_LogToImages.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_LogToImages.SideImage = Nothing
        Me.btn_LogToImages.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_LogToImages.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_LogToImages.Size = New System.Drawing.Size(130, 18)
        Me.btn_LogToImages.TabIndex = 81
        Me.btn_LogToImages.Text = "Log to images"
        Me.btn_LogToImages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LogToImages.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_LogToImages.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_LogToImages.TextShadow = System.Drawing.Color.Transparent
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(532, 389)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox_RadiationPlot)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(540, 423)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "JalnoTia"
        Me.GroupBox_Controls.ResumeLayout(False)
        Me.GroupBox_Controls.PerformLayout()
        Me.GroupBox_InOutSlots.ResumeLayout(False)
        Me.GroupBox_InOutSlots.PerformLayout()
        Me.GroupBox_RadiationValues.ResumeLayout(False)
        Me.GroupBox_RadiationValues.PerformLayout()
        Me.GroupBox_RadiationPlot.ResumeLayout(False)
        CType(Me.pbox_ScrollingScope, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_SensorProps.ResumeLayout(False)
        Me.GroupBox_SensorProps.PerformLayout()
        Me.GroupBox_Counts.ResumeLayout(False)
        Me.GroupBox_Sounds.ResumeLayout(False)
        Me.GroupBox_Sounds.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Operation.ResumeLayout(False)
        Me.TabPage_Options.ResumeLayout(False)
        Me.TabPage_LogFile.ResumeLayout(False)
        Me.GroupBox_LogFile.ResumeLayout(False)
        Me.GroupBox_LogFile.PerformLayout()
        Me.GroupBox_ImagesAndFtp.ResumeLayout(False)
        Me.GroupBox_ImagesAndFtp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
