Public Class SpanishDrillTests
    ''' <summary>
    ''' One AR verb and one ER verb; the IR table stays empty.
    ''' </summary>
    Const Verbs As String = "INSERT INTO SpanishSimpleAR (Infinitive, English) VALUES ('hablar', 'to speak'); INSERT INTO SpanishSimpleER (Infinitive, English) VALUES ('comer', 'to eat');"

    ''' <summary>
    ''' Takes the last drill form in OpenForms, since a drill opened earlier in the same test may
    ''' still be listed.
    ''' </summary>
    Private Shared Function OpenDrill(ByVal item As ToolStripMenuItem) As frmSpanishRegularVerbsCompound
        item.PerformClick()
        Return Application.OpenForms.OfType(Of frmSpanishRegularVerbsCompound).Last
    End Function

    <Theory>
    <InlineData("AR", "he hablado", "hablaras", "hubieran hablado")>
    <InlineData("ER", "he comido", "comieras", "hubieran comido")>
    Public Sub ShowAnswersGivesTheRegularForms(ByVal VerbType As String, ByVal PresentPerfectYo As String, ByVal PastSubjunctiveTu As String, ByVal PastPerfectSubjunctiveUds As String)
        MakeDatabases(, Verbs)
        WithMainWindow(
            Sub(main)
                ' Menu item 4 opens the AR drill and item 5 the ER drill.
                Dim drill As frmSpanishRegularVerbsCompound = OpenDrill(If(VerbType = "AR", main.CompoundTensesToolStripMenuItem4, main.CompoundTensesToolStripMenuItem5))
                drill.lstVerbs.SelectedIndex = 0
                drill.btnShowAnswers.PerformClick()
                ' The expected forms follow the regular endings, for example hablar gives hablaras
                ' and comer gives comieras for tú in the past subjunctive.
                Assert.Equal(PresentPerfectYo, drill.PresentPerfectIndicativeYO.Text)
                Assert.Equal(PastSubjunctiveTu, drill.PastSubjunctiveTU.Text)
                Assert.Equal(PastPerfectSubjunctiveUds, drill.PastPerfectSubjunctiveUDS.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TypedAnswersAreMarkedRightOrWrong()
        MakeDatabases(, Verbs)
        WithMainWindow(
            Sub(main)
                Dim drill As frmSpanishRegularVerbsCompound = OpenDrill(main.CompoundTensesToolStripMenuItem4)
                Assert.Equal({"hablar"}, drill.lstVerbs.Items.Cast(Of String))
                drill.lstVerbs.SelectedIndex = 0
                Assert.Equal("to speak", drill.txtEng.Text)
                drill.PresentPerfectIndicativeYO.Text = "he hablado"
                ' The colour is read right after each Text change, so the check happens as the
                ' text is typed: PaleGreen for the right form, LightPink for a wrong one.
                Dim right As Color = drill.PresentPerfectIndicativeYO.BackColor
                drill.PresentPerfectIndicativeYO.Text = "ha hablado"
                Dim wrong As Color = drill.PresentPerfectIndicativeYO.BackColor
                Assert.Equal({Color.PaleGreen, Color.LightPink}, {right, wrong})
            End Sub)
    End Sub

    <Fact>
    Public Sub AddedVerbIsListedAfterReopening()
        MakeDatabases(, Verbs)
        WithMainWindow(
            Sub(main)
                ' Item 6 opens the IR drill, whose table starts empty.
                Dim drill As frmSpanishRegularVerbsCompound = OpenDrill(main.CompoundTensesToolStripMenuItem6)
                drill.btnAddNew.PerformClick()
                drill.txtInf.Text = "vivir"
                drill.txtEng.Text = "to live"
                drill.btnSave.PerformClick()
                drill.btnClose.PerformClick()
                ' The reopened drill lists only vivir, so the saved verb was read back from the IR
                ' table.
                drill = OpenDrill(main.CompoundTensesToolStripMenuItem6)
                Assert.Equal({"vivir"}, drill.lstVerbs.Items.Cast(Of String))
            End Sub)
        ' The verb tables are in the grammar database, not the vocabulary one.
        Assert.Equal("vivir|to live", Query("SELECT Infinitive, English FROM SpanishSimpleIR", "Grammar"))
    End Sub
End Class
