<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a program's form as a user would: shown, so that its Load runs, and clicked.
''' </summary>
Module Ui

    Function Shown(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The control with this text, searched through all the form's containers.</summary>
    Function ByText(parent As Control, text As String) As Control
        For Each c As Control In parent.Controls
            If c.Text = text Then Return c
            Dim inner = ByText(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Sub Click(parent As Control, text As String)
        Dim c = ByText(parent, text)
        Assert.NotNull(c)
        If TypeOf c Is Button Then
            DirectCast(c, Button).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>What the screen shows of the control's client area, as painted so far.</summary>
    Function Screenshot(c As Control) As Bitmap
        Dim shot As New Bitmap(c.ClientSize.Width, c.ClientSize.Height)
        Using g = Graphics.FromImage(shot)
            g.CopyFromScreen(c.PointToScreen(Point.Empty), Point.Empty, shot.Size)
        End Using
        Return shot
    End Function

    ''' <summary>
    ''' Lays the files of NNN_Name/data/, which stands for drive c:\, into the current folder under
    ''' the one file name that their Windows path is on Linux, as the README's start command does.
    ''' </summary>
    Sub LayOut(program As String)
        Dim top = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(top, "Programme.slnx"))
            top = IO.Path.GetDirectoryName(top.TrimEnd("/"c))
        Loop
        Dim data = IO.Path.Combine(top, program, "data")
        For Each file In IO.Directory.GetFiles(data, "*", IO.SearchOption.AllDirectories)
            IO.File.Copy(file, "c:" & file.Substring(data.Length).Replace("/", "\"), True)
        Next
    End Sub

    Private ReadOnly Answers As New Queue(Of String)
    Private WithEvents Answerer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Answers the dialogs that the next click opens, one answer each, from a timer started before
    ''' the click, as a user would: the answer goes into the dialog's text box and OK is pressed;
    ''' Nothing presses Cancel. Answers left over from an earlier call are dropped.
    ''' </summary>
    Sub Answer(ParamArray replies As String())
        Answers.Clear()
        For Each reply In replies
            Answers.Enqueue(reply)
        Next
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick() Handles Answerer.Tick
        For Each dialog As Form In Application.OpenForms
            If Not dialog.Modal OrElse Answers.Count = 0 Then Continue For
            Dim reply = Answers.Dequeue()
            If reply Is Nothing Then
                dialog.CancelButton.PerformClick()
            Else
                dialog.Controls.OfType(Of TextBox)().First().Text = reply
                dialog.AcceptButton.PerformClick()
            End If
            Return
        Next
        If Answers.Count = 0 Then Answerer.Stop()
    End Sub

End Module
