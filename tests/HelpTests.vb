''' <summary>
''' Checks the how-to help window opened from the main window's menu: it starts with pnlMain in
''' front, its link labels bring other panels to the front and back again, the editor's pages link
''' back to the edit page, and Button1 closes it. Which panel counts as shown is judged by its place
''' in its parent's z-order.
''' </summary>
Public Class HelpTests

    ''' <summary>
    ''' Calls the protected OnLinkClicked through reflection with the label's first link, which
    ''' raises LinkClicked as a mouse click on that link would.
    ''' </summary>
    Private Shared Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' Index 0 in the parent's Controls is the front of the z-order, so a page at index 0 is the
    ''' one on top.
    ''' </summary>
    Private Shared Function OnTop(ByVal page As Panel) As Boolean
        Return page.Parent.Controls.GetChildIndex(page) = 0
    End Function

    <Fact>
    Public Sub OpensOnTheMainPageAndLinksMoveBetweenPages()
        MakeDatabases()
        WithMainWindow(
            Sub(main)
                main.HowToUseVocabularyTrainerToolStripMenuItem.PerformClick()
                Dim help As frmHelpHowto = Application.OpenForms.OfType(Of frmHelpHowto).Single
                Assert.True(OnTop(help.pnlMain))
                Assert.False(String.IsNullOrEmpty(help.Label1.Text))
                ClickLink(help.LinkLabel1)
                Assert.True(OnTop(help.pnlLearning))
                ClickLink(help.LinkLabel11)
                Assert.True(OnTop(help.pnlMain))

                ' The editor's help goes back to the edit page, not to the main page.
                ClickLink(help.LinkLabel6)
                ClickLink(help.LinkLabel33)
                Assert.True(OnTop(help.pnlEdit_MoreHelp))
                ClickLink(help.LinkLabel30)
                Assert.True(OnTop(help.pnlEdit))
                help.Button1.PerformClick()
                Assert.True(help.IsDisposed)
            End Sub)
    End Sub
End Class
