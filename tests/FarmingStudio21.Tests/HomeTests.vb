''' <summary>The home page's version and service states, news and SPIELEN against the stand-ins.</summary>
<Collection("App")>
Public Class HomeTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub CheckUpdateTellsCurrentFromUpdateFoundAgainstTheServer()
        App.UI(Sub() App.Main.CheckUpdate())
        Assert.Equal("Operational", App.UI(Function() App.Main.Label153.Text))
        Assert.Equal("Operational", App.UI(Function() App.Main.Label164.Text))
        ' A higher build number and game version on the server turn both labels to UPDATE and show
        ' Label188.
        File.WriteAllText(App.ServerFolder & "/FarmingStudio21/Version.vsr", "19")
        File.WriteAllText(App.ServerFolder & "/FarmingStudio21/GameVersion.vsr", "1.8.0.0")
        Try
            App.UI(Sub() App.Main.CheckUpdate())
            Assert.Equal("UPDATE", App.UI(Function() App.Main.Label153.Text))
            Assert.Equal("UPDATE", App.UI(Function() App.Main.Label164.Text))
            Assert.True(App.UI(Function() App.Main.Label188.Visible))
        Finally
            ' Restores the values MakeServer wrote, so later CheckUpdate calls find no update.
            File.WriteAllText(App.ServerFolder & "/FarmingStudio21/Version.vsr", "18")
            File.WriteAllText(App.ServerFolder & "/FarmingStudio21/GameVersion.vsr", "1.7.1.0")
        End Try
    End Sub

    <Fact>
    Public Sub NewsAndServiceStatesComeFromTheServerAndFailWithoutIt()
        ' The timer handler is called directly. Only the "Neuigkeit " prefix is checked, so
        ' whichever of the three news files is shown passes.
        App.UI(Sub() App.Main.UpdateTimerHandler())
        Assert.StartsWith("Neuigkeit ", App.UI(Function() App.Main.RichTextBox2.Text))
        Assert.Equal("Danke an alle Spender", App.UI(Function() App.Main.RichTextBox1.Text))
        Assert.Equal({"Operational", "Maintenance", "Not Operational"}, App.UI(Function() {App.Main.Label5.Text, App.Main.Label6.Text, App.Main.Label8.Text}))
        Dim settings = Global.FarmingStudio21.My.MySettings.Default
        ' Points the setting at an address expected to fail. The news then shows the error text,
        ' and Label6 reads Not Operational.
        settings.UpdateServer = "http://127.0.0.1:9/"
        Try
            App.UI(Sub() App.Main.UpdateTimerHandler())
            Assert.Equal("Fehler beim Abrufen der Daten...", App.UI(Function() App.Main.RichTextBox2.Text))
            Assert.Equal("Not Operational", App.UI(Function() App.Main.Label6.Text))
        Finally
            ' Restored in Finally so later tests reach the server again.
            settings.UpdateServer = App.ServerUrl
        End Try
    End Sub

    <Fact>
    Public Sub SpielenWritesTheOverrideAndStartsTheGame()
        Dim game = App.Bin & "FarmingSimulator2019.exe"
        Dim record = App.Bin & "started.txt"
        ' The game exe in the test folder writes started.txt when run. The old record is deleted
        ' first so WaitFor cannot see a stale file.
        File.Delete(record)
        Global.FarmingStudio21.My.MySettings.Default.exe = game
        App.UI(Sub()
                   App.Main.ListView2.Items.Clear()
                   App.Main.ListView2.Items.Add("Profil").SubItems.AddRange({App.Mods, "", "", "", ""})
                   ' ReloadFolder fills MetroComboBox1 from ListView2, so index 0 is the profile
                   ' pointing at the mods folder.
                   App.Main.ReloadFolder()
                   App.Main.MetroComboBox1.SelectedIndex = 0
               End Sub)
        App.FromHome(Function(f) f.Button7)
        App.WaitFor(Function() File.Exists(record))
        ' Starting the game writes that profile's folder into the override and activates it with
        ' the capitalized text True.
        Assert.Contains("directory=""" & App.Mods & """", File.ReadAllText(App.MyGames & "/gameSettings.xml"))
        Assert.Contains("active=""True""", File.ReadAllText(App.MyGames & "/gameSettings.xml"))
    End Sub
End Class
