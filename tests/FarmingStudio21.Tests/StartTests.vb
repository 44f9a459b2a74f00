<Collection("App")>
Public Class StartTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub ProgramStartsThroughItsOwnStartAndShowsTheMainWindow()
        Assert.True(App.UI(Function() App.Main.Visible))
        Assert.Equal("ModStudio Öffnen", App.UI(Function() App.Main.Button19.Text))
        Assert.Equal(App.MyGames, App.UI(Function() App.Main.MetroTextbox32.Text))
    End Sub
End Class
