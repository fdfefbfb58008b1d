''' <summary>
''' Draws a circle of diameter Dicke straight onto a control through one Graphics object taken in
''' the constructor, so the drawing is not kept and disappears on any repaint, which Verschwinden
''' triggers by refreshing the form. Erscheinen also prints area and circumference; for Dicke 180
''' these are about 25446.9 and 565.49. Bewegen moves the control right one pixel per 10 ms step and
''' resizes it to Dicke+20 square, stopping at the form width minus its starting width minus 20, and
''' blocks the caller until then.
''' </summary>
Public Class Kreis
    Private Grafik As Graphics
    Private Rahmen As Control
    Private x As Integer
    Private y As Integer
    Private Dicke As Integer

    Public Sub New(ByVal cc As Control, ByVal xx As Integer, ByVal yy As Integer, ByVal dd As Integer)
        Rahmen = cc
        x = xx
        y = yy
        Dicke = dd
        Grafik = Rahmen.CreateGraphics
    End Sub
    Public Sub Erscheinen()
        Grafik.FillEllipse(Brushes.Red, x, y, Dicke, Dicke)
        Grafik.DrawEllipse(Pens.Black, x, y, Dicke, Dicke)
        Dim s As New Font("Arial", 12, FontStyle.Regular)
        Grafik.DrawString("A = " & Flaeche(), s, Brushes.Black, x + 35, y + 70)
        Grafik.DrawString("U = " & Umfang(), s, Brushes.Black, x + 35, y + 100)
        s.Dispose()
    End Sub
    Public Sub Bewegen()
        For i As Integer = Rahmen.Location.X To Form1.Width - Rahmen.Width - 20
            Rahmen.SetBounds(i, y + 10, Dicke + 20, Dicke + 20)
            Threading.Thread.Sleep(10)
        Next i
    End Sub
    Public Sub Verschwinden()
        Form1.Refresh()
    End Sub

    Public Function Flaeche() As Single
        Return Math.PI * (Dicke / 2) * (Dicke / 2)
    End Function

    Public Function Umfang() As Single
        Return Math.PI * Dicke
    End Function
End Class
