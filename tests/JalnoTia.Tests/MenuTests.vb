''' <summary>
''' Exercises Form1's menu commands: saving an image of the plot or of the whole window, the three
''' Defaults items and what each one leaves alone, and the sensor presets. SaveImage is private, so
''' it is called by reflection with a path and a flag, True for the plot and False for the window.
''' The image format follows the file extension, which the header bytes confirm.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub SaveImageWritesTheWindowOrThePlotInTheFormatOfItsExtension()
        Dim f As JalnoTia.Form1 = StartForm1()
        Dim plot As String = Path.Combine(Path.GetTempPath(), "jalnotia-plot.gif")
        Dim window As String = Path.Combine(Path.GetTempPath(), "jalnotia-window.png")
        Try
            ' One second first, so the plot has been drawn before it is saved.
            Second(f, 5)
            f.GetType().GetMethod("SaveImage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {plot, True})
            f.GetType().GetMethod("SaveImage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {window, False})
            Assert.Equal("GIF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(plot), 0, 3))
            ' A PNG has the letters PNG at bytes 1 to 3, and a GIF has GIF at byte 0.
            Assert.Equal("PNG", Text.Encoding.ASCII.GetString(File.ReadAllBytes(window), 1, 3))
            Using img As Image = Image.FromFile(plot)
                ' The plot image keeps the picture box's size, and the window image keeps the
                ' form's size.
                Assert.Equal(f.pbox_ScrollingScope.Size, img.Size)
            End Using
            Using img As Image = Image.FromFile(window)
                Assert.Equal(f.Size, img.Size)
            End Using
        Finally
            f.Close()
            File.Delete(plot)
            File.Delete(window)
        End Try
    End Sub

    <Fact>
    Public Sub EachDefaultsItemRestoresItsGroupAndLeavesTheOthers()
        Dim f As JalnoTia.Form1 = StartForm1()
        Try
            f.txt_ClickVolume.Text = "7"
            f.txt_TubeSens.Text = "77"
            f.txt_ScrollSpeed.Text = "70"
            f.btn_LogToImages.Checked = True
            ' Sound defaults reset only the click volume; the sensitivity of 77 stays.
            f.Menu_Tools_SoundDefaults.PerformClick()
            Assert.Equal("50", f.txt_ClickVolume.Text)
            Assert.Equal("77", f.txt_TubeSens.Text)

            ' Sensor defaults reset sensitivity and type, but leave the scroll speed of 70.
            f.Menu_Tools_AllSensorDefaults.PerformClick()
            Assert.Equal("25", f.txt_TubeSens.Text)
            Assert.Equal("Geiger", f.cmb_SensorType.Text)
            Assert.Equal("70", f.txt_ScrollSpeed.Text)

            Form3.txt_FtpUserName.Text = "someone"
            ' All-parameter defaults reach Form3's FTP fields too, and set the output slot to -1,
            ' undoing StartForm1's 901.
            f.Menu_Tools_AllParamsDefaults.PerformClick()
            Assert.Equal("10", f.txt_ScrollSpeed.Text)
            Assert.False(f.btn_LogToImages.Checked)
            Assert.True(f.btn_ShowCandlesticks.Checked)
            Assert.Equal("-1", f.txt_SlotOut.Text)
            Assert.Equal("", Form3.txt_FtpUserName.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ASensorPresetFillsTypeSensitivityBackgroundAndDeadTime()
        Dim f As JalnoTia.Form1 = StartForm1()
        Try
            ' A preset sets type, sensitivity, background and dead time together; SBM20 then
            ' switching back to Geiger shows that the type does not carry over from the previous
            ' preset.
            f.Menu_Defaults_Sensor_2xBPW34.PerformClick()
            Assert.Equal("Counter", f.cmb_SensorType.Text)
            Assert.Equal(1, f.txt_TubeSens.NumericValue)
            Assert.Equal(0.02, f.txt_TubeBkg.NumericValue)
            Assert.Equal(0, f.txt_TubeDeadTime.NumericValue)
            f.Menu_Defaults_Sensor_SBM20.PerformClick()
            Assert.Equal("Geiger", f.cmb_SensorType.Text)
            Assert.Equal(190, f.txt_TubeDeadTime.NumericValue)
        Finally
            f.Close()
        End Try
    End Sub

End Class
