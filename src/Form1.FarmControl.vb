' Copies the values from the form's settings controls into four XML configuration files under the
' mods folder. It also stores folder and file paths and general preferences in My.Settings,
' switches tabs and opens web pages. The XML save handler builds every file path from
' My.Settings.mods, so that folder has to be chosen first (Button68) before any file can be found.
' Each XML file is loaded, changed in place and saved again; nothing is kept between clicks.
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Net
Imports System.Xml.Linq
Imports System.Diagnostics
Imports Ionic.Zip


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each file sits in its own Try block, so a missing or malformed file does not stop the others
    ''' from being saved. Within one block, a missing element makes Element return Nothing and the
    ''' next .Attribute call throws. A missing attribute throws on .Value in the same way. Either
    ''' case abandons that whole file before Save, so the file on disk stays as it was.
    ''' </summary>
    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        Try
            Dim XMLi3 As XDocument = XDocument.Load(My.Settings.mods & "\modsSettings\realClock.xml")
            ' Descendants matches RealClock elements at any depth. Every match gets the same
            ' values. With zero matches the loop body never runs and the file is saved back
            ' unchanged.
            For Each EleInte As XElement In XMLi3.Descendants("RealClock")
                Dim ele3 As XElement = EleInte.Element("rendering")
                Dim ele5 As XElement = EleInte.Element("position")
                Dim Att As XAttribute = ele3.Attribute("color")
                Dim Att2 As XAttribute = ele3.Attribute("fontSize")
                Dim Att5 As XAttribute = ele5.Attribute("x")
                Dim Att6 As XAttribute = ele5.Attribute("y")
                Dim Att7 As XAttribute = ele5.Attribute("isDynamic")
                Att.Value = MetroTextbox13.Text
                Att2.Value = MetroTextbox12.Text
                Att5.Value = MetroTextbox10.Text
                Att6.Value = MetroTextbox11.Text
                ' Checked is a Boolean, and assigning it to the string Value converts it
                ' implicitly, so the attribute is written as the text True or False.
                Att7.Value = MetroChecker4.Checked
            Next
            ' Save is reached only if every attribute lookup in the loop succeeded; otherwise the
            ' in-memory edits are discarded with the document.
            XMLi3.Save(My.Settings.mods & "\modsSettings\realClock.xml")
        Catch ex4 As Exception
        End Try

        Try
            ' Same load, edit and save pattern as above, for a file one folder deeper under
            ' modsSettings.
            Dim XMLi3 As XDocument = XDocument.Load(My.Settings.mods & "\modsSettings\VehicleFruitHud\vehicleFruitHudSettings.xml")
            For Each EleInte As XElement In XMLi3.Descendants("vehicleFruitHudSettings")
                Dim ele1 As XElement = EleInte.Element("global")
                Dim Att7 As XAttribute = ele1.Attribute("colorA")
                Dim AttM3 As XAttribute = ele1.Attribute("colorB")
                Dim Att9 As XAttribute = ele1.Attribute("colorG")
                Dim A10 As XAttribute = ele1.Attribute("colorR")
                Dim A11 As XAttribute = ele1.Attribute("name")
                Dim A12 As XAttribute = ele1.Attribute("namePos")
                Dim A13 As XAttribute = ele1.Attribute("prozent")
                Dim A14 As XAttribute = ele1.Attribute("capacity")
                Dim A15 As XAttribute = ele1.Attribute("schemaFixY")
                Dim A16 As XAttribute = ele1.Attribute("schemaPos")
                Dim A17 As XAttribute = ele1.Attribute("schemaZoom")

                Att7.Value = MetroTextbox39.Text
                AttM3.Value = MetroTextbox38.Text
                Att9.Value = MetroTextbox37.Text
                A10.Value = MetroTextbox36.Text
                ' name, prozent and capacity come from checkboxes and are stored as True/False
                ' text. The other eight attributes take raw textbox text with no validation, so a
                ' typo is written to the file as typed.
                A11.Value = MetroChecker22.Checked
                A12.Value = MetroTextbox35.Text
                A13.Value = MetroChecker19.Checked
                A14.Value = MetroChecker20.Checked
                A15.Value = MetroTextbox41.Text
                A16.Value = MetroTextbox42.Text
                A17.Value = MetroTextbox40.Text
            Next
            XMLi3.Save(My.Settings.mods & "\modsSettings\VehicleFruitHud\vehicleFruitHudSettings.xml")
        Catch ex4 As Exception
        End Try

        Try
            Dim T As XDocument = XDocument.Load(My.Settings.mods & "\modsSettings\animalsHUD\animalsHUD.xml")
            For Each BAs_eleI3 As XElement In T.Descendants("animalsHUD")
                ' Only the first setting child of the first settings element is updated. If
                ' settings is missing, the second Element call runs on Nothing and throws,
                ' skipping this file entirely.
                Dim A8 As XElement = BAs_eleI3.Element("settings").Element("setting")
                Dim Att As XAttribute = A8.Attribute("fontsize")
                Dim Att9 As XAttribute = A8.Attribute("animalsChickenHudActive")
                Dim Att10 As XAttribute = A8.Attribute("animalsCowHudActive")
                Dim Att11 As XAttribute = A8.Attribute("animalsHorseHudActive")
                Dim Att12 As XAttribute = A8.Attribute("animalsPigHudActive")
                Dim Att13 As XAttribute = A8.Attribute("animalsSheepHudActive")

                Att.Value = MetroTextbox14.Text
                Att9.Value = MetroChecker5.Checked
                Att10.Value = MetroChecker6.Checked
                Att11.Value = MetroChecker7.Checked
                Att12.Value = MetroChecker8.Checked
                Att13.Value = MetroChecker9.Checked
             Next
            T.Save(My.Settings.mods & "\modsSettings\animalsHUD\animalsHUD.xml")
        Catch ex As Exception
        End Try

        Try
            ' Unlike the three files above, every sub-section here has its own inner Try. A
            ' missing element or attribute therefore skips only that section, and the file is
            ' still saved with whichever sections succeeded.
            Dim EnhancedXML As XDocument = XDocument.Load(My.Settings.mods & "\modsSettings\TSX_EnhancedVehicle\TSX_EnhancedVehicle_v1.xml")
            For Each EnhancedElem As XElement In EnhancedXML.Descendants("TSX_EnhancedVehicle")
                Try
                    ' global/functions holds three switches, each written as True or False text
                    ' from MetroChecker10 to 12.
                    Dim Ele2 As XElement = EnhancedElem.Element("global").Element("functions")
                    Dim Attribut As XAttribute = Ele2.Attribute("differentialIsEnabled")
                    Dim Attribut2 As XAttribute = Ele2.Attribute("hydraulicIsEnabled")
                    Dim Attribut3 As XAttribute = Ele2.Attribute("shuttleIsEnabled")

                    Attribut.Value = MetroChecker10.Checked
                    Attribut2.Value = MetroChecker11.Checked
                    Attribut3.Value = MetroChecker12.Checked
                Catch exno As Exception
                End Try

                Try
                    Dim Ele2 As XElement = EnhancedElem.Element("global").Element("text")
                    Dim Atrribut As XAttribute = Ele2.Attribute("fontSize")
                    Dim Atrribut2 As XAttribute = Ele2.Attribute("overlayBorder")
                    Dim Atrribut3 As XAttribute = Ele2.Attribute("overlayTransparancy")

                    Atrribut.Value = MetroTextbox27.Text
                    Atrribut2.Value = MetroTextbox30.Text
                    Atrribut3.Value = MetroTextbox31.Text
                Catch ex As Exception
                End Try

                Try
                    ' The hud sections below all follow the same shape (enabled flag plus
                    ' posX/posY); diff is the only one that also carries zoomFactor.
                    Dim Ele As XElement = EnhancedElem.Element("hud").Element("diff")
                    Dim Attribute1 As XAttribute = Ele.Attribute("enabled")
                    Dim Attribute2 As XAttribute = Ele.Attribute("posX")
                    Dim Attribute3 As XAttribute = Ele.Attribute("posY")
                    Dim Attribute4 As XAttribute = Ele.Attribute("zoomFactor")

                    Attribute1.Value = MetroChecker13.Checked
                    Attribute2.Value = MetroTextbox15.Text
                    Attribute3.Value = MetroTextbox16.Text
                    Attribute4.Value = MetroTextbox17.Text
                Catch ex As Exception
                End Try

                Try
                    Dim Ele2 As XElement = EnhancedElem.Element("hud").Element("dmg")
                    Dim At2 As XAttribute = Ele2.Attribute("enabled")
                    Dim At3 As XAttribute = Ele2.Attribute("posX")
                    Dim At4 As XAttribute = Ele2.Attribute("posY")

                    At2.Value = MetroChecker14.Checked
                    At3.Value = MetroTextbox20.Text
                    At4.Value = MetroTextbox19.Text
                Catch ex As Exception
                End Try

                Try
                    Dim Ele2 As XElement = EnhancedElem.Element("hud").Element("fuel")
                    Dim A2 As XAttribute = Ele2.Attribute("enabled")
                    Dim A3 As XAttribute = Ele2.Attribute("posX")
                    Dim A4 As XAttribute = Ele2.Attribute("posY")

                    A2.Value = MetroChecker15.Checked
                    A3.Value = MetroTextbox23.Text
                    A4.Value = MetroTextbox22.Text
                Catch ex As Exception
                End Try

                Try
                    Dim Ele2 As XElement = EnhancedElem.Element("hud").Element("misc")
                    Dim A2 As XAttribute = Ele2.Attribute("enabled")
                    Dim A3 As XAttribute = Ele2.Attribute("posX")
                    Dim A4 As XAttribute = Ele2.Attribute("posY")

                    A2.Value = MetroChecker18.Checked
                    A3.Value = MetroTextbox29.Text
                    A4.Value = MetroTextbox28.Text
                Catch exx As Exception
                End Try

                Try
                    Dim Ele2 As XElement = EnhancedElem.Element("hud").Element("rpm")
                    Dim A2 As XAttribute = Ele2.Attribute("enabled")
                    Dim A3 As XAttribute = Ele2.Attribute("posX")
                    Dim A4 As XAttribute = Ele2.Attribute("posY")

                    A2.Value = MetroChecker17.Checked
                    A3.Value = MetroTextbox26.Text
                    A4.Value = MetroTextbox25.Text
                Catch ex As Exception
                End Try

                Try
                    Dim Ele As XElement = EnhancedElem.Element("hud").Element("shuttle")
                    Dim A1 As XAttribute = Ele.Attribute("enabled")
                    Dim A2 As XAttribute = Ele.Attribute("posX")
                    Dim A3 As XAttribute = Ele.Attribute("posY")

                    A1.Value = MetroChecker16.Checked
                    A2.Value = MetroTextbox21.Text
                    A3.Value = MetroTextbox18.Text
                Catch ex As Exception
                End Try

                Try
                    ' Here enabled is assigned before posX and posY are looked up. If posX is
                    ' missing, the enabled change is still kept in the saved file while the
                    ' positions are not.
                    Dim Ele As XElement = EnhancedElem.Element("hud").Element("temp")
                    Dim A2 As XAttribute = Ele.Attribute("enabled")
                    A2.Value = MetroChecker21.Checked
                    Dim A3 As XAttribute = Ele.Attribute("posX")
                    Dim A4 As XAttribute = Ele.Attribute("posY")

                    A3.Value = MetroTextbox34.Text
                    A4.Value = MetroTextbox33.Text
                Catch ex As Exception
                End Try
            Next
            ' The success alert depends only on this last file being saved. It appears even if any
            ' of the three earlier files failed silently, and does not appear if this file fails
            ' even though the others were saved.
            EnhancedXML.Save(My.Settings.mods & "\modsSettings\TSX_EnhancedVehicle\TSX_EnhancedVehicle_v1.xml")
            MetroAlert1.DefaultText = SettingsSave
            MetroAlert1.Show()
        Catch exno As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs SaveSG first, then hides Label37, Panel73 and Panel102, disables this button and resets
    ''' Button46's caption. If SaveSG throws, none of the UI changes happen, because there is no Try
    ''' here.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        SaveSG()
        Label37.Visible = False
        Panel73.Visible = False
        Button25.Enabled = False
        Button46.Text = "[URL]"
        Panel102.Visible = False
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        ' Button26 and Button16 both return to TabPage1.
        Me.MetroTabControl1.SelectTab(TabPage1)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Minimizes the window rather than closing it.
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.MetroTabControl1.SelectTab(TabPage13)
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Me.MetroTabControl1.SelectTab(TabPage1)
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        ' A folder chooser sets the root from which Button59 builds every XML path. Save persists
        ' the value and Reload re-reads it. Cancelling leaves the stored setting and the textbox
        ' untouched.
        ModDialog.Description = SelectFolder

        If ModDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            MetroTextbox32.Text = ModDialog.SelectedPath
            My.Settings.mods = MetroTextbox32.Text
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
        ' Same pattern as Button68, but the chosen folder is stored as FSXML.
        ModDialog.Description = SelectFolder
        If ModDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            MetroTextbox55.Text = ModDialog.SelectedPath
            My.Settings.FSXML = MetroTextbox55.Text
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        ' OpenFileDialog2 is shared with Button69, so its filter and last FileName carry over
        ' between picking the exe and the log file.
        If OpenFileDialog2.ShowDialog = DialogResult.OK Then
            MetroTextbox56.Text = OpenFileDialog2.FileName
            My.Settings.exe = MetroTextbox56.Text
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click
        If OpenFileDialog2.ShowDialog = DialogResult.OK Then
            MetroTextbox57.Text = OpenFileDialog2.FileName
            ' The chosen file path is stored as the log setting and persisted immediately.
            My.Settings.log = MetroTextbox57.Text
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click
        ' ASPEED is stored as raw text before it is tried on the tab control. If the text is not
        ' numeric (for example "abc"), the implicit conversion throws and the message is shown.
        ' Save still runs afterwards, so the invalid text is persisted anyway.
        My.Settings.LSUCheck = MetroSwitch1.Checked
        My.Settings.UCheck = MetroSwitch2.Checked
        My.Settings.usrname = MetroTextbox54.Text
        My.Settings.ASPEED = MetroTextbox24.Text
        Try
            MetroTabControl1.AnimationSpeed = MetroTextbox24.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The language stored here is whatever item the combo currently holds; changing the combo
        ' alone applies the language (see cb_language) but does not persist it until this button
        ' is pressed.
        My.Settings.lang = cb_language.SelectedItem
        My.Settings.Save()
        My.Settings.Reload()
        MetroAlert1.DefaultText = SettingsSave
        MetroAlert1.Show()
    End Sub

    Private Sub Label166_Click(sender As Object, e As EventArgs) Handles Label166.Click
        Try
            ' Passing a web address to Process.Start hands it to the shell, which opens the
            ' default browser. Any failure to launch is swallowed.
            System.Diagnostics.Process.Start("https://www.newtonsoft.com/json")
        Catch ex As Exception
            'Error? Hilfe! ;)
        End Try
    End Sub

    Private Sub cb_language_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_language.SelectedIndexChanged
        Try
            ' If no item is selected, SelectedItem is Nothing and ToString throws; that exception
            ' is shown together with its stack trace instead of being ignored.
            i18n.SetLanguage(cb_language.SelectedItem.ToString)
        Catch ex As Exception
            MsgBox(ex.Message + "--" + ex.StackTrace)
        End Try
    End Sub

    Private Sub Label157_Click(sender As Object, e As EventArgs) Handles Label157.Click
        Try
            System.Diagnostics.Process.Start("https://www.studio-site.example/")
        Catch ex As Exception
            'Error? Hilfe! ;)
        End Try
    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        Try
            ' Button73, 67, 75 and 76 each open a mod's download page in the browser. Launch
            ' errors are ignored without any message.
            System.Diagnostics.Process.Start("https://www.farming-simulator.com/mod.php?lang=de&country=at&mod_id=117935")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        Try
            System.Diagnostics.Process.Start("https://www.modhoster.de/mods/vehiclefruit-hud")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        Try
            System.Diagnostics.Process.Start("https://www.modhoster.de/mods/animals-hud-tiere-anzahl-fullstande-sauberkeit")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        Try
            System.Diagnostics.Process.Start("https://www.modhoster.de/mods/enhancedvehicle")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empty handler; clicking Label19 does nothing.
    ''' </summary>
    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click
    End Sub

    Private Sub ListView4_DoubleClick(sender As Object, e As EventArgs) Handles ListView4.DoubleClick
        Try
            ' SelectedItems(0) throws when the list is double-clicked with nothing selected; that
            ' error is shown in a message box. The selected text is handed to LogFix before Show,
            ' so the form has it when it appears.
            LogFix.SelectedItemLog = ListView4.SelectedItems(0).Text
            LogFix.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub client_UploadProgressChanged(ByVal sender As Object, ByVal e As UploadProgressChangedEventArgs) Handles client.UploadProgressChanged
        ' ProgressPercentage runs from 0 to 100. For example, 42 produces the label text ending in
        ' "42%".
        Label69.Text = "Mod-Datei wird Hochgeladen: " & e.ProgressPercentage & "%"
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        ' Switches the tab control to TabPage15.
        Me.MetroTabControl1.SelectTab(TabPage15)
    End Sub

    ''' <summary>
    ''' Empty handler; clicking Button80 does nothing.
    ''' </summary>
    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
    End Sub

End Class
