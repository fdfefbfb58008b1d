Module Module1

    Dim Antwort As String

    Sub Main()
        Console.WriteLine("Hallo!")
        ' Repeats the question until the answer is exactly "gut" or "schlecht", or the input ends.
        Do
            Console.WriteLine("Wie geht es?")
            Antwort = Console.ReadLine

            If Antwort = "gut" Then
                Console.WriteLine("Das freut mich!")
            End If

            If Antwort = "schlecht" Then
                Console.WriteLine("Das tut mir Leid!")
            End If

        Loop Until Antwort = "gut" Or Antwort = "schlecht" Or Antwort Is Nothing
        ' Waits for a key so the output stays visible.
        Console.ReadKey()
    End Sub

End Module
