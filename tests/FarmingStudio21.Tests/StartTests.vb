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

''' <summary>The borderless window and the hidden console.</summary>
<Collection("App")>
Public Class WindowTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub DraggingTheHeaderMovesTheWindow()
        Dim before = App.UI(Function() App.Main.Location)
        App.UI(Sub()
                   Raise(App.Main.Panel3, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
                   Raise(App.Main.Panel3, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 25, 0))
                   Raise(App.Main.Panel3, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 40, 25, 0))
               End Sub)
        Assert.Equal(New Point(before.X + 30, before.Y + 20), App.UI(Function() App.Main.Location))
    End Sub

    <Fact>
    Public Sub TheConsoleAddsATypedLineOnEnter()
        Dim console = App.UI(Function() Global.FarmingStudio21.My.MyProject.Forms.KonsoleDB)
        App.UI(Sub()
                   console.Show()
                   console.MetroTextbox1.Text = "hallo"
                   Raise(console.MetroTextbox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
               End Sub)
        Assert.Equal("hallo", App.UI(Function() console.ListView1.Items(0).Text))
        App.UI(Sub() console.Hide())
    End Sub
End Class
