Public Class Form1

    'Static to keep data by calling variables in other methodes
    Private Shared Text1, Text2 As String

    ''' <summary>
    ''' ByVal swaps only local copies, so the caller's variables never change.
    ''' </summary>
    Public Sub ExChange1(ByVal x As String, ByVal y As String)

        Dim z As String = x
        x = y
        y = z

    End Sub

    ''' <summary>
    ''' ByRef binds x and y to Text1 and Text2, so the swap reaches the fields: "Hallo", "Hoppla"
    ''' becomes "Hoppla", "Hallo".
    ''' </summary>
    Public Sub ExChange2(ByRef x As String, ByRef y As String)

        Dim z As String = x
        x = y
        y = z

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Cancel returns an empty string, clearing that text.
        Text1 = InputBox("1. String", "Bestätigen oder NEU", "Hallo")
        Text2 = InputBox("2. String", "Bestätigen oder NEU", "Hoppla")

        ' Begin --> Not necessary, but nice to see in Debug mode
        Label1.Text = Text1
        Label2.Text = Text2
        ' End

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ExChange1(Text1, Text2)

        ' Begin --> Not necessary, but nice to see in Debug mode
        Label1.Text = Text1
        Label2.Text = Text2
        ' End

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ExChange2(Text1, Text2)

        ' Begin --> Not necessary, but nice to see in Debug mode
        Label1.Text = Text1
        Label2.Text = Text2
        ' End

    End Sub
End Class
