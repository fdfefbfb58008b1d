Public Class Grafik2Tests

    <Fact>
    Sub MalMalPaintsRisingAndFallingLinesInItsPens()
        Dim pens = {Color.Black, Color.Gray, Color.White, Color.Cyan, Color.Magenta, Color.Yellow, Color.Red, Color.Green, Color.Blue}.
            Select(Function(c) c.ToArgb())
        Using f = Shown(Grafik2.My.MyProject.Forms.Form1)
            Dim background = f.BackColor.ToArgb()
            Click(f, "Mal mal!")
            Dim shot = Screenshot(f)
            ' The rising line i = 10 runs from (0, 40) to (Width, Height - 40), the falling one from
            ' (60, 0) to (Width - 60, Height); a point an eighth of the way along each.
            Dim onLines = {New Point(f.Width \ 8, 40 + (f.Height - 80) \ 8), New Point(60 + (f.Width - 120) \ 8, f.Height \ 8)}
            For Each p In onLines
                Assert.NotEqual(background, shot.GetPixel(p.X, p.Y).ToArgb())
            Next
            For y = 0 To shot.Height - 1 Step 7
                For x = 0 To shot.Width - 1 Step 7
                    Dim c = shot.GetPixel(x, y).ToArgb()
                    If c <> background AndAlso Not f.Button1.Bounds.Contains(x, y) Then Assert.Contains(c, pens)
                Next
            Next
        End Using
    End Sub

End Class
