' What the tests share: fresh databases beside the program, the main window shown on a thread of
' its own, and answers to the message boxes and dialogs that the program opens and waits on.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestHelpers
    Public ReadOnly AppDir As String = IO.Path.GetDirectoryName(GetType(frmVocabTrainer).Assembly.Location)

    ''' <summary>
    ''' Makes both databases anew from their schemas, then runs the given SQL on each.
    ''' </summary>
    Public Sub MakeDatabases(Optional ByVal VocabSql As String = "", Optional ByVal GrammarSql As String = "")
        For Each db As String() In {New String() {"Vocabulary", VocabSql}, New String() {"Grammar", GrammarSql}}
            Dim path As String = IO.Path.Combine(AppDir, db(0) & ".mdb")
            IO.File.Delete(path)
            Run(path, IO.File.ReadAllText(IO.Path.Combine(AppDir, db(0) & ".sql")) & db(1))
        Next
    End Sub

    Private Function Run(ByVal path As String, ByVal sql As String) As String
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path & ";Version=3")
            conn.Open()
            Using reader = New Mono.Data.Sqlite.SqliteCommand(sql, conn).ExecuteReader
                Dim rows As New List(Of String)
                While reader.Read
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString)))
                End While
                Return String.Join(";", rows)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The rows a query on the vocabulary database gives, columns joined by "|", rows by ";".
    ''' </summary>
    Public Function Query(ByVal sql As String, Optional ByVal db As String = "Vocabulary") As String
        Return Run(IO.Path.Combine(AppDir, db & ".mdb"), sql)
    End Function

    ''' <summary>
    ''' Shows the main window on a thread of its own, runs the test on it, then closes it.
    ''' </summary>
    Public Sub WithMainWindow(ByVal body As Action(Of frmVocabTrainer))
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Dim main As New frmVocabTrainer
                Try
                    main.Show()
                    body(main)
                Catch ex As Exception
                    failure = ex
                Finally
                    main.Close()
                End Try
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        ' A dialog left unanswered would wait for ever: the test fails instead.
        t.IsBackground = True
        t.Start()
        Assert.True(t.Join(60000), "a window waited for an answer")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString)
    End Sub

    ''' <summary>
    ''' Lets the message loop run for a while, so timers and other threads' calls get through.
    ''' </summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Answers the modal windows that the next step opens, one action each, in order.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray actions() As Action(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(actions)
        Dim handled As New List(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dlg As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f))
                If dlg Is Nothing Then Return
                handled.Add(dlg)
                Dim action As Action(Of Form) = pending.Dequeue()
                If pending.Count = 0 Then timer.Stop()
                action(dlg)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' The controls of a window, its own and those inside others.
    ''' </summary>
    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Clicks the button of a dialog whose text is the given one.
    ''' </summary>
    Public Function Click(ByVal text As String) As Action(Of Form)
        Return Sub(dlg) AllControls(dlg).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Function

    ''' <summary>
    ''' Types into the dialog's text box (an input box's answer, a file dialog's name) and clicks
    ''' its accept button.
    ''' </summary>
    Public Function Type(ByVal text As String) As Action(Of Form)
        Return Sub(dlg)
                   AllControls(dlg).Where(Function(c) TypeOf c Is TextBox Or TypeOf c Is ComboBox).OrderBy(Function(c) c.TabIndex).First.Text = text
                   CType(dlg.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Keeps the texts a dialog shows, then presses its accept button.
    ''' </summary>
    Public Function Read(ByVal shown As List(Of String)) As Action(Of Form)
        Return Sub(dlg)
                   ' A message box draws its text itself and keeps it in a field of its own.
                   Dim texts = dlg.GetType.GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(dlg)))
                   shown.Add(dlg.Text & ": " & String.Join(" ", AllControls(dlg).Select(Function(c) c.Text).Concat(texts)))
                   CType(dlg.AcceptButton, Button).PerformClick()
               End Sub
    End Function
End Module
