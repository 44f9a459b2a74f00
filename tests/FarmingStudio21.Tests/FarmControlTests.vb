Imports FarmingStudio21

''' <summary>Farm Control: game.xml switches, reset, music files, streams and mod settings.</summary>
<Collection("App")>
Public Class FarmControlTests
    ''' <summary>
    ''' Given by xUnit through the constructor. Classes in the "App" collection run one after
    ''' another, so any file or setting a test changes is seen by the next test unless it is
    ''' restored.
    ''' </summary>
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub TheDebugSwitchShowsAfterReopeningWhatWasSet()
        ' The debug switch must start unchecked because game.xml is written with controls false.
        App.FromHome(Function(f) f.Button10)
        Assert.False(App.UI(Function() App.Main.MetroSwitch10.Checked))
        App.UI(Sub() App.Main.MetroSwitch10.Checked = True)
        ' Setting Checked writes game.xml at once. The assertion expects the capitalized text
        ' True.
        Assert.Contains("<controls>True</controls>", File.ReadAllText(App.MyGames & "/game.xml"))
        ' Reopening the page reloads the switch from game.xml, which shows the value was read back
        ' and not just kept in the control.
        App.FromHome(Function(f) f.Button10)
        Assert.True(App.UI(Function() App.Main.MetroSwitch10.Checked))
        ' Unchecks again so later tests open the page with the switch off.
        App.UI(Sub() App.Main.MetroSwitch10.Checked = False)
    End Sub

    <Fact>
    Public Sub SkipIntroWritesStartModeAndTheCommandLine()
        ' Gives the install folder a command line, so the test can check that skip-intro appends
        ' -restart to it.
        File.WriteAllText(App.Install & "/FarmingSimulator2019.xml", "<?xml version=""1.0"" encoding=""utf-8""?><settings><startup><cmdline>FarmingSimulator2019Game.exe -name FarmingSimulator2019</cmdline></startup></settings>")
        App.FromHome(Function(f) f.Button10)
        ' Posted rather than run through UI because the change raises a dialog, which the next
        ' Answer confirms with OK.
        App.Post(Sub() App.Main.MetroSwitch11.Checked = True)
        App.Answer(DialogResult.OK)
        Assert.Contains("<startMode>1</startMode>", File.ReadAllText(App.MyGames & "/game.xml"))
        Assert.Contains("-restart", File.ReadAllText(App.Install & "/FarmingSimulator2019.xml"))
        ' Turning the switch off brings startMode back to 0 after another OK dialog. Whether
        ' -restart is removed is not checked.
        App.Post(Sub() App.Main.MetroSwitch11.Checked = False)
        App.Answer(DialogResult.OK)
        Assert.Contains("<startMode>0</startMode>", File.ReadAllText(App.MyGames & "/game.xml"))
    End Sub

    <Fact>
    Public Sub MusicFilesAreListedAndAdded()
        ' One mp3 already sits in the music folder, while the second lies outside it and is picked
        ' through the file dialog.
        File.WriteAllText(App.MyGames & "/music/erstes.mp3", "mp3")
        Dim chosen = App.Home & "/zweites.mp3"
        File.WriteAllText(chosen, "mp3")
        App.FromHome(Function(f) f.Button10)
        App.UI(Sub()
                   App.Main.Button85.PerformClick()
                   App.Main.Button89.PerformClick()
               End Sub)
        ' Only the file already in the music folder is listed before anything is added.
        Assert.Equal({"erstes.mp3"}, App.UI(Function() App.Main.ListView5.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        App.Post(Sub() App.Main.Button87.PerformClick())
        ' The chosen file is copied into the music folder and the list grows to two. WaitFor is
        ' used because the refresh may finish after the dialog returns.
        App.Answer(DialogResult.OK, fileName:=chosen)
        App.WaitFor(Function() App.UI(Function() App.Main.ListView5.Items.Count) = 2)
        Assert.True(File.Exists(App.MyGames & "/music/zweites.mp3"))
    End Sub

    <Fact>
    Public Sub StreamsAreListedAndAddedThroughAddMusicWhenTheyAnswer()
        ' The radios file starts with one stream, so ListView7 shows one item.
        Dim radios = App.MyGames & "/music/streamingInternetRadios.xml"
        File.WriteAllText(radios, "<?xml version=""1.0"" encoding=""utf-8""?><streamingInternetRadios><streamingInternetRadio href=""http://radio.example/a.mp3""/></streamingInternetRadios>")
        App.FromHome(Function(f) f.Button10)
        App.UI(Sub() App.Main.Button86.PerformClick())
        Assert.Equal(1, App.UI(Function() App.Main.ListView7.Items.Count))
        ' The dead address is expected to fail the stream test. The live one points at a file the
        ' local server really serves.
        Dim dead = "http://127.0.0.1:9/dead.mp3"
        Dim live = App.ServerUrl & "FarmingStudio20/news1.vsr"
        ' Opens AddMusic from the stream page and adds url, tested or not.
        Dim addStream = Function(url As String, tested As Boolean)
                            App.UI(Sub() App.Main.Button94.PerformClick())
                            Dim form = App.Open(Of AddMusic)()
                            App.UI(Sub()
                                       form.MetroTextbox1.Text = url
                                       form.MetroChecker1.Checked = tested
                                       form.Button85.PerformClick()
                                   End Sub)
                            ' The form is returned so the dead-stream branch can close it, because
                            ' a failed test leaves AddMusic open.
                            Return form
                        End Function
        For Each url In {dead, live}
            Dim add = addStream(url, True)
            If url = dead Then
                ' A tested stream that does not answer only raises this alert, waited for up to 30
                ' seconds.
                App.WaitFor(Function() App.Alert() = "Der Stream Funktioniert nicht...", 30)
                App.UI(Sub() add.Close())
            Else
                ' A tested stream that answers is appended as the list's second item.
                App.WaitFor(Function() App.UI(Function() App.Main.ListView7.Items.Count) = 2, 30)
            End If
        Next
        ' The failed stream never reaches the file.
        Assert.DoesNotContain(dead, File.ReadAllText(radios))
        Assert.Equal(live, App.UI(Function() App.Main.ListView7.Items(1).Text))
        ' A stream added untested to a list without entries is kept too.
        File.WriteAllText(radios, "<?xml version=""1.0"" encoding=""utf-8""?><streamingInternetRadios/>")
        ' With tested False, no connection alert is awaited.
        addStream(live, False)
        Assert.Contains(live, File.ReadAllText(radios))
        ' The list is rebuilt from the now single-entry file, so it shows just one item.
        Assert.Equal(1, App.UI(Function() App.Main.ListView7.Items.Count))
    End Sub

    <Fact>
    Public Sub ModSettingsAreLoadedAndSavedBack()
        ' RealClock settings file. Textboxes 13, 12, 10 and 11 take color, fontSize, x and y, and
        ' MetroChecker4 takes isDynamic.
        File.WriteAllText(App.MyGames & "/modsSettings/realClock.xml", "<?xml version=""1.0"" encoding=""utf-8""?><RealClock><rendering color=""white"" fontSize=""0.015""/><position x=""0.5"" y=""0.98"" isDynamic=""true""/></RealClock>")
        App.FromHome(Function(f) f.Button10)
        App.UI(Sub() App.Main.Button38.PerformClick())
        Assert.Equal({"white", "0.015", "0.5", "0.98"}, App.UI(Function() {App.Main.MetroTextbox13.Text, App.Main.MetroTextbox12.Text, App.Main.MetroTextbox10.Text, App.Main.MetroTextbox11.Text}))
        Assert.True(App.UI(Function() App.Main.MetroChecker4.Checked))
        App.UI(Sub()
                   App.Main.MetroTextbox13.Text = "red"
                   ' Button59 writes the edited values back into realClock.xml. Only the color is
                   ' checked.
                   App.Main.Button59.PerformClick()
               End Sub)
        Assert.Contains("color=""red""", File.ReadAllText(App.MyGames & "/modsSettings/realClock.xml"))
        ' Button90 returns MetroTabControl2 to TabPage10.
        App.UI(Sub() App.Main.Button90.PerformClick())
        Assert.Same(App.UI(Function() App.Main.TabPage10), App.UI(Function() App.Main.MetroTabControl2.SelectedTab))
    End Sub

    <Fact>
    Public Sub FarmingPlayPutsAndRemovesTheDesktopShortcut()
        ' The shortcut is read as text, and the test expects it to name TargetPath and
        ' FarmingPlay.exe.
        Dim shortcut = App.Home & "/Desktop/FarmingPlay.lnk"
        App.FromHome(Function(f) f.Button10)
        App.UI(Sub() App.Main.MetroSwitch9.Checked = True)
        Assert.Contains("TargetPath=", File.ReadAllText(shortcut))
        Assert.Contains("FarmingPlay.exe", File.ReadAllText(shortcut))
        App.UI(Sub() App.Main.MetroSwitch9.Checked = False)
        ' Switching off removes the shortcut file.
        Assert.False(File.Exists(shortcut))
    End Sub

    <Fact>
    Public Sub ResetDeletesTheGamesSettingsAfterTwoYes()
        ' Saves the three files before the reset deletes them, so Finally can restore them for the
        ' rest of the collection.
        Dim keep = {"game.xml", "gameSettings.xml", "log.txt"}.ToDictionary(Function(n) n, Function(n) File.ReadAllText(App.MyGames & "/" & n))
        Try
            App.FromHome(Function(f) f.Button10)
            App.Post(Sub() App.Main.Button15.PerformClick())
            ' The reset asks twice, and both dialogs must be answered Yes before any file is
            ' deleted.
            App.Answer(DialogResult.Yes)
            App.Answer(DialogResult.Yes)
            ' Deletion may finish after the second answer returns, so the test polls for it.
            App.WaitFor(Function() Not File.Exists(App.MyGames & "/game.xml"))
            Assert.False(File.Exists(App.MyGames & "/gameSettings.xml"))
            Assert.False(File.Exists(App.MyGames & "/log.txt"))
        Finally
            ' Runs even when an assertion fails, writing the saved contents back.
            For Each pair In keep
                File.WriteAllText(App.MyGames & "/" & pair.Key, pair.Value)
            Next
        End Try
    End Sub
End Class
