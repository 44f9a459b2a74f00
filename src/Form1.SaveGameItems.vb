' Fills DataGridView1 from the chosen save folder's items.xml whenever a class name is picked in
' MetroComboBox21. Every item whose className equals the selection adds rows of className, id and
' filename, plus two columns that depend on the kind of item. For silos and animal husbandries
' these are fill type and fill level, for bales they are "n1" and the fill level, and for the
' listed building types they are "n1" and the price. Any failure is shown in a message box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub MetroComboBox21_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBox21.SelectedIndexChanged

        Try
            ' The counter is raised on every selection change, even when loading fails afterwards.
            SaveCounFillType = SaveCounFillType + 1

            Dim a1 As XDocument
            ' The file is read again on each change, so edits on disk show up. If it is missing,
            ' the exception fires before the grid is cleared, and the old rows stay.
            a1 = XDocument.Load(SaveGameDialog.SelectedPath & "\items.xml")

            DataGridView1.Rows.Clear()

            For Each f1 As XElement In a1.Descendants("item")

                Dim className As XAttribute
                className = f1.Attribute("className")

                Dim id As XAttribute
                id = f1.Attribute("id")

                Dim filename As XAttribute
                filename = f1.Attribute("filename")

                If className.Value = MetroComboBox21.SelectedItem Then

                    ' The outer test needs an exact match, so this branch runs only when the
                    ' selected name itself contains "SiloPlaceable".
                    If className.Value.Contains("SiloPlaceable") Then
                        For Each f2 As XElement In f1.Descendants("storage")

                            For Each f3 As XElement In f2.Descendants("node")
                                Dim fillType As XAttribute
                                fillType = f3.Attribute("fillType")

                                Dim fillLevel As XAttribute
                                fillLevel = f3.Attribute("fillLevel")
                                ' Each storage node adds one row, so a silo holding three fill
                                ' types gives three rows.
                                DataGridView1.Rows.Add(className.Value, id.Value, filename.Value, fillType.Value, fillLevel.Value)

                            Next

                        Next

                    ElseIf MetroComboBox21.SelectedItem = "AnimalHusbandry" Then
                        For Each f2 As XElement In f1.Descendants("module")

                            Dim Name As XAttribute
                            Name = f2.Attribute("name")

                            For Each f3 As XElement In f2.Descendants("fillLevel")
                                Dim fillType As XAttribute
                                fillType = f3.Attribute("fillType")

                                Dim fillLevel As XAttribute
                                fillLevel = f3.Attribute("fillLevel")
                                ' Every fillLevel element found under every module adds a row.
                                DataGridView1.Rows.Add(className.Value, id.Value, filename.Value, fillType.Value, fillLevel.Value)

                            Next

                        Next


                    ElseIf MetroComboBox21.SelectedItem = "Bale" Then

                        Dim balefillLevel As XAttribute
                        balefillLevel = f1.Attribute("fillLevel")

                        ' Bales have no nested fill types, so the fourth column gets the literal
                        ' "n1".
                        DataGridView1.Rows.Add(className.Value, id.Value, filename.Value, "n1", balefillLevel.Value)

                    ElseIf MetroComboBox21.SelectedItem = "HighPressureWasher" Or MetroComboBox21.SelectedItem = "WoodSellStationPlaceable" _
                        Or MetroComboBox21.SelectedItem = "Workshop" Or MetroComboBox21.SelectedItem = "Placeable" Or MetroComboBox21.SelectedItem = "BuyingStationPlaceable" _
                        Or MetroComboBox21.SelectedItem = "SellingStationPlaceable" Or MetroComboBox21.SelectedItem = "FarmhousePlaceable" Then
                        Dim price As XAttribute
                        price = f1.Attribute("price")
                        ' For these types the fifth column holds the price, not a fill level.
                        DataGridView1.Rows.Add(className.Value, id.Value, filename.Value, "n1", price.Value)
                    End If

                End If
            Next
        Catch ex As Exception
            ' Reading Value on a missing attribute throws here and ends the loop, but rows already
            ' added remain.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
