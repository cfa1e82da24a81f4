' Main window of the vocabulary trainer. On load it opens the vocabulary and grammar databases,
' fills the language combo from the Stacks table, then fills the grid with that language's stacks;
' a new language choice, or a pause after typing in the stack-limit box, reloads the grid. The
' open VocabDatabase connection serves every query here, and the hidden ID column of the grid
' feeds SelectedStackIDs, which the delete, reset and word-dump commands use. Commands that can
' add or remove a language (delete, import) call doRefillLanguageList and then doRefreshStackList,
' in that order, so the grid follows whatever language ends up chosen.
Imports VocabularyTrainer.UtilityMethods
Imports VocabularyTrainer.GlobalValues
Imports System.Text
Imports System.Web


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVocabTrainer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbLang As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvStacks As System.Windows.Forms.DataGridView
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents menus1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsAndPreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudySelectedStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSelectedStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedEditingInterfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToUseVocabularyTrainerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutVocabularyTrainer20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutVocabularyTrainer20ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetStackStatisticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddANewTargetLanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtStackLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents StudyRandomStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetAllStatisticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents refreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnterARegisterationCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMiniTrainerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayWordFallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectRandomStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayWordMatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateProblemWordListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Win32 import. GetShortPathName below calls this with three arguments, and overload
    ''' resolution binds that call here rather than back to the one-argument function. Auto selects
    ''' the Unicode or ANSI entry point for the platform.
    ''' </summary>
    Private Declare Auto Function GetShortPathName Lib "kernel32" (ByVal _
        lpszLongPath As String, ByVal lpszShortPath As System.Text.StringBuilder, ByVal cchBuffer As Integer) As Integer

    ''' <summary>
    ''' Opened in Load and closed in FormClosed; every OleDb command in this form runs on this one
    ''' connection, and each reader here is closed before the next command runs.
    ''' </summary>
    Public VocabDatabase As OleDb.OleDbConnection
    Public RandomGenerator As TrueRandom
    ''' <summary>
    ''' Opened through DAO rather than OleDb, and closed alongside VocabDatabase when the form
    ''' closes.
    ''' </summary>
    Public GrammarDatabase As DAO.Database
    ''' <summary>
    ''' One settings dialog is created in Load and shown again each time it is asked for, so its
    ''' state carries over between openings; it is disposed only when this form closes.
    ''' </summary>
    Public settings As frmSettings
    Private SummaryString As String

    ''' <summary>
    ''' Stays False while Load fills the language combo, so selection changes raised during that
    ''' fill do not query stacks early; Load then does the first refresh itself.
    ''' </summary>
    Private Initialized As Boolean

    ''' <summary>
    ''' The messages and captions that every form shows, from GeneralStrings.resx.
    ''' </summary>
    Public Shared GeneralStrings As New Resources.ResourceManager("VocabularyTrainer.GeneralStrings", GetType(frmVocabTrainer).Assembly)

    ''' <summary>
    ''' Both databases lie beside the program.
    ''' </summary>
    Private Sub frmVocabTrainer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Paths are built from the folder of the running assembly rather than the working
        ' directory, so the program finds its databases wherever it is started from.
        Dim AppPath As String = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        VocabDatabase = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(AppPath, "Vocabulary.mdb"))
        VocabDatabase.Open()
        GrammarDatabase = New DAO.DBEngine().OpenDatabase(IO.Path.Combine(AppPath, "Grammar.mdb"))
        settings = New frmSettings

        ' Full-row multi-select is what lets SelectedStackIDs, delete and reset act on several
        ' stacks at once.
        With dgvStacks
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = True
            .ReadOnly = True
            .RowHeadersVisible = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column order matters: doRefreshStackList adds rows positionally as ID, Name,
            ' Comments, so ID must stay the first column.
            .Columns.Add("ID", "ID")
            .Columns("ID").Visible = False
            .Columns.Add("StackName", GeneralStrings.GetString("StackName"))
            .Columns.Add("Comments", GeneralStrings.GetString("Comments"))
        End With

        ' The refill comes before Initialized is set, so any SelectedIndexChanged it raises is
        ' ignored; the explicit refresh afterwards loads the grid exactly once.
        doRefillLanguageList()
        Initialized = True
        doRefreshStackList()
    End Sub

    Private Sub frmVocabTrainer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        VocabDatabase.Close()
        GrammarDatabase.Close()
        settings.Dispose()
    End Sub

    ''' <summary>
    ''' Lists every language that some stack uses, and keeps the chosen language when it is still
    ''' there; otherwise the first one is chosen.
    ''' </summary>
    Public Sub doRefillLanguageList()
        ' The current text is saved first because Items.Clear drops the selection. For example, if
        ' the last Spanish stack was just deleted, Spanish is no longer listed and the first
        ' language is chosen instead; a language added by hand with no stacks is also dropped
        ' here.
        Dim Chosen As String = cmbLang.Text
        cmbLang.Items.Clear()
        Dim reader As OleDb.OleDbDataReader = New OleDb.OleDbCommand("SELECT DISTINCT StackLanguage FROM Stacks ORDER BY StackLanguage", VocabDatabase).ExecuteReader
        While reader.Read
            cmbLang.Items.Add(reader("StackLanguage").ToString)
        End While
        reader.Close()

        ' When no stack exists at all, neither branch runs and nothing is selected, so
        ' doRefreshStackList then queries with whatever text the combo holds.
        If cmbLang.Items.Contains(Chosen) Then
            cmbLang.SelectedItem = Chosen
        ElseIf cmbLang.Items.Count <> 0 Then
            cmbLang.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Lists the stacks of the language shown in cmbLang, at most as many as txtStackLimit says
    ''' when it holds a number.
    ''' </summary>
    Public Sub doRefreshStackList()
        ' OleDb matches parameters by their position, not their name, so each AddWithValue must
        ' follow the order in which the placeholders appear in the SQL.
        Dim getcmd As New OleDb.OleDbCommand("SELECT ID, Name, Comments FROM Stacks WHERE StackLanguage = @LANG ORDER BY Name", VocabDatabase)
        getcmd.Parameters.AddWithValue("@LANG", cmbLang.Text)
        Dim reader As OleDb.OleDbDataReader = getcmd.ExecuteReader

        dgvStacks.Rows.Clear()
        While reader.Read
            ' The limit is checked before each add. With a limit of 3, rows are added while the
            ' grid holds 0, 1 and 2 rows, and the fourth read stops the loop; a limit of 0 shows
            ' nothing, and empty or non-numeric text means no limit.
            If IsNumeric(txtStackLimit.Text) AndAlso dgvStacks.Rows.Count >= Val(txtStackLimit.Text) Then Exit While
            dgvStacks.Rows.Add(reader("ID"), reader("Name"), reader("Comments"))
        End While
        reader.Close()
    End Sub

    Private Sub cmbLang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLang.SelectedIndexChanged
        If Initialized Then doRefreshStackList()
    End Sub

    ''' <summary>
    ''' Typing restarts the timer, so the list is reloaded once the user stops typing.
    ''' </summary>
    Private Sub txtStackLimit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStackLimit.TextChanged
        ' Stop followed by Start restarts the interval, so each keystroke pushes the reload back
        ' until typing pauses for a full interval.
        refreshTimer.Stop()
        refreshTimer.Start()
    End Sub

    Private Sub refreshTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshTimer.Tick
        ' Stopping first makes each pause produce a single reload instead of one per interval.
        refreshTimer.Stop()
        doRefreshStackList()
    End Sub

    ''' <summary>
    ''' True when a stack is selected in the list; otherwise the user is asked to select one.
    ''' </summary>
    Private Function StackSelected() As Boolean
        ' The message appears only when nothing is selected; the return value repeats the same
        ' test, so callers simply exit on False.
        If dgvStacks.SelectedRows.Count = 0 Then MsgBox(GeneralStrings.GetString("SelectStackFirstLONG"), MsgBoxStyle.Information, GeneralStrings.GetString("SelectStackFirst"))
        Return dgvStacks.SelectedRows.Count <> 0
    End Function

    ''' <summary>
    ''' The IDs of the stacks selected in the list.
    ''' </summary>
    Private Function SelectedStackIDs() As ArrayList
        Dim IDs As New ArrayList
        For Each row As DataGridViewRow In dgvStacks.SelectedRows
            ' IDs come from the hidden ID column in SelectedRows order, which need not match the
            ' order shown on screen; with nothing selected the list is empty.
            IDs.Add(CLng(row.Cells("ID").Value))
        Next
        Return IDs
    End Function

    ''' <summary>
    ''' The words of the selected stacks. Words not shown before are left out when
    ''' OnlyShownBefore is set, learned and mastered words unless they are included.
    ''' </summary>
    Public Function DumpSelectedStacksToWordArrayList(ByVal OnlyShownBefore As Boolean, ByVal IncludeLearned As Boolean, ByVal IncludeMastered As Boolean) As ArrayList
        Dim Words As New ArrayList
        For Each SID As Long In SelectedStackIDs()
            ' Each flag either switches its test off or filters on it. When OnlyShownBefore is
            ' False (0), every word passes the ShownBefore test. When IncludeLearned or
            ' IncludeMastered is True (nonzero), that test passes for every word. So False, True,
            ' True returns every word of the stack.
            Dim getcmd As New OleDb.OleDbCommand("SELECT English, Target FROM Words WHERE StackID = @SID AND (ShownBefore <> 0 OR @SHWN = 0) AND (Learned = 0 OR @LRND <> 0) AND (Mastered = 0 OR @MSTRD <> 0)", VocabDatabase)
            ' These are added in SQL order (SID, SHWN, LRND, MSTRD) because OleDb binds by
            ' position.
            getcmd.Parameters.AddWithValue("@SID", SID)
            getcmd.Parameters.AddWithValue("@SHWN", OnlyShownBefore)
            getcmd.Parameters.AddWithValue("@LRND", IncludeLearned)
            getcmd.Parameters.AddWithValue("@MSTRD", IncludeMastered)
            Dim reader As OleDb.OleDbDataReader = getcmd.ExecuteReader
            While reader.Read
                ' Words are appended stack by stack in selection order, and the same word in two
                ' stacks appears twice.
                Words.Add(New clsVocabWord(reader("English").ToString, reader("Target").ToString))
            End While
            reader.Close()
        Next
        Return Words
    End Function

    ''' <summary>
    ''' Takes the accents and other marks off the letters, so "niño" becomes "nino".
    ''' </summary>
    Public Shared Function RemoveDiacritics(ByVal Text As String) As String
        Dim Result As New StringBuilder
        ' FormD splits a letter such as é into a base e plus a combining accent, so dropping the
        ' non-spacing marks leaves the bare letter. Letters with no decomposition, such as ß, pass
        ' through unchanged.
        For Each c As Char In Text.Normalize(NormalizationForm.FormD)
            If System.Globalization.CharUnicodeInfo.GetUnicodeCategory(c) <> System.Globalization.UnicodeCategory.NonSpacingMark Then Result.Append(c)
        Next
        ' Recomposing with FormC joins back any remaining base-plus-mark sequences, such as those
        ' for marks that are not in the NonSpacingMark category.
        Return Result.ToString.Normalize(NormalizationForm.FormC)
    End Function

    ''' <summary>
    ''' The short (8.3) form of a path, through the Windows call above. Where there is no
    ''' kernel32, paths have no short form and the path is given back as it is.
    ''' </summary>
    Public Function GetShortPathName(ByVal LongPath As String) As String
        Try
            Dim ShortPath As New StringBuilder(260)
            ' The Win32 call returns the length written without the terminating null, 0 on
            ' failure, or the buffer size it needs when 260 is too small.
            Dim Length As Integer = GetShortPathName(LongPath, ShortPath, ShortPath.Capacity)
            ' Only a length from 1 to 259 means the whole short path fit. A return of 0, or one of
            ' 260 or more, falls through and returns the long path.
            If Length > 0 And Length < ShortPath.Capacity Then Return ShortPath.ToString
        Catch ex As DllNotFoundException
        End Try
        Return LongPath
    End Function

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new stack in the chosen language, opened in the stack editor at once.
    ''' </summary>
    Private Sub AddNewStackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewStackToolStripMenuItem.Click
        ' The new stack gets the localized default name, the chosen language and empty comments;
        ' the user names it in the editor that opens next.
        Dim addcmd As New OleDb.OleDbCommand("INSERT INTO Stacks (Name, StackLanguage, Comments) VALUES (@NAME, @LANG, @CMNT)", VocabDatabase)
        addcmd.Parameters.AddWithValue("@NAME", GeneralStrings.GetString("NewStack"))
        addcmd.Parameters.AddWithValue("@LANG", cmbLang.Text)
        addcmd.Parameters.AddWithValue("@CMNT", "")
        addcmd.ExecuteNonQuery()

        ' The largest ID in Stacks is taken to be the row just inserted, and it is passed to the
        ' editor.
        Dim getIDcmd As New OleDb.OleDbCommand("SELECT MAX(ID) FROM Stacks", VocabDatabase)
        Dim frm As New frmEditStack(CLng(getIDcmd.ExecuteScalar()))
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub EditSelectedStackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditSelectedStackToolStripMenuItem.Click
        If Not StackSelected() Then Exit Sub
        ' With several rows selected, only the first entry of SelectedRows is opened.
        Dim frm As New frmEditStack(CLng(dgvStacks.SelectedRows(0).Cells("ID").Value))
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub DeleteSelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectToolStripMenuItem.Click
        If Not StackSelected() Then Exit Sub
        If MsgBox(GeneralStrings.GetString("ConfirmDeleteStacks"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, GeneralStrings.GetString("DeleteStacks")) <> MsgBoxResult.Yes Then Exit Sub

        ' For each stack its words are deleted first and then the stack row, so no words are left
        ' pointing to a removed stack. Nothing runs unless the user answers Yes.
        For Each SID As Long In SelectedStackIDs()
            Dim delcmd As New OleDb.OleDbCommand("DELETE FROM Words WHERE StackID = @SID", VocabDatabase)
            delcmd.Parameters.AddWithValue("@SID", SID)
            delcmd.ExecuteNonQuery()
            delcmd = New OleDb.OleDbCommand("DELETE FROM Stacks WHERE ID = @SID", VocabDatabase)
            delcmd.Parameters.AddWithValue("@SID", SID)
            delcmd.ExecuteNonQuery()
        Next
        ' Deleting the last stack of a language removes that language from the combo. Refilling
        ' may change the selection and refresh by itself, and the explicit refresh covers the case
        ' where the selection stays the same.
        doRefillLanguageList()
        doRefreshStackList()
    End Sub

    Private Sub ResetStackStatisticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetStackStatisticsToolStripMenuItem.Click
        ' There is no confirmation and no StackSelected check here; with nothing selected the loop
        ' runs zero times and nothing changes.
        For Each SID As Long In SelectedStackIDs()
            Dim resetcmd As New OleDb.OleDbCommand("UPDATE Words SET ShownBefore = 0, Learned = 0, Mastered = 0 WHERE StackID = @SID", VocabDatabase)
            resetcmd.Parameters.AddWithValue("@SID", SID)
            resetcmd.ExecuteNonQuery()
        Next
    End Sub

    Private Sub ResetAllStatisticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllStatisticsToolStripMenuItem.Click
        If MsgBox(GeneralStrings.GetString("ConfirmResetAll"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, GeneralStrings.GetString("ResetAllStatistics")) <> MsgBoxResult.Yes Then Exit Sub
        ' There is no WHERE clause, so after a Yes the three progress flags are cleared on every
        ' word of every stack.
        Dim resetcmd As New OleDb.OleDbCommand("UPDATE Words SET ShownBefore = 0, Learned = 0, Mastered = 0", VocabDatabase)
        resetcmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The new language is chosen, so the next stack added goes into it. It stays in the list once
    ''' a stack uses it.
    ''' </summary>
    Private Sub AddANewTargetLanguageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddANewTargetLanguageToolStripMenuItem.Click
        ' Trim strips surrounding spaces, so blank input and Cancel both end at the next line.
        Dim Language As String = InputBox(GeneralStrings.GetString("EnterNewLanguage"), GeneralStrings.GetString("NewLanguage")).Trim
        If Language = "" Then Exit Sub
        ' A language already listed is not added twice; it is only selected.
        If Not cmbLang.Items.Contains(Language) Then cmbLang.Items.Add(Language)
        cmbLang.SelectedItem = Language
    End Sub

    ''' <summary>
    ''' Reads a delimited file into stacks through ImportData; stacks the file names no language
    ''' for go into the chosen language.
    ''' </summary>
    Private Sub ImportDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportDataToolStripMenuItem.Click
        Dim dlgOpen As New OpenFileDialog
        dlgOpen.Filter = GeneralStrings.GetString("TextFiles") & " (*.txt)|*.txt|All Files (*.*)|*.*"
        ' Or evaluates both sides; either a cancelled dialog or no file name ends the import.
        If dlgOpen.ShowDialog() = DialogResult.Cancel Or dlgOpen.FileName = "" Then Exit Sub

        Dim StackName As String = InputBox(GeneralStrings.GetString("ImportStackName"), GeneralStrings.GetString("ImportData"), IO.Path.GetFileNameWithoutExtension(dlgOpen.FileName))
        If StackName = "" Then Exit Sub
        ' Each prompt offers a default, the file name for the stack and a vertical bar for the
        ' delimiter; clearing either one cancels the import.
        Dim Delimiter As String = InputBox(GeneralStrings.GetString("ImportDelimiter"), GeneralStrings.GetString("ImportData"), "|")
        If Delimiter = "" Then Exit Sub
        ' Yes, No and Cancel map onto three outcomes: Yes becomes the split flag passed to
        ' FoldIntoDatabase, No imports without it, and Cancel stops here.
        Dim Split As MsgBoxResult = MsgBox(GeneralStrings.GetString("ImportSplit"), MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, GeneralStrings.GetString("ImportData"))
        If Split = MsgBoxResult.Cancel Then Exit Sub

        Dim Importer As New ImportData
        ' The chosen language is passed as the fallback, and if LoadImport returns False, nothing
        ' is written and no message is shown.
        If Not Importer.LoadImport(dlgOpen.FileName, StackName, Delimiter, cmbLang.Text) Then Exit Sub
        Dim StacksAdded As Long = 0
        Dim WordsAdded As Long = 0
        ' The two counters start at zero, and the completion message formats whatever values they
        ' hold after this call.
        Importer.FoldIntoDatabase(Split = MsgBoxResult.Yes, VocabDatabase, StacksAdded, WordsAdded)
        MsgBox(String.Format(GeneralStrings.GetString("ImportComplete"), StacksAdded, WordsAdded), MsgBoxStyle.Information, GeneralStrings.GetString("Succeeded"))
        ' An import can bring in new languages, so the combo is refilled before the grid is
        ' reloaded.
        doRefillLanguageList()
        doRefreshStackList()
    End Sub

    ''' <summary>
    ''' Writes every stack's words in the columns that ImportData reads back.
    ''' </summary>
    Private Sub ExportDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportDataToolStripMenuItem.Click
        Dim dlgSave As New SaveFileDialog
        dlgSave.Filter = GeneralStrings.GetString("TextFiles") & " (*.txt)|*.txt|All Files (*.*)|*.*"
        dlgSave.FileName = "stacks.txt"
        If dlgSave.ShowDialog() = DialogResult.Cancel Or dlgSave.FileName = "" Then Exit Sub

        Dim MySWriter As New IO.StreamWriter(dlgSave.FileName)
        ' The header names seven columns, and each data line below writes the same seven fields in
        ' the same order.
        MySWriter.WriteLine("Stackname|English|Foreign|Language|Comment|Learned|Mastered")
        ' The inner join writes only stacks that have at least one word. Ordering by stack ID and
        ' then word ID keeps each stack's lines together and in insertion order.
        Dim reader As OleDb.OleDbDataReader = New OleDb.OleDbCommand("SELECT Stacks.Name, Words.English, Words.Target, Stacks.StackLanguage, Stacks.Comments, Words.Learned, Words.Mastered FROM Stacks INNER JOIN Words ON Words.StackID = Stacks.ID ORDER BY Stacks.ID, Words.ID", VocabDatabase).ExecuteReader
        While reader.Read
            ' Each field is written as its text value joined by vertical bars, and the Learned and
            ' Mastered flags are written as the database returns them.
            MySWriter.WriteLine(reader("Name") & "|" & reader("English") & "|" & reader("Target") & "|" & reader("StackLanguage") & "|" & reader("Comments") & "|" & reader("Learned") & "|" & reader("Mastered"))
        End While
        reader.Close()
        MySWriter.Close()
        MsgBox(GeneralStrings.GetString("ExportComplete"), MsgBoxStyle.Information, GeneralStrings.GetString("Succeeded"))
    End Sub

    ''' <summary>
    ''' Writes the words of the selected stacks as a Memorizer database, the way Export Verbs does.
    ''' </summary>
    Private Sub ExportSelecedStacksToMemorizerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportSelecedStacksToMemorizerToolStripMenuItem.Click
        If Not StackSelected() Then Exit Sub
        ' The flags False, True, True select every word of the selected stacks, whatever their
        ' progress.
        frmVerbExportMRZC.ExportToMemorizer(DumpSelectedStacksToWordArrayList(False, True, True), cmbLang.Text, cmbLang.Text, Me)
    End Sub

    Private Sub ExportVerbsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportVerbsToolStripMenuItem.Click
        Dim frm As New frmVerbExportMRZC
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub PlayWordFallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayWordFallToolStripMenuItem.Click
        Dim frm As New frmWordfall
        frm.Owner = Me
        ' This form is hidden, not closed, so FormClosed does not run and the databases stay open
        ' while the game window, shown before RunWords is called, is in use.
        Me.Hide()
        frm.Show()
        frm.RunWords()
    End Sub

    Private Sub CompoundTensesToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompoundTensesToolStripMenuItem4.Click
        ' Each verb type opens its own modeless window owned by this form, so the user can keep
        ' several open at once.
        Dim frm As New frmSpanishRegularVerbsCompound(SpanishVerbType.AR)
        frm.Show(Me)
    End Sub

    Private Sub CompoundTensesToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompoundTensesToolStripMenuItem5.Click
        Dim frm As New frmSpanishRegularVerbsCompound(SpanishVerbType.ER)
        frm.Show(Me)
    End Sub

    Private Sub CompoundTensesToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompoundTensesToolStripMenuItem6.Click
        Dim frm As New frmSpanishRegularVerbsCompound(SpanishVerbType.IR)
        frm.Show(Me)
    End Sub

    Private Sub SettingsAndPreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsAndPreferencesToolStripMenuItem.Click
        ' ShowDialog hides the shared settings form instead of disposing it, which is why it can
        ' be shown again and is disposed in FormClosed.
        settings.ShowDialog(Me)
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        ' Opens the page in the system's default browser through the shell.
        System.Diagnostics.Process.Start("http://www.vocabhelp.example/")
    End Sub

    Private Sub HowToUseVocabularyTrainerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUseVocabularyTrainerToolStripMenuItem.Click
        Dim frm As New frmHelpHowto
        frm.Show()
    End Sub

    ''' <summary>
    ''' Both About menu items share this handler, which shows the product name and assembly version
    ''' from My.Application.Info.
    ''' </summary>
    Private Sub AboutVocabularyTrainer20ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutVocabularyTrainer20ToolStripMenuItem.Click, AboutVocabularyTrainer20ToolStripMenuItem1.Click
        MsgBox(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, GeneralStrings.GetString("About"))
    End Sub

End Class
