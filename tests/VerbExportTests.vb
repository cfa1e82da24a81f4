''' <summary>
''' Runs the verb export dialog on a grammar database that holds one Spanish and one French verb,
''' then checks the text or binary file it writes. Export arms one Answer for the export window
''' itself. That answer sets the language, conjugation and format controls, then arms a second
''' Answer for the dialogs that follow before pressing the buttons.
''' </summary>
Public Class VerbExportTests
    Const Verbs As String = "INSERT INTO SpanishSimpleAR (Infinitive, English, PresentIndicativeYO) VALUES ('hablar', 'to speak', 'hablo');" &
        "INSERT INTO FrenchSimpleER (Infinitive, English, PresentIndicativeYO, PresentIndicativeNOSOTROS) VALUES ('parler', 'to speak', 'parle', 'parlons');"

    ''' <summary>
    ''' Opens Export Verbs, chooses the language, the conjugations and the format, and answers the
    ''' dialogs that Export then opens.
    ''' </summary>
    Private Shared Sub Export(ByVal Language As String, ByVal Conjugate As Boolean, ByVal Memorizer As Boolean, ByVal ParamArray answers() As Action(Of Form))
        ' The save dialog would ask before overwriting.
        IO.File.Delete(IO.Path.Combine(IO.Path.GetTempPath, "verbs.txt"))
        IO.File.Delete(IO.Path.Combine(IO.Path.GetTempPath, "verbs.pdb"))
        WithMainWindow(
            Sub(main)
                ' The outer Answer catches the export window, which blocks the menu click until it
                ' closes.
                Answer(Sub(dlg)
                           Dim frm As frmVerbExportMRZC = CType(dlg, frmVerbExportMRZC)
                           frm.ComboBox1.SelectedItem = Language
                           frm.chbConjugate.Checked = Conjugate
                           frm.rdMRZC.Checked = Memorizer
                           ' This is armed before the buttons are pressed, because the dialogs
                           ' they open would otherwise block the click with no one to answer them.
                           Answer(answers)
                           frm.Button1.PerformClick()
                           frm.Button2.PerformClick()
                       End Sub)
                main.ExportVerbsToolStripMenuItem.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub TextExportWithAndWithoutConjugations()
        MakeDatabases(, Verbs)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath, "verbs.txt")
        Export("Spanish", False, False, Type(file), Click("OK"))
        ' Without conjugations, only the header and one infinitive card are written.
        Assert.Equal({"Stackname|English|Foreign|Language|Comment", "Verbs|to speak (infinitive)|hablar|Spanish|Exported from Vocabulary Trainer"}, IO.File.ReadAllLines(file))

        Export("French", True, False, Type(file), Click("OK"))
        Dim lines() As String = IO.File.ReadAllLines(file)
        ' The file holds the header plus 19 cards, the same count as the records in the binary
        ' export below.
        Assert.Equal(20, lines.Length)
        Assert.Equal("Verbs|to speak (Je, present tense)|parle|French|Exported from Vocabulary Trainer", lines(2))
        Assert.Equal("Verbs|to speak (Nous, present tense)|parlons|French|Exported from Vocabulary Trainer", lines(5))
    End Sub

    <Fact>
    Public Sub MemorizerExportWritesARecordPerCard()
        MakeDatabases(, Verbs)
        Dim pdb As String = IO.Path.Combine(IO.Path.GetTempPath, "verbs.pdb")
        Dim shown As New List(Of String)
        Export("Spanish", True, True, Type(pdb), Type("My Verbs"), Read(shown))
        ' Single also requires that exactly one dialog was read.
        Assert.Contains(frmVocabTrainer.GeneralStrings.GetString("VerbsExported"), shown.Single)
        Assert.False(IO.File.Exists(IO.Path.ChangeExtension(pdb, ".mrc")))

        Dim bytes() As Byte = IO.File.ReadAllBytes(pdb)
        ' The first 32 bytes hold the name zero-padded, and "My Verbs" is stored without its
        ' space.
        Assert.Equal("MyVerbs", Text.Encoding.ASCII.GetString(bytes, 0, 32).TrimEnd(Chr(0)))
        Assert.Equal(19, bytes(76) * 256 + bytes(77))
        ' This reads a big-endian 32-bit value at offsets 78 to 81 and uses it as the offset of
        ' the first record.
        Dim firstRecord As Integer = ((bytes(78) * 256 + bytes(79)) * 256 + bytes(80)) * 256 + bytes(81)
        ' The 28 bytes are the 21 characters of the English text, one zero separator and the 6
        ' letters of "hablar".
        Assert.Equal("to speak (infinitive)" & Chr(0) & "hablar", Text.Encoding.ASCII.GetString(bytes, firstRecord, 28))
    End Sub
End Class
