Public Class Param3Tests

    <Fact>
    Sub AskingStopsAtAnEmptyText()
        Using f = Shown(Param3.My.MyProject.Forms.Form1)
            Answer("11", "Mut", "Witz", "")
            Click(f, "Alter + Texte")
            Assert.Equal("Ich bin 11 und habe das: Mut Witz     ", f.Label1.Text)
        End Using
    End Sub

    <Fact>
    Sub AskingStopsAfterTheSixthText()
        Using f = Shown(Param3.My.MyProject.Forms.Form1)
            Answer("12", "a", "b", "c", "d", "e", "f", "nicht gefragt")
            Click(f, "Alter + Texte")
            Assert.Equal("Ich bin 12 und habe das: a b c d e f ", f.Label1.Text)
        End Using
    End Sub

End Class
