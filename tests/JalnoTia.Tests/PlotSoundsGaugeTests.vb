''' <summary>
''' Checks what Form1 draws, sounds and shows on the gauge: pixels of the plot's newest column,
''' Module_Sounds' tone counter and Form2's meter. Each test feeds readings with Second after
''' PlotForm's settings, so every expected row, tone and gauge value follows from the reading's rise
''' in a second. The last test paints an AnalogMeter on its own and only checks that painting
''' finishes.
''' </summary>
Public Class PlotSoundsGaugeTests

    ' The rows of a pixel column of the plot that have the given colour.
    Private Function Rows(ByVal f As JalnoTia.Form1, ByVal c As Color) As List(Of Integer)
        ' Only the last pixel column is read, where the newest value is drawn; colours are
        ' compared by ARGB, because Color equality also compares names.
        Dim bmp As Bitmap = CType(f.pbox_ScrollingScope.Image, Bitmap)
        Return Enumerable.Range(0, bmp.Height).Where(Function(y) bmp.GetPixel(bmp.Width - 1, y).ToArgb() = c.ToArgb()).ToList()
    End Function

    ' uS/h = CPS / 2 with no background and a sensitivity of 20.
    Private Function PlotForm(ByVal scrollSpeed As String) As JalnoTia.Form1
        Dim f As JalnoTia.Form1 = StartForm1()
        f.txt_FirSeconds.Text = "1"
        f.txt_TubeBkg.Text = "0"
        f.txt_TubeSens.Text = "20"
        f.txt_ClickVolume.Text = "0"
        f.txt_ScrollSpeed.Text = scrollSpeed
        Return f
    End Function

    <Fact>
    Public Sub TheNewestColumnMovesWithTheValueAndThePlotScale()
        Dim f As JalnoTia.Form1 = PlotForm("60")
        Try
            f.btn_ShowCandlesticks.Checked = False
            Second(f, 1)
            Dim h As Integer = f.pbox_ScrollingScope.Image.Height
            ' From 0 to 1 is 0.5 uS/h, drawn halfway down at row (h - 1) * 0.5; without
            ' candlesticks it is the column's only navy pixel.
            Assert.Equal(New List(Of Integer) From {CInt((h - 1) * 0.5)}, Rows(f, Color.Navy))
            Second(f, 1.5)
            ' 0.5 counts give 0.25 uS/h, further down at row (h - 1) * 0.75; Contains is used
            ' because the line may cover several rows.
            Assert.Contains(CInt((h - 1) * 0.75), Rows(f, Color.Navy))
            f.txt_PlotScale.Text = "2"
            Second(f, 2.5)
            ' At plot scale 2, the same 0.5 uS/h as the first second reaches the top row.
            Assert.Contains(0, Rows(f, Color.Navy))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CandlesticksShowTheMinToMaxOfAColumnOnlyWhenChecked()
        Dim f As JalnoTia.Form1 = PlotForm("30")
        Try
            ' Two seconds a column: 0.2 and 0.6 uS/h.
            Second(f, 0.4)
            Second(f, 1.6)
            Dim h As Integer = f.pbox_ScrollingScope.Image.Height
            Dim bar As List(Of Integer) = Rows(f, Color.Orange)
            ' 0.2 and 0.6 uS/h sit at rows (h - 1) * 0.8 and (h - 1) * 0.4, and the orange bar
            ' spans between them.
            Assert.Equal(CInt((h - 1) * 0.4), bar.Min())
            Assert.Equal(CInt((h - 1) * 0.8), bar.Max())
            f.btn_ShowCandlesticks.Checked = False
            Second(f, 2)
            Second(f, 2.8)
            ' Unchecked, the next two seconds leave no orange pixel in the newest column.
            Assert.Empty(Rows(f, Color.Orange))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ClicksSoundForPulsesAndTheAlarmAtOrAboveItsLevel()
        Dim f As JalnoTia.Form1 = PlotForm("10")
        Try
            f.txt_AlarmLevel.Text = "1"
            Second(f, 1)
            ' TonesPlayed keeps counting across tests, so counts are compared with the one taken
            ' here.
            Dim played As Integer = JalnoTia.Module_Sounds.TonesPlayed
            ' Click volume 0 and 0.5 uS/h: silent.
            Second(f, 2)
            Assert.Equal(played, JalnoTia.Module_Sounds.TonesPlayed)
            ' A click for pulses, none for a second without them.
            f.txt_ClickVolume.Text = "50"
            ' The reading goes from 2 to 3: a pulse at volume 50, so one tone.
            Second(f, 3)
            Assert.Equal(played + 1, JalnoTia.Module_Sounds.TonesPlayed)
            ' The same reading means no pulse, so no tone.
            Second(f, 3)
            Assert.Equal(played + 1, JalnoTia.Module_Sounds.TonesPlayed)
            ' The alarm at 1 uS/h.
            f.txt_ClickVolume.Text = "0"
            ' From 3 to 5 is 2 CPS, or 1 uS/h, equal to the alarm level, so one tone plays with
            ' clicks silent.
            Second(f, 5)
            Assert.Equal(played + 2, JalnoTia.Module_Sounds.TonesPlayed)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheGaugeShowsTheCurrentDoseRate()
        Dim f As JalnoTia.Form1 = PlotForm("10")
        Try
            f.Menu_Tools_ShowAnalogGauge.PerformClick()
            Dim gauge As JalnoTia.Form2 = Global.JalnoTia.My.MyProject.Forms.Form2
            Assert.True(gauge.Visible)
            Second(f, 3)
            ' The reading going from 0 to 3 in one second is 3 CPS, or 1.5 uS/h, the same value as
            ' the uS/h label.
            Assert.Equal(1.5F, gauge.AnalogMeter1.Value)
            Assert.Equal(Value(f.lbl_uSH), gauge.AnalogMeter1.Value, 3)
        Finally
            Global.JalnoTia.My.MyProject.Forms.Form2.Close()
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ALogarithmicGaugeWithTheDefaultMinimumOfZeroStillPaints()
        ' A log scale with Minimum left at its default 0; the test passes if DrawMeter returns
        ' within 10 seconds, whatever it draws.
        Dim meter As New JalnoTia.AnalogMeter With {.Size = New Size(300, 170), .LinearScale = False}
        Dim draw As Reflection.MethodInfo = meter.GetType().GetMethod("DrawMeter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using bmp As New Bitmap(300, 170), g As Graphics = Graphics.FromImage(bmp)
            ' A thread of its own: the pool may be busy with sounds.
            Dim paint As New Threading.Thread(Sub() draw.Invoke(meter, New Object() {g})) With {.IsBackground = True}
            paint.Start()
            ' Join returns False when the painting thread has not finished within 10 seconds.
            Assert.True(paint.Join(10000))
        End Using
    End Sub

End Class
