''' <summary>The rules that the lamp settings rest on.</summary>
Public Class RegelTests
    Inherits Hauptfenster

    <Test>
    Public Sub Aus_und_An_Regler_koppeln_je_nach_Art()
        ' Zeitsteuerung keeps MIN <= MAX for the current lamp alone.
        f.TbAusMin.Value = 120
        ' Aus MIN 120 tops the start Aus MAX of 98, so MAX rises to 120 in a(1, 1) and on its
        ' slider.
        Assert.That({a(1, 1).wertAusMax, f.TbAusMax.Value}, [Is].EqualTo({120, 120}))
        f.TbAusMax.Value = 50
        Assert.That({a(1, 1).wertAusMin, f.TbAusMin.Value}, [Is].EqualTo({50, 50}))
        f.TbAnMin.Value = 100
        Assert.That(a(1, 1).wertAnMax, [Is].EqualTo(100))
        Assert.That({a(1, 2).wertAusMin, a(1, 2).wertAusMax, a(1, 2).wertAnMax}, [Is].EqualTo({48, 98, 98}))

        ' Treppenlicht copies to every stair-light lamp of the house, and to no other lamp.
        f.Lampenwähler.Value = 2
        f.ComboBoxArt.SelectedIndex = 1
        f.Lampenwähler.Value = 3
        f.ComboBoxArt.SelectedIndex = 1
        f.TbAusMin.Value = 150
        Assert.That({a(1, 2).wertAusMin, a(1, 2).wertAusMax, a(1, 3).wertAusMin, a(1, 3).wertAusMax}, [Is].EqualTo({150, 150, 150, 150}))
        f.TbAusMax.Value = 100
        ' MAX 100 below the shared MIN of 150 pulls MIN down on both stair-light lamps.
        Assert.That({a(1, 2).wertAusMin, a(1, 2).wertAusMax, a(1, 3).wertAusMin}, [Is].EqualTo({100, 100, 100}))
        f.TbAnMin.Value = 70
        Assert.That({a(1, 2).wertAnMin, a(1, 3).wertAnMin}, [Is].EqualTo({70, 70}))
        Assert.That({a(1, 4).wertAusMin, a(1, 4).wertAusMax, a(1, 4).wertAnMin}, [Is].EqualTo({48, 98, 23}))

        ' An MAX clamps An MIN of the current lamp, whatever its mode.
        f.Lampenwähler.Value = 1
        f.TbAnMax.Value = 10
        ' Lamp 1's An MIN of 100, set earlier, drops to 10, while lamp 2 keeps its 70.
        Assert.That({a(1, 1).wertAnMin, a(1, 2).wertAnMin}, [Is].EqualTo({10, 70}))
    End Sub

    <Test>
    Public Sub Zeitanzeige_in_Sekunden_oder_Minuten()
        Assert.That(f.lUpAusMax.Text, [Is].EqualTo("98 sec Aus MAX"))
        Schieben(f.TbZeit, 5)
        Assert.That(f.zeitist.Text, [Is].EqualTo("x 2"))
        Assert.That(f.lUpAusMin.Text, [Is].EqualTo("96 sec Aus MIN"))
        ' Factor x 2 doubles the start times: 48 becomes 96 sec, 23 becomes 46 sec, and 98 becomes
        ' 196 s, shown as 3.3 min.
        Assert.That(f.lUpAusMax.Text, [Is].EqualTo("3.3 min Aus MAX"))
        Assert.That(f.lUpAnMin.Text, [Is].EqualTo("46 sec An MIN"))
        Assert.That(f.lUpAnMax.Text, [Is].EqualTo("3.3 min An MAX"))
        f.TbAusMax.Value = 50
        ' 50 doubled is 100 s, already shown as 1.7 min, while 96 s above stayed in seconds.
        Assert.That(f.lUpAusMax.Text, [Is].EqualTo("1.7 min Aus MAX"))
        f.ComboBoxArt.SelectedIndex = 1
        ' In the stair-light kind, An MIN reads the undoubled 23 sec although the factor is still
        ' x 2.
        Assert.That(f.lUpAnMin.Text, [Is].EqualTo("23 sec An MIN"))
    End Sub
End Class
