''' <summary>
''' Clicks Tritt ein! thirty times and samples fixed pixels on each screenshot: the dome's top
''' middle against the palette and, along y = 200, the frames and panes of three windows spaced
''' stepX apart.
''' </summary>
Public Class Grafik8Tests

    <Fact>
    Sub TrittEinPaintsTheRoundHouse()
        Dim palette = {Color.Black, Color.Gray, Color.White, Color.Magenta, Color.Yellow, Color.Red, Color.Green, Color.Blue}.
            Select(Function(c) c.ToArgb())
        Using f = Shown(Grafik8.My.MyProject.Forms.Form1)
            ' A third of the form width, less 20; for a 600-pixel form that is 180, so the frames
            ' are checked at x = 42, 222 and 402.
            Dim stepX = CInt(f.Width / 3 - 20)
            ' Each paint draws the dome anew in a random colour: never cyan, the side windows' colour.
            For round = 1 To 30
                Click(f, "Tritt ein!")
                Dim shot = Screenshot(f)
                Assert.Contains(shot.GetPixel(f.Width \ 2, 40).ToArgb(), palette)
                Assert.Equal(Color.Black.ToArgb(), shot.GetPixel(22, 200).ToArgb())
                For i = 0 To 2
                    Assert.Equal(Color.Black.ToArgb(), shot.GetPixel(42 + i * stepX, 200).ToArgb())
                    Assert.Equal(If(i = 1, Color.LightGray, Color.Cyan).ToArgb(), shot.GetPixel(55 + i * stepX, 200).ToArgb())
                Next
            Next
        End Using
    End Sub

End Class
