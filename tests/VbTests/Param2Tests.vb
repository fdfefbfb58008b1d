''' <summary>
''' Checks how the label sentence is built from an age and a text. Each falls back to 99 or fertig
''' when its button does not ask for it, and an age that is no number or is cancelled leaves the
''' label untouched.
''' </summary>
Public Class Param2Tests

    <Fact>
    Sub OmittedArgumentsTakeTheirDefaults()
        Using f = Shown(Param2.My.MyProject.Forms.Form1)
            Answer("55")
            Click(f, "Alter")
            Assert.Equal("Ich bin 55 und habe fertig", f.Label1.Text)
            Answer("nichts")
            Click(f, "Charakter")
            ' Charakter asks only for the text, so the age drops back to 99 rather than keeping
            ' the 55 from before.
            Assert.Equal("Ich bin 99 und habe nichts", f.Label1.Text)
            Answer("11", "noch viel vor")
            Click(f, "Beide")
            Assert.Equal("Ich bin 11 und habe noch viel vor", f.Label1.Text)
            Click(f, "Keine")
            Assert.Equal("Ich bin 99 und habe fertig", f.Label1.Text)
        End Using
    End Sub

    <Fact>
    Sub AnAgeThatIsNoNumberOrCancelledLeavesTheLabel()
        Using f = Shown(Param2.My.MyProject.Forms.Form1)
            Click(f, "Keine")
            Answer("alt")
            Click(f, "Alter")
            Assert.Equal("Ich bin 99 und habe fertig", f.Label1.Text)
            Answer(Nothing, "nicht gefragt")
            Click(f, "Beide")
            Assert.Equal("Ich bin 99 und habe fertig", f.Label1.Text)
        End Using
    End Sub

End Class
