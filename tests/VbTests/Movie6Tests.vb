''' <summary>
''' Bild and Figur read Form1.Width and set Form1.Text on the program's default Form1 (My.Forms), so
''' these tests use that instance, with the pictures laid out as the start command lays them.
''' </summary>
Public Class Movie6Tests

    Private Shared Function Start() As Movie6.Form1
        ' Copies the program's picture files to the c:\ paths the form loads them from; without
        ' them Erscheinen finds no picture.
        LayOut("006_Movie6")
        Dim f = Shown(Movie6.My.MyProject.Forms.Form1)
        Click(f, "Erscheinen")
        Return f
    End Function

    ''' <summary>The picture file that the figure shows now.</summary>
    Private Shared Function Pose() As String
        ' Figur1 is read as a private shared field of Form1, and its Name through Bild's private
        ' instance field, so Figur1 holds a Bild or a type derived from it.
        Dim figur = GetType(Movie6.Form1).GetField("Figur1", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CStr(GetType(Movie6.Bild).GetField("Name", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(figur))
    End Function

    <Fact>
    Sub ErscheinenShowsPoseOneAtTheStart()
        Using f = Start()
            Assert.Equal(New Rectangle(20, 20, 180, 270), f.PictureBox1.Bounds)
            Assert.Equal(Color.LightGray.ToArgb(), Screenshot(f.PictureBox1).GetPixel(90, 135).ToArgb())
            Assert.Equal("Movie 6", f.Text)
        End Using
    End Sub

    <Fact>
    Sub BewegenWalksRightThenBackLeftAndEndsOnPoseOne()
        Using f = Start()
            Click(f, "Bewegen")
            ' The walk moves in whole 30-pixel steps from Left = 20: for a 600-pixel form, (600 -
            ' 230) \ 30 = 12 steps, so Left = 20 + 360 = 380.
            Assert.Equal(20 + 30 * ((f.Width - 230) \ 30), f.PictureBox1.Left)
            Assert.Equal("c:\basic\test\bilder\Figur01.jpg", Pose())
            Click(f, "Bewegen")
            Assert.Equal(20, f.PictureBox1.Left)
            Assert.Equal("c:\basic\test\bilder\Figur01.jpg", Pose())
            Assert.NotNull(f.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Sub DrehenEndsOnPoseOne()
        Using f = Start()
            Click(f, "Drehen")
            Assert.Equal("c:\basic\test\bilder\Figur01.jpg", Pose())
            Assert.NotNull(f.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Sub VerschwindenClearsAndGoesBackToTheStartFacingRight()
        Using f = Start()
            Click(f, "Bewegen")
            Click(f, "Verschwinden")
            Assert.Null(f.PictureBox1.Image)
            Assert.Equal(New Point(20, 20), f.PictureBox1.Location)
            ' Verschwinden also resets the walking direction, since the next Bewegen moves right
            ' again instead of back to the left.
            Click(f, "Bewegen")
            Assert.True(f.PictureBox1.Left > 20)
        End Using
    End Sub

    <Fact>
    Sub AMissingPictureOnlyChangesTheTitle()
        LayOut("006_Movie6")
        ' Deleted after the layout and before the form is shown, so Erscheinen's first picture is
        ' absent.
        IO.File.Delete("c:\basic\test\bilder\Figur01.jpg")
        Using f = Shown(Movie6.My.MyProject.Forms.Form1)
            Click(f, "Erscheinen")
            Assert.Equal("Kein Bild gefunden!", f.Text)
            Assert.Null(f.PictureBox1.Image)
        End Using
    End Sub

End Class
