Imports System.IO
Imports System.Net


Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' Fills name, colour, loan, interest rate and money of the farm whose farmId equals the
    ''' selected item, reading farms.xml from the chosen save folder on each change.
    ''' </summary>
    Private Sub MetroComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBox5.SelectedIndexChanged
        Try
            ' The condition reduces to SelectCount >= 1. The first selection after startup or
            ' after an error only loads. Each later one calls SaveSG while SelectedFarmId still
            ' holds the previous farm.
            If SelectCount >= 1 AndAlso (SelectCount = 1 Or SelectCount > 1) Then
                SaveSG()
            End If
            SelectCount = SelectCount + 1
            SelectedFarmId = MetroComboBox5.SelectedItem

            Dim xmlDoc As XDocument = XDocument.Load(SaveGameDialog.SelectedPath + "\farms.xml")


            ' Each attribute is looked up in its own pass. A farm without one of these attributes
            ' throws on Value, which ends up in the catch.
            For Each node In xmlDoc.Descendants("farm")
                If node.Attribute("farmId").Value = MetroComboBox5.SelectedItem Then
                    Dim nameAttribute = node.Attribute("name")

                    MetroTextbox43.Text = nameAttribute.Value()
                    Label90.Text = nameAttribute.Value() + " |"

                    Exit For
                End If
            Next

            For Each node In xmlDoc.Descendants("farm")
                If node.Attribute("farmId").Value = MetroComboBox5.SelectedItem Then
                    Dim colorAttribute = node.Attribute("color")

                    MetroTextbox47.Text = colorAttribute.Value()


                    Exit For
                End If
            Next

            For Each node In xmlDoc.Descendants("farm")
                If node.Attribute("farmId").Value = MetroComboBox5.SelectedItem Then
                    Dim loanAttribute = node.Attribute("loan")

                    MetroTextbox46.Text = loanAttribute.Value()


                    Exit For
                End If
            Next

            For Each node In xmlDoc.Descendants("farm")
                If node.Attribute("farmId").Value = MetroComboBox5.SelectedItem Then
                    Dim loanAnnualInterestRateAttribute = node.Attribute("loanAnnualInterestRate")

                    MetroTextbox44.Text = loanAnnualInterestRateAttribute.Value()


                    Exit For
                End If
            Next

            For Each node In xmlDoc.Descendants("farm")
                If node.Attribute("farmId").Value = MetroComboBox5.SelectedItem Then
                    Dim mAttribute = node.Attribute("money")

                    MetroTextbox45.Text = mAttribute.Value()


                    Exit For
                End If
            Next
        Catch ex As Exception
            ' Resetting the counter means the next selection does not call SaveSG for the farm
            ' that failed to load.
            SelectCount = 0
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        MetroTabControl1.SelectTab(TabPage12)
    End Sub


    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        AddFolder.Show()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        Try

            For Each item As ListViewItem In ListView2.SelectedItems
                item.Remove()
            Next

            ' The remaining rows are written back before ReloadFolder rebuilds the start combo box
            ' from them; with no rows left, Label49 shows FolderReset.
            SaveListViewItems(Me.ListView2, Modpath + "\Mod_path.fs")
            If ListView2.Items.Count = 0 Then
                Label49.Text = FolderReset
            End If
            ReloadFolder()
        Catch ex As Exception
            Label49.Text = "ERRPR"
        End Try

    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click


        Try
            For Each lvItem As ListViewItem In ListView2.SelectedItems
                ' Every pass reads the first selected row, so with several selected the first
                ' one's path is used. With none selected, ModFolderDetail keeps its previous value
                ' and that folder is shown.
                ModFolderDetail = ListView2.SelectedItems(0).SubItems(1).Text
            Next

            Dim DirInfo As New DirectoryInfo(ModFolderDetail)
            ' FolderInfo.Show reads these fields, so they must be set before it is called.
            ' CreationData keeps only the date part, with the time at midnight.
            Me.CreationData = DirInfo.CreationTime.Date.ToString()
            FolderType = DirInfo.Extension
            FolderName = DirInfo.Name
            FolderInfo.Show()
        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
        End Try

    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        Try
            For Each lvItem As ListViewItem In ListView2.SelectedItems
                ' Each selected row's path is passed to the shell, so a folder opens in the file
                ' explorer.
                Process.Start(lvItem.SubItems(1).Text)

            Next
        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
        End Try
    End Sub


    ''' <summary>
    ''' Returns True at the first .zip in the focused row's top folder whose name equals a server
    ''' Mod name plus ".zip", and False otherwise or on any error. The outer loop repeats the whole
    ''' check, reloading the feed, once per file found in all subfolders.
    ''' </summary>
    Function IsFileFound(ByVal hash As String) As Boolean
        Try

            Dim strReqDir As Int32 = My.Computer.FileSystem.GetFiles(ListView2.Items(ListView2.FocusedItem.Index).SubItems(1).Text, FileIO.SearchOption.SearchAllSubDirectories, "*.*").Count


            For dirReq = 0 To strReqDir - 1
                Dim xmlDoc As XDocument = XDocument.Load("http://203.0.113.10:8085/feed/dedicated-server-stats.xml?code=YOUR_SERVER_CODE")
                For Each itemsel In My.Computer.FileSystem.GetFiles(ListView2.Items(ListView2.FocusedItem.Index).SubItems(1).Text, FileIO.SearchOption.SearchTopLevelOnly, "*.zip")
                    For Each node In xmlDoc.Descendants("Server")
                        Dim Mods = node.Element("Mods")
                        For Each node2 In Mods.Descendants("Mod")
                            Dim mAttribute = node2.Attribute("name")
                            Dim fname As String = System.IO.Path.GetFileName(itemsel)


                            If fname = mAttribute.Value + ".zip" Then
                                MsgBox(itemsel & "--" & fname)
                                Return True

                            End If

                        Next


                    Next
                Next


            Next

            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Column 2 is the server address and must end in a slash, since paths are appended directly;
    ''' column 3 is the user name and column 4 the password.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click

        Try
            ListBox2.Items.Clear()
            ListBox1.Items.Clear()
            ListBox3.Items.Clear()

            client.Headers.Clear()
            ' Logs out first so that the next navigation shows the login form to fill in.
            WebBrowser1.Navigate(ListView2.Items(ListView2.FocusedItem.Index).SubItems(2).Text & "index.html?logout=true")

            Label69.Visible = True
            Label69.Text = "Login..."

            Sleep(2000)
            WebBrowser1.Navigate(ListView2.Items(ListView2.FocusedItem.Index).SubItems(2).Text & "index.html?")
            Sleep(2000)
            WebBrowser1.Document.GetElementById("username").SetAttribute("value", ListView2.Items(ListView2.FocusedItem.Index).SubItems(3).Text)
            WebBrowser1.Document.GetElementById("password").SetAttribute("value", ListView2.Items(ListView2.FocusedItem.Index).SubItems(4).Text)

            WebBrowser1.Document.GetElementById("login").InvokeMember("click")

            client.UseDefaultCredentials = True
            ' client keeps this cookie in its headers, so the mod downloads that SyncMods starts
            ' are sent with the web login's session.
            client.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)


            Sleep(2000)

            SyncMods()

        Catch ex As Exception
            MsgBox("Error: Data does not match or an error has occurred.")
        End Try

    End Sub

    ''' <summary>
    ''' Compares the server's mod list with the files in the focused row's folder and starts one
    ''' asynchronous download. DownloadFileCompleted calls this again, so missing mods are fetched
    ''' one at a time until none remain.
    ''' </summary>
    Sub SyncMods()

        Try
            PictureBox17.Visible = True

            Try
                ListBox2.Items.Clear()
                ListBox1.Items.Clear()
                ListBox3.Items.Clear()

                Dim strReqDir As Int32 = My.Computer.FileSystem.GetFiles(ListView2.Items(ListView2.FocusedItem.Index).SubItems(1).Text, FileIO.SearchOption.SearchAllSubDirectories, "*.*").Count



                ' The feed address is the server address plus feed/dedicated-server-stats.xml,
                ' with column 5 as the code. Each Mod name under Server/Mods becomes name.zip in
                ' ListBox1.
                Dim xmlDoc As XDocument = XDocument.Load(ListView2.Items(ListView2.FocusedItem.Index).SubItems(2).Text + "feed/dedicated-server-stats.xml?code=" + ListView2.Items(ListView2.FocusedItem.Index).SubItems(5).Text)


                For Each node In xmlDoc.Descendants("Server")
                    For Each node1 In node.Descendants("Mods")
                        For Each node2 In node1.Descendants("Mod")
                            Dim nameAttribute = node2.Attribute("name")

                            Label189.Text = ListBox1.Items.Count
                            Dim modFileName As String = nameAttribute.Value + ".zip"
                            ' Names containing characters that are invalid in a file name are
                            ' dropped, so no path separator reaches the download path built below.
                            If modFileName.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 Then
                                ListBox1.Items.Add(modFileName)
                            End If

                        Next
                    Next

                Next


                ' Only top-level file names are compared, so a mod kept in a subfolder still
                ' counts as missing.
                Dim fileNames As Array = My.Computer.FileSystem.GetFiles(ListView2.Items(ListView2.FocusedItem.Index).SubItems(1).Text).ToArray()

                For Each f As String In fileNames
                    Dim fname As String = System.IO.Path.GetFileName(f)
                    Label193.Text = ListBox2.Items.Count
                    ListBox2.Items.Add((fname))
                Next f


                ' The match is exact and case-sensitive. LoadSyncCount ends as the number missing;
                ' for example, 40 server mods with 37 found locally give 3.
                For Each item As String In ListBox1.Items
                    If Not ListBox2.Items.Contains(item) Then
                        ListBox3.Items.Add(item)
                    End If
                    LoadSyncCount = ListBox3.Items.Count
                Next


                Try

                    If ListBox3.Items.Count = 0 Then
                        Label69.Visible = True
                        Label69.Text = "No Update needed"
                        Sleep(3000)
                        Label69.Visible = False
                        PictureBox17.Visible = False
                    Else
                        ' The last missing name is selected. It is downloaded from server address
                        ' + "mods/" + name and saved under the same name in the row's folder.
                        ' DownloadFileAsync returns at once, so the busy picture stays until the
                        ' completed handler hides it.
                        ListBox3.SelectedIndex = LoadSyncCount - 1
                        client.DownloadFileAsync(New Uri(ListView2.Items(ListView2.FocusedItem.Index).SubItems(2).Text + "mods/" & ListBox3.SelectedItem), ListView2.Items(ListView2.FocusedItem.Index).SubItems(1).Text + "\" & ListBox3.SelectedItem)
                    End If

                Catch ex As Exception
                    ' Both inner catches rethrow, so every failure reaches the outer catch, which
                    ' shows two messages and hides the busy indicators.
                    Throw
                End Try


            Catch ex As Exception
                Throw
            End Try

        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
            MsgBox(ex.Message() & "--" & ex.StackTrace)
            PictureBox17.Visible = False
            Label69.Visible = False
        End Try

    End Sub

    ''' <summary>
    ''' On error, the chain stops here. Otherwise the finished entry is removed and either the
    ''' finish text is shown or SyncMods runs again, rebuilding all three lists from the server and
    ''' the folder.
    ''' </summary>
    Private Sub client_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles client.DownloadFileCompleted
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            PictureBox17.Visible = False
            Label69.Visible = False
            Return
        End If
        ' LoadSyncCount - 1 is the index SyncMods selected for this download. The range check
        ' keeps RemoveAt from throwing if the list has changed since then.
        If LoadSyncCount >= 1 AndAlso LoadSyncCount <= ListBox3.Items.Count Then
            ListBox3.Items.RemoveAt(LoadSyncCount - 1)
        End If

        If ListBox3.Items.Count = 0 Then
            Label69.Text = "Download Finish..."
            Sleep(2000)
            PictureBox17.Visible = False
            Label69.Visible = False
        Else
            LoadSyncCount = LoadSyncCount - 1
            SyncMods()
        End If

    End Sub
    Private Sub client_DownloadProgressChanged(ByVal sender As System.Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles client.DownloadProgressChanged
        Label69.Visible = True
        ' Shows percent, the current file and the remaining count on each progress report.
        Label69.Text = (DownloadALLMods & e.ProgressPercentage & "% | " & ListBox3.SelectedItem & " | " & LoadSyncCount & " | " & WebBrowser1.Document.Cookie)
    End Sub

    ''' <summary>
    ''' Points modsDirectoryOverride at the focused row's path and sets active to True, but only
    ''' where those attributes already exist; modpath is saved in either case.
    ''' </summary>
    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        Try
            Dim doc As XDocument = XDocument.Load(My.Settings.mods + "\gameSettings.xml")

            For Each bar As XElement In doc.Descendants("gameSettings")
                Dim attrPlaceholder = bar.Element("modsDirectoryOverride").Attribute("directory")
                If (attrPlaceholder IsNot Nothing) Then attrPlaceholder.Value = ListView2.Items(ListView2.FocusedItem.Index).SubItems(1).Text
                My.Settings.modpath = ListView2.Items(ListView2.FocusedItem.Index).SubItems(1).Text
                My.Settings.Save()
                My.Settings.Reload()
            Next

            For Each bar As XElement In doc.Descendants("gameSettings")
                Dim attrPlaceholder = bar.Element("modsDirectoryOverride").Attribute("active")
                If (attrPlaceholder IsNot Nothing) Then attrPlaceholder.Value = "True"
            Next

            doc.Save(My.Settings.mods & "\gameSettings.xml")
            '----------Load modsDirectoryOverride from gameSettings.xml------------
            For Each node In doc.Descendants("gameSettings")
                Dim attrPlaceholder = node.Element("modsDirectoryOverride").Attribute("directory")
                ' Shows the directory read back from the document just saved. If that attribute is
                ' missing, reading it throws, and the catch shows the selection message.
                Label140.Text = attrPlaceholder.Value
                Label141.Text = attrPlaceholder.Value
            Next
        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
        End Try

    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        Try
            FileModInfo.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click

        ' Lists the top-level files in modpath. ".zip" files become active rows, ".notuse" files
        ' disabled rows, and others are skipped; the extension test is case-sensitive, so ".ZIP"
        ' is skipped. Column 1 holds the name and column 2 the full path, which the buttons below
        ' read.
        Try

            ListView3.Items.Clear()
            Dim files() As String = IO.Directory.GetFiles(My.Settings.modpath)
            For Each strFile As String In files
                PictureBox17.Visible = True
                Label69.Visible = True
                Label69.Text = ModFileIsLoading
                If System.IO.Path.GetExtension(strFile) = ".zip" Then
                    Dim item1 As ListViewItem = ListView3.Items.Add("Aktív")
                    item1.SubItems.Add(System.IO.Path.GetFileName(strFile))
                    item1.SubItems.Add(strFile)

                ElseIf System.IO.Path.GetExtension(strFile) = ".notuse" Then
                    Dim item1 As ListViewItem = ListView3.Items.Add("Deaktiviert")
                    item1.SubItems.Add(System.IO.Path.GetFileName(strFile))
                    item1.SubItems.Add(strFile)
                End If

            Next
            Label69.Visible = False
            PictureBox17.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the start combo box from column 0 of ListView2 and reselects the saved mod_index.
    ''' An index out of range throws and is swallowed.
    ''' </summary>
    Sub ReloadFolder()
        ' Reload Folder Blank
        Me.MetroComboBox1.Items.Clear()

        Try
            If Me.ListView2.Items.Count <> 0 Then
                For i = 0 To Me.ListView2.Items.Count - 1
                    Me.MetroComboBox1.Items.Add(Me.ListView2.Items(i).SubItems(0).Text)
                Next
                Me.MetroComboBox1.SelectedIndex = My.Settings.mod_index
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Try
            ' Renames within the same folder, replacing every ".zip" in the name with ".notuse".
            ' If a file with the new name exists, RenameFile throws and the selection message is
            ' shown; Button39 then rebuilds the list.
            My.Computer.FileSystem.RenameFile(ListView3.Items(ListView3.FocusedItem.Index).SubItems(2).Text, ListView3.Items(ListView3.FocusedItem.Index).SubItems(1).Text.Replace(".zip", ".notuse"))
            ListView3.Items.Clear()

            Button39.PerformClick()
        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
        End Try

    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        Try
            ' Reverses Button23, replacing every ".notuse" with ".zip".
            My.Computer.FileSystem.RenameFile(ListView3.Items(ListView3.FocusedItem.Index).SubItems(2).Text, ListView3.Items(ListView3.FocusedItem.Index).SubItems(1).Text.Replace(".notuse", ".zip"))
            ListView3.Items.Clear()

            Button39.PerformClick()
        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
        End Try
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Try
            PictureBox17.Visible = True
            Label69.Visible = True
            Label69.Text = ModFileIsLoading
            Button18.Visible = False
            ' ModFile and ModName are set on the UI thread before LoadMod starts on its own
            ' thread.
            ModFile = ListView3.Items(ListView3.FocusedItem.Index).SubItems(2).Text
            ModName = ListView3.Items(ListView3.FocusedItem.Index).SubItems(1).Text
            MetroTabControl1.SelectTab(TabPage3)
            Sleep(2000)


            neuerthread1 = New Threading.Thread(AddressOf LoadMod)
            neuerthread1.Start()


        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
        End Try
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        MetroTabControl1.SelectTab(TabPage1)
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Try
            Dim doc As XDocument = XDocument.Load(My.Settings.mods + "\gameSettings.xml")
            '----------Load modsDirectoryOverride from gameSettings.xml------------
            For Each node In doc.Descendants("gameSettings")
                ' Shows the override path from gameSettings.xml beside the saved modpath so that
                ' the two can be compared. Any failure is swallowed before SelectTab, so the tab
                ' does not open.
                Dim attrPlaceholder = node.Element("modsDirectoryOverride").Attribute("directory")
                Label140.Text = attrPlaceholder.Value
                Label141.Text = attrPlaceholder.Value
                Label296.Text = My.Settings.modpath
            Next

            MetroTabControl1.SelectTab(TabPage18)


        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        MetroTabControl1.SelectTab(TabPage1)
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        Try
            ' Deletes the focused file at once, with no confirmation, then relists the folder.
            System.IO.File.Delete(ListView3.Items(ListView3.FocusedItem.Index).SubItems(2).Text)
            Button39.PerformClick()
        Catch ex As Exception
            MsgBox(YouMustSelectAFile)
        End Try


    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        AddFolder.Show()
    End Sub

End Class
