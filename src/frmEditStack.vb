' Edits one vocabulary stack, chosen by the ID given to the constructor: its name, language and
' comments, and the word pairs stored under it. Load fills the language list from existing stacks
' and reads the first-language name from Settings, then shows the stack row and loads its words
' into the grid. The grid's adapter and data set are kept in fields, and SaveDataGrid writes grid
' edits back before each reload, before deletions and on closing. Closing also saves the stack
' fields and has the owning frmVocabTrainer, whose connection every query uses, refresh its lists.
Imports System.Data.OleDb

Public Class frmEditStack

  ''' <summary>
  ''' Adapter and data set behind the grid's current contents; SaveDataGrid writes only while both
  ''' are set.
  ''' </summary>
  Private da As OleDbDataAdapter
  Private ds As DataSet

  ''' <summary>
  ''' Set once by the constructor and used to filter every stack and word query.
  ''' </summary>
  Private CurrentSID As Long
  Private Initialized As Boolean = False

  ''' <summary>
  ''' Header for the first-language column until Settings supplies L1Name.
  ''' </summary>
  Private L1Name As String = "English"

  Private Sub frmEditStack_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    ' Static keeps its value between activations, so the English box is focused only the first
    ' time.
    Static FirstActivation As Boolean = True
    If FirstActivation Then
      txtEnglish.Focus()
      FirstActivation = False
    End If
  End Sub

  ''' <summary>
  ''' The stack fields are saved before the grid, and the owner's lists are refreshed only after
  ''' both writes.
  ''' </summary>
  Private Sub frmEditStack_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    SaveStackStuff()
    SaveDataGrid()
    CType(Owner, frmVocabTrainer).doRefillLanguageList()
    CType(Owner, frmVocabTrainer).doRefreshStackList()
  End Sub

  Private Sub frmEditStack_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ToolTip1.SetToolTip(GroupBox1, frmVocabTrainer.GeneralStrings.GetString("MustHave8Words"))
    ToolTip1.SetToolTip(dgv, frmVocabTrainer.GeneralStrings.GetString("MustHave8Words"))
    dgv.ShowCellToolTips = False

    lblForeign.Text = CType(Owner, frmVocabTrainer).cmbLang.Text & ":"
    cmbLang.Items.Clear()

    Dim getLangs As New OleDbCommand("SELECT DISTINCT StackLanguage FROM Stacks ORDER BY StackLanguage", CType(Owner, frmVocabTrainer).VocabDatabase)
    Dim reader As OleDbDataReader = getLangs.ExecuteReader
    While reader.Read
      cmbLang.Items.Add(reader("StackLanguage").ToString)
    End While
    reader.Close()

    Try
      Dim dr As OleDbDataReader
      Dim checkCmd As New OleDbCommand("SELECT * FROM Settings", CType(Owner, frmVocabTrainer).VocabDatabase)
      dr = checkCmd.ExecuteReader
      ' Only the first Settings row is read. The inner Catch falls back to English when L1Name
      ' can't be read, and the outer one ignores a failed query, leaving the defaults.
      If dr.Read Then
        Try
          lblL1.Text = dr("L1Name").ToString & ":"
          L1Name = dr("L1Name").ToString
        Catch
          lblL1.Text = "English:"
          L1Name = "English"
        End Try
      End If
      dr.Close()
    Catch
    End Try

    ' UpdateStackDisplay then overwrites cmbLang.Text with the stack's stored language. It runs
    ' before UpdateWordDisplay so the Target header shows that language.
    If cmbLang.Items.Count <> 0 Then cmbLang.SelectedIndex = 0
    UpdateStackDisplay()
    UpdateWordDisplay()
  End Sub

  Private Sub txtForeign_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtForeign.KeyDown
    If e.KeyData = Keys.Enter Then
      ' Enter adds a pair only when both boxes hold text; otherwise it silently does nothing.
      If txtForeign.Text <> "" And txtEnglish.Text <> "" Then
        btnAdd_Click(btnAdd, Nothing)
      End If
    End If
  End Sub

  Private Sub txtEnglish_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEnglish.KeyDown
    If e.KeyData = Keys.Enter Then txtForeign.Focus()
  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Me.Close()
  End Sub

  Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
    If Not txtForeign.Text = "" And Not txtEnglish.Text = "" Then
      Dim cmd As New OleDbCommand("INSERT INTO Words (StackID, English, Target) VALUES (@SID, @ENGL, @FORE)", CType(Owner, frmVocabTrainer).VocabDatabase)

      cmd.Parameters.AddWithValue("@SID", CurrentSID)
      cmd.Parameters.AddWithValue("@ENGL", txtEnglish.Text)
      cmd.Parameters.AddWithValue("@FORE", txtForeign.Text)
      cmd.ExecuteNonQuery()

      ' Pending grid edits are saved, then the grid is reloaded so it shows the new row.
      UpdateWordDisplay()
      txtEnglish.Text = ""
      txtForeign.Text = ""
      txtEnglish.Focus()
    Else
      MsgBox(frmVocabTrainer.GeneralStrings.GetString("EnterBothWords"), MsgBoxStyle.Information, frmVocabTrainer.GeneralStrings.GetString("InsufficientInformation"))
      Exit Sub
    End If
  End Sub

  Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
    ' Pending grid edits are written before the selection is checked, so they are kept even when
    ' nothing is selected.
    If Not (da Is Nothing) And Not (ds Is Nothing) Then
      Dim cb As New OleDbCommandBuilder(da)
      da.UpdateCommand = cb.GetUpdateCommand
      da.DeleteCommand = cb.GetDeleteCommand
      da.InsertCommand = cb.GetInsertCommand
      da.Update(ds)
    End If

    With dgv
      If .SelectedRows.Count = 0 Then
        MsgBox(frmVocabTrainer.GeneralStrings.GetString("SelectWordToDeleteFirst"), MsgBoxStyle.Information, frmVocabTrainer.GeneralStrings.GetString("SelectWordFirst"))
        Exit Sub
      End If
      ' With these cleared, the following SaveDataGrid and the one inside UpdateWordDisplay write
      ' nothing.
      ds = Nothing
      da = Nothing

      Dim delIDArray As New ArrayList
      ' IDs are copied out first because the grid is reloaded after the deletes. FindField returns
      ' 0 if no ID column exists.
      For i = 0 To .SelectedRows.Count - 1
        delIDArray.Add(.SelectedRows(i).Cells(FindField("ID")).Value.ToString)
      Next

      SaveDataGrid()

      ' Each ID gets its own DELETE, taken from the front of the list until it is empty.
      While delIDArray.Count > 0
        Dim DeleteCom As OleDbCommand = New OleDbCommand("DELETE FROM Words WHERE ID = @ID", CType(Owner, frmVocabTrainer).VocabDatabase)
        DeleteCom.Parameters.AddWithValue("@ID", CLng(delIDArray(0)))
        DeleteCom.ExecuteNonQuery()
        delIDArray.RemoveAt(0)
      End While
    End With
    UpdateWordDisplay()
  End Sub

  Private Sub SaveStackStuff()
    Try
      Dim updatecmd As New OleDbCommand("UPDATE Stacks SET Name = @NAME, StackLanguage = @LANG, Comments = @COMM WHERE ID = @SID", CType(Owner, frmVocabTrainer).VocabDatabase)
      updatecmd.Parameters.AddWithValue("@NAME", txtName.Text)
      updatecmd.Parameters.AddWithValue("@LANG", cmbLang.Text)
      updatecmd.Parameters.AddWithValue("@COMM", txtComments.Text)
      updatecmd.Parameters.AddWithValue("@SID", CurrentSID)
      updatecmd.ExecuteNonQuery()
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Exclamation, frmVocabTrainer.GeneralStrings.GetString("ErrorOccurred"))
    End Try
  End Sub

  Private Sub SaveDataGrid()
    If Not (da Is Nothing) And Not (ds Is Nothing) Then
      ' The command builder builds update, delete and insert commands from the adapter's SELECT,
      ' which includes ID to identify each row.
      Dim cb As New OleDbCommandBuilder(da)
      da.UpdateCommand = cb.GetUpdateCommand
      da.DeleteCommand = cb.GetDeleteCommand
      da.InsertCommand = cb.GetInsertCommand
      da.Update(ds)
    End If
  End Sub

  Private Sub UpdateStackDisplay()
    Dim getcmd As New OleDbCommand("SELECT * FROM Stacks WHERE ID = " & CurrentSID.ToString, CType(Owner, frmVocabTrainer).VocabDatabase)
    Dim reader As OleDbDataReader = getcmd.ExecuteReader

    ' If no stack has this ID, the fields keep whatever they held.
    If reader.Read Then
      txtName.Text = reader("Name").ToString
      cmbLang.Text = reader("StackLanguage").ToString
      txtComments.Text = reader("Comments").ToString
    End If
    reader.Close()
  End Sub

  Private Sub UpdateWordDisplay()
    ' Saving first keeps cell edits from being lost when the data set is replaced; an edited cell
    ' followed by Add is written before the refill.
    SaveDataGrid()

    da = New OleDbDataAdapter("SELECT English, Target, ID FROM Words WHERE StackID = " & CurrentSID.ToString, _
                              CType(Owner, frmVocabTrainer).VocabDatabase)
    ds = New DataSet
    da.Fill(ds)

    With dgv
      .DataSource = ds.Tables(0).DefaultView
      .RowHeadersVisible = False
      .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
      .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
      .AllowUserToAddRows = False
      .AutoResizeColumns()
      .AutoResizeRows()

      ' The English column is headed with the first-language name and Target with the selected
      ' language.
      .Columns(FindField("English")).HeaderText = L1Name
      .Columns(FindField("Target")).HeaderText = cmbLang.Text

      For i = 0 To .Columns.Count - 1
        ' Matching is case-insensitive after ToUpper: "ID" becomes read-only, "English" and
        ' "Target" stay editable.
        If .Columns(i).Name.ToUpper Like "*ID*" Then .Columns(i).ReadOnly = True
      Next i
    End With
  End Sub

  ''' <summary>
  ''' Returns the grid column index for a name, or 0 when there is no match, which is the English
  ''' column in this SELECT's order.
  ''' </summary>
  Private Function FindField(ByVal fieldname As String) As Integer
    For i = 0 To dgv.Columns.Count - 1
      If dgv.Columns(i).Name = fieldname Then Return i
    Next
    Return 0
  End Function

  Private Sub cmbLang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLang.SelectedIndexChanged
    lblForeign.Text = cmbLang.Text & ":"
  End Sub

  ''' <summary>
  ''' TextChanged also covers typed or assigned text, which SelectedIndexChanged alone would miss.
  ''' </summary>
  Private Sub cmbLang_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLang.TextChanged
    lblForeign.Text = cmbLang.Text & ":"
  End Sub

  Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
    ShowTopic("Adding and Editing Stacks/Editing Existing Stacks.html")
  End Sub

  ''' <summary>
  ''' The ID is stored before Load runs, since every query in Load depends on it.
  ''' </summary>
  Sub New(ByVal SID As Long)
    MyBase.New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me.CurrentSID = SID

  End Sub

  Private Sub txtForeign_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtForeign.TextChanged

  End Sub
End Class
