''' <summary>
''' Checks the game where the program guesses. OK shows the first guess, 5000, and grows the window
''' from 200 to 300 pixels high, and each hint button halves the range between the guesses so far.
''' </summary>
Public Class Raten4Tests

    <Fact>
    Sub OkShowsTheMiddleAndGrowsTheWindow()
        Using f = Shown(Raten4.My.MyProject.Forms.Form1)
            Assert.Equal(200, f.Height)
            Click(f, "OK")
            Assert.Equal({"5000", "Stimmt die Zahl?", "Richtig!"}, {f.Label1.Text, f.Label2.Text, f.Button3.Text})
            Assert.Equal(300, f.Height)
        End Using
    End Sub

    <Fact>
    Sub ZuGrossAndZuKleinHalveFromTheBoundsSoFar()
        Using f = Shown(Raten4.My.MyProject.Forms.Form1)
            Click(f, "OK")
            ' The last step shows truncation: the midpoint of 6250 and 6875 is 6562,5, shown as
            ' 6562.
            For Each move In {({"Zu klein!", "7500"}), ({"Zu groß!", "6250"}), ({"Zu klein!", "6875"}), ({"Zu groß!", "6562"})}
                Click(f, move(0))
                Assert.Equal(move(1), f.Label1.Text)
            Next
            Click(f, "Richtig!")
            Assert.Equal("Das war's!", f.Label1.Text)
        End Using
    End Sub

End Class
