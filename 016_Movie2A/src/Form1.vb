''' <summary>
''' Three buttons drive one shared circle object, which Load builds on Label1 at 10,10 with diameter
''' 180. Button1 draws it, Button2 slides the label sideways, and Button3 repaints the form to erase
''' it. Load must run before any click.
''' </summary>
Public Class Form1

    Private Shared Kreis1 As Kreis
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Kreis1.Erscheinen()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Kreis1.Bewegen()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Kreis1.Verschwinden()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Kreis1 = New Kreis(Label1, 10, 10, 180)
    End Sub
End Class
