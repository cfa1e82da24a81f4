''' <summary>
''' The splash screen shown while the main window loads: the program's name and version.
''' </summary>
Public Class frmSplash
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both labels span the full 360-pixel client width, so MiddleCenter centres the product name
    ''' and, below it at y 84, the version.
    ''' </summary>
    Friend WithEvents lblTitle As New Label
    Friend WithEvents lblVersion As New Label

    Sub New()
        MyBase.New()
        ' With no border the splash has no title bar or close box, and ShowInTaskbar False keeps
        ' it off the taskbar.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.BackColor = Color.LightBlue
        Me.ClientSize = New Size(360, 140)

        lblTitle.Font = New Font("Arial", 20, FontStyle.Bold)
        lblTitle.Text = My.Application.Info.ProductName
        lblTitle.SetBounds(0, 30, 360, 44)
        lblTitle.TextAlign = ContentAlignment.MiddleCenter
        lblVersion.Text = My.Application.Info.Version.ToString
        lblVersion.SetBounds(0, 84, 360, 24)
        lblVersion.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(lblTitle)
        Me.Controls.Add(lblVersion)
    End Sub
End Class
