''' <summary>
''' Opens a new default instance of the main window before each test, with the module's values new
''' as at the program's start, and closes it afterwards.
''' </summary>
Public MustInherit Class Hauptfenster
    Protected f As haupt

    <SetUp>
    Public Sub Öffnen()
        Global.Lichterpracht.My.MyProject.Forms.haupt = Nothing
        ReDim h(häuser)
        ReDim a(häuser, lampen)
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        f = Global.Lichterpracht.My.MyProject.Forms.haupt
        f.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub Schließen()
        Global.Lichterpracht.My.MyProject.Forms.haupt = Nothing
        Global.Lichterpracht.My.MyProject.Forms.FormEinstellungen = Nothing
        Global.Lichterpracht.My.MyProject.Forms.FormÜber = Nothing
    End Sub

    Protected Sub Verbinden()
        f.BuVerbinden.PerformClick()
        Assert.That(f.BuVerbinden.Text, [Is].EqualTo("trennen"))
    End Sub

    ''' <summary>Runs aktion and cancels the message box or file dialog it shows; returns whether one was shown.</summary>
    Protected Shared Function MitMeldung(aktion As Action) As Boolean
        Dim gezeigt = False
        Using uhr As New Timer With {.Interval = 100}
            AddHandler uhr.Tick,
                Sub()
                    For Each fenster In Application.OpenForms.Cast(Of Form).Where(Function(x) {"MessageBoxForm", "DialogForm"}.Contains(x.GetType().Name)).ToList()
                        gezeigt = True
                        fenster.Close()
                    Next
                End Sub
            uhr.Start()
            aktion()
        End Using
        Return gezeigt
    End Function

    ''' <summary>Raises a control's event as the control itself does, e.g. "OnMouseDown".</summary>
    Protected Shared Sub Auslösen(steuerelement As Control, methode As String, e As EventArgs)
        steuerelement.GetType().GetMethod(methode, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(steuerelement, {e})
    End Sub

    ''' <summary>Moves a slider as the user does, which raises Scroll.</summary>
    Protected Shared Sub Schieben(regler As TrackBar, wert As Integer)
        regler.Value = wert
        Auslösen(regler, "OnScroll", EventArgs.Empty)
    End Sub
End Class
