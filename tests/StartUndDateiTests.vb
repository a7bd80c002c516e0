''' <summary>
''' Checks the main window at start, saving and loading, a refused load and Beenden. At start, house
''' 1 must show 20 visible lamp boxes titled like 3 Zimmer 3, the first lamp's colours 86 86 58 and
''' times 48 98 23 98, 80% brightness and /dev/ttyUSB0 selected. The save test changes values on
''' houses 1 and 2, saves through lipraSave and changes them again, then expects lipraRead to
''' restore the saved ones, including house 2's count of 12. A three-line file must raise a message
''' and change nothing, and a cancelled Load must keep the current house name.
''' </summary>
Public Class StartUndDateiTests
    Inherits Hauptfenster

    <Test>
    Public Sub Start_zeigt_Haus_1_mit_20_Lampen_und_den_Port()
        Assert.That(f.Text, [Is].EqualTo("Lichterpracht Monitor"))
        Assert.That(f.Hausname.Text, [Is].EqualTo("Haus 1"))
        Assert.That(f.LampenanzahlUpDown.Value, [Is].EqualTo(20))
        Assert.That(f.LaName.Text, [Is].EqualTo("Zimmer 1"))
        Assert.That({f.UpR.Value, f.UpG.Value, f.UpB.Value}, [Is].EqualTo({86, 86, 58}))
        Assert.That({f.TbAusMin.Value, f.TbAusMax.Value, f.TbAnMin.Value, f.TbAnMax.Value}, [Is].EqualTo({48, 98, 23, 98}))
        Assert.That(f.hellist.Text, [Is].EqualTo("80%"))
        For i = 1 To 20
            Dim box = f.Controls.Find("GbLa" & i, True)(0)
            Assert.That(box.Visible, [Is].True, box.Name)
            Assert.That(box.Text, [Is].EqualTo(i & " Zimmer " & i))
        Next
        Assert.That(f.GbLa1.Location, [Is].EqualTo(New Point(100, 500)))
        Assert.That(f.GbLa20.Location, [Is].EqualTo(New Point(540, 170)))
        Assert.That(f.CbPort.SelectedItem, [Is].EqualTo("/dev/ttyUSB0"))
    End Sub

    <Test>
    Public Sub Speichern_und_Laden_bringt_jedes_Haus_zurück()
        Dim datei = Path.Combine(Path.GetTempPath(), "test.lipra")
        f.TbProjektname.Text = "Dorf"
        f.Hausname.Text = "Werkstatt"
        f.UpR.Value = 40
        f.Hauswähler.Value = 2
        f.LaName.Text = "Bad"
        f.LampenanzahlUpDown.Value = 12
        f.SaveFileDialog1.FileName = datei
        f.lipraSave()

        f.TbProjektname.Text = "anders"
        f.LaName.Text = "Küche"
        f.LampenanzahlUpDown.Value = 20
        f.Hauswähler.Value = 1
        f.Hausname.Text = "Scheune"
        f.UpR.Value = 10
        f.OpenFileDialog1.FileName = datei
        f.lipraRead()

        Assert.That(f.TbProjektname.Text, [Is].EqualTo("Dorf"))
        Assert.That(f.labelDatei.Text, [Is].EqualTo(datei))
        Assert.That(f.Hausname.Text, [Is].EqualTo("Werkstatt"))
        Assert.That(f.UpR.Value, [Is].EqualTo(40))
        Assert.That(f.GbLa1.Text, [Is].EqualTo("1 Zimmer 1"))
        f.Hauswähler.Value = 2
        Assert.That(f.LaName.Text, [Is].EqualTo("Bad"))
        Assert.That(f.LampenanzahlUpDown.Value, [Is].EqualTo(12))
        Assert.That(f.GbLa13.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Laden_einer_kurzen_Datei_oder_abgebrochen_meldet_und_ändert_nichts()
        Dim datei = Path.Combine(Path.GetTempPath(), "kurz.lipra")
        File.WriteAllLines(datei, {"Dorf", "Haus A", "20"})
        f.OpenFileDialog1.FileName = datei
        Assert.That(MitMeldung(AddressOf f.lipraRead), [Is].True)
        Assert.That(f.Hausname.Text, [Is].EqualTo("Haus 1"))
        Assert.That(f.TbProjektname.Text, [Is].EqualTo(""))
        Assert.That(f.labelDatei.Text, [Is].EqualTo("Keine Datei geladen"))

        ' A cancelled dialog reads no file, not even the one loaded before.
        f.SaveFileDialog1.FileName = datei
        f.lipraSave()
        f.Hausname.Text = "Scheune"
        Assert.That(MitMeldung(AddressOf f.LoadToolStripMenuItem.PerformClick), [Is].True)
        Assert.That(f.Hausname.Text, [Is].EqualTo("Scheune"))
    End Sub

    <Test>
    Public Sub Beenden_schließt_das_Fenster()
        f.BeendenToolStripMenuItem.PerformClick()
        Assert.That(f.IsDisposed OrElse Not f.Visible, [Is].True)
    End Sub
End Class
