''' <summary>
''' Checks that only Tausch 2 swaps the two labels, first with strings and then with numbers after
''' the Strings button switches the mode. In number mode, an answer that is no number leaves both
''' labels as they were.
''' </summary>
Public Class Param1ATests

    ''' <summary>Neu with two answers, then Tausch 1 (no change) and Tausch 2 (swapped).</summary>
    Private Shared Sub NeuAndTausch(f As Param1A.Form1, first As String, second As String)
        Answer(first, second)
        Click(f, "Neu")
        Assert.Equal({first, second}, {f.Label1.Text, f.Label2.Text})
        Click(f, "Tausch 1")
        Assert.Equal({first, second}, {f.Label1.Text, f.Label2.Text})
        Click(f, "Tausch 2")
        Assert.Equal({second, first}, {f.Label1.Text, f.Label2.Text})
    End Sub

    <Fact>
    Sub SwitchesBetweenStringsAndNumbers()
        Using f = Shown(Param1A.My.MyProject.Forms.Form1)
            NeuAndTausch(f, "Hallo", "Hoppla")
            Click(f, "Strings")
            ' The button caption names the mode it switches to next.
            Assert.Equal("Zahlen", f.Button4.Text)
            NeuAndTausch(f, "2,5", "7")
            Answer("zwei", "3")
            Click(f, "Neu")
            Assert.Equal({"7", "2,5"}, {f.Label1.Text, f.Label2.Text})
            Click(f, "Zahlen")
            Assert.Equal("Strings", f.Button4.Text)
        End Using
    End Sub

End Class
