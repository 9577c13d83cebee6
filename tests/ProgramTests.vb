' The program's two jobs, run as a person meets them: it starts through My.Application and
' opens Form1, and Form1's button answers with a month's days in a message box.
Public Class ProgramTests

    ' Starts a timer on this thread that, once a form of the given type is open, hands it to
    ' read and then closes it. It runs inside Main's message loop or a MsgBox's modal loop.
    Private Shared Function CloseWhenOpen(typeName As String, read As Action(Of Form)) As Timer
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.GetType().Name = typeName Then
                        timer.Stop()
                        read(open)
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Return timer
    End Function

    <Fact>
    Public Sub StartOpensForm1AndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Using timer = CloseWhenOpen("Form1", Sub(form) shown = form)
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        End Using
        Assert.IsType(Of Form1)(shown)
    End Sub

    <Theory>
    <InlineData("2", "February has 28 days")>
    <InlineData("Sep", "September has 30 days")>
    <InlineData("DeCEMber", "December has 31 days")>
    <InlineData("", "That is not a valid month")>
    <InlineData(" sep", "That is not a valid month")>
    Public Sub HowManyDaysAnswersInAMessageBox(typed As String, expected As String)
        Dim answer As String = Nothing
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox1").Text = typed
            Using timer = CloseWhenOpen("MessageBoxForm",
                    Sub(box) answer = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                CType(form.Controls("Button1"), Button).PerformClick()
            End Using
        End Using
        Assert.Equal(expected, answer)
    End Sub
End Class
