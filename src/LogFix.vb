Public Class LogFix
    Public SelectedItemLog As String
    Public LF_NoSuggestet As String
    Public LF_SelectEntry As String

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click, Button1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The program holds no list of fixes, so a handed-in line gets LF_NoSuggestet. Each Show
    ''' shows the line handed in last, also when the window is already open.
    ''' </summary>
    Public Shadows Sub Show()
        MyBase.Show()
        Label3.Text = SelectedItemLog
        If String.IsNullOrEmpty(SelectedItemLog) Then
            Label4.Text = LF_SelectEntry
        Else
            Label4.Text = LF_NoSuggestet
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        LogFixSendLog.Show()
    End Sub
End Class
