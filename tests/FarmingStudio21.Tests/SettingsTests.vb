Imports FarmingStudio21

''' <summary>The settings page: paths, saving, the language list and the translation upload.</summary>
<Collection("App")>
Public Class SettingsTests
    Private ReadOnly App As App
    ''' <summary>
    ''' This is the program's default settings object, and it is shared by every test in the
    ''' collection, so each change is undone in a Finally block.
    ''' </summary>
    Private ReadOnly Settings As Global.FarmingStudio21.My.MySettings = Global.FarmingStudio21.My.MySettings.Default

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub TheFourPathButtonsSetTheirSettings()
        Dim other = App.Home & "/other"
        Directory.CreateDirectory(other)
        ' Empty files give the two file pickers real paths to return.
        File.WriteAllText(other & "/game.exe", "")
        File.WriteAllText(other & "/other.txt", "")
        Try
            App.FromHome(Function(f) f.Button6)
            ' Each pick waits for its setting, since the next click reuses the same dialog.
            Dim picks = {(App.Main.Button68, "", Function() Settings.mods), (App.Main.Button65, "", Function() Settings.FSXML),
                         (App.Main.Button60, "/game.exe", Function() Settings.exe), (App.Main.Button69, "/other.txt", Function() Settings.log)}
            ' Each pick holds the button, the file suffix to return (empty for a folder picker)
            ' and a getter for the setting that button must change.
            For Each pick In picks
                ' SelectedPath is set first, because a folder pick is answered with OK alone.
                App.UI(Sub() App.Main.ModDialog.SelectedPath = other)
                App.Post(Sub() pick.Item1.PerformClick())
                ' Folder picks pass no file name; file picks pass the full path, such as other &
                ' "/game.exe".
                App.Answer(DialogResult.OK, fileName:=If(pick.Item2 = "", Nothing, other & pick.Item2))
                ' For Button60 this waits until Settings.exe equals other & "/game.exe".
                App.WaitFor(Function() pick.Item3() = other & pick.Item2)
            Next
            Assert.Equal({other, other, other & "/game.exe", other & "/other.txt"}, {Settings.mods, Settings.FSXML, Settings.exe, Settings.log})
            ' The mods text box shows the folder that was just picked.
            Assert.Equal(other, App.UI(Function() App.Main.MetroTextbox32.Text))
        Finally
            ' The values restored here are those the other tests expect: mods and log under My
            ' Games, FSXML at App.Install, and /bin/true as the exe.
            Settings.mods = App.MyGames : Settings.FSXML = App.Install : Settings.exe = "/bin/true" : Settings.log = App.MyGames & "/log.txt"
        End Try
    End Sub

    <Fact>
    Public Sub SwitchingToEnglishAndSavingShowsEnglishEverywhere()
        App.FromHome(Function(f) f.Button6)
        Try
            App.UI(Sub()
                       App.Main.MetroTextbox54.Text = "Anna"
                       App.Main.MetroTextbox24.Text = "30"
                       ' With the switch unchecked, LSUCheck must be False once the settings are
                       ' saved.
                       App.Main.MetroSwitch1.Checked = False
                       App.Main.cb_language.SelectedItem = "English"
                       App.Main.Button61.PerformClick()
                   End Sub)
            Assert.Equal({"English", "Anna", "30"}, {Settings.lang, Settings.usrname, Settings.ASPEED})
            Assert.False(Settings.LSUCheck)
            Assert.Equal("Settings saved", App.Alert())
            Assert.Equal("Open ModStudio", App.UI(Function() App.Main.Button19.Text))
            ' FolderInfo is a form other than the main window, so its English button text shows
            ' that the change reaches other forms as well.
            Dim info = App.UI(Function() Global.FarmingStudio21.My.MyProject.Forms.FolderInfo)
            Assert.Equal("Create backup", App.UI(Function() info.Button3.Text))
            Dim names = App.UI(Function() New Global.FarmingStudio21.i18n().GetLanguages())
            ' Sorting makes the order irrelevant; exactly English and German must be found, so the
            ' Test and Windows files from other tests must already be deleted.
            Assert.Equal({"English", "German"}, names.OrderBy(Function(n) n))
        Finally
            App.UI(Sub()
                       App.Main.MetroSwitch1.Checked = True
                       ' German and the switch are restored so that later tests see the German
                       ' texts.
                       App.Main.cb_language.SelectedItem = "German"
                       App.Main.Button61.PerformClick()
                   End Sub)
        End Try
        Assert.Equal("ModStudio Öffnen", App.UI(Function() App.Main.Button19.Text))
    End Sub

    <Fact>
    Public Sub AKeyMissingFromTheFileIsAppendedToIt()
        Dim locale = Application.StartupPath & "/Locale/"
        ' The file is split on CR, the separator it is joined with again, and the SS_News_lbl line
        ' is left out.
        Dim lines = File.ReadAllText(locale & "German.lng").Split(ChrW(13)).Where(Function(l) Not l.StartsWith("SS_News_lbl=")).ToArray()
        File.WriteAllText(locale & "Test.lng", String.Join(vbCr, lines))
        Try
            App.UI(Sub()
                       App.Main.cb_language.Items.Add("Test")
                       App.Main.cb_language.SelectedItem = "Test"
                   End Sub)
            ' A key missing from the file shows the fallback text on its label.
            Assert.Equal("Text not translated", App.UI(Function() App.Main.Label18.Text))
            ' The missing key is appended after a CRLF, with the fallback text and a trailing
            ' space.
            Assert.EndsWith(vbCrLf & "SS_News_lbl=Text not translated ", File.ReadAllText(locale & "Test.lng"))
        Finally
            App.UI(Sub()
                       App.Main.cb_language.SelectedItem = "German"
                       App.Main.cb_language.Items.Remove("Test")
                   End Sub)
            File.Delete(locale & "Test.lng")
        End Try
        ' Switching back brings the German text again, so German.lng itself was not changed.
        Assert.Equal("Neuigkeiten", App.UI(Function() App.Main.Label18.Text))
    End Sub

    <Fact>
    Public Sub ALanguageFileWithWindowsLineEndsLoadsWhole()
        Dim locale = Application.StartupPath & "/Locale/"
        ' A value holding "=", as a translator may write it.
        Dim lines = File.ReadAllText(locale & "German.lng").Split(ChrW(13)).Where(Function(l) l <> "").Select(Function(l) If(l.StartsWith("SS_News_lbl="), "SS_News_lbl=News = Neu", l))
        ' Joined with CRLF, so the file now has Windows line ends throughout.
        File.WriteAllText(locale & "Windows.lng", String.Join(vbCrLf, lines))
        Try
            App.UI(Sub()
                       App.Main.cb_language.Items.Add("Windows")
                       App.Main.cb_language.SelectedItem = "Windows"
                   End Sub)
            ' The label shows everything after the key's first "=", including the later " = ", and
            ' the CRLF does not cut the value.
            Assert.Equal("News = Neu", App.UI(Function() App.Main.Label18.Text))
        Finally
            App.UI(Sub()
                       App.Main.cb_language.SelectedItem = "German"
                       App.Main.cb_language.Items.Remove("Windows")
                   End Sub)
            File.Delete(locale & "Windows.lng")
        End Try
    End Sub

    <Fact>
    Public Sub AnOwnTranslationIsUploadedWithItsReport()
        Dim own = Application.StartupPath & "/Locale/Bairisch.lng"
        ' A one-line translation with no line end.
        File.WriteAllText(own, "SS_News_lbl=Neiigkeitn")
        Try
            App.FromHome(Function(f) f.Button6)
            App.Post(Sub() App.Main.Button81.PerformClick())
            ' The file dialog is answered with the translation's path.
            App.Answer(DialogResult.OK, fileName:=own)
            ' The upload is finished once the file appears under the server folder's uploads.
            App.WaitFor(Function() File.Exists(App.ServerFolder & "/uploads/Bairisch.lng"))
            ' The report that goes with the upload must contain Tester.
            Assert.Contains("Tester", File.ReadAllText(App.ServerFolder & "/uploads/sendlang_.txt"))
            ' The uploaded file must match the local one byte for byte.
            Assert.Equal("SS_News_lbl=Neiigkeitn", File.ReadAllText(App.ServerFolder & "/uploads/Bairisch.lng"))
        Finally
            File.Delete(own)
        End Try
    End Sub
End Class
