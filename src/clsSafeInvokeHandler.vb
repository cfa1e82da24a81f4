''' <summary>
''' Lets a worker thread call a method of a control: the call is passed to the thread that owns
''' the control, as Windows Forms requires.
''' </summary>
Public Class clsSafeInvokeHandler
    Private Delegate Sub InvokeDelegate(ByVal ctrl As Control, ByVal MethodName As String, ByVal Args() As Object)

    Public Shared Sub Invoke(ByVal ctrl As Control, ByVal MethodName As String, ByVal Args() As Object)
        ' A control that is closing or not yet shown has no thread to run the call on.
        If ctrl.IsDisposed Or Not ctrl.IsHandleCreated Then Exit Sub
        If ctrl.InvokeRequired Then
            ctrl.BeginInvoke(New InvokeDelegate(AddressOf Invoke), New Object() {ctrl, MethodName, Args})
        Else
            ctrl.GetType.InvokeMember(MethodName, Reflection.BindingFlags.InvokeMethod, Nothing, ctrl, Args)
        End If
    End Sub
End Class
