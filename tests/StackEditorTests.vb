''' <summary>
''' Drives the stack editor from the main window's menus. A new stack gets three words, added with
''' the button and with Enter; one is corrected in the grid, one is deleted, and the stack is given
''' a new name and language. Reopening it then shows what was saved. A second test shows that adding
''' with the foreign box empty gives the EnterBothWords message and saves nothing.
''' </summary>
Public Class StackEditorTests

    Private Shared Sub PressEnter(ByVal box As TextBox)
        ' Calls the protected OnKeyDown through reflection, which raises KeyDown with Enter as a
        ' keypress in the box would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub AddNewStackEditsWordsAndRenamesIt()
        ' An existing Spanish stack, so the language list holds Spanish besides the new Italian.
        MakeDatabases("INSERT INTO Stacks (Name, StackLanguage, Comments) VALUES ('Comida', 'Spanish', '');")
        WithMainWindow(
            Sub(main)
                Answer(Sub(dlg)
                           Dim editor As frmEditStack = CType(dlg, frmEditStack)
                           editor.txtEnglish.Text = "dog"
                           editor.txtForeign.Text = "perro"
                           editor.btnAdd.PerformClick()
                           editor.txtEnglish.Text = "cat"
                           editor.txtForeign.Text = "gatto"
                           PressEnter(editor.txtForeign)
                           editor.txtEnglish.Text = "bird"
                           editor.txtForeign.Text = "pájaro"
                           editor.btnAdd.PerformClick()
                           ' Three rows: Enter in the foreign box added "cat" just as the button
                           ' did.
                           Assert.Equal(3, editor.dgv.Rows.Count)
                           editor.dgv.ClearSelection()
                           Answer(Click("OK"))
                           ' Nothing is selected, so Delete shows a message, answered with OK, and
                           ' removes no row, since row 2 is still there afterwards.
                           editor.btnDelete.PerformClick()
                           ' The typo "gatto" is corrected directly in the grid.
                           editor.dgv.Rows(1).Cells("Target").Value = "gato"
                           editor.dgv.ClearSelection()
                           editor.dgv.Rows(2).Selected = True
                           editor.btnDelete.PerformClick()
                           editor.txtName.Text = "Animales"
                           editor.cmbLang.Text = "Italian"
                           editor.btnClose.PerformClick()
                       End Sub)
                main.AddNewStackToolStripMenuItem.PerformClick()
                ' Only dog and the corrected cat are saved: the grid edit and the deletion of bird
                ' reached the database by the time the editor closed.
                Assert.Equal("dog|perro;cat|gato", Query("SELECT English, Target FROM Words ORDER BY ID"))
                Assert.Equal({"Italian", "Spanish"}, main.cmbLang.Items.Cast(Of String))
                main.cmbLang.SelectedItem = "Italian"
                Assert.Equal({"Animales"}, MainWindowTests.StackNames(main))
                ' A stack must be selected for Edit Selected Stack to open it.
                main.dgvStacks.Rows(0).Selected = True

                Dim words As New List(Of String)
                Answer(Sub(dlg)
                           Dim editor As frmEditStack = CType(dlg, frmEditStack)
                           words.Add(editor.txtName.Text)
                           ' Each row becomes "English=Target", after the stack's name.
                           words.AddRange(editor.dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("English").Value & "=" & r.Cells("Target").Value)))
                           editor.Close()
                       End Sub)
                main.EditSelectedStackToolStripMenuItem.PerformClick()
                Assert.Equal({"Animales", "dog=perro", "cat=gato"}, words)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddWithAnEmptyBoxShowsEnterBothWords()
        MakeDatabases()
        Dim shown As New List(Of String)
        WithMainWindow(
            Sub(main)
                Answer(Sub(dlg)
                           Dim editor As frmEditStack = CType(dlg, frmEditStack)
                           editor.txtEnglish.Text = "dog"
                           ' The answer is set up before the click, because the message it reads
                           ' is shown during the click.
                           Answer(Read(shown))
                           editor.btnAdd.PerformClick()
                           editor.Close()
                       End Sub)
                main.AddNewStackToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Contains(frmVocabTrainer.GeneralStrings.GetString("EnterBothWords"), shown.Single)
        ' The stack opened in the editor gets no word from the failed add.
        Assert.Equal("0", Query("SELECT COUNT(*) FROM Words"))
    End Sub
End Class
