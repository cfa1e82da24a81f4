''' <summary>
''' Drives the stack commands of the main window against a database seeded with three Spanish stacks
''' and four words, then checks the grid or queries the database. Where a command opens a modal
''' window, Answer is armed before the click, and database checks run only after WithMainWindow has
''' closed the window.
''' </summary>
Public Class StackJobsTests
    ''' <summary>
    ''' Stack IDs come out 1 to 3 and word IDs 1 to 4 in insertion order; stack B owns two words,
    ''' cat and child.
    ''' </summary>
    Const ThreeStacks As String = "INSERT INTO Stacks (Name, StackLanguage, Comments) VALUES ('A', 'Spanish', 'first'), ('B', 'Spanish', ''), ('C', 'Spanish', '');" &
        "INSERT INTO Words (StackID, English, Target, ShownBefore, Learned, Mastered) VALUES (1, 'dog', 'perro', 1, 1, 0), (2, 'cat', 'gato', 1, 0, 1), (2, 'child', 'niño', 1, 1, 1), (3, 'bread', 'pan', 1, 1, 0);"

    Private Shared Sub SelectStack(ByVal main As frmVocabTrainer, ByVal name As String)
        ' Clearing first leaves only the named row selected; First throws if no StackName cell
        ' matches.
        main.dgvStacks.ClearSelection()
        main.dgvStacks.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("StackName").Value.ToString = name).Selected = True
    End Sub

    <Fact>
    Public Sub DeleteSelectedRemovesTheStackAndItsWords()
        MakeDatabases(ThreeStacks)
        WithMainWindow(
            Sub(main)
                SelectStack(main, "B")
                ' This is set up before the click because the confirmation box blocks PerformClick
                ' until Yes is pressed.
                Answer(Click("Yes"))
                main.DeleteSelectToolStripMenuItem.PerformClick()
                Assert.Equal({"A", "C"}, MainWindowTests.StackNames(main))
            End Sub)
        ' Words 2 and 3 belonged to stack B and are gone, and the remaining rows keep stack IDs 1
        ' and 3.
        Assert.Equal("1|dog;3|bread", Query("SELECT StackID, English FROM Words ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub ResetStackStatisticsClearsOnlyTheSelectedStack()
        MakeDatabases(ThreeStacks)
        WithMainWindow(
            Sub(main)
                SelectStack(main, "B")
                ' No Answer is armed, so a modal window here would block the thread until
                ' WithMainWindow times out.
                main.ResetStackStatisticsToolStripMenuItem.PerformClick()
            End Sub)
        ' Stack B's rows go from 2|1|0|1 and 2|1|1|1 to 2|0|0|0, while stacks 1 and 3 keep their
        ' flags.
        Assert.Equal("1|1|1|0;2|0|0|0;2|0|0|0;3|1|1|0", Query("SELECT StackID, ShownBefore, Learned, Mastered FROM Words ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub NewLanguageTakesTheNextStack()
        MakeDatabases(ThreeStacks)
        WithMainWindow(
            Sub(main)
                Answer(Type("Latin"))
                main.AddANewTargetLanguageToolStripMenuItem.PerformClick()
                Assert.Equal("Latin", main.cmbLang.Text)
                ' The editor is closed untouched, so the new stack must exist already, as ID 4
                ' after the three seeded ones.
                Answer(Sub(editor) editor.Close())
                main.AddNewStackToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal("Latin", Query("SELECT StackLanguage FROM Stacks WHERE ID = 4"))
    End Sub

    <Fact>
    Public Sub StackLimitShowsThatManyStacks()
        MakeDatabases(ThreeStacks)
        WithMainWindow(
            Sub(main)
                main.txtStackLimit.Text = "2"
                Pump(800)
                Assert.Equal({"A", "B"}, MainWindowTests.StackNames(main))
                main.txtStackLimit.Text = ""
                Pump(800)
                Assert.Equal(3, main.dgvStacks.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportedDataImportsAsTheSameStacks()
        MakeDatabases(ThreeStacks)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath, "export.txt")
        IO.File.Delete(file)
        Const Everything As String = "SELECT Name, StackLanguage, Comments, English, Target, Learned, Mastered FROM Stacks JOIN Words ON StackID = Stacks.ID ORDER BY Words.ID"
        Dim before As String = Query(Everything)
        WithMainWindow(
            Sub(main)
                Answer(Type(file), Click("OK"))
                main.ExportDataToolStripMenuItem.PerformClick()
            End Sub)
        ' The import is the only source of the rows compared below.
        MakeDatabases()
        WithMainWindow(
            Sub(main)
                Answer(Type(file), Type("Imported"), Type("|"), Click("No"), Click("OK"))
                main.ImportDataToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal(before, Query(Everything))
    End Sub
    <Fact>
    Public Sub MemorizerExportHasARecordPerWordOfTheSelectedStack()
        MakeDatabases(ThreeStacks)
        Dim pdb As String = IO.Path.Combine(IO.Path.GetTempPath, "stacks.pdb")
        IO.File.Delete(pdb)
        WithMainWindow(
            Sub(main)
                SelectStack(main, "B")
                Answer(Type(pdb), Type("Animals"), Click("OK"))
                main.ExportSelecedStacksToMemorizerToolStripMenuItem.PerformClick()
            End Sub)
        Dim bytes() As Byte = IO.File.ReadAllBytes(pdb)
        ' A big-endian 16-bit value at offsets 76 and 77 must equal stack B's word count of 2.
        Assert.Equal(2, bytes(76) * 256 + bytes(77))
        Assert.Contains("cat" & Chr(0) & "gato", Text.Encoding.ASCII.GetString(bytes))
    End Sub
End Class
