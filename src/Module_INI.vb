' The settings file: every parameter of the Options and Logs tabs and of the Controls group,
' the toggle states, Form3's fields, the language and the window bounds, one Name=Value a line.
Module Module_INI

    ' "" means the default file beside the program.
    Private Function IniFile(ByVal FileName As String) As String
        ' An empty name goes to JalnoTia_INI.txt in the program's folder. Save_INI and Load_INI
        ' both go through here, so the two always use the same default file.
        If FileName = "" Then Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JalnoTia_INI.txt")
        Return FileName
    End Function

    ''' <summary>
    ''' Each control's Name is its key in the file, so renaming a control in the designer leaves its
    ''' saved line unread. The Form1 and Form3 used here are the default instances, not the fresh
    ''' forms that DesignerDefaults builds.
    ''' </summary>
    Private Function IniControls() As Control()
        With Form1
            Return New Control() {.cmb_SensorType, .txt_TubeSens, .txt_TubeBkg, .txt_TubeDeadTime, _
                .txt_ClickVolume, .txt_ClickFrequency, .txt_AlarmVolume, .txt_AlarmFrequency, .txt_AlarmLevel, _
                .txt_SlotIn, .txt_SlotOut, .btn_OutputLinear, _
                .txt_FirSeconds, .txt_ScrollSpeed, .txt_PlotScale, .btn_ShowCandlesticks, _
                .chk_ExportWithHeader, .txt_DecimalSeparator, .txt_FieldSeparator, .txt_LogToFileTime, .btn_LogToFile, _
                .txt_LogToImagesTime, .cmb_LogImageType, .btn_LogToImages, .btn_LogChangeNames, _
                .btn_SendImagesToFtp, .btn_SendLogFileToFtp, .btn_SendDataToHttp, _
                Form3.txt_FtpFolder, Form3.txt_FtpUserName, Form3.txt_FtpPassword, Form3.txt_HttpUrl, Form3.txt_StationName}
        End With
    End Function

    ' A parameter's state as the file keeps it.
    Private Function Value(ByVal c As Control) As String
        ' Checked values are stored as "True" or "False", which CBool in SetValue reads back. Text
        ' boxes and the combo box are stored by their Text.
        If TypeOf c Is CheckBox Then Return DirectCast(c, CheckBox).Checked.ToString
        If TypeOf c Is CustomControlsLib.MyButton Then Return DirectCast(c, CustomControlsLib.MyButton).Checked.ToString
        Return c.Text
    End Function

    ' A combo box without the value selects its first item.
    Private Sub SetValue(ByVal c As Control, ByVal v As String)
        If TypeOf c Is CheckBox Then
            ' CBool accepts "True", "False" or a number. Any other text throws, and nothing in
            ' this module catches it.
            DirectCast(c, CheckBox).Checked = CBool(v)
        ElseIf TypeOf c Is CustomControlsLib.MyButton Then
            DirectCast(c, CustomControlsLib.MyButton).Checked = CBool(v)
        ElseIf TypeOf c Is ComboBox Then
            ' FindStringExact gives -1 when no item matches, and Math.Max turns that into item 0.
            DirectCast(c, ComboBox).SelectedIndex = Math.Max(0, DirectCast(c, ComboBox).FindStringExact(v))
        Else
            c.Text = v
        End If
    End Sub

    Friend Sub Save_INI(ByVal FileName As String)
        Dim lines As New List(Of String)
        For Each c As Control In IniControls()
            lines.Add(c.Name & "=" & Value(c))
        Next
        lines.Add("Run=" & Form1.ToolStripButton_Run.Checked.ToString)
        lines.Add("Language=" & Language)
        ' When the window is maximized or minimized, RestoreBounds gives its normal rectangle.
        ' Load_INI sets Bounds directly, so a window saved maximized comes back normal, at that
        ' size.
        Dim r As Rectangle = If(Form1.WindowState = FormWindowState.Normal, Form1.Bounds, Form1.RestoreBounds)
        lines.Add("Bounds=" & r.X & ";" & r.Y & ";" & r.Width & ";" & r.Height)
        File.WriteAllLines(IniFile(FileName), lines.ToArray)
    End Sub

    Friend Sub Load_INI(ByVal FileName As String)
        FileName = IniFile(FileName)
        If Not File.Exists(FileName) Then Return
        Dim values As New Dictionary(Of String, String)
        For Each line As String In File.ReadAllLines(FileName)
            Dim i As Integer = line.IndexOf("="c)
            ' The line is split at its first '=', so a value such as a=b keeps its own '='. Lines
            ' with no '=', or that start with '=', are skipped. When a key repeats, the later line
            ' wins.
            If i > 0 Then values(line.Substring(0, i)) = line.Substring(i + 1)
        Next
        Dim v As String = Nothing
        For Each c As Control In IniControls()
            ' A key missing from the file leaves its control as it is, so a file with fewer lines
            ' still loads.
            If values.TryGetValue(c.Name, v) Then SetValue(c, v)
        Next
        If values.TryGetValue("Run", v) Then Form1.ToolStripButton_Run.Checked = CBool(v)
        ' Only the name is stored here. The callers run SetLanguage afterwards to apply it.
        If values.TryGetValue("Language", v) Then Language = v
        If values.TryGetValue("Bounds", v) Then
            Dim b() As String = v.Split(";"c)
            ' The value needs four integers joined by ';', for example 10;20;800;600 gives X 10, Y
            ' 20, width 800 and height 600. With fewer parts, indexing throws.
            Form1.Bounds = New Rectangle(CInt(b(0)), CInt(b(1)), CInt(b(2)), CInt(b(3)))
        End If
    End Sub

    ' The parameters inside the given containers back to the values that the designer gives
    ' them, read from a new, never shown Form1 and Form3.
    Friend Sub DesignerDefaults(ByVal ParamArray Containers() As Control)
        ' The two new forms run InitializeComponent but are never shown, so their Load never runs
        ' Load_INI and they keep the designer's values. Both are disposed at the end.
        Using designer1 As New Form1, designer3 As New Form3
            For Each c As Control In IniControls()
                ' Contains is also true for nested controls, so a group box covers everything
                ' inside it.
                If Not Containers.Any(Function(g) g.Contains(c)) Then Continue For
                Dim designer As Form = If(TypeOf c.FindForm() Is Form3, CType(designer3, Form), designer1)
                ' Find searches child controls recursively by the same Name, and the first match
                ' is used.
                SetValue(c, Value(designer.Controls.Find(c.Name, True)(0)))
            Next
        End Using
    End Sub

End Module
