''' <summary>
''' Sets the first-language name in the Settings dialog and checks that the new-stack editor then
''' labels its first column with that name followed by a colon, and that the Settings table holds
''' it.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub FirstLanguageNameReachesTheEditor()
        MakeDatabases()
        Dim label As String = ""
        WithMainWindow(
            Sub(main)
                Answer(Sub(dlg)
                           CType(dlg, frmSettings).txtL1Name.Text = "German"
                           CType(dlg, frmSettings).btnOK.PerformClick()
                       End Sub)
                main.SettingsAndPreferencesToolStripMenuItem.PerformClick()
                Answer(Sub(dlg)
                           label = CType(dlg, frmEditStack).lblL1.Text
                           dlg.Close()
                       End Sub)
                main.AddNewStackToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal("German:", label)
        Assert.Equal("German", Query("SELECT L1Name FROM Settings"))
    End Sub
End Class
