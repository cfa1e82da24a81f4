''' <summary>
''' A help window that shows one topic page at a time by stacking several panels in the same spot
''' and raising the chosen one to the top of the z-order. On load, each topic panel is moved and
''' sized onto the main panel's bounds, and the main panel is then raised so it is the first page
''' seen. Each link handler then raises one topic panel, returns to the main panel, or opens an
''' external questions page in the browser through a shared helper, while the button closes the
''' form. No page state is kept apart from which panel currently sits on top.
''' </summary>
Public Class frmHelpHowto

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        doOtherQuestions()
    End Sub

    ''' <summary>
    ''' Closing needs no cleanup first, because the only state this class changes is which panel is
    ''' on top.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only this handler raises pnlLearning, so this link is the only way into that page from
    ''' within this class.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        pnlLearning.BringToFront()
    End Sub

    ''' <summary>
    ''' Copies pnlMain's Top, Left and Size onto each topic panel so every page covers the same area
    ''' and exactly one is visible at a time. These coordinates are relative to each panel's parent,
    ''' so the panels overlap only when they share pnlMain's parent. The size is read before the
    ''' form is resized at the end of this method.
    ''' </summary>
    Private Sub frmHelpHowto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pnlLearning.Top = Me.pnlMain.Top
        pnlLearning.Left = Me.pnlMain.Left
        pnlLearning.Size = Me.pnlMain.Size

        pnlMastery.Top = Me.pnlMain.Top
        pnlMastery.Left = Me.pnlMain.Left
        pnlMastery.Size = Me.pnlMain.Size

        pnlEdit.Top = Me.pnlMain.Top
        pnlEdit.Left = Me.pnlMain.Left
        pnlEdit.Size = Me.pnlMain.Size

        pnlEdit_MoreHelp.Top = Me.pnlMain.Top
        pnlEdit_MoreHelp.Left = Me.pnlMain.Left
        pnlEdit_MoreHelp.Size = Me.pnlMain.Size

        pnlRandom.Top = Me.pnlMain.Top
        pnlRandom.Left = Me.pnlMain.Left
        pnlRandom.Size = Me.pnlMain.Size

        pnlExpired.Top = Me.pnlMain.Top
        pnlExpired.Left = Me.pnlMain.Left
        pnlExpired.Size = Me.pnlMain.Size

        ' Raising pnlMain only after every panel has been positioned makes it the start page
        ' whatever stacking order the panels began with. Without this step, whichever panel
        ' happened to be topmost would show first.
        Me.pnlMain.BringToFront()
        ' Sets the form's outer size to 504 by 453 pixels after the layout, so the window opens at
        ' the same dimensions each time it loads.
        Me.Size = New Size(504, 453)
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Me.pnlMastery.BringToFront()

    End Sub

    ''' <summary>
    ''' Several links raise the same panel; pnlExpired is also raised by LinkLabel7, 3, 18, 28, 34
    ''' and 36. The pages therefore form a small linked web rather than a fixed sequence, and
    ''' retargeting one link leaves the others unchanged.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        pnlExpired.BringToFront()
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Me.pnlRandom.BringToFront()
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        pnlEdit.BringToFront()
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        doOtherQuestions()
    End Sub

    ''' <summary>
    ''' Passing a web address to Process.Start hands it to the operating system shell, which opens
    ''' it with the default browser. The call does not wait for the browser. Any exception from the
    ''' launch is not caught here, so it reaches the click handler that called this method.
    ''' </summary>
    Private Sub doOtherQuestions()
        System.Diagnostics.Process.Start("http://www.vocabhelp.example/index.php?feature=questions")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        ' Going back only raises pnlMain; nothing on the page being left is reset, so it looks the
        ' same when it is raised again.
        Me.pnlMain.BringToFront()
    End Sub

    Private Sub LinkLabel13_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Me.pnlMastery.BringToFront()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        pnlMastery.BringToFront()
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        pnlExpired.BringToFront()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        pnlRandom.BringToFront()
    End Sub


    Private Sub LinkLabel6_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ' BringToFront does not hide the other panels; it moves pnlEdit to the front of the
        ' z-order, so the panels beneath stay loaded and are only covered.
        pnlEdit.BringToFront()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        doOtherQuestions()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        pnlExpired.BringToFront()
    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        pnlExpired.BringToFront()
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        pnlEdit.BringToFront()

    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        doOtherQuestions()
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Me.pnlMain.BringToFront()
    End Sub

    Private Sub LinkLabel28_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        pnlExpired.BringToFront()
    End Sub

    Private Sub LinkLabel27_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        pnlEdit.BringToFront()
    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        doOtherQuestions()
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        pnlMain.BringToFront()
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        ' Raising a panel that is already on top changes nothing, so repeated clicks on this link
        ' are harmless.
        pnlRandom.BringToFront()
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        pnlEdit.BringToFront()
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        pnlMain.BringToFront()
    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        doOtherQuestions()
    End Sub

    Private Sub LinkLabel24_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        pnlRandom.BringToFront()
    End Sub

    Private Sub LinkLabel32_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        doOtherQuestions()
    End Sub

    Private Sub LinkLabel34_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        pnlExpired.BringToFront()
    End Sub

    Private Sub LinkLabel31_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        ' This is one of several links that return to the start page. The others are LinkLabel11,
        ' 14, 19 and 20, and each simply raises pnlMain.
        pnlMain.BringToFront()
    End Sub

    Private Sub LinkLabel33_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        ' Only this handler raises pnlEdit_MoreHelp, so removing this link would leave that page
        ' unreachable from within this class.
        pnlEdit_MoreHelp.BringToFront()
    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        pnlEdit.BringToFront()
    End Sub

    Private Sub LinkLabel36_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        pnlExpired.BringToFront()
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        pnlRandom.BringToFront()
    End Sub

    Private Sub LinkLabel35_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        ' Like the other question links, this handler calls doOtherQuestions, so the web address
        ' is kept in one place and changing it there updates every link that uses it.
        doOtherQuestions()
    End Sub
End Class
