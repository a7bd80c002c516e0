' Pressing the mouse on the link label opens a fixed web address through the shell.
Partial Public Class FormÜber
    Private Sub labelLink_MouseDown(sender As Object, e As MouseEventArgs) Handles labelLink.MouseDown
        System.Diagnostics.Process.Start("http://autor.example")
    End Sub
End Class
