Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSpanishRegularVerbsCompound
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so the lowercase components used in Dispose is this
    ''' same field.
    ''' </summary>
    Private Components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With this attribute the debugger steps over Dispose instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose; during finalization other
        ' managed objects may already be gone, so they are left alone.
        If disposing Then
            ' The container stays Nothing when the form holds no components that need it, so the
            ' check avoids a NullReferenceException.
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call must run on both paths, because it releases the window handle and the
        ' form's child controls.
        MyBase.Dispose(disposing)
    End Sub
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Each tense has one answer box per person, named tense followed by person: YO, TU, UD,
    ''' NOSOTROS, VOSOTROS, UDS. A seven-tense grid therefore needs 42 boxes, and renaming a box
    ''' breaks that pattern.
    ''' </summary>
    Friend WithEvents PastPerfectSubjunctiveTU As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveUD As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveNOSOTROS As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBoxArray groups text boxes under one indexed name, so a single handler can serve every
    ''' box in the group.
    ''' </summary>
    Public WithEvents txtFields As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Friend WithEvents PresentPerfectIndicativeTU As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeUD As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeNOSOTROS As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeVOSOTROS As System.Windows.Forms.TextBox
    Friend WithEvents PresentPerfectIndicativeUDS As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveVOSOTROS As System.Windows.Forms.TextBox
    Friend WithEvents PastPerfectSubjunctiveUDS As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numeric suffixes of the labels below are not contiguous, so code should not assume a
    ''' dense range from zero.
    ''' </summary>
    Public WithEvents lblLabels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Private WithEvents _lblLabels_73 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_66 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_59 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_55 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_80 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_28 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_27 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_26 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_25 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_24 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_23 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_21 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_20 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_19 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_18 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_17 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_16 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_14 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_13 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_12 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_11 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_10 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_9 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_50 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_49 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_41 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_40 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_39 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_36 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_34 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_33 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_32 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_31 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_30 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_29 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_7 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_6 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_5 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_4 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_3 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_2 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_42 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_43 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_44 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_45 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_46 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_47 As System.Windows.Forms.Label
    Private WithEvents _lblLabels_94 As System.Windows.Forms.Label
    Public WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents btnSave As System.Windows.Forms.Button
    Public WithEvents btnEdit As System.Windows.Forms.Button
    Public WithEvents btnAddNew As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents btnClose As System.Windows.Forms.Button
    Public WithEvents btnShowAnswers As System.Windows.Forms.Button
    Public WithEvents lstVerbs As System.Windows.Forms.ListBox
    Friend WithEvents PresentPerfectIndicativeYO As System.Windows.Forms.TextBox
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtEng As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtInf As System.Windows.Forms.TextBox
#End Region

    Private CurrentVerbType As SpanishVerbType
    ''' <summary>
    ''' This stays Nothing until a recordset is opened. Any member access before that raises an
    ''' exception.
    ''' </summary>
    Private rs As DAO.Recordset
    ''' <summary>
    ''' Hashtable is not generic, so its keys and values are typed Object. Under Option Strict Off
    ''' they convert implicitly at run time, and a wrong type shows up only then.
    ''' </summary>
    Private Answers As Hashtable
    ''' <summary>
    ''' A Boolean field starts as False, so the form begins outside any clearing pass.
    ''' </summary>
    Private ClearingAll As Boolean
    ''' <summary>
    ''' Each answer box is named by a tense followed by a person, in these orders.
    ''' </summary>
    Private Shared ReadOnly Tenses() As String = {"PresentPerfectIndicative", "PastPerfect", "PreteritPerfect", "FuturePerfect", "ConditionalPerfect", "PastSubjunctive", "PastPerfectSubjunctive"}
    Private Shared ReadOnly Persons() As String = {"YO", "TU", "UD", "NOSOTROS", "VOSOTROS", "UDS"}
    ''' <summary>
    ''' The forms of haber that each compound tense puts before the past participle, one per person.
    ''' The past subjunctive is a simple tense, so its entry is empty and it takes endings instead.
    ''' </summary>
    Private Shared ReadOnly Auxiliaries() As String = {"he has ha hemos habéis han", "había habías había habíamos habíais habían", "hube hubiste hubo hubimos hubisteis hubieron", "habré habrás habrá habremos habréis habrán", "habría habrías habría habríamos habríais habrían", "", "hubiera hubieras hubiera hubiéramos hubierais hubieran"}
    ''' <summary>
    ''' True while Save is to add a new verb, False while it is to change the chosen one.
    ''' </summary>
    Private Adding As Boolean

    ''' <summary>
    ''' The verb type is stored before Load runs, which reads it.
    ''' </summary>
    Public Sub New(ByVal VerbType As SpanishVerbType)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        CurrentVerbType = VerbType
        ' One pair of handlers serves all 42 answer boxes.
        For Each Box As TextBox In AnswerBoxes()
            AddHandler Box.TextChanged, AddressOf AnswerBox_TextChanged
            AddHandler Box.Enter, AddressOf AnswerBox_Enter
        Next
    End Sub

    Private Function AnswerBoxes() As ArrayList
        AnswerBoxes = New ArrayList
        For Each Tense As String In Tenses
            For Each Person As String In Persons
                AnswerBoxes.Add(Controls(Tense & Person))
            Next
        Next
    End Function

    Private Sub frmSpanishRegularVerbsCompound_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " (-" & LCase(CurrentVerbType.ToString) & ")"
        SetEditing(False)
        FillVerbList("")
    End Sub

    Private Sub frmSpanishRegularVerbsCompound_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If rs IsNot Nothing Then rs.Close()
    End Sub

    ''' <summary>
    ''' Reopens the verbs of this type's table and lists them in the recordset's order, so the
    ''' list index of a verb is its position in rs. The verb named Selected is chosen, if listed.
    ''' </summary>
    Private Sub FillVerbList(ByVal Selected As String)
        If rs IsNot Nothing Then rs.Close()
        rs = CType(Owner, frmVocabTrainer).GrammarDatabase.OpenRecordset("SELECT * FROM SpanishSimple" & CurrentVerbType.ToString & " ORDER BY Infinitive", DAO.RecordsetTypeEnum.dbOpenDynaset, False, DAO.LockTypeEnum.dbOptimistic)
        lstVerbs.Items.Clear()
        While Not rs.EOF
            lstVerbs.Items.Add(rs.Fields("Infinitive").Value.ToString)
            rs.MoveNext()
        End While
        If Selected <> "" Then lstVerbs.SelectedIndex = lstVerbs.Items.IndexOf(Selected)
    End Sub

    Private Sub lstVerbs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstVerbs.SelectedIndexChanged
        If lstVerbs.SelectedIndex = -1 Then Exit Sub
        rs.MoveFirst()
        For I As Integer = 1 To lstVerbs.SelectedIndex
            rs.MoveNext()
        Next
        ShowVerb()
    End Sub

    ''' <summary>
    ''' Shows the current record of rs, clears the answer boxes and works out the regular forms:
    ''' haber with the past participle in -ado (AR) or -ido (ER, IR), and the past subjunctive in
    ''' -ara or -iera.
    ''' </summary>
    Private Sub ShowVerb()
        txtInf.Text = rs.Fields("Infinitive").Value.ToString
        txtEng.Text = rs.Fields("English").Value.ToString
        ClearAnswers()

        Dim Infinitive As String = txtInf.Text.Trim
        Dim Stem As String = Infinitive
        If Stem.Length > 2 Then Stem = Stem.Substring(0, Stem.Length - 2)
        Dim Participle As String = Stem & IIf(CurrentVerbType = SpanishVerbType.AR, "ado", "ido")
        Dim Endings() As String = Split(IIf(CurrentVerbType = SpanishVerbType.AR, "ara aras ara áramos arais aran", "iera ieras iera iéramos ierais ieran"))

        Answers = New Hashtable
        For T As Integer = 0 To Tenses.Length - 1
            For P As Integer = 0 To Persons.Length - 1
                If Auxiliaries(T) = "" Then
                    Answers(Tenses(T) & Persons(P)) = Stem & Endings(P)
                Else
                    Answers(Tenses(T) & Persons(P)) = Split(Auxiliaries(T))(P) & " " & Participle
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Empties every answer box and clears its mark. ClearingAll keeps TextChanged from marking.
    ''' </summary>
    Private Sub ClearAnswers()
        ClearingAll = True
        For Each Box As TextBox In AnswerBoxes()
            Box.Text = ""
            Box.BackColor = SystemColors.Window
        Next
        ClearingAll = False
    End Sub

    ''' <summary>
    ''' Marks a typed answer right or wrong as it changes; an empty box is unmarked. Case and
    ''' surrounding spaces are ignored, accents are not.
    ''' </summary>
    Private Sub AnswerBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ClearingAll Or Answers Is Nothing Then Exit Sub
        Dim Box As TextBox = CType(sender, TextBox)
        If Box.Text = "" Then
            Box.BackColor = SystemColors.Window
        ElseIf String.Compare(Box.Text.Trim, CStr(Answers(Box.Name)), True) = 0 Then
            Box.BackColor = Color.PaleGreen
        Else
            Box.BackColor = Color.LightPink
        End If
    End Sub

    ''' <summary>
    ''' Selecting the text on entry lets a retry overwrite the last answer. The selection is posted,
    ''' so that a mouse click that entered the box has placed its caret first.
    ''' </summary>
    Private Sub AnswerBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Box As TextBox = CType(sender, TextBox)
        Box.BeginInvoke(New MethodInvoker(AddressOf Box.SelectAll))
    End Sub

    Private Sub btnShowAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAnswers.Click
        If Answers Is Nothing Then Exit Sub
        ClearAnswers()
        ClearingAll = True
        For Each Box As TextBox In AnswerBoxes()
            Box.Text = CStr(Answers(Box.Name))
        Next
        ClearingAll = False
    End Sub

    ''' <summary>
    ''' While a verb is added or edited, its infinitive and English can be typed, and the list and
    ''' the other buttons wait until Save or Cancel.
    ''' </summary>
    Private Sub SetEditing(ByVal Editing As Boolean)
        txtInf.ReadOnly = Not Editing
        txtEng.ReadOnly = Not Editing
        lstVerbs.Enabled = Not Editing
        btnShowAnswers.Enabled = Not Editing
        btnAddNew.Enabled = Not Editing
        btnEdit.Enabled = Not Editing
        btnSave.Enabled = Editing
        btnCancel.Enabled = Editing
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Adding = True
        Answers = Nothing
        ClearAnswers()
        txtInf.Text = ""
        txtEng.Text = ""
        SetEditing(True)
        txtInf.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If lstVerbs.SelectedIndex = -1 Then
            MsgBox(frmVocabTrainer.GeneralStrings.GetString("SelectVerbFirst"), MsgBoxStyle.Information, frmVocabTrainer.GeneralStrings.GetString("InsufficientInformation"))
            Exit Sub
        End If
        Adding = False
        SetEditing(True)
        txtInf.Focus()
    End Sub

    ''' <summary>
    ''' rs still stands on the chosen verb, because the list is disabled while editing, so Edit
    ''' changes that record. The list is then reopened with the saved verb chosen.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtInf.Text.Trim = "" Then
            MsgBox(frmVocabTrainer.GeneralStrings.GetString("EnterInfinitive"), MsgBoxStyle.Information, frmVocabTrainer.GeneralStrings.GetString("InsufficientInformation"))
            Exit Sub
        End If
        If Adding Then
            rs.AddNew()
        Else
            rs.Edit()
        End If
        rs.Fields("Infinitive").Value = txtInf.Text.Trim
        rs.Fields("English").Value = txtEng.Text.Trim
        rs.Update()

        SetEditing(False)
        FillVerbList(txtInf.Text.Trim)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        SetEditing(False)
        If lstVerbs.SelectedIndex = -1 Then
            txtInf.Text = ""
            txtEng.Text = ""
        Else
            ShowVerb()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
