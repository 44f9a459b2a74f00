' Reads a game save folder's farms.xml, careerSavegame.xml and items.xml with LINQ to XML and
' copies their values into the form's combo boxes and text boxes. LoadSaveGame does all file
' reading and parsing on its calling thread and hands each control change to the UI thread through
' BeginInvoke, so the order of the posts is the order in which the controls change. Each career
' setting is read inside its own Try with an empty Catch, so a missing or malformed setting leaves
' its control as it was and the remaining settings still load. Three click handlers switch
' MetroTabControl1 to a fixed tab page.
Imports System, System.IO, System.Collections
Imports System.Runtime.InteropServices
Imports System.Xml, System.Xml.Linq
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Save Game List"

    ''' <summary>
    ''' Every control change is posted with BeginInvoke, so this method can run off the UI thread.
    ''' The files are read on the calling thread, and the posted actions run later on the UI thread
    ''' in the order they were posted. If farms.xml or careerSavegame.xml cannot be loaded, control
    ''' jumps past the final two posts to the outer Catch, which hides PictureBox17 and Label69 and
    ''' shows the error message.
    ''' </summary>
    Sub LoadSaveGame()
        Try
            ' These two form fields go back to zero at the start of every load, before any file is
            ' read, so they are reset even when the load later fails.
            SelectCount = 0
            SaveCounFillType = 0
            ' The path is built by plain concatenation with a backslash, so SelectedPath must name
            ' the save folder itself. XDocument.Load throws if the file is missing or is not
            ' well-formed XML, and that ends the load before anything has been posted.
            Dim doc As XDocument = XDocument.Load(SaveGameDialog.SelectedPath & "\farms.xml")
            ' Clearing is posted only after farms.xml has loaded, so a failed load leaves the
            ' previous folder's lists untouched. Both lists are cleared here, although
            ' MetroComboBox21 is filled only further down.
            Me.BeginInvoke(Sub()
                               MetroComboBox5.Items.Clear()
                               MetroComboBox21.Items.Clear()
                           End Sub)
            For Each e As XElement In doc.Descendants("farm")
                ' game is declared inside the loop, so each posted lambda captures its own
                ' attribute rather than the last one. With two farm elements whose farmId values
                ' are 1 and 2, the list ends up as 1, 2 in document order.
                Dim game As XAttribute = e.Attribute("farmId")
                Me.BeginInvoke(Sub()
                                   MetroComboBox5.Items.Add(game.Value)
                               End Sub)
            Next

            ' This is posted after every Add, so on the UI thread it runs once the list is filled
            ' and selects the first farm id.
            Me.BeginInvoke(Sub()
                               MetroComboBox5.SelectedIndex = 0
                           End Sub)
            ' If this load fails, the farm list posts are already queued, so MetroComboBox5 shows
            ' the new folder's farms while the setting controls keep their earlier values.
            Dim docCareer As XDocument = XDocument.Load(SaveGameDialog.SelectedPath & "\careerSavegame.xml")

            Try
                For Each CareerSave As XElement In docCareer.Descendants("careerSavegame")
                    ' Converting an XElement with CStr gives Nothing when stopAndGoBraking is
                    ' absent, so neither branch matches and nothing is thrown for a missing
                    ' element. Only a missing settings element throws here, and the empty Catch
                    ' swallows it.
                    Dim settings As XElement = CareerSave.Element("settings").Element("stopAndGoBraking")
                    ' Every true/false setting in this method uses the same mapping: index 0 for
                    ' "true", index 1 for "false", and any other text leaves the combo box
                    ' unchanged.
                    If CStr(settings) = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox16.SelectedIndex = 0
                                       End Sub)
                    ElseIf CStr(settings) = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox16.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try

            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("fruitDestruction")
                    ' Unlike the CStr form above, reading .Value on a missing element throws a
                    ' NullReferenceException. The empty Catch swallows it, so the combo box keeps
                    ' its current selection. The blocks that follow work the same way.
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox17.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox17.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try

            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("weedsEnabled")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox18.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox18.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try

            ' MetroComboBox21 and the farm ids in MetroComboBox5 are cleared above, so another
            ' folder starts with its own lists.
            Try
                ' If the file holds several settings elements, each iteration overwrites
                ' MetroTextbox48, so the last name is the one shown. Every name is still appended
                ' to MetroComboBox21.
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim savegameName As XElement = CareerSave.Element("savegameName")
                    Me.BeginInvoke(Sub()
                                       MetroTextbox48.Text = savegameName.Value
                                   End Sub)
                    Me.BeginInvoke(Sub()
                                       MetroComboBox21.Items.Add(savegameName.Value)
                                   End Sub)
                    Me.BeginInvoke(Sub()
                                   End Sub)
                Next
            Catch ex As Exception
            End Try
            Try
                For Each savegame As XElement In docCareer.Descendants("settings")
                    Dim _playerName As XElement = savegame.Element("playerName")
                    Me.BeginInvoke(Sub()
                                       ' As with the savegame name, the last settings element's
                                       ' playerName is the one left in the text box.
                                       MetroTextbox49.Text = _playerName.Value
                                   End Sub)
                Next
            Catch ex As Exception
            End Try
            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("isPlantWitheringEnabled")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox10.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox10.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try

            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("trafficEnabled")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox11.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox11.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try


            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("automaticMotorStartEnabled")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox12.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox12.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try

            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("plowingRequiredEnabled")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox13.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox13.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try

            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("limeRequired")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox14.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox14.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try
            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("fuelUsageLow")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox6.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox6.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try

            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("helperBuyFuel")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox7.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox7.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try


            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("helperBuySeeds")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox8.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox8.SelectedIndex = 1
                                       End Sub)
                    End If
                Next
            Catch ex As Exception
            End Try


            ' The four text-field reads below are nested inside this Try. If helperBuyFertilizer
            ' is missing, its exception jumps past them, and difficulty, economicDifficulty,
            ' autoSaveInterval and dirtInterval are not loaded.
            Try
                For Each CareerSave As XElement In docCareer.Descendants("settings")
                    Dim settings As XElement = CareerSave.Element("helperBuyFertilizer")
                    If settings.Value = "true" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox9.SelectedIndex = 0
                                       End Sub)
                    ElseIf settings.Value = "false" Then
                        Me.BeginInvoke(Sub()
                                           MetroComboBox9.SelectedIndex = 1
                                       End Sub)
                    End If
                Next

                Try
                    For Each savegame As XElement In docCareer.Descendants("settings")
                        Dim _difficulty As XElement = savegame.Element("difficulty")
                        Me.BeginInvoke(Sub()
                                           ' The text fields take the element text as it stands,
                                           ' without checking it as a number or as true/false.
                                           MetroTextbox53.Text = _difficulty.Value
                                       End Sub)
                    Next
                Catch ex As Exception
                End Try

                Try
                    For Each savegame As XElement In docCareer.Descendants("settings")
                        Dim _economicDifficulty As XElement = savegame.Element("economicDifficulty")
                        Me.BeginInvoke(Sub()
                                           MetroTextbox52.Text = _economicDifficulty.Value
                                       End Sub)
                    Next
                Catch ex As Exception
                End Try

                Try
                    For Each savegame As XElement In docCareer.Descendants("settings")
                        Dim _autoSaveInterval As XElement = savegame.Element("autoSaveInterval")
                        Me.BeginInvoke(Sub()
                                           MetroTextbox50.Text = _autoSaveInterval.Value
                                       End Sub)
                    Next
                Catch ex As Exception
                End Try

                Try
                    For Each savegame As XElement In docCareer.Descendants("settings")
                        Dim _dirtInterval As XElement = savegame.Element("dirtInterval")
                        Me.BeginInvoke(Sub()
                                           MetroTextbox51.Text = _dirtInterval.Value
                                       End Sub)
                    Next
                Catch ex As Exception
                End Try
            Catch ex As Exception
            End Try
            Try
                ' items.xml is loaded from SaveGamePath, not from SaveGameDialog.SelectedPath as
                ' the other two files are. A failure here is swallowed, so a missing or unreadable
                ' inventory file skips only the class-name list and its selection.
                Dim Inventario As XDocument = XDocument.Load(SaveGamePath & "\items.xml")

                For Each inventar As XElement In Inventario.Descendants("items")
                    ' Descendants is used at both levels, so item elements at any depth under any
                    ' items element are collected.
                    For Each inventarSo As XElement In inventar.Descendants("item")
                        Dim _InventarString As XAttribute = inventarSo.Attribute("className")
                        Me.BeginInvoke(Sub()
                                           ' The duplicate check runs on the UI thread when the
                                           ' action executes. Because the earlier posted Adds have
                                           ' already run by then, each className appears once, and
                                           ' a className equal to a savegame name added above is
                                           ' skipped as well.
                                           If Not MetroComboBox21.Items.Contains(_InventarString.Value) Then MetroComboBox21.Items.Add(_InventarString.Value)
                                       End Sub)
                    Next
                Next
                ' This call runs on the calling thread, between queuing the class names and
                ' queuing the selection.
                Sleep(2000)
                Me.BeginInvoke(Sub()
                                   ' This selects the first entry: the first savegame name if one
                                   ' was added, otherwise the first className.
                                   MetroComboBox21.SelectedIndex = 0
                               End Sub)
            Catch ex As Exception
            End Try
            ' These two hides are posted last, so on the normal path both controls disappear only
            ' after every queued list and setting change has been applied.
            Me.BeginInvoke(Sub()
                               PictureBox17.Visible = False
                           End Sub)
            Me.BeginInvoke(Sub()
                               Label69.Visible = False
                           End Sub)
        Catch ex As Exception
            ' A single posted action hides both controls and shows ex.Message, so the message box
            ' opens from the UI thread.
            Me.BeginInvoke(Sub()
                               PictureBox17.Visible = False
                               Label69.Visible = False
                               MsgBox(ex.Message)
                           End Sub)
        End Try
    End Sub


#End Region

#Region "Directxh"
    Private Sub Button12_Click_1(sender As Object, e As EventArgs) Handles Button12.Click
        ' Only the selected tab changes here, and no load state is touched.
        MetroTabControl1.SelectTab(TabPage8)
    End Sub

    Private Sub Button29_Click_1(sender As Object, e As EventArgs) Handles Button29.Click
        ' Like the handler above, this only changes which tab page is shown.
        MetroTabControl1.SelectTab(TabPage7)
    End Sub

#End Region

#Region "Database Access"
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        ' This selects TabPage6 and leaves all other form state as it is.
        MetroTabControl1.SelectTab(TabPage6)
    End Sub

#End Region

End Class
