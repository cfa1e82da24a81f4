Imports System.Data.OleDb

''' <summary>
''' Settings and Preferences: the name of the user's first language, which the stack editor shows
''' over the first column of words. The main window keeps one instance and shows it again each
''' time, so the name is read from the database whenever the form becomes visible.
''' </summary>
Public Class frmSettings

  Private Sub frmSettings_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
    If Not Me.Visible Then Exit Sub
    Dim getcmd As New OleDbCommand("SELECT L1Name FROM Settings", CType(Owner, frmVocabTrainer).VocabDatabase)
    txtL1Name.Text = getcmd.ExecuteScalar().ToString
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    Dim updatecmd As New OleDbCommand("UPDATE Settings SET L1Name = @NAME", CType(Owner, frmVocabTrainer).VocabDatabase)
    updatecmd.Parameters.AddWithValue("@NAME", txtL1Name.Text)
    updatecmd.ExecuteNonQuery()
    Me.DialogResult = DialogResult.OK
  End Sub
End Class
