' Writes the values shown on the form back into three XML files in the folder chosen in
' SaveGameDialog: items.xml, careerSavegame.xml and farms.xml. SaveSG loads each file into memory
' and edits attributes and elements there. It writes the files to disk only after every edit step
' has finished, so an exception that escapes the edits ends the method before any file is saved.
' IsSave is cleared on entry and set to True only after all three saves, and the button handlers
' below read it after SaveSG returns. Item edits come row by row from DataGridView1, and the
' settings and farm edits come from the text boxes and combo boxes.
Imports MetroSuite
Imports System.Security.Cryptography
Imports System.Xml
Imports Ionic.Zip
Imports System.Xml.Linq

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each file must exist in SelectedPath; if XDocument.Load fails, the outer Catch shows the
    ''' error and nothing is written.
    ''' </summary>
    Public Sub SaveSG()
        Try
            ' Cleared first so that a failure at any later step leaves it False for the callers
            ' that check it.
            IsSave = False
            Dim doc As XDocument = XDocument.Load(SaveGameDialog.SelectedPath & "\items.xml")
            ' Each grid row gives class (column 0), id (column 1), fill type (column 3) and the
            ' new value (column 4), and is matched against every item element. If any of these
            ' cells holds Nothing, ToString throws and the outer handler stops the whole save.
            For i As Integer = 0 To DataGridView1.RowCount - 1
                Dim valueToLookFor As String = DataGridView1.Rows(i).Cells(1).Value.ToString
                Dim valueToLookFor2 As String = DataGridView1.Rows(i).Cells(3).Value.ToString
                Dim SetvallString As String = DataGridView1.Rows(i).Cells(4).Value.ToString
                Dim SetClass As String = DataGridView1.Rows(i).Cells(0).Value.ToString
                ' Every item element is read for className and id. An item that lacks className
                ' throws at the Contains call below and aborts the save.
                For Each element As XElement In doc.Descendants("item")
                    Dim classAttribute As XAttribute = element.Attribute("className")
                    Dim idAttribute As XAttribute = element.Attribute("id")
                    Dim FileNameAttribute As XAttribute = element.Attribute("filename")
                    ' This branch is picked by the item's own class, whatever MetroComboBox21
                    ' shows, so silo items never reach the branches below. Example: a row with id
                    ' 12, fill type WHEAT and value 5000 sets fillLevel="5000" only on storage
                    ' nodes with fillType="WHEAT" inside item id="12".
                    If classAttribute.Value.Contains("SiloPlaceable") Then
                        For Each element1 As XElement In element.Descendants("storage")
                            For Each element11 As XElement In element1.Descendants("node")
                                Dim fillTypeAttribute As XAttribute = element11.Attribute("fillType")
                                Dim fillLevelAttribute As XAttribute = element11.Attribute("fillLevel")
                                If valueToLookFor = idAttribute.Value And fillTypeAttribute.Value = valueToLookFor2 Then
                                    fillLevelAttribute.Value = SetvallString
                                End If
                            Next
                        Next

                    ElseIf MetroComboBox21.SelectedItem = "AnimalHusbandry" Then

                        ' Matches on item id and fill type only, without checking className
                        ' against column 0. Every module's fillLevel entries under the matching
                        ' item are searched.
                        For Each element1 As XElement In element.Descendants("module")
                            Dim nameAttribute As XAttribute = element1.Attribute("name")
                            For Each element11 As XElement In element1.Descendants("fillLevel")
                                Dim fillTypeAttribute As XAttribute = element11.Attribute("fillType")
                                Dim fillLevelAttribute As XAttribute = element11.Attribute("fillLevel")
                                If valueToLookFor = idAttribute.Value And fillTypeAttribute.Value = valueToLookFor2 Then
                                    fillLevelAttribute.Value = SetvallString
                                End If
                            Next
                        Next
                    ElseIf MetroComboBox21.SelectedItem = "Bale" Then
                        ' For bales the fill level sits on the item element itself. A match needs
                        ' both id and className to equal the row's values.
                        Dim fillLevelAttribute As XAttribute = element.Attribute("fillLevel")
                        If valueToLookFor = idAttribute.Value And classAttribute.Value = SetClass Then
                            fillLevelAttribute.Value = SetvallString
                        End If
                    ElseIf MetroComboBox21.SelectedItem = "HighPressureWasher" Or MetroComboBox21.SelectedItem = "WoodSellStationPlaceable" Or MetroComboBox21.SelectedItem = "Workshop" Or MetroComboBox21.SelectedItem = "Placeable" Or MetroComboBox21.SelectedItem = "BuyingStationPlaceable" Or MetroComboBox21.SelectedItem = "SellingStationPlaceable" Or MetroComboBox21.SelectedItem = "FarmhousePlaceable" Then
                        ' For these placeable classes the row's value is written to the item's
                        ' price attribute, not to a fill level, matched on id and className.
                        Dim fillLevelAttribute As XAttribute = element.Attribute("price")
                        If valueToLookFor = idAttribute.Value And classAttribute.Value = SetClass Then
                            fillLevelAttribute.Value = SetvallString
                        End If

                    End If
                Next
            Next

            'careerSavegame.xml
            Dim doc1 As XDocument = XDocument.Load(SaveGameDialog.SelectedPath & "\careerSavegame.xml")
            ' Each setting has its own Try with an empty Catch. If an element is missing, Element
            ' returns Nothing and the throw skips only that one setting, while the rest still run.
            Try
                For Each element As XElement In doc1.Descendants("careerSavegame")
                    ' Money comes from MetroTextbox45, the same box that sets the selected farm's
                    ' money attribute in farms.xml below.
                    Dim fillLevelAttribute As XElement = element.Element("statistics").Element("money")
                    fillLevelAttribute.Value = MetroTextbox45.Text
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("careerSavegame")
                    Dim fillLevelAttribute As XElement = element.Element("settings").Element("stopAndGoBraking")
                    ' SelectedItem is converted to text on assignment. With no selection the value
                    ' is Nothing, which XElement.Value rejects, so that setting is left as it was.
                    fillLevelAttribute.Value = MetroComboBox16.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                ' From here on every settings element anywhere in the file is updated. The two
                ' steps above reach settings and statistics only through careerSavegame elements.
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("fruitDestruction")
                    fillLevelAttribute.Value = MetroComboBox17.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("weedsEnabled")
                    fillLevelAttribute.Value = MetroComboBox18.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("savegameName")
                    ' The save name is copied as typed, including an empty text box.
                    fillLevelAttribute.Value = MetroTextbox48.Text
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("playerName")
                    fillLevelAttribute.Value = MetroTextbox49.Text
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("isPlantWitheringEnabled")
                    fillLevelAttribute.Value = MetroComboBox10.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("trafficEnabled")
                    fillLevelAttribute.Value = MetroComboBox11.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("automaticMotorStartEnabled")
                    fillLevelAttribute.Value = MetroComboBox12.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("plowingRequiredEnabled")
                    fillLevelAttribute.Value = MetroComboBox13.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("limeRequired")
                    fillLevelAttribute.Value = MetroComboBox14.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("fuelUsageLow")
                    fillLevelAttribute.Value = MetroComboBox6.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("helperBuyFuel")
                    fillLevelAttribute.Value = MetroComboBox7.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("helperBuySeeds")
                    fillLevelAttribute.Value = MetroComboBox8.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("helperBuyFertilizer")
                    fillLevelAttribute.Value = MetroComboBox9.SelectedItem
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("difficulty")
                    ' Difficulty values are written as the raw text box text, with no number
                    ' check.
                    fillLevelAttribute.Value = MetroTextbox53.Text
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("economicDifficulty")
                    fillLevelAttribute.Value = MetroTextbox52.Text
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("autoSaveInterval")
                    fillLevelAttribute.Value = MetroTextbox50.Text
                Next
            Catch ex As Exception

            End Try
            Try
                For Each element As XElement In doc1.Descendants("settings")
                    Dim fillLevelAttribute As XElement = element.Element("dirtInterval")
                    fillLevelAttribute.Value = MetroTextbox51.Text
                Next
            Catch ex As Exception

            End Try

            Dim doc3 As XDocument = XDocument.Load(SaveGameDialog.SelectedPath & "\farms.xml")
            ' Only the farm whose values the fields show (SelectedFarmId) is changed.
            For Each element As XElement In doc3.Descendants("farm")
                ' This and the next three loops each stop at the first farm whose farmId equals
                ' SelectedFarmId. A second farm with the same id keeps its old name, color, loan
                ' and rate.
                Dim classAttribute As XAttribute = element.Attribute("farmId")
                If classAttribute.Value <> SelectedFarmId Then Continue For
                Dim FileNameAttribute As XAttribute = element.Attribute("name")
                ' The farm name is set from MetroTextbox43.
                FileNameAttribute.Value = MetroTextbox43.Text
                Exit For
            Next
            For Each element As XElement In doc3.Descendants("farm")
                Dim classAttribute As XAttribute = element.Attribute("farmId")
                If classAttribute.Value <> SelectedFarmId Then Continue For
                Dim FileNameAttribute As XAttribute = element.Attribute("color")
                FileNameAttribute.Value = MetroTextbox47.Text
                Exit For
            Next
            For Each element As XElement In doc3.Descendants("farm")
                Dim classAttribute As XAttribute = element.Attribute("farmId")
                If classAttribute.Value <> SelectedFarmId Then Continue For
                Dim FileNameAttribute As XAttribute = element.Attribute("loan")
                FileNameAttribute.Value = MetroTextbox46.Text
                Exit For
            Next
            For Each element As XElement In doc3.Descendants("farm")
                Dim classAttribute As XAttribute = element.Attribute("farmId")
                If classAttribute.Value <> SelectedFarmId Then Continue For
                ' The interest rate is stored as the text from MetroTextbox44, unparsed.
                Dim FileNameAttribute As XAttribute = element.Attribute("loanAnnualInterestRate")
                FileNameAttribute.Value = MetroTextbox44.Text
                Exit For
            Next
            ' This loop has no Exit For, so every farm element with the selected id gets the money
            ' value, not just the first.
            For Each element As XElement In doc3.Descendants("farm")
                Dim classAttribute As XAttribute = element.Attribute("farmId")
                If classAttribute.Value <> SelectedFarmId Then Continue For
                Dim FileNameAttribute As XAttribute = element.Attribute("money")
                FileNameAttribute.Value = MetroTextbox45.Text

            Next
            ' Files are saved in the order farms, career, items. If one Save throws, the files
            ' before it are already written, the ones after it are not, and IsSave stays False.
            doc3.Save(SaveGameDialog.SelectedPath & "\farms.xml")
            doc1.Save(SaveGameDialog.SelectedPath & "\careerSavegame.xml")
            doc.Save(SaveGameDialog.SelectedPath & "\items.xml")
            ' Set only once all three files are on disk.
            IsSave = True
            ' This alert is shown on every successful save. The Button27 and Button28 handlers
            ' then replace its text.
            MetroAlert1.DefaultText = SettingsSave
            MetroAlert1.Show()
        Catch ex As Exception
            ' Reports the first error that escaped the per-setting handlers. The method then
            ' returns normally with IsSave False.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' HasSaveSaveGameData is set before the save runs, so it stays True even when SaveSG fails.
    ''' </summary>
    Private Sub Button30_Click_1(sender As Object, e As EventArgs)
        HasSaveSaveGameData = True
        Me.SaveSG()
    End Sub

    ''' <summary>
    ''' Only switches to TabPage5 and saves nothing.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        MetroTabControl1.SelectTab(TabPage5)
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        ' The tab switch happens before the save, so the page changes even when saving fails.
        MetroTabControl1.SelectTab(TabPage5)
        SaveSG()
        ' SaveSG catches its own errors and returns normally, so IsSave tells whether it saved. This
        ' text then replaces the SettingsSave message.
        If IsSave Then
            MetroAlert1.DefaultText = ItemSave
            MetroAlert1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button27: switch tab, save, and show ItemSave only when IsSave reports
    ''' success.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        MetroTabControl1.SelectTab(TabPage5)
        SaveSG()
        If IsSave Then
            MetroAlert1.DefaultText = ItemSave
            MetroAlert1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Only switches to TabPage5, like Button33.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        MetroTabControl1.SelectTab(TabPage5)
    End Sub

End Class
