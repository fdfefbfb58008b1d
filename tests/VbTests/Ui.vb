Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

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
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

End Module
