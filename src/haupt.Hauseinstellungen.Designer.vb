Partial Class haupt
    Inherits System.Windows.Forms.Form

    Friend WithEvents GbLa18 As GroupBox
    Friend WithEvents LaLa18 As Label
    Friend WithEvents LaBu18 As Button
    Friend WithEvents GbLa17 As GroupBox
    Friend WithEvents LaLa17 As Label
    Friend WithEvents LaBu17 As Button
    Friend WithEvents GbLa16 As GroupBox
    Friend WithEvents LaLa16 As Label
    Friend WithEvents LaBu16 As Button
    Friend WithEvents GbLa20 As GroupBox
    Friend WithEvents LaLa20 As Label
    Friend WithEvents LaBu20 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents BuÜbertragen As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents LampenanzahlUpDown As NumericUpDown
    Friend WithEvents RaNurHaus As RadioButton
    Friend WithEvents RaNurLampe As RadioButton
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents RaFunktionslicht As RadioButton
    Friend WithEvents RaDauerlicht As RadioButton
    Friend WithEvents GbÜbertragen As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents lUpAusMin As Label
    Friend WithEvents TbAusMin As TrackBar
    Friend WithEvents Label19 As Label
    Friend WithEvents LaZeit As Label
    Friend WithEvents TbZeit As TrackBar
    Friend WithEvents LaHell As Label
    Friend WithEvents TbHell As TrackBar
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents BuEeprom As Button
    Friend WithEvents labelGruppeIst As Label
    Friend WithEvents hellist As Label
    Friend WithEvents zeitist As Label
    Friend WithEvents gbKontrollelemente As GroupBox
    Friend WithEvents ComboBoxArt As ComboBox
End Class
