Imports System.Diagnostics

''' <summary>
''' This class gets no comment here, so the notes start at the helper below.
''' </summary>
Public Class Basic1Tests

    ''' <summary>Runs the built console program with the answers on its standard input.</summary>
    Private Shared Function Run(input As String) As String
        ' Runs Basic1.exe under mono with no shell and both standard streams redirected, so the
        ' test can supply the typed answers and capture everything printed.
        Dim start As New ProcessStartInfo("mono", "Basic1.exe") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using p = Process.Start(start)
            p.StandardInput.Write(input)
            p.StandardInput.Close()
            ' Output is read to the end before waiting for exit, so a full output pipe cannot
            ' stall the program while the test waits; the wait gives up after 20 seconds.
            Dim output = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(20000))
            Return output.Replace(vbCrLf, vbLf)
        End Using
    End Function

    <Fact>
    Sub AsksUntilGutOrSchlecht()
        ' The capitalised Gut and na ja each bring the question back; only the lowercase gut, on
        ' the third prompt, gets the happy reply.
        Assert.Equal("Hallo!" & vbLf & "Wie geht es?" & vbLf & "Wie geht es?" & vbLf & "Wie geht es?" & vbLf &
                     "Das freut mich!" & vbLf, Run("Gut" & vbLf & "na ja" & vbLf & "gut" & vbLf & "x"))
        Assert.EndsWith("Wie geht es?" & vbLf & "Das tut mir Leid!" & vbLf, Run("schlecht" & vbLf & "x"))
    End Sub

End Class
