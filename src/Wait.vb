''' <summary>
''' Subscribes to its own Disposed event, but the handler does nothing on disposal.
''' </summary>
Public Class Wait

    Private Sub Wait_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub
End Class
