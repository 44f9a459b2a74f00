Imports FarmingStudio21
Imports Ionic.Zip

''' <summary>Folder Control: profiles through AddFolder, FolderInfo's figures and actions, server download.</summary>
<Collection("App")>
Public Class FolderControlTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    ''' <summary>
    ''' Reads the profiles file through the app's own LoadListViewItems into a throwaway ListView
    ''' with six columns, one for each value of a profile row. It returns every row's sub-item
    ''' texts, with the first text being the profile name.
    ''' </summary>
    Private Function SavedProfiles() As String()()
        Return App.UI(Function()
                          Dim lv As New ListView()
                          For i = 1 To 6
                              lv.Columns.Add("c" & i)
                          Next
                          App.Main.LoadListViewItems(lv, App.Main.Modpath & "\Mod_path.fs")
                          Return lv.Items.Cast(Of ListViewItem).Select(Function(it) it.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text).ToArray()).ToArray()
                      End Function)
    End Function

    <Fact>
    Public Sub AddFolderPutsTheProfileIntoTheListTheFileAndTheHomeList()
        ' The profile folder must exist before AddFolder can write Mod_path.fs into it.
        Directory.CreateDirectory(App.Main.Modpath)
        App.FromHome(Function(f) f.Button97)
        App.UI(Sub()
                   ' The list is cleared so the new profile becomes item 0.
                   App.Main.ListView2.Items.Clear()
                   App.Main.Button54.PerformClick()
               End Sub)
        Dim form = App.Open(Of AddFolder)()
        App.UI(Sub()
                   form.MetroTextbox1.Text = "Server Mods"
                   form.MetroTextbox2.Text = App.Mods
                   form.MetroTextbox3.Text = "http://127.0.0.1:18480/"
                   form.MetroTextbox4.Text = "admin"
                   form.MetroTextbox5.Text = "geheim"
                   form.MetroTextbox6.Text = "1234"
                   ' Button3 saves the profile to ListView2, to Mod_path.fs and to the home page's
                   ' MetroComboBox1, then hides AddFolder.
                   form.Button3.PerformClick()
               End Sub)
        Dim row = {"Server Mods", App.Mods, "http://127.0.0.1:18480/", "admin", "geheim", "1234"}
        Assert.Equal(row, SavedProfiles().Single())
        Assert.Equal(row, App.UI(Function() App.Main.ListView2.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text).ToArray()))
        Assert.Equal("Server Mods", App.UI(Function() App.Main.MetroComboBox1.Items(0)))
        Assert.False(App.UI(Function() form.Visible))
    End Sub

    ''' <summary>
    ''' Puts a single profile row with only its folder set into ListView2, selects it and clicks
    ''' Button43. It then returns the FolderInfo form that opens.
    ''' </summary>
    Private Function OpenFolderInfo(folder As String) As FolderInfo
        App.FromHome(Function(f) f.Button97)
        App.UI(Sub()
                   App.Main.ListView2.Items.Clear()
                   App.Main.ListView2.Items.Add("Profil").SubItems.AddRange({folder, "", "", "", ""})
                   App.Main.ListView2.Items(0).Selected = True
                   App.Main.Button43.PerformClick()
               End Sub)
        Return App.Open(Of FolderInfo)()
    End Function

    <Fact>
    Public Sub FolderInfoShowsTheFolderAndBacksItUp()
        Dim folder = App.Home & "/info/Meine Mods"
        Directory.CreateDirectory(folder & "/sub")
        ' The sizes are 1536 and 512 bytes, so the folder totals 2048 bytes. The form shows this
        ' as "2,00 KB", with a decimal comma, and counts the nested file too: "2 Dateien".
        File.WriteAllBytes(folder & "/a.zip", New Byte(1535) {})
        File.WriteAllBytes(folder & "/sub/b.zip", New Byte(511) {})
        Dim form = OpenFolderInfo(folder)
        Assert.Equal({"Meine Mods", folder, "2,00 KB", "2 Dateien"}, App.UI(Function() {form.Label1.Text, form.Label4.Text, form.Label6.Text, form.Label8.Text}))
        Dim backup = App.Home & "/info/backup.zip"
        App.Post(Sub() form.Button3.PerformClick())
        ' The save dialog is answered with the backup path. The zip is written afterwards, hence
        ' the wait.
        App.Answer(DialogResult.OK, fileName:=backup)
        App.WaitFor(Function() File.Exists(backup))
        Using zip = ZipFile.Read(backup)
            ' The backup keeps the subfolder as a "sub/" directory entry. The names are sorted to
            ' make the comparison independent of entry order.
            Assert.Equal({"a.zip", "sub/", "sub/b.zip"}, zip.EntryFileNames.OrderBy(Function(n) n).ToArray())
        End Using
        App.UI(Sub() form.Button11.PerformClick())
    End Sub

    <Fact>
    Public Sub FolderInfoMovesTheFolderAndTheProfileFollows()
        Dim folder = App.Home & "/move/from/Mods"
        Directory.CreateDirectory(folder)
        File.WriteAllText(folder & "/x.zip", "x")
        Directory.CreateDirectory(App.Home & "/move/to")
        Directory.CreateDirectory(App.Main.Modpath)
        Dim form = OpenFolderInfo(folder)
        ' Preset before the click, so the folder browser returns this path when answered OK.
        App.UI(Sub() form.FolderBrowserDialog1.SelectedPath = App.Home & "/move/to")
        App.Post(Sub() form.Button1.PerformClick())
        ' Three dialogs follow in order: the folder browser (OK), the "verschoben" message (OK),
        ' and the question about the "neuen Pfad" (Yes, so the profile is updated).
        App.Answer(DialogResult.OK)
        Dim moved = App.Answer(DialogResult.OK)
        Dim asked = App.Answer(DialogResult.Yes)
        Assert.Contains("verschoben", moved)
        Assert.Contains("neuen Pfad", asked)
        ' The app joins the target and the folder name with a backslash, so the stored path keeps
        ' this mixed form exactly.
        Dim target = App.Home & "/move/to\Mods"
        Assert.True(File.Exists(App.Home & "/move/to/Mods/x.zip"))
        Assert.False(Directory.Exists(folder))
        ' Polls until the profile file exists and its single row's folder value equals the new
        ' location.
        App.WaitFor(Function() File.Exists(App.Home & "/FarmingStudio21/ModFolder/Mod_path.fs") AndAlso SavedProfiles().Single()(1) = target)
        App.UI(Sub() form.Button11.PerformClick())
    End Sub

    <Fact>
    Public Sub FolderInfoSetsTheFolderActiveAndDeletesIt()
        Dim folder = App.Home & "/active/Mods"
        Directory.CreateDirectory(folder)
        Dim form = OpenFolderInfo(folder)
        ' Button5 writes the folder into gameSettings.xml's override and into the modpath setting.
        App.UI(Sub() form.Button5.PerformClick())
        Assert.Contains("directory=""" & folder & """", File.ReadAllText(App.MyGames & "/gameSettings.xml"))
        Assert.Equal(folder, Global.FarmingStudio21.My.MySettings.Default.modpath)
        ' Puts modpath back to the shared mods folder before the folder is deleted, so later tests
        ' find their mods.
        Global.FarmingStudio21.My.MySettings.Default.modpath = App.Mods
        App.Post(Sub() form.Button2.PerformClick())
        ' Yes confirms the deletion, and the following message, which contains "gelöscht", is
        ' answered OK.
        App.Answer(DialogResult.Yes)
        Assert.Contains("gelöscht", App.Answer(DialogResult.OK))
        Assert.False(Directory.Exists(folder))
    End Sub

    <Fact>
    Public Sub SyncModsDownloadsTheModTheFolderLacks()
        Dim folder = App.Home & "/sync"
        Directory.CreateDirectory(folder)
        ' The same mod exists locally and on the server, so only FS19_Server.zip is missing and
        ' should be downloaded.
        Data.MakeMod(folder & "/FS19_Local.zip", "Lokal", "1.0", "L")
        Data.MakeMod(App.ServerFolder & "/mods/FS19_Local.zip", "Lokal", "1.0", "L")
        Data.MakeMod(App.ServerFolder & "/mods/FS19_Server.zip", "Server", "1.0", "S")
        App.FromHome(Function(f) f.Button97)
        App.UI(Sub()
                   App.Main.ListView2.Items.Clear()
                   Dim row = App.Main.ListView2.Items.Add("Server")
                   row.SubItems.AddRange({folder, App.ServerUrl, "admin", "geheim", "1234"})
                   ' The row is both selected and focused, and the test checks that FocusedItem is
                   ' set before starting the sync.
                   row.Selected = True
                   row.Focused = True
               End Sub)
        Assert.NotNull(App.UI(Function() App.Main.ListView2.FocusedItem))
        App.UI(Sub() App.Main.SyncMods())
        ' Waits up to 30 seconds for the file and for ListBox3 to empty.
        App.WaitFor(Function() File.Exists(folder & "/FS19_Server.zip") AndAlso App.UI(Function() App.Main.ListBox3.Items.Count) = 0, 30)
        ' No modal window may be left open, so the sync must finish without a dialog.
        Assert.Empty(App.UI(Function() Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).Select(Function(f) f.Text).ToArray()))
        ' Equal length with the served archive shows the download is complete.
        Assert.Equal(New FileInfo(App.ServerFolder & "/mods/FS19_Server.zip").Length, New FileInfo(folder & "/FS19_Server.zip").Length)
    End Sub
End Class
