''' <summary>
''' Shows the form, checks its title, then clicks each of the five answer buttons in turn and checks
''' that the label shows the reply paired with that answer.
''' </summary>
Public Class Hallo1ATests

    <Fact>
    Sub EachAnswerGetsItsReply()
        Using f = Shown(Hallo1A.My.MyProject.Forms.Form1)
            Assert.Equal("Hallo, wie geht es denn so?", f.Text)
            For Each reply In {
                    ({"Prima", "Das ist ja toll!"}), ({"Gut", "Das freut mich!"}), ({"Es geht", "Wenn das so ist..."}),
                    ({"Schlecht", "Das tut mir Leid!"}), ({"Miserabel", "Das ist ja schrecklich!"})}
                Click(f, reply(0))
                Assert.Equal(reply(1), f.Label1.Text)
            Next
        End Using
    End Sub

End Class
