''' <summary>
''' On a click of the program button, writes two fixed values and then the new house number three
''' times into haupt's send buffer, then sends those five entries.
''' </summary>
Public Class FormEinstellungen

    Private Sub BuProgrammieren_Click(sender As Object, e As EventArgs) Handles BuProgrammieren.Click
        haupt.Sendepuffer(0) = 250
        haupt.Sendepuffer(1) = 190
        haupt.Sendepuffer(2) = UpDownHausnummerNeu.Value
        haupt.Sendepuffer(3) = UpDownHausnummerNeu.Value
        haupt.Sendepuffer(4) = UpDownHausnummerNeu.Value
        haupt.sendeSendepuffer(5)
    End Sub
End Class
