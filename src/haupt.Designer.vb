Partial Class haupt
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GbPortwahl = New System.Windows.Forms.GroupBox()
        Me.CbPort = New System.Windows.Forms.ComboBox()
        Me.cbBaud = New System.Windows.Forms.ComboBox()
        Me.labelBaud = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BuSerialLesen = New System.Windows.Forms.Button()
        Me.BuVerbinden = New System.Windows.Forms.Button()
        Me.tbSerialout = New System.Windows.Forms.TextBox()
        Me.rtbSerialin = New System.Windows.Forms.RichTextBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.labelDatei = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TbProjektname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxArt = New System.Windows.Forms.ComboBox()
        Me.labelGruppeIst = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lUpAusMin = New System.Windows.Forms.Label()
        Me.TbAusMin = New System.Windows.Forms.TrackBar()
        Me.lUpAnMax = New System.Windows.Forms.Label()
        Me.Lampenwähler = New System.Windows.Forms.NumericUpDown()
        Me.TbAnMax = New System.Windows.Forms.TrackBar()
        Me.lUpAnMin = New System.Windows.Forms.Label()
        Me.UpGruppe = New System.Windows.Forms.NumericUpDown()
        Me.TbAnMin = New System.Windows.Forms.TrackBar()
        Me.lUpAusMax = New System.Windows.Forms.Label()
        Me.TbAusMax = New System.Windows.Forms.TrackBar()
        Me.ScGrTx = New System.Windows.Forms.Label()
        Me.EinstellLampe = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UpB = New System.Windows.Forms.NumericUpDown()
        Me.UpG = New System.Windows.Forms.NumericUpDown()
        Me.UpR = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LaName = New System.Windows.Forms.TextBox()
        Me.TrackBarB = New System.Windows.Forms.TrackBar()
        Me.TrackBarG = New System.Windows.Forms.TrackBar()
        Me.TrackBarR = New System.Windows.Forms.TrackBar()
        Me.RadioRotAn = New System.Windows.Forms.RadioButton()
        Me.RadioRotAus = New System.Windows.Forms.RadioButton()
        Me.GbRadioRot = New System.Windows.Forms.GroupBox()
        Me.Hauswähler = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Hausname = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.labelLampeninfo = New System.Windows.Forms.Label()
        Me.GbLa5 = New System.Windows.Forms.GroupBox()
        Me.LaLa5 = New System.Windows.Forms.Label()
        Me.LaBu5 = New System.Windows.Forms.Button()
        Me.GbLa1 = New System.Windows.Forms.GroupBox()
        Me.LaLa1 = New System.Windows.Forms.Label()
        Me.LaBu1 = New System.Windows.Forms.Button()
        Me.GbLa2 = New System.Windows.Forms.GroupBox()
        Me.LaLa2 = New System.Windows.Forms.Label()
        Me.LaBu2 = New System.Windows.Forms.Button()
        Me.GbLa3 = New System.Windows.Forms.GroupBox()
        Me.LaLa3 = New System.Windows.Forms.Label()
        Me.LaBu3 = New System.Windows.Forms.Button()
        Me.GbLa4 = New System.Windows.Forms.GroupBox()
        Me.LaLa4 = New System.Windows.Forms.Label()
        Me.LaBu4 = New System.Windows.Forms.Button()
        Me.GbLa9 = New System.Windows.Forms.GroupBox()
        Me.LaLa9 = New System.Windows.Forms.Label()
        Me.LaBu9 = New System.Windows.Forms.Button()
        Me.GbLa8 = New System.Windows.Forms.GroupBox()
        Me.LaLa8 = New System.Windows.Forms.Label()
        Me.LaBu8 = New System.Windows.Forms.Button()
        Me.GbLa7 = New System.Windows.Forms.GroupBox()
        Me.LaLa7 = New System.Windows.Forms.Label()
        Me.LaBu7 = New System.Windows.Forms.Button()
        Me.GbLa6 = New System.Windows.Forms.GroupBox()
        Me.LaLa6 = New System.Windows.Forms.Label()
        Me.LaBu6 = New System.Windows.Forms.Button()
        Me.GbLa10 = New System.Windows.Forms.GroupBox()
        Me.LaLa10 = New System.Windows.Forms.Label()
        Me.LaBu10 = New System.Windows.Forms.Button()
        Me.GbLa14 = New System.Windows.Forms.GroupBox()
        Me.LaLa14 = New System.Windows.Forms.Label()
        Me.LaBu14 = New System.Windows.Forms.Button()
        Me.GbLa13 = New System.Windows.Forms.GroupBox()
        Me.LaLa13 = New System.Windows.Forms.Label()
        Me.LaBu13 = New System.Windows.Forms.Button()
        Me.GbLa12 = New System.Windows.Forms.GroupBox()
        Me.LaLa12 = New System.Windows.Forms.Label()
        Me.LaBu12 = New System.Windows.Forms.Button()
        Me.GbLa11 = New System.Windows.Forms.GroupBox()
        Me.LaLa11 = New System.Windows.Forms.Label()
        Me.LaBu11 = New System.Windows.Forms.Button()
        Me.GbLa15 = New System.Windows.Forms.GroupBox()
        Me.LaLa15 = New System.Windows.Forms.Label()
        Me.LaBu15 = New System.Windows.Forms.Button()
        Me.GbLa19 = New System.Windows.Forms.GroupBox()
        Me.LaLa19 = New System.Windows.Forms.Label()
        Me.LaBu19 = New System.Windows.Forms.Button()
        Me.GbLa18 = New System.Windows.Forms.GroupBox()
        Me.LaLa18 = New System.Windows.Forms.Label()
        Me.LaBu18 = New System.Windows.Forms.Button()
        Me.GbLa17 = New System.Windows.Forms.GroupBox()
        Me.LaLa17 = New System.Windows.Forms.Label()
        Me.LaBu17 = New System.Windows.Forms.Button()
        Me.GbLa16 = New System.Windows.Forms.GroupBox()
        Me.LaLa16 = New System.Windows.Forms.Label()
        Me.LaBu16 = New System.Windows.Forms.Button()
        Me.GbLa20 = New System.Windows.Forms.GroupBox()
        Me.LaLa20 = New System.Windows.Forms.Label()
        Me.LaBu20 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.hellist = New System.Windows.Forms.Label()
        Me.zeitist = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LaHell = New System.Windows.Forms.Label()
        Me.LampenanzahlUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LaZeit = New System.Windows.Forms.Label()
        Me.TbHell = New System.Windows.Forms.TrackBar()
        Me.TbZeit = New System.Windows.Forms.TrackBar()
        Me.RaNurHaus = New System.Windows.Forms.RadioButton()
        Me.RaNurLampe = New System.Windows.Forms.RadioButton()
        Me.BuÜbertragen = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RaFunktionslicht = New System.Windows.Forms.RadioButton()
        Me.RaDauerlicht = New System.Windows.Forms.RadioButton()
        Me.GbÜbertragen = New System.Windows.Forms.GroupBox()
        Me.BuEeprom = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.gbKontrollelemente = New System.Windows.Forms.GroupBox()
        Me.GbPortwahl.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TbAusMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lampenwähler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbAnMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpGruppe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbAnMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbAusMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbRadioRot.SuspendLayout()
        CType(Me.Hauswähler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbLa5.SuspendLayout()
        Me.GbLa1.SuspendLayout()
        Me.GbLa2.SuspendLayout()
        Me.GbLa3.SuspendLayout()
        Me.GbLa4.SuspendLayout()
        Me.GbLa9.SuspendLayout()
        Me.GbLa8.SuspendLayout()
        Me.GbLa7.SuspendLayout()
        Me.GbLa6.SuspendLayout()
        Me.GbLa10.SuspendLayout()
        Me.GbLa14.SuspendLayout()
        Me.GbLa13.SuspendLayout()
        Me.GbLa12.SuspendLayout()
        Me.GbLa11.SuspendLayout()
        Me.GbLa15.SuspendLayout()
        Me.GbLa19.SuspendLayout()
        Me.GbLa18.SuspendLayout()
        Me.GbLa17.SuspendLayout()
        Me.GbLa16.SuspendLayout()
        Me.GbLa20.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.LampenanzahlUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbHell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbZeit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GbÜbertragen.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKontrollelemente.SuspendLayout()
        Me.SuspendLayout()
        '
        'GbPortwahl
        '
        Me.GbPortwahl.Controls.Add(Me.CbPort)
        Me.GbPortwahl.Controls.Add(Me.cbBaud)
        Me.GbPortwahl.Controls.Add(Me.labelBaud)
        Me.GbPortwahl.Controls.Add(Me.Label1)
        Me.GbPortwahl.Controls.Add(Me.BuSerialLesen)
        Me.GbPortwahl.Location = New System.Drawing.Point(0, 27)
        Me.GbPortwahl.Name = "GbPortwahl"
        Me.GbPortwahl.Size = New System.Drawing.Size(262, 94)
        Me.GbPortwahl.TabIndex = 0
        Me.GbPortwahl.TabStop = False
        Me.GbPortwahl.Text = "Serielle Verbindung"
        '
        'CbPort
        '
        Me.CbPort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CbPort.FormattingEnabled = True
        Me.CbPort.Location = New System.Drawing.Point(136, 22)
        Me.CbPort.Name = "CbPort"
        Me.CbPort.Size = New System.Drawing.Size(121, 21)
        Me.CbPort.TabIndex = 2
        '
        'cbBaud
        '
        Me.cbBaud.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbBaud.FormattingEnabled = True
        Me.cbBaud.Items.AddRange(New Object() {"300", "1200", "2400", "4800", "9600", "19200"})
        Me.cbBaud.Location = New System.Drawing.Point(131, 66)
        Me.cbBaud.Name = "cbBaud"
        Me.cbBaud.Size = New System.Drawing.Size(121, 21)
        Me.cbBaud.TabIndex = 3
        Me.cbBaud.Visible = False
        '
        'labelBaud
        '
        Me.labelBaud.AutoSize = True
        Me.labelBaud.Location = New System.Drawing.Point(62, 66)
        Me.labelBaud.Name = "labelBaud"
        Me.labelBaud.Size = New System.Drawing.Size(58, 13)
        Me.labelBaud.TabIndex = 1
        Me.labelBaud.Text = "Baud Rate"
        Me.labelBaud.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(133, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Portauswahl"
        '
        'BuSerialLesen
        '
        Me.BuSerialLesen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BuSerialLesen.Location = New System.Drawing.Point(9, 19)
        Me.BuSerialLesen.Name = "BuSerialLesen"
        Me.BuSerialLesen.Size = New System.Drawing.Size(111, 31)
        Me.BuSerialLesen.TabIndex = 6
        Me.BuSerialLesen.Text = "Serial neu lesen"
        Me.BuSerialLesen.UseVisualStyleBackColor = True
        '
        'BuVerbinden
        '
        Me.BuVerbinden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BuVerbinden.Location = New System.Drawing.Point(276, 46)
        Me.BuVerbinden.Name = "BuVerbinden"
        Me.BuVerbinden.Size = New System.Drawing.Size(111, 31)
        Me.BuVerbinden.TabIndex = 1
        Me.BuVerbinden.Text = "verbinden"
        Me.BuVerbinden.UseVisualStyleBackColor = True
        '
        'tbSerialout
        '
        Me.tbSerialout.Enabled = False
        Me.tbSerialout.Location = New System.Drawing.Point(9, 127)
        Me.tbSerialout.Name = "tbSerialout"
        Me.tbSerialout.Size = New System.Drawing.Size(269, 20)
        Me.tbSerialout.TabIndex = 2
        Me.tbSerialout.Visible = False
        '
        'rtbSerialin
        '
        Me.rtbSerialin.Location = New System.Drawing.Point(9, 174)
        Me.rtbSerialin.Name = "rtbSerialin"
        Me.rtbSerialin.Size = New System.Drawing.Size(109, 488)
        Me.rtbSerialin.TabIndex = 3
        Me.rtbSerialin.Text = ""
        Me.rtbSerialin.Visible = False
        '
        'SerialPort1
        '
        Me.SerialPort1.DiscardNull = True
        Me.SerialPort1.DtrEnable = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(200, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Hausnummer"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EinstellungenToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.AutoToolTip = True
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToolStripMenuItem, Me.SaveToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = "(D)"
        Me.FileToolStripMenuItem.ShowShortcutKeys = False
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.FileToolStripMenuItem.Text = "Datei"
        Me.FileToolStripMenuItem.ToolTipText = "Speichern und Laden"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.LoadToolStripMenuItem.Text = "Laden"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.SaveToolStripMenuItem.Text = "Speichern"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÜberToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'ÜberToolStripMenuItem
        '
        Me.ÜberToolStripMenuItem.Name = "ÜberToolStripMenuItem"
        Me.ÜberToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ÜberToolStripMenuItem.Text = "Über"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'labelDatei
        '
        Me.labelDatei.AutoSize = True
        Me.labelDatei.Location = New System.Drawing.Point(21, 17)
        Me.labelDatei.Name = "labelDatei"
        Me.labelDatei.Size = New System.Drawing.Size(103, 13)
        Me.labelDatei.TabIndex = 10
        Me.labelDatei.Text = "Keine Datei geladen"
        '
        'TbProjektname
        '
        Me.TbProjektname.Location = New System.Drawing.Point(6, 22)
        Me.TbProjektname.Name = "TbProjektname"
        Me.TbProjektname.Size = New System.Drawing.Size(192, 20)
        Me.TbProjektname.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(403, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Datei:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(200, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Häuseranzahl"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Snow
        Me.GroupBox2.Controls.Add(Me.ComboBoxArt)
        Me.GroupBox2.Controls.Add(Me.labelGruppeIst)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.lUpAusMin)
        Me.GroupBox2.Controls.Add(Me.TbAusMin)
        Me.GroupBox2.Controls.Add(Me.lUpAnMax)
        Me.GroupBox2.Controls.Add(Me.Lampenwähler)
        Me.GroupBox2.Controls.Add(Me.TbAnMax)
        Me.GroupBox2.Controls.Add(Me.lUpAnMin)
        Me.GroupBox2.Controls.Add(Me.UpGruppe)
        Me.GroupBox2.Controls.Add(Me.TbAnMin)
        Me.GroupBox2.Controls.Add(Me.lUpAusMax)
        Me.GroupBox2.Controls.Add(Me.TbAusMax)
        Me.GroupBox2.Controls.Add(Me.ScGrTx)
        Me.GroupBox2.Controls.Add(Me.EinstellLampe)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.UpB)
        Me.GroupBox2.Controls.Add(Me.UpG)
        Me.GroupBox2.Controls.Add(Me.UpR)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.LaName)
        Me.GroupBox2.Controls.Add(Me.TrackBarB)
        Me.GroupBox2.Controls.Add(Me.TrackBarG)
        Me.GroupBox2.Controls.Add(Me.TrackBarR)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(6, 119)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(258, 312)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LED Einstellungen"
        '
        'ComboBoxArt
        '
        Me.ComboBoxArt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxArt.FormattingEnabled = True
        Me.ComboBoxArt.Items.AddRange(New Object() {"Zeitsteuerung", "Treppenlicht", "Dauerlicht"})
        Me.ComboBoxArt.Location = New System.Drawing.Point(8, 259)
        Me.ComboBoxArt.MaxDropDownItems = 3
        Me.ComboBoxArt.MaxLength = 3
        Me.ComboBoxArt.Name = "ComboBoxArt"
        Me.ComboBoxArt.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxArt.TabIndex = 67
        '
        'labelGruppeIst
        '
        Me.labelGruppeIst.AutoSize = True
        Me.labelGruppeIst.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelGruppeIst.Location = New System.Drawing.Point(81, 287)
        Me.labelGruppeIst.Name = "labelGruppeIst"
        Me.labelGruppeIst.Size = New System.Drawing.Size(38, 13)
        Me.labelGruppeIst.TabIndex = 57
        Me.labelGruppeIst.Text = "normal"
        Me.labelGruppeIst.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(134, 262)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 13)
        Me.Label19.TabIndex = 55
        Me.Label19.Text = "Art"
        '
        'lUpAusMin
        '
        Me.lUpAusMin.AutoSize = True
        Me.lUpAusMin.Location = New System.Drawing.Point(134, 155)
        Me.lUpAusMin.Name = "lUpAusMin"
        Me.lUpAusMin.Size = New System.Drawing.Size(63, 13)
        Me.lUpAusMin.TabIndex = 53
        Me.lUpAusMin.Text = "sec aus min"
        '
        'TbAusMin
        '
        Me.TbAusMin.AutoSize = False
        Me.TbAusMin.BackColor = System.Drawing.Color.Black
        Me.TbAusMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TbAusMin.Location = New System.Drawing.Point(5, 144)
        Me.TbAusMin.Maximum = 200
        Me.TbAusMin.Name = "TbAusMin"
        Me.TbAusMin.Size = New System.Drawing.Size(123, 25)
        Me.TbAusMin.TabIndex = 51
        Me.TbAusMin.TickFrequency = 10
        '
        'lUpAnMax
        '
        Me.lUpAnMax.AutoSize = True
        Me.lUpAnMax.Location = New System.Drawing.Point(134, 233)
        Me.lUpAnMax.Name = "lUpAnMax"
        Me.lUpAnMax.Size = New System.Drawing.Size(61, 13)
        Me.lUpAnMax.TabIndex = 40
        Me.lUpAnMax.Text = "sec an max"
        '
        'Lampenwähler
        '
        Me.Lampenwähler.Location = New System.Drawing.Point(135, 36)
        Me.Lampenwähler.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Lampenwähler.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Lampenwähler.Name = "Lampenwähler"
        Me.Lampenwähler.Size = New System.Drawing.Size(48, 20)
        Me.Lampenwähler.TabIndex = 39
        Me.Lampenwähler.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TbAnMax
        '
        Me.TbAnMax.AutoSize = False
        Me.TbAnMax.BackColor = System.Drawing.Color.White
        Me.TbAnMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TbAnMax.Location = New System.Drawing.Point(5, 228)
        Me.TbAnMax.Maximum = 200
        Me.TbAnMax.Name = "TbAnMax"
        Me.TbAnMax.Size = New System.Drawing.Size(123, 25)
        Me.TbAnMax.TabIndex = 38
        Me.TbAnMax.TickFrequency = 10
        '
        'lUpAnMin
        '
        Me.lUpAnMin.AutoSize = True
        Me.lUpAnMin.Location = New System.Drawing.Point(134, 209)
        Me.lUpAnMin.Name = "lUpAnMin"
        Me.lUpAnMin.Size = New System.Drawing.Size(58, 13)
        Me.lUpAnMin.TabIndex = 37
        Me.lUpAnMin.Text = "sec an min"
        '
        'UpGruppe
        '
        Me.UpGruppe.Location = New System.Drawing.Point(134, 280)
        Me.UpGruppe.Name = "UpGruppe"
        Me.UpGruppe.Size = New System.Drawing.Size(48, 20)
        Me.UpGruppe.TabIndex = 36
        Me.UpGruppe.Visible = False
        '
        'TbAnMin
        '
        Me.TbAnMin.AutoSize = False
        Me.TbAnMin.BackColor = System.Drawing.Color.White
        Me.TbAnMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TbAnMin.Location = New System.Drawing.Point(5, 200)
        Me.TbAnMin.Maximum = 200
        Me.TbAnMin.Name = "TbAnMin"
        Me.TbAnMin.Size = New System.Drawing.Size(123, 25)
        Me.TbAnMin.TabIndex = 35
        Me.TbAnMin.TickFrequency = 10
        '
        'lUpAusMax
        '
        Me.lUpAusMax.AutoSize = True
        Me.lUpAusMax.Location = New System.Drawing.Point(134, 181)
        Me.lUpAusMax.Name = "lUpAusMax"
        Me.lUpAusMax.Size = New System.Drawing.Size(66, 13)
        Me.lUpAusMax.TabIndex = 34
        Me.lUpAusMax.Text = "sec aus max"
        '
        'TbAusMax
        '
        Me.TbAusMax.AutoSize = False
        Me.TbAusMax.BackColor = System.Drawing.Color.Black
        Me.TbAusMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TbAusMax.Location = New System.Drawing.Point(5, 172)
        Me.TbAusMax.Maximum = 200
        Me.TbAusMax.Name = "TbAusMax"
        Me.TbAusMax.Size = New System.Drawing.Size(123, 25)
        Me.TbAusMax.TabIndex = 32
        Me.TbAusMax.TickFrequency = 10
        '
        'ScGrTx
        '
        Me.ScGrTx.AutoSize = True
        Me.ScGrTx.Location = New System.Drawing.Point(187, 282)
        Me.ScGrTx.Name = "ScGrTx"
        Me.ScGrTx.Size = New System.Drawing.Size(42, 13)
        Me.ScGrTx.TabIndex = 30
        Me.ScGrTx.Text = "Gruppe"
        Me.ScGrTx.Visible = False
        '
        'EinstellLampe
        '
        Me.EinstellLampe.BackColor = System.Drawing.Color.Black
        Me.EinstellLampe.Enabled = False
        Me.EinstellLampe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EinstellLampe.Location = New System.Drawing.Point(221, 53)
        Me.EinstellLampe.Name = "EinstellLampe"
        Me.EinstellLampe.Size = New System.Drawing.Size(32, 98)
        Me.EinstellLampe.TabIndex = 29
        Me.EinstellLampe.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(187, 126)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "% B"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(187, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "% G"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(187, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "% R"
        '
        'UpB
        '
        Me.UpB.Location = New System.Drawing.Point(135, 121)
        Me.UpB.Name = "UpB"
        Me.UpB.Size = New System.Drawing.Size(48, 20)
        Me.UpB.TabIndex = 20
        '
        'UpG
        '
        Me.UpG.Location = New System.Drawing.Point(134, 93)
        Me.UpG.Name = "UpG"
        Me.UpG.Size = New System.Drawing.Size(48, 20)
        Me.UpG.TabIndex = 19
        '
        'UpR
        '
        Me.UpR.Location = New System.Drawing.Point(135, 65)
        Me.UpR.Name = "UpR"
        Me.UpR.Size = New System.Drawing.Size(48, 20)
        Me.UpR.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(195, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Lampe"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Name"
        '
        'LaName
        '
        Me.LaName.Location = New System.Drawing.Point(5, 36)
        Me.LaName.Name = "LaName"
        Me.LaName.Size = New System.Drawing.Size(123, 20)
        Me.LaName.TabIndex = 15
        '
        'TrackBarB
        '
        Me.TrackBarB.AutoSize = False
        Me.TrackBarB.BackColor = System.Drawing.Color.Blue
        Me.TrackBarB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarB.Location = New System.Drawing.Point(5, 116)
        Me.TrackBarB.Maximum = 100
        Me.TrackBarB.Name = "TrackBarB"
        Me.TrackBarB.Size = New System.Drawing.Size(123, 25)
        Me.TrackBarB.TabIndex = 2
        Me.TrackBarB.TickFrequency = 10
        '
        'TrackBarG
        '
        Me.TrackBarG.AutoSize = False
        Me.TrackBarG.BackColor = System.Drawing.Color.Green
        Me.TrackBarG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarG.Location = New System.Drawing.Point(5, 88)
        Me.TrackBarG.Maximum = 100
        Me.TrackBarG.Name = "TrackBarG"
        Me.TrackBarG.Size = New System.Drawing.Size(123, 25)
        Me.TrackBarG.TabIndex = 1
        Me.TrackBarG.TickFrequency = 10
        '
        'TrackBarR
        '
        Me.TrackBarR.AutoSize = False
        Me.TrackBarR.BackColor = System.Drawing.Color.Red
        Me.TrackBarR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarR.Location = New System.Drawing.Point(5, 60)
        Me.TrackBarR.Maximum = 100
        Me.TrackBarR.Name = "TrackBarR"
        Me.TrackBarR.Size = New System.Drawing.Size(123, 25)
        Me.TrackBarR.TabIndex = 0
        Me.TrackBarR.TickFrequency = 10
        '
        'RadioRotAn
        '
        Me.RadioRotAn.AutoSize = True
        Me.RadioRotAn.Location = New System.Drawing.Point(10, 18)
        Me.RadioRotAn.Name = "RadioRotAn"
        Me.RadioRotAn.Size = New System.Drawing.Size(38, 17)
        Me.RadioRotAn.TabIndex = 15
        Me.RadioRotAn.TabStop = True
        Me.RadioRotAn.Text = "An"
        Me.RadioRotAn.UseVisualStyleBackColor = True
        '
        'RadioRotAus
        '
        Me.RadioRotAus.AutoSize = True
        Me.RadioRotAus.Location = New System.Drawing.Point(52, 18)
        Me.RadioRotAus.Name = "RadioRotAus"
        Me.RadioRotAus.Size = New System.Drawing.Size(43, 17)
        Me.RadioRotAus.TabIndex = 16
        Me.RadioRotAus.TabStop = True
        Me.RadioRotAus.Text = "Aus"
        Me.RadioRotAus.UseVisualStyleBackColor = True
        '
        'GbRadioRot
        '
        Me.GbRadioRot.Controls.Add(Me.RadioRotAn)
        Me.GbRadioRot.Controls.Add(Me.RadioRotAus)
        Me.GbRadioRot.Enabled = False
        Me.GbRadioRot.Location = New System.Drawing.Point(168, 61)
        Me.GbRadioRot.Name = "GbRadioRot"
        Me.GbRadioRot.Size = New System.Drawing.Size(107, 43)
        Me.GbRadioRot.TabIndex = 17
        Me.GbRadioRot.TabStop = False
        Me.GbRadioRot.Text = "Rote Kontroll-LED"
        '
        'Hauswähler
        '
        Me.Hauswähler.Location = New System.Drawing.Point(202, 34)
        Me.Hauswähler.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Hauswähler.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Hauswähler.Name = "Hauswähler"
        Me.Hauswähler.Size = New System.Drawing.Size(48, 20)
        Me.Hauswähler.TabIndex = 40
        Me.Hauswähler.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Name des Hauses"
        '
        'Hausname
        '
        Me.Hausname.Location = New System.Drawing.Point(9, 33)
        Me.Hausname.Name = "Hausname"
        Me.Hausname.Size = New System.Drawing.Size(188, 20)
        Me.Hausname.TabIndex = 41
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 26)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "LED verschieben = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "linke Maustaste auf LED-Kopf"
        '
        'labelLampeninfo
        '
        Me.labelLampeninfo.AutoSize = True
        Me.labelLampeninfo.Location = New System.Drawing.Point(12, 158)
        Me.labelLampeninfo.Name = "labelLampeninfo"
        Me.labelLampeninfo.Size = New System.Drawing.Size(297, 39)
        Me.labelLampeninfo.TabIndex = 46
        Me.labelLampeninfo.Text = "Lampe im Grafikbereich" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zum Bearbeiten auswählen: unten den bunten Knopf drücken" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zum Verschieben: Auf den Text im Symbol klicken und ziehen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GbLa5
        '
        Me.GbLa5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa5.Controls.Add(Me.LaLa5)
        Me.GbLa5.Controls.Add(Me.LaBu5)
        Me.GbLa5.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa5.Location = New System.Drawing.Point(590, 575)
        Me.GbLa5.Name = "GbLa5"
        Me.GbLa5.Size = New System.Drawing.Size(100, 100)
        Me.GbLa5.TabIndex = 48
        Me.GbLa5.TabStop = False
        Me.GbLa5.Text = "5 Treppe"
        '
        'LaLa5
        '
        Me.LaLa5.AutoSize = True
        Me.LaLa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa5.Location = New System.Drawing.Point(0, 15)
        Me.LaLa5.Name = "LaLa5"
        Me.LaLa5.Size = New System.Drawing.Size(100, 52)
        Me.LaLa5.TabIndex = 38
        Me.LaLa5.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu5
        '
        Me.LaBu5.BackColor = System.Drawing.Color.Black
        Me.LaBu5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu5.Location = New System.Drawing.Point(5, 70)
        Me.LaBu5.Name = "LaBu5"
        Me.LaBu5.Size = New System.Drawing.Size(90, 25)
        Me.LaBu5.TabIndex = 30
        Me.LaBu5.Text = "5"
        Me.LaBu5.UseVisualStyleBackColor = False
        '
        'GbLa1
        '
        Me.GbLa1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa1.Controls.Add(Me.LaLa1)
        Me.GbLa1.Controls.Add(Me.LaBu1)
        Me.GbLa1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa1.Location = New System.Drawing.Point(150, 575)
        Me.GbLa1.Name = "GbLa1"
        Me.GbLa1.Size = New System.Drawing.Size(100, 100)
        Me.GbLa1.TabIndex = 49
        Me.GbLa1.TabStop = False
        Me.GbLa1.Text = "1 Zimmer"
        '
        'LaLa1
        '
        Me.LaLa1.AutoSize = True
        Me.LaLa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa1.Location = New System.Drawing.Point(0, 15)
        Me.LaLa1.Name = "LaLa1"
        Me.LaLa1.Size = New System.Drawing.Size(100, 52)
        Me.LaLa1.TabIndex = 38
        Me.LaLa1.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu1
        '
        Me.LaBu1.BackColor = System.Drawing.Color.Black
        Me.LaBu1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu1.Location = New System.Drawing.Point(5, 70)
        Me.LaBu1.Name = "LaBu1"
        Me.LaBu1.Size = New System.Drawing.Size(90, 25)
        Me.LaBu1.TabIndex = 30
        Me.LaBu1.Text = "1"
        Me.LaBu1.UseVisualStyleBackColor = False
        '
        'GbLa2
        '
        Me.GbLa2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa2.Controls.Add(Me.LaLa2)
        Me.GbLa2.Controls.Add(Me.LaBu2)
        Me.GbLa2.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa2.Location = New System.Drawing.Point(260, 575)
        Me.GbLa2.Name = "GbLa2"
        Me.GbLa2.Size = New System.Drawing.Size(100, 100)
        Me.GbLa2.TabIndex = 49
        Me.GbLa2.TabStop = False
        Me.GbLa2.Text = "2 Zimmer"
        '
        'LaLa2
        '
        Me.LaLa2.AutoSize = True
        Me.LaLa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa2.Location = New System.Drawing.Point(0, 15)
        Me.LaLa2.Name = "LaLa2"
        Me.LaLa2.Size = New System.Drawing.Size(100, 52)
        Me.LaLa2.TabIndex = 38
        Me.LaLa2.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu2
        '
        Me.LaBu2.BackColor = System.Drawing.Color.Black
        Me.LaBu2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu2.Location = New System.Drawing.Point(5, 70)
        Me.LaBu2.Name = "LaBu2"
        Me.LaBu2.Size = New System.Drawing.Size(90, 25)
        Me.LaBu2.TabIndex = 30
        Me.LaBu2.Text = "2"
        Me.LaBu2.UseVisualStyleBackColor = False
        '
        'GbLa3
        '
        Me.GbLa3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa3.Controls.Add(Me.LaLa3)
        Me.GbLa3.Controls.Add(Me.LaBu3)
        Me.GbLa3.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa3.Location = New System.Drawing.Point(370, 575)
        Me.GbLa3.Name = "GbLa3"
        Me.GbLa3.Size = New System.Drawing.Size(100, 100)
        Me.GbLa3.TabIndex = 49
        Me.GbLa3.TabStop = False
        Me.GbLa3.Text = "3 Zimmer"
        '
        'LaLa3
        '
        Me.LaLa3.AutoSize = True
        Me.LaLa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa3.Location = New System.Drawing.Point(0, 15)
        Me.LaLa3.Name = "LaLa3"
        Me.LaLa3.Size = New System.Drawing.Size(100, 52)
        Me.LaLa3.TabIndex = 38
        Me.LaLa3.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu3
        '
        Me.LaBu3.BackColor = System.Drawing.Color.Black
        Me.LaBu3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu3.Location = New System.Drawing.Point(5, 70)
        Me.LaBu3.Name = "LaBu3"
        Me.LaBu3.Size = New System.Drawing.Size(90, 25)
        Me.LaBu3.TabIndex = 30
        Me.LaBu3.Text = "3"
        Me.LaBu3.UseVisualStyleBackColor = False
        '
        'GbLa4
        '
        Me.GbLa4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa4.Controls.Add(Me.LaLa4)
        Me.GbLa4.Controls.Add(Me.LaBu4)
        Me.GbLa4.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa4.Location = New System.Drawing.Point(480, 575)
        Me.GbLa4.Name = "GbLa4"
        Me.GbLa4.Size = New System.Drawing.Size(100, 100)
        Me.GbLa4.TabIndex = 49
        Me.GbLa4.TabStop = False
        Me.GbLa4.Text = "4 Zimmer"
        '
        'LaLa4
        '
        Me.LaLa4.AutoSize = True
        Me.LaLa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa4.Location = New System.Drawing.Point(0, 15)
        Me.LaLa4.Name = "LaLa4"
        Me.LaLa4.Size = New System.Drawing.Size(100, 52)
        Me.LaLa4.TabIndex = 38
        Me.LaLa4.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu4
        '
        Me.LaBu4.BackColor = System.Drawing.Color.Black
        Me.LaBu4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu4.Location = New System.Drawing.Point(5, 70)
        Me.LaBu4.Name = "LaBu4"
        Me.LaBu4.Size = New System.Drawing.Size(90, 25)
        Me.LaBu4.TabIndex = 30
        Me.LaBu4.Text = "4"
        Me.LaBu4.UseVisualStyleBackColor = False
        '
        'GbLa9
        '
        Me.GbLa9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa9.Controls.Add(Me.LaLa9)
        Me.GbLa9.Controls.Add(Me.LaBu9)
        Me.GbLa9.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa9.Location = New System.Drawing.Point(480, 465)
        Me.GbLa9.Name = "GbLa9"
        Me.GbLa9.Size = New System.Drawing.Size(100, 100)
        Me.GbLa9.TabIndex = 51
        Me.GbLa9.TabStop = False
        Me.GbLa9.Text = "9 Zimmer"
        '
        'LaLa9
        '
        Me.LaLa9.AutoSize = True
        Me.LaLa9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa9.Location = New System.Drawing.Point(0, 15)
        Me.LaLa9.Name = "LaLa9"
        Me.LaLa9.Size = New System.Drawing.Size(100, 52)
        Me.LaLa9.TabIndex = 38
        Me.LaLa9.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu9
        '
        Me.LaBu9.BackColor = System.Drawing.Color.Black
        Me.LaBu9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu9.Location = New System.Drawing.Point(5, 70)
        Me.LaBu9.Name = "LaBu9"
        Me.LaBu9.Size = New System.Drawing.Size(90, 25)
        Me.LaBu9.TabIndex = 30
        Me.LaBu9.Text = "9"
        Me.LaBu9.UseVisualStyleBackColor = False
        '
        'GbLa8
        '
        Me.GbLa8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa8.Controls.Add(Me.LaLa8)
        Me.GbLa8.Controls.Add(Me.LaBu8)
        Me.GbLa8.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa8.Location = New System.Drawing.Point(370, 465)
        Me.GbLa8.Name = "GbLa8"
        Me.GbLa8.Size = New System.Drawing.Size(100, 100)
        Me.GbLa8.TabIndex = 52
        Me.GbLa8.TabStop = False
        Me.GbLa8.Text = "8 Zimmer"
        '
        'LaLa8
        '
        Me.LaLa8.AutoSize = True
        Me.LaLa8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa8.Location = New System.Drawing.Point(0, 15)
        Me.LaLa8.Name = "LaLa8"
        Me.LaLa8.Size = New System.Drawing.Size(100, 52)
        Me.LaLa8.TabIndex = 38
        Me.LaLa8.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu8
        '
        Me.LaBu8.BackColor = System.Drawing.Color.Black
        Me.LaBu8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu8.Location = New System.Drawing.Point(5, 70)
        Me.LaBu8.Name = "LaBu8"
        Me.LaBu8.Size = New System.Drawing.Size(90, 25)
        Me.LaBu8.TabIndex = 30
        Me.LaBu8.Text = "8"
        Me.LaBu8.UseVisualStyleBackColor = False
        '
        'GbLa7
        '
        Me.GbLa7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa7.Controls.Add(Me.LaLa7)
        Me.GbLa7.Controls.Add(Me.LaBu7)
        Me.GbLa7.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa7.Location = New System.Drawing.Point(260, 465)
        Me.GbLa7.Name = "GbLa7"
        Me.GbLa7.Size = New System.Drawing.Size(100, 100)
        Me.GbLa7.TabIndex = 53
        Me.GbLa7.TabStop = False
        Me.GbLa7.Text = "7 Zimmer"
        '
        'LaLa7
        '
        Me.LaLa7.AutoSize = True
        Me.LaLa7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa7.Location = New System.Drawing.Point(0, 15)
        Me.LaLa7.Name = "LaLa7"
        Me.LaLa7.Size = New System.Drawing.Size(100, 52)
        Me.LaLa7.TabIndex = 38
        Me.LaLa7.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu7
        '
        Me.LaBu7.BackColor = System.Drawing.Color.Black
        Me.LaBu7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu7.Location = New System.Drawing.Point(5, 70)
        Me.LaBu7.Name = "LaBu7"
        Me.LaBu7.Size = New System.Drawing.Size(90, 25)
        Me.LaBu7.TabIndex = 30
        Me.LaBu7.Text = "7"
        Me.LaBu7.UseVisualStyleBackColor = False
        '
        'GbLa6
        '
        Me.GbLa6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa6.Controls.Add(Me.LaLa6)
        Me.GbLa6.Controls.Add(Me.LaBu6)
        Me.GbLa6.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa6.Location = New System.Drawing.Point(150, 465)
        Me.GbLa6.Name = "GbLa6"
        Me.GbLa6.Size = New System.Drawing.Size(100, 100)
        Me.GbLa6.TabIndex = 54
        Me.GbLa6.TabStop = False
        Me.GbLa6.Text = "6 Zimmer"
        '
        'LaLa6
        '
        Me.LaLa6.AutoSize = True
        Me.LaLa6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa6.Location = New System.Drawing.Point(0, 15)
        Me.LaLa6.Name = "LaLa6"
        Me.LaLa6.Size = New System.Drawing.Size(100, 52)
        Me.LaLa6.TabIndex = 38
        Me.LaLa6.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu6
        '
        Me.LaBu6.BackColor = System.Drawing.Color.Black
        Me.LaBu6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu6.Location = New System.Drawing.Point(5, 70)
        Me.LaBu6.Name = "LaBu6"
        Me.LaBu6.Size = New System.Drawing.Size(90, 25)
        Me.LaBu6.TabIndex = 30
        Me.LaBu6.Text = "6"
        Me.LaBu6.UseVisualStyleBackColor = False
        '
        'GbLa10
        '
        Me.GbLa10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa10.Controls.Add(Me.LaLa10)
        Me.GbLa10.Controls.Add(Me.LaBu10)
        Me.GbLa10.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa10.Location = New System.Drawing.Point(593, 465)
        Me.GbLa10.Name = "GbLa10"
        Me.GbLa10.Size = New System.Drawing.Size(100, 100)
        Me.GbLa10.TabIndex = 50
        Me.GbLa10.TabStop = False
        Me.GbLa10.Text = "10 Treppe"
        '
        'LaLa10
        '
        Me.LaLa10.AutoSize = True
        Me.LaLa10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa10.Location = New System.Drawing.Point(0, 15)
        Me.LaLa10.Name = "LaLa10"
        Me.LaLa10.Size = New System.Drawing.Size(100, 52)
        Me.LaLa10.TabIndex = 38
        Me.LaLa10.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu10
        '
        Me.LaBu10.BackColor = System.Drawing.Color.Black
        Me.LaBu10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu10.Location = New System.Drawing.Point(5, 70)
        Me.LaBu10.Name = "LaBu10"
        Me.LaBu10.Size = New System.Drawing.Size(90, 25)
        Me.LaBu10.TabIndex = 30
        Me.LaBu10.Text = "10"
        Me.LaBu10.UseVisualStyleBackColor = False
        '
        'GbLa14
        '
        Me.GbLa14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa14.Controls.Add(Me.LaLa14)
        Me.GbLa14.Controls.Add(Me.LaBu14)
        Me.GbLa14.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa14.Location = New System.Drawing.Point(480, 348)
        Me.GbLa14.Name = "GbLa14"
        Me.GbLa14.Size = New System.Drawing.Size(100, 100)
        Me.GbLa14.TabIndex = 56
        Me.GbLa14.TabStop = False
        Me.GbLa14.Text = "14 Zimmer"
        '
        'LaLa14
        '
        Me.LaLa14.AutoSize = True
        Me.LaLa14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa14.Location = New System.Drawing.Point(0, 15)
        Me.LaLa14.Name = "LaLa14"
        Me.LaLa14.Size = New System.Drawing.Size(100, 52)
        Me.LaLa14.TabIndex = 38
        Me.LaLa14.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu14
        '
        Me.LaBu14.BackColor = System.Drawing.Color.Black
        Me.LaBu14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu14.Location = New System.Drawing.Point(5, 70)
        Me.LaBu14.Name = "LaBu14"
        Me.LaBu14.Size = New System.Drawing.Size(90, 25)
        Me.LaBu14.TabIndex = 30
        Me.LaBu14.Text = "14"
        Me.LaBu14.UseVisualStyleBackColor = False
        '
        'GbLa13
        '
        Me.GbLa13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa13.Controls.Add(Me.LaLa13)
        Me.GbLa13.Controls.Add(Me.LaBu13)
        Me.GbLa13.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa13.Location = New System.Drawing.Point(370, 352)
        Me.GbLa13.Name = "GbLa13"
        Me.GbLa13.Size = New System.Drawing.Size(100, 100)
        Me.GbLa13.TabIndex = 57
        Me.GbLa13.TabStop = False
        Me.GbLa13.Text = "13 Zimmer"
        '
        'LaLa13
        '
        Me.LaLa13.AutoSize = True
        Me.LaLa13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa13.Location = New System.Drawing.Point(0, 15)
        Me.LaLa13.Name = "LaLa13"
        Me.LaLa13.Size = New System.Drawing.Size(100, 52)
        Me.LaLa13.TabIndex = 38
        Me.LaLa13.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu13
        '
        Me.LaBu13.BackColor = System.Drawing.Color.Black
        Me.LaBu13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu13.Location = New System.Drawing.Point(5, 70)
        Me.LaBu13.Name = "LaBu13"
        Me.LaBu13.Size = New System.Drawing.Size(90, 25)
        Me.LaBu13.TabIndex = 30
        Me.LaBu13.Text = "13"
        Me.LaBu13.UseVisualStyleBackColor = False
        '
        'GbLa12
        '
        Me.GbLa12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa12.Controls.Add(Me.LaLa12)
        Me.GbLa12.Controls.Add(Me.LaBu12)
        Me.GbLa12.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa12.Location = New System.Drawing.Point(260, 352)
        Me.GbLa12.Name = "GbLa12"
        Me.GbLa12.Size = New System.Drawing.Size(100, 100)
        Me.GbLa12.TabIndex = 58
        Me.GbLa12.TabStop = False
        Me.GbLa12.Text = "12 Zimmer"
        '
        'LaLa12
        '
        Me.LaLa12.AutoSize = True
        Me.LaLa12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa12.Location = New System.Drawing.Point(0, 15)
        Me.LaLa12.Name = "LaLa12"
        Me.LaLa12.Size = New System.Drawing.Size(100, 52)
        Me.LaLa12.TabIndex = 38
        Me.LaLa12.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu12
        '
        Me.LaBu12.BackColor = System.Drawing.Color.Black
        Me.LaBu12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu12.Location = New System.Drawing.Point(5, 70)
        Me.LaBu12.Name = "LaBu12"
        Me.LaBu12.Size = New System.Drawing.Size(90, 25)
        Me.LaBu12.TabIndex = 30
        Me.LaBu12.Text = "12"
        Me.LaBu12.UseVisualStyleBackColor = False
        '
        'GbLa11
        '
        Me.GbLa11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa11.Controls.Add(Me.LaLa11)
        Me.GbLa11.Controls.Add(Me.LaBu11)
        Me.GbLa11.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa11.Location = New System.Drawing.Point(150, 357)
        Me.GbLa11.Name = "GbLa11"
        Me.GbLa11.Size = New System.Drawing.Size(100, 100)
        Me.GbLa11.TabIndex = 59
        Me.GbLa11.TabStop = False
        Me.GbLa11.Text = "11 Zimmer"
        '
        'LaLa11
        '
        Me.LaLa11.AutoSize = True
        Me.LaLa11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa11.Location = New System.Drawing.Point(0, 15)
        Me.LaLa11.Name = "LaLa11"
        Me.LaLa11.Size = New System.Drawing.Size(100, 52)
        Me.LaLa11.TabIndex = 38
        Me.LaLa11.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu11
        '
        Me.LaBu11.BackColor = System.Drawing.Color.Black
        Me.LaBu11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu11.Location = New System.Drawing.Point(5, 70)
        Me.LaBu11.Name = "LaBu11"
        Me.LaBu11.Size = New System.Drawing.Size(90, 25)
        Me.LaBu11.TabIndex = 30
        Me.LaBu11.Text = "11"
        Me.LaBu11.UseVisualStyleBackColor = False
        '
        'GbLa15
        '
        Me.GbLa15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa15.Controls.Add(Me.LaLa15)
        Me.GbLa15.Controls.Add(Me.LaBu15)
        Me.GbLa15.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa15.Location = New System.Drawing.Point(590, 347)
        Me.GbLa15.Name = "GbLa15"
        Me.GbLa15.Size = New System.Drawing.Size(100, 100)
        Me.GbLa15.TabIndex = 55
        Me.GbLa15.TabStop = False
        Me.GbLa15.Text = "15 Treppe"
        '
        'LaLa15
        '
        Me.LaLa15.AutoSize = True
        Me.LaLa15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa15.Location = New System.Drawing.Point(0, 15)
        Me.LaLa15.Name = "LaLa15"
        Me.LaLa15.Size = New System.Drawing.Size(100, 52)
        Me.LaLa15.TabIndex = 38
        Me.LaLa15.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu15
        '
        Me.LaBu15.BackColor = System.Drawing.Color.Black
        Me.LaBu15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu15.Location = New System.Drawing.Point(5, 70)
        Me.LaBu15.Name = "LaBu15"
        Me.LaBu15.Size = New System.Drawing.Size(90, 25)
        Me.LaBu15.TabIndex = 30
        Me.LaBu15.Text = "15"
        Me.LaBu15.UseVisualStyleBackColor = False
        '
        'GbLa19
        '
        Me.GbLa19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa19.Controls.Add(Me.LaLa19)
        Me.GbLa19.Controls.Add(Me.LaBu19)
        Me.GbLa19.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa19.Location = New System.Drawing.Point(483, 239)
        Me.GbLa19.Name = "GbLa19"
        Me.GbLa19.Size = New System.Drawing.Size(100, 100)
        Me.GbLa19.TabIndex = 61
        Me.GbLa19.TabStop = False
        Me.GbLa19.Text = "19 Zimmer"
        '
        'LaLa19
        '
        Me.LaLa19.AutoSize = True
        Me.LaLa19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa19.Location = New System.Drawing.Point(0, 15)
        Me.LaLa19.Name = "LaLa19"
        Me.LaLa19.Size = New System.Drawing.Size(100, 52)
        Me.LaLa19.TabIndex = 38
        Me.LaLa19.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu19
        '
        Me.LaBu19.BackColor = System.Drawing.Color.Black
        Me.LaBu19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu19.Location = New System.Drawing.Point(5, 70)
        Me.LaBu19.Name = "LaBu19"
        Me.LaBu19.Size = New System.Drawing.Size(90, 25)
        Me.LaBu19.TabIndex = 30
        Me.LaBu19.Text = "19"
        Me.LaBu19.UseVisualStyleBackColor = False
        '
        'GbLa18
        '
        Me.GbLa18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa18.Controls.Add(Me.LaLa18)
        Me.GbLa18.Controls.Add(Me.LaBu18)
        Me.GbLa18.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa18.Location = New System.Drawing.Point(370, 239)
        Me.GbLa18.Name = "GbLa18"
        Me.GbLa18.Size = New System.Drawing.Size(100, 100)
        Me.GbLa18.TabIndex = 62
        Me.GbLa18.TabStop = False
        Me.GbLa18.Text = "18 Zimmer"
        '
        'LaLa18
        '
        Me.LaLa18.AutoSize = True
        Me.LaLa18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa18.Location = New System.Drawing.Point(0, 15)
        Me.LaLa18.Name = "LaLa18"
        Me.LaLa18.Size = New System.Drawing.Size(100, 52)
        Me.LaLa18.TabIndex = 38
        Me.LaLa18.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu18
        '
        Me.LaBu18.BackColor = System.Drawing.Color.Black
        Me.LaBu18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu18.Location = New System.Drawing.Point(5, 70)
        Me.LaBu18.Name = "LaBu18"
        Me.LaBu18.Size = New System.Drawing.Size(90, 25)
        Me.LaBu18.TabIndex = 30
        Me.LaBu18.Text = "18"
        Me.LaBu18.UseVisualStyleBackColor = False
        '
        'GbLa17
        '
        Me.GbLa17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa17.Controls.Add(Me.LaLa17)
        Me.GbLa17.Controls.Add(Me.LaBu17)
        Me.GbLa17.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa17.Location = New System.Drawing.Point(260, 239)
        Me.GbLa17.Name = "GbLa17"
        Me.GbLa17.Size = New System.Drawing.Size(100, 100)
        Me.GbLa17.TabIndex = 63
        Me.GbLa17.TabStop = False
        Me.GbLa17.Text = "17 Zimmer"
        '
        'LaLa17
        '
        Me.LaLa17.AutoSize = True
        Me.LaLa17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa17.Location = New System.Drawing.Point(0, 15)
        Me.LaLa17.Name = "LaLa17"
        Me.LaLa17.Size = New System.Drawing.Size(100, 52)
        Me.LaLa17.TabIndex = 38
        Me.LaLa17.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu17
        '
        Me.LaBu17.BackColor = System.Drawing.Color.Black
        Me.LaBu17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu17.Location = New System.Drawing.Point(5, 70)
        Me.LaBu17.Name = "LaBu17"
        Me.LaBu17.Size = New System.Drawing.Size(90, 25)
        Me.LaBu17.TabIndex = 30
        Me.LaBu17.Text = "17"
        Me.LaBu17.UseVisualStyleBackColor = False
        '
        'GbLa16
        '
        Me.GbLa16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa16.Controls.Add(Me.LaLa16)
        Me.GbLa16.Controls.Add(Me.LaBu16)
        Me.GbLa16.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa16.Location = New System.Drawing.Point(150, 239)
        Me.GbLa16.Name = "GbLa16"
        Me.GbLa16.Size = New System.Drawing.Size(100, 100)
        Me.GbLa16.TabIndex = 64
        Me.GbLa16.TabStop = False
        Me.GbLa16.Text = "16 Zimmer"
        '
        'LaLa16
        '
        Me.LaLa16.AutoSize = True
        Me.LaLa16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa16.Location = New System.Drawing.Point(0, 15)
        Me.LaLa16.Name = "LaLa16"
        Me.LaLa16.Size = New System.Drawing.Size(100, 52)
        Me.LaLa16.TabIndex = 38
        Me.LaLa16.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu16
        '
        Me.LaBu16.BackColor = System.Drawing.Color.Black
        Me.LaBu16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu16.Location = New System.Drawing.Point(5, 70)
        Me.LaBu16.Name = "LaBu16"
        Me.LaBu16.Size = New System.Drawing.Size(90, 25)
        Me.LaBu16.TabIndex = 30
        Me.LaBu16.Text = "16"
        Me.LaBu16.UseVisualStyleBackColor = False
        '
        'GbLa20
        '
        Me.GbLa20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GbLa20.Controls.Add(Me.LaLa20)
        Me.GbLa20.Controls.Add(Me.LaBu20)
        Me.GbLa20.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GbLa20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbLa20.Location = New System.Drawing.Point(593, 239)
        Me.GbLa20.Name = "GbLa20"
        Me.GbLa20.Size = New System.Drawing.Size(100, 100)
        Me.GbLa20.TabIndex = 60
        Me.GbLa20.TabStop = False
        Me.GbLa20.Text = "20 Treppe"
        '
        'LaLa20
        '
        Me.LaLa20.AutoSize = True
        Me.LaLa20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaLa20.Location = New System.Drawing.Point(0, 15)
        Me.LaLa20.Name = "LaLa20"
        Me.LaLa20.Size = New System.Drawing.Size(100, 52)
        Me.LaLa20.TabIndex = 38
        Me.LaLa20.Text = "Gruppe 99 - Treppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von 100 bis 100 s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufigkeit 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R100 " &
    " G100  B100"
        '
        'LaBu20
        '
        Me.LaBu20.BackColor = System.Drawing.Color.Black
        Me.LaBu20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaBu20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaBu20.Location = New System.Drawing.Point(5, 70)
        Me.LaBu20.Name = "LaBu20"
        Me.LaBu20.Size = New System.Drawing.Size(90, 25)
        Me.LaBu20.TabIndex = 30
        Me.LaBu20.Text = "20"
        Me.LaBu20.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupBox3.Controls.Add(Me.hellist)
        Me.GroupBox3.Controls.Add(Me.zeitist)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.LaHell)
        Me.GroupBox3.Controls.Add(Me.LampenanzahlUpDown)
        Me.GroupBox3.Controls.Add(Me.LaZeit)
        Me.GroupBox3.Controls.Add(Me.TbHell)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Hausname)
        Me.GroupBox3.Controls.Add(Me.TbZeit)
        Me.GroupBox3.Controls.Add(Me.Hauswähler)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.GbRadioRot)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 50)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 507)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Haus Einstellungen"
        '
        'hellist
        '
        Me.hellist.AutoSize = True
        Me.hellist.Location = New System.Drawing.Point(146, 477)
        Me.hellist.Name = "hellist"
        Me.hellist.Size = New System.Drawing.Size(36, 13)
        Me.hellist.TabIndex = 73
        Me.hellist.Text = "100 %"
        '
        'zeitist
        '
        Me.zeitist.AutoSize = True
        Me.zeitist.Location = New System.Drawing.Point(146, 451)
        Me.zeitist.Name = "zeitist"
        Me.zeitist.Size = New System.Drawing.Size(21, 13)
        Me.zeitist.TabIndex = 72
        Me.zeitist.Text = "x 1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Anzahl LED"
        '
        'LaHell
        '
        Me.LaHell.AutoSize = True
        Me.LaHell.Location = New System.Drawing.Point(193, 482)
        Me.LaHell.Name = "LaHell"
        Me.LaHell.Size = New System.Drawing.Size(50, 13)
        Me.LaHell.TabIndex = 71
        Me.LaHell.Text = "Helligkeit"
        '
        'LampenanzahlUpDown
        '
        Me.LampenanzahlUpDown.Location = New System.Drawing.Point(80, 59)
        Me.LampenanzahlUpDown.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.LampenanzahlUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LampenanzahlUpDown.Name = "LampenanzahlUpDown"
        Me.LampenanzahlUpDown.Size = New System.Drawing.Size(48, 20)
        Me.LampenanzahlUpDown.TabIndex = 45
        Me.LampenanzahlUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LaZeit
        '
        Me.LaZeit.AutoSize = True
        Me.LaZeit.Location = New System.Drawing.Point(193, 451)
        Me.LaZeit.Name = "LaZeit"
        Me.LaZeit.Size = New System.Drawing.Size(52, 13)
        Me.LaZeit.TabIndex = 69
        Me.LaZeit.Text = "Zeitfaktor"
        '
        'TbHell
        '
        Me.TbHell.AutoSize = False
        Me.TbHell.BackColor = System.Drawing.Color.White
        Me.TbHell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TbHell.Location = New System.Drawing.Point(11, 470)
        Me.TbHell.Maximum = 100
        Me.TbHell.Minimum = 10
        Me.TbHell.Name = "TbHell"
        Me.TbHell.Size = New System.Drawing.Size(123, 25)
        Me.TbHell.TabIndex = 70
        Me.TbHell.TickFrequency = 10
        Me.TbHell.Value = 100
        '
        'TbZeit
        '
        Me.TbZeit.AutoSize = False
        Me.TbZeit.BackColor = System.Drawing.Color.White
        Me.TbZeit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TbZeit.LargeChange = 1
        Me.TbZeit.Location = New System.Drawing.Point(11, 439)
        Me.TbZeit.Maximum = 11
        Me.TbZeit.Name = "TbZeit"
        Me.TbZeit.Size = New System.Drawing.Size(123, 25)
        Me.TbZeit.TabIndex = 68
        Me.TbZeit.TickFrequency = 10
        Me.TbZeit.Value = 3
        '
        'RaNurHaus
        '
        Me.RaNurHaus.AutoSize = True
        Me.RaNurHaus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RaNurHaus.Location = New System.Drawing.Point(20, 30)
        Me.RaNurHaus.Name = "RaNurHaus"
        Me.RaNurHaus.Size = New System.Drawing.Size(96, 17)
        Me.RaNurHaus.TabIndex = 48
        Me.RaNurHaus.TabStop = True
        Me.RaNurHaus.Text = "Aktuelles Haus"
        Me.RaNurHaus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RaNurHaus.UseVisualStyleBackColor = True
        '
        'RaNurLampe
        '
        Me.RaNurLampe.AutoSize = True
        Me.RaNurLampe.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RaNurLampe.Checked = True
        Me.RaNurLampe.Location = New System.Drawing.Point(18, 9)
        Me.RaNurLampe.Name = "RaNurLampe"
        Me.RaNurLampe.Size = New System.Drawing.Size(98, 17)
        Me.RaNurLampe.TabIndex = 47
        Me.RaNurLampe.TabStop = True
        Me.RaNurLampe.Text = "Aktuelle Lampe"
        Me.RaNurLampe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RaNurLampe.UseVisualStyleBackColor = True
        '
        'BuÜbertragen
        '
        Me.BuÜbertragen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BuÜbertragen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BuÜbertragen.Location = New System.Drawing.Point(191, 71)
        Me.BuÜbertragen.Name = "BuÜbertragen"
        Me.BuÜbertragen.Size = New System.Drawing.Size(72, 31)
        Me.BuÜbertragen.TabIndex = 42
        Me.BuÜbertragen.Text = "testen"
        Me.BuÜbertragen.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RaFunktionslicht)
        Me.GroupBox5.Controls.Add(Me.RaDauerlicht)
        Me.GroupBox5.Location = New System.Drawing.Point(143, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 50)
        Me.GroupBox5.TabIndex = 66
        Me.GroupBox5.TabStop = False
        '
        'RaFunktionslicht
        '
        Me.RaFunktionslicht.AutoSize = True
        Me.RaFunktionslicht.Location = New System.Drawing.Point(6, 30)
        Me.RaFunktionslicht.Name = "RaFunktionslicht"
        Me.RaFunktionslicht.Size = New System.Drawing.Size(105, 17)
        Me.RaFunktionslicht.TabIndex = 51
        Me.RaFunktionslicht.Text = "Mit Funktionalität"
        Me.RaFunktionslicht.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RaFunktionslicht.UseVisualStyleBackColor = True
        '
        'RaDauerlicht
        '
        Me.RaDauerlicht.AutoSize = True
        Me.RaDauerlicht.Checked = True
        Me.RaDauerlicht.Location = New System.Drawing.Point(6, 10)
        Me.RaDauerlicht.Name = "RaDauerlicht"
        Me.RaDauerlicht.Size = New System.Drawing.Size(73, 17)
        Me.RaDauerlicht.TabIndex = 50
        Me.RaDauerlicht.TabStop = True
        Me.RaDauerlicht.Text = "Dauerlicht"
        Me.RaDauerlicht.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RaDauerlicht.UseVisualStyleBackColor = True
        '
        'GbÜbertragen
        '
        Me.GbÜbertragen.BackColor = System.Drawing.Color.Azure
        Me.GbÜbertragen.Controls.Add(Me.BuEeprom)
        Me.GbÜbertragen.Controls.Add(Me.GroupBox7)
        Me.GbÜbertragen.Controls.Add(Me.GroupBox5)
        Me.GbÜbertragen.Controls.Add(Me.BuÜbertragen)
        Me.GbÜbertragen.Enabled = False
        Me.GbÜbertragen.Location = New System.Drawing.Point(0, 555)
        Me.GbÜbertragen.Name = "GbÜbertragen"
        Me.GbÜbertragen.Size = New System.Drawing.Size(280, 105)
        Me.GbÜbertragen.TabIndex = 2
        Me.GbÜbertragen.TabStop = False
        Me.GbÜbertragen.Text = "Einstellungen in das Modell übertragen"
        '
        'BuEeprom
        '
        Me.BuEeprom.BackColor = System.Drawing.Color.Red
        Me.BuEeprom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BuEeprom.ForeColor = System.Drawing.Color.Yellow
        Me.BuEeprom.Location = New System.Drawing.Point(4, 70)
        Me.BuEeprom.Name = "BuEeprom"
        Me.BuEeprom.Size = New System.Drawing.Size(129, 31)
        Me.BuEeprom.TabIndex = 68
        Me.BuEeprom.Text = "Hausdaten in EEPROM"
        Me.BuEeprom.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RaNurLampe)
        Me.GroupBox7.Controls.Add(Me.RaNurHaus)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 15)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(130, 50)
        Me.GroupBox7.TabIndex = 67
        Me.GroupBox7.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.TbProjektname)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 47)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Projektname"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(204, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown1.TabIndex = 41
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gbKontrollelemente
        '
        Me.gbKontrollelemente.Controls.Add(Me.GbÜbertragen)
        Me.gbKontrollelemente.Controls.Add(Me.GroupBox1)
        Me.gbKontrollelemente.Controls.Add(Me.GroupBox3)
        Me.gbKontrollelemente.Controls.Add(Me.labelDatei)
        Me.gbKontrollelemente.Dock = System.Windows.Forms.DockStyle.Right
        Me.gbKontrollelemente.Location = New System.Drawing.Point(703, 24)
        Me.gbKontrollelemente.Name = "gbKontrollelemente"
        Me.gbKontrollelemente.Size = New System.Drawing.Size(281, 662)
        Me.gbKontrollelemente.TabIndex = 66
        Me.gbKontrollelemente.TabStop = False
        '
        'haupt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 686)
        Me.Controls.Add(Me.GbLa19)
        Me.Controls.Add(Me.gbKontrollelemente)
        Me.Controls.Add(Me.GbLa18)
        Me.Controls.Add(Me.GbLa5)
        Me.Controls.Add(Me.GbLa10)
        Me.Controls.Add(Me.GbLa15)
        Me.Controls.Add(Me.GbLa20)
        Me.Controls.Add(Me.BuVerbinden)
        Me.Controls.Add(Me.GbLa14)
        Me.Controls.Add(Me.GbLa9)
        Me.Controls.Add(Me.GbLa4)
        Me.Controls.Add(Me.GbLa17)
        Me.Controls.Add(Me.GbLa16)
        Me.Controls.Add(Me.GbLa13)
        Me.Controls.Add(Me.GbLa12)
        Me.Controls.Add(Me.GbLa11)
        Me.Controls.Add(Me.GbLa8)
        Me.Controls.Add(Me.GbLa7)
        Me.Controls.Add(Me.GbLa6)
        Me.Controls.Add(Me.GbLa3)
        Me.Controls.Add(Me.GbLa2)
        Me.Controls.Add(Me.GbLa1)
        Me.Controls.Add(Me.labelLampeninfo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.rtbSerialin)
        Me.Controls.Add(Me.tbSerialout)
        Me.Controls.Add(Me.GbPortwahl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1000, 725)
        Me.Name = "haupt"
        Me.Text = "Lichterpracht Monitor"
        Me.GbPortwahl.ResumeLayout(False)
        Me.GbPortwahl.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TbAusMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lampenwähler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbAnMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpGruppe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbAnMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbAusMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbRadioRot.ResumeLayout(False)
        Me.GbRadioRot.PerformLayout()
        CType(Me.Hauswähler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbLa5.ResumeLayout(False)
        Me.GbLa5.PerformLayout()
        Me.GbLa1.ResumeLayout(False)
        Me.GbLa1.PerformLayout()
        Me.GbLa2.ResumeLayout(False)
        Me.GbLa2.PerformLayout()
        Me.GbLa3.ResumeLayout(False)
        Me.GbLa3.PerformLayout()
        Me.GbLa4.ResumeLayout(False)
        Me.GbLa4.PerformLayout()
        Me.GbLa9.ResumeLayout(False)
        Me.GbLa9.PerformLayout()
        Me.GbLa8.ResumeLayout(False)
        Me.GbLa8.PerformLayout()
        Me.GbLa7.ResumeLayout(False)
        Me.GbLa7.PerformLayout()
        Me.GbLa6.ResumeLayout(False)
        Me.GbLa6.PerformLayout()
        Me.GbLa10.ResumeLayout(False)
        Me.GbLa10.PerformLayout()
        Me.GbLa14.ResumeLayout(False)
        Me.GbLa14.PerformLayout()
        Me.GbLa13.ResumeLayout(False)
        Me.GbLa13.PerformLayout()
        Me.GbLa12.ResumeLayout(False)
        Me.GbLa12.PerformLayout()
        Me.GbLa11.ResumeLayout(False)
        Me.GbLa11.PerformLayout()
        Me.GbLa15.ResumeLayout(False)
        Me.GbLa15.PerformLayout()
        Me.GbLa19.ResumeLayout(False)
        Me.GbLa19.PerformLayout()
        Me.GbLa18.ResumeLayout(False)
        Me.GbLa18.PerformLayout()
        Me.GbLa17.ResumeLayout(False)
        Me.GbLa17.PerformLayout()
        Me.GbLa16.ResumeLayout(False)
        Me.GbLa16.PerformLayout()
        Me.GbLa20.ResumeLayout(False)
        Me.GbLa20.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.LampenanzahlUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbHell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbZeit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GbÜbertragen.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKontrollelemente.ResumeLayout(False)
        Me.gbKontrollelemente.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
