''' <summary>
''' Checks the sentence Alter + Texte builds from an age and up to six texts, and that a bad age
''' leaves it unchanged.
''' </summary>
Public Class Param3Tests

    <Fact>
    Sub AskingStopsAfterTheSixthTextOrAtAnEmptyOne()
        Using f = Shown(Param3.My.MyProject.Forms.Form1)
            Answer("12", "a", "b", "c", "d", "e", "f", "nicht gefragt")
            Click(f, "Alter + Texte")
            Assert.Equal("Ich bin 12 und habe das: a b c d e f ", f.Label1.Text)
            Answer("11", "Mut", "Witz", "")
            Click(f, "Alter + Texte")
            ' Each of the six slots is followed by a space, so the four empty slots add four
            ' spaces after Witz's own: five in all.
            Assert.Equal("Ich bin 11 und habe das: Mut Witz     ", f.Label1.Text)
        End Using
    End Sub

    <Fact>
    Sub AnAgeThatIsNoNumberAsksNoTexts()
        Using f = Shown(Param3.My.MyProject.Forms.Form1)
            Dim before = f.Label1.Text
            Answer("elf", "Mut", "")
            Click(f, "Alter + Texte")
            Assert.Equal(before, f.Label1.Text)
        End Using
    End Sub

End Class
