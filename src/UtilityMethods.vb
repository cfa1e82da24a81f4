Module UtilityMethods

    ''' <summary>
    ''' Opens a page of the help, which lies in the Help folder beside the program, in the
    ''' system's browser.
    ''' </summary>
    Public Sub ShowTopic(ByVal Topic As String)
        Process.Start(IO.Path.Combine(IO.Path.Combine(Application.StartupPath, "Help"), Topic))
    End Sub
End Module
