<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormEinstellungen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEinstellungen))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UpDownHausnummerNeu = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BuProgrammieren = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.UpDownHausnummerNeu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 143)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'UpDownHausnummerNeu
        '
        Me.UpDownHausnummerNeu.Location = New System.Drawing.Point(154, 159)
        Me.UpDownHausnummerNeu.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.UpDownHausnummerNeu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownHausnummerNeu.Name = "UpDownHausnummerNeu"
        Me.UpDownHausnummerNeu.Size = New System.Drawing.Size(47, 20)
        Me.UpDownHausnummerNeu.TabIndex = 1
        Me.UpDownHausnummerNeu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(16, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Gewünschte Hausnummer"
        '
        'BuProgrammieren
        '
        Me.BuProgrammieren.BackColor = System.Drawing.Color.Lime
        Me.BuProgrammieren.Location = New System.Drawing.Point(43, 185)
        Me.BuProgrammieren.Name = "BuProgrammieren"
        Me.BuProgrammieren.Size = New System.Drawing.Size(136, 23)
        Me.BuProgrammieren.TabIndex = 3
        Me.BuProgrammieren.Text = "jetzt programmieren"
        Me.BuProgrammieren.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(235, 78)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Programmierung wird durch Blinken der" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "roten Status" &
    "-LED bestätigt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bitte daran denken: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Das Haus ist nach dem Prog" &
    "rammieren nur über " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "diese Hausnummer zu errichen..."
        '
        'FormEinstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 311)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BuProgrammieren)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.UpDownHausnummerNeu)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 350)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 350)
        Me.Name = "FormEinstellungen"
        Me.Text = "Einstellungen"
        CType(Me.UpDownHausnummerNeu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents UpDownHausnummerNeu As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents BuProgrammieren As Button
    Friend WithEvents Label3 As Label
End Class
