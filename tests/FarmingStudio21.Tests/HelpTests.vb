''' <summary>The help page's feedback.</summary>
<Collection("App")>
Public Class HelpTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub FeedbackIsCountedRefusedWhenShortAndSentWhenLong()
        App.FromHome(Function(f) f.Button32)
        App.UI(Sub() App.Main.MetroTextbox65.Text = "zu kurz")
        ' The counter shows "100/7" for the seven-character "zu kurz".
        Assert.Equal("100/7", App.UI(Function() App.Main.Label195.Text))
        App.Post(Sub() App.Main.Button84.PerformClick())
        Assert.Contains("Der Text ist zu kurz", App.Answer(DialogResult.OK))
        ' 101 characters is over the length the counter asks for, so this text is sent.
        Dim text = New String("x"c, 101)
        App.UI(Sub()
                   App.Main.MetroTextbox65.Text = text
                   App.Main.Button84.PerformClick()
               End Sub)
        ' Exactly one feedback_*.txt must reach the server's uploads folder, and it holds
        ' "Feedback: " followed by the text.
        Dim sent = Directory.GetFiles(App.ServerFolder & "/uploads", "feedback_*.txt").Single()
        Assert.Contains("Feedback: " & text, File.ReadAllText(sent))
        Assert.Equal("Danke für das Senden!", App.Alert())
        ' No local feedback_ file may remain in the app's home folder after sending.
        Assert.Empty(Directory.GetFiles(App.Home & "/FarmingStudio21", "feedback_*"))
    End Sub
End Class
