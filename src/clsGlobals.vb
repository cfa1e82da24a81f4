Public Class clsGlobals

    ''' <summary>
    ''' Gives a dialog the handlers every dialog shares: Escape closes it.
    ''' </summary>
    Public Shared Sub AddGenericFormHandlers(ByVal frm As Form)
        frm.KeyPreview = True
        AddHandler frm.KeyDown, AddressOf GenericForm_KeyDown
    End Sub

    Private Shared Sub GenericForm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Escape Then CType(sender, Form).Close()
    End Sub
End Class
