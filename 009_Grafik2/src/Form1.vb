''' <summary>
''' Each button click draws 97 pairs of crossing lines in random colours onto the form, through a
''' graphics object made and disposed within that click.
''' </summary>
Public Class Form1
    Private Shared Grafik As Graphics

    Const FMax As Integer = 9
    Shared Farbe As Pen() = {Pens.Black, Pens.Gray, Pens.White, Pens.Cyan, Pens.Magenta, Pens.Yellow, Pens.Red, Pens.Green, Pens.Blue}

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Grafik = CreateGraphics() ' Grafikobjekt zuordnen

        For i As Integer = 0 To 96
            ' Rnd gives 0 up to below 1, so Int(9 * Rnd()) picks an index from 0 to 8 among the
            ' nine pens.
            Dim Stift As Pen = Farbe(Int(FMax * Rnd()))
            ' aufsteigende Linien
            Grafik.DrawLine(Stift, 0, i * 4, Width, Height - i * 4)
            ' absteigende Linien
            Grafik.DrawLine(Stift, i * 6, 0, Width - i * 6, Height)
        Next
        Grafik.Dispose()
    End Sub
End Class
