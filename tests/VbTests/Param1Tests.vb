''' <summary>
''' Checks that Neu fills both labels from two input dialogs, a cancelled dialog giving an empty
''' label, and that only Tausch 2 swaps them, a second swap restoring the order.
''' </summary>
Public Class Param1Tests

    <Fact>
    Sub NeuAsksTwoStringsAndCancelGivesEmpty()
        Using f = Shown(Param1.My.MyProject.Forms.Form1)
            ' Nothing makes the answerer press Cancel on the second dialog.
            Answer("Hallo", Nothing)
            Click(f, "Neu")
            Assert.Equal({"Hallo", ""}, {f.Label1.Text, f.Label2.Text})
        End Using
    End Sub

    <Fact>
    Sub OnlyTheByRefTauschSwaps()
        Using f = Shown(Param1.My.MyProject.Forms.Form1)
            Answer("Hallo", "Hoppla")
            Click(f, "Neu")
            Click(f, "Tausch 1")
            Assert.Equal({"Hallo", "Hoppla"}, {f.Label1.Text, f.Label2.Text})
            Click(f, "Tausch 2")
            Assert.Equal({"Hoppla", "Hallo"}, {f.Label1.Text, f.Label2.Text})
            Click(f, "Tausch 2")
            Assert.Equal({"Hallo", "Hoppla"}, {f.Label1.Text, f.Label2.Text})
        End Using
    End Sub

End Class
