Imports System.ComponentModel
Imports System.IO.Ports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class haupt
    Inherits System.Windows.Forms.Form

    Dim x As Integer
    Dim y As Integer

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

End Class
