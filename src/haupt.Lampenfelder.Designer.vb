Partial Class haupt
    Inherits System.Windows.Forms.Form

    Friend WithEvents LaLa5 As System.Windows.Forms.Label
    Friend WithEvents LaBu5 As System.Windows.Forms.Button
    Friend WithEvents GbLa1 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa1 As System.Windows.Forms.Label
    Friend WithEvents LaBu1 As System.Windows.Forms.Button
    Friend WithEvents GbLa2 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa2 As System.Windows.Forms.Label
    Friend WithEvents LaBu2 As System.Windows.Forms.Button
    Friend WithEvents GbLa3 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa3 As System.Windows.Forms.Label
    Friend WithEvents LaBu3 As System.Windows.Forms.Button
    Friend WithEvents GbLa4 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa4 As System.Windows.Forms.Label
    Friend WithEvents LaBu4 As System.Windows.Forms.Button
    Friend WithEvents GbLa9 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa9 As System.Windows.Forms.Label
    Friend WithEvents LaBu9 As System.Windows.Forms.Button
    Friend WithEvents GbLa8 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa8 As System.Windows.Forms.Label
    Friend WithEvents LaBu8 As System.Windows.Forms.Button
    Friend WithEvents GbLa7 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa7 As System.Windows.Forms.Label
    Friend WithEvents LaBu7 As System.Windows.Forms.Button
    Friend WithEvents GbLa6 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa6 As System.Windows.Forms.Label
    Friend WithEvents LaBu6 As System.Windows.Forms.Button
    Friend WithEvents GbLa10 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa10 As System.Windows.Forms.Label
    Friend WithEvents LaBu10 As System.Windows.Forms.Button
    Friend WithEvents GbLa14 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa14 As System.Windows.Forms.Label
    Friend WithEvents LaBu14 As System.Windows.Forms.Button
    Friend WithEvents GbLa13 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa13 As System.Windows.Forms.Label
    Friend WithEvents LaBu13 As System.Windows.Forms.Button
    Friend WithEvents GbLa12 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa12 As System.Windows.Forms.Label
    Friend WithEvents LaBu12 As System.Windows.Forms.Button
    Friend WithEvents GbLa11 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa11 As System.Windows.Forms.Label
    Friend WithEvents LaBu11 As System.Windows.Forms.Button
    Friend WithEvents GbLa15 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa15 As System.Windows.Forms.Label
    Friend WithEvents LaBu15 As System.Windows.Forms.Button
    Friend WithEvents GbLa19 As System.Windows.Forms.GroupBox
    Friend WithEvents LaLa19 As System.Windows.Forms.Label
    Friend WithEvents LaBu19 As System.Windows.Forms.Button

End Class
