''' <summary>
''' Clicks the twelve sign buttons in order, the signs listed from Steinbock so that sign i pairs
''' with month i, and checks the month the label names.
''' </summary>
Public Class Horoskop1Tests

    <Fact>
    Sub EachSignShowsItsMonth()
        Dim signs = {"Steinbock", "Wassermann", "Fische", "Widder", "Stier", "Zwillinge",
                     "Krebs", "Löwe", "Jungfrau", "Waage", "Skorpion", "Schütze"}
        Dim months = {"Januar", "Februar", "März", "April", "Mai", "Juni",
                      "Juli", "August", "September", "Oktober", "November", "Dezember"}
        Using f = Shown(Horoskop1.My.MyProject.Forms.Form1)
            For i = 0 To 11
                Click(f, signs(i))
                Assert.Equal("Dein Monat ist der " & months(i), f.Label1.Text)
            Next
            ' The label is found by its own text and is no button, so this click reaches its
            ' OnClick and brings the reproach.
            Click(f, f.Label1.Text)
            Assert.Equal("Klick gefälligst auf einen Knopf!", f.Label1.Text)
        End Using
    End Sub

End Class
