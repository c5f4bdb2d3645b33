''' <summary>
''' Feeds Form1 a running pulse count one second at a time through Second, and checks the numbers it
''' shows. The tests cover the FIR span, dead-time correction by sensor type, restarting and pausing
''' the measure, a counter whose reading falls back, the output slot on both scales, and a Save_INI
''' then Load_INI round trip. Each test starts from StartForm1's defaults; the expected rates imply
''' a sensitivity of 25 CPS per mR/h and a background of 0.2 CPS.
''' </summary>
Public Class MeasurementTests

    <Fact>
    Public Sub PulsesGiveTheRatesOfTheFirSpanWithBackgroundSensitivityAndDeadTime()
        Dim f As JalnoTia.Form1 = StartForm1()
        Try
            f.txt_FirSeconds.Text = "2"
            Second(f, 10)
            Second(f, 30)
            Second(f, 60)
            ' The last 2 seconds: 50 counts, 25 CPS; (25 - 0.2) / 25 mR/h.
            Assert.Equal(25, Value(f.lbl_CPS), 2)
            ' 25 CPS times 60 is 1500 CPM; 0.992 mR/h is 992 uR/h, and uS/h is that divided by
            ' 100.
            Assert.Equal(1500, Value(f.lbl_CPM), 0)
            Assert.Equal(992, Value(f.lbl_uRH), 1)
            Assert.Equal(9.92, Value(f.lbl_uSH), 3)
            ' Precision is 100 / sqrt(counts in the span) percent: 50 counts give about 14.1 %.
            Assert.Equal(100 / Math.Sqrt(50), Value(f.lbl_Precision), 1)
            ' Counts and seconds are totals of the whole measure; StartForm1 runs only Timer1, so
            ' just the three Second calls close seconds.
            Assert.Equal(60, Value(f.lbl_Counts), 0)
            Assert.Equal(3, Value(f.lbl_TotalSeconds), 0)

            ' A dead time of 1000 us corrects a Geiger tube's CPS, and not a counter's.
            f.txt_TubeDeadTime.Text = "1000"
            Second(f, 85)
            ' The last two seconds go from 30 to 85: 55 counts, 27.5 CPS, corrected as n / (1 - n
            ' * tau) with tau = 1000 us = 0.001 s.
            Assert.Equal(27.5 / (1 - 27.5 * 0.001), Value(f.lbl_CPS), 2)
            f.cmb_SensorType.Text = "Counter"
            Second(f, 110)
            ' From 60 to 110 is 50 counts in two seconds: 25 CPS, left uncorrected for a counter.
            Assert.Equal(25, Value(f.lbl_CPS), 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FirZeroTakesTheWholeMeasureAndStartNewMeasureRestartsIt()
        Dim f As JalnoTia.Form1 = StartForm1()
        Try
            f.txt_FirSeconds.Text = "0"
            Second(f, 10)
            Second(f, 30)
            Second(f, 60)
            ' FIR 0: 60 counts in 3 seconds give 20 CPS, and precision uses all 60 counts.
            Assert.Equal(20, Value(f.lbl_CPS), 2)
            Assert.Equal(100 / Math.Sqrt(60), Value(f.lbl_Precision), 1)

            ' A new measure zeroes counts and seconds but keeps the last reading of 60 as its
            ' base, so 65 gives 5 counts in 1 second.
            f.ToolStripButton_StartMeasure.PerformClick()
            Second(f, 65)
            Assert.Equal(5, Value(f.lbl_CPS), 2)
            Assert.Equal(5, Value(f.lbl_Counts), 0)
            Assert.Equal(1, Value(f.lbl_TotalSeconds), 0)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PulsesWhilePausedAreNotCountedAndARestartedCounterCountsItsReading()
        Dim f As JalnoTia.Form1 = StartForm1()
        Try
            f.txt_FirSeconds.Text = "0"
            Second(f, 10)
            f.ToolStripButton_Run.PerformClick()
            Assert.False(f.ToolStripButton_Run.Checked)
            ' While paused, the jump to 500 adds no counts and closes no second; it becomes the
            ' base, since resuming at 520 adds only 20.
            Second(f, 500)
            Assert.Equal(10, Value(f.lbl_Counts), 0)
            Assert.Equal(1, Value(f.lbl_TotalSeconds), 0)

            f.ToolStripButton_Run.PerformClick()
            Second(f, 520)
            Assert.Equal(30, Value(f.lbl_Counts), 0)
            ' The HAL restarted: its reading of 7 is 7 new pulses.
            Second(f, 7)
            Assert.Equal(37, Value(f.lbl_Counts), 0)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheOutputSlotGetsUSvPerHourPlainOrOnTheLogScale()
        Dim f As JalnoTia.Form1 = StartForm1()
        Try
            ' 25.2 CPS: (25.2 - 0.2) / 25 * 10 = 10 uS/h.
            f.txt_FirSeconds.Text = "0"
            f.btn_OutputLinear.Checked = True
            Second(f, 25.2)
            ' In linear mode the output slot gets uS/h as it is.
            Assert.Equal(10, JalnoTia.Module_Slots.ReadSlot(SlotOut), 3)
            f.btn_OutputLinear.Checked = False
            ' Two seconds to 50.4 is again 25.2 CPS and 10 uS/h; the log value 1000 * (1 + 2) / 5
            ' = 600 has 1 as log10 of 10 and 2 as the offset that puts 0.01 uS/h at zero.
            Second(f, 50.4)
            Assert.Equal(1000 * (1 + 2) / 5, JalnoTia.Module_Slots.ReadSlot(SlotOut), 1)
            ' Below 0.01 uS/h the log output is clipped to 0.
            f.ToolStripButton_StartMeasure.PerformClick()
            ' The restarted measure's base is 50.4, so this reading brings no counts and 0 uS/h.
            Second(f, 50.4)
            Assert.Equal(0, JalnoTia.Module_Slots.ReadSlot(SlotOut), 3)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsSurviveSaveIniThenLoadIni()
        Dim f As JalnoTia.Form1 = StartForm1()
        Dim iniFile As String = Path.GetTempFileName()
        Try
            f.cmb_SensorType.Text = "Counter"
            f.txt_TubeSens.Text = "12.5"
            f.btn_OutputLinear.Checked = True
            f.btn_LogToFile.Checked = True
            f.txt_FieldSeparator.Text = ";"
            Form3.txt_HttpUrl.Text = "http://127.0.0.1:8080/post"
            ' Every saved value is then changed, so the checks pass only if Load_INI restores them
            ' from the file.
            JalnoTia.Module_INI.Save_INI(iniFile)

            f.cmb_SensorType.Text = "Geiger"
            f.txt_TubeSens.Text = "25"
            f.btn_OutputLinear.Checked = False
            f.btn_LogToFile.Checked = False
            f.txt_FieldSeparator.Text = ","
            Form3.txt_HttpUrl.Text = ""
            JalnoTia.Module_INI.Load_INI(iniFile)

            Assert.Equal("Counter", f.cmb_SensorType.Text)
            Assert.Equal(12.5, f.txt_TubeSens.NumericValue)
            Assert.True(f.btn_OutputLinear.Checked)
            Assert.True(f.btn_LogToFile.Checked)
            Assert.Equal(";", f.txt_FieldSeparator.Text)
            Assert.Equal("http://127.0.0.1:8080/post", Form3.txt_HttpUrl.Text)
        Finally
            f.Close()
            File.Delete(iniFile)
        End Try
    End Sub

End Class
