''' <summary>
''' Shows the program's default Form1 instance and checks the top-level menu captions, the tab page
''' names and the start button's text, closing the form even when an assertion fails. Unlike the
''' other tests it does not go through StartForm1, so the form's timers keep running.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub MainFormOpensWithMenusToolbarAndTabs()
        Dim f As JalnoTia.Form1 = Global.JalnoTia.My.MyProject.Forms.Form1
        f.Show()
        Try
            Assert.True(f.Visible)
            Assert.Equal(New String() {"File", "Tools", "Sensor type", "Language", "Help", "About"}, f.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
            Assert.Equal(New String() {"Operation", "Options", "Logs"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
            Assert.Equal("Start new measure", f.ToolStripButton_StartMeasure.Text)
        Finally
            f.Close()
        End Try
    End Sub

End Class
