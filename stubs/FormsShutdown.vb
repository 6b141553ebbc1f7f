' Stand-in for a behaviour of the .NET Framework's Windows Forms that Mono's lacks: on .NET a form
' that is never disposed is finalized quietly when the program ends. メール送信 is shown with
' ShowDialog through its default instance and then kept, hidden, by My.Forms, and Mono makes the
' notice of its MsgBox a form that it owns. At exit Mono finalizes both, and its Form.Dispose(False)
' still clears the owner, laying out メール送信 with fonts that are already finalized: an unhandled
' exception, about one run in three. So the default instance is disposed as the program shuts down
' (setting it to Nothing disposes it only where one was made). Compiled into the program off Windows only.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shutdown
            My.Forms.メール送信 = Nothing
        End Sub
    End Class
End Namespace
