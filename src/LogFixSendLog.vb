Public Class LogFixSendLog
    Public ThxForSendLog As String

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button11.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Sends the game's log to the report address the way Form1 sends its other reports.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Form1.client.Headers.Add("Content-Type", "binary/octet-stream")
            Form1.client.UploadFile(My.Settings.ReportServer & "FarmingStudio20/bug/report.php", "POST", My.Settings.log)
            Form1.MetroAlert1.DefaultText = ThxForSendLog
            Form1.MetroAlert1.Show()
            Me.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
