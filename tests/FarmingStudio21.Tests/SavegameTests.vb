''' <summary>Savegame Studio: loading a savegame, its farms and fill levels, and saving them back.</summary>
<Collection("App")>
Public Class SavegameTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub ASavegameLoadsAndSavesWithItsValuesKeptTheFillLevelAndEachFarmChanged()
        ' The savegame is built under App.Home, apart from the My Games folder that the other
        ' tests use.
        Dim folder = App.Home & "/studio/savegame1"
        Data.MakeSavegame(folder, "Studio Hof")
        ' The second farm is inserted before the closing tag, so farms.xml holds farms 1 and 2;
        ' its values come back below in the text boxes and in the saved file.
        File.WriteAllText(folder & "/farms.xml", File.ReadAllText(folder & "/farms.xml").Replace("</farms>", "<farm farmId=""2"" name=""Zweiter Betrieb"" color=""4"" loan=""5000"" loanAnnualInterestRate=""0.05"" money=""3000""/></farms>"))
        Dim settings = Global.FarmingStudio21.My.MySettings.Default
        ' The folder dialog opens at the My Games folder; here it opens at the savegame itself.
        settings.mods = folder
        ' Finally puts mods back to App.MyGames even if loading times out, because every test in
        ' the collection shares the settings object.
        Try
            App.FromHome(Function(f) f.Button1)
            App.Post(Sub() App.Main.Button9.PerformClick())
            ' The click is posted and the folder dialog is then answered with OK from this thread.
            App.Answer(DialogResult.OK)
            ' Loading counts as finished once the money box shows farm 1's 120000 and the item
            ' types include Vehicle.
            App.WaitFor(Function() App.UI(Function() App.Main.MetroTextbox45.Text = "120000" AndAlso App.Main.MetroComboBox21.Items.Contains("Vehicle")), 30)
        Finally
            settings.mods = App.MyGames
        End Try
        Assert.Equal({"Studio Hof", "1", "0", "0.04"}, App.UI(Function() {App.Main.MetroTextbox43.Text, App.Main.MetroTextbox47.Text, App.Main.MetroTextbox46.Text, App.Main.MetroTextbox44.Text}))
        Assert.Equal({"Studio Hof", "Bauer", "2", "3", "15", "2"}, App.UI(Function() {App.Main.MetroTextbox48.Text, App.Main.MetroTextbox49.Text, App.Main.MetroTextbox53.Text, App.Main.MetroTextbox52.Text, App.Main.MetroTextbox50.Text, App.Main.MetroTextbox51.Text}))
        ' The count, not just presence, is checked: SiloPlaceable must be listed exactly once.
        Assert.Equal(1, App.UI(Function() App.Main.MetroComboBox21.Items.Cast(Of Object).Count(Function(i) CStr(i) = "SiloPlaceable")))
        App.UI(Sub()
                   App.Main.Button29.PerformClick()
                   App.Main.MetroComboBox21.SelectedItem = "SiloPlaceable"
               End Sub)
        ' Cell 3 holds the fill type and cell 4, edited next, holds the fill level.
        Assert.Equal({"WHEAT", "BARLEY"}, App.UI(Function() App.Main.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(3).Value)).ToArray()))
        App.UI(Sub()
                   App.Main.DataGridView1.Rows(0).Cells(4).Value = "250"
                   App.Main.Button27.PerformClick()
               End Sub)
        Assert.Contains("fillType=""WHEAT"" fillLevel=""250""", File.ReadAllText(folder & "/items.xml"))
        ' BARLEY keeps its 50 while WHEAT becomes 250, so each grid row is written back to its own
        ' fill type.
        Assert.Contains("fillType=""BARLEY"" fillLevel=""50""", File.ReadAllText(folder & "/items.xml"))
        Dim career = File.ReadAllText(folder & "/careerSavegame.xml")
        ' Saving the items must leave every field in careerSavegame.xml as it was loaded.
        For Each kept In {"<savegameName>Studio Hof</savegameName>", "<playerName>Bauer</playerName>", "<difficulty>2</difficulty>", "<economicDifficulty>3</economicDifficulty>", "<autoSaveInterval>15</autoSaveInterval>", "<dirtInterval>2</dirtInterval>"}
            Assert.Contains(kept, career)
        Next

        ' Farm 2's values go into farm 2, also when the list goes back to farm 1 (which saves too).
        App.UI(Sub() App.Main.MetroComboBox5.SelectedItem = "2")
        ' These are the attributes of the farm added at the top: name, color 4, loan 5000, rate
        ' 0.05, money 3000.
        Assert.Equal({"Zweiter Betrieb", "4", "5000", "0.05", "3000"}, App.UI(Function() {App.Main.MetroTextbox43.Text, App.Main.MetroTextbox47.Text, App.Main.MetroTextbox46.Text, App.Main.MetroTextbox44.Text, App.Main.MetroTextbox45.Text}))
        App.UI(Sub()
                   App.Main.MetroTextbox43.Text = "Neuer Betrieb"
                   App.Main.MetroTextbox45.Text = "777"
                   App.Main.Button25.PerformClick()
                   ' Going back to farm 1 also saves, so farm 2's edits must land in farm 2 and
                   ' not in farm 1.
                   App.Main.MetroComboBox5.SelectedItem = "1"
               End Sub)
        ' Each farm becomes one line of its attributes in a fixed order; farm 2 ends with the
        ' edited name and money 777, and farm 1 keeps its loaded values.
        Assert.Equal({"1 Studio Hof 1 0 0.04 120000", "2 Neuer Betrieb 4 5000 0.05 777"},
                     XDocument.Load(folder & "/farms.xml").Descendants("farm").Select(Function(f) String.Join(" ", {"farmId", "name", "color", "loan", "loanAnnualInterestRate", "money"}.Select(Function(a) f.Attribute(a).Value))))

        ' Another savegame comes with its own farm and item lists, and saving keeps its farm.
        Dim other = App.Home & "/studio/savegame2"
        Data.MakeSavegame(other, "Zweiter Hof")
        settings.mods = other
        Try
            App.Post(Sub() App.Main.Button9.PerformClick())
            App.Answer(DialogResult.OK)
            App.WaitFor(Function() App.UI(Function() App.Main.MetroTextbox48.Text = "Zweiter Hof" AndAlso Not App.Main.PictureBox17.Visible), 30)
        Finally
            settings.mods = App.MyGames
        End Try
        ' Only farm 1 is offered, so farm 2 from the first savegame is not carried over.
        Assert.Equal({"1"}, App.UI(Function() App.Main.MetroComboBox5.Items.Cast(Of String).ToArray()))
        ' The item list starts with the savegame's name, then its two item types, each once.
        Assert.Equal({"Zweiter Hof", "SiloPlaceable", "Vehicle"}, App.UI(Function() App.Main.MetroComboBox21.Items.Cast(Of String).ToArray()))
        Assert.Equal("Zweiter Hof", App.UI(Function() App.Main.MetroTextbox43.Text))
        ' A save that fails is reported as an error only.
        Dim items = File.ReadAllText(other & "/items.xml")
        ' With items.xml gone, the item save has nothing to write into and fails.
        File.Delete(other & "/items.xml")
        App.Post(Sub()
                     App.Main.Button29.PerformClick()
                     App.Main.Button27.PerformClick()
                 End Sub)
        ' The first message answered must name the missing file.
        Assert.Contains("items.xml", App.Answer(DialogResult.OK))
        ' The alert that follows must not be the text held in App.Main.ItemSave.
        Assert.NotEqual(App.Main.ItemSave, App.Alert())
        ' The file is restored before the farm save, so that save runs on a complete savegame.
        File.WriteAllText(other & "/items.xml", items)
        App.UI(Sub() App.Main.Button25.PerformClick())
        ' Farm 1 of the second savegame is written under its own name, not under the first
        ' savegame's farm name.
        Assert.Contains("name=""Zweiter Hof""", File.ReadAllText(other & "/farms.xml"))
    End Sub

    <Fact>
    Public Sub AFolderWithoutASavegameIsReported()
        Dim folder = App.Home & "/nosave"
        ' An empty folder: there is no farms.xml to read.
        Directory.CreateDirectory(folder)
        Dim settings = Global.FarmingStudio21.My.MySettings.Default
        settings.mods = folder
        Try
            App.FromHome(Function(f) f.Button1)
            App.Post(Sub() App.Main.Button9.PerformClick())
            App.Answer(DialogResult.OK)
            ' The first OK answers the folder dialog; the second answers the error box, whose text
            ' must name farms.xml.
            Assert.Contains("farms.xml", App.Answer(DialogResult.OK, 30))
        Finally
            settings.mods = App.MyGames
        End Try
        ' After the error, the loading picture is hidden again.
        Assert.False(App.UI(Function() App.Main.PictureBox17.Visible))
    End Sub
End Class
