''' <summary>
''' Imports pipe-separated word files through the main window's import menu and checks the stacks
''' and words that end up in the database. A file of 30 Spanish words and one German word shows a
''' long stack split into parts with its Learned and Mastered flags kept, and a file without an
''' English column adds no stack and shows the NoL1Column message.
''' </summary>
Public Class ImportTests

    ''' <summary>
    ''' Each call overwrites the same file in the temp folder.
    ''' </summary>
    Private Shared Function WriteFile(ByVal ParamArray lines() As String) As String
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath, "import.txt")
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    <Fact>
    Public Sub ImportSplitsLongStacksAndKeepsTheFlags()
        MakeDatabases()
        Dim lines As New List(Of String) From {"Stackname|English|Foreign|Language|Comment|Learned|Mastered"}
        For i As Integer = 1 To 30
            ' Thirty Numbers words; only n2 is marked learned and only n27 mastered.
            lines.Add("Numbers|n" & i & "|numero" & i & "|Spanish|count|" & If(i = 2, 1, 0) & "|" & If(i = 27, 1, 0))
        Next
        lines.Add("Tiere|dog|Hund|German||0|0")
        Dim file As String = WriteFile(lines.ToArray)
        Dim shown As New List(Of String)
        WithMainWindow(
            Sub(main)
                ' The import's questions are answered in turn: the file's path, "Imported", the |
                ' separator and Yes; the closing message is kept in shown.
                Answer(Type(file), Type("Imported"), Type("|"), Click("Yes"), Read(shown))
                main.ImportDataToolStripMenuItem.PerformClick()
                Assert.Equal({"German", "Spanish"}, main.cmbLang.Items.Cast(Of String))
            End Sub)
        ' 3 stacks (Numbers, its second part, Tiere) and 31 words: the 30 Numbers words plus the
        ' German one.
        Assert.Contains(String.Format(frmVocabTrainer.GeneralStrings.GetString("ImportComplete"), 3, 31), shown.Single)
        ' The 30 words end up as 25 in Numbers and 5 in "Numbers part 02"; the expected strings
        ' join columns with | and rows with ;.
        Assert.Equal("Numbers|Spanish|25;Numbers part 02|Spanish|5;Tiere|German|1", Query("SELECT Name, StackLanguage, COUNT(Words.ID) FROM Stacks JOIN Words ON StackID = Stacks.ID GROUP BY Stacks.ID ORDER BY Stacks.ID"))
        ' Only the two flagged words have ShownBefore set, and each keeps its own flag.
        Assert.Equal("n2|1|0|1;n27|0|1|1", Query("SELECT English, Learned, Mastered, ShownBefore FROM Words WHERE ShownBefore <> 0 ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub FileWithoutAnEnglishColumnAddsNothing()
        MakeDatabases()
        Dim file As String = WriteFile("Stackname|Word|Foreign", "Tiere|dog|Hund")
        Dim shown As New List(Of String)
        WithMainWindow(
            Sub(main)
                Answer(Type(file), Type("Imported"), Type("|"), Click("No"), Read(shown))
                main.ImportDataToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Contains(frmVocabTrainer.GeneralStrings.GetString("NoL1Column"), shown.Single)
        Assert.Equal("0", Query("SELECT COUNT(*) FROM Stacks"))
    End Sub
End Class
