' Stand-in for System.Diagnostics.Process, compiled in only where the OS is not Windows (see
' src/Lichterpracht.vbproj): Mono's Process.Start finds xdg-open for a web address but does not
' start it. It holds only the member the program calls and hands the address to xdg-open.
Namespace Global.System.Diagnostics

    Public Class Process
        Public Shared Sub Start(fileName As String)
            Shell("xdg-open """ & fileName & """", AppWinStyle.NormalFocus)
        End Sub
    End Class

End Namespace
