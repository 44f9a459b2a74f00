Imports FarmingStudio21

''' <summary>The SaveControl page: summaries, SaveGInfo and backups.</summary>
<Collection("App")>
Public Class SaveControlTests
    ''' <summary>
    ''' The App object shared by the "App" collection, handed in through the constructor; every step
    ''' below reaches the program's forms through it.
    ''' </summary>
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub SaveControlOpensFromHomeWithTheSummariesAndGoesBack()
        ' The test starts from TabPage1, so the later check that Button99 leads back to TabPage1
        ' does not depend on which tab an earlier test left open.
        App.UI(Sub() App.Main.MetroTabControl1.SelectTab(App.Main.TabPage1))
        Assert.True(App.UI(Function() App.Main.Button98.Visible))
        App.FromHome(Function(f) f.Button98)
        Assert.Same(App.UI(Function() App.Main.TabPage17), App.UI(Function() App.Main.MetroTabControl1.SelectedTab))
        Assert.Equal({"Hof 1 ( Tag 3 )", "Neue Fahrzeuge: 100", "Kontostand: 120000 | Kredit: 0", "Hof 2 ( Tag 3 )"},
                     App.UI(Function() {App.Main.Label200.Text, App.Main.Label214.Text, App.Main.Label363.Text, App.Main.Label222.Text}))
        App.UI(Sub() App.Main.Button99.PerformClick())
        Assert.Same(App.UI(Function() App.Main.TabPage1), App.UI(Function() App.Main.MetroTabControl1.SelectedTab))
    End Sub

    <Fact>
    Public Sub VerwaltenOfSavegame2ShowsItsFigures()
        App.FromHome(Function(f) f.Button98)
        App.UI(Sub() App.Main.Button104.PerformClick())
        Dim info = App.Open(Of SaveGInfo)()
        Assert.Equal({"savegame2", "Hof 2", "Bauer", "Ravenport", "120000", "95.5", "2026-12-01"},
                     App.UI(Function() {info.Label1.Text, info.Label8.Text, info.Label9.Text, info.Label10.Text, info.Label11.Text, info.Label12.Text, info.Label13.Text}))
        App.UI(Sub() info.Button11.PerformClick())
    End Sub

    <Fact>
    Public Sub BackupZipsTheSavegame()
        App.FromHome(Function(f) f.Button98)
        App.UI(Sub() App.Main.Button100.PerformClick())
        ' Single fails if the folder holds no zip or more than one, so this backup has to be the
        ' first one made for savegame1 under App.Home.
        Dim zip = Directory.GetFiles(App.Home & "/FarmingStudio21/SGBackup/savegame1").Single()
        ' The expected name is savegame1_, then two two-digit fields and a four-digit field joined
        ' by underscores, a space, three two-digit fields joined by underscores, and .zip; the
        ' name has no slashes or colons.
        Assert.Matches("savegame1_\d\d_\d\d_\d{4} \d\d_\d\d_\d\d\.zip$", zip)
        Using archive = Ionic.Zip.ZipFile.Read(zip)
            Assert.Contains("careerSavegame.xml", archive.EntryFileNames)
        End Using
        ' Where the date is written with slashes, they must not become folders.
        App.UI(Sub()
                   ' en-US writes the time with an AM or PM designator, so the second backup's
                   ' name ends in "AM.zip" or "PM.zip", which is what the check below looks for.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                   App.Main.Button100.PerformClick()
               End Sub)
        ' Contains with a predicate passes when any file matches, since the first zip is still in
        ' the folder.
        Assert.Contains(Directory.GetFiles(App.Home & "/FarmingStudio21/SGBackup/savegame1"), Function(f) f.EndsWith("M.zip"))
    End Sub
End Class
