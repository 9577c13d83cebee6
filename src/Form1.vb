''' <summary>
''' Shows how many days a month has when Button1 is clicked, accepting the month in TextBox1 as a
''' number from 1 to 12, a three-letter abbreviation or the full name.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Month As String
        ' Lowercasing makes the match case-insensitive, so "JAN" and "January" both reach the
        ' first branch, but surrounding spaces are kept, so " jan" does not match.
        Month = TextBox1.Text.ToLower()

        ' Only exact strings match, so "01" falls through to the invalid-month message.
        If Month = "1" Or Month = "jan" Or Month = "january" Then
            MsgBox("January has 31 days")
        ElseIf Month = "2" Or Month = "feb" Or Month = "february" Then
            MsgBox("February has 28 days")
        ElseIf Month = "3" Or Month = "mar" Or Month = "march" Then
            MsgBox("March has 31 days")
        ElseIf Month = "4" Or Month = "apr" Or Month = "april" Then
            MsgBox("April has 30 days")
        ElseIf Month = "5" Or Month = "may" Then
            MsgBox("May has 31 days")
        ElseIf Month = "6" Or Month = "jun" Or Month = "june" Then
            MsgBox("June has 30 days")
        ElseIf Month = "7" Or Month = "jul" Or Month = "july" Then
            MsgBox("July has 31 days")
        ElseIf Month = "8" Or Month = "aug" Or Month = "august" Then
            MsgBox("August has 31 days")
        ElseIf Month = "9" Or Month = "sep" Or Month = "september" Then
            MsgBox("September has 30 days")
        ElseIf Month = "10" Or Month = "oct" Or Month = "october" Then
            MsgBox("October has 31 days")
        ElseIf Month = "11" Or Month = "nov" Or Month = "november" Then
            MsgBox("November has 30 days")
        ElseIf Month = "12" Or Month = "dec" Or Month = "december" Then
            MsgBox("December has 31 days")
        Else
            ' Empty input also ends here.
            MsgBox("That is not a valid month")
        End If
    End Sub
End Class
