Imports FarmingStudio21
Imports Ionic.Zip

''' <summary>Mod Studio's editor, the mod cards and FileModInfo.</summary>
<Collection("App")>
Public Class ModTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    Private Function Field(f As Func(Of String)) As String
        Return App.UI(f)
    End Function

    ''' <summary>Mod Studio from home, choosing the mod in its list.</summary>
    Private Sub LoadFromList(name As String)
        ' Selecting a row in the Mod Studio list starts loading that mod. The load counts as
        ' finished once TabPage4 is shown and the price box is filled, waited for up to 40
        ' seconds.
        App.FromHome(Function(f) f.Button19)
        App.UI(Sub() App.Main.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = name).Selected = True)
        App.WaitFor(Function() App.UI(Function() App.Main.MetroTabControl1.SelectedTab Is App.Main.TabPage4 AndAlso App.Main.MetroTextbox5.Text <> ""), 40)
    End Sub

    <Fact>
    Public Sub AModLoadsIntoTheEditorAndIsSavedWithItsChangesKeptOnReload()
        LoadFromList("FS19_Tractor.zip")
        ' The .notuse archive is not listed, only the .zip one.
        Assert.Equal({"FS19_Tractor.zip"}, App.UI(Function() App.Main.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        ' The store item path is shown with a backslash, although modDesc.xml uses a forward
        ' slash.
        Assert.Equal({"Traktor", "1.0.0.0", "Hans", "43", "xml\vehicle.xml", "5000", "600"},
                     App.UI(Function() {App.Main.MetroTextbox1.Text, App.Main.MetroTextbox2.Text, App.Main.MetroTextbox3.Text, App.Main.MetroTextbox7.Text, CStr(App.Main.MetroComboBox2.SelectedItem), App.Main.MetroTextbox5.Text, App.Main.MetroTextbox8.Text}))
        ' MetroChecker3 follows multiplayer supported="true".
        Assert.True(App.UI(Function() App.Main.MetroChecker3.Checked))
        ' MetroComboBox3 offers six distinct entries.
        Assert.Equal(6, App.UI(Function() App.Main.MetroComboBox3.Items.Cast(Of Object).Distinct().Count()))
        App.UI(Sub() App.Main.MetroComboBox3.SelectedIndex = 0)
        ' Index 0 shows the wheel configurations, and the grid's empty new row is skipped.
        Assert.Equal({"Standard", "Breit"}, App.UI(Function() App.Main.DataGridView2.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()))
        App.UI(Sub()
                   ' The mass view shows the component. Cells 1 and 2 are written back as
                   ' solverIterationCount and mass, as the saved vehicle.xml shows.
                   App.Main.MetroComboBox3.SelectedItem = App.Main.Metro3ItemMass
                   App.Main.DataGridView2.Rows(0).Cells(1).Value = "12"
                   App.Main.DataGridView2.Rows(0).Cells(2).Value = "8000"
                   App.Main.MetroTextbox5.Text = "7777"
               End Sub)
        Dim saved = App.Home & "/saved.zip"
        ' Posted because the save dialog opens. The test waits up to 30 seconds for the zip to be
        ' written.
        App.Post(Sub() App.Main.Button20.PerformClick())
        App.Answer(DialogResult.OK, fileName:=saved)
        App.WaitFor(Function() File.Exists(saved), 30)
        Using zip = ZipFile.Read(saved)
            Dim vehicle As New MemoryStream(), desc As New MemoryStream()
            zip("xml/vehicle.xml").Extract(vehicle)
            zip("modDesc.xml").Extract(desc)
            ' The price and both component values are rewritten in place, while the version and
            ' author in modDesc.xml stay as they were.
            Assert.Contains("<price>7777</price>", Text.Encoding.UTF8.GetString(vehicle.ToArray()))
            Assert.Contains("centerOfMass=""0 0.5 0"" solverIterationCount=""12"" mass=""8000""", Text.Encoding.UTF8.GetString(vehicle.ToArray()))
            Dim modDesc = Text.Encoding.UTF8.GetString(desc.ToArray())
            Assert.Contains("<version>1.0.0.0</version>", modDesc)
            Assert.Contains("<author>Hans</author>", modDesc)
        End Using
        ' Loaded again, the saved mod shows its multiplayer box and mass edit.
        File.Copy(saved, App.Mods & "/FS19_Saved.zip")
        Try
            LoadFromList("FS19_Saved.zip")
        Finally
            File.Delete(App.Mods & "/FS19_Saved.zip")
        End Try
        Assert.True(App.UI(Function() App.Main.MetroChecker3.Checked))
        App.UI(Sub()
                   App.Main.MetroComboBox3.SelectedIndex = 0
                   App.Main.MetroComboBox3.SelectedItem = App.Main.Metro3ItemMass
               End Sub)
        ' Reloading shows the component row with the saved values, the centre of mass left
        ' unchanged.
        Assert.Equal({"0 0.5 0", "12", "8000"}, App.UI(Function() App.Main.DataGridView2.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()))
    End Sub

    <Fact>
    Public Sub GoingBackWithALoadedModAsksFirst()
        LoadFromList("FS19_Tractor.zip")
        ' With a mod loaded, Button17 asks whether to leave without saving. No keeps TabPage4, and
        ' Yes returns to TabPage1.
        App.Post(Sub() App.Main.Button17.PerformClick())
        Assert.Contains("nicht gespeichert", App.Answer(DialogResult.No))
        Assert.Same(App.UI(Function() App.Main.TabPage4), App.UI(Function() App.Main.MetroTabControl1.SelectedTab))
        App.Post(Sub() App.Main.Button17.PerformClick())
        App.Answer(DialogResult.Yes)
        App.WaitFor(Function() App.UI(Function() App.Main.MetroTabControl1.SelectedTab Is App.Main.TabPage1))
    End Sub

    <Fact>
    Public Sub AModChosenInTheFileDialogLoadsIntoTheEditor()
        Dim other = App.Home & "/FS19_Combine.zip"
        ' The mod lies outside the mods folder, so it can only be reached through Button18's file
        ' dialog.
        Data.MakeMod(other, "Mähdrescher", "3.0.0.0", "Otto")
        App.FromHome(Function(f) f.Button19)
        App.Post(Sub() App.Main.Button18.PerformClick())
        App.Answer(DialogResult.OK, fileName:=other)
        ' The load is finished once the editor's author box shows the chosen mod's author.
        App.WaitFor(Function() App.UI(Function() App.Main.MetroTabControl1.SelectedTab Is App.Main.TabPage4 AndAlso App.Main.MetroTextbox3.Text = "Otto"), 40)
        ' Label80 shows the file name in brackets.
        Assert.Equal("[ FS19_Combine.zip ]", App.UI(Function() App.Main.Label80.Text))
    End Sub

    <Fact>
    Public Sub AnFS17ModIsRefused()
        Dim old = App.Mods & "/FS17_Old.zip"
        ' It is built like the other mods, so only its FS17_ name sets it apart. Selecting it
        ' raises this refusal, hence the Post and the 30-second Answer.
        Data.MakeMod(old, "Alt", "1.0", "X")
        Try
            App.FromHome(Function(f) f.Button19)
            App.Post(Sub() App.Main.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "FS17_Old.zip").Selected = True)
            Assert.Contains("FS17 IS NOT SUPPORTED!", App.Answer(DialogResult.OK, 30))
        Finally
            File.Delete(old)
        End Try
    End Sub

    <Fact>
    Public Sub AModLackingDescriptionPartsStillLoadsAndABrokenOneLeavesTheListUsable()
        ' No descVersion, a multiplayer element without supported, and a png icon.
        Dim bare = App.Mods & "/FS19_Bare.zip"
        ' Copies the tractor mod, replacing modDesc.xml with one that has no descVersion, a
        ' multiplayer element without supported and a png icon.
        Using zip = ZipFile.Read(App.Mods & "/FS19_Tractor.zip")
            zip.UpdateEntry("modDesc.xml", "<modDesc><author>Bare</author><version>1.0</version><title><en>Bare</en></title><iconFilename>icon.png</iconFilename><multiplayer/><storeItems><storeItem xmlFilename=""xml/vehicle.xml""/></storeItems></modDesc>")
            Dim icon As New MemoryStream()
            ' A real 4x4 png, so the icon can be shown.
            Dim picture As New Bitmap(4, 4)
            picture.Save(icon, Imaging.ImageFormat.Png)
            zip.AddEntry("icon.png", icon.ToArray())
            zip.Save(bare)
        End Using
        ' An archive without a modDesc.xml.
        Dim broken = App.Mods & "/FS19_Broken.zip"
        Using zip As New ZipFile()
            zip.AddEntry("readme.txt", "kein Mod")
            zip.Save(broken)
        End Using
        Try
            ' Kept so the test can show the loading picture is not replaced by the mod's icon.
            Dim spinner = App.UI(Function() App.Main.PictureBox17.Image)
            LoadFromList("FS19_Bare.zip")
            App.WaitFor(Function() App.UI(Function() App.Main.Button18.Enabled))
            ' Without descVersion, MetroTextbox7 shows the "Keine Daten" watermark.
            Assert.Equal({"Bare", "Keine Daten"}, App.UI(Function() {App.Main.MetroTextbox3.Text, App.Main.MetroTextbox7.Watermark}))
            ' Without a supported attribute, the multiplayer box is disabled.
            Assert.False(App.UI(Function() App.Main.MetroChecker3.Enabled))
            ' The icon shows beside the mod's data, and the loading picture stays as it was.
            Assert.True(App.UI(Function() App.Main.PictureBox19.Visible AndAlso App.Main.PictureBox19.Image IsNot Nothing))
            Assert.Same(spinner, App.UI(Function() App.Main.PictureBox17.Image))
            App.FromHome(Function(f) f.Button19)
            App.Post(Sub() App.Main.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "FS19_Broken.zip").Selected = True)
            ' An archive without modDesc.xml raises a message naming that file.
            Assert.Contains("modDesc.xml", App.Answer(DialogResult.OK, 40))
            ' After the failure, the list is shown again, Button18 is enabled and the loading
            ' picture is hidden, with no mod marked loaded.
            App.WaitFor(Function() App.UI(Function() App.Main.ListView1.Visible AndAlso App.Main.Button18.Enabled AndAlso Not App.Main.PictureBox17.Visible))
            Assert.False(App.Main.ModIsLoaded)
        Finally
            File.Delete(bare)
            File.Delete(broken)
        End Try
    End Sub

    ''' <summary>
    ''' One card per mod in FlowLayoutPanel1.
    ''' </summary>
    Private Function Cards() As Control()
        Return App.UI(Function() App.Main.FlowLayoutPanel1.Controls.Cast(Of Control).ToArray())
    End Function

    Private Function CardTexts(card As Control) As String()
        ' Finds the card's child panel named after the part of the card's name before "_",
        ' followed by "_PanelX". It returns its controls' texts in order: version, author and
        ' description.
        Return App.UI(Function() card.Controls.Find(card.Name.Split("_"c)(0) & "_PanelX", False).Single().Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray())
    End Function

    ''' <summary>
    ''' Button113 stays disabled while the cards load, so waiting for it to be enabled again (up to
    ''' 60 seconds) marks the end.
    ''' </summary>
    Private Sub LoadCards()
        App.FromHome(Function(f) f.Button2)
        App.UI(Sub() App.Main.Button113.PerformClick())
        App.WaitFor(Function() App.UI(Function() App.Main.Button113.Enabled), 60)
    End Sub

    <Fact>
    Public Sub ModCardsShowEachModAndTheSwitchRenamesTheArchive()
        LoadCards()
        Dim all = Cards()
        Assert.Equal(2, all.Length)
        Dim texts = all.Select(AddressOf CardTexts).ToArray()
        Assert.Contains(texts, Function(t) t.SequenceEqual({"Version: 1.0.0.0", "Author: Hans", "Beschreibung: A Traktor"}))
        Assert.Contains(texts, Function(t) t.SequenceEqual({"Version: 2.1.0.0", "Author: Grete", "Beschreibung: A Anhänger"}))
        ' Each card's switch carries the archive's file name as its Text and is off for a .notuse
        ' archive.
        Dim trailer = App.UI(Function() all.SelectMany(Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(p) p.Controls.OfType(Of MetroSuite.MetroSwitch)())).Single(Function(s) s.Text = "FS19_Trailer.notuse"))
        Assert.False(App.UI(Function() trailer.Checked))
        ' Checking the switch renames the archive to .zip.
        App.UI(Sub() trailer.Checked = True)
        Assert.True(File.Exists(App.Mods & "/FS19_Trailer.zip"))
        LoadCards()
        Dim again = App.UI(Function() Cards().SelectMany(Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(p) p.Controls.OfType(Of MetroSuite.MetroSwitch)())).Single(Function(s) s.Text = "FS19_Trailer.zip"))
        ' After reloading, the switch carries the new name. Unchecking renames the archive back to
        ' .notuse, leaving the mods folder as the other tests expect.
        App.UI(Sub() again.Checked = False)
        Assert.True(File.Exists(App.Mods & "/FS19_Trailer.notuse"))
    End Sub

    <Fact>
    Public Sub ASingleModInTheFolderGetsItsCard()
        Dim folder = App.Home & "/onemod"
        Directory.CreateDirectory(folder)
        Data.MakeMod(folder & "/FS19_Only.zip", "Einzel", "1.0", "E")
        Dim settings = Global.FarmingStudio21.My.MySettings.Default
        ' Points the cards at a folder with one archive, and Finally restores the shared mods
        ' folder.
        settings.modpath = folder
        Try
            LoadCards()
        Finally
            settings.modpath = App.Mods
        End Try
        Assert.Equal({"Version: 1.0", "Author: E", "Beschreibung: A Einzel"}, CardTexts(Cards().Single()))
    End Sub

    <Fact>
    Public Sub ACardsButtonsOpenFileModInfoAndTheEditor()
        LoadCards()
        ' Each card has two buttons with the archive's name. The one without an image opens
        ' FileModInfo, and the one with an image opens the editor.
        Dim buttons = App.UI(Function() Cards().SelectMany(Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(p) p.Controls.OfType(Of Button)())).Where(Function(b) b.Text = "FS19_Tractor.zip").ToArray())
        App.UI(Sub() buttons.Single(Function(b) b.Image Is Nothing).PerformClick())
        Dim info = App.Open(Of FileModInfo)()
        Dim archive = App.Mods & "/FS19_Tractor.zip"
        ' The expected size and hash come from the app's own GetFileSize and MD5FileHash, so their
        ' formatting is the app's.
        Assert.Equal({"FS19_Tractor.zip", ".zip", App.UI(Function() Form1.GetFileSize(archive)), App.UI(Function() App.Main.MD5FileHash(archive))},
                     App.UI(Function() {info.Label1.Text, info.Label3.Text, info.Label7.Text, info.Label8.Text}))
        App.UI(Sub() info.Button11.PerformClick())
        App.UI(Sub() buttons.Single(Function(b) b.Image IsNot Nothing).PerformClick())
        App.WaitFor(Function() App.UI(Function() App.Main.MetroTabControl1.SelectedTab Is App.Main.TabPage4 AndAlso App.Main.MetroTextbox3.Text = "Hans"), 40)
    End Sub

    <Fact>
    Public Sub FileModInfoFromTheListCopiesAndDeletesTheArchive()
        ' A throwaway mod, which this test also deletes, so the mods folder returns to two
        ' archives.
        Dim copyOf = App.Mods & "/FS19_Copy.zip"
        Data.MakeMod(copyOf, "Kopie", "1.0", "K")
        Dim target = App.Home & "/copies"
        Directory.CreateDirectory(target)
        App.UI(Sub()
                   App.Main.MetroTabControl1.SelectTab(App.Main.TabPage9)
                   App.Main.Button39.PerformClick()
                   ' ListView3 is filled by Button39, and its sub-item 1 holds the file name.
                   App.Main.ListView3.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "FS19_Copy.zip").Selected = True
                   App.Main.Button47.PerformClick()
               End Sub)
        Dim info = App.Open(Of FileModInfo)()
        Assert.Equal("FS19_Copy.zip", App.UI(Function() info.Label1.Text))
        ' Preset so the folder browser returns the target when answered OK. Button1 then copies
        ' the archive there.
        App.UI(Sub() info.FolderBrowserDialog1.SelectedPath = target)
        App.Post(Sub() info.Button1.PerformClick())
        App.Answer(DialogResult.OK)
        App.WaitFor(Function() File.Exists(target & "/FS19_Copy.zip"))
        ' Button3 deletes the archive after a Yes and hides FileModInfo.
        App.Post(Sub() info.Button3.PerformClick())
        App.Answer(DialogResult.Yes)
        App.WaitFor(Function() Not File.Exists(copyOf))
        Assert.False(App.UI(Function() info.Visible))
    End Sub
End Class
