''' <summary>
''' Kreis reads Form1.Width and calls Form1.Refresh on the program's default Form1 (My.Forms), so
''' these tests use that instance.
''' </summary>
Public Class Movie2ATests

    <Fact>
    Sub ErscheinenPaintsTheCircleWithItsAreaAndCircumference()
        Using f = Shown(Movie2A.My.MyProject.Forms.Form1)
            Click(f, "Erscheinen")
            Dim shot = Screenshot(f.Label1)
            Assert.Equal(Color.Red.ToArgb(), shot.GetPixel(100, 40).ToArgb())
            Assert.Equal(Color.Black.ToArgb(), shot.GetPixel(10, 100).ToArgb())
            Dim kreis = DirectCast(GetType(Movie2A.Form1).GetField("Kreis1", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Movie2A.Kreis)
            Assert.Equal({"25446,9", "565,4867"}, {CStr(kreis.Flaeche()), CStr(kreis.Umfang())})
        End Using
    End Sub

    <Fact>
    Sub BewegenStopsTwentyPixelsShortOfTheRightEdge()
        Using f = Shown(Movie2A.My.MyProject.Forms.Form1)
            ' Kreis.Bewegen takes the label's width before the move, then sets it to 180 + 20.
            Dim width = f.Label1.Width
            Click(f, "Bewegen")
            Assert.Equal(f.Width - 20, f.Label1.Left + width)
        End Using
    End Sub

    <Fact>
    Sub VerschwindenWipesTheCircle()
        Using f = Shown(Movie2A.My.MyProject.Forms.Form1)
            Click(f, "Erscheinen")
            Click(f, "Verschwinden")
            Assert.Equal(f.BackColor.ToArgb(), Screenshot(f.Label1).GetPixel(100, 40).ToArgb())
        End Using
    End Sub

End Class
