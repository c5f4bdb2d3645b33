Public Class Form1

    ' Timer1: the input slot's last reading and the pulses of the second being counted.
    Private PrevReading As Single
    Private FirstRead As Boolean = True
    Private CountsThisSecond As Double
    Private TickWatch As New Diagnostics.Stopwatch

    ' Timer2: the measure so far, and the counts of the last seconds for the FIR span.
    Private History As New List(Of Double)
    Private TotalCounts As Double
    Private TotalSeconds As Integer

    ' The plot: the seconds that its next pixel column covers.
    Private PlotSum As Double
    Private PlotMin As Double
    Private PlotMax As Double
    Private PlotSeconds As Integer
    Private PlotPixelsDue As Double
    Private PlotLastY As Integer = -1

    ' The Logs tab: seconds since the last line of the log file and since the last image.
    Private LogFileSeconds As Integer
    Private LogImagesSeconds As Integer

    ' The values of the last second.
    Private CPS As Double
    Private CPM As Double
    Private uSh As Double
    Private uRh As Double

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Load_INI("")
        If cmb_SensorType.SelectedIndex < 0 Then cmb_SensorType.SelectedIndex = 0
        If cmb_LogImageType.SelectedIndex < 0 Then cmb_LogImageType.SelectedIndex = 0
        SetLanguage(Language)
        ' Mono draws no line of a label that does not fit whole: the value boxes get their font's height.
        For Each l As Label In New Label() {lbl_CPS, lbl_CPM, lbl_uSH, lbl_uRH, lbl_Precision, lbl_Counts, lbl_TotalSeconds}
            l.Height = Math.Max(l.Height, l.Font.Height + 4)
        Next
        Timer1.Interval = 20
        Timer2.Interval = 1000
        TickWatch.Start()
        Timer1.Start()
        Timer2.Start()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Save_INI("")
    End Sub

    Private Sub Menu_File_Exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_File_Exit.Click
        Me.Close()
    End Sub

    ' Reads the input slot: Geiger and Counter give a running pulse count, IonChamber a rate.
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Dim reading As Single = ReadSlot(txt_SlotIn.NumericValueInteger)
        Dim seconds As Double = TickWatch.Elapsed.TotalSeconds
        TickWatch.Reset()
        TickWatch.Start()
        Dim pulses As Double = 0
        If cmb_SensorType.Text = "IonChamber" Then
            pulses = reading * seconds
        Else
            ' A smaller reading means that the counter restarted.
            If Not FirstRead Then pulses = If(reading < PrevReading, reading, reading - PrevReading)
            FirstRead = False
            PrevReading = reading
        End If
        If Not ToolStripButton_Run.Checked Then Return
        CountsThisSecond += pulses
        If pulses > 0 AndAlso cmb_SensorType.Text <> "IonChamber" Then
            PlayTone(txt_ClickFrequency.NumericValue * 100, 5, txt_ClickVolume.NumericValue)
        End If
    End Sub

    ' Closes the second and shows the values of the FIR span (FIR seconds 0: the whole measure).
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        If Not ToolStripButton_Run.Checked Then Return
        History.Add(CountsThisSecond)
        If History.Count > txt_FirSeconds.MaxValue Then History.RemoveAt(0)
        TotalCounts += CountsThisSecond
        TotalSeconds += 1
        CountsThisSecond = 0

        Dim counts As Double = TotalCounts
        Dim seconds As Integer = TotalSeconds
        If txt_FirSeconds.NumericValueInteger > 0 Then
            seconds = Math.Min(txt_FirSeconds.NumericValueInteger, History.Count)
            counts = History.Skip(History.Count - seconds).Sum()
        End If
        CPS = counts / seconds
        If cmb_SensorType.Text = "Geiger" Then
            Dim d As Double = 1 - CPS * txt_TubeDeadTime.NumericValue * 0.000001
            If d > 0 Then CPS /= d
        End If
        CPM = CPS * 60
        uRh = 1000 * Math.Max(0, CPS - txt_TubeBkg.NumericValue) / txt_TubeSens.NumericValue
        uSh = uRh / 100

        lbl_CPS.Text = CPS.ToString("0.00")
        lbl_CPM.Text = CPM.ToString("0")
        lbl_uSH.Text = uSh.ToString("0.000")
        lbl_uRH.Text = uRh.ToString("0.0")
        lbl_Precision.Text = If(counts > 0, "+-" & (100 / Math.Sqrt(counts)).ToString("0.0") & " %", "---")
        lbl_Counts.Text = TotalCounts.ToString("0")
        lbl_TotalSeconds.Text = TotalSeconds.ToString
        lbl_Time.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")

        ' The output slot: uS/h as it is, or on a log scale from 0.01 uS/h (0) to 1000 uS/h (1000).
        If btn_OutputLinear.Checked Then
            WriteSlot(txt_SlotOut.NumericValueInteger, CSng(uSh))
        Else
            WriteSlot(txt_SlotOut.NumericValueInteger, CSng(Math.Max(0, Math.Min(1000, 1000 * (Math.Log10(uSh) + 2) / 5))))
        End If

        Plot_AddSecond(uSh)
        Form2.AnalogMeter1.Value = CSng(uSh)
        If uSh >= txt_AlarmLevel.NumericValue Then
            PlayTone(txt_AlarmFrequency.NumericValue * 100, 200, txt_AlarmVolume.NumericValue)
        End If
        Logs_AddSecond()
    End Sub

    ' The plot scrolls left by Scroll speed pixels a minute. Each new pixel column shows the mean
    ' uS/h of the seconds it covers as a line and, with candlesticks, their min..max as a bar;
    ' the full height is 1 uS/h / Plot scale.
    Private Sub Plot_AddSecond(ByVal value As Double)
        If PlotSeconds = 0 Then
            PlotMin = value
            PlotMax = value
        End If
        PlotSum += value
        PlotMin = Math.Min(PlotMin, value)
        PlotMax = Math.Max(PlotMax, value)
        PlotSeconds += 1
        PlotPixelsDue += txt_ScrollSpeed.NumericValue / 60
        Dim n As Integer = CInt(Math.Floor(PlotPixelsDue))
        Dim w As Integer = pbox_ScrollingScope.ClientSize.Width
        Dim h As Integer = pbox_ScrollingScope.ClientSize.Height
        If n < 1 Or w < 1 Or h < 1 Then Return

        Dim bmp As New Bitmap(w, h)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(pbox_ScrollingScope.BackColor)
            If pbox_ScrollingScope.Image IsNot Nothing Then g.DrawImageUnscaled(pbox_ScrollingScope.Image, -n, 0)
            Dim y As Integer = PlotY(PlotSum / PlotSeconds, h)
            For x As Integer = w - n To w - 1
                If btn_ShowCandlesticks.Checked Then g.DrawLine(Pens.Orange, x, PlotY(PlotMin, h), x, PlotY(PlotMax, h))
                g.DrawLine(Pens.Navy, x - 1, If(PlotLastY < 0, y, PlotLastY), x, y)
                PlotLastY = y
            Next
        End Using
        Dim old As Image = pbox_ScrollingScope.Image
        pbox_ScrollingScope.Image = bmp
        If old IsNot Nothing Then old.Dispose()
        PlotPixelsDue -= n
        PlotSeconds = 0
        PlotSum = 0
    End Sub

    Private Function PlotY(ByVal value As Double, ByVal h As Integer) As Integer
        Return CInt(Math.Max(0, Math.Min(h - 1, (h - 1) * (1 - value * txt_PlotScale.NumericValue))))
    End Function

    Private Sub Menu_Tools_ShowAnalogGauge_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Tools_ShowAnalogGauge.Click
        Form2.Show()
    End Sub

    Private Sub ToolStripButton_StartMeasure_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_StartMeasure.Click
        History.Clear()
        TotalCounts = 0
        TotalSeconds = 0
        CountsThisSecond = 0
    End Sub

    ' Each Repetition seconds a line in the log file; each Repetition minutes the plot image,
    ' the FTP uploads and the HTTP post.
    Private Sub Logs_AddSecond()
        LogFileSeconds += 1
        If LogFileSeconds >= txt_LogToFileTime.NumericValue Then
            LogFileSeconds = 0
            If btn_LogToFile.Checked Then LogToFile()
        End If
        LogImagesSeconds += 1
        If LogImagesSeconds >= txt_LogToImagesTime.NumericValue * 60 Then
            LogImagesSeconds = 0
            Dim image As String = ""
            If btn_LogToImages.Checked Or btn_SendImagesToFtp.Checked Then image = SaveLogImage()
            If btn_SendImagesToFtp.Checked And image <> "" Then FtpUpload(image)
            If btn_SendLogFileToFtp.Checked AndAlso File.Exists(LogFileName()) Then FtpUpload(LogFileName())
            If btn_SendDataToHttp.Checked Then SendDataToHttp()
        End If
    End Sub

    Friend Function LogFileName() As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs", "JalnoTia_Log.txt")
    End Function

    Private Sub LogToFile()
        Dim sep As String = txt_FieldSeparator.Text
        Directory.CreateDirectory(Path.GetDirectoryName(LogFileName()))
        Dim lines As String = ""
        If Not File.Exists(LogFileName()) AndAlso chk_ExportWithHeader.Checked Then
            lines = String.Join(sep, "Date time", "CPS", "CPM", "uS/h", "uR/h", "Total counts", "Total seconds") & vbCrLf
        End If
        lines &= String.Join(sep, Now.ToString("yyyy-MM-dd HH:mm:ss"), LogNumber(CPS, "0.00"), LogNumber(CPM, "0"), _
                             LogNumber(uSh, "0.000"), LogNumber(uRh, "0.0"), LogNumber(TotalCounts, "0"), TotalSeconds.ToString) & vbCrLf
        File.AppendAllText(LogFileName(), lines)
    End Sub

    Private Function LogNumber(ByVal v As Double, ByVal format As String) As String
        Return v.ToString(format, Globalization.CultureInfo.InvariantCulture).Replace(".", txt_DecimalSeparator.Text)
    End Function

    ' The plot image in the Images folder: one name overwritten, or a new date-time name.
    Private Function SaveLogImage() As String
        If pbox_ScrollingScope.Image Is Nothing Then Return ""
        Dim name As String = "JalnoTia" & If(btn_LogChangeNames.Checked, Now.ToString("_yyyyMMdd_HHmmss"), "")
        Dim FileName As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images", name & "." & cmb_LogImageType.Text.ToLower)
        Directory.CreateDirectory(Path.GetDirectoryName(FileName))
        pbox_ScrollingScope.Image.Save(FileName, ImageFormatOf(FileName))
        Return FileName
    End Function

    Private Function ImageFormatOf(ByVal FileName As String) As Imaging.ImageFormat
        Select Case Path.GetExtension(FileName).ToLower
            Case ".png"
                Return Imaging.ImageFormat.Png
            Case ".gif"
                Return Imaging.ImageFormat.Gif
            Case ".bmp"
                Return Imaging.ImageFormat.Bmp
            Case Else
                Return Imaging.ImageFormat.Jpeg
        End Select
    End Function

    ' Uploads a file into Form3's FTP folder. A failed upload is dropped: the measurement goes
    ' on and the next repetition tries again.
    Private Sub FtpUpload(ByVal FileName As String)
        Try
            Dim request As Net.FtpWebRequest = CType(Net.WebRequest.Create(Form3.txt_FtpFolder.Text.TrimEnd("/"c) & "/" & Path.GetFileName(FileName)), Net.FtpWebRequest)
            request.Method = Net.WebRequestMethods.Ftp.UploadFile
            request.Credentials = New Net.NetworkCredential(Form3.txt_FtpUserName.Text, Form3.txt_FtpPassword.Text)
            request.Timeout = 10000
            Dim data() As Byte = File.ReadAllBytes(FileName)
            Using s As Stream = request.GetRequestStream()
                s.Write(data, 0, data.Length)
            End Using
            request.GetResponse().Close()
        Catch ex As Exception
        End Try
    End Sub

    ' Posts station name, date time, CPM and uS/h as a form to Form3's HTTP url, from the thread
    ' pool: the window goes on measuring, and Mono's WebClient does not wait on its context.
    Private Sub SendDataToHttp()
        Dim form As New Specialized.NameValueCollection
        form.Add("station", Form3.txt_StationName.Text)
        form.Add("datetime", Now.ToString("yyyy-MM-dd HH:mm:ss"))
        form.Add("cpm", CPM.ToString("0", Globalization.CultureInfo.InvariantCulture))
        form.Add("ush", uSh.ToString("0.000", Globalization.CultureInfo.InvariantCulture))
        Dim url As String = Form3.txt_HttpUrl.Text
        Threading.ThreadPool.QueueUserWorkItem(Sub(state)
                                                   Try
                                                       Using client As New Net.WebClient
                                                           client.UploadValues(url, "POST", form)
                                                       End Using
                                                   Catch ex As Exception
                                                   End Try
                                               End Sub)
    End Sub

    Private Sub btn_WebSettings_ClickButtonArea(ByVal Sender As Object, ByVal e As EventArgs) Handles btn_WebSettings.ClickButtonArea
        Form3.Show()
    End Sub

    Private Sub Menu_File_LoadConfiguration_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_File_LoadConfiguration.Click
        Using d As New OpenFileDialog
            d.Filter = "Configuration|*.txt|All files|*.*"
            If d.ShowDialog(Me) <> DialogResult.OK Then Return
            Load_INI(d.FileName)
            SetLanguage(Language)
        End Using
    End Sub

    Private Sub Menu_File_SaveConfigurationAs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_File_SaveConfigurationAs.Click
        Using d As New SaveFileDialog
            d.Filter = "Configuration|*.txt|All files|*.*"
            If d.ShowDialog(Me) <> DialogResult.OK Then Return
            Save_INI(d.FileName)
        End Using
    End Sub

    Private Sub Menu_File_SaveImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_File_SaveImage.Click, ToolStripButton_SaveImage.Click
        SaveImageAs(False)
    End Sub

    Private Sub Menu_File_SavePlotImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_File_SavePlotImage.Click
        SaveImageAs(True)
    End Sub

    Private Sub SaveImageAs(ByVal PlotOnly As Boolean)
        Using d As New SaveFileDialog
            d.Filter = "PNG|*.png|JPG|*.jpg|GIF|*.gif|BMP|*.bmp"
            If d.ShowDialog(Me) <> DialogResult.OK Then Return
            SaveImage(d.FileName, PlotOnly)
        End Using
    End Sub

    ' The whole window, or the plot only, as it is on the screen, in the format of the file's extension.
    Private Sub SaveImage(ByVal FileName As String, ByVal PlotOnly As Boolean)
        Dim c As Control = If(PlotOnly, CType(pbox_ScrollingScope, Control), Me)
        Application.DoEvents()
        Using bmp As New Bitmap(c.Width, c.Height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.CopyFromScreen(If(PlotOnly, c.PointToScreen(Point.Empty), Me.Location), Point.Empty, c.Size)
            End Using
            bmp.Save(FileName, ImageFormatOf(FileName))
        End Using
    End Sub

    Private Sub Menu_Tools_SoundDefaults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Tools_SoundDefaults.Click
        DesignerDefaults(GroupBox_Sounds)
    End Sub

    Private Sub Menu_Tools_AllSensorDefaults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Tools_AllSensorDefaults.Click
        DesignerDefaults(GroupBox_SensorProps)
    End Sub

    Private Sub Menu_Tools_AllParamsDefaults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Tools_AllParamsDefaults.Click
        DesignerDefaults(Me, Form3)
    End Sub

    ' Sensor presets: sensor type, sensitivity (CPS per mR/h, Co-60 or Ra-226 gamma), background (CPS)
    ' and dead time (uSec), rounded from the makers' public datasheets: LND Inc. for the LND tubes,
    ' the Soviet datasheets for the SBM-20, STS-5 and SI-29BG; Vishay's BPW34 sheet gives no
    ' radiation figures, so the PIN diodes have the order of magnitude reported for bare BPW34
    ' counters. Check them against the sheet of the tube in hand.
    Private Sub Menu_Defaults_Sensor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
            Menu_Defaults_Sensor_LND7312.Click, Menu_Defaults_Sensor_LND712.Click, Menu_Defaults_Sensor_2xSBM20.Click, _
            Menu_Defaults_Sensor_SBM20.Click, Menu_Defaults_Sensor_STS5.Click, Menu_Defaults_Sensor_SI29BG.Click, _
            Menu_Defaults_Sensor_2xBPW34.Click, Menu_Defaults_Sensor_1xBPW34.Click
        If sender Is Menu_Defaults_Sensor_LND7312 Then
            SetSensor("Geiger", 25, 0.2, 40)
        ElseIf sender Is Menu_Defaults_Sensor_LND712 Then
            SetSensor("Geiger", 18, 0.17, 90)
        ElseIf sender Is Menu_Defaults_Sensor_2xSBM20 Then
            SetSensor("Geiger", 58, 1.6, 190)
        ElseIf sender Is Menu_Defaults_Sensor_SBM20 Then
            SetSensor("Geiger", 29, 0.8, 190)
        ElseIf sender Is Menu_Defaults_Sensor_STS5 Then
            SetSensor("Geiger", 29, 0.8, 190)
        ElseIf sender Is Menu_Defaults_Sensor_SI29BG Then
            SetSensor("Geiger", 15, 0.1, 150)
        ElseIf sender Is Menu_Defaults_Sensor_2xBPW34 Then
            SetSensor("Counter", 1, 0.02, 0)
        Else
            SetSensor("Counter", 0.5, 0.01, 0)
        End If
    End Sub

    Private Sub SetSensor(ByVal SensorType As String, ByVal Sensitivity As Double, ByVal Background As Double, ByVal DeadTime As Double)
        cmb_SensorType.Text = SensorType
        txt_TubeSens.NumericValue = Sensitivity
        txt_TubeBkg.NumericValue = Background
        txt_TubeDeadTime.NumericValue = DeadTime
    End Sub

    Private Sub Menu_About_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_About.Click
        MsgBox("JalnoTia " & Application.ProductVersion & vbCrLf & vbCrLf & _
               "A radiation meter for a Geiger counter board: it reads the pulses from the HAL's input slot, " & _
               "shows CPS, CPM, uS/h and uR/h, plots them, clicks, raises an alarm and logs the dose rate.", _
               MsgBoxStyle.Information, "About JalnoTia")
    End Sub

    Private Sub Menu_Language_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
            Menu_Language_English.Click, Menu_Language_Italian.Click, Menu_Language_Francais.Click, _
            Menu_Language_Espanol.Click, Menu_Language_Deutsch.Click
        SetLanguage(DirectCast(sender, ToolStripMenuItem).Name.Substring("Menu_Language_".Length))
    End Sub

    ' Each Help item opens its own document from the Docs folder beside the program.
    Private Sub Menu_Help_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
            Menu_Help_ProgramHelp.Click, Menu_Help_RadioactiveSamples.Click, Menu_Help_RadiationScales.Click, _
            Menu_Help_AmbientalRadiation.Click, Menu_Help_Isotopes.Click, Menu_Help_ClinicalEffects.Click, _
            Menu_Help_GeigerTubes.Click, Menu_Help_GeigerTubesCase.Click, Menu_Help_LND7312_Case.Click, _
            Menu_Help_Procedures.Click
        Open(HelpDocument(DirectCast(sender, ToolStripMenuItem)))
    End Sub

    Friend Function HelpDocument(ByVal item As ToolStripMenuItem) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Docs", item.Name.Substring("Menu_Help_".Length) & ".txt")
    End Function

    Private Sub Menu_Help_OpenProgramFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Help_OpenProgramFolder.Click
        Open(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    Private Sub Open(ByVal FileName As String)
        Try
            Process.Start(FileName)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & FileName, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
