''' <summary>
''' Bild binds a PictureBox to an image file and a rectangle, and can show, slide or clear the
''' image. Figur builds on it, rewriting the inherited file name to step through numbered frames. It
''' shadows Bewegen and Verschwinden, so a variable typed as Figur gets the walking and
''' position-resetting versions. All animation runs on the calling thread with Sleep pauses.
''' </summary>
Public Class Bild
    '-- Variablen ----------------------------------------------
    Protected Rahmen As PictureBox
    Protected Name As String
    Protected x, y, Breite, Hoehe As Integer
    '-- Konstruktor ---------------------------------------------
    Public Sub New(pp As PictureBox, nn As String, xx As Integer, yy As Integer, bb As Integer, hh As Integer)
        Rahmen = pp
        Name = nn
        x = xx
        y = yy
        Breite = bb
        Hoehe = hh
        Rahmen.SetBounds(x, y, Breite, Hoehe)
    End Sub

    '-- Methoden -------------------------------------------------
    Public Sub Erscheinen()
        Try
            Dim Alt As Image = Rahmen.Image
            ' The old image is disposed only after the new one loads, so a missing file leaves the
            ' current picture showing.
            Rahmen.Image = Image.FromFile(Name)
            If Alt IsNot Nothing Then Alt.Dispose()
        Catch
            Form1.Text = "Kein Bild gefunden!"
        End Try
    End Sub

    Public Sub Bewegen()
        ' This slides the box one pixel at a time until it stops 30 pixels short of the form's
        ' right edge.
        For i = Rahmen.Location.X To Form1.Width - Rahmen.Width - 30
            Rahmen.SetBounds(i, y, Breite, Hoehe)
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Public Sub Verschwinden()
        Rahmen.Image = Nothing
    End Sub
End Class

Public Class Figur
    Inherits Bild
    '-- Variablen ---------------------------------------------------------
    Private x0, y0 As Integer
    Private Rechts As Boolean
    '-- Konstruktor -------------------------------------------------------
    Public Sub New(pp As PictureBox, nn As String, xx As Integer, yy As Integer, bb As Integer, hh As Integer)
        MyBase.New(pp, nn, xx, yy, bb, hh)
        x0 = xx
        y0 = yy
        Rechts = True
    End Sub

    '-- Hilfsmethode -------------------------------------------------------
    Private Sub Laufen(Txt As String, Nr As Integer)
        ' For example, Txt "Figur0" and Nr 2 shows Figur02.jpg and then Figur06.jpg, because Nr +
        ' 4 is added before concatenation.
        Name = Txt & Nr & ".jpg"
        Erscheinen()
        ' The loop blocks the UI thread, so Refresh paints each frame right away instead of only
        ' the last.
        Rahmen.Refresh()
        Threading.Thread.Sleep(150)
        Name = Txt & Nr + 4 & ".jpg"
        Erscheinen()
        Rahmen.Refresh()
        Threading.Thread.Sleep(150)
    End Sub

    '-- Methoden -----------------------------------------------------------
    Public Shadows Sub Bewegen()
        Dim i As Integer
        ' Cutting five characters removes one digit plus ".jpg", e.g. "…Figur01.jpg" becomes
        ' "…Figur0".
        Dim temp As String = Name.Substring(0, Name.Length - 5)
        If Rechts Then
            ' Walking right uses frames 2 and 6 per 30-pixel step; walking left uses frames 4 and
            ' 8 until x reaches 20.
            For i = Rahmen.Location.X To Form1.Width - Rahmen.Width - 30 Step 30
                Rahmen.SetBounds(i, y, Breite, Hoehe)
                Laufen(temp, 2)
            Next
        Else
            For i = Rahmen.Location.X To 20 Step -30
                Rahmen.SetBounds(i, y, Breite, Hoehe)
                Laufen(temp, 4)
            Next
        End If
        ' Each call reverses direction and ends on frame 1.
        Rechts = Not Rechts
        Name = temp & 1 & ".jpg"
        Erscheinen()
    End Sub

    Public Sub Drehen()
        Dim i As Integer
        Dim temp As String = Name.Substring(0, Name.Length - 5)
        For i = 1 To 4
            Name = temp & i & ".jpg"
            Erscheinen()
            Rahmen.Refresh()
            Threading.Thread.Sleep(150)
        Next
        Name = temp & 1 & ".jpg"
        Erscheinen()
    End Sub

    Public Shadows Sub Verschwinden()
        MyBase.Verschwinden()
        ' The figure returns to its constructor position and faces right again.
        x = x0
        y = y0
        Rahmen.SetBounds(x, y, Breite, Hoehe)
        Rechts = True
    End Sub
End Class
