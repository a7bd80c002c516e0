''' <summary>Jobs 2 to 9 of the main window, read where the controller stand-in receives the bytes.</summary>
Public Class SerielleTests
    Inherits Hauptfenster

    ''' <summary>
    ''' The mark taken before aktion keeps earlier bytes out of the result. The result is compared
    ''' whole, so any extra byte fails the assertion.
    ''' </summary>
    Private Function Gesendet(aktion As Action, erwartet As String) As String
        Dim ab = Modellhaus.Marke()
        aktion()
        Return Modellhaus.Empfangen(ab, erwartet)
    End Function

    <Test>
    Public Sub Verbindung_neu_lesen_verbinden_und_trennen()
        f.CbPort.Items.Add("/dev/ttyUSB9")
        f.BuSerialLesen.PerformClick()
        Assert.That(f.CbPort.Items, [Is].EqualTo({"/dev/ttyUSB0"}))

        Verbinden()
        ' While connected, the send and red-LED groups are on and the port choice is locked;
        ' disconnecting reverses all three.
        Assert.That({f.GbÜbertragen.Enabled, f.GbRadioRot.Enabled, f.GbPortwahl.Enabled}, [Is].EqualTo({True, True, False}))
        f.BuVerbinden.PerformClick()
        Assert.That(f.BuVerbinden.Text, [Is].EqualTo("verbinden"))
        Assert.That({f.GbÜbertragen.Enabled, f.GbRadioRot.Enabled, f.GbPortwahl.Enabled}, [Is].EqualTo({False, False, True}))
    End Sub

    <Test>
    Public Sub Monitor_zeigt_sich_sendet_und_empfängt()
        ' The project name testan shows the monitor boxes; testaus hides them again at the end.
        f.TbProjektname.Text = "testan"
        Assert.That(f.rtbSerialin.Visible AndAlso f.tbSerialout.Visible, [Is].True)
        ' Opened where no window's context is current, the port raises DataReceived on another
        ' thread, as the framework's port does.
        Dim fenster = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Verbinden()
        Threading.SynchronizationContext.SetSynchronizationContext(fenster)
        f.tbSerialout.Text = "hallo"
        Dim ab = Modellhaus.Marke()
        ' Enter sends the out box's text, and hallo arrives as the ASCII codes 104 97 108 108 111
        ' in decimal.
        Auslösen(f.tbSerialout, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' The answer reaches the in box only through the window's message loop, not the reader thread.
        Threading.Thread.Sleep(1000)
        Assert.That(f.rtbSerialin.Text, Does.Not.Contain("104 97 108 108 111"))
        Assert.That(Modellhaus.Empfangen(ab, "104 97 108 108 111 "), [Is].EqualTo("104 97 108 108 111 "))
        Assert.That(f.tbSerialout.Text, [Is].Empty)
        ' Each round pumps the message loop so that what the reader handed over can reach the in
        ' box, for about 3 s at most.
        For i = 1 To 30
            If f.rtbSerialin.Text.Contains("104 97 108 108 111") Then Exit For
            Threading.Thread.Sleep(100)
            Application.DoEvents()
        Next
        Assert.That(f.rtbSerialin.Text, Does.Contain("104 97 108 108 111"))
        f.TbProjektname.Text = "testaus"
        Assert.That(f.rtbSerialin.Visible OrElse f.tbSerialout.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Haus_wechseln_Anzahl_Zeitfaktor_und_Helligkeit()
        ' Name and lamp positions are kept per house: house 2 starts as Haus 2 with lamp 3 at 320,
        ' 500, and house 1 gets its own values back.
        f.GbLa3.Location = New Point(310, 320)
        f.Hausname.Text = "Mühle"
        f.Hauswähler.Value = 2
        Assert.That(f.Hausname.Text, [Is].EqualTo("Haus 2"))
        Assert.That(f.GbLa3.Location, [Is].EqualTo(New Point(320, 500)))
        ' The count of 5 belongs to house 2 alone, so house 1 still shows lamp 20.
        f.LampenanzahlUpDown.Value = 5
        Assert.That(f.GbLa5.Visible, [Is].True)
        Assert.That(f.GbLa6.Visible OrElse f.GbLa20.Visible, [Is].False)
        f.Hauswähler.Value = 1
        Assert.That(f.Hausname.Text, [Is].EqualTo("Mühle"))
        Assert.That(f.GbLa3.Location, [Is].EqualTo(New Point(310, 320)))
        Assert.That(f.GbLa20.Visible, [Is].True)

        Verbinden()
        ' The 50 frame carries both the time slider's 5 and the brightness 80, so moving either
        ' slider resends both.
        Assert.That(Gesendet(Sub() Schieben(f.TbZeit, 5), "250 1 50 5 80 "), [Is].EqualTo("250 1 50 5 80 "))
        Assert.That(f.zeitist.Text, [Is].EqualTo("x 2"))
        Assert.That(Gesendet(Sub() Schieben(f.TbHell, 50), "250 1 50 5 50 "), [Is].EqualTo("250 1 50 5 50 "))
        Assert.That(f.hellist.Text, [Is].EqualTo("50%"))
    End Sub

    <Test>
    Public Sub Lampe_wählen_Farben_senden_und_Art()
        Auslösen(f.LaBu7, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.That(f.Lampenwähler.Value, [Is].EqualTo(7))
        Assert.That(f.LaName.Text, [Is].EqualTo("Zimmer 7"))
        Assert.That(f.GbLa7.BackColor, [Is].EqualTo(Color.Snow))

        Verbinden()
        ' Each colour has its own frame (99 for red, 98 for green, 97 for blue), followed by lamp
        ' 7 and the value.
        Assert.That(Gesendet(Sub() f.TrackBarR.Value = 30, "250 1 99 7 30 "), [Is].EqualTo("250 1 99 7 30 "))
        Assert.That(Gesendet(Sub() f.UpG.Value = 20, "250 1 98 7 20 "), [Is].EqualTo("250 1 98 7 20 "))
        Assert.That(Gesendet(Sub() f.UpB.Value = 10, "250 1 97 7 10 "), [Is].EqualTo("250 1 97 7 10 "))
        Assert.That({a(1, 7).wertR, a(1, 7).wertG, a(1, 7).wertB}, [Is].EqualTo({30, 20, 10}))
        ' The button shows the stored colour times 2.5: 30, 20 and 10 become 75, 50 and 25.
        Assert.That(f.LaBu7.BackColor.ToArgb(), [Is].EqualTo(Color.FromArgb(75, 50, 25).ToArgb()))
        Assert.That(f.EinstellLampe.BackColor.ToArgb(), [Is].EqualTo(Color.FromArgb(75, 50, 25).ToArgb()))

        ' Kind 2 hides all time sliders, kind 1 hides only An MAX, and kind 0 shows An MAX again.
        f.ComboBoxArt.SelectedIndex = 2
        Assert.That(a(1, 7).wertArt, [Is].EqualTo(2))
        Assert.That(f.TbAusMin.Visible OrElse f.TbAnMax.Visible OrElse f.lUpAnMin.Visible, [Is].False)
        f.ComboBoxArt.SelectedIndex = 1
        Assert.That({f.TbAusMin.Visible, f.TbAusMax.Visible, f.TbAnMin.Visible, f.TbAnMax.Visible}, [Is].EqualTo({True, True, True, False}))
        f.ComboBoxArt.SelectedIndex = 0
        Assert.That(f.TbAnMax.Visible AndAlso f.lUpAnMax.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Lampe_verschieben_rastet_ein_und_bleibt_beim_Haus()
        Dim start = f.PointToScreen(f.GbLa3.Location)
        Cursor.Position = start + New Size(23, 27)
        ' The event's own coordinates are 0, so only Cursor.Position carries the drag: a move of
        ' 57, 34 from the grab point 23, 27.
        Auslösen(f.LaLa3, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Cursor.Position = start + New Size(23 + 57, 27 + 34)
        Auslösen(f.LaLa3, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 0, 0, 0))
        Dim neu = f.GbLa3.Location
        ' The box must sit on a 10 px grid within 10 px of 377, 534, which is the start plus the
        ' move, and a(1, 3) must hold the same place.
        Assert.That({neu.X Mod 10, neu.Y Mod 10}, [Is].EqualTo({0, 0}))
        Assert.That(Math.Abs(neu.X - (320 + 57)), [Is].LessThan(10))
        Assert.That(Math.Abs(neu.Y - (500 + 34)), [Is].LessThan(10))
        Assert.That({a(1, 3).posX, a(1, 3).posY}, [Is].EqualTo({neu.X, neu.Y}))
        ' Switching houses and back reloads lamp 3 from a(1, 3), so the dragged place must return.
        f.Hauswähler.Value = 2
        f.Hauswähler.Value = 1
        Assert.That(f.GbLa3.Location, [Is].EqualTo(neu))
    End Sub

    <Test>
    Public Sub Rote_LED_an_und_aus()
        Verbinden()
        ' The red LED frame is 200, followed by 1 for on or 0 for off.
        Assert.That(Gesendet(AddressOf f.RadioRotAn.PerformClick, "250 1 200 1 "), [Is].EqualTo("250 1 200 1 "))
        Assert.That(Gesendet(AddressOf f.RadioRotAus.PerformClick, "250 1 200 0 "), [Is].EqualTo("250 1 200 0 "))
    End Sub

    <Test>
    Public Sub Testen_sendet_Lampe_oder_Haus_mit_und_ohne_Dauerlicht()
        f.LampenanzahlUpDown.Value = 2
        Verbinden()
        ' After the time frame, 100 carries lamp 1 as 1 86 86 58 48 98 23 98 0 2, and 99 ends it.
        Assert.That(Gesendet(AddressOf f.BuÜbertragen.PerformClick, " 99 "),
                    [Is].EqualTo("250 1 50 3 80 250 1 100 1 86 86 58 48 98 23 98 0 2 99 "))
        f.RaFunktionslicht.Checked = True
        ' Funktionslicht turns the byte before 99 from 2 to 0.
        Assert.That(Gesendet(AddressOf f.BuÜbertragen.PerformClick, " 99 "),
                    [Is].EqualTo("250 1 50 3 80 250 1 100 1 86 86 58 48 98 23 98 0 0 99 "))
        f.RaNurHaus.Checked = True
        f.RaDauerlicht.Checked = True
        ' Nur Haus sends 130, the count 2 and both lamps, with lamp 2 starting 84 84 56 and no
        ' closing 99.
        Assert.That(Gesendet(AddressOf f.BuÜbertragen.PerformClick, " 98 0 2 2 84 84 56 48 98 23 98 0 2 "),
                    [Is].EqualTo("250 1 50 3 80 250 1 130 2 1 86 86 58 48 98 23 98 0 2 2 84 84 56 48 98 23 98 0 2 "))
        Assert.That(f.GbÜbertragen.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub Hausdaten_in_EEPROM()
        Verbinden()
        ' The EEPROM button sends just 250 1 30.
        Assert.That(Gesendet(AddressOf f.BuEeprom.PerformClick, "250 1 30 "), [Is].EqualTo("250 1 30 "))
    End Sub
End Class
