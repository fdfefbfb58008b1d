''' <summary>
''' Each of five buttons answers the user by replacing Label1's text with its own fixed German
''' reply, so only the last click's reply stays shown and no other state is kept.
''' </summary>
Public Class Form1

#Region "Das sagt der User"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label1.Text = "Das freut mich!"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label1.Text = "Das tut mir Leid!"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Label1.Text = "Das ist ja toll!"
    End Sub
    ''' <summary>
    ''' The Handles clause, not the order in the source, ties each handler to its button, so this
    ''' one sits before Button4's without effect.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Label1.Text = "Wenn das so ist..."
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Label1.Text = "Das ist ja schrecklich!"
    End Sub

#End Region

End Class
