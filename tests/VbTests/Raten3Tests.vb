''' <summary>
''' Plays the guessing game through its text box and single button. The tests bisect 1 to 1000 from
''' the too small and too big hints, and follow the try counter in the second label. They also check
''' that a hit or the twelfth miss turns the button into Ende, that Ende closes the form, that text
''' which is no number goes uncounted, and that Neu starts over.
''' </summary>
Public Class Raten3Tests

    Private Shared Sub Guess(f As Raten3.Form1, text As String)
        f.TextBox1.Text = text
        f.Button1.PerformClick()
    End Sub

    <Fact>
    Sub HintsLeadToTheNumberAndEndeCloses()
        ' Not in a Using block, because clicking Ende disposes the form, which the test checks at
        ' the end.
        Dim f = Shown(Raten3.My.MyProject.Forms.Form1)
        ' tries starts at 1 because the label names the coming try, 2. Versuch: after the first
        ' guess.
        Dim low = 1, high = 1000, tries = 1
        Do
            ' Halving 1 to 1000 reaches the number within ten guesses, well under the twelve-guess
            ' limit.
            Dim middle = (low + high) \ 2
            Guess(f, middle.ToString())
            tries += 1
            Assert.Equal(tries & ". Versuch:", f.Label2.Text)
            Select Case f.Label1.Text
                Case "Deine Zahl ist zu klein!" : low = middle + 1
                Case "Deine Zahl ist zu groß" : high = middle - 1
                Case Else : Assert.Equal("Richtig geraten!", f.Label1.Text) : Exit Do
            End Select
            Assert.Equal("OK", f.Button1.Text)
        Loop
        Assert.Equal("Ende", f.Button1.Text)
        f.Button1.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub TheTwelfthWrongGuessEndsTheRound()
        Using f = Shown(Raten3.My.MyProject.Forms.Form1)
            For i = 1 To 11
                Guess(f, "1001")
                Assert.Equal("Deine Zahl ist zu groß", f.Label1.Text)
                Assert.Equal("OK", f.Button1.Text)
            Next
            Guess(f, "1001")
            Assert.Equal("Es reicht!", f.Label2.Text)
            Assert.Equal("Ende", f.Button1.Text)
        End Using
    End Sub

    <Fact>
    Sub TextThatIsNoNumberIsNotCounted()
        Using f = Shown(Raten3.My.MyProject.Forms.Form1)
            Guess(f, "1001")
            Guess(f, "viel")
            Assert.Equal("Quatsch!", f.Label1.Text)
            Assert.Equal("2. Versuch:", f.Label2.Text)
            Guess(f, "1001")
            Assert.Equal("3. Versuch:", f.Label2.Text)
        End Using
    End Sub

    <Fact>
    Sub NeuStartsANewRound()
        Using f = Shown(Raten3.My.MyProject.Forms.Form1)
            For i = 1 To 12
                Guess(f, "0")
            Next
            Click(f, "Neu")
            Assert.Equal({"Ich denke mir eine neue Zahl!", "Rate mal!", "", "OK"},
                         {f.Label1.Text, f.Label2.Text, f.TextBox1.Text, f.Button1.Text})
            Guess(f, "0")
            Assert.Equal({"Deine Zahl ist zu klein!", "2. Versuch:"}, {f.Label1.Text, f.Label2.Text})
        End Using
    End Sub

End Class
