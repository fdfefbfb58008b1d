''' <summary>
''' Shows the difference between passing arguments by value and by reference, using swap overloads
''' for String, Single and Integer. Button1 fills the shared fields from input boxes, Button2 swaps
''' them through the ByVal versions and Button3 through the ByRef versions, and each then writes the
''' fields into the two labels. Only the ByRef swap leaves a visible change. Button4 flips the
''' shared Modus flag, which picks whether the buttons work on the string fields or the number
''' fields.
''' </summary>
Public Class Form1
    Shared Text1, Text2 As String
    Shared Zahl1, Zahl2 As Single
    Shared Modus As Boolean = True
    Public Sub ExChange1(ByVal x As String, ByVal y As String)
        'Call By Value kein Reset
        Dim z As String
        ' The swap only touches the local copies, so the caller's fields stay unchanged.
        z = x : x = y : y = z
    End Sub
    Public Sub ExChange2(ByRef x As String, ByRef y As String)
        'Call By Reference Reset
        Dim z As String
        ' x and y stand for the caller's variables, so this swap writes back to the passed fields.
        z = x : x = y : y = z
    End Sub
    Public Sub ExChange1(ByVal x As Single, ByVal y As Single)
        Dim z As Single
        z = x : x = y : y = z
    End Sub
    Public Sub ExChange2(ByRef x As Single, ByRef y As Single)
        Dim z As Single
        z = x : x = y : y = z
    End Sub

    Public Sub ExChange1(ByVal x As Integer, ByVal y As Integer)
        Dim z As Integer
        z = x : x = y : y = z
    End Sub
    Public Sub ExChange2(ByRef x As Integer, ByRef y As Integer)
        Dim z As Integer
        z = x : x = y : y = z
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Modus Then
            Text1 = InputBox("1. String", "Bestätigen oder NEU", "Hallo")
            Text2 = InputBox("2. String", "Bestätigen oder NEU", "Hoppla")
            Label1.Text = Text1
            Label2.Text = Text2
        Else
            ' Cancel or text that is no number in either box leaves both numbers as they were.
            Dim Eingabe1 As String = InputBox("1. Zahl", "Bestätigen oder NEU", "0")
            Dim Eingabe2 As String = InputBox("2. Zahl", "Bestätigen oder NEU", "1")
            If Not (IsNumeric(Eingabe1) And IsNumeric(Eingabe2)) Then Exit Sub
            ' Reached only when both strings passed IsNumeric. The String is converted implicitly
            ' to Single.
            Zahl1 = Eingabe1
            Zahl2 = Eingabe2
            Label1.Text = Zahl1
            Label2.Text = Zahl2
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Modus Then
            ExChange1(Text1, Text2)
            Label1.Text = Text1
            Label2.Text = Text2
        Else
            ' Since Zahl1 and Zahl2 are Single, overload resolution picks the Single version.
            ExChange1(Zahl1, Zahl2)
            Label1.Text = Zahl1
            Label2.Text = Zahl2
        End If
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Modus Then
            ExChange2(Text1, Text2)
            Label1.Text = Text1
            Label2.Text = Text2
        Else
            ExChange2(Zahl1, Zahl2)
            Label1.Text = Zahl1
            Label2.Text = Zahl2
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The labels keep their old values until Button1 loads new ones for the new mode.
        Modus = Not Modus
        If Modus Then
            ' The caption names the mode that is now active.
            Button4.Text = "Strings"
        Else
            Button4.Text = "Zahlen"
        End If
    End Sub
End Class
