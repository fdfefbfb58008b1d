''' <summary>
''' Guesses a number from 0 to 10000 by halving: Button1 or Button2 moves one shared bound to the
''' current guess and takes the new midpoint, while Button3 confirms in two clicks.
''' </summary>
Public Class Form1
    Shared Zahl, Oben, Unten As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Oben = Zahl
        ' The Double quotient is rounded to Integer, half to even: Unten 0 and Zahl 5000 give
        ' 2500.
        Zahl = (Unten + Zahl) / 2
        Label1.Text = Zahl
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Unten = Zahl
        Zahl = (Oben + Zahl) / 2
        Label1.Text = Zahl
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label1.Text = Zahl
        Label2.Text = "Stimmt die Zahl?"
        Me.Height = 300
        ' The first click only relabels the button, so a second click ends the game.
        If Button3.Text = "Richtig!" Then
            Label1.Text = "Das war's!"
        Else
            Button3.Text = "Richtig!"
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Unten = 0
        Oben = 10000
        Zahl = (Oben + Unten) / 2
        Me.Height = 200
    End Sub
End Class
