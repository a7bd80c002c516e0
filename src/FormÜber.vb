Partial Public Class FormÜber
    Private Sub Label2_MouseDown(sender As Object, e As MouseEventArgs) Handles Label2.MouseDown
        ' Opens in the default browser on any mouse button press, not only left clicks.
        System.Diagnostics.Process.Start("http://autor.example")
    End Sub
End Class
