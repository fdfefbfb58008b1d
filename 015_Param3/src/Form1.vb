''' <summary>
''' Asks for an age and up to six traits through input boxes, then shows them joined into one
''' sentence in Label1.
''' </summary>
Public Class Form1
    Private Shared Text1 As String
    Private Shared Text2(5) As String

    Public Function Typ(ByVal Alter As Integer, ByVal ParamArray Charakter() As String) As String
        Dim Erz As String = "", Index As Integer
        For Index = 0 To UBound(Charakter)
            Erz = Erz & Charakter(Index) & " "
        Next
        Return "Ich bin " & Alter & " und habe das: " & Erz
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Text1 = InputBox("Alter: ", , "11")
        If Not IsNumeric(Text1) Then Exit Sub
        Dim i As Integer = -1
        ReDim Text2(5)
        Do
            i += 1
            Text2(i) = InputBox("Charakter: ")
        Loop Until (Text2(i) = "" Or i >= 5)

        ' All six slots go to the ParamArray, so empty slots still add spaces.
        Label1.Text = Typ(Text1, Text2)
    End Sub
End Class
