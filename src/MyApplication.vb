Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Makes the default haupt instance the form the application starts with.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Lichterpracht.haupt
        End Sub
    End Class
End Namespace
