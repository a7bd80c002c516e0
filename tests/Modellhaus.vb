''' <summary>
''' Starts the controller stand-in stubs/modellhaus.sh on /dev/ttyUSB0 for all tests and reads the
''' bytes it printed.
''' </summary>
<SetUpFixture>
Public Class Modellhaus
    Private Shared ReadOnly Protokoll As String = Path.Combine(Path.GetTempPath(), "modellhaus-test.log")
    Private Shared prozessId As Integer

    <OneTimeSetUp>
    Public Sub Starten()
        Dim skript = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../stubs/modellhaus.sh"))
        File.WriteAllText(Protokoll, "")
        prozessId = Shell("setsid bash -c ""exec '" & skript & "' /dev/ttyUSB0 2>>'" & Protokoll & "'""")
        For i = 1 To 50
            If File.Exists("/dev/ttyUSB0") Then Return
            Threading.Thread.Sleep(100)
        Next
        Assert.Fail("The controller stand-in did not make /dev/ttyUSB0.")
    End Sub

    <OneTimeTearDown>
    Public Sub Beenden()
        Shell("kill -- -" & prozessId, AppWinStyle.Hide, True)
    End Sub

    ''' <summary>Where the next bytes will stand, for Empfangen.</summary>
    Public Shared Function Marke() As Long
        Return New FileInfo(Protokoll).Length
    End Function

    ''' <summary>
    ''' The bytes the stand-in received after ab, in decimal, each followed by a space; waits up
    ''' to 3 s for erwartet to arrive.
    ''' </summary>
    Public Shared Function Empfangen(ab As Long, Optional erwartet As String = "") As String
        Dim bis = Now.AddSeconds(3)
        Do
            Application.DoEvents()
            Dim text = File.ReadAllText(Protokoll).Substring(ab).Replace(vbLf, " ")
            If (erwartet <> "" AndAlso text.Contains(erwartet)) OrElse Now > bis Then Return text
            Threading.Thread.Sleep(50)
        Loop
    End Function
End Class
