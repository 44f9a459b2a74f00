''' <summary>Savegame Studio: loading a savegame, its farms and fill levels, and saving them back.</summary>
<Collection("App")>
Public Class SavegameTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub ASavegameLoadsAndSavesWithItsValuesKeptAndTheFillLevelChanged()
        Dim folder = App.Home & "/studio/savegame1"
        Data.MakeSavegame(folder, "Studio Hof")
        Dim settings = Global.FarmingStudio21.My.MySettings.Default
        ' The folder dialog opens at the My Games folder; here it opens at the savegame itself.
        settings.mods = folder
        Try
            App.FromHome(Function(f) f.Button1)
            App.Post(Sub() App.Main.Button9.PerformClick())
            App.Answer(DialogResult.OK)
            App.WaitFor(Function() App.UI(Function() App.Main.MetroTextbox45.Text = "120000" AndAlso App.Main.MetroComboBox21.Items.Contains("Vehicle")), 30)
        Finally
            settings.mods = App.MyGames
        End Try
        Assert.Equal({"Studio Hof", "1", "0", "0.04"}, App.UI(Function() {App.Main.MetroTextbox43.Text, App.Main.MetroTextbox47.Text, App.Main.MetroTextbox46.Text, App.Main.MetroTextbox44.Text}))
        Assert.Equal({"Studio Hof", "Bauer", "2", "3", "15", "2"}, App.UI(Function() {App.Main.MetroTextbox48.Text, App.Main.MetroTextbox49.Text, App.Main.MetroTextbox53.Text, App.Main.MetroTextbox52.Text, App.Main.MetroTextbox50.Text, App.Main.MetroTextbox51.Text}))
        Assert.Equal(1, App.UI(Function() App.Main.MetroComboBox21.Items.Cast(Of Object).Count(Function(i) CStr(i) = "SiloPlaceable")))
        App.UI(Sub()
                   App.Main.Button29.PerformClick()
                   App.Main.MetroComboBox21.SelectedItem = "SiloPlaceable"
               End Sub)
        Assert.Equal({"WHEAT", "BARLEY"}, App.UI(Function() App.Main.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(3).Value)).ToArray()))
        App.UI(Sub()
                   App.Main.DataGridView1.Rows(0).Cells(4).Value = "250"
                   App.Main.Button27.PerformClick()
               End Sub)
        Assert.Contains("fillType=""WHEAT"" fillLevel=""250""", File.ReadAllText(folder & "/items.xml"))
        Assert.Contains("fillType=""BARLEY"" fillLevel=""50""", File.ReadAllText(folder & "/items.xml"))
        Dim career = File.ReadAllText(folder & "/careerSavegame.xml")
        For Each kept In {"<savegameName>Studio Hof</savegameName>", "<playerName>Bauer</playerName>", "<difficulty>2</difficulty>", "<economicDifficulty>3</economicDifficulty>", "<autoSaveInterval>15</autoSaveInterval>", "<dirtInterval>2</dirtInterval>"}
            Assert.Contains(kept, career)
        Next
    End Sub
End Class
