Public Class Form1

    Shared Grafik As Graphics
    Const FMax As Integer = 9
    Shared Farbe As Brush() = {Brushes.Black, Brushes.Gray, Brushes.White, Brushes.Cyan, Brushes.Magenta, Brushes.Yellow, Brushes.Red, Brushes.Green, Brushes.Blue}
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Grafik = CreateGraphics()
        Dim FarbeT As Brush = Brushes.Black
        ' Black shapes go down first and the colored body is drawn 5 px further in on top of them,
        ' which leaves a 5 px black rim, e.g. x 20 to 25 on the left.
        Grafik.FillEllipse(FarbeT, 20, 20, Width - 40, Height - 100)
        Grafik.FillRectangle(FarbeT, 20, 180, Width - 40, Height - 220)


        ' Picks one of the nine brushes (index 0 to 8) and repeats while it is Cyan, the color of
        ' the outer windows.
        Do
            FarbeT = Farbe(Int(FMax * Rnd()))
        Loop While FarbeT Is Brushes.Cyan Or FarbeT Is Brushes.LightGray

        Grafik.FillEllipse(FarbeT, 25, 25, Width - 50, Height - 100)
        Grafik.FillRectangle(FarbeT, 25, 185, Width - 50, Height - 230)

        ' Draws three windows; for Width 600 the step CInt(600/3-20) is 180, so x is 40, 220 and
        ' 400.
        For i = 0 To 2
            Dim FaktorY As Integer
            ' The middle window gets a rectangle 50 px taller than the others.
            If i = 1 Then
                FaktorY = 50
            Else
                FaktorY = 0
            End If
            FarbeT = Brushes.Black
            Grafik.FillEllipse(FarbeT, 40 + i * CInt(Width / 3 - 20), 120, CInt(Width / 4), CInt(Height / 4))
            Grafik.FillRectangle(FarbeT, 40 + i * CInt(Width / 3 - 20), 170, CInt(Width / 4), CInt(Height / 3) + FaktorY)
            If i = 1 Then
                FarbeT = Brushes.LightGray
            Else
                FarbeT = Brushes.Cyan
            End If

            Grafik.FillEllipse(FarbeT, 45 + i * CInt(Width / 3 - 20), 125, CInt(Width / 4 - 10), CInt(Height / 4 - 10))
            Grafik.FillRectangle(FarbeT, 45 + i * CInt(Width / 3 - 20), 175, CInt(Width / 4 - 10), CInt(Height / 3 - 10) + FaktorY)

        Next
        Grafik.Dispose()

    End Sub

End Class
