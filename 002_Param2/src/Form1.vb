''' <summary>
''' Four buttons each write one sentence from Typ into Label1, leaving out different optional
''' arguments so the defaults 99 and "fertig" fill the gaps. Text1 and Text2 hold the latest input
''' box entries.
''' </summary>
Public Class Form1
    Shared Text1 As String
    Shared Text2 As String

    Public Function Typ(Optional ByVal Alter As Integer = 99, Optional ByVal Charakter As String = "fertig") As String
        Return "Ich bin " & Alter & " und habe " & Charakter
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Text1 = InputBox("Alter: ", , "55")
        ' Cancel or an entry that is no number leaves the label as it is.
        If Not IsNumeric(Text1) Then Exit Sub
        ' The numeric text is converted to Integer for Alter, so the default "55" yields "Ich bin
        ' 55 und habe fertig".
        Label1.Text = Typ(Text1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Text2 = InputBox("Charakter: ", , "nichts")
        ' The skipped first argument makes Alter 99.
        Label1.Text = Typ(, Text2)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Text1 = InputBox("Alter: ", , "11")
        If Not IsNumeric(Text1) Then Exit Sub
        Text2 = InputBox("Charakter: ", , "noch viel vor")
        Label1.Text = Typ(Text1, Text2)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both defaults apply: "Ich bin 99 und habe fertig".
        Label1.Text = Typ()
    End Sub
End Class
