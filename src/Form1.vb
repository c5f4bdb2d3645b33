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

    ' The values of the last second.
    Friend CPS As Double
    Friend CPM As Double
    Friend uSh As Double
    Friend uRh As Double

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Load_INI("")
        If cmb_SensorType.SelectedIndex < 0 Then cmb_SensorType.SelectedIndex = 0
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

End Class
