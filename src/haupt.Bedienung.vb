' Connects the window's controls to the fields of h(haus) and a(haus, lampe) and to one serial
' port. The class-level indices haus and lampe are shared by most handlers. Load lists the ports,
' fills default values for every house and lamp, and then shows house 1. After that,
' Hauswähler_ValueChanged and Lampenwähler_ValueChanged move haus and lampe. The lamp panels are
' found by name: "GbLa", "LaLa" or "LaBu" followed by the lamp number, looked up through
' Controls.Find, so a control whose name does not fit that pattern is skipped without error. The
' slider and up-down handlers write into a(haus, lampe) and then redraw. The port's open and
' closed state is switched only by OpenMySerial and CloseMySerial, which also enable or disable
' the groups that send.
Imports System.IO.Ports

Partial Public Class haupt
    Inherits Form
    '**********************************************
    '
    ' start Lichterpracht
    '
    'erstellt am 02.09.2017     Programmvorbereitungen
    '
    '


    Dim aktuelleGb As String = ""

    Dim zeitf As Decimal = 1

    ''' <summary>
    ''' Twelve steps from 1/10 to 10. Each quotient such as 15 / 10 is computed as a Double and then
    ''' stored as a Decimal.
    ''' </summary>
    Dim schaltstufen() As Decimal = {1 / 10, 2 / 10, 5 / 10,
                                          1, 15 / 10,
                                          2, 25 / 10,
                                          3, 35 / 10,
                                          4, 5, 10}

    ''' <summary>
    ''' Shared by lampeEineAktualisieren and LaLa_MouseMove. Point is a structure, so assigning it
    ''' to Location copies it, and later changes to newpoint do not move a panel.
    ''' </summary>
    Dim newpoint As New Point
    Dim formpoint As New Point
    ''' <summary>
    ''' Declared with upper bound 500, so it holds 501 bytes, indexed 0 to 500.
    ''' </summary>
    Public Sendepuffer(500) As Byte

    ''' <summary>
    ''' The index matches wertArt (0, 1, 2). lampenwählerEinstellen uses it to find the combo box
    ''' entry for a lamp's mode.
    ''' </summary>
    Dim arten() As String = {"Zeitsteuerung", "Treppenlicht", "Dauerlicht"}

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub haupt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Lets other threads, such as the serial port's, change the controls without an exception.
        CheckForIllegalCrossThreadCalls = False

        ' If no port exists, SelectedIndex = 0 throws. The baud and house selections below are
        ' then skipped and only a message appears, but loading goes on after End Try.
        Try
            'Serielle Ports in die Liste eintragen
            For Each sp As String In SerialPort.GetPortNames()
                CbPort.Items.Add(sp)
            Next
            CbPort.SelectedIndex = 0

            cbBaud.SelectedItem = "2400"

            Hauswähler.Value = 1


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' Sets Hauswähler's maximum to häuser before the loop below fills each house.
        projektNeu()

        Lampenwähler.Maximum = lampen

        LampenanzahlUpDown.Maximum = lampen

        Dim x As Integer = 200
        Dim y As Integer = 600

        ' The For loops use the class-level haus and lampe without an As clause. Both are left one
        ' past their limits when the loops end.
        For haus = 1 To häuser
            h(haus).name = "Haus " & haus
            h(haus).lampen = lampen
            h(haus).zeitfaktor = 3
            h(haus).helligkeit = 80

            x = 100
            y = 500

            For lampe = 1 To lampen
                a(haus, lampe).name = "Zimmer " & lampe
                ' Defaults fall by 2 per lamp and per house. For example, house 1, lamp 3 gives
                ' wertR = 90 - 6 - 2 = 82 and wertB = 62 - 6 - 2 = 54.
                a(haus, lampe).wertR = 90 - lampe * 2 - haus * 2
                a(haus, lampe).wertG = 90 - lampe * 2 - haus * 2
                a(haus, lampe).wertB = 62 - lampe * 2 - haus * 2
                ' Only the house changes these defaults. House 2 gets wertAnMin 21, wertAnMax 96,
                ' wertAusMin 46 and wertAusMax 96.
                a(haus, lampe).wertAnMin = 25 - haus * 2
                a(haus, lampe).wertAnMax = 100 - haus * 2
                a(haus, lampe).wertAusMin = 50 - haus * 2
                a(haus, lampe).wertAusMax = 100 - haus * 2
                a(haus, lampe).posX = x
                a(haus, lampe).posY = y
                a(haus, lampe).wertGruppe = 0
                a(haus, lampe).wertArt = 0

                ' Panels are laid out five per row: x takes 100, 210, 320, 430, 540. The next
                ' value, 650, is over 540, so x goes back to 100 and the row moves up 110 pixels
                ' (500, 390, 280, ...).
                x = x + 110
                If x > 540 Then
                    x = 100
                    y = y - 110
                End If
            Next
        Next

        ' After the loop haus equals häuser + 1, so it must be reset before h(haus) is read.
        haus = 1

        NeuanzeigeAktuellesHaus()
        machUnsichtbar()

    End Sub


    Sub projektNeu()
        Hauswähler.Maximum = häuser
        Hauswähler.Value = 1
    End Sub

    ''' <summary>
    ''' Sets lampe to 1 first, because every later step reads a(haus, lampe) and lampe may still
    ''' hold a value from another house.
    ''' </summary>
    Sub NeuanzeigeAktuellesHaus()
        Lampenwähler.Maximum = h(haus).lampen
        lampe = 1

        Hausname.Text = h(haus).name
        ' Setting a different value raises LampenanzahlUpDown_ValueChanged, which calls this
        ' method again. That nested call sets the same value, so no further event follows.
        LampenanzahlUpDown.Value = h(haus).lampen
        LaName.Text = a(haus, lampe).name

        lampenAlleAktualisieren()
        lampenwählerEinstellen()

        tbzeiteinstellen()
        tbhelleinstellen()

    End Sub

    Private Sub LampenanzahlUpDown_ValueChanged(sender As Object, e As EventArgs) Handles LampenanzahlUpDown.ValueChanged
        ' Stores the new count for the current house. The redraw then hides panels above it
        ' through lampenAlleAktualisieren.
        h(haus).lampen = LampenanzahlUpDown.Value
        Lampenwähler.Maximum = h(haus).lampen

        NeuanzeigeAktuellesHaus()

    End Sub

    Private Sub BuVerbinden_Click(sender As Object, e As EventArgs) Handles BuVerbinden.Click
        ' The button caption serves as the connection state. It is set to "trennen" by
        ' OpenMySerial and back to "verbinden" by CloseMySerial, so both texts must stay in step
        ' with this comparison.
        If BuVerbinden.Text = "verbinden" Then
            OpenMySerial()
        Else
            CloseMySerial()
        End If
    End Sub

    Private Sub OpenMySerial()

        Try
            ' Val turns the selected text into a number, e.g. "2400" gives 2400.
            SerialPort1.BaudRate = Val(cbBaud.SelectedItem)
            SerialPort1.PortName = CbPort.SelectedItem
            ' If Open throws, the control changes below are skipped. The button keeps "verbinden"
            ' and the port selection stays enabled.
            SerialPort1.Open()
            BuVerbinden.Text = "trennen"
            tbSerialout.Enabled = True

            GbÜbertragen.Enabled = True
            GbPortwahl.Enabled = False
            BuSerialLesen.Enabled = False

            GbRadioRot.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub tbSerialout_KeyDown(sender As Object, e As KeyEventArgs) Handles tbSerialout.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try
                ' Write(String) sends the text as typed, with no line ending added. The box is
                ' cleared afterwards, even if the write failed.
                SerialPort1.Write(tbSerialout.Text)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            tbSerialout.Clear()
        End If
    End Sub

    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' The port raises this on its own thread, so the text is handed to the window's thread.
        Dim text As String = SerialPort1.ReadExisting()
        BeginInvoke(New MethodInvoker(Sub() rtbSerialin.Text += text))
    End Sub


    Private Sub BuSerialLesen_Click(sender As Object, e As EventArgs) Handles BuSerialLesen.Click

        Try

            ' The list is cleared first so that a second refresh does not add each port twice.
            ' With no ports, SelectedIndex = 0 throws and the catch resets the controls through
            ' CloseMySerial.
            CbPort.Items.Clear()

            For Each sp As String In SerialPort.GetPortNames()
                CbPort.Items.Add(sp)
            Next
            CbPort.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Close Serial Port
            CloseMySerial()
        End Try

    End Sub


    ''' <summary>
    ''' Undoes what OpenMySerial enabled. Unchecking RadioRotAn raises its CheckedChanged, but that
    ''' handler writes only while Checked is True, so nothing is sent to the closed port.
    ''' </summary>
    Private Sub CloseMySerial()

        SerialPort1.Close()
        tbSerialout.Enabled = False
        GbPortwahl.Enabled = True
        BuSerialLesen.Enabled = True
        RadioRotAn.Checked = False
        RadioRotAus.Checked = False

        GbRadioRot.Enabled = False

        GbÜbertragen.Enabled = False
        BuVerbinden.Text = "verbinden"
    End Sub


    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub LoadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadToolStripMenuItem.Click
        OpenFileDialog1.Title = "Laden von Lichterpracht Dateien"
        OpenFileDialog1.Filter = "Lichterpracht Dateien (*.lipra)|*.lipra"
        ' Comparing the name with "" and > is true for any non-empty file name.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName > "" Then lipraRead() Else MsgBox("Keine Datei geladen")
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        SaveFileDialog1.Title = "Speichern der Lichterpracht Daten"
        SaveFileDialog1.Filter = "Lichterpracht Datei (*.lipra)|*.lipra"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName > "" Then
            labelDatei.Text = SaveFileDialog1.FileName
            lipraSave()
        End If
    End Sub

    Private Sub Lampenwähler_ValueChanged(sender As Object, e As EventArgs) Handles Lampenwähler.ValueChanged

        ''''''''''''''''''''''''''''''''''''''''''''''''
        ' vorheriges Gb grau
        ''''''''''''''''''''''''''''''''''''''''''''''''


        Dim Gbs() As Control = Controls.Find("GbLa" & lampe, True)
        If Gbs.Length > 0 Then
            Gbs(0).BackColor = Color.LightGray
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''
        ' aktuelles Gb auswählen
        ''''''''''''''''''''''''''''''''''''''''''''''''

        lampe = Lampenwähler.Value

        Gbs = Controls.Find("GbLa" & lampe, True)

        If Gbs.Length > 0 Then
            Gbs(0).BackColor = Color.Snow
        End If


        lampenwählerEinstellen()
    End Sub


    ''' <summary>
    ''' Each assignment below raises that control's ValueChanged handler when the value differs.
    ''' Those handlers write the same value back into a(haus, lampe) and redraw, and the UpR, UpG
    ''' and UpB ones also call their send methods. A value outside a control's Minimum and Maximum
    ''' throws.
    ''' </summary>
    Private Sub lampenwählerEinstellen()
        LaName.Text = a(haus, lampe).name

        UpR.Value = a(haus, lampe).wertR
        UpG.Value = a(haus, lampe).wertG
        UpB.Value = a(haus, lampe).wertB

        TbAusMin.Value = a(haus, lampe).wertAusMin
        TbAusMax.Value = a(haus, lampe).wertAusMax

        TbAnMin.Value = a(haus, lampe).wertAnMin
        TbAnMax.Value = a(haus, lampe).wertAnMax

        UpGruppe.Value = a(haus, lampe).wertGruppe

        ' Looks up the mode name by wertArt, e.g. 1 gives "Treppenlicht". A wertArt outside 0 to 2
        ' throws on the array index.
        ComboBoxArt.SelectedIndex = ComboBoxArt.FindString(arten(a(haus, lampe).wertArt))

        ' Each value is scaled by 2.5 and converted to Integer with rounding to even, e.g. 81 *
        ' 2.5 = 202.5 gives 202. A value above 102 yields more than 255, which Color.FromArgb
        ' rejects.
        EinstellLampe.BackColor = Color.FromArgb(a(haus, lampe).wertR * 2.5, a(haus, lampe).wertG * 2.5, a(haus, lampe).wertB * 2.5)

    End Sub

    Private Sub Hauswähler_ValueChanged(sender As Object, e As EventArgs) Handles Hauswähler.ValueChanged

        Dim GbPos As Control()

        ' Panel positions are saved into the old house's entries before haus is changed. This
        ' keeps any drag done on that house.
        For i As Integer = h(haus).lampen To 1 Step -1
            GbPos = Controls.Find("GbLa" & i, True)
            If GbPos.Length > 0 Then
                a(haus, i).posX = GbPos(0).Location.X
                a(haus, i).posY = GbPos(0).Location.Y
            End If
        Next

        Lampenwähler.Maximum = h(haus).lampen

        haus = Hauswähler.Value

        Hausname.Text = h(haus).name
        ' A posY of 0 or less leaves the panel where it is.
        If a(haus, 1).posY > 0 Then
            GbLa1.Left = a(haus, 1).posX
            GbLa1.Top = a(haus, 1).posY
        End If
        If a(haus, 2).posY > 0 Then
            GbLa2.Left = a(haus, 2).posX
            GbLa2.Top = a(haus, 2).posY
        End If

        lampenAlleAktualisieren()

        lampe = 1
        ' If Lampenwähler already showed 1, no ValueChanged fires. The direct call below fills the
        ' controls for the new house in either case.
        Lampenwähler.Value = lampe
        lampenwählerEinstellen()

        ' A count different from the shown one raises LampenanzahlUpDown_ValueChanged, which
        ' redraws the house once more.
        LampenanzahlUpDown.Value = h(haus).lampen
        RadioRotAn.Checked = False
        RadioRotAus.Checked = False

        tbhelleinstellen()

        tbzeiteinstellen()

    End Sub

    ''' <summary>
    ''' Shows panels 1 to h(haus).lampen in grey and hides the rest up to lampen. For example, 8 of
    ''' 20 hides panels 9 to 20. GbLa1 is then highlighted because callers set lampe to 1.
    ''' </summary>
    Private Sub lampenAlleAktualisieren()
        For i = 1 To h(haus).lampen
            lampeEineAktualisieren(i, 0)
        Next

        For i = h(haus).lampen + 1 To lampen
            Dim Gbs() As Control = Controls.Find("GbLa" & i, True)
            If Gbs.Length > 0 Then
                Gbs(0).Visible = False
            End If
        Next

        GbLa1.BackColor = Color.Snow

    End Sub

    ''' <summary>
    ''' aktiv 0 draws the panel grey and any other value draws it highlighted. The slider handlers
    ''' pass 1 for the lamp being edited.
    ''' </summary>
    Private Sub lampeEineAktualisieren(i As Integer, aktiv As Integer)

        ''''''''''''''''''''''''''''''''''''''''''''
        'GroupBox
        ''''''''''''''''''''''''''''''''''''''''''''
        Dim Gbs() As Control = Controls.Find("GbLa" & i, True)
        If Gbs.Length > 0 Then
            ' The title is the number and the name, e.g. "3 Zimmer 3".
            Gbs(0).Text = i & " " & a(haus, i).name
            newpoint.X = a(haus, i).posX
            newpoint.Y = a(haus, i).posY
            Gbs(0).Location = newpoint

            Gbs(0).Visible = True

            If aktiv = 0 Then
                Gbs(0).BackColor = Color.LightGray
            Else
                Gbs(0).BackColor = Color.Snow
            End If
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''
        'Info - label
        ''''''''''''''''''''''''''''

        Gbs = Controls.Find("LaLa" & i, True)
        If Gbs.Length > 0 Then
            ' The label starts with a blank line, then the mode, a blank line, and the colour
            ' values, e.g. "R82  G82  B54". A wertArt outside 0 to 2 leaves the mode line out.
            Gbs(0).Text = vbCrLf

            Select Case a(haus, i).wertArt
                Case 0
                    Gbs(0).Text += "Zeitsteuerung" & vbCrLf
                Case 1
                    Gbs(0).Text += "Treppenlicht" & vbCrLf
                Case 2
                    Gbs(0).Text += "Dauerlicht" & vbCrLf
                Case Else
            End Select


            Gbs(0).Text += vbCrLf
            Gbs(0).Text += "R" & a(haus, i).wertR & "  G" & a(haus, i).wertG & "  B" & a(haus, i).wertB
        End If



        ''''''''''''''''''''''''''''''''''''''''''''''''
        'colorchange - button
        ''''''''''''''''''''''''''''''''''''''''''''''''

        Gbs = Controls.Find("LaBu" & i, True)
        If Gbs.Length > 0 Then
            Gbs(0).BackColor = Color.FromArgb(a(haus, i).wertR * 2.5, a(haus, i).wertG * 2.5, a(haus, i).wertB * 2.5)
            ' ForeColor matches BackColor, so the lamp number in Text is hidden but can still be
            ' read by LaBu_MouseDown.
            Gbs(0).ForeColor = Gbs(0).BackColor       'for button cantrolling colors
        End If


    End Sub

    Private Sub LaBu_MouseDown(sender As Object, e As MouseEventArgs) Handles LaBu2.MouseDown, LaBu1.MouseDown, LaBu20.MouseDown, LaBu19.MouseDown, LaBu18.MouseDown, LaBu17.MouseDown, LaBu16.MouseDown, LaBu15.MouseDown, LaBu14.MouseDown, LaBu13.MouseDown, LaBu12.MouseDown, LaBu11.MouseDown, LaBu10.MouseDown, LaBu9.MouseDown, LaBu8.MouseDown, LaBu7.MouseDown, LaBu6.MouseDown, LaBu5.MouseDown, LaBu4.MouseDown, LaBu3.MouseDown

        ' Lampenwähler.Value still holds the previous lamp here, so its panel is greyed before the
        ' selection changes.
        Dim Gbs() As Control = Controls.Find("GbLa" & Lampenwähler.Value, True)
        If Gbs.Length > 0 Then
            Gbs(0).BackColor = Color.LightGray
        End If

        ' Setting the value raises Lampenwähler_ValueChanged when it differs, which loads that
        ' lamp's settings into the controls. Text that is not a number makes CInt throw.
        Lampenwähler.Value = CInt(sender.text)
        Gbs = Controls.Find("GbLa" + sender.text, True)

        If Gbs.Length > 0 Then
            Gbs(0).BackColor = Color.Snow
        End If

    End Sub

    Private Sub LaLa_MouseDown(sender As Object, e As MouseEventArgs) Handles LaLa1.MouseDown, LaLa2.MouseDown, LaLa20.MouseDown, LaLa19.MouseDown, LaLa18.MouseDown, LaLa17.MouseDown, LaLa16.MouseDown, LaLa15.MouseDown, LaLa14.MouseDown, LaLa13.MouseDown, LaLa12.MouseDown, LaLa11.MouseDown, LaLa10.MouseDown, LaLa9.MouseDown, LaLa8.MouseDown, LaLa7.MouseDown, LaLa6.MouseDown, LaLa5.MouseDown, LaLa4.MouseDown, LaLa3.MouseDown

        If e.Button = MouseButtons.Left Then

            Dim nummer As String = sender.name
            ' Takes everything after the four-letter prefix, e.g. "LaLa12" gives Mid("LaLa12", 5,
            ' 2) = "12".
            nummer = Mid(nummer, 5, Len(nummer) - 4)

            Dim Gbs() As Control = Controls.Find("GbLa" & nummer, True)
            If Gbs.Length > 0 Then
                ' The offset is snapped to 10 pixels by integer division, e.g. 537 - 210 = 327,
                ' and (327 \ 10) * 10 = 320.
                versatzX = ((MousePosition.X - Gbs(0).Location.X) \ 10) * 10
                versatzY = ((MousePosition.Y - Gbs(0).Location.Y) \ 10) * 10
            End If

        End If

    End Sub

    ''' <summary>
    ''' Drags the panel while the left button is held, using the grab offset that LaLa_MouseDown
    ''' stored. The offset was taken as screen position minus panel location, so subtracting it here
    ''' moves the panel by the mouse's screen movement.
    ''' </summary>
    Private Sub LaLa_MouseMove(sender As Object, e As MouseEventArgs) Handles LaLa1.MouseMove, LaLa2.MouseMove, LaLa20.MouseMove, LaLa19.MouseMove, LaLa18.MouseMove, LaLa17.MouseMove, LaLa16.MouseMove, LaLa15.MouseMove, LaLa14.MouseMove, LaLa13.MouseMove, LaLa12.MouseMove, LaLa11.MouseMove, LaLa10.MouseMove, LaLa9.MouseMove, LaLa8.MouseMove, LaLa7.MouseMove, LaLa6.MouseMove, LaLa5.MouseMove, LaLa4.MouseMove, LaLa3.MouseMove

        If e.Button = MouseButtons.Left Then
            Dim nummer As String = sender.name
            nummer = Mid(nummer, 5, Len(nummer) - 4)

            Dim Gbs() As Control = Controls.Find("GbLa" & nummer, True)
            If Gbs.Length > 0 Then
                newpoint = Control.MousePosition
                ' Snaps the mouse to the 10-pixel grid and subtracts the grab offset, e.g. (853 \
                ' 10) * 10 - 320 = 530.
                newpoint.X = (newpoint.X \ 10) * 10 - versatzX
                newpoint.Y = (newpoint.Y \ 10) * 10 - versatzY

                ' nummer is a string and is converted to an index here. Storing the position lets
                ' lampeEineAktualisieren and Hauswähler_ValueChanged restore it.
                a(haus, nummer).posX = newpoint.X
                a(haus, nummer).posY = newpoint.Y

                Gbs(0).Location = newpoint
            End If
            ' Lets the form repaint between mouse moves during the drag.
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' The new value is stored first, then the panel and preview are redrawn. Setting UpR raises
    ''' UpR_ValueChanged, which writes the same value back to TrackBarR (raising no event) and calls
    ''' rotSenden.
    ''' </summary>
    Private Sub TrackBarR_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarR.ValueChanged
        a(haus, lampe).wertR = TrackBarR.Value

        lampeEineAktualisieren(lampe, 1)

        changeBackground()
        UpR.Value = TrackBarR.Value
    End Sub

    Private Sub TrackBarG_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarG.ValueChanged
        a(haus, lampe).wertG = TrackBarG.Value

        lampeEineAktualisieren(lampe, 1)

        changeBackground()
        UpG.Value = TrackBarG.Value

    End Sub

    Private Sub TrackBarB_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarB.ValueChanged
        a(haus, lampe).wertB = TrackBarB.Value

        lampeEineAktualisieren(lampe, 1)

        changeBackground()
        UpB.Value = TrackBarB.Value

    End Sub

    ''' <summary>
    ''' Mode 0 raises this lamp's wertAusMax to the new minimum if needed, e.g. a minimum of 70 with
    ''' a maximum of 60 makes the maximum 70. Mode 1 copies the minimum to every lamp of the house
    ''' that is in mode 1, up to lampen.
    ''' </summary>
    Private Sub TbAusMin_ValueChanged(sender As Object, e As EventArgs) Handles TbAusMin.ValueChanged
        a(haus, lampe).wertAusMin = TbAusMin.Value
        ausmineinstellen()

        Select Case a(haus, lampe).wertArt
            Case 0
                If a(haus, lampe).wertAusMax < a(haus, lampe).wertAusMin Then
                    a(haus, lampe).wertAusMax = a(haus, lampe).wertAusMin
                    ausmaxeinstellen()
                    ' Setting TbAusMax raises its handler. That handler finds min ≤ max and
                    ' changes nothing further.
                    TbAusMax.Value = a(haus, lampe).wertAusMax
                End If

            Case 1
                For l = 1 To lampen
                    Select Case a(haus, l).wertArt
                        Case 1
                            a(haus, l).wertAusMin = TbAusMin.Value
                            If a(haus, l).wertAusMax < a(haus, l).wertAusMin Then
                                a(haus, l).wertAusMax = a(haus, l).wertAusMin
                                ausmaxeinstellen()
                                TbAusMax.Value = a(haus, lampe).wertAusMax
                            End If
                        Case Else
                    End Select
                Next
            Case Else

        End Select

        lampeEineAktualisieren(lampe, 1)
    End Sub


    Private Sub TbAusMax_ValueChanged(sender As Object, e As EventArgs) Handles TbAusMax.ValueChanged
        a(haus, lampe).wertAusMax = TbAusMax.Value
        ausmaxeinstellen()

        ' Mirrors TbAusMin_ValueChanged: mode 0 lowers this lamp's minimum, and mode 1 copies the
        ' maximum to all mode-1 lamps of the house.
        Select Case a(haus, lampe).wertArt
            Case 0
                If a(haus, lampe).wertAusMin > a(haus, lampe).wertAusMax Then
                    a(haus, lampe).wertAusMin = a(haus, lampe).wertAusMax
                    ausmineinstellen()
                    TbAusMin.Value = a(haus, lampe).wertAusMin
                End If

            Case 1
                For l = 1 To lampen
                    Select Case a(haus, l).wertArt
                        Case 1
                            a(haus, l).wertAusMax = TbAusMax.Value
                            If a(haus, l).wertAusMin > a(haus, l).wertAusMax Then
                                a(haus, l).wertAusMin = a(haus, l).wertAusMax
                                ausmineinstellen()
                                TbAusMin.Value = a(haus, l).wertAusMin
                            End If
                        Case Else
                    End Select
                Next
            Case Else

        End Select

        lampeEineAktualisieren(lampe, 1)
    End Sub


    Private Sub TbAnMin_ValueChanged(sender As Object, e As EventArgs) Handles TbAnMin.ValueChanged
        a(haus, lampe).wertAnMin = TbAnMin.Value
        anmineinstellen()

        ' Same rule as the Aus pair: mode 0 raises this lamp's wertAnMax, and mode 1 copies
        ' wertAnMin to every mode-1 lamp of the house.
        Select Case a(haus, lampe).wertArt
            Case 0
                If a(haus, lampe).wertAnMax < a(haus, lampe).wertAnMin Then
                    a(haus, lampe).wertAnMax = a(haus, lampe).wertAnMin
                    anmaxeinstellen()
                    TbAnMax.Value = a(haus, lampe).wertAnMax
                End If

            Case 1
                For l = 1 To lampen
                    Select Case a(haus, l).wertArt
                        Case 1
                            a(haus, l).wertAnMin = TbAnMin.Value
                            If a(haus, l).wertAnMax < a(haus, l).wertAnMin Then
                                a(haus, l).wertAnMax = a(haus, l).wertAnMin
                                anmaxeinstellen()
                                TbAnMax.Value = a(haus, lampe).wertAnMax
                            End If
                        Case Else
                    End Select
                Next

            Case Else

        End Select

        lampeEineAktualisieren(lampe, 1)
    End Sub

    Private Sub TbAnMax_ValueChanged(sender As Object, e As EventArgs) Handles TbAnMax.ValueChanged
        a(haus, lampe).wertAnMax = TbAnMax.Value
        anmaxeinstellen()

        ' This clamp runs for every mode and touches only the current lamp.
        If a(haus, lampe).wertAnMin > a(haus, lampe).wertAnMax Then
            a(haus, lampe).wertAnMin = a(haus, lampe).wertAnMax
            anmineinstellen()
            TbAnMin.Value = a(haus, lampe).wertAnMin
        End If


        lampeEineAktualisieren(lampe, 1)
    End Sub

    Private Sub UpR_ValueChanged(sender As Object, e As EventArgs) Handles UpR.ValueChanged

        ' The track bar is kept in step. Its own handler stores the value and redraws.
        TrackBarR.Value = sender.Value
        rotSenden()

    End Sub

    Private Sub UpG_ValueChanged(sender As Object, e As EventArgs) Handles UpG.ValueChanged

        TrackBarG.Value = sender.Value
        grünSenden()

    End Sub

    Private Sub UpB_ValueChanged(sender As Object, e As EventArgs) Handles UpB.ValueChanged

        TrackBarB.Value = sender.Value
        blauSenden()

    End Sub

    Private Sub UpR_KeyDown(sender As Object, e As KeyEventArgs) Handles UpR.KeyDown
        ' Enter moves focus from red to green, and UpG_KeyDown then moves it from green to blue.
        If e.KeyCode = Keys.Enter Then
            UpG.Focus()
        End If
    End Sub

    Private Sub UpG_KeyDown(sender As Object, e As KeyEventArgs) Handles UpG.KeyDown
        If e.KeyCode = Keys.Enter Then
            UpB.Focus()
        End If
    End Sub

    Private Sub UpR_Enter(sender As Object, e As EventArgs) Handles UpR.Enter
        ' Selecting the whole text on entry means typed digits replace the old value.
        UpR.Select(0, Len(UpR.Text))
    End Sub

    Private Sub UpG_Enter(sender As Object, e As EventArgs) Handles UpG.Enter
        ' Entering the green or blue box also calls its send method; entering red does not.
        grünSenden()

        UpG.Select(0, Len(UpG.Text))
    End Sub

    Private Sub UpB_Enter(sender As Object, e As EventArgs) Handles UpB.Enter
        blauSenden()
        UpB.Select(0, Len(UpB.Text))
    End Sub

    Private Sub changeBackground()

        ' Reads the track bars rather than a(haus, lampe), with the same limit of 102 per channel
        ' after scaling by 2.5.
        EinstellLampe.BackColor = Color.FromArgb(TrackBarR.Value * 2.5, TrackBarG.Value * 2.5, TrackBarB.Value * 2.5)

    End Sub

    Private Sub RadioRotAn_CheckedChanged(sender As Object, e As EventArgs) Handles RadioRotAn.CheckedChanged

        ' Only checking sends; unchecking writes nothing.
        If RadioRotAn.Checked = True Then

            ' bytes(4) holds five bytes, and Write sends the first four.
            Dim bytes(4) As Byte
            bytes(0) = &HFA     'order
            ' Carries the selected house number, e.g. house 3 gives 3.
            bytes(1) = Hauswähler.Value   ' Haus
            bytes(2) = &HC8    'order 
            bytes(3) = 1      'an

            Try
                SerialPort1.Write(bytes, 0, 4)

            Catch ex As Exception
                ' On failure the port is closed and the controls are reset, which also unchecks
                ' this button.
                MsgBox(ex.Message)
                ' Close Serial Port
                CloseMySerial()
            End Try
        End If

    End Sub


    Public arr As Boolean 'küntliches feld , da gewisse probleme beim context menu machen

End Class
