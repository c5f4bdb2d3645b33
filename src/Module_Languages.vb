' The texts of Form1 and Form3 in one language, from Languages/<Language>.txt beside the program:
' one ControlName=Text a line, Form3's names written as Form3.ControlName.
Module Module_Languages

    Friend Language As String = "English"

    Friend Sub SetLanguage(ByVal NewLanguage As String)
        ' When the file is missing, the method returns before Language changes, so the texts and
        ' menu check marks stay as they were.
        Dim FileName As String = Path.Combine(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Languages"), NewLanguage & ".txt")
        If Not File.Exists(FileName) Then Return
        Language = NewLanguage
        For Each line As String In File.ReadAllLines(FileName, Text.Encoding.UTF8)
            Dim i As Integer = line.IndexOf("="c)
            ' Lines are split at the first '='. Lines without one, or starting with one, are
            ' skipped.
            If i > 0 Then SetText(line.Substring(0, i), line.Substring(i + 1))
        Next
        For Each item As ToolStripMenuItem In Form1.Menu_Language.DropDownItems
            ' Only the item named Menu_Language_ plus the language gets the check mark.
            ' Menu_Language_Click passes that same suffix.
            item.Checked = (item.Name = "Menu_Language_" & Language)
        Next
    End Sub

    Private Sub SetText(ByVal Name As String, ByVal NewText As String)
        Dim form As Form = Form1
        If Name.StartsWith("Form3.") Then
            form = Form3
            Name = Name.Substring(6)
        End If
        ' A line keyed by the form's own name sets its title.
        If Name = form.Name Then
            form.Text = NewText
            Return
        End If
        For Each c As Control In form.Controls.Find(Name, True)
            c.Text = NewText
        Next
        If form Is Form3 Then Return
        ' Menu and tool strip items are not controls, so Controls.Find misses them and the strips
        ' are searched here instead.
        Dim MenuItems = Form1.MenuStrip1.Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Find(Name, False))
        For Each item As ToolStripItem In MenuItems.Concat(Form1.MenuStrip1.Items.Find(Name, True)).Concat(Form1.ToolStrip1.Items.Find(Name, True))
            item.Text = NewText
        Next
    End Sub

End Module
