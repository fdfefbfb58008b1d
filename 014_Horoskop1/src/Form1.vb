''' <summary>
''' Shows a German sentence naming a month in Label1 when one of twelve buttons is clicked. Each
''' handler just overwrites Label1.Text, so the label shows only the latest click and no other state
''' is kept.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Buttons 1 to 6 map straight to January through June.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Label1.Text = "Dein Monat ist der Januar"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Label1.Text = "Dein Monat ist der Februar"

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Label1.Text = "Dein Monat ist der März"

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Label1.Text = "Dein Monat ist der April"

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Label1.Text = "Dein Monat ist der Mai"

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Label1.Text = "Dein Monat ist der Juni"

    End Sub

    ''' <summary>
    ''' Buttons 7 to 12 run in reverse month order: Button12 gives July and Button7 gives December,
    ''' so changes to the buttons must follow this pairing rather than the numbers.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        Label1.Text = "Dein Monat ist der Juli"

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        Label1.Text = "Dein Monat ist der August"
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Label1.Text = "Dein Monat ist der September"

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Label1.Text = "Dein Monat ist der Oktober"


    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        Label1.Text = "Dein Monat ist der November"
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Label1.Text = "Dein Monat ist der Dezember"

    End Sub


    ''' <summary>
    ''' Clicking the label replaces any month shown, so a month reappears only after another button
    ''' click.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

        Label1.Text = "Klick gefälligst auf einen Knopf!"

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
