Imports System.ComponentModel
Imports System.IO.Ports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class haupt
    Inherits System.Windows.Forms.Form

    Dim versatzX As Integer
    Dim versatzY As Integer

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Plain text, one value a line: the project name, then for every house its name, lamp count,
    ''' time factor and brightness, each followed by all lamp records in the order of lampenwerte.
    ''' </summary>
    Sub lipraSave()
        Try
            ' The Using block closes and flushes the writer even when a WriteLine throws, and the
            ' StreamWriter replaces any existing file at that path.
            Using datei As New IO.StreamWriter(SaveFileDialog1.FileName)
                datei.WriteLine(TbProjektname.Text)
                ' Houses and lamps are indexed from 1, so slot 0 of each array is never written.
                ' For example, 2 houses with 3 lamps give 1 + 2 × (4 + 3 × 12) = 81 lines.
                For i = 1 To häuser
                    datei.WriteLine(h(i).name)
                    datei.WriteLine(h(i).lampen)
                    datei.WriteLine(h(i).zeitfaktor)
                    datei.WriteLine(h(i).helligkeit)
                    ' The global lampen count, not h(i).lampen, sets how many lamp records each
                    ' house gets, so every house block has the same length.
                    For l = 1 To lampen
                        With a(i, l)
                            datei.WriteLine(.name)
                            datei.WriteLine(.wertR)
                            datei.WriteLine(.wertG)
                            datei.WriteLine(.wertB)
                            datei.WriteLine(.wertAusMin)
                            datei.WriteLine(.wertAusMax)
                            datei.WriteLine(.wertAnMin)
                            datei.WriteLine(.wertAnMax)
                            datei.WriteLine(.wertGruppe)
                            datei.WriteLine(.wertArt)
                            datei.WriteLine(.posX)
                            datei.WriteLine(.posY)
                        End With
                    Next
                Next
            End Using
        Catch ex As Exception
            ' An error is only shown, and lines already written stay in the file.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads what lipraSave wrote into new arrays first, so a short or unreadable file shows its
    ''' message and changes nothing.
    ''' </summary>
    Sub lipraRead()
        Try
            ' A queue hands out the lines strictly in file order, matching the write order of
            ' lipraSave. Dequeue on an empty queue throws, which sends a short file to the Catch.
            Dim zeilen As New Queue(Of String)(IO.File.ReadAllLines(OpenFileDialog1.FileName))
            Dim projektname As String = zeilen.Dequeue()
            ' An upper bound of häuser gives indices 0 to häuser, which fits the 1-based loops
            ' below.
            Dim hNeu(häuser) As hauswerte
            Dim aNeu(häuser, lampen) As lampenwerte
            For i = 1 To häuser
                hNeu(i).name = zeilen.Dequeue()
                hNeu(i).lampen = zeilen.Dequeue()
                hNeu(i).zeitfaktor = zeilen.Dequeue()
                hNeu(i).helligkeit = zeilen.Dequeue()
                For l = 1 To lampen
                    With aNeu(i, l)
                        .name = zeilen.Dequeue()
                        .wertR = zeilen.Dequeue()
                        .wertG = zeilen.Dequeue()
                        .wertB = zeilen.Dequeue()
                        .wertAusMin = zeilen.Dequeue()
                        .wertAusMax = zeilen.Dequeue()
                        .wertAnMin = zeilen.Dequeue()
                        .wertAnMax = zeilen.Dequeue()
                        .wertGruppe = zeilen.Dequeue()
                        .wertArt = zeilen.Dequeue()
                        .posX = zeilen.Dequeue()
                        .posY = zeilen.Dequeue()
                    End With
                Next
            Next
            ' The new arrays replace h and a only once every field has been read. Any lines after
            ' the last expected one are ignored.
            h = hNeu
            a = aNeu
            TbProjektname.Text = projektname
            labelDatei.Text = OpenFileDialog1.FileName
            ' The display is refreshed only after the new data is in place.
            NeuanzeigeAktuellesHaus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
