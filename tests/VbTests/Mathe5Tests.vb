''' <summary>
''' Drives the interest form through its three text boxes. Fertig fills in the one field set to 0
''' from the other two. It refuses input that is no number, or that has no zero or more than one.
''' Neu resets every field to 0.
''' </summary>
Public Class Mathe5Tests

    ''' <summary>Types the three fields, clicks Fertig and returns the fields and the top line.</summary>
    Private Shared Function Fertig(f As Mathe5.Form1, kapital As String, zinssatz As String, zinsen As String) As String()
        f.TextBox1.Text = kapital
        f.TextBox2.Text = zinssatz
        f.TextBox3.Text = zinsen
        Click(f, "Fertig")
        Return {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.Label4.Text}
    End Function

    <Fact>
    Sub FertigComputesTheFieldAtZero()
        Using f = Shown(Mathe5.My.MyProject.Forms.Form1)
            ' Interest on 1000 at 5 is 1000 * 5 / 100 = 50; each of the three rows zeroes a
            ' different field and expects the same filled triple.
            Assert.Equal({"1000", "5", "50", "Das ist das Ergebnis:"}, Fertig(f, "1000", "5", "0"))
            Assert.Equal({"1000", "5", "50", "Das ist das Ergebnis:"}, Fertig(f, "0", "5", "50"))
            Assert.Equal({"1000", "5", "50", "Das ist das Ergebnis:"}, Fertig(f, "1000", "0", "50"))
            ' The rate is typed with a decimal comma, and 1000 at 2,5 gives 25.
            Assert.Equal({"1000", "2,5", "25", "Das ist das Ergebnis:"}, Fertig(f, "1000", "2,5", "0"))
        End Using
    End Sub

    <Fact>
    Sub NoNumberNoZeroOrTwoZerosAreRefused()
        Using f = Shown(Mathe5.My.MyProject.Forms.Form1)
            ' On refusal the fields are left exactly as typed.
            Assert.Equal({"", "5", "0", "Quatsch!"}, Fertig(f, "", "5", "0"))
            Assert.Equal({"1000", "5", "50", "Keine oder zu viele Nullen!"}, Fertig(f, "1000", "5", "50"))
            Assert.Equal({"0", "5", "0", "Keine oder zu viele Nullen!"}, Fertig(f, "0", "5", "0"))
        End Using
    End Sub

    <Fact>
    Sub NeuSetsAllToZero()
        Using f = Shown(Mathe5.My.MyProject.Forms.Form1)
            Fertig(f, "1000", "5", "0")
            Click(f, "Neu")
            Assert.Equal({"0", "0", "0", "Setze nur die gesuchte Größe auf 0!"},
                         {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.Label4.Text})
        End Using
    End Sub

End Class
