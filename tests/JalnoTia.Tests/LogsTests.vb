' The FTP server and the HTTP stand-in are started as the README says, by .ci/run.
Public Class LogsTests

    Private Const FtpFolder As String = "/tmp/jalnotia-ftp"
    Private Const HttpFile As String = "/tmp/jalnotia-http.txt"

    ' A form at 5 CPS (1.92 uS/h), and a minute of it.
    Private Function LogForm() As JalnoTia.Form1
        Dim f As JalnoTia.Form1 = StartForm1()
        ' FIR 0 averages over the whole measure, so each log line holds the rates of everything
        ' counted so far.
        f.txt_FirSeconds.Text = "0"
        ' With this setting, the image and FTP tests expect one repetition within the 60 seconds
        ' that Minute feeds.
        f.txt_LogToImagesTime.Text = "1"
        Form3.txt_FtpFolder.Text = "ftp://127.0.0.1:2121/"
        Form3.txt_FtpUserName.Text = "jalnotia"
        Form3.txt_FtpPassword.Text = "counts"
        Form3.txt_HttpUrl.Text = "http://127.0.0.1:8088/log"
        ' The log is deleted so the header test sees a new file; a file left by an earlier test
        ' would add lines.
        File.Delete(f.LogFileName())
        Dim images As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images")
        ' Emptying Images lets the GIF test's Single() find only the file this run made.
        If Directory.Exists(images) Then Directory.Delete(images, True)
        Return f
    End Function

    Private Sub Minute(ByVal f As JalnoTia.Form1)
        ' Starting from the slot's current reading lets a second Minute continue the running
        ' count; each step adds 5 pulses, so the rate stays at 5 CPS.
        Dim reading As Single = JalnoTia.Module_Slots.ReadSlot(SlotIn)
        For i As Integer = 1 To 60
            Second(f, reading + 5 * i)
        Next
    End Sub

    <Fact>
    Public Sub TheLogFileGetsAHeaderThenALineEachRepetitionWithItsSeparators()
        Dim f As JalnoTia.Form1 = LogForm()
        Try
            f.txt_FieldSeparator.Text = ";"
            f.txt_DecimalSeparator.Text = ","
            f.txt_LogToFileTime.Text = "2"
            f.btn_LogToFile.Checked = True
            ' After one second of a 2-second period, no file exists yet; the header is written
            ' together with the first line.
            Second(f, 5)
            Assert.False(File.Exists(f.LogFileName()))
            Second(f, 10)
            Dim lines() As String = File.ReadAllLines(f.LogFileName())
            Assert.Equal(2, lines.Length)
            Assert.Equal("Date time;CPS;CPM;uS/h;uR/h;Total counts;Total seconds", lines(0))
            ' Skip(1) drops the changing date. Two seconds with 10 counts give 5 CPS, 300 CPM, (5
            ' - 0.2) / 25 = 0.192 mR/h, so 192 uR/h and 1.92 uS/h, all with the comma decimal
            ' separator.
            Assert.Equal(New String() {"5,00", "300", "1,920", "192,0", "10", "2"}, lines(1).Split(";"c).Skip(1).ToArray())
            Second(f, 15)
            Second(f, 20)
            ' Two more seconds add exactly one line, so the period repeats rather than firing
            ' once.
            Assert.Equal(3, File.ReadAllLines(f.LogFileName()).Length)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ThePlotImageIsSavedEachRepetitionWithItsTypeAndNaming()
        Dim f As JalnoTia.Form1 = LogForm()
        Try
            f.btn_LogToImages.Checked = True
            f.cmb_LogImageType.Text = "PNG"
            Minute(f)
            Dim images As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images")
            Dim png() As Byte = File.ReadAllBytes(Path.Combine(images, "JalnoTia.png"))
            ' A PNG starts with one byte and then the ASCII letters PNG, so bytes 1 to 3 are read.
            Assert.Equal("PNG", Text.Encoding.ASCII.GetString(png, 1, 3))

            ' With changing names, the picture gets a name with date and time digits instead of
            ' overwriting JalnoTia.png.
            f.btn_LogChangeNames.Checked = True
            f.cmb_LogImageType.Text = "GIF"
            Minute(f)
            Dim gif As String = Directory.GetFiles(images, "JalnoTia_*.gif").Single()
            Assert.Matches("JalnoTia_\d{8}_\d{6}\.gif$", gif)
            ' A GIF starts with the letters GIF at byte 0.
            Assert.Equal("GIF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(gif), 0, 3))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheImageAndTheLogFileAreUploadedToTheFtpFolder()
        Dim f As JalnoTia.Form1 = LogForm()
        Try
            ' Old uploads are removed, so the equality checks below can only pass on this run's
            ' files.
            File.Delete(Path.Combine(FtpFolder, "JalnoTia.jpg"))
            File.Delete(Path.Combine(FtpFolder, "JalnoTia_Log.txt"))
            f.btn_LogToFile.Checked = True
            f.btn_SendImagesToFtp.Checked = True
            f.btn_SendLogFileToFtp.Checked = True
            Minute(f)
            ' No image type is set here, and the image is expected as JalnoTia.jpg, byte for byte
            ' the same as the local copy.
            Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images", "JalnoTia.jpg")), File.ReadAllBytes(Path.Combine(FtpFolder, "JalnoTia.jpg")))
            Assert.Equal(File.ReadAllText(f.LogFileName()), File.ReadAllText(Path.Combine(FtpFolder, "JalnoTia_Log.txt")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AFailedUploadLeavesTheMeasurementRunning()
        Dim f As JalnoTia.Form1 = LogForm()
        Try
            File.Delete(Path.Combine(FtpFolder, "JalnoTia.jpg"))
            ' A wrong password makes the FTP upload fail while the measure goes on.
            Form3.txt_FtpPassword.Text = "wrong"
            f.btn_SendImagesToFtp.Checked = True
            Minute(f)
            Assert.False(File.Exists(Path.Combine(FtpFolder, "JalnoTia.jpg")))
            ' Total seconds of 61 (StartForm1's untimed tick adds none, Minute's 60 plus this one)
            ' show that the timers kept working after the failed upload.
            Second(f, 1000)
            Assert.Equal(61, Value(f.lbl_TotalSeconds), 0)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WebSettingsShowForm3AndItsOkSavesTheSettingsAndHidesIt()
        Dim f As JalnoTia.Form1 = LogForm()
        Try
            ' The web settings button is on the log page; Button.PerformClick does nothing unless
            ' the button can be selected, so its tab is shown first.
            f.TabControl1.SelectedTab = f.TabPage_LogFile
            f.btn_WebSettings.PerformClick()
            Assert.True(Form3.Visible)
            Form3.txt_StationName.Text = "Test station"
            Form3.btn_OK.PerformClick()
            Assert.False(Form3.Visible)
            ' OK writes the settings into JalnoTia_INI.txt beside the build, which StartForm1
            ' deletes before every test.
            Assert.Contains("txt_StationName=Test station", File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JalnoTia_INI.txt")))
        Finally
            f.Close()
        End Try
    End Sub

    ' Mono's asynchronous sockets do not complete inside the test host: the program runs on its own.
    <Fact>
    Public Sub TheRunningProgramPostsItsDataToForm3sUrlEachRepetition()
        ' The ticks make the station name unique, so a line from an earlier run in the shared HTTP
        ' file cannot match.
        Dim station As String = "Test station " & Now.Ticks
        File.WriteAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JalnoTia_INI.txt"), New String() {"txt_SlotIn=-1", "txt_ClickVolume=0", _
            "txt_LogToImagesTime=1", "btn_SendDataToHttp=True", "txt_HttpUrl=http://127.0.0.1:8088/log", "txt_StationName=" & station})
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JalnoTia.exe")) With {.UseShellExecute = False})
        Dim line As String = Nothing
        Try
            ' Polls every half second, for at most 90 seconds, for the newest line naming this
            ' station.
            For i As Integer = 1 To 180
                Threading.Thread.Sleep(500)
                If File.Exists(HttpFile) Then line = File.ReadAllLines(HttpFile).LastOrDefault(Function(l) l.Contains(station))
                If line IsNot Nothing Then Exit For
            Next
        Finally
            ' The program is killed in Finally, so it does not outlive a test where no line came.
            program.Kill()
        End Try
        ' If no post arrived, line is still Nothing and the match fails.
        Assert.Matches("^POST /log station=" & station & " datetime=\d{4}-\d\d-\d\d \d\d:\d\d:\d\d cpm=0 ush=0.000$", line)
    End Sub

End Class
