''' <summary>
''' The dialog shown for an error that nothing else caught: what went wrong, and an OK button.
''' The program goes on after OK.
''' </summary>
Public Class frmUnhandledEx
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblMessage As New Label
    Friend WithEvents txtDetails As New TextBox
    Friend WithEvents btnOK As New Button

    Sub New(ByVal ex As Exception)
        MyBase.New()
        Me.Text = My.Application.Info.ProductName
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(440, 250)

        lblMessage.Text = ex.Message
        lblMessage.SetBounds(12, 12, 416, 36)
        txtDetails.Multiline = True
        txtDetails.ReadOnly = True
        txtDetails.ScrollBars = ScrollBars.Both
        txtDetails.Text = ex.ToString
        txtDetails.SetBounds(12, 52, 416, 150)
        btnOK.Text = "OK"
        btnOK.DialogResult = Windows.Forms.DialogResult.OK
        btnOK.SetBounds(353, 212, 75, 26)
        Me.Controls.AddRange(New Control() {lblMessage, txtDetails, btnOK})
        Me.AcceptButton = btnOK
    End Sub

    ''' <summary>
    ''' Shows the error and waits until the user closes the dialog.
    ''' </summary>
    Public Sub ShowErrDlg()
        Me.ShowDialog()
    End Sub
End Class
