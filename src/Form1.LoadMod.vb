' Loads a mod archive into the editor, and can send that archive to an upload service. LoadMod
' clears and recreates the Opath working folder, extracts ModFile into it, then reads modDesc.xml
' to fill the store-item list, version, author, localized titles, icon, description version and
' multiplayer flag. It ends on the editor tab, or restarts the application when nothing editable
' was found. LoadMod changes controls only through BeginInvoke or Invoke, so it runs off the UI
' thread, and its Sleep pauses block only that thread. It shares ModName, ModFile, Opath,
' ModIsLoaded and ModType with the form, and it writes VersS, AutorS and NameS.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Sub LoadMod()
        Try
            ' Any ModName containing "FS17" ends the load here, before ModIsLoaded is set or any
            ' control changes.
            If ModName.Contains("FS17") Then
                MsgBox("FS17 IS NOT SUPPORTED!")
                Exit Sub
            End If
            ' ModIsLoaded goes back to False only on the two failure paths below: the working
            ' folder cannot be deleted, or the outer handler catches an error.
            ModIsLoaded = True
            Me.BeginInvoke(Sub()
                               ListView1.Visible = False
                           End Sub)
            Me.BeginInvoke(Sub()
                               Button18.Enabled = False
                           End Sub)
            'Product Type Default
            ModType = 0

            'COE Items2
            ' On the UI thread: Mono's list throws when this thread changes it while the window draws it.
            Me.BeginInvoke(Sub()
                               ' The list is rebuilt from scratch on each load, so a second load
                               ' does not stack another six entries on top of the first.
                               MetroComboBox3.Items.Clear()
                               MetroComboBox3.Items.Add(Metro3Item_Wheel)
                               MetroComboBox3.Items.Add(Metro3ItemLiquid)
                               MetroComboBox3.Items.Add(Metro3ItemEngine)
                               MetroComboBox3.Items.Add(Metro3ItemFillValue)
                               MetroComboBox3.Items.Add(Metro3ItemMass)
                               MetroComboBox3.Items.Add(Metro3ItemDesign)
                           End Sub)
            'Check if Mod Load but First Time load a Mod or end other Task
            If Directory.Exists(Opath) Then
                Try
                    ' This first attempt shows only error dialogs. If the user cancels one,
                    ' FileIO.UICancelOption.ThrowException raises OperationCanceledException,
                    ' which leads to the retry below.
                    My.Computer.FileSystem.DeleteDirectory(Opath, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
                    Me.BeginInvoke(Sub()
                                       Label69.Text = ModEditGoClear
                                   End Sub)
                Catch ex As OperationCanceledException
                    Me.BeginInvoke(Sub()
                                       Label69.Text = WaitOfInteraktion
                                   End Sub)
                    ' The retry shows every dialog, and the status asks the user to act. A second
                    ' cancel throws again from inside this Catch and reaches the outer handler.
                    My.Computer.FileSystem.DeleteDirectory(Opath, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
                    Me.BeginInvoke(Sub()
                                       Label69.Text = ModEditGoClear
                                   End Sub)
                Catch ex As Exception
                    ' Any other delete failure puts the list, button, busy picture and status back
                    ' as they were before the load started.
                    ModIsLoaded = False
                    Me.BeginInvoke(Sub()
                                       ListView1.Visible = True
                                   End Sub)
                    Me.BeginInvoke(Sub()
                                       Button18.Visible = True
                                   End Sub)
                    Me.BeginInvoke(Sub()
                                       Button18.Enabled = True
                                   End Sub)
                    Me.BeginInvoke(Sub()
                                       PictureBox17.Visible = False
                                   End Sub)
                    Me.BeginInvoke(Sub()
                                       Label69.Text = ""
                                   End Sub)
                    Sleep(2000)
                    ' After a two-second pause, neuerthread1 is aborted. If that is the thread
                    ' running LoadMod, the load ends here.
                    neuerthread1.Abort()
                End Try
            End If
            Me.BeginInvoke(Sub()
                               ' MD5FileHash(ModFile) runs inside the callback, so the hash is
                               ' computed on the UI thread when this callback is dequeued.
                               MetroTextbox9.Text = MD5FileHash(ModFile)
                           End Sub)
            ' After the delete above, the folder is normally gone, so extraction starts in an
            ' empty folder.
            If Not Directory.Exists(Opath) Then
                Directory.CreateDirectory(Opath)
            End If
            ' Each Sleep keeps the current status text on screen for that many milliseconds before
            ' the next status replaces it.
            Sleep(2000)
            Me.BeginInvoke(Sub()
                               Label69.Text = ModEditIsClear
                           End Sub)
            Sleep(1000)
            Me.BeginInvoke(Sub()
                               Label69.Text = LoadModFile
                           End Sub)
            'Open Mod File...
            Try
                ' Any error while reading or extracting the archive is dropped here. If
                ' modDesc.xml was not extracted, XDocument.Load below throws, and the outer
                ' handler reports it.
                Using zipfile = Ionic.Zip.ZipFile.Read(ModFile)

                    ' The full Opath gets exactly one trailing separator, so a sibling folder with
                    ' the same prefix does not match. For example, "C:\work\mod" becomes
                    ' "C:\work\mod\", which "C:\work\mod2\a.xml" does not start with.
                    Dim baseFull As String = System.IO.Path.GetFullPath(Opath).TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
                    For Each entry As Ionic.Zip.ZipEntry In zipfile
                        ' Forward slashes in entry names become backslashes before GetFullPath
                        ' resolves any "..". For example, "../x.xml" under C:\work\mod resolves to
                        ' C:\work\x.xml.
                        Dim target As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(Opath, entry.FileName.Replace("/", "\")))
                        ' Entries whose resolved path falls outside Opath are skipped; the
                        ' comparison ignores case. C:\work\x.xml from the example above fails this
                        ' test and is not extracted.
                        If target.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase) Then
                            ' Opath is empty at this point, so DoNotOverwrite matters only when
                            ' two entries map to the same file. In that case the first one
                            ' extracted stays.
                            entry.Extract(Opath, Ionic.Zip.ExtractExistingFileAction.DoNotOverwrite)
                        End If
                    Next

                End Using
            Catch ex As Exception
            End Try
            ' BeginInvoke callbacks run in the order they are queued, so this Clear runs before
            ' every Add queued by the storeItems pass below.
            Me.BeginInvoke(Sub()
                               MetroComboBox2.Items.Clear()
                           End Sub)
            'DATA
            Dim xml = XDocument.Load(Opath & "\modDesc.xml")
            'ModType
            For Each xe As XElement In xml.Descendants("modDesc")
                Dim mode As XElement = xe.Element("maps")
                ' Under VB string comparison, an absent maps element converts to Nothing, which
                ' equals "". An empty maps element also equals "". Both keep ModType 0, and only a
                ' maps element with text sets ModType 1.
                If mode = "" Then
                    ModType = 0
                Else
                    If Not mode Is Nothing Then
                        ModType = 1
                    End If
                End If
            Next
            If ModType = 0 Then
                'Mod Ordner
                For Each xe As XElement In xml.Descendants("storeItems")
                    Dim mods As XElement = xe
                    ' A storeItems element with no text content, the usual case when its storeItem
                    ' children carry only attributes, sends the code to read xmlFilename from
                    ' every storeItem under modDesc.
                    If mods = "" Then
                        For Each s As XElement In xml.Descendants("modDesc")
                            For Each xq As XElement In s.Descendants("storeItem")
                                Dim path As XElement = xq
                                ' The xmlFilename attribute is required. If it is missing, .Value
                                ' throws, and the outer handler ends the load. For example,
                                ' "vehicles/tractor.xml" is listed as "vehicles\tractor.xml".
                                Dim values = path.Attribute("xmlFilename").Value
                                Dim r = values.Replace("/", "\")
                                Me.BeginInvoke(Sub()
                                                   ' Entries are paths relative to Opath, as
                                                   ' their readers load them.
                                                   MetroComboBox2.Items.Add(r)
                                               End Sub)
                            Next
                        Next
                    Else
                        ' Otherwise the xmlFilename attribute is read from the storeItems element
                        ' itself.
                        Dim path As XElement = xe
                        Dim values = path.Attribute("xmlFilename").Value
                        Dim r = values.Replace("/", "\")
                        Me.BeginInvoke(Sub()
                                           MetroComboBox2.Items.Add(r)
                                       End Sub)
                    End If

                Next
                If ModType = 0 Then
                    Try
                        For Each xe As XElement In xml.Descendants("modDesc")
                            Dim version As XElement = xe.Element("version")
                            ' A missing version element makes .Value throw. The Catch then leaves
                            ' VersS and MetroTextbox2 as they were, and loading continues with the
                            ' author.
                            VersS = version.Value
                            Me.BeginInvoke(Sub()
                                               MetroTextbox2.Text = version.Value
                                           End Sub)
                        Next
                    Catch ex As Exception
                    End Try
                    Try
                        For Each xe As XElement In xml.Descendants("modDesc")
                            Dim author As XElement = xe.Element("author")
                            ' The same applies to author: a missing element skips only this field.
                            AutorS = author.Value
                            Me.BeginInvoke(Sub()
                                               MetroTextbox3.Text = author.Value
                                           End Sub)
                        Next
                    Catch ex As Exception

                    End Try
                    Try
                        Try
                            ' The en, de and fr passes each set NameS when their title is
                            ' non-empty, so the last non-empty one wins. For example, en
                            ' "Tractor", de "Traktor" and an empty fr leave NameS as "Traktor".
                            For Each xe As XElement In xml.Descendants("title")
                                Dim Name As XElement = xe.Element("en")
                                ' An empty title disables its box and shows a placeholder
                                ' watermark. A missing language element leaves Name as Nothing, so
                                ' .Value throws, and this language's box is left unchanged.
                                If Name.Value = "" Then
                                    Me.BeginInvoke(Sub()
                                                       MetroTextbox6.Enabled = False
                                                       MetroTextbox6.Watermark = "Keine Daten"
                                                   End Sub)
                                Else
                                    NameS = Name.Value
                                    Me.BeginInvoke(Sub()
                                                       MetroTextbox6.Text = Name.Value
                                                   End Sub)
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                        Try
                            For Each xe As XElement In xml.Descendants("title")
                                Dim Name As XElement = xe.Element("de")
                                If Name.Value = "" Then
                                    Me.BeginInvoke(Sub()
                                                       MetroTextbox1.Enabled = False
                                                       MetroTextbox1.Watermark = "Keine Daten"
                                                   End Sub)
                                Else
                                    NameS = Name.Value
                                    Me.BeginInvoke(Sub()
                                                       MetroTextbox1.Text = Name.Value
                                                   End Sub)
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                        Try
                            For Each xe As XElement In xml.Descendants("title")
                                Dim Name As XElement = xe.Element("fr")
                                If Name.Value = "" Then
                                    Me.BeginInvoke(Sub()
                                                       MetroTextbox4.Enabled = False
                                                       MetroTextbox4.Watermark = "Keine Daten"
                                                   End Sub)
                                Else
                                    NameS = Name.Value
                                    Me.BeginInvoke(Sub()
                                                       MetroTextbox4.Text = Name.Value
                                                   End Sub)
                                End If
                            Next
                        Catch ex As Exception

                        End Try

                        Try
                            For Each xe As XElement In xml.Descendants("modDesc")
                                'Icon Folder
                                Dim Icon As XElement = xe.Element("iconFilename")
                                ' Contains matches "png" anywhere in the file name, not only the
                                ' extension. The icon path is taken relative to Opath, so
                                ' "store/icon.png" is read from Opath & "\store/icon.png".
                                If Icon.Value.Contains("png") Then
                                    If File.Exists(Opath & "\" & Icon.Value) Then
                                        Me.BeginInvoke(Sub()
                                                           ' Read into memory, so the icon file stays free for
                                                           ' deleting Opath on the next load.
                                                           PictureBox19.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(Opath & "\" & Icon.Value)))
                                                       End Sub)
                                    Else
                                        'Ohne Icon
                                    End If
                                ElseIf Icon.Value.Contains("dds") Then
                                    If File.Exists(Opath & "\" & Icon.Value) Then
                                        Me.BeginInvoke(Sub()
                                                       End Sub)
                                    End If
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                        Try

                            'Version
                            For Each xe As XElement In xml.Descendants("modDesc")
                                Dim multiplayer As XElement = xe
                                ' Read here, so a missing descVersion lands in the Catch below.
                                Dim version As String = multiplayer.Attribute("descVersion").Value
                                Me.BeginInvoke(Sub()
                                                   MetroTextbox7.Text = version
                                               End Sub)
                            Next
                        Catch ex As Exception
                            ' A missing modDesc or descVersion attribute disables the box and
                            ' shows a placeholder watermark.
                            Me.BeginInvoke(Sub()
                                               MetroTextbox7.Watermark = "Keine Daten"
                                               MetroTextbox7.Enabled = False
                                           End Sub)
                        End Try
                        Try
                            'Multiplayer
                            For Each xe As XElement In xml.Descendants("modDesc")
                                Dim desc As XElement = xe
                                Dim multiplayer As XElement = desc.Element("multiplayer")
                                Dim Supported As String = multiplayer.Attribute("supported").Value
                                Me.BeginInvoke(Sub()
                                                   ' Only the exact lowercase "true" ticks the box.
                                                   ' "True" or "1" leave it unticked.
                                                   If Supported = "true" Then
                                                       MetroChecker3.Checked = True
                                                   Else
                                                       MetroChecker3.Checked = False
                                                   End If
                                               End Sub)
                            Next
                        Catch ex As Exception
                            ' A missing multiplayer element or supported attribute disables the
                            ' checkbox instead of guessing a value.
                            Me.BeginInvoke(Sub()
                                               MetroChecker3.Enabled = False
                                           End Sub)
                        End Try
                    Catch ex As Exception
                    End Try
                ElseIf ModType = 1 Then
                    'Map ohne Daten Funktion...Wird Entfernt.
                End If
                Try
                    ' A mod with no store items restarts the application instead of opening the
                    ' editor tab.
                    ' Counted on the UI thread, after the Adds queued above have run.
                    If CInt(Me.Invoke(Function() MetroComboBox2.Items.Count)) > 0 Then
                        ' The first store item becomes the selection. Both labels then show the
                        ' mod name in brackets, so ModName "MyTractor" gives "[ MyTractor ]".
                        Me.BeginInvoke(Sub()
                                           MetroComboBox2.SelectedIndex = 0
                                       End Sub)
                        Me.BeginInvoke(Sub()
                                           Label80.Text = "[ " & ModName & " ]"
                                       End Sub)
                        Me.BeginInvoke(Sub()
                                           Label71.Text = "[ " & ModName & " ]"
                                       End Sub)
                        Me.BeginInvoke(Sub()
                                           Label69.Text = ModFileIsLoading
                                       End Sub)
                        Me.BeginInvoke(Sub()
                                           MetroTabControl1.SelectTab(TabPage4)
                                       End Sub)
                        ' The loading status stays visible for two seconds after the tab switch,
                        ' then the status, busy picture, list and button are reset for the next
                        ' load.
                        Sleep(2000)
                        Me.BeginInvoke(Sub()
                                           Label69.Text = ""
                                       End Sub)
                        Me.BeginInvoke(Sub()
                                           PictureBox17.Visible = False
                                       End Sub)
                        Me.BeginInvoke(Sub()
                                           ListView1.Visible = True
                                       End Sub)
                        Me.BeginInvoke(Sub()
                                           Button18.Enabled = True
                                       End Sub)
                    Else
                        ' An empty store-item list leaves nothing to edit, so the whole
                        ' application restarts.
                        Application.Restart()
                    End If
                Catch ex As Exception
                End Try
                Me.BeginInvoke(Sub()
                                   ' The icon picture is shown only if the png branch above set an
                                   ' image.
                                   If Not PictureBox19.Image Is Nothing Then
                                       PictureBox19.Visible = True
                                   ElseIf PictureBox19.Image Is Nothing Then
                                       PictureBox19.Visible = False
                                   End If
                               End Sub)
            ElseIf ModType = 1 Then
                'Not Support
                MsgBox("Diese Funktion wird noch nicht Unterstützt..." & vbNewLine & "Versuche es Später noch einmal.")
                ' Maps (ModType 1) are refused with a message, and the application restarts.
                Application.Restart()
            End If
        Catch ex As Exception
            ' The "_ID4" suffix marks errors caught by this outer handler. The list and button come
            ' back, as when the folder cannot be cleared.
            MsgBox(ex.Message & "_ID4")
            ModIsLoaded = False
            Me.BeginInvoke(Sub()
                               ListView1.Visible = True
                               Button18.Visible = True
                               Button18.Enabled = True
                               PictureBox17.Visible = False
                               Label69.Text = ""
                           End Sub)
        End Try
    End Sub

    Sub UploadModForCheck()
        Try
            ' Unlike LoadMod, this method sets controls directly, so it has to be called on the UI
            ' thread.
            Label69.Text = StartModUpload
            ' Encoding.Default applies to the client's string conversions. The header marks the
            ' request body as raw binary.
            client.Encoding = Encoding.Default
            client.Headers.Add("Content-Type", "binary/octet-stream")
            ' UploadFile blocks until the server answers. Any network or HTTP error goes to the
            ' empty Catch, which leaves the labels and tab as they were.
            Dim res = client.UploadFile("https://uploads.example/FarmingStudio20/bug/report.php", "POST", ModFile)
            Dim responseStr As String = Encoding.UTF8.GetString(res, 0, res.Length)
            Label69.Text = UploadMod
            Label69.Text = ModFileIsUploaded
            ' On success the first tab is selected, and both the busy picture and the status label
            ' are hidden.
            MetroTabControl1.SelectTab(TabPage1)
            PictureBox17.Visible = False
            Label69.Visible = False
        Catch ex As Exception

        End Try
    End Sub
End Class
