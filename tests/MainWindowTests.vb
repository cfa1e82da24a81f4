''' <summary>
''' Starts the built program as a separate process to see that it stays up, checks that the main
''' window lists the languages and the stacks of the chosen language, and shows the unhandled-error
''' dialog on a thread of its own to see its message and that OK ends it.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' One German stack and two Spanish ones, with the Spanish ones inserted out of name order.
    ''' </summary>
    Const TwoLanguages As String = "INSERT INTO Stacks (Name, StackLanguage, Comments) VALUES ('Tiere', 'German', ''), ('Comida', 'Spanish', ''), ('Animales', 'Spanish', 'zoo');"

    <Fact>
    Public Sub ProgramStartsAndStaysUp()
        MakeDatabases()
        Dim start As New ProcessStartInfo("mono", "VocabularyTrainer.exe") With {.WorkingDirectory = AppDir, .UseShellExecute = False}
        Dim program As Process = Process.Start(start)
        Try
            ' WaitForExit returning False means the program was still running after 8 seconds;
            ' Kill in Finally ends it whatever the assertion gives.
            Assert.False(program.WaitForExit(8000), "the program ended at its start")
        Finally
            program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ListsTheStacksOfTheChosenLanguage()
        MakeDatabases(TwoLanguages)
        WithMainWindow(
            Sub(main)
                Assert.Equal({"German", "Spanish"}, main.cmbLang.Items.Cast(Of String))
                ' German, the first language in the list, is the one chosen at start.
                Assert.Equal("German", main.cmbLang.Text)
                Assert.Equal({"Tiere"}, StackNames(main))
                main.cmbLang.SelectedItem = "Spanish"
                ' Animales comes before Comida although it was inserted after it, so the list is
                ' in name order.
                Assert.Equal({"Animales", "Comida"}, StackNames(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub ErrorDialogShowsTheErrorAndWaitsForOK()
        Dim shown As New List(Of String)
        ' ShowDialog blocks the thread that calls it until the dialog closes, so it runs on its
        ' own thread, with its answer set up beforehand, and the test waits on Join with a
        ' timeout.
        Dim t As New Threading.Thread(
            Sub()
                Dim errForm As New frmUnhandledEx(New InvalidOperationException("The disk is full"))
                clsGlobals.AddGenericFormHandlers(errForm)
                Answer(Read(shown))
                errForm.ShowErrDlg()
            End Sub)
        t.Start()
        Assert.True(t.Join(10000), "the dialog did not close on OK")
        Assert.Contains("The disk is full", shown.Single)
    End Sub

    Public Shared Function StackNames(ByVal main As frmVocabTrainer) As IEnumerable(Of String)
        ' Reads the StackName cell of each grid row.
        Return main.dgvStacks.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("StackName").Value.ToString).ToList
    End Function
End Class
