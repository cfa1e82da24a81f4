''' <summary>
''' A falling-words vocabulary drill. RunWords loads word pairs from the owning frmVocabTrainer and
''' starts a worker thread running UpdateWord. Each pass of that thread moves due words down one
''' pixel, drops those past the panel bottom with a penalty, and adds one new word near the top
''' while fewer than MaxAtOnce are falling. The Running list is shared by that thread, the Paint
''' handler and the answer box, and each of them holds a SyncLock on it. Typing a word's foreign
''' text removes it and adds points, and score thresholds nudge Interval to make words fall faster
''' or slower.
''' </summary>
Public Class frmWordfall

    Dim Words As ArrayList
    Dim Running As New ArrayList
    Dim MaxAtOnce As Integer = 9
    ''' <summary>
    ''' Seconds each word waits between one-pixel steps, so smaller means faster. TrackBar1 sets it
    ''' to Value/1000, so a value of 77 gives 0.077.
    ''' </summary>
    Dim Interval As Single = 0.077
    Dim Rand As New Random
    Dim WordThread As System.Threading.Thread
    Dim TextFont As New Font("Arial", 9.5)

    Dim Score As Long = 0
    Dim InCritSection As Boolean = False
    Dim IsClosed As Boolean

    ''' <summary>
    ''' One word on screen. L1 is always drawn, L2 is the expected answer, and UpdatedTime is when
    ''' this word last moved.
    ''' </summary>
    Private Class RunningWord
        Public L1 As String
        Public L2 As String
        Public Location As Rectangle
        Public UpdatedTime As Date
    End Class

    ''' <summary>
    ''' Setting IsClosed also makes UpdateWord exit at the top of its next pass. Showing the owner
    ''' requires the form to have been opened with one.
    ''' </summary>
    Private Sub frmWordfall_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not WordThread Is Nothing Then
            WordThread.Abort()
        End If
        IsClosed = True
        Me.Owner.Show()
    End Sub

    ''' <summary>
    ''' The owner must be a frmVocabTrainer. Words must be filled before the thread starts, because
    ''' UpdateWord reads it.
    ''' </summary>
    Public Sub RunWords()
        'Get the selected stacks and load them into a temporary ArrayList.
        Words = CType(Me.Owner, frmVocabTrainer).DumpSelectedStacksToWordArrayList(False, True, True)

        WordThread = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf UpdateWord))
        WordThread.Start()

    End Sub

    Sub UpdateWord()
        Do
            If IsClosed Then Exit Sub
            Dim Changed As Boolean = False
            SyncLock Running
                Try
                    For i As Integer = 0 To Running.Count - 1
                        ' The For bound is fixed when the loop starts, but RemoveAt shrinks the
                        ' list. This check stops indexing past the end. The item that shifts into
                        ' slot i after a removal is skipped until the next pass.
                        If i > Running.Count - 1 Then Exit For
                        ' Each word keeps its own timer, so words step independently rather than
                        ' all at once.
                        If Now.Subtract(CType(Running(i), RunningWord).UpdatedTime).TotalSeconds > Interval Then
                            Changed = True
                            Dim p As New Point(CType(Running(i), RunningWord).Location.Location.X, CType(Running(i), RunningWord).Location.Location.Y + 1)
                            Dim r As Rectangle = CType(Running(i), RunningWord).Location
                            r.Location = p
                            CType(Running(i), RunningWord).Location = r
                            CType(Running(i), RunningWord).UpdatedTime = Now
                            ' This compares the top edge, so a word is removed only after it has
                            ' fully left the panel.
                            If CType(Running(i), RunningWord).Location.Location.Y > FallPanel.Height Then
                                Running.RemoveAt(i)
                                Score -= 50
                                ' Below -200, each missed word slows the fall: 0.077 becomes
                                ' 0.079.
                                If Score < -200 Then
                                    Interval += 0.002
                                End If
                            End If
                        End If
                    Next
                Catch
                    ' ignore errors here.
                End Try
                Dim Attempts As Integer = 0
                Dim MaxAttempts As Integer = 1000
                If Running.Count < MaxAtOnce Then
                    Try
                        ' The word is picked at random and retried if the same pair is already
                        ' falling. The 1000-try cap ends the loop when every word is on screen. An
                        ' empty Words list makes Words(0) throw, and the Catch swallows the error.
                        Do While Attempts < MaxAttempts
                            Attempts += 1
                            Dim i As Integer = Rand.Next(0, Words.Count)
                            Dim L1 As String = CType(Words(i), clsVocabWord).English
                            Dim L2 As String = CType(Words(i), clsVocabWord).Foreign

                            For j As Integer = 0 To Running.Count - 1
                                If L1 = CType(Running(j), RunningWord).L1 And L2 = CType(Running(j), RunningWord).L2 Then
                                    Continue Do
                                End If
                            Next

                            Dim rw As New RunningWord
                            rw.L1 = L1
                            rw.L2 = L2
                            rw.UpdatedTime = Now()
                            rw.Location = FindNonCollisionRect(L1, L2)
                            Running.Add(rw)
                            Changed = True
                            Exit Do
                        Loop
                    Catch
                        ' ignore errors here.
                    End Try
                End If
            End SyncLock
            ' A pause outside the lock lets the window's painting and typed answers take it.
            Threading.Thread.Sleep(1)
            If Changed Then
                ' The refresh goes through clsSafeInvokeHandler instead of calling FallPanel
                ' directly from this worker thread.
                clsSafeInvokeHandler.Invoke(FallPanel, "Refresh", New Object() {})
            End If
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Finds a spot near the top for a new word. Width is the wider of the two measured strings,
    ''' and height is doubled to fit L1 and L2 stacked. X keeps the box inside the panel, and Y
    ''' falls in the top eighth. For example, a 400x240 panel with an 80-wide word gives X in 0–319
    ''' and Y in 0–29. After 1000 overlapping tries, the last candidate is returned anyway.
    ''' </summary>
    Function FindNonCollisionRect(ByVal L1 As String, ByVal L2 As String) As Rectangle
        Dim g As Graphics = FallPanel.CreateGraphics
        Dim SL1 As SizeF = g.MeasureString(L1, TextFont, FallPanel.Width)
        Dim SL2 As SizeF = g.MeasureString(L2, TextFont, FallPanel.Width)
        g.Dispose()
        Dim S As SizeF = CType(IIf(SL1.Width > SL2.Width, SL1, SL2), SizeF)
        S.Height *= 2
        Dim Attempts As Integer = 0
        Dim MaxAttempts As Integer = 1000
        Dim R As Rectangle
        Do While Attempts < MaxAttempts
            Attempts += 1
            R = New Rectangle(Rand.Next(0, CInt(FallPanel.Width - S.Width)), Rand.Next(0, CInt(FallPanel.Height / 8)), CInt(S.Width), CInt(S.Height))
            For i As Integer = 0 To Running.Count - 1
                If Intersects(R, CType(Running(i), RunningWord).Location) Then
                    Continue Do
                End If
            Next
            Exit Do
        Loop
        Return R
    End Function

    ''' <summary>
    ''' Strict comparisons count rectangles that only touch edges as overlapping.
    ''' </summary>
    Function Intersects(ByVal r1 As Rectangle, ByVal r2 As Rectangle) As Boolean
        Return Not (r2.Left > r1.Right Or r2.Right < r1.Left Or r2.Top > r1.Bottom Or r2.Bottom < r1.Top)
    End Function

    Private Sub FallPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles FallPanel.Paint
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.HighSpeed
        g.Clear(Color.LightBlue)
        SyncLock Running
            Try
                ' Above two thirds of the height, only the English is drawn, in black. Below it,
                ' both lines are drawn in red, showing the answer. A panel 300 high gives 200.
                Dim DeadZone As Integer = CInt(FallPanel.Height / 3 * 2)
                For i As Integer = 0 To Running.Count - 1
                    If i > Running.Count - 1 Then Exit For
                    If CType(Running(i), RunningWord).Location.Top < DeadZone Then
                        g.DrawString(CType(Running(i), RunningWord).L1, TextFont, Brushes.Black, CType(Running(i), RunningWord).Location.X, CType(Running(i), RunningWord).Location.Y)
                    Else
                        g.DrawString(CType(Running(i), RunningWord).L1 & vbCrLf & CType(Running(i), RunningWord).L2, TextFont, Brushes.Red, CType(Running(i), RunningWord).Location.X, CType(Running(i), RunningWord).Location.Y)
                    End If
                Next
            Catch
            End Try
        End SyncLock
        ' Drawn at FallPanel.Height, which is one pixel below the last visible row.
        g.DrawLine(Pens.Red, 0, FallPanel.Height, FallPanel.Width, FallPanel.Height)
        ' This runs on the UI thread, so the score box is updated here. The comparison avoids
        ' resetting the text on every paint.
        If Not txtScore.Text = Score.ToString Then
            txtScore.Text = Score.ToString
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Interval = CSng(TrackBar1.Value / 1000)
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Backspace clears the whole answer rather than one character.
        If e.KeyCode = Keys.Back Then
            TextBox1.Text = ""
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Both sides are trimmed, lowercased and stripped of diacritics, so "Été " matches "ete".
        Dim Q As String = frmVocabTrainer.RemoveDiacritics(TextBox1.Text.ToLower.Trim)
        ' This is half the height, unlike the two-thirds line used in painting. Answers above it
        ' earn 40 points and later ones earn 20.
        Dim DeadZone As Integer = CInt(FallPanel.Height / 2)
        SyncLock Running
            Try
                For i As Integer = 0 To Running.Count - 1
                    If i > Running.Count - 1 Then Exit For
                    If Q = frmVocabTrainer.RemoveDiacritics(CType(Running(i), RunningWord).L2.Trim.ToLower) Then
                        If CType(Running(i), RunningWord).Location.Top < DeadZone Then
                            Score += 40
                        Else
                            Score += 20
                        End If
                        ' Clearing the box raises TextChanged again on this same thread. SyncLock
                        ' is re-entrant for the thread that already holds it, so it does not
                        ' deadlock.
                        TextBox1.Text = ""
                        ' Above 200, each correct answer speeds the fall: 0.077 becomes 0.075.
                        If Score > 200 Then
                            Interval -= 0.002
                        End If
                        Running.RemoveAt(i)
                    End If
                Next
            Catch
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' These styles are set on the form itself, not on FallPanel.
    ''' </summary>
    Private Sub frmWordfall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The worker reads this on its next pass. Lowering it removes no falling words; it only
        ' stops new ones until the count drops.
        MaxAtOnce = Convert.ToInt32(NumericUpDown1.Value)
    End Sub
End Class
