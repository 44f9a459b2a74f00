Imports FarmingStudio21

''' <summary>The first-run setup (InstallFS).</summary>
<Collection("App")>
Public Class WizardTests
    ''' <summary>
    ''' Shared per collection "App" through constructor injection, so every test here drives the
    ''' same running application and its UI thread.
    ''' </summary>
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub ANewUserGoesThroughTheWizardToTheMainWindowWithItsProfileAndTheSetupAgainKeepsIt()
        Dim home = App.Home & "/newuser"
        Dim myGames = home & "/My Games/FarmingSimulator2019", install = home & "/game", mods = home & "/mods"
        Data.MakeMyGames(myGames)
        Directory.CreateDirectory(install)
        Directory.CreateDirectory(mods)
        ' A second mods folder, given the suffix 2, so the profile list can show the setup's later
        ' entry apart from the first.
        Directory.CreateDirectory(mods & "2")
        Using map As New Ionic.Zip.ZipFile()
            map.AddEntry("modDesc.xml", "<modDesc descVersion=""43""><maps><map id=""Hof""><title><en>Hofkarte</en></title></map></maps></modDesc>")
            map.Save(mods & "/FS19_Hofkarte.zip")
        End Using
        Dim result = home & "/result.txt"
        ' Runs the test assembly as its own mono process, with each argument quoted; HOME points
        ' at the fake home so the profile file is written under it.
        Dim start As New ProcessStartInfo("mono", String.Join(" ", {App.Bin & "FarmingStudio21.Tests.exe", result, myGames, install, mods}.Select(Function(a) """" & a & """"))) With {.UseShellExecute = False}
        start.EnvironmentVariables("HOME") = home
        Process.Start(start)
        ' Polls until the child writes "done" as its last line, giving up after 300.
        App.WaitFor(Function() File.Exists(result) AndAlso File.ReadAllLines(result).Last() = "done", 300)
        Dim shown = File.ReadAllLines(result)
        Assert.Equal({"Standard Mods", myGames, install, "steam://rungameid/787860", myGames & "\log.txt", "Neuer Bauer"}, shown.Take(6))
        Assert.Contains("Diese Funktion wird noch nicht Unterstützt...", shown(7))
        ' The setup again comes up above the main window.
        Assert.Equal("InstallFS", shown(shown.Length - 3))
        ' The setup again puts its profile first and keeps the earlier one once.
        Dim profiles As New List(Of String)
        ' Each record is six length-prefixed strings, of which only the first two are compared.
        Using reader As New BinaryReader(File.OpenRead(home & "/FarmingStudio21/ModFolder/Mod_path.fs"))
            While reader.BaseStream.Position < reader.BaseStream.Length
                ' ToList forces all six reads, so the stream moves past the whole record even
                ' though Take keeps just two.
                profiles.Add(String.Join("|", Enumerable.Range(0, 6).Select(Function(i) reader.ReadString()).ToList().Take(2)))
            End While
        End Using
        ' Expects the later setup's mods2 profile first, then the first run's mods profile exactly
        ' once.
        Assert.Equal({"Standard Mods|" & mods & "2", "Standard Mods|" & mods}, profiles)
    End Sub

    <Fact>
    Public Sub AnEmptyFieldStopsAtItsPage()
        Dim setup = App.UI(Function() Global.FarmingStudio21.My.MyProject.Forms.InstallFS)
        App.UI(Sub()
                   setup.Show()
                   setup.Button25.PerformClick()
                   setup.MetroTextbox1.Text = ""
               End Sub)
        Assert.Same(App.UI(Function() setup.TabPage2), App.UI(Function() setup.MetroTabControl1.SelectedTab))
        ' Posted rather than run through UI, because the click raises a dialog that App.Answer
        ' closes with OK and returns the text of.
        App.Post(Sub() setup.Button1.PerformClick())
        Assert.Contains("Bitte fülle alle Felder aus.", App.Answer(DialogResult.OK))
        ' After the warning the wizard still shows TabPage2.
        Assert.Same(App.UI(Function() setup.TabPage2), App.UI(Function() setup.MetroTabControl1.SelectedTab))
        App.UI(Sub() setup.Hide())
    End Sub
End Class
