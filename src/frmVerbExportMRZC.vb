' Builds a list of verb flash cards from the owner's grammar database for one of three languages
' and saves it either as a pipe-separated text file or as a .pdb file made by running mrzc.exe on
' an intermediate .mrc card file. Load fills the language list and preselects the owner's current
' language. Button1_Click opens three verb tables in turn and hands each recordset to PrepExport,
' which appends SimpleWord cards to one shared ArrayList and uses GetPersonalForm to label
' conjugated forms. The form must be shown with a frmVocabTrainer as its Owner, since Load and
' Button1_Click cast Owner to that type.
Option Explicit On 

Imports Microsoft.VisualBasic

Public Class frmVerbExportMRZC
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start passes the address to the shell, so it opens in whatever program is
        ' registered for web links; any exception from it is not caught here.
        System.Diagnostics.Process.Start("http://memorizer.example/Memorizer.html")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmVerbExportMRZC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The items are the localized language names, and Button1_Click and GetPersonalForm
        ' compare against the same GetString results, so the texts added here must stay identical
        ' to those. They are added in the order French, Italian, Spanish, at indexes 0 to 2.
        ComboBox1.Items.Add(frmVocabTrainer.GeneralStrings.GetString("French"))
        ComboBox1.Items.Add(frmVocabTrainer.GeneralStrings.GetString("Italian"))
        ComboBox1.Items.Add(frmVocabTrainer.GeneralStrings.GetString("Spanish"))

        Dim I As Integer
        For I = 0 To ComboBox1.Items.Count - 1
            ' This is an exact text match against the owner's language box; for example, if that
            ' box shows the localized "Italian", index 1 is selected and the loop stops.
            If ComboBox1.Items.Item(I).ToString = CType(Owner, frmVocabTrainer).cmbLang.Text Then
                ComboBox1.SelectedIndex = I
                Exit For
            End If
        Next I
        ' If the owner's language is none of the three, the first item, French, is selected, so
        ' Button1_Click normally always finds a selection.
        If (ComboBox1.Items.Count <> 0) And ComboBox1.SelectedIndex = -1 Then ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' One card: English is the prompt text and Foreign the answer. ExportToMemorizer reads these
    ''' two fields by late binding.
    ''' </summary>
    Private Class SimpleWord
        Public English As String
        Public Foreign As String
    End Class

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox(frmVocabTrainer.GeneralStrings.GetString("PleaseSelectLanguage"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, frmVocabTrainer.GeneralStrings.GetString("InsufficientInformation"))
            Exit Sub
        End If
        ' Cards accumulate across all three recordsets in the order the tables are opened, so the
        ' list is sorted by infinitive within each table but not across the whole language.
        Dim ExportData As New System.Collections.ArrayList

        ' The selected item text is matched against the same localized names used in Load; Case
        ' Else is reached only if the list holds some other text, and then nothing is exported.
        Select Case ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString
            Case frmVocabTrainer.GeneralStrings.GetString("Spanish")
                ' Each recordset is only read by PrepExport and is closed before the variable is
                ' reused for the next table, so at most one is open at a time.
                Dim rs As DAO.Recordset = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM SpanishSimpleER ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

                rs = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM SpanishSimpleIR ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

                rs = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM SpanishSimpleAR ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

            Case frmVocabTrainer.GeneralStrings.GetString("French")
                Dim rs As DAO.Recordset = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM FrenchSimpleER ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

                rs = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM FrenchSimpleIR ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

                rs = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM FrenchSimpleRE ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

            Case frmVocabTrainer.GeneralStrings.GetString("Italian")
                Dim rs As DAO.Recordset = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM ItalianSimpleERE ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

                rs = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM ItalianSimpleIRE ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

                rs = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM ItalianSimpleARE ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
                PrepExport(rs, ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString)
                rs.Close()

            Case Else
                MsgBox(frmVocabTrainer.GeneralStrings.GetString("NoGrammarTutorialsAvailable"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, frmVocabTrainer.GeneralStrings.GetString("CannotExportGrammarforthisLanguage"))
                Exit Sub
        End Select

        ' If neither option button is checked, the collected cards are simply discarded.
        If rdText.Checked Then
            Dim dlgSave As New SaveFileDialog
            dlgSave.Filter = frmVocabTrainer.GeneralStrings.GetString("TextFiles") & " (*.txt)|*.txt|All Files (*.*)|*.*"
            dlgSave.FileName = "verbs.txt"
            If (dlgSave.ShowDialog() = DialogResult.Cancel) Then Exit Sub
            If (dlgSave.FileName = "") Then Exit Sub

            Dim MySWriter As IO.TextWriter
            Try
                ' StreamWriter overwrites an existing file of that name and writes UTF-8 by
                ' default.
                MySWriter = New IO.StreamWriter(dlgSave.FileName)
            Catch ex As Exception
                MsgBox(frmVocabTrainer.GeneralStrings.GetString("CouldNotWriteFile"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, frmVocabTrainer.GeneralStrings.GetString("ErrorOccurred"))
                Exit Sub
            End Try
            ' Each following row has five pipe-separated fields matching this header, for example
            ' "Verbs|to speak (infinitive)|hablar|Spanish|Exported from Vocabulary Trainer";
            ' values are written without escaping.
            MySWriter.WriteLine("Stackname|English|Foreign|Language|Comment")

            Dim it As SimpleWord
            For Each it In ExportData
                MySWriter.WriteLine("Verbs|" & it.English & "|" & it.Foreign & "|" & ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString & "|Exported from Vocabulary Trainer")
            Next

            MySWriter.Close()
            MsgBox(frmVocabTrainer.GeneralStrings.GetString("ExportComplete"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, frmVocabTrainer.GeneralStrings.GetString("Succeeded"))
        ElseIf rdMRZC.Checked Then
            ' With Spanish selected, the category is "Spanish Verbs" and the default name "Verbs"
            ' gives the suggested file "verbs.pdb" and database name "Verbs".
            ExportToMemorizer(ExportData, ComboBox1.Items.Item(ComboBox1.SelectedIndex).ToString & " Verbs", "Verbs", CType(Owner, frmVocabTrainer))
        End If

    End Sub

    ''' <summary>
    ''' Writes the cards (items with English and Foreign) as a Memorizer .mrc file beside the .pdb
    ''' that the user chooses, and converts it with mrzc.exe. The main window's export of the selected
    ''' stacks shares it.
    ''' </summary>
    Friend Shared Sub ExportToMemorizer(ByVal ExportData As System.Collections.ArrayList, ByVal Category As String, ByVal DefaultName As String, ByVal Owner As frmVocabTrainer)
        Dim dlgSave As New SaveFileDialog
        dlgSave.Filter = frmVocabTrainer.GeneralStrings.GetString("PalmDatabaseFiles") & " (*.pdb)|*.pdb|All Files (*.*)|*.*"
        dlgSave.FileName = DefaultName.ToLower & ".pdb"
        If (dlgSave.ShowDialog() = DialogResult.Cancel) Then Exit Sub
        If (dlgSave.FileName = "") Then Exit Sub

        Dim DBName As String
        ' InputBox returns an empty string on Cancel, which ends the export at the blank-name
        ' check below.
        DBName = InputBox(frmVocabTrainer.GeneralStrings.GetString("mrzcEnterDBName"), frmVocabTrainer.GeneralStrings.GetString("mrzcDBName"), DefaultName)

        ' The length is checked before spaces are removed. For example, a 32-character name with 3
        ' spaces is still rejected, and the prompt then offers the 29-character version without
        ' spaces.
        Do While DBName.Length > 30
            DBName = InputBox(frmVocabTrainer.GeneralStrings.GetString("mrzcShorterName"), frmVocabTrainer.GeneralStrings.GetString("mrzcDBName"), DBName.Replace(" ", ""))
        Loop
        ' A name made only of spaces becomes empty here and aborts the export before any file is
        ' touched.
        DBName = DBName.Replace(" ", "")
        If DBName = "" Then Exit Sub

        Dim MySWriter As IO.TextWriter
        Try
            ' An old file of the chosen name is removed first, so only a new one counts as success.
            IO.File.Delete(dlgSave.FileName)
            ' The .mrc file sits beside the chosen file with only the extension changed, e.g.
            ' C:\x\verbs.pdb gives C:\x\verbs.mrc. A failure to delete the old .pdb also lands in
            ' the Catch and aborts.
            MySWriter = New IO.StreamWriter(IO.Path.ChangeExtension(dlgSave.FileName, ".mrc"))
        Catch ex As Exception
            MsgBox(frmVocabTrainer.GeneralStrings.GetString("CouldNotWriteFile"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, frmVocabTrainer.GeneralStrings.GetString("ErrorOccurred"))
            Exit Sub
        End Try

        ' The header is a "#" line, the database name, the category and a blank line. Each card
        ' after it is a six-line block: prompt, category, a fixed line, answer, "#" and a blank
        ' line.
        MySWriter.WriteLine("#")
        MySWriter.WriteLine(DBName)
        MySWriter.WriteLine(Category)
        MySWriter.WriteLine("")

        ' Declared as Object, so any item type with public English and Foreign members can be
        ' written; an item lacking them raises a late-binding error at run time.
        Dim it As Object
        For Each it In ExportData
            MySWriter.WriteLine(it.English)
            MySWriter.WriteLine(Category)
            MySWriter.WriteLine("1#0#1")
            MySWriter.WriteLine(it.Foreign)
            MySWriter.WriteLine("#")
            MySWriter.WriteLine("")
        Next

        MySWriter.Close()

        ' mrzc.exe is looked for first in the folder of the running assembly. The EndsWith test
        ' avoids a doubled backslash when that folder is a drive root, since GetDirectoryName then
        ' returns "C:\" rather than a path without a trailing separator.
        Dim mrzcLocation As String = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        mrzcLocation = mrzcLocation + IIf(mrzcLocation.EndsWith("\"), "", "\") + "mrzc.exe"
        ' If the user cancels this dialog, FileName stays empty, File.Exists is false, conversion
        ' is skipped and the .mrc file is left on disk.
        If Not (IO.File.Exists(mrzcLocation)) Then
            Dim mrzcFileDialog As New OpenFileDialog
            mrzcFileDialog.Title = "Please locate MRZC.exe"
            mrzcFileDialog.Filter = "mrzc.exe|mrzc.exe"
            mrzcFileDialog.ShowDialog()
            mrzcLocation = mrzcFileDialog.FileName
        End If
        If (IO.File.Exists(mrzcLocation)) Then
            ' The command line is "-c", the .pdb path and then the .mrc path, both passed through
            ' the owner's GetShortPathName. WaitForExit blocks the form until the converter ends,
            ' so the cleanup and the existence check below see its finished output.
            Process.Start(mrzcLocation, "-c " & Owner.GetShortPathName(dlgSave.FileName) & " " & Owner.GetShortPathName(IO.Path.ChangeExtension(dlgSave.FileName, ".mrc"))).WaitForExit()
            Try
                ' The intermediate .mrc file is removed only after a conversion run, and any
                ' failure to delete it is ignored.
                IO.File.Delete(IO.Path.ChangeExtension(dlgSave.FileName, ".mrc"))
            Catch
            End Try
        End If
        ' The converter's exit code is not read; success is judged only by the .pdb existing,
        ' which works because any earlier file of that name was deleted before writing.
        If (IO.File.Exists(dlgSave.FileName)) Then
            MsgBox(frmVocabTrainer.GeneralStrings.GetString("VerbsExported") & vbCrLf & vbCrLf & frmVocabTrainer.GeneralStrings.GetString("mrzcMoreInfo"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, frmVocabTrainer.GeneralStrings.GetString("Succeeded"))
        Else
            MsgBox(frmVocabTrainer.GeneralStrings.GetString("mrzcProblem"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, frmVocabTrainer.GeneralStrings.GetString("ErrorOccurred"))
        End If
    End Sub

    ''' <summary>
    ''' PrepExport passes the six Spanish-named person keys, and this returns the pronoun used in
    ''' the card label. For Spanish the key is returned unchanged (e.g. "Usted"); for Italian,
    ''' "Ustedes" gives "Loro". An unknown key or language throws, and nothing in this form catches
    ''' it.
    ''' </summary>
    Private Function GetPersonalForm(ByVal Person As String, ByVal Language As String) As String
        Select Case Language
            Case frmVocabTrainer.GeneralStrings.GetString("Spanish")
                Return Person
            Case frmVocabTrainer.GeneralStrings.GetString("French")
                Select Case Person
                    Case "Yo"
                        Return "Je"
                    Case "Tu"
                        Return "Tu"
                    Case "Usted"
                        Return "Elle"
                    Case "Nosotros"
                        Return "Nous"
                    Case "Vosotros"
                        Return "Vous"
                    Case "Ustedes"
                        Return "Elles"
                    Case Else
                        Throw New Exception("Didn't understand person " & Person & " in language " & Language)
                End Select
            Case frmVocabTrainer.GeneralStrings.GetString("Italian")
                Select Case Person
                    Case "Yo"
                        Return "Io"
                    Case "Tu"
                        Return "Tu"
                    Case "Usted"
                        Return "Lei"
                    Case "Nosotros"
                        Return "Noi"
                    Case "Vosotros"
                        Return "Voi"
                    Case "Ustedes"
                        Return "Loro"
                    Case Else
                        Throw New Exception("Didn't understand person " & Person & " in language " & Language)
                End Select
            Case Else
                Throw New Exception("Didn't understand language " & Language)
        End Select
    End Function

    ''' <summary>
    ''' Reads from the recordset's current position to EOF and appends cards to ExportData; the
    ''' caller closes the recordset. A row gives one infinitive card, or 19 cards when chbConjugate
    ''' is checked (the infinitive plus six persons in each of three tenses), so a table of 10
    ''' usable verbs yields 10 or 190 cards.
    ''' </summary>
    Private Sub PrepExport(ByRef rs As DAO.Recordset, ByRef ExportData As System.Collections.ArrayList, ByVal Language As String)
        Dim data As SimpleWord
        While Not rs.EOF
            ' Rows whose Infinitive is null or only whitespace are skipped entirely, including
            ' their conjugations.
            If Not IsDBNull(rs.Fields("Infinitive").Value) Then
                If Not (rs.Fields("Infinitive").Value.ToString.Trim = "") Then
                    data = New SimpleWord
                    data.Foreign = rs.Fields("Infinitive").Value.ToString
                    ' Other fields are not null-checked; DBNull.ToString yields an empty string,
                    ' so a null English or conjugation value gives a card with that part blank
                    ' rather than an error.
                    data.English = rs.Fields("English").Value.ToString & " (infinitive)"
                    ExportData.Add(data)
                    If chbConjugate.Checked Then
                        data = New SimpleWord
                        data.Foreign = rs.Fields("PresentIndicativeYO").Value.ToString
                        ' The label combines the English text with the person and tense, e.g. "to
                        ' speak (Je, present tense)" for French.
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Yo", Language) & ", present tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("PresentIndicativeTU").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Tu", Language) & ", present tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("PresentIndicativeUD").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Usted", Language) & ", present tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("PresentIndicativeNOSOTROS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Nosotros", Language) & ", present tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("PresentIndicativeVOSOTROS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Vosotros", Language) & ", present tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("PresentIndicativeUDS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Ustedes", Language) & ", present tense)"
                        ExportData.Add(data)

                        ' The imperfect fields are labelled "past tense" in the card text.
                        data = New SimpleWord
                        data.Foreign = rs.Fields("ImperfectIndicativeYO").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Yo", Language) & ", past tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("ImperfectIndicativeTU").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Tu", Language) & ", past tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("ImperfectIndicativeUD").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Usted", Language) & ", past tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("ImperfectIndicativeNOSOTROS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Nosotros", Language) & ", past tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("ImperfectIndicativeVOSOTROS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Vosotros", Language) & ", past tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("ImperfectIndicativeUDS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Ustedes", Language) & ", past tense)"
                        ExportData.Add(data)

                        ' The future fields follow the same six-person order as the two tenses
                        ' above.
                        data = New SimpleWord
                        data.Foreign = rs.Fields("FutureYO").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Yo", Language) & ", future tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("FutureTU").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Tu", Language) & ", future tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("FutureUD").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Usted", Language) & ", future tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("FutureNOSOTROS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Nosotros", Language) & ", future tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("FutureVOSOTROS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Vosotros", Language) & ", future tense)"
                        ExportData.Add(data)

                        data = New SimpleWord
                        data.Foreign = rs.Fields("FutureUDS").Value.ToString
                        data.English = rs.Fields("English").Value.ToString & " (" & GetPersonalForm("Ustedes", Language) & ", future tense)"
                        ExportData.Add(data)
                    End If
                End If
            End If
            ' MoveNext runs for skipped rows too, so a blank infinitive cannot stall the loop.
            rs.MoveNext()
        End While
    End Sub
End Class
