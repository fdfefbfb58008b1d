Public Class Form1
    Const Max As Integer = 12               ' Max. Versuche
    ''' <summary>
    ''' Shared, so every Form1 instance sees the same number, guess, count and end flag.
    ''' </summary>
    Shared Zufall, Eingabe As Integer       ' Zufallszahl, EingabeZahl
    Shared Versuche As Integer              ' Anzahl der Versuche
    Shared SpielEnde As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SpielEnde Then Me.Close()
        TextBox1.Focus()
        Try
            ' Converting the text to Integer throws on non-numeric input, which jumps to the Catch
            ' before the counter is raised, so such input does not use up a try.
            Eingabe = TextBox1.Text                          ' Zahl einlesen
            Versuche += 1
            ' The counter starts at 1, so the first valid guess makes it 2; the twelfth raises it
            ' to 13, past Max, which ends the game.
            If Versuche <= Max Then                          ' Falls max. Versuche noch nicht durch
                Label2.Text = Versuche & ". Versuch:"
            Else                                             ' Falls beendet
                Label2.Text = "Es reicht!"
            End If
            If Eingabe = Zufall Then Label1.Text = "Richtig geraten!"
            If Eingabe < Zufall Then Label1.Text = "Deine Zahl ist zu klein!"
            If Eingabe > Zufall Then Label1.Text = "Deine Zahl ist zu groß"
            ' The game ends on a hit or after the last allowed try. The next click on Button1 then
            ' closes the form.
            If (Eingabe = Zufall) Or (Versuche > Max) Then
                Button1.Text = "Ende"
                SpielEnde = True
            End If
        Catch
            Label1.Text = "Quatsch!"
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Neue Zufallszahl und Spielbeginn
        TextBox1.Focus()
        Label1.Text = "Ich denke mir eine neue Zahl!"
        Label2.Text = "Rate mal!"
        TextBox1.Text = ""
        Button1.Text = "OK"
        Versuche = 1
        ' Int(1000 * Rnd()) yields 0 to 999, and adding 1 gives a range of 1 to 1000.
        Zufall = CInt(Int(1000 * Rnd()) + 1)             ' Zufallszahl bestimmen
        SpielEnde = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeding once from the timer gives each run a different sequence of numbers.
        Randomize()
        Versuche = 1
        Zufall = CInt(Int(1000 * Rnd()) + 1)             ' Zufallszahl bestimmen
        SpielEnde = False
    End Sub

End Class
