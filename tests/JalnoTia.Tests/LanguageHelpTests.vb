''' <summary>
''' Drives Form1's Language and Help menus through PerformClick. The language test switches to
''' Italian and back, checking captions on Form1 and on the shared Form3 instance, which of the two
''' items is checked, and that Save_INI records the choice. The help test maps every Help item
''' except the program-folder one through HelpDocument and expects an existing, distinct file for
''' each.
''' </summary>
Public Class LanguageHelpTests

    <Fact>
    Public Sub ItalianoThenEnglishSetAndRestoreTheTextsAndTheCheckedItem()
        Dim f As JalnoTia.Form1 = StartForm1()
        ' A fresh temporary file, so Save_INI never writes the program's own JalnoTia_INI.txt;
        ' Finally deletes it.
        Dim iniFile As String = Path.GetTempFileName()
        Try
            f.Menu_Language_Italian.PerformClick()
            Assert.Equal("Strumenti", f.Menu_Tools.Text)
            Assert.Equal("Carica configurazione", f.Menu_File_LoadConfiguration.Text)
            Assert.Equal("Volume click", f.Label_ClickVolume.Text)
            Assert.Equal("Registra su file di testo", f.btn_LogToFile.Text)
            Assert.Equal("Nome utente", Form3.Label1.Text)
            Assert.True(f.Menu_Language_Italian.Checked)
            Assert.False(f.Menu_Language_English.Checked)
            JalnoTia.Module_INI.Save_INI(iniFile)
            Assert.Contains("Language=Italian", File.ReadAllLines(iniFile))

            f.Menu_Language_English.PerformClick()
            Assert.Equal("Tools", f.Menu_Tools.Text)
            Assert.Equal("Load configuration", f.Menu_File_LoadConfiguration.Text)
            Assert.Equal("Click volume", f.Label_ClickVolume.Text)
            Assert.Equal("Log to text file", f.btn_LogToFile.Text)
            Assert.Equal("User name", Form3.Label1.Text)
            Assert.True(f.Menu_Language_English.Checked)
            Assert.False(f.Menu_Language_Italian.Checked)
        Finally
            f.Close()
            File.Delete(iniFile)
        End Try
    End Sub

    <Fact>
    Public Sub EachHelpItemNamesItsOwnDocumentInTheBuildOutput()
        Dim f As JalnoTia.Form1 = StartForm1()
        Try
            Dim items = f.Menu_Help.DropDownItems.OfType(Of ToolStripMenuItem)().Where(Function(i) i IsNot f.Menu_Help_OpenProgramFolder).ToList()
            ' Ten items, and ten distinct paths below, so no two items can open the same document.
            Assert.Equal(10, items.Count)
            Dim documents = items.Select(Function(i) f.HelpDocument(i)).ToList()
            Assert.All(documents, Sub(d) Assert.True(File.Exists(d), d))
            Assert.Equal(10, documents.Distinct().Count())
        Finally
            f.Close()
        End Try
    End Sub

End Class
