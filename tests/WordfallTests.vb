''' <summary>
''' Starts the falling-words game from two selected stacks and checks which words fall, how a typed
''' answer scores, and that closing the game shows the main window again and ends its word thread.
''' Private fields of the game are read through reflection.
''' </summary>
Public Class WordfallTests

    ''' <summary>
    ''' The translations of the words falling now, read from the game's own list.
    ''' </summary>
    Private Shared Function Falling(ByVal game As frmWordfall) As List(Of String)
        ' Running is a private ArrayList whose items expose a public L2 field, and sorting makes
        ' the comparison independent of order.
        Dim running As ArrayList = CType(GetType(frmWordfall).GetField("Running", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(game), ArrayList)
        Return running.ToArray.Select(Function(w) CStr(w.GetType.GetField("L2").GetValue(w))).OrderBy(Function(s) s).ToList
    End Function

    <Fact>
    Public Sub WordsOfTheSelectedStacksFallAndAnswersScore()
        MakeDatabases("INSERT INTO Stacks (Name, StackLanguage, Comments) VALUES ('A', 'Spanish', ''), ('B', 'Spanish', ''), ('C', 'Spanish', '');" &
                      "INSERT INTO Words (StackID, English, Target, Learned) VALUES (1, 'child', 'niño', 1), (2, 'cat', 'gato', 0), (3, 'bread', 'pan', 0);")
        WithMainWindow(
            Sub(main)
                main.dgvStacks.ClearSelection()
                main.dgvStacks.Rows(0).Selected = True
                main.dgvStacks.Rows(1).Selected = True
                main.PlayWordFallToolStripMenuItem.PerformClick()
                Dim game As frmWordfall = Application.OpenForms.OfType(Of frmWordfall).Single
                Assert.False(main.Visible)
                Pump(1500)
                ' Stack C's bread is absent, and niño falls even though its Learned flag is set.
                Assert.Equal({"gato", "niño"}, Falling(game))

                game.TextBox1.Text = "NINO"
                Pump(300)
                ' The test expects "NINO" to count as an answer for niño, so the box is cleared.
                Assert.Equal("", game.TextBox1.Text)
                Assert.Equal("40", game.txtScore.Text)

                Dim thread As Threading.Thread = CType(GetType(frmWordfall).GetField("WordThread", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(game), Threading.Thread)
                game.Close()
                Assert.True(main.Visible)
                ' This fails if the game's word thread is still running five seconds after the
                ' close.
                Assert.True(thread.Join(5000), "the word thread goes on after closing")
            End Sub)
    End Sub
End Class
