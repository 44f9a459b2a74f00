' Builds a card view of the game mods found in the configured mod folder, and backs up, deletes or
' inspects three fixed savegame folders. Clicking Button113 lists the archives in ListView8. It
' rebuilds a per-mod cache under ModCheck by pulling each archive's modDesc.xml and icon into a
' numbered subfolder, and records the icon path and English title in a numbered text file. It then
' builds one panel per mod in FlowLayoutPanel1 from that cache. The cards' switches, buttons and
' picture boxes are wired to the handlers further down. Those handlers rename, inspect or load a
' mod through the shared fields FileModInfo, ModFile and ModName. The savegame buttons zip a
' folder under My.Settings.mods into a timestamped archive under Bpath.
Imports System.Drawing
Imports System.ComponentModel

Imports System.Drawing.Drawing2D

Imports System.Threading
Imports System.IO
Imports System.Xml.Serialization
Imports System.Math
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Threading.Thread
Imports System.Xml
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.IO.File
Imports Ionic.Zip
Imports System.Xml.Serialization.XmlSerializer
Imports System.Net.Mail
Imports System.Xml.Linq
Imports MetroSuite
Imports MetroSuite.WinAPI


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the mod cards from scratch. Label296 must hold an existing folder, but the archives
    ''' themselves are listed from My.Settings.modpath. Any exception that escapes the inner Try
    ''' blocks is swallowed by the outer Catch. In that case Button113 may stay disabled and the
    ''' busy picture stays visible.
    ''' </summary>
    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.Click
        Try
            If Label296.Text = "" Then
                MsgBox("Es wurde kein Mod Ordner gesetzt. Bitte setze einen Mod Ordner in FolderControl" & vbNewLine & "No mod folder was set. Please set a mod folder in FolderControl")
            ElseIf Directory.Exists(Label296.Text) Then

                ' The button stays disabled and PictureBox17 stays visible until the cards are
                ' finished, which blocks a second rebuild from starting.
                Button113.Enabled = False
                PictureBox17.Visible = True

                ' Column 0 takes Counti, which is incremented here and never reset, so numbering
                ' continues across clicks. Column 1 holds the file name and column 2 the full
                ' path. The code below reads columns 1 and 2 by index.
                ListView8.Items.Clear()
                For Each files As String In Directory.GetFiles(My.Settings.modpath)
                    Dim itemx = ListView8.Items.Add(Counti)
                    itemx.SubItems.Add(Path.GetFileName(files))
                    itemx.SubItems.Add(files)
                    Counti = Counti + 1
                Next

enslst:

' Re-entry point used after the Else branch deletes a stale cache. ListView8 is not refilled on
' the second pass, so the same archive list is reused.
ZWERR:
5:
                ' Every card is built from a freshly made cache. If ModCheck already exists, the
                ' Else branch deletes it and jumps back here, so the True branch always runs on
                ' the second pass.
                If Not Directory.Exists(ModCheck) Then
                    Directory.CreateDirectory(ModCheck)
                    ' Creates the numbered folders 1 through Count - 1, each with an empty
                    ' same-numbered text file. For example, four listed archives give folders 1, 2
                    ' and 3. The cache folder index equals the ListView8 row index.
                    For zwx = 1 To ListView8.Items.Count - 1 'Gefundene Mods sind 6 aber in der Library nur 5 deswegen count - 1
                        Directory.CreateDirectory(ModCheck & zwx)
                        Create(ModCheck & zwx & "\" & zwx & ".txt").Close()
                    Next
                    ' Extraction uses the same index as the row, so ModCheck & sums holds the
                    ' descriptor of row sums. An archive that fails to open leaves its folder
                    ' without modDesc.xml, and the card loop below skips it.
                    For sums As Integer = 0 To ListView8.Items.Count - 1
                        ExtractFileToDirectoryMD(ListView8.Items.Item(sums).SubItems(2).Text, ModCheck & sums & "\")
                    Next
                    ' A modDesc without iconFilename or title/en, or an icon extraction error,
                    ' throws and skips only that mod, which then gets no icon line and shows no
                    ' picture.
                    For sumr As Integer = 0 To ListView8.Items.Count - 1
                        Try
                            If File.Exists(ModCheck & sumr & "\" & "modDesc.xml") Then
                                Dim fh As XDocument = XDocument.Load(ModCheck & sumr & "\" & "modDesc.xml")
                                For Each it As XElement In fh.Descendants("modDesc")
                                    Dim xicon As XElement = it.Element("iconFilename")
                                    Dim xtitle As XElement = it.Element("title").Element("en")
                                    Using sw As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(ModCheck & sumr & "\" & sumr & ".txt", True)
                                        sw.WriteLine(xicon.Value)
                                        sw.WriteLine(xtitle.Value)
                                        sw.Close()
                                    End Using
                                    Sleep(50)
                                    ' Passes iconFilename as written in modDesc.xml. The extractor
                                    ' matches it against the end of each entry path.
                                    ExtractFileToDirectoryIC(ListView8.Items.Item(sumr).SubItems(2).Text, ModCheck & sumr, xicon.Value)
                                Next
                            End If
                        Catch ex As Exception

                        End Try
                    Next
zrs:

                    ' The controls are copied to an array before clearing, so the array can be
                    ' walked while each old card is disposed. Disposing while iterating the live
                    ' collection would change it mid-loop.
                    Dim oldCards(FlowLayoutPanel1.Controls.Count - 1) As Control
                    FlowLayoutPanel1.Controls.CopyTo(oldCards, 0)
                    FlowLayoutPanel1.Controls.Clear()
                    For Each oldCard As Control In oldCards
                        ' Images are released before Dispose, so the bitmaps created for the
                        ' previous cards are freed as well.
                        ReleaseCardImages(oldCard)
                        oldCard.Dispose()
                    Next
errz:
                    ' Count is the number of top-level files in the mod path. The loop runs rz
                    ' from 0 to Count inclusive, so it takes one step more than there are files.
                    Dim Count As Integer = My.Computer.FileSystem.GetFiles(My.Settings.modpath, FileIO.SearchOption.SearchTopLevelOnly, "**").Count
                    Dim rz As Integer
                    For rz = 0 To Count
                        If File.Exists(ModCheck & rz & "\" & "modDesc.xml") Then
                            ' Finishing happens when the card count reaches the file count while
                            ' another cached descriptor is found. With 3 files, this triggers at
                            ' rz = 3 if folder 3 holds a modDesc.xml. Otherwise the loop ends and
                            ' the code after it re-enables the button without calling
                            ' ReleaseMemory.
                            If FlowLayoutPanel1.Controls.Count = Count Then
                                Button113.Enabled = True
                                PictureBox17.Visible = False
                                ReleaseMemory()
                                Exit Sub
                            End If
                            PanelI = New Panel()
                            FlowLayoutPanel1.Controls.Add(PanelI)
                            With PanelI
                                .Name = rz & "_Panel"
                                .Width = 409
                                .Height = 179
                                .BackColor = Color.Black
                            End With

                            ' Every per-card control is named with the rz prefix, such as
                            ' "2_PanelL", so cards differ by name.
                            PanelL = New Panel()
                            PanelI.Controls.Add(PanelL)
                            With PanelL
                                .Name = rz & "_PanelL"
                                .Dock = DockStyle.Top
                                .BackColor = Color.FromArgb(40, 40, 40)
                                .Height = 24
                                ' Docked controls are laid out from the back of the z-order.
                                ' Sending the header strip to the back lets it claim the top 24
                                ' pixels before the left and right parts dock below it.
                                .SendToBack()
                            End With

SetSwitchSfftyright:
                            Switch = New MetroSwitch()
                            PanelL.Controls.Add(Switch)

                            With Switch
                                .CheckColor = Color.FromArgb(190, 190, 190)
                                .DefaultColor = Color.FromArgb(0, 122, 204)
                                ' The switch text is the archive's file name. switch_done_clicked
                                ' uses it as the rename source and updates it after each rename.
                                .Text = ListView8.Items(rz).SubItems(1).Text
                                .Dock = DockStyle.Right
                                .Width = 45
                                .Height = 23
                                .AutoSize = True
                                .BackColor = Color.FromArgb(40, 40, 40)
                                .Name = rz & "_Switch"
                                ' Checked is set here, before the CheckedChanged handler is
                                ' attached at the AddHandler below, so the initial state does not
                                ' rename any file.
                                If ListView8.Items(rz).SubItems(1).Text.Contains(".zip") Then
                                    .Checked = True
                                ElseIf ListView8.Items(rz).SubItems(1).Text.Contains(".notuse") Then
                                    .Checked = False
                                End If
                            End With
                            AddHandler Switch.CheckedChanged, AddressOf switch_done_clicked
                            ' Selects the second row of ListView8 when there is one.
                            If ListView8.Items.Count > 1 Then ListView8.Items(1).Selected = True

                            ' Clicking this button opens FileModInfo for the archive named in its
                            ' text.
                            btn = New Button
                            PanelL.Controls.Add(btn)
                            With btn
                                .Dock = DockStyle.Left
                                .FlatAppearance.BorderSize = 0
                                .FlatStyle = FlatStyle.Flat
                                .ForeColor = Color.White
                                .TextAlign = ContentAlignment.MiddleCenter
                                .AutoSize = True
                                .AutoSizeMode = AutoSizeMode.GrowAndShrink
                                .BackColor = Color.FromArgb(40, 40, 40)
                                .Text = ListView8.Items(rz).SubItems(1).Text
                                .Name = rz & "_Button"
                                .Margin = New Padding(8, 8, 3, 3)
                            End With
                            AddHandler btn.Click, AddressOf btn_done_clicked
                            ' btn2 shows only an icon. Its text is hidden by a one-point font in
                            ' the background color but still carries the file name that
                            ' btn2_done_clicked reads.
                            btn2 = New Button
                            PanelL.Controls.Add(btn2)
                            With btn2
                                .Dock = DockStyle.Left
                                .FlatAppearance.BorderSize = 0
                                .FlatStyle = FlatStyle.Flat
                                .ForeColor = Color.White
                                .TextAlign = ContentAlignment.MiddleCenter
                                .AutoSize = True
                                .AutoSizeMode = AutoSizeMode.GrowAndShrink
                                .BackColor = Color.FromArgb(40, 40, 40)
                                .Image = My.Resources.mod_box_icon_normal
                                .Text = ListView8.Items(rz).SubItems(1).Text
                                .ForeColor = Color.FromArgb(40, 40, 40)
                                .Font = New Font("Segoe UI", 1)
                                .Name = rz & "_Button"
                                .Margin = New Padding(8, 8, 3, 3)
                            End With
                            AddHandler btn2.Click, AddressOf btn2_done_clicked
                            Try
                                Dim iconLine As String = File.ReadAllLines(ModCheck & rz & "\" & rz & ".txt")(0)
                                Dim iconPath = iconLine.Replace("/", "\")
                                ' LoadDDSX runs before the extension is checked, for every icon.
                                ' An exception here or on the missing text file lands in the
                                ' Catch, and the card gets no picture box.
                                Dim ddsIcon As Bitmap = LoadDDSUI.LoadDDSX(ModCheck & rz & "\" & iconPath)
                                PBI = New PictureBox()
                                PanelI.Controls.Add(PBI)
                                With PBI
                                    .Name = rz & "_Picturebox"
                                    .Dock = DockStyle.Left
                                    .BackColor = Color.FromArgb(40, 40, 40)
                                    .Width = 160
                                    .BringToFront()
                                    ' The branch is chosen by whether the path text contains "png"
                                    ' or "dds". For example, "icons/mod.dds" uses the DDS bitmap,
                                    ' while any other extension shows the control's ErrorImage.
                                    If iconPath.Contains("png") Then
                                        If File.Exists(ModCheck & rz & "\" & iconPath) Then
                                            .SizeMode = PictureBoxSizeMode.StretchImage
                                            .Load(ModCheck & rz & "\" & iconPath)
                                        Else
                                            .SizeMode = PictureBoxSizeMode.CenterImage
                                            .Image = .ErrorImage
                                        End If
                                    ElseIf iconPath.Contains("dds") Then
                                        If File.Exists(ModCheck & rz & "\" & iconPath) Then
                                            .SizeMode = PictureBoxSizeMode.StretchImage

                                            ' The picture box gets its own Bitmap copy of the
                                            ' loaded DDS image. ReleaseCardImages later disposes
                                            ' this copy when the cards are rebuilt.
                                            .Image = New Bitmap(ddsIcon)
                                        Else
                                            .SizeMode = PictureBoxSizeMode.CenterImage
                                            .Image = .ErrorImage
                                        End If
                                    Else
                                        .SizeMode = PictureBoxSizeMode.CenterImage
                                        .Image = .ErrorImage
                                    End If
                                End With
                            Catch ex As Exception

                            End Try
setPicturebox:
                            ' The right-hand panel holds the version label, the author label and
                            ' the description. Bringing it to the front makes it dock after the
                            ' left picture box, filling the right edge.
                            PanelX = New Panel()
                            PanelI.Controls.Add(PanelX)
                            With PanelX
                                .Name = rz & "_PanelX"
                                .Dock = DockStyle.Right
                                .BackColor = Color.Black
                                .Width = 240
                                .BringToFront()

                            End With

                            Try
                                Dim fh3 As XDocument
                                LabelI = New Label()
                                PanelX.Controls.Add(LabelI)
LaP_I:
                                With LabelI
                                    .Name = rz & "_LabelPI"
                                    .Dock = DockStyle.Top
                                    ' A missing version element throws inside the loop. The Catch
                                    ' below then skips the author and description for this card,
                                    ' but the controls already added remain.
                                    fh3 = XDocument.Load(ModCheck & rz & "\" & "modDesc.xml")

                                    For Each it As XElement In fh3.Descendants("modDesc")
                                        Dim xe As XElement = it.Element("version")
                                        .Text = "Version: " & xe.Value
                                        .TextAlign = ContentAlignment.MiddleLeft
                                        .AutoSize = False
                                        .Width = 240
                                        .Height = 30

                                    Next
                                    ' Writes the loaded document back to the same cache path.
                                    fh3.Save(ModCheck & rz & "\" & "modDesc.xml")
                                End With

                                LabelI = New Label()
                                PanelX.Controls.Add(LabelI)
LaP_:
                                With LabelI
                                    .Name = rz & "_LabelP"
                                    .TextAlign = ContentAlignment.MiddleLeft
                                    .Dock = DockStyle.Top
                                    Dim fh2 As XDocument = XDocument.Load(ModCheck & rz & "\" & "modDesc.xml")

                                    For Each it As XElement In fh2.Descendants("modDesc")
                                        ' The author label docks to the top after the version
                                        ' label. Because docking follows the reverse z-order, it
                                        ' appears above the version label.
                                        Dim xe As XElement = it.Element("author")
                                        .Text = "Author: " & xe.Value
                                        .AutoSize = False
                                        .Width = 240
                                        .Height = 30

                                    Next
                                    fh2.Save(ModCheck & rz & "\" & "modDesc.xml")
                                End With

                                RCTB = New RichTextBox()
                                PanelX.Controls.Add(RCTB)
LaT_:
                                With RCTB
                                    .Name = rz & "_RCTB"
                                    .ReadOnly = True

                                    .Dock = DockStyle.Bottom
                                End With

                                Dim doc As XDocument = XDocument.Load(ModCheck & rz & "\" & "modDesc.xml")

                                ' The description language is picked per description element in
                                ' the order en, then de, then fr. If several description elements
                                ' exist, the last one processed sets the text.
                                For Each item As XElement In doc.Descendants("description")
                                    Dim ItmEng As XElement = item.Element("en")
                                    Dim ItmDE As XElement = item.Element("de")
                                    Dim ItmFR As XElement = item.Element("fr")

                                    If ItmEng IsNot Nothing Then

                                        RCTB.Text = "Beschreibung: " & ItmEng.Value

                                        RCTB.BackColor = Color.Black

                                        RCTB.ForeColor = Color.White
                                        RCTB.Height = 80
                                        RCTB.BorderStyle = 0

                                    ElseIf ItmDE IsNot Nothing Then

                                        RCTB.Text = "Beschreibung: " & ItmDE.Value
                                        RCTB.BackColor = Color.Black
                                        RCTB.ForeColor = Color.White
                                        RCTB.Height = 80
                                        RCTB.BorderStyle = 0

                                    ElseIf ItmFR IsNot Nothing Then

                                        RCTB.Text = "Beschreibung: " & ItmFR.Value
                                        RCTB.BackColor = Color.Black
                                        RCTB.ForeColor = Color.White
                                        RCTB.Height = 80
                                        RCTB.BorderStyle = 0
                                    ElseIf ItmEng = "" And ItmDE = "" And ItmFR = "" Then
                                        RCTB.Text = "Error Read Desc"
                                        RCTB.BackColor = Color.Black
                                        RCTB.ForeColor = Color.White
                                        RCTB.Height = 80
                                        RCTB.BorderStyle = 0
                                    End If
                                Next
                                doc.Save(ModCheck & rz & "\" & "modDesc.xml")
                            Catch ex As Exception
                            End Try
                        End If
                    Next

                    Button113.Enabled = True
                    PictureBox17.Visible = False
                Else
                    ' Deletes the whole cache recursively, then restarts at ZWERR, where the
                    ' missing folder sends control into the rebuild branch.
                    Directory.Delete(ModCheck, True)
                    GoTo ZWERR
                End If
            ElseIf Not Directory.Exists(Label296.Text) Then
                MsgBox("Ordner wurde nicht Gefunden" & vbNewLine & "Directory not Found", MsgBoxStyle.Critical)
            End If
            Exit Sub
        Catch ex As Exception

        End Try
    End Sub
    Public Sub LoadModControl()
    End Sub
    ''' <summary>
    ''' Hands the archive path and name to FileModInfo through its shared fields before showing it,
    ''' so the form sees both when it opens.
    ''' </summary>
    Private Sub btn_done_clicked(sender As Object, e As EventArgs)
        Dim clickedbtn As Button = sender
        FileModInfo.FileNamePath = My.Settings.modpath & "\" & clickedbtn.Text
        FileModInfo.FileNameX = clickedbtn.Text
        FileModInfo.Show()

    End Sub
    ''' <summary>
    ''' An archive whose name contains "notuse" is refused. Otherwise, the path and name go into the
    ''' shared fields ModFile and ModName, and LoadMod starts on a new thread. The fields are set
    ''' before Start, so the thread reads the chosen mod.
    ''' </summary>
    Private Sub btn2_done_clicked(sender As Object, e As EventArgs)
        Dim clickedbtn As Button = sender
        Try
            If clickedbtn.Text.Contains("notuse") Then
                MsgBox("Please activate the file first and refresh the page", MsgBoxStyle.Exclamation)
            Else
                PictureBox17.Visible = True
                Label69.Visible = True
                ' The busy picture and the loading label are shown here. This handler does not
                ' hide them again.
                Label69.Text = ModFileIsLoading
                ModFile = My.Settings.modpath & "\" & clickedbtn.Text
                ModName = clickedbtn.Text
                neuerthread1 = New Thread(New ThreadStart(AddressOf LoadMod))
                neuerthread1.Start()

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Renames the archive between .zip and .notuse and keeps the switch text on the current file
    ''' name; the button label prompts a refresh.
    ''' </summary>
    Private Sub switch_done_clicked(sender As Object, isChecked As Boolean)
        Try
            Button113.Text = "Aktualisieren"
            Dim clickedbtn As MetroSwitch = sender
            ' The switch text updates only after the rename. If the rename throws, the text still
            ' names the file that exists on disk.
            If clickedbtn.Checked Then
                My.Computer.FileSystem.RenameFile(My.Settings.modpath & "\" & clickedbtn.Text, clickedbtn.Text.Replace(".notuse", ".zip"))
                clickedbtn.Text = clickedbtn.Text.Replace(".notuse", ".zip")
            ElseIf Not clickedbtn.Checked Then
                My.Computer.FileSystem.RenameFile(My.Settings.modpath & "\" & clickedbtn.Text, clickedbtn.Text.Replace(".zip", ".notuse"))
                clickedbtn.Text = clickedbtn.Text.Replace(".zip", ".notuse")
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Extracts each entry whose path ends in modDesc.xml and stays inside the target folder,
    ''' keeping the entry's path within the archive. A failure to read the archive is swallowed and
    ''' leaves the folder without a descriptor.
    ''' </summary>
    Sub ExtractFileToDirectoryMD(ByVal zipFileNameMD As String, ByVal outputDirectoryMD As String)

        Try

            Using zipMD As ZipFile = ZipFile.Read(zipFileNameMD)
                For Each f As String In zipMD.EntryFileNames
                    ' Entries that would resolve outside the output folder are skipped, so every
                    ' extracted file stays inside the cache folder.
                    If f.EndsWith("modDesc.xml") AndAlso EntryStaysInside(outputDirectoryMD, f) Then
                        zipMD(f).Extract(outputDirectoryMD)

                    End If
                Next
            End Using
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' No Try here: errors reach the caller's Catch, which skips that mod. EndsWith lets
    ''' iconFilename match an entry path inside the archive.
    ''' </summary>
    Sub ExtractFileToDirectoryIC(ByVal zipFileNameIC As String, ByVal outputDirectoryIC As String, iconFullName As String)
        ' Each entry whose path ends with the icon name is extracted, so more than one file can be
        ' written if several entries match.
        Using zipIC As ZipFile = ZipFile.Read(zipFileNameIC)
            For Each f As String In zipIC.EntryFileNames
                If f.EndsWith(iconFullName) AndAlso EntryStaysInside(outputDirectoryIC, f) Then
                    If f.Contains("/") Or f.Contains("\") Then
                        Dim strCompleteFileName As String = f
                        Dim fpath = Path.GetDirectoryName(strCompleteFileName)
                        ' For an entry such as "icons/mod.dds", this creates the "icons" folder
                        ' under the output folder before extracting into it.
                        Directory.CreateDirectory(outputDirectoryIC & "\" & fpath)
                        Dim fname = Path.GetFileName(strCompleteFileName)
                        Dim fext = Path.GetExtension(strCompleteFileName)

                        zipIC(f).Extract(outputDirectoryIC)
                    Else
                        zipIC(f).Extract(outputDirectoryIC)
                    End If
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Returns True only when the entry resolves to a path inside baseDir. GetFullPath collapses
    ''' ".." segments, and any path error returns False.
    ''' </summary>
    Private Function EntryStaysInside(ByVal baseDir As String, ByVal entryName As String) As Boolean
        Try
            ' The trailing separator stops a sibling folder from matching by prefix. For example,
            ' with root "C:\m\0\", the path "C:\m\01\x" does not start with it and is rejected.
            Dim root As String = Path.GetFullPath(baseDir).TrimEnd("\"c, "/"c) & Path.DirectorySeparatorChar
            ' For example, baseDir "C:\m\0" and entry "../x.xml" resolve to "C:\m\x.xml", which
            ' lies outside "C:\m\0\", so the function returns False.
            Dim target As String = Path.GetFullPath(Path.Combine(root, entryName.Replace("/", "\")))
            Return target.StartsWith(root, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Walks the card's control tree depth first and disposes the images set on picture boxes and
    ''' buttons. Each property is cleared before its image is disposed, so no control keeps a
    ''' disposed image.
    ''' </summary>
    Private Sub ReleaseCardImages(ByVal card As Control)
        For Each child As Control In card.Controls
            ReleaseCardImages(child)
        Next
        Dim pb As PictureBox = TryCast(card, PictureBox)
        ' The picture box's ErrorImage is left alone, since it belongs to the control and was not
        ' created by the card code.
        If pb IsNot Nothing AndAlso pb.Image IsNot Nothing AndAlso pb.Image IsNot pb.ErrorImage Then
            Dim pbImg As Image = pb.Image
            pb.Image = Nothing
            pbImg.Dispose()
        End If
        Dim bt As Button = TryCast(card, Button)
        ' The buttons' images include the shared resource image on btn2. These are disposed along
        ' with the rest.
        If bt IsNot Nothing AndAlso bt.Image IsNot Nothing Then
            Dim btImg As Image = bt.Image
            bt.Image = Nothing
            btImg.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Copies the configured mod path into Label296, which Button113_Click validates, and then
    ''' switches to TabPage18.
    ''' </summary>
    Private Sub Button114_Click(sender As Object, e As EventArgs)
        Label296.Text = My.Settings.modpath
        MetroTabControl1.SelectTab(TabPage18)
    End Sub

    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.Click
        MetroTabControl1.SelectTab(TabPage1)

    End Sub
    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.Click
        MetroTabControl1.SelectTab(TabPage12)

    End Sub

    ''' <summary>
    ''' Counts clicks made while virtual key 1 (left button) reads as up and key 2 (right button)
    ''' reads as down. The tenth such click opens KonsoleDB and resets the counter to zero.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If GetAsyncKeyState(1) = 0 AndAlso GetAsyncKeyState(2) Then
            PrivFunc = PrivFunc + 1
            If PrivFunc = 10 Then
                KonsoleDB.Show()
                PrivFunc = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Zips My.Settings.mods\savegame1 into Bpath\savegame1 under a name stamped with the current
    ''' time. Any error is swallowed, and the busy picture then stays visible.
    ''' </summary>
    Private Sub Button100_Click(sender As Object, e As EventArgs) Handles Button100.Click
Re:

        Try
            PictureBox17.Visible = True
            ' Sleep blocks the UI thread for two seconds before the archive is built.
            Sleep(2000)
            ' The backup target folder is created on first use, and a failure to create it is
            ' ignored here. zip.Save then throws into the outer Catch.
            If Not Directory.Exists(Bpath & "\savegame1") Then
                Try
                    Directory.CreateDirectory(Bpath & "\" & "savegame1")
                Catch ex As Exception

                End Try
            End If

            ' Now is turned into text by the assignment to NowForFileName, so the Replace calls
            ' work on the formatted time. For example, 14:05:09 becomes 14_05_09.
            NowForFileName = Now
            ' Colons are not allowed in Windows file names; dots, colons and slashes in the date
            ' text become underscores, so names differ per second.
            NowForFileName = NowForFileName.Replace(".", "_")
            NowForFileName = NowForFileName.Replace(":", "_")
            NowForFileName = NowForFileName.Replace("/", "_")
            Using zip As ZipFile = New ZipFile()
                ' AddDirectory adds the folder's contents at the archive root, so the backup holds
                ' the savegame files without the savegame1 folder level.
                zip.AddDirectory(My.Settings.mods & "\" & "savegame1")
                zip.Save(Bpath & "\" & "savegame1" & "\" & "savegame1_" & NowForFileName & ".zip")

            End Using

            PictureBox17.Visible = False

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' After a Yes answer, the whole savegame1 folder under My.Settings.mods is deleted
    ''' recursively. No exception handling surrounds the delete.
    ''' </summary>
    Private Sub Button102_Click(sender As Object, e As EventArgs) Handles Button102.Click
        Dim resulti As DialogResult = MessageBox.Show("Möchtest du das Savegame wirklich Löschen?", "Savegame Löschen?",
                                              MessageBoxButtons.YesNo)
        If resulti = DialogResult.Yes Then
            Directory.Delete(My.Settings.mods & "\savegame1", True)
        End If
    End Sub

    ''' <summary>
    ''' SGSID is set before Show, so SaveGInfo knows which slot to display. The next two handlers do
    ''' the same for slots 2 and 3.
    ''' </summary>
    Private Sub Button101_Click(sender As Object, e As EventArgs) Handles Button101.Click
        SaveGInfo.SGSID = "savegame1"
        SaveGInfo.Show()
    End Sub

    Private Sub Button104_Click(sender As Object, e As EventArgs) Handles Button104.Click
        SaveGInfo.SGSID = "savegame2"
        SaveGInfo.Show()
    End Sub

    Private Sub Button107_Click(sender As Object, e As EventArgs) Handles Button107.Click
        SaveGInfo.SGSID = "savegame3"
        SaveGInfo.Show()
    End Sub

    ''' <summary>
    ''' Opens the link in the system's default handler.
    ''' </summary>
    Private Sub Label364_Click(sender As Object, e As EventArgs) Handles Label364.Click
        Process.Start("https://partner-one.example/")
    End Sub

    Private Sub Label365_Click(sender As Object, e As EventArgs) Handles Label365.Click
        Process.Start("https://partner-two.example/")
    End Sub

    ''' <summary>
    ''' When the file dialog returns OK, the MD5 hash of the chosen file is copied to the clipboard
    ''' as text.
    ''' </summary>
    Private Sub Button171_Click(sender As Object, e As EventArgs) Handles Button171.Click
        Dim res As DialogResult = SendLang.ShowDialog()

        If res = Windows.Forms.DialogResult.OK Then
            Clipboard.SetText(MD5FileHash(SendLang.FileName))
        End If
    End Sub

    ''' <summary>
    ''' Same backup flow as Button100_Click, but for the savegame2 folder and backup path.
    ''' </summary>
    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.Click
re:
        Try
            PictureBox17.Visible = True
            Sleep(2000)
            If Not Directory.Exists(Bpath & "\savegame2") Then
                Try
                    Directory.CreateDirectory(Bpath & "\" & "savegame2")
                Catch ex As Exception

                End Try
            End If

            ' The same character replacement as in the savegame1 backup keeps the name valid as a
            ' Windows file name.
            NowForFileName = Now
            NowForFileName = NowForFileName.Replace(".", "_")
            NowForFileName = NowForFileName.Replace(":", "_")
            NowForFileName = NowForFileName.Replace("/", "_")
            Using zip As ZipFile = New ZipFile()
                zip.AddDirectory(My.Settings.mods & "\" & "savegame2")
                zip.Save(Bpath & "\" & "savegame2" & "\" & "savegame2_" & NowForFileName & ".zip")

            End Using

            PictureBox17.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same backup flow as Button100_Click, but for the savegame3 folder and backup path.
    ''' </summary>
    Private Sub Button108_Click(sender As Object, e As EventArgs) Handles Button108.Click
re:
        Try
            PictureBox17.Visible = True
            Sleep(2000)
            If Not Directory.Exists(Bpath & "\savegame3") Then
                Try
                    Directory.CreateDirectory(Bpath & "\" & "savegame3")
                Catch ex As Exception

                End Try
            End If

            NowForFileName = Now
            NowForFileName = NowForFileName.Replace(".", "_")
            NowForFileName = NowForFileName.Replace(":", "_")
            NowForFileName = NowForFileName.Replace("/", "_")
            ' The archive is named savegame3_ followed by the time text and written under
            ' Bpath\savegame3.
            Using zip As ZipFile = New ZipFile()
                zip.AddDirectory(My.Settings.mods & "\" & "savegame3")
                zip.Save(Bpath & "\" & "savegame3" & "\" & "savegame3_" & NowForFileName & ".zip")

            End Using

            PictureBox17.Visible = False

        Catch ex As Exception

        End Try
    End Sub
End Class
