' Writes the form's edits back into two XML files in the folder Opath: modDesc.xml and the file
' chosen in MetroComboBox2. SaveMod loads both documents first. For each DataGridView2 row it
' copies the cells into the shared Cell1 to Cell5 fields, then uses the section chosen in
' MetroComboBox3 to find the elements whose key attribute equals Cell1 and overwrite their other
' attributes. Store data, version, author, titles, descVersion and the multiplayer flag then come
' from the text boxes, combo box and checker. Both documents are saved at the end, and ModIsSave
' turns true only after both saves have returned.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Most steps sit in their own Try with an empty Catch, so a missing element or attribute skips
    ''' just that step and the method carries on; only the outer Try blocks show a message.
    ''' </summary>
    Public Sub SaveMod()
        ' Cleared first so that a failed load or save further down leaves the form marked as
        ' unsaved; it is set again only at the very end.
        ModIsSave = False
        ' Commits a cell that is still being edited; otherwise the grid's Value would still hold
        ' the old text and the typed change would not reach the XML.
        DataGridView2.EndEdit()
        ' Both loads run outside any Try, so a missing or malformed file throws out of SaveMod
        ' before anything is written.
        Dim doc As XDocument = XDocument.Load(Opath + "\modDesc.xml")
        ' The component file's name comes straight from MetroComboBox2, and the same path is used
        ' to write it back at the end.
        Dim doc2 As XDocument = XDocument.Load(Opath + "\" & MetroComboBox2.SelectedItem)
        ' Replaces the component file's declaration so it is written as version 1.0, utf-8,
        ' standalone no; modDesc.xml keeps the declaration it was loaded with.
        doc2.Declaration = New XDeclaration("1.0", "utf-8", "no")
        Try

            ' Each row is handled on its own: its cells are read, then the whole component
            ' document is searched for elements matching that row's key, so a key that occurs in
            ' several places is written everywhere it occurs.
            For i As Integer = 0 To DataGridView2.RowCount - 1
                Try
                    ' When a cell is empty its Value is Nothing, ToString throws, and the empty
                    ' Catch leaves Cell1 holding the previous row's value. For example, a row with
                    ' a blank third column keeps the Cell3 of the row before it. The same holds
                    ' for Cell2 to Cell5 below.
                    Cell1 = DataGridView2.Rows(i).Cells(0).Value.ToString
                Catch ex As Exception
                End Try
                Try
                    Cell2 = DataGridView2.Rows(i).Cells(1).Value.ToString
                Catch ex As Exception
                End Try
                Try
                    Cell3 = DataGridView2.Rows(i).Cells(2).Value.ToString
                Catch ex As Exception
                End Try
                Try
                    Cell4 = DataGridView2.Rows(i).Cells(3).Value.ToString
                Catch ex As Exception
                End Try
                Try
                    Cell5 = DataGridView2.Rows(i).Cells(4).Value.ToString
                Catch ex As Exception
                End Try

                ' The selected section decides which elements are searched and which columns go to
                ' which attribute; a selection that matches none of the branches leaves the
                ' component file unchanged for every row.
                If MetroComboBox3.SelectedItem = Metro3Item_Wheel Then
                    Try
                        ' Wheel rows: column 1 is matched against name, column 2 goes to brand and
                        ' column 3 goes to price.
                        For Each order In doc2.Descendants("wheels")
                            For Each c As XElement In order.Descendants("wheelConfigurations")
                                For Each c2 As XElement In c.Descendants("wheelConfiguration")
                                    Dim attribute = c2.Attribute("name")
                                    Dim attribute2 = c2.Attribute("brand")
                                    Dim attribute3 = c2.Attribute("price")
                                    ' The branches pick the attributes that exist, so an element
                                    ' with only price or only brand still gets that one updated.
                                    ' Writing Cell1 back into name leaves it unchanged, because it
                                    ' has just matched.
                                    If attribute3 IsNot Nothing And attribute2 IsNot Nothing Then
                                        ' Compares the row's key text with the value of the name
                                        ' attribute; only the matching configuration is touched.
                                        If Cell1 = attribute Then
                                            attribute.Value = Cell1
                                            attribute2.Value = Cell2
                                            attribute3.Value = Cell3
                                        End If
                                    ElseIf attribute3 IsNot Nothing Then
                                        If Cell1 = attribute Then
                                            attribute.Value = Cell1
                                            attribute3.Value = Cell3
                                        End If
                                    ElseIf attribute2 IsNot Nothing Then
                                        If Cell1 = attribute Then
                                            attribute.Value = Cell1
                                            attribute2.Value = Cell2
                                        End If
                                    End If
                                Next
                            Next
                        Next
                    Catch ex As Exception
                    End Try
                ElseIf MetroComboBox3.SelectedItem = Metro3ItemLiquid Then
                    Try
                        ' Liquid rows: column 1 is matched against fillUnitIndex, column 2 goes to
                        ' fillType and column 3 goes to usage.
                        For Each order In doc2.Descendants("motorized")
                            For Each c As XElement In order.Descendants("consumerConfigurations")
                                For Each c2 As XElement In c.Descendants("consumerConfiguration")
                                    ' This loop walks every consumer below c, the
                                    ' consumerConfigurations element, so it runs once per
                                    ' consumerConfiguration child and writes the same values each
                                    ' time.
                                    For Each c3 As XElement In c.Descendants("consumer")
                                        Dim attribute = c3.Attribute("fillUnitIndex")
                                        Dim attribute2 = c3.Attribute("fillType")
                                        Dim attribute3 = c3.Attribute("usage")
                                        If attribute2 IsNot Nothing And attribute3 IsNot Nothing Then
                                            If Cell1 = attribute Then
                                                attribute.Value = Cell1
                                                attribute2.Value = Cell2
                                                attribute3.Value = Cell3
                                            End If
                                        ElseIf attribute2 IsNot Nothing Then
                                            If Cell1 = attribute Then
                                                attribute.Value = Cell1
                                                attribute2.Value = Cell2
                                            End If
                                        ElseIf attribute3 IsNot Nothing Then
                                            If Cell1 = attribute Then
                                                attribute.Value = Cell1
                                                attribute3.Value = Cell3
                                            End If
                                        End If
                                    Next
                                Next
                            Next
                        Next
                    Catch ex As Exception
                    End Try
                ElseIf MetroComboBox3.SelectedItem = Metro3ItemEngine Then
                    Try
                        ' Engine rows: column 1 is matched against name, column 2 goes to hp and
                        ' column 3 goes to price.
                        For Each order In doc2.Descendants("motorized")
                            For Each c As XElement In order.Descendants("motorConfigurations")
                                For Each c2 As XElement In c.Descendants("motorConfiguration")
                                    Dim attribute = c2.Attribute("name")
                                    Dim attribute2 = c2.Attribute("hp")
                                    Dim attribute3 = c2.Attribute("price")
                                    If attribute2 IsNot Nothing And attribute3 IsNot Nothing Then
                                        If Cell1 = attribute Then
                                            attribute.Value = Cell1
                                            attribute2.Value = Cell2
                                            attribute3.Value = Cell3
                                        End If
                                    ElseIf attribute2 IsNot Nothing Then
                                        If Cell1 = attribute Then
                                            attribute.Value = Cell1
                                            attribute2.Value = Cell2
                                        End If
                                    ElseIf attribute3 IsNot Nothing Then
                                        If Cell1 = attribute Then
                                            attribute.Value = Cell1
                                            attribute3.Value = Cell3
                                        End If
                                    End If
                                Next
                            Next
                        Next
                    Catch ex As Exception
                    End Try
                ElseIf MetroComboBox3.SelectedItem = Metro3ItemFillValue Then
                    Try
                        ' Fill value rows use columns 4 and 5 instead of 2 and 3: column 1 is
                        ' matched against unit, column 4 goes to fillTypeCategories and column 5
                        ' goes to capacity. The outer fillUnit is the section element; the inner
                        ' fillUnit on the next levels is each entry inside fillUnits.
                        For Each order In doc2.Descendants("fillUnit")
                            For Each c As XElement In order.Descendants("fillUnitConfigurations")
                                For Each c2 As XElement In c.Descendants("fillUnitConfiguration")
                                    For Each c3 As XElement In c2.Descendants("fillUnits")
                                        For Each c4 As XElement In c3.Descendants("fillUnit")
                                            Dim attribute = c4.Attribute("unit")
                                            Dim attribute2 = c4.Attribute("fillTypeCategories")
                                            Dim attribute3 = c4.Attribute("capacity")
                                            If attribute2 IsNot Nothing And attribute3 IsNot Nothing Then
                                                If Cell1 = attribute Then
                                                    attribute.Value = Cell1
                                                    attribute2.Value = Cell4
                                                    attribute3.Value = Cell5
                                                End If
                                            ElseIf attribute2 IsNot Nothing Then
                                                If Cell1 = attribute Then
                                                    attribute.Value = Cell1
                                                    attribute2.Value = Cell4
                                                End If
                                            ElseIf attribute3 IsNot Nothing Then
                                                If Cell1 = attribute Then
                                                    attribute.Value = Cell1
                                                    attribute3.Value = Cell5
                                                End If
                                            ElseIf attribute = "" And attribute2 = "" And attribute3 = "" Then
                                                ' The fallback rescans every fillUnit in the whole
                                                ' document, matches on unit, and updates the other
                                                ' attributes from the row: column 2 to showOnHud,
                                                ' column 3 to showInShop, column 4 to fillTypes and
                                                ' column 5 to capacity.
                                                For Each order2 In doc2.Descendants("fillUnit")
                                                    For Each c5 As XElement In order2.Descendants("fillUnitConfigurations")
                                                        For Each c6 As XElement In c5.Descendants("fillUnitConfiguration")
                                                            For Each c7 As XElement In c6.Descendants("fillUnits")
                                                                For Each c8 As XElement In c7.Descendants("fillUnit")
                                                                    Dim attribute4 = c8.Attribute("unit")
                                                                    Dim attribute5 = c8.Attribute("showOnHud")
                                                                    Dim attribute6 = c8.Attribute("showInShop")
                                                                    Dim attribute7 = c8.Attribute("fillTypes")
                                                                    Dim attribute8 = c8.Attribute("capacity")
                                                                    ' All five are written only when all five attributes
                                                                    ' exist. Otherwise only the first present one, in
                                                                    ' the order fillTypes, capacity, showInShop,
                                                                    ' showOnHud, is written. For example, a unit with
                                                                    ' fillTypes and capacity but no showInShop gets only
                                                                    ' fillTypes updated.
                                                                    If attribute4 IsNot Nothing And attribute5 IsNot Nothing And attribute6 IsNot Nothing And attribute7 IsNot Nothing And attribute8 IsNot Nothing Then
                                                                        If Cell1 = attribute4 Then
                                                                            attribute4.Value = Cell1
                                                                            attribute5.Value = Cell2
                                                                            attribute6.Value = Cell3
                                                                            attribute7.Value = Cell4
                                                                            attribute8.Value = Cell5
                                                                        End If
                                                                    ElseIf attribute7 IsNot Nothing Then
                                                                        If Cell1 = attribute4 Then
                                                                            attribute4.Value = Cell1
                                                                            attribute7.Value = Cell4
                                                                        End If
                                                                    ElseIf attribute8 IsNot Nothing Then
                                                                        If Cell1 = attribute4 Then
                                                                            attribute4.Value = Cell1
                                                                            attribute8.Value = Cell5
                                                                        End If
                                                                    ElseIf attribute6 IsNot Nothing Then
                                                                        If Cell1 = attribute4 Then
                                                                            attribute4.Value = Cell1
                                                                            attribute6.Value = Cell3
                                                                        End If
                                                                    ElseIf attribute5 IsNot Nothing Then
                                                                        ' This branch writes showOnHud alone and leaves unit
                                                                        ' as it is.
                                                                        If Cell1 = attribute4 Then
                                                                            attribute5.Value = Cell2
                                                                        End If
                                                                    End If
                                                                Next
                                                            Next
                                                        Next
                                                    Next
                                                Next
                                            End If
                                        Next
                                    Next
                                Next
                            Next
                        Next
                    Catch ex As Exception
                    End Try
                ElseIf MetroComboBox3.SelectedItem = Metro3ItemMass Then
                    Try
                        ' The components sit in the root element's base, where the loader reads them.
                        Dim ODoc As XElement = doc2.Root.Element("base")
                        ' If the root has no base element, ODoc is Nothing, this loop throws, and
                        ' the empty Catch skips the mass update for that row.
                        For Each c As XElement In ODoc.Descendants("components")
                            For Each c2 As XElement In c.Descendants("component")
                                Dim attribute = c2.Attribute("mass")
                                Dim attribute2 = c2.Attribute("centerOfMass")
                                Dim attribute3 = c2.Attribute("solverIterationCount")
                                ' Mass rows use their own column order: the key is matched
                                ' against centerOfMass (Cell1), Cell2 goes to
                                ' solverIterationCount and Cell3 to mass.
                                If attribute IsNot Nothing And attribute3 IsNot Nothing Then
                                    If Cell1 = attribute2 Then
                                        attribute2.Value = Cell1
                                        attribute3.Value = Cell2
                                        attribute.Value = Cell3
                                    End If
                                ElseIf attribute2 IsNot Nothing Then
                                    ' This branch matches the row against mass rather than
                                    ' centerOfMass and writes column 1 into centerOfMass.
                                    If Cell1 = attribute Then
                                        attribute2.Value = Cell1
                                    End If
                                ElseIf attribute IsNot Nothing Then
                                    If Cell1 = attribute Then
                                        attribute3.Value = Cell2
                                    End If

                                End If

                            Next
                        Next
                    Catch ex As Exception
                    End Try
                ElseIf MetroComboBox3.SelectedItem = Metro3ItemDesign Then
                    Try
                        ' Design rows: column 1 is matched against name and column 2 goes to
                        ' price; designConfiguration elements at any depth below
                        ' designConfigurations are included.
                        For Each order In doc2.Descendants("designConfigurations")
                            For Each c2 As XElement In order.Descendants("designConfiguration")
                                Dim attribute = c2.Attribute("name")
                                Dim attribute2 = c2.Attribute("price")
                                If attribute IsNot Nothing And attribute2 IsNot Nothing Then
                                    If Cell1 = attribute Then
                                        attribute.Value = Cell1
                                        attribute2.Value = Cell2
                                    End If
                                ElseIf attribute IsNot Nothing Then
                                    If Cell1 = attribute Then
                                        attribute.Value = Cell1
                                    End If
                                ElseIf attribute2 IsNot Nothing Then
                                    If Cell1 = attribute Then
                                        attribute.Value = Cell1
                                    End If
                                End If
                            Next
                        Next
                    Catch ex As Exception
                    End Try
                End If
            Next
        Catch ex As Exception
            ' Only errors outside the per-section Try blocks land here; after the message the
            ' method still goes on to the store data and the save.
            MsgBox(ex.Message)
        End Try
        'Save store data
        Try
            ' Each storeData element gets price from MetroTextbox5, lifetime from MetroTextbox8
            ' and category from MetroComboBox4. If one of the three child elements is missing, its
            ' variable is Nothing and the assignment throws, so the message is shown. Values
            ' assigned before the failure stay in the document, and later storeData elements are
            ' skipped.
            For Each order In doc2.Descendants("storeData")
                Dim price = order.Element("price")
                Dim lifetime = order.Element("lifetime")
                Dim category = order.Element("category")
                price.Value = MetroTextbox5.Text
                lifetime.Value = MetroTextbox8.Text
                category.Value = MetroComboBox4.SelectedItem
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' The old version text is kept in VersS before MetroTextbox2 replaces it; a modDesc
            ' without a version element throws, and the empty Catch skips the step.
            For Each order In doc.Descendants("modDesc")
                Dim version = order.Element("version")
                VersS = version.Value
                version.Value = MetroTextbox2.Text
            Next
        Catch ex As Exception
        End Try
        Try
            ' Same pattern for author: the previous text goes to AutorS, then MetroTextbox3
            ' replaces it.
            For Each order In doc.Descendants("modDesc")
                Dim autor = order.Element("author")
                AutorS = autor.Value
                autor.Value = MetroTextbox3.Text
            Next
        Catch ex As Exception
        End Try
        Try
            Try
                ' Titles are handled per language, each with its own text box. An empty entry is
                ' left as it is, and its text box is disabled and given a watermark instead. A
                ' missing language element throws, and the empty Catch skips that language.
                For Each order In doc.Descendants("title")
                    Dim name = order.Element("en")
                    If name.Value = "" Then
                        Me.MetroTextbox6.Enabled = False
                        MetroTextbox6.Watermark = "Keine Daten"
                    Else
                        ' NameS is overwritten by each non-empty language in turn, so after the
                        ' three blocks it holds the old fr title if there is one, else de, else
                        ' en.
                        NameS = name.Value
                        name.Value = MetroTextbox6.Text
                    End If

                Next
            Catch ex As Exception
            End Try
            Try

                ' German title, same rules as the English one, written from MetroTextbox1.
                For Each order In doc.Descendants("title")
                    Dim name = order.Element("de")
                    If name.Value = "" Then
                        Me.MetroTextbox1.Enabled = False
                        MetroTextbox1.Watermark = "Keine Daten"
                    Else
                        NameS = name.Value
                        name.Value = MetroTextbox1.Text
                    End If
                Next
            Catch ex As Exception
            End Try
            Try

                ' French title, same rules again, written from MetroTextbox4; it runs last, so a
                ' non-empty fr title has the final say in NameS.
                For Each order In doc.Descendants("title")
                    Dim name = order.Element("fr")
                    If name.Value = "" Then
                        Me.MetroTextbox4.Enabled = False
                        MetroTextbox4.Watermark = "Keine Daten"
                    Else
                        NameS = name.Value
                        name.Value = MetroTextbox4.Text
                    End If

                Next
            Catch ex As Exception
            End Try
            Try
                For Each order In doc.Descendants("modDesc")
                    ' descVersion is an attribute of the modDesc element itself rather than a
                    ' child element, so it is read with Attribute and set from MetroTextbox7.
                    Dim descv = order.Attribute("descVersion")
                    descv.Value = MetroTextbox7.Text
                Next
            Catch ex As Exception
            End Try
            Try

                For Each order In doc.Descendants("modDesc")
                    ' supported is an attribute of the multiplayer child; if either one is
                    ' missing, the empty Catch leaves the flag as it was.
                    Dim mp = order.Element("multiplayer")
                    Dim multi = mp.Attribute("supported")
                    ' The file gets "true" or "false", the text the loader reads.
                    multi.Value = LCase(MetroChecker3.Checked.ToString())
                Next
            Catch ex As Exception
            End Try
            ' Both saves come after every update above, so each file is written once per call.
            ' modDesc.xml is saved first; if that save throws, the component file is not saved and
            ' the message below shows the error.
            doc.Save(Opath + "\modDesc.xml")
            doc2.Save(Opath + "\" & MetroComboBox2.SelectedItem)
            Sleep(2000)
            MetroAlert1.DefaultText = ItemSave
            MetroAlert1.Show()
            ' Reached only when both saves returned without throwing, so ModIsSave tells callers
            ' that both files were written.
            ModIsSave = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
