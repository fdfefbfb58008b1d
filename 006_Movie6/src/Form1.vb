' Creates one animated figure from numbered picture files when the form loads, and lets four
' buttons make it appear, walk, vanish and turn. The figure is held in a shared field, so every
' button acts on that same object.
Option Explicit On    'Deklarationszwang
Option Strict On      'keine automatische Typumwandlung

Public Class Form1
    '-- Variable -----------------------------------------------------------
    Private Const Pfad As String = "c:\basic\test\bilder\"
    Private Shared Figur1 As Figur

    '-- Methoden -----------------------------------------------------------
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Figur1.Erscheinen()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Figur1.Bewegen()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Figur1.Verschwinden()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Figur1.Drehen()
    End Sub

    '-- Hauptprogramm ------------------------------------------------------
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The file name ends in "01.jpg". The figure's methods derive the other frames by
        ' replacing the digit before ".jpg". The box starts at 20,20 and is 180 wide by 270 high.
        Figur1 = New Figur(PictureBox1, Pfad & "Figur01.jpg", 20, 20, 180, 270)
        BackColor = Color.White
    End Sub
End Class
