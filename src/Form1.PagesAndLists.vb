' Event handlers for the main form: picking a mod ZIP or a savegame folder, reading game and mod
' settings XML files into the settings tabs, and saving or loading ListView rows as a flat binary
' file. Mod and savegame loading hand off to LoadMod and LoadSaveGame on new threads, passing the
' chosen paths through the form fields ModFile, ModName and SaveGamePath. All settings XML paths
' are built from My.Settings.mods. For each optional mod settings file, the form shows its editing
' controls when the file reads cleanly, and otherwise shows an alternative button in their place.
' Panel3 acts as a drag handle that moves the whole borderless form.
Imports System.IO
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click 'ModDialog
        Try
            ' The filter string pairs a display label with a pattern, so only .zip files are
            ' listed in the dialog.
            OpenFileDialog1.Filter = "ZIP-Files|*.zip"
            Dim result As DialogResult = OpenFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                ' Hiding the button while loading runs keeps a second load from being started;
                ' PictureBox17 is shown as the visible sign of work in progress.
                Button18.Visible = False
                ' ModFile holds the full path and ModName only the file name with extension, and
                ' both are set before the worker thread starts so LoadMod can read them.
                ModFile = OpenFileDialog1.FileName
                ModName = OpenFileDialog1.SafeFileName
                PictureBox17.Visible = True
                Label69.Text = TryClearModEdit
                ' The status text is set and Sleep(2000) runs before the thread starts, so the
                ' message is shown while the form waits.
                Sleep(2000)
                ' LoadMod runs on its own thread, and the handler returns as soon as the thread
                ' has started.
                neuerthread1 = New Thread(AddressOf LoadMod)
                neuerthread1.Start()
            ElseIf result = DialogResult.Abort Or result = DialogResult.Cancel Then
                ' Both Cancel and Abort show the same short message, which is then cleared after
                ' the same Sleep(2000) pause.
                Label69.Text = Aborting
                Sleep(2000)
                Label69.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click 'check settings
        Try
            Dim sgload As XDocument
            Const Doc As String = "gameSettings"
            Const Att As String = "directory"
            Const localpath As String = "modsDirectoryOverride"
            ' Loads gameSettings.xml from the folder in My.Settings.mods; if the file is missing
            ' or malformed the catch is reached and the tab switch below is skipped.
            sgload = XDocument.Load(My.Settings.mods & "\gameSettings.xml")
            ' Every gameSettings element is visited, so if there were several, the labels would
            ' end up showing the last one's value.
            For Each element As XElement In sgload.Descendants(Doc)
                ' Element returns Nothing when modsDirectoryOverride is absent, and reading
                ' Attribute on it throws, which also skips the tab switch.
                Dim overridepath = element.Element(localpath).Attribute(Att)
                Label140.Text = overridepath.Value
                Label141.Text = overridepath.Value
                ' Label296 shows the stored modpath setting next to the override read from the
                ' file, so the two can be compared on TabPage18.
                Label296.Text = My.Settings.modpath
            Next
            ' The tab only changes after the XML has been read successfully.
            MetroTabControl1.SelectTab(TabPage18)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)
        If Panel45.Visible = False Then
            Panel45.Visible = True
        ElseIf Panel45.Visible = True Then
            Panel45.Visible = False
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)
        If Panel48.Visible = False Then
            Panel48.Visible = True
        ElseIf Panel48.Visible = True Then
            Panel48.Visible = False
        End If
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        MetroTabControl1.SelectTab(TabPage1)
    End Sub

    Private Sub Button79_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs)

    End Sub

    Sub SaveListViewItems(lv As ListView, path As String)
        ' FileMode.Create truncates any existing file. BinaryWriter.Write(String) stores each text
        ' with a length prefix, so no separators are needed between items.
        Using writer As New BinaryWriter(File.Open(path, FileMode.Create, FileAccess.Write))
            For Each item As ListViewItem In lv.Items
                ' SubItems includes the item's own text as subitem 0, so an item in a two-column
                ' view writes two strings: its name, then its second column.
                For Each subitem As ListViewItem.ListViewSubItem In item.SubItems
                    writer.Write(subitem.Text)
                Next
            Next
        End Using
    End Sub

    Sub LoadListViewItems(lv As ListView, path As String)
        ' The file holds no row count or column count, so reading depends on the ListView having
        ' the same number of columns as when it was saved.
        Using reader As New BinaryReader(File.Open(path, FileMode.Open, FileAccess.Read))
            ' Reading goes on until the stream is exhausted; a file that ends partway through a
            ' row makes ReadString throw.
            Do While reader.BaseStream.Position < reader.BaseStream.Length
                ' The first string of each row becomes the item text, and the loop then reads
                ' Columns.Count - 1 more strings. With 3 columns, the strings A, B, C, D, E, F
                ' load as rows (A, B, C) and (D, E, F).
                Dim item As ListViewItem = lv.Items.Add(reader.ReadString)
                For i As Integer = 1 To lv.Columns.Count - 1
                    item.SubItems.Add(reader.ReadString)
                Next
                item = Nothing
            Loop
        End Using
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Hides the status labels and then disables the timer, so each Enabled = True elsewhere
        ' gives exactly one delayed hide.
        Label69.Visible = False
        Label188.Visible = False
        Timer1.Enabled = False
    End Sub

    Private Sub PB_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel3.MouseDown
        ' allowCoolMove gates dragging in PB_MouseMove and is cleared on MouseUp, so the form
        ' moves only while the button is held on Panel3.
        allowCoolMove = True
        ' Stores the press point in Panel3's own coordinates as the grab offset.
        myCoolPoint = New Point(e.X, e.Y)
        Cursor = Cursors.Default
    End Sub

    Private Sub PB_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        If allowCoolMove Then
            ' e is relative to Panel3, which moves with the form, so each event shifts the form by
            ' the pointer's offset from the grab point. Pressed at (10,5) and now at (15,8), the
            ' form moves 5 right and 3 down, and the pointer is then back at (10,5) relative to
            ' the panel.
            Me.Location = New Point(Me.Location.X + e.X - Me.myCoolPoint.X, Me.Location.Y + e.Y - Me.myCoolPoint.Y)
        End If
    End Sub

    Private Sub PB_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel3.MouseUp
        allowCoolMove = False
        Cursor = Cursors.Default
    End Sub

    Private Sub DataGridView2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        ' Orange marks pending edits in DataGridView2; nothing is written until Button49 is
        ' clicked.
        Button49.BackColor = Color.DarkOrange
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Edits in DataGridView1 are saved at once through SaveSG, unlike DataGridView2, which
        ' waits for Button49.
        SaveSG()
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        ' Button49 turns green as SaveMod is called, clearing the orange pending state set by
        ' DataGridView2_CellEndEdit.
        Button49.BackColor = Color.LimeGreen
        SaveMod()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Application.Exit()
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        ' The list is cleared first so repeated clicks do not duplicate entries.
        ListView5.Items.Clear()
        ' Searches the music folder and all its subfolders for .mp3 files.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(
   My.Settings.mods & "\music\", FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")
            ' The item text is the bare file name for display, and the full path is kept as the
            ' second column.
            ListView5.Items.Add(System.IO.Path.GetFileName(foundFile)).SubItems.Add(foundFile)
        Next
        MetroTabControl2.SelectTab(TabPage10)
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        ' The tab is selected first, so it shows even if every settings file below fails to load.
        MetroTabControl2.SelectTab(TabPage11)
        Try
            ' Each mod settings file has its own Try, so a missing or broken file only affects its
            ' own group of controls. A missing element or attribute throws when it is read and
            ' lands in the same catch.
            Try
                Dim sgload As XDocument
                Const Doc As String = "RealClock"
                sgload = XDocument.Load(My.Settings.mods & "\modsSettings\realClock.xml")
                For Each element As XElement In sgload.Descendants(Doc)
                    Dim rend = element.Element("rendering")
                    Dim RealClockcolor = rend.Attribute("color")
                    Dim RealClockfontSizeAttribute = rend.Attribute("fontSize")
                    MetroTextbox13.Text = RealClockcolor.Value
                    MetroTextbox12.Text = RealClockfontSizeAttribute.Value
                    Dim pos = element.Element("position")
                    Dim RealClockPosX = pos.Attribute("x")
                    Dim RealClockPosY = pos.Attribute("y")
                    Dim RealClockPosDynamic = pos.Attribute("isDynamic")
                    MetroTextbox10.Text = RealClockPosX.Value
                    MetroTextbox11.Text = RealClockPosY.Value
                    ' Assigning a string to Checked relies on Visual Basic's implicit
                    ' string-to-Boolean conversion. Text such as true or false converts; text that
                    ' is neither a Boolean word nor a number throws and hides the group.
                    MetroChecker4.Checked = RealClockPosDynamic.Value
                Next
                Label94.Visible = True
                Label88.Visible = True
                Panel115.Visible = True
                Panel107.Visible = True
                ' On success the editing controls are shown and Button73 is hidden; the catch
                ' reverses this.
                Button73.Visible = False
            Catch ex As Exception
                Label94.Visible = False
                Label88.Visible = False
                Panel115.Visible = False
                Panel107.Visible = False
                Button73.Visible = True
            End Try
            Try
                Dim sgload As XDocument
                Const Doc As String = "vehicleFruitHudSettings"
                sgload = XDocument.Load(My.Settings.mods & "\modsSettings\VehicleFruitHud\vehicleFruitHudSettings.xml")
                ' If the root element name does not match, the loop body never runs, and the
                ' controls are still shown with their previous values.
                For Each element As XElement In sgload.Descendants(Doc)
                    Dim [global] = element.Element("global")
                    ' The attribute names must match the XML exactly, including prozent, so
                    ' percent is read from that name.
                    Dim percent = [global].Attribute("prozent")
                    MetroChecker19.Checked = percent.Value
                    Dim cap = [global].Attribute("capacity")
                    MetroChecker20.Checked = cap.Value
                    Dim name = [global].Attribute("name")
                    MetroChecker22.Checked = name.Value
                    Dim nameposx = [global].Attribute("namePos")
                    MetroTextbox35.Text = nameposx.Value
                    Dim schemaR = [global].Attribute("colorR")
                    MetroTextbox36.Text = schemaR.Value
                    Dim schemaG = [global].Attribute("colorG")
                    MetroTextbox37.Text = schemaG.Value
                    Dim schemaB = [global].Attribute("colorB")
                    MetroTextbox38.Text = schemaB.Value
                    Dim schemaA = [global].Attribute("colorA")
                    MetroTextbox39.Text = schemaA.Value
                    Dim schemaZoom = [global].Attribute("schemaZoom")
                    MetroTextbox40.Text = schemaZoom.Value
                    Dim schemaFixY = [global].Attribute("schemaFixY")
                    MetroTextbox41.Text = schemaFixY.Value
                    Dim schemaPos = [global].Attribute("schemaPos")
                    MetroTextbox42.Text = schemaPos.Value
                Next
                ' Button67 and the VehicleFruitHud controls are toggled in opposite directions, so
                ' only one of them is visible at a time.
                Button67.Visible = False
                MetroChecker19.Visible = True
                MetroChecker20.Visible = True
                MetroChecker22.Visible = True
                MetroTextbox35.Visible = True
                MetroTextbox36.Visible = True
                MetroTextbox37.Visible = True
                MetroTextbox38.Visible = True
                MetroTextbox39.Visible = True
                MetroTextbox40.Visible = True
                MetroTextbox41.Visible = True
                MetroTextbox42.Visible = True
            Catch ex As Exception
                Button67.Visible = True
                MetroChecker19.Visible = False
                MetroChecker20.Visible = False
                MetroChecker22.Visible = False
                MetroTextbox35.Visible = False
                MetroTextbox36.Visible = False
                MetroTextbox37.Visible = False
                MetroTextbox38.Visible = False
                MetroTextbox39.Visible = False
                MetroTextbox40.Visible = False
                MetroTextbox41.Visible = False
                MetroTextbox42.Visible = False
            End Try
            Try
                Dim sgload As XDocument
                Const Doc As String = "animalsHUD"
                sgload = XDocument.Load(My.Settings.mods & "\modsSettings\animalsHUD\animalsHUD.xml")
                For Each element As XElement In sgload.Descendants(Doc)
                    ' The settings are read from the nested path animalsHUD, settings, setting; if
                    ' either child element is missing, the read throws.
                    Dim setting = element.Element("settings").Element("setting")
                    Dim size = setting.Attribute("fontsize")
                    MetroTextbox14.Text = size.Value
                    Dim chicken = setting.Attribute("animalsChickenHudActive")
                    MetroChecker5.Checked = chicken.Value
                    Dim cow = setting.Attribute("animalsCowHudActive")
                    MetroChecker6.Checked = cow.Value
                    Dim horse = setting.Attribute("animalsHorseHudActive")
                    MetroChecker7.Checked = horse.Value
                    Dim pig = setting.Attribute("animalsPigHudActive")
                    MetroChecker8.Checked = pig.Value
                    Dim sheep = setting.Attribute("animalsSheepHudActive")
                    MetroChecker9.Checked = sheep.Value
                Next
                Button75.Visible = False
                MetroTextbox14.Visible = True
                MetroChecker5.Visible = True
                MetroChecker6.Visible = True
                MetroChecker7.Visible = True
                MetroChecker8.Visible = True
                MetroChecker9.Visible = True
            Catch ex As Exception
                Button75.Visible = True
                MetroTextbox14.Visible = False
                MetroChecker5.Visible = False
                MetroChecker6.Visible = False
                MetroChecker7.Visible = False
                MetroChecker8.Visible = False
                MetroChecker9.Visible = False
            End Try
            Try
                Dim sgload As XDocument
                Const Doc As String = "TSX_EnhancedVehicle"
                sgload = XDocument.Load(My.Settings.mods & "\modsSettings\TSX_EnhancedVehicle\TSX_EnhancedVehicle_v1.xml")
                ' Each section inside the loop has its own empty catch, so a missing global or hud
                ' part only leaves those controls unchanged.
                For Each myElement As XElement In sgload.Descendants(Doc)

                    ' Because the inner catches absorb errors from the sections, the outer catch
                    ' for this file is reached only when the file cannot be loaded or parsed.
                    Try
                        Dim globalfunctions = myElement.Element("global").Element("functions")
                        Dim differentialisenabled = globalfunctions.Attribute("differentialIsEnabled")
                        MetroChecker10.Checked = differentialisenabled.Value
                        Dim hydrauliisenabled = globalfunctions.Attribute("hydraulicIsEnabled")
                        MetroChecker11.Checked = hydrauliisenabled.Value
                        Dim shuttleisenabled = globalfunctions.Attribute("shuttleIsEnabled")
                        MetroChecker12.Checked = shuttleisenabled.Value
                    Catch ex As Exception

                    End Try

                    Try
                        Dim globaltext = myElement.Element("global").Element("text")
                        Dim textfontsize = globaltext.Attribute("fontSize")
                        MetroTextbox27.Text = textfontsize.Value
                        Dim textolborder = globaltext.Attribute("overlayBorder")
                        MetroTextbox30.Text = textolborder.Value
                        Dim textoltransa = globaltext.Attribute("overlayTransparancy")
                        MetroTextbox31.Text = textoltransa.Value
                    Catch ex As Exception

                    End Try

                    Try
                        Dim hud = myElement.Element("hud").Element("diff")
                        Dim enabled = hud.Attribute("enabled")
                        MetroChecker13.Checked = enabled.Value
                        Dim posx = hud.Attribute("posX")
                        MetroTextbox15.Text = posx.Value
                        Dim posy = hud.Attribute("posY")
                        MetroTextbox16.Text = posy.Value
                        Dim zoom = hud.Attribute("zoomFactor")
                        MetroTextbox17.Text = zoom.Value
                    Catch ex As Exception

                    End Try

                    Try
                        Dim hud = myElement.Element("hud").Element("dmg")
                        Dim enabled = hud.Attribute("enabled")
                        MetroChecker14.Checked = enabled.Value
                        Dim posx = hud.Attribute("posX")
                        MetroTextbox20.Text = posx.Value
                        Dim posy = hud.Attribute("posY")
                        ' This field is filled with CStr of the attribute object rather than its
                        ' Value, unlike the sibling posY fields.
                        MetroTextbox19.Text = CStr(posy)
                    Catch ex As Exception

                    End Try

                    Try
                        Dim hud = myElement.Element("hud").Element("fuel")
                        Dim enabled = hud.Attribute("enabled")
                        MetroChecker15.Checked = enabled.Value
                        Dim posx = hud.Attribute("posX")
                        MetroTextbox23.Text = posx.Value
                        Dim posy = hud.Attribute("posY")
                        MetroTextbox22.Text = posy.Value
                    Catch ex As Exception

                    End Try

                    Try
                        Dim hud = myElement.Element("hud").Element("misc")
                        Dim enabled = hud.Attribute("enabled")
                        MetroChecker18.Checked = enabled.Value
                        Dim posx = hud.Attribute("posX")
                        MetroTextbox29.Text = posx.Value
                        Dim posy = hud.Attribute("posY")
                        MetroTextbox28.Text = posy.Value
                    Catch ex As Exception

                    End Try

                    Try
                        Dim hud = myElement.Element("hud").Element("rpm")
                        Dim enabled = hud.Attribute("enabled")
                        MetroChecker17.Checked = enabled.Value
                        Dim posx = hud.Attribute("posX")
                        MetroTextbox26.Text = posx.Value
                        Dim posy = hud.Attribute("posY")
                        MetroTextbox25.Text = posy.Value
                    Catch ex As Exception

                    End Try

                    Try
                        Dim hud = myElement.Element("hud").Element("shuttle")
                        Dim enabled = hud.Attribute("enabled")
                        MetroChecker16.Checked = enabled.Value
                        Dim posx = hud.Attribute("posX")
                        MetroTextbox21.Text = posx.Value
                        Dim posy = hud.Attribute("posY")
                        MetroTextbox18.Text = posy.Value
                    Catch ex As Exception

                    End Try

                    Try
                        Dim hud = myElement.Element("hud").Element("temp")
                        Dim enabled = hud.Attribute("enabled")
                        MetroChecker21.Checked = enabled.Value
                        Dim posx = hud.Attribute("posX")
                        MetroTextbox34.Text = posx.Value
                        Dim posy = hud.Attribute("posY")
                        MetroTextbox33.Text = posy.Value
                    Catch ex As Exception

                    End Try

                Next
                ' These controls are shown whenever the file parses, even if every hud section
                ' above failed.
                Button76.Visible = False
                Panel149.Visible = True
                Label118.Visible = True
                Label102.Visible = True
                Panel138.Visible = True
                Panel144.Visible = True
                Panel148.Visible = True
                Label101.Visible = True
                Panel137.Visible = True

            Catch ex As Exception
                ' Reached only when TSX_EnhancedVehicle_v1.xml cannot be loaded or parsed, so
                ' Button76 appears in place of the panels.
                Button76.Visible = True
                Panel149.Visible = False
                Label118.Visible = False
                Label102.Visible = False
                Panel138.Visible = False
                Panel144.Visible = False
                Panel148.Visible = False
                Label101.Visible = False
                Panel137.Visible = False
            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        Try
            ' The folder dialog opens at the mods folder from settings.
            SaveGameDialog.SelectedPath = My.Settings.mods
            If SaveGameDialog.ShowDialog() = DialogResult.OK Then
                Label69.Visible = True
                Label69.Text = SaveGameIsLoading
                PictureBox17.Visible = True
                Label37.Visible = True
                Panel73.Visible = True
                Panel102.Visible = True
                Button25.Enabled = True
                ' Button46 shows the chosen folder path as its caption.
                Button46.Text = SaveGameDialog.SelectedPath
                ' SaveGamePath is assigned before the worker thread is created, so LoadSaveGame
                ' sees the chosen folder when it starts.
                SaveGamePath = SaveGameDialog.SelectedPath
                ' LoadSaveGame runs on a separate thread, while the status label, indicator and
                ' panels above stay visible on the form.
                neuerthread2 = New Thread(AddressOf LoadSaveGame)
                neuerthread2.Start()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
