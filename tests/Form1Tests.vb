''' <summary>
''' Tests open a fresh, shown Form1 for each case, click its buttons by control name, and check
''' whether lblTest is visible. The expected behaviour: the label starts hidden, cmdTest shows it
''' and repeated clicks keep it shown, and cmdReset hides it.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm1() As Form
        Dim form As New Form1()
        ' Showing the form matters because a control's Visible reads false while its parent is
        ' hidden.
        form.Show()
        Return form
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal name As String)
        DirectCast(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact()> Public Sub StartOpensForm1WithLabelHidden()
        ' Confirms the program's entry point is declared in Form1.
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using form = ShownForm1()
            Assert.False(form.Controls("lblTest").Visible)
        End Using
    End Sub

    <Fact()> Public Sub TestShowsLabelAndKeepsItShown()
        Using form = ShownForm1()
            Click(form, "cmdTest")
            Assert.True(form.Controls("lblTest").Visible)
            Click(form, "cmdTest")
            Assert.True(form.Controls("lblTest").Visible)
        End Using
    End Sub

    <Fact()> Public Sub ResetHidesLabelAgain()
        Using form = ShownForm1()
            Click(form, "cmdTest")
            Click(form, "cmdReset")
            Assert.False(form.Controls("lblTest").Visible)
        End Using
    End Sub
End Class
