Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_Controls As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Sens As System.Windows.Forms.Label
    Friend WithEvents txt_TubeSens As CustomControlsLib.MyTextBox
    Friend WithEvents Label_FirSeconds As System.Windows.Forms.Label
    Friend WithEvents GroupBox_InOutSlots As System.Windows.Forms.GroupBox
    Friend WithEvents txt_SlotOut As CustomControlsLib.MyTextBox
    Friend WithEvents Label_SlotOutput As System.Windows.Forms.Label
    Friend WithEvents txt_SlotIn As CustomControlsLib.MyTextBox
    Friend WithEvents Label_SlotInput As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_RadiationValues As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_uSH As System.Windows.Forms.Label
    Friend WithEvents Label_uSh As System.Windows.Forms.Label
    Friend WithEvents lbl_CPM As System.Windows.Forms.Label
    Friend WithEvents Label_CPM As System.Windows.Forms.Label
    Friend WithEvents lbl_CPS As System.Windows.Forms.Label
    Friend WithEvents Label_CPS As System.Windows.Forms.Label
    Friend WithEvents pbox_ScrollingScope As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox_RadiationPlot As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_uRH As System.Windows.Forms.Label
    Friend WithEvents Label_uRh As System.Windows.Forms.Label
    Friend WithEvents txt_ScrollSpeed As CustomControlsLib.MyTextBox
    Friend WithEvents Label_ScrollSpeed As System.Windows.Forms.Label
    Friend WithEvents GroupBox_SensorProps As System.Windows.Forms.GroupBox
    Friend WithEvents txt_TubeBkg As CustomControlsLib.MyTextBox
    Friend WithEvents Label_Background As System.Windows.Forms.Label
    Friend WithEvents lbl_Counts As System.Windows.Forms.Label
    Friend WithEvents Label_TotalCounts As System.Windows.Forms.Label
    Friend WithEvents Label_TotalSeconds As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_Counts As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Precision As System.Windows.Forms.Label
    Friend WithEvents lbl_Precision As System.Windows.Forms.Label
    Friend WithEvents txt_FirSeconds As CustomControlsLib.MyTextBox
    Friend WithEvents GroupBox_Sounds As System.Windows.Forms.GroupBox
    Friend WithEvents txt_TubeDeadTime As CustomControlsLib.MyTextBox
    Friend WithEvents Label_DeadTime As System.Windows.Forms.Label
    Friend WithEvents txt_ClickFrequency As CustomControlsLib.MyTextBox
    Friend WithEvents Label_ClickFrequency As System.Windows.Forms.Label
    Friend WithEvents txt_ClickVolume As CustomControlsLib.MyTextBox
    Friend WithEvents Label_ClickVolume As System.Windows.Forms.Label
    Friend WithEvents txt_AlarmLevel As CustomControlsLib.MyTextBox
    Friend WithEvents Label_AlarmLevel As System.Windows.Forms.Label
    Friend WithEvents txt_AlarmFrequency As CustomControlsLib.MyTextBox
    Friend WithEvents Label_AlarmFrequency As System.Windows.Forms.Label
    Friend WithEvents txt_AlarmVolume As CustomControlsLib.MyTextBox
    Friend WithEvents Label_AlarmVolume As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_StartMeasure As System.Windows.Forms.ToolStripButton
    Friend WithEvents Menu_Help_ProgramHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_RadiationScales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_AmbientalRadiation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_English As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Italian As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Francais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Espanol As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Deutsch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox_ImagesAndFtp As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_LogFile As System.Windows.Forms.GroupBox
    Friend WithEvents Label_ImageFormat As System.Windows.Forms.Label
    Friend WithEvents Label_LogFileTime As System.Windows.Forms.Label
    Friend WithEvents Label_LogImagesTime As System.Windows.Forms.Label
    Friend WithEvents Label_PlotScale As System.Windows.Forms.Label
    Friend WithEvents Label_SensorType As System.Windows.Forms.Label
    Friend WithEvents Label_ShowCandlesticks As System.Windows.Forms.Label
    Friend WithEvents Menu_Defaults_Sensor_1xBPW34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_2xBPW34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_2xSBM20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_LND712 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_LND7312 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_SBM20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_SI29BG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_STS5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_LoadConfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SaveConfigurationAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SaveImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SavePlotImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_ClinicalEffects As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_GeigerTubes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_GeigerTubesCase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_Isotopes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_LND7312_Case As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_OpenProgramFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_Procedures As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_RadioactiveSamples As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_SensorType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools_AllParamsDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools_AllSensorDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools_RadiationEnergy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools_ShowAnalogGauge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools_SoundDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_LogFile As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Operation As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Options As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripButton_Run As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_SaveImage As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_LogChangeNames As CustomControlsLib.MyButton
    Friend WithEvents btn_LogToFile As CustomControlsLib.MyButton
    Friend WithEvents btn_LogToImages As CustomControlsLib.MyButton
    Friend WithEvents btn_OutputLinear As System.Windows.Forms.CheckBox
    Friend WithEvents btn_SendDataToHttp As CustomControlsLib.MyButton
    Friend WithEvents btn_SendImagesToFtp As CustomControlsLib.MyButton
    Friend WithEvents btn_SendLogFileToFtp As CustomControlsLib.MyButton
    Friend WithEvents btn_ShowCandlesticks As CustomControlsLib.MyButton
    Friend WithEvents btn_WebSettings As CustomControlsLib.MyButton
    Friend WithEvents chk_ExportWithHeader As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_LogImageType As CustomControlsLib.MyComboBox
    Friend WithEvents cmb_SensorType As CustomControlsLib.MyComboBox
    Friend WithEvents lbl_DecimalSeparator As System.Windows.Forms.Label
    Friend WithEvents lbl_FieldSeparator As System.Windows.Forms.Label
    Friend WithEvents lbl_Time As System.Windows.Forms.Label
    Friend WithEvents lbl_TotalSeconds As System.Windows.Forms.Label
    Friend WithEvents txt_DecimalSeparator As CustomControlsLib.MyTextBox
    Friend WithEvents txt_FieldSeparator As CustomControlsLib.MyTextBox
    Friend WithEvents txt_LogToFileTime As CustomControlsLib.MyTextBox
    Friend WithEvents txt_LogToImagesTime As CustomControlsLib.MyTextBox
    Friend WithEvents txt_PlotScale As CustomControlsLib.MyTextBox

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
End Class
