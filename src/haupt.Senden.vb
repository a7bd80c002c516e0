' Builds byte frames from the form's controls and from the per-house and per-lamp settings in h
' and a, and writes them to SerialPort1. It also keeps the time and brightness labels in step with
' those settings. Every frame starts with 250, then the house address from Hauswähler, then a
' command byte and its data. Most senders fill the shared Sendepuffer from index 0 and pass it to
' sendeSendepuffer, so each frame must be sent before the next one is built. The indices haus and
' lampe select which settings are read and written.
Partial Public Class haupt
    Inherits System.Windows.Forms.Form

    Private Sub RadioRotAus_CheckedChanged(sender As Object, e As EventArgs) Handles RadioRotAus.CheckedChanged
        If RadioRotAus.Checked = True Then
            ' Only the first four bytes are sent.
            Dim bytes(4) As Byte
            bytes(0) = 250
            bytes(1) = Hauswähler.Value
            bytes(2) = 200
            bytes(3) = 0

            Try
                ' A failed write shows the exception text and closes the port through
                ' CloseMySerial, the same handling as sendeSendepuffer.
                SerialPort1.Write(bytes, 0, 4)
            Catch ex As Exception
                MsgBox(ex.Message)
                CloseMySerial()
            End Try
        End If

    End Sub

    Private Sub BuÜbertragen_Click(sender As Object, e As EventArgs) Handles BuÜbertragen.Click
        Dim lenght As Integer = 0
        ' The transfer group stays disabled until the end, so the button can't be pressed again
        ' mid-transfer. The Sleep calls below block the UI thread for the whole run.
        GbÜbertragen.Enabled = False
        ' Brightness and time step are sent as their own frame before any lamp data.
        hellZeitSenden()
        If RaNurLampe.Checked = True Then
            Sendepuffer(0) = 250
            Sendepuffer(1) = Hauswähler.Value
            Sendepuffer(2) = 100
            ' Lamp data fills indices 3 to 12, so lenght comes back as 13 (3 + 10 bytes).
            lenght = lampendatenInSendepuffer(lampe, 3)

            If RaDauerlicht.Checked = True Then
                ' lenght - 1 is the mode slot (wertArt). Dauerlicht replaces it with 2 in the
                ' frame only; the stored mode in a is unchanged.
                Sendepuffer(lenght - 1) = 2
            End If

            ' Trailer byte 99 goes at index 13, so this frame is 14 bytes long.
            Sendepuffer(lenght) = 99
            sendeSendepuffer(lenght + 1)
        End If
        If RaNurHaus.Checked = True Then
            Sendepuffer(0) = 250
            Sendepuffer(1) = Hauswähler.Value
            Sendepuffer(2) = 130
            ' Byte 3 announces how many lamp frames follow.
            Sendepuffer(3) = h(haus).lampen
            sendeSendepuffer(4)

            ' Lamps are numbered from 1, and with zero lamps no lamp frames follow. Each lamp
            ' frame starts at index 0 without a header, so lenght is 10 and the mode slot is index
            ' 9.
            For i As Integer = 1 To h(haus).lampen
                lenght = lampendatenInSendepuffer(i, 0)

                If RaDauerlicht.Checked = True Then
                    Sendepuffer(lenght - 1) = 2
                End If

                sendeSendepuffer(lenght)
                ' Frames are spaced 100 ms apart, with a further 500 ms after the last one.
                Threading.Thread.Sleep(100)
            Next
            Threading.Thread.Sleep(500)
        End If

        GbÜbertragen.Enabled = True

    End Sub

    Private Sub rtbSerialin_TextChanged(sender As Object, e As EventArgs) Handles rtbSerialin.TextChanged
        ' Putting the caret at the end and scrolling to it keeps newly appended serial input in
        ' view.
        rtbSerialin.SelectionLength = 0
        rtbSerialin.SelectionStart = rtbSerialin.Text.Length
        rtbSerialin.ScrollToCaret()
    End Sub

    Private Sub BuEeprom_Click(sender As Object, e As EventArgs) Handles BuEeprom.Click
        Sendepuffer(0) = 250
        Sendepuffer(1) = Hauswähler.Value
        ' Command 30 carries no data, so only the three header bytes are sent.
        Sendepuffer(2) = 30
        sendeSendepuffer(3)
    End Sub

    Private Sub Hausname_TextChanged(sender As Object, e As EventArgs) Handles Hausname.TextChanged
        h(haus).name = Hausname.Text
    End Sub
    Private Sub LaName_TextChanged(sender As Object, e As EventArgs) Handles LaName.TextChanged
        a(haus, lampe).name = LaName.Text
        ' Once the model is updated, lampeEineAktualisieren is called for the current lamp with
        ' argument 1; the group edit below does the same.
        lampeEineAktualisieren(lampe, 1)
    End Sub

    Private Sub UpGruppe_ValueChanged(sender As Object, e As EventArgs) Handles UpGruppe.ValueChanged
        a(haus, lampe).wertGruppe = UpGruppe.Value
        lampeEineAktualisieren(lampe, 1)

    End Sub
    ''' <summary>
    ''' Writes the first AnzahlBytes of the shared Sendepuffer. On any exception it shows the
    ''' message and calls CloseMySerial. Callers get no error back and carry on with their next
    ''' step.
    ''' </summary>
    Public Sub sendeSendepuffer(AnzahlBytes As Integer)
        Try
            SerialPort1.Write(Sendepuffer, 0, AnzahlBytes)
        Catch ex As Exception
            MsgBox(ex.Message)
            CloseMySerial()
        End Try

    End Sub

    ''' <summary>
    ''' Hides the serial in/out boxes and baud selection and shrinks the port group; machSichtbar
    ''' undoes this. Both are switched from TbProjektname.
    ''' </summary>
    Private Sub machUnsichtbar()

        rtbSerialin.Visible = False
        tbSerialout.Visible = False
        labelBaud.Visible = False
        cbBaud.Visible = False
        GbPortwahl.Height = 60
        labelLampeninfo.Location = New Point(12, 90)
    End Sub

    Private Sub machSichtbar()

        rtbSerialin.Visible = True
        tbSerialout.Visible = True
        labelBaud.Visible = True
        cbBaud.Visible = True
        GbPortwahl.Height = 94
        labelLampeninfo.Location = New Point(12, 158)
    End Sub

    Private Sub tbzeiteinstellen()
        ' The house stores the trackbar position, not the factor. schaltstufen maps that position
        ' to the multiplier zeitf, which the four label routines read, so zeitf must be set before
        ' they run.
        TbZeit.Value = h(haus).zeitfaktor
        zeitf = schaltstufen(TbZeit.Value)
        zeitist.Text = "x " & zeitf
        ausmineinstellen()
        ausmaxeinstellen()
        anmineinstellen()
        anmaxeinstellen()
    End Sub
    Private Sub TbZeit_Scroll(sender As Object, e As EventArgs) Handles TbZeit.Scroll
        h(haus).zeitfaktor = TbZeit.Value
        tbzeiteinstellen()
        ' The connect button's caption serves as the connection state: while it still reads
        ' verbinden, no frame is sent.
        If BuVerbinden.Text <> "verbinden" Then
            hellZeitSenden()
            Threading.Thread.Sleep(100)
        End If
    End Sub

    Private Sub ausmineinstellen()
        ' The stored value times zeitf gives seconds. Under 100 it shows whole seconds, otherwise
        ' minutes with one decimal. Example: 40 with zeitf 2 gives "80 sec Aus MIN"; 40 with zeitf
        ' 3 gives 120 s, shown as "2.0 min Aus MIN" (decimal separator per culture).
        Dim s As Decimal = a(haus, lampe).wertAusMin * zeitf
        If s < 100 Then
            lUpAusMin.Text = Format(s, "0") + " sec Aus MIN"
        Else
            lUpAusMin.Text = Format(s / 60, "#0.0") + " min Aus MIN"
        End If
    End Sub
    Private Sub ausmaxeinstellen()

        Dim s As Decimal = a(haus, lampe).wertAusMax * zeitf

        If s < 100 Then
            lUpAusMax.Text = Format(s, "0") + " sec Aus MAX"
        Else
            lUpAusMax.Text = Format(s / 60, "#0.0") + " min Aus MAX"
        End If
    End Sub

    Private Sub anmineinstellen()
        Dim s As Decimal = 0
        ' Mode 0 scales An MIN by zeitf, and mode 1 shows the raw value unscaled. Any other mode
        ' leaves s at 0, giving "0 sec An MIN".
        Select Case a(haus, lampe).wertArt
            Case 0
                s = a(haus, lampe).wertAnMin * zeitf
            Case 1
                s = a(haus, lampe).wertAnMin
            Case Else
        End Select
        If s < 100 Then
            lUpAnMin.Text = Format(s, "0") + " sec An MIN"
        Else
            lUpAnMin.Text = Format(s / 60, "#0.0") + " min An MIN"
        End If
    End Sub
    Private Sub anmaxeinstellen()

        ' Unlike An MIN, An MAX is scaled by zeitf in every mode.
        Dim s As Decimal = a(haus, lampe).wertAnMax * zeitf
        If s < 100 Then
            lUpAnMax.Text = Format(s, "0") + " sec An MAX"
        Else
            lUpAnMax.Text = Format(s / 60, "#0.0") + " min An MAX"
        End If
    End Sub

    Private Sub tbhelleinstellen()
        ' Loads the stored brightness of the current house into the slider and its percent label.
        TbHell.Value = h(haus).helligkeit
        hellist.Text = TbHell.Value & "%"

    End Sub

    Private Sub TbHell_Scroll(sender As Object, e As EventArgs) Handles TbHell.Scroll
        hellist.Text = TbHell.Value & "%"
        ' The slider position is stored in the house settings and, when connected, sent at once
        ' through hellZeitSenden.
        h(haus).helligkeit = TbHell.Value

        If BuVerbinden.Text <> "verbinden" Then
            hellZeitSenden()
            Threading.Thread.Sleep(100)
        End If
    End Sub

    Private Sub TbHell_MouseUp(sender As Object, e As MouseEventArgs) Handles TbHell.MouseUp

    End Sub

    Private Sub hellZeitSenden()
        Sendepuffer(0) = 250
        Sendepuffer(1) = Hauswähler.Value
        Sendepuffer(2) = 50
        ' Byte 3 is the slider position, not the multiplier zeitf; byte 4 is the brightness value.
        Sendepuffer(3) = TbZeit.Value
        Sendepuffer(4) = TbHell.Value
        sendeSendepuffer(5)
    End Sub
    ''' <summary>
    ''' Red, green and blue each send a five-byte frame with their own command byte (99, 98, 97),
    ''' the current lamp number and the trackbar value. They send only when connected and then pause
    ''' 100 ms.
    ''' </summary>
    Private Sub rotSenden()
        If BuVerbinden.Text <> "verbinden" Then

            Sendepuffer(0) = 250
            Sendepuffer(1) = Hauswähler.Value
            Sendepuffer(2) = 99
            Sendepuffer(3) = lampe
            Sendepuffer(4) = TrackBarR.Value

            sendeSendepuffer(5)

            Threading.Thread.Sleep(100)
        End If
    End Sub
    Private Sub grünSenden()
        If BuVerbinden.Text <> "verbinden" Then

            Sendepuffer(0) = 250
            Sendepuffer(1) = Hauswähler.Value
            Sendepuffer(2) = 98
            Sendepuffer(3) = lampe
            Sendepuffer(4) = TrackBarG.Value

            sendeSendepuffer(5)

            Threading.Thread.Sleep(100)
        End If
    End Sub

    Private Sub blauSenden()
        If BuVerbinden.Text <> "verbinden" Then

            Sendepuffer(0) = 250
            Sendepuffer(1) = Hauswähler.Value
            Sendepuffer(2) = 97
            Sendepuffer(3) = lampe
            Sendepuffer(4) = TrackBarB.Value

            sendeSendepuffer(5)

            Threading.Thread.Sleep(100)
        End If
    End Sub

    Private Sub ÜberToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÜberToolStripMenuItem.Click

        FormÜber.Show()
    End Sub

    ''' <summary>
    ''' The mode is stored before the trackbar visibility changes, so the label refresh triggered by
    ''' VisibleChanged sees the new mode. A label that stays visible gets no VisibleChanged, so An MIN,
    ''' the one label that depends on the mode, is refreshed here as well.
    ''' </summary>
    Private Sub ComboBoxArt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxArt.SelectedIndexChanged
        a(haus, lampe).wertArt = ComboBoxArt.SelectedIndex
        lampeEineAktualisieren(lampe, 1)
        anmineinstellen()
        ' Mode 0 shows all four time sliders and labels, mode 1 hides only An MAX, and mode 2
        ' hides all four. Any other index leaves visibility as it is.
        Select Case a(haus, lampe).wertArt
            Case 0
                TbAusMin.Visible = True
                TbAusMax.Visible = True
                TbAnMin.Visible = True
                TbAnMax.Visible = True
                lUpAusMin.Visible = True
                lUpAusMax.Visible = True
                lUpAnMin.Visible = True
                lUpAnMax.Visible = True
            Case 1
                TbAusMin.Visible = True
                TbAusMax.Visible = True
                TbAnMin.Visible = True
                TbAnMax.Visible = False
                lUpAusMin.Visible = True
                lUpAusMax.Visible = True
                lUpAnMin.Visible = True
                lUpAnMax.Visible = False
            Case 2
                TbAusMin.Visible = False
                TbAusMax.Visible = False
                TbAnMin.Visible = False
                TbAnMax.Visible = False
                lUpAusMin.Visible = False
                lUpAusMax.Visible = False
                lUpAnMin.Visible = False
                lUpAnMax.Visible = False
            Case Else
        End Select
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem.Click
        FormEinstellungen.Show()
    End Sub

    Private Sub lUpAnMin_VisibleChanged(sender As Object, e As EventArgs) Handles lUpAnMin.VisibleChanged
        ' Recomputes the An MIN label whenever it is shown or hidden, which the mode change above
        ' relies on.
        anmineinstellen()
    End Sub

    Private Sub TbProjektname_TextChanged(sender As Object, e As EventArgs) Handles TbProjektname.TextChanged

        ' Only the exact texts testan and testaus switch the controls, and the comparison is
        ' case-sensitive. Any other text changes nothing.
        If TbProjektname.Text = "testan" Then
            machSichtbar()
        ElseIf TbProjektname.Text = "testaus" Then
            machUnsichtbar()
        End If
    End Sub

    ''' <summary>
    ''' Writes ten bytes from index start, all read from house haus: lamp number, R, G, B, Aus MIN,
    ''' Aus MAX, An MIN, An MAX, group and mode. Returns the index after the last byte, start + 10,
    ''' which is also the byte count when start is 0.
    ''' </summary>
    Private Function lampendatenInSendepuffer(LedNummer As Integer, start As Integer) As Integer

        Sendepuffer(start) = LedNummer
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertR
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertG
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertB
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertAusMin
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertAusMax
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertAnMin
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertAnMax
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertGruppe
        start = start + 1
        Sendepuffer(start) = a(haus, LedNummer).wertArt

        start = start + 1


        Return start
    End Function

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
