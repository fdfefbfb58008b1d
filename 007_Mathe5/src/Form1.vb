''' <summary>
''' Solves the simple interest relation Zinsen = Kapital * Prozent / 100 for whichever of the three
''' values the user leaves at zero. Form1 passes the text box strings into one shared Zins instance
''' through the setters. It records which boxes read exactly "0" as a digit-weighted sum in Modus,
''' then calls the matching getter and writes the result back into that box.
''' </summary>
Public Class Zins
    Private Kapital As Single
    Private Prozent As Single
    Private Zinsen As Single

    Sub SetKapital(Txt As String)
        Kapital = Txt
    End Sub
    Sub SetProzent(Txt As String)
        Prozent = Txt
    End Sub
    Sub SetZinsen(Txt As String)
        Zinsen = Txt
    End Sub

    Function GetKapital() As String
        ' Rearranged formula: Zinsen 50 and Prozent 5 give 50*100/5 = 1000.
        Kapital = Zinsen * 100 / Prozent
        Return Kapital
    End Function

    Function GetProzent() As String
        Prozent = Zinsen * 100 / Kapital
        Return Prozent
    End Function

    Function GetZinsen() As String
        Zinsen = Kapital * Prozent / 100
        Return Zinsen
    End Function

End Class
Public Class Form1
    Private Shared Zins1 As Zins
    Private Shared Modus As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SetZero()
        Label4.Text = "Setze nur die gesuchte Größe auf 0!"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not (IsNumeric(TextBox1.Text) And IsNumeric(TextBox2.Text) And IsNumeric(TextBox3.Text)) Then
            Label4.Text = "Quatsch!"
            Exit Sub
        End If
        Label4.Text = "Das ist das Ergebnis:"

        Zins1.SetKapital(TextBox1.Text)
        ' Only the exact text "0" counts as the unknown, so "0.0" passes IsNumeric but adds
        ' nothing.
        If TextBox1.Text = "0" Then
            ' Each box adds its own decimal digit (1, 10, 100), so exactly one zero yields 1, 10
            ' or 100, while zeros in Kapital and Zinsen give 101 and fall to Case Else.
            Modus += 1
        End If
        Zins1.SetProzent(TextBox2.Text)
        If TextBox2.Text = "0" Then
            Modus += 10
        End If
        Zins1.SetZinsen(TextBox3.Text)
        If TextBox3.Text = "0" Then
            Modus += 100
        End If

        Select Case Modus
            Case 1
                TextBox1.Text = Zins1.GetKapital()
            Case 10
                TextBox2.Text = Zins1.GetProzent()
            Case 100
                TextBox3.Text = Zins1.GetZinsen()
            Case Else
                Label4.Text = "Keine oder zu viele Nullen!"
        End Select
        ' Reset so the next click counts zeros from scratch.
        Modus = 0
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Zins1 = New Zins
        SetZero()
    End Sub

    Private Sub SetZero()
        Zins1.SetKapital("0")
        Zins1.SetProzent("0")
        Zins1.SetZinsen("0")

        TextBox1.Text = "0"
        TextBox2.Text = "0"
        TextBox3.Text = "0"

        Modus = 0
    End Sub
End Class
