''' <summary>
''' Checks the two dialogs that the main window's menu opens. The Einstellungen helper opens the
''' settings dialog through its menu item, takes the default instance, asserts it is shown with the
''' house-number label and sets the new number to 5, so programming over the connected port must
''' deliver 250 190 5 5 5. Without a connection the same click must raise a message, send nothing
''' and leave the main button at verbinden. For the about dialog, a temporary shell script named in
''' BROWSER is expected to write the link it receives to a file, which the test polls for up to 5 s.
''' </summary>
Public Class DialogTests
    Inherits Hauptfenster

    Private Function Einstellungen() As FormEinstellungen
        f.EinstellungenToolStripMenuItem.PerformClick()
        Dim dialog = Global.Lichterpracht.My.MyProject.Forms.FormEinstellungen
        Assert.That(dialog.Visible, [Is].True)
        Assert.That(dialog.Label1.Text, Does.Contain("Hausnummer"))
        dialog.UpDownHausnummerNeu.Value = 5
        Return dialog
    End Function

    <Test>
    Public Sub Einstellungen_programmiert_die_Hausnummer_über_den_Port_des_Hauptfensters()
        Verbinden()
        Dim dialog = Einstellungen()
        Dim ab = Modellhaus.Marke()
        dialog.BuProgrammieren.PerformClick()
        Assert.That(Modellhaus.Empfangen(ab, "250 190 5 5 5 "), [Is].EqualTo("250 190 5 5 5 "))
    End Sub

    <Test>
    Public Sub Senden_ohne_Verbindung_meldet_und_sendet_nichts()
        Dim dialog = Einstellungen()
        Dim ab = Modellhaus.Marke()
        Assert.That(MitMeldung(AddressOf dialog.BuProgrammieren.PerformClick), [Is].True)
        Assert.That(Modellhaus.Empfangen(ab), [Is].Empty)
        Assert.That(f.BuVerbinden.Text, [Is].EqualTo("verbinden"))
    End Sub

    <Test>
    Public Sub Über_öffnet_sich_und_gibt_den_Link_an_den_Browser()
        Dim ziel = Path.Combine(Path.GetTempPath(), "browser-test.txt")
        Dim browser = Path.Combine(Path.GetTempPath(), "browser-test.sh")
        File.Delete(ziel)
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" > '" & ziel & "'" & vbLf)
        Shell("chmod +x " & browser, AppWinStyle.Hide, True)
        Environment.SetEnvironmentVariable("BROWSER", browser)

        f.ÜberToolStripMenuItem.PerformClick()
        Dim über = Global.Lichterpracht.My.MyProject.Forms.FormÜber
        Assert.That(über.Visible, [Is].True)
        Assert.That(über.Label1.Text, Does.StartWith("Lichterpracht (LiPra) 0.0.2"))
        Auslösen(über.labelLink, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        For i = 1 To 50
            If File.Exists(ziel) AndAlso File.ReadAllText(ziel) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.That(File.ReadAllText(ziel).Trim(), [Is].EqualTo("http://autor.example"))
    End Sub
End Class
