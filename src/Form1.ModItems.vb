' Packages a mod folder as a zip, shows parts of the mod's vehicle XML for viewing and editing,
' and checks the current Windows user's role. The save button calls SaveMod, waits for ModIsSave,
' zips the Opath folder and moves the archive to the chosen path. Both combo box handlers load the
' XML file named by MetroComboBox2's selection inside Opath. MetroComboBox3 picks which section of
' each vehicle element fills DataGridView2, and the grid's columns are rebuilt for that section.
' The role properties build a new WindowsPrincipal on every read, and the restart routine launches
' this executable with the runas verb, then exits the current instance.
Imports System.IO
Imports System.Xml
Imports System.Security.Principal
Imports Ionic.Zip

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the mod as a zip at the path the user picks, suggesting ModName as the file name.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click

        Try
            SaveFileDialog1.Filter = "Zip-File|*.zip"
            SaveFileDialog1.FileName = ModName

            ' OK continues with saving, and Abort or Cancel leave at once; any other result skips
            ' straight to clearing PictureBox19.
            Dim saveResult As DialogResult = SaveFileDialog1.ShowDialog

            If saveResult = Windows.Forms.DialogResult.OK Then
                ' PictureBox17 is shown while saving and hidden again on success or in the Catch
                ' block.
                PictureBox17.Visible = True

                ' SaveMod runs before zipping, and the archive is built only once ModIsSave
                ' reports True.
                SaveMod()

                ' The check is repeated while ModIsSave is False; Exit Do ends the loop after the
                ' first pass that writes the archive, so it is written once.
                Do

2:
                    If ModIsSave Then
                        ' The whole Opath directory goes into a new archive, which is first saved
                        ' as a file named ModName inside that same directory.
                        Using _zip As ZipFile = New ZipFile
                            ' add the Content directory into the archive
                            _zip.AddDirectory(Opath)

                            ' save the zipfile
                            _zip.Save(Opath + "\" + ModName)
                        End Using

                        ' File.Move throws when the destination exists, so a file the user chose
                        ' to overwrite is deleted first.
                        If File.Exists(SaveFileDialog1.FileName) Then

                            File.Delete(SaveFileDialog1.FileName)
                            File.Move(Opath + "\" + ModName, SaveFileDialog1.FileName)

                        Else

                            ' With no file at the destination, the temporary archive is moved
                            ' directly to the chosen name.
                            File.Move(Opath + "\" + ModName, SaveFileDialog1.FileName)

                        End If

                        PictureBox17.Visible = False

                        ' TabPage3 is selected and Sleep is called with 2000 before the
                        ' confirmation alert is shown.
                        MetroTabControl1.SelectTab(TabPage3)


                        Sleep(2000)

                        ' The alert text is ModIsSaving followed by the saved path on a new line.
                        MetroAlert1.DefaultText = ModIsSaving + vbNewLine + SaveFileDialog1.FileName
                        MetroAlert1.Show()

                        Exit Do
                    End If
                Loop While ModIsSave = False
            ElseIf saveResult = Windows.Forms.DialogResult.Abort Or saveResult = Windows.Forms.DialogResult.Cancel Then
                ' Leaving here keeps PictureBox19's image; it is cleared only on the other paths.
                Exit Sub
            End If

            PictureBox19.Image = Nothing
        Catch ex As Exception
            PictureBox17.Visible = False
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Resets DataGridView2 to the same three-column Name, Brand and Preis layout that the wheel
    ''' section uses, and ColumnCount does not affect it.
    ''' </summary>
    Sub GetDataColums(ColumnCount As Integer)
        With Me.DataGridView2
            .Columns.Clear()

            .Columns.Add("MSEngine", "Name")
            .Columns.Add("MSPower", "Brand")
            .Columns.Add("MSPrice", "Preis")
            ' The first column, which holds the configuration name, is read-only so edits go only
            ' to the other columns.
            .Columns(0).ReadOnly = True
        End With
    End Sub

    ''' <summary>
    ''' Fills DataGridView2 from one section of every vehicle element in the selected XML file,
    ''' picked by comparing MetroComboBox3's selection with the Metro3Item values.
    ''' </summary>
    Private Sub MetroComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBox3.SelectedIndexChanged

        ' Pending cell edits are committed before the grid is cleared and rebuilt.
        DataGridView2.EndEdit()
        DataGridView2.AutoSizeColumnsMode = Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill

        Try

            Button49.BackColor = Color.LimeGreen

            ' Existing rows are removed first, so a file with no vehicle elements leaves an empty
            ' grid.
            DataGridView2.Rows.Clear()

            Dim xml As XDocument = XDocument.Load(Opath + "\" & MetroComboBox2.SelectedItem)

            ' Each vehicle clears and rebuilds the columns, so with several vehicles the grid ends
            ' with the rows of the last one only.
            For Each element As XElement In xml.Descendants("vehicle") ' elements you need to read ,
                'also you can read attributes
                If MetroComboBox3.SelectedItem = Metro3Item_Wheel Then

                    ' In each section, a missing name or index attribute makes its .Value throw,
                    ' which ends that section for the current vehicle. Rows already added stay in
                    ' the grid.
                    Try

                        With DataGridView2
                            .Columns.Clear()

                            .Columns.Add("MSEngine", "Name")
                            .Columns.Add("MSPower", "Brand")
                            .Columns.Add("MSPrice", "Preis")
                            .Columns(0).ReadOnly = True
                        End With

                        For Each ElementWheels As XElement In element.Descendants("wheels")
                            For Each ElementWheelConfigurations As XElement In ElementWheels.Descendants("wheelConfigurations")
                                For Each ElementwheelConfiguration As XElement In ElementWheelConfigurations.Descendants("wheelConfiguration")


                                    Dim AttributeName = ElementwheelConfiguration.Attribute("name")
                                    Dim AttributeBrand = ElementwheelConfiguration.Attribute("brand")
                                    Dim AttributePrice = ElementwheelConfiguration.Attribute("price")

                                    ' A row needs a price or a brand, and a missing one shows as
                                    ' "N/A". For example, name="A" with only price="100" gives A,
                                    ' N/A, 100, while a configuration with neither gets no row.
                                    If AttributePrice IsNot Nothing And AttributeBrand IsNot Nothing Then
                                        DataGridView2.Rows.Add(AttributeName.Value, AttributeBrand.Value, AttributePrice.Value)
                                    ElseIf AttributePrice IsNot Nothing Then
                                        DataGridView2.Rows.Add(AttributeName.Value, "N/A", AttributePrice.Value)
                                    ElseIf AttributeBrand IsNot Nothing Then
                                        DataGridView2.Rows.Add(AttributeName.Value, AttributeBrand.Value, "N/A")
                                    End If

                                Next

                            Next
                        Next
                    Catch ex As Exception
                        ' Only the wheel section reports errors; the other sections' Catch blocks
                        ' discard them silently.
                        MsgBox(ex.Message & ex.StackTrace)
                    End Try

                ElseIf MetroComboBox3.SelectedItem = Metro3ItemLiquid Then

                    Try

                        With DataGridView2
                            .Columns.Clear()

                            ' The internal column names stay MSEngine, MSPower and MSPrice in
                            ' every layout, and only the header text changes.
                            .Columns.Add("MSEngine", "Index")
                            .Columns.Add("MSPower", "fillType")
                            .Columns.Add("MSPrice", "Usage")
                            .Columns(0).ReadOnly = True
                        End With

                        For Each ElementMotorized As XElement In element.Descendants("motorized")
                            For Each ElementConsumerConfigurations As XElement In ElementMotorized.Descendants("consumerConfigurations")
                                For Each ElementConsumerConfiguration As XElement In ElementConsumerConfigurations.Descendants("consumerConfiguration")
                                    ' Consumers are collected from the current
                                    ' consumerConfiguration.
                                    For Each ElementConsumer As XElement In ElementConsumerConfiguration.Descendants("consumer")

                                        Dim AttributeName = ElementConsumer.Attribute("fillUnitIndex")
                                        Dim AttributeHp = ElementConsumer.Attribute("fillType")
                                        Dim AttributePrice = ElementConsumer.Attribute("usage")

                                        ' The cases mirror the wheel section: a row is added when
                                        ' fillType or usage is present, and a missing one shows as
                                        ' "N/A".
                                        If AttributeHp IsNot Nothing And AttributePrice IsNot Nothing Then
                                            DataGridView2.Rows.Add(AttributeName.Value, AttributeHp.Value, AttributePrice.Value)
                                        ElseIf AttributeHp IsNot Nothing Then
                                            DataGridView2.Rows.Add(AttributeName.Value, AttributeHp.Value, "N/A")
                                        ElseIf AttributePrice IsNot Nothing Then
                                            DataGridView2.Rows.Add(AttributeName.Value, "N/A", AttributePrice.Value)
                                        End If

                                    Next
                                Next
                            Next
                        Next
                    Catch ex As Exception

                    End Try


                ElseIf MetroComboBox3.SelectedItem = Metro3ItemEngine Then

                    Try


                        With DataGridView2
                            .Columns.Clear()

                            .Columns.Add("MSEngine", "Motor")
                            .Columns.Add("MSPower", "Power")
                            .Columns.Add("MSPrice", "Preis")
                            .Columns(0).ReadOnly = True
                        End With


                        For Each ElementMotorized As XElement In element.Descendants("motorized")
                            For Each ElementmotorConfigurations As XElement In ElementMotorized.Descendants("motorConfigurations")
                                For Each ElementMotorConfiguration As XElement In ElementmotorConfigurations.Descendants("motorConfiguration")

                                    Dim AttributeName = ElementMotorConfiguration.Attribute("name")
                                    Dim AttributeHp = ElementMotorConfiguration.Attribute("hp")
                                    Dim AttributePrice = ElementMotorConfiguration.Attribute("price")

                                    ' A configuration with neither hp nor price adds no row, even
                                    ' when it has a name.
                                    If AttributeHp IsNot Nothing And AttributePrice IsNot Nothing Then
                                        DataGridView2.Rows.Add(AttributeName.Value, AttributeHp.Value, AttributePrice.Value)
                                    ElseIf AttributeHp IsNot Nothing Then
                                        DataGridView2.Rows.Add(AttributeName.Value, AttributeHp.Value, "N/A")
                                    ElseIf AttributePrice IsNot Nothing Then
                                        DataGridView2.Rows.Add(AttributeName.Value, "N/A", AttributePrice.Value)
                                    End If

                                Next
                            Next
                        Next

                    Catch ex As Exception

                    End Try

                ElseIf MetroComboBox3.SelectedItem = Metro3ItemFillValue Then

                    Try

                        ' This layout has five columns, and every Rows.Add in this section
                        ' supplies five values in the same order.
                        With DataGridView2
                            .Columns.Clear()

                            .Columns.Add("MSEngine", "Name")
                            .Columns.Add("MSPower", "showOnHud")
                            .Columns.Add("MSShop", "showInShop")
                            .Columns.Add("MSPrice", "fillType")
                            .Columns.Add("MS247", "Capacity")
                            .Columns(0).ReadOnly = True
                        End With


                        ' Descendants("fillUnit") here matches any fillUnit element in the
                        ' vehicle, not only the outer wrapper, so inner fillUnit elements are also
                        ' searched for configurations.
                        For Each ElementFillUnitRoot As XElement In element.Descendants("fillUnit")
                            For Each ElementFillUnitConfigurations As XElement In ElementFillUnitRoot.Descendants("fillUnitConfigurations")
                                For Each ElementFillUnitConfiguration As XElement In ElementFillUnitConfigurations.Descendants("fillUnitConfiguration")
                                    For Each ElementFillUnits As XElement In ElementFillUnitConfiguration.Descendants("fillUnits")
                                        For Each ElementFillUnit As XElement In ElementFillUnits.Descendants("fillUnit")

                                            Dim AttributeUnit = ElementFillUnit.Attribute("unit")
                                            ' The showOnHud variable holds the fillTypeCategories
                                            ' attribute, and its value goes to the fillType
                                            ' column, not the showOnHud column.
                                            Dim AttributeshowOnHud = ElementFillUnit.Attribute("fillTypeCategories")
                                            Dim AttributeCapacity = ElementFillUnit.Attribute("capacity")

                                            If AttributeshowOnHud IsNot Nothing And AttributeCapacity IsNot Nothing Then
                                                DataGridView2.Rows.Add(AttributeUnit.Value, "N/A", "N/A", AttributeshowOnHud.Value, AttributeCapacity.Value)

                                            ElseIf AttributeshowOnHud IsNot Nothing Then
                                                DataGridView2.Rows.Add(AttributeUnit.Value, "N/A", "N/A", AttributeshowOnHud.Value, "N/A")

                                            ElseIf AttributeCapacity IsNot Nothing Then
                                                DataGridView2.Rows.Add(AttributeUnit.Value, "N/A", "N/A", "N/A", AttributeCapacity.Value)

                                            ElseIf CStr(AttributeUnit) = "" And CStr(AttributeshowOnHud) = "" And CStr(AttributeCapacity) = "" Then
                                                ' The same path is walked again, and the identity
                                                ' check keeps only the current fillUnit, so its
                                                ' showOnHud, showInShop and fillTypes attributes can
                                                ' be read.
                                                For Each ElementFillUnitRootT As XElement In element.Descendants("fillUnit")
                                                    For Each ElementFillUnitConfigurationst As XElement In ElementFillUnitRootT.Descendants("fillUnitConfigurations")
                                                        For Each ElementFillUnitConfigurationt As XElement In ElementFillUnitConfigurationst.Descendants("fillUnitConfiguration")
                                                            For Each ElementFillUnitst As XElement In ElementFillUnitConfigurationt.Descendants("fillUnits")
                                                                For Each ElementFillUnitt As XElement In ElementFillUnitst.Descendants("fillUnit")
                                                                    If ElementFillUnitt IsNot ElementFillUnit Then Continue For

                                                                    Dim AttributeUnitt = ElementFillUnitt.Attribute("unit")
                                                                    Dim AttributeshowOnHudt = ElementFillUnitt.Attribute("showOnHud")
                                                                    Dim Attributeshowinshopt = ElementFillUnitt.Attribute("showInShop")
                                                                    Dim Attributefillt = ElementFillUnitt.Attribute("fillTypes")
                                                                    Dim AttributeCapacityt = ElementFillUnitt.Attribute("capacity")

                                                                    ' A row with all five values is added only when
                                                                    ' every attribute exists. Otherwise the first
                                                                    ' present one among fillTypes, capacity, showInShop
                                                                    ' and showOnHud is shown, with "N/A" in the other
                                                                    ' columns.
                                                                    If AttributeUnitt IsNot Nothing And AttributeshowOnHudt IsNot Nothing And Attributeshowinshopt IsNot Nothing And Attributefillt IsNot Nothing And AttributeCapacityt IsNot Nothing Then
                                                                        DataGridView2.Rows.Add(AttributeUnitt.Value, AttributeshowOnHudt.Value, Attributeshowinshopt.Value, Attributefillt.Value, AttributeCapacityt.Value)

                                                                    ElseIf Attributefillt IsNot Nothing Then
                                                                        DataGridView2.Rows.Add(AttributeUnitt.Value, "N/A", "N/A", Attributefillt.Value, "N/A")

                                                                    ElseIf AttributeCapacityt IsNot Nothing Then
                                                                        DataGridView2.Rows.Add(AttributeUnitt.Value, "N/A", "N/A", "N/A", AttributeCapacityt.Value)

                                                                    ElseIf Attributeshowinshopt IsNot Nothing Then
                                                                        DataGridView2.Rows.Add(AttributeUnitt.Value, "N/A", Attributeshowinshopt.Value, "N/A", "N/A")

                                                                    ElseIf AttributeshowOnHudt IsNot Nothing Then
                                                                        DataGridView2.Rows.Add("N/A", AttributeshowOnHudt.Value, "N/A", "N/A", "N/A")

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

                        With DataGridView2
                            .Columns.Clear()

                            .Columns.Add("MSEngine", "Index")
                            .Columns.Add("MSPower", "solverIterationCount")
                            .Columns.Add("MSPrice", "Mass")
                            .Columns(0).ReadOnly = True
                        End With

                        ' Only the direct base child is used, and a vehicle without one throws
                        ' here, leaving this section empty for that vehicle.
                        Dim ElementBase As XElement = element.Element("base")
                        For Each Elementcomp As XElement In ElementBase.Descendants("components")
                            For Each Elementcomps As XElement In Elementcomp.Descendants("component")

                                ' Each component needs mass, centerOfMass and
                                ' solverIterationCount, and one missing attribute stops the
                                ' section through the silent Catch.
                                Dim AttributeMass = Elementcomps.Attribute("mass")
                                Dim Attributecenter = Elementcomps.Attribute("centerOfMass")
                                Dim AttributeSolver = Elementcomps.Attribute("solverIterationCount")

                                ' centerOfMass goes into the column headed Index.
                                DataGridView2.Rows.Add(Attributecenter.Value, AttributeSolver.Value, AttributeMass.Value)

                            Next
                        Next
                    Catch ex As Exception

                    End Try

                ElseIf MetroComboBox3.SelectedItem = Metro3ItemDesign Then

                    Try
                        ' The design section uses two columns, so every row here supplies two
                        ' values.
                        With DataGridView2
                            .Columns.Clear()

                            .Columns.Add("MSEngine", "Name")
                            .Columns.Add("MSPower", "Price")
                            .Columns(0).ReadOnly = True
                        End With

                        For Each ElementdesignConfigurations As XElement In element.Descendants("designConfigurations")
                            For Each ElementdesignConfiguration As XElement In ElementdesignConfigurations.Descendants("designConfiguration")

                                Dim AttributeName = ElementdesignConfiguration.Attribute("name")
                                Dim AttributeHp = ElementdesignConfiguration.Attribute("price")

                                ' Unlike the other sections, a missing name shows as "N/A" instead
                                ' of failing, so a price-only configuration still gets a row.
                                If AttributeName IsNot Nothing And AttributeHp IsNot Nothing Then
                                    DataGridView2.Rows.Add(AttributeName.Value, AttributeHp.Value)
                                ElseIf AttributeName IsNot Nothing Then
                                    DataGridView2.Rows.Add(AttributeName.Value, "N/A")
                                ElseIf AttributeHp IsNot Nothing Then
                                    DataGridView2.Rows.Add("N/A", AttributeHp.Value)
                                End If

                            Next
                        Next
                    Catch ex As Exception

                    End Try

                End If
            Next

        Catch ex As Exception
            ' Reached mainly when the XML file cannot be loaded or parsed, since each section
            ' handles its own errors.
            MsgBox(ex.Message & "--" & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' Loads storeData values from the newly selected XML file into the price, lifetime and
    ''' category controls.
    ''' </summary>
    Private Sub MetroComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBox2.SelectedIndexChanged
        Try
            Dim xml As XDocument = XDocument.Load(Opath + "\" & MetroComboBox2.SelectedItem)

            For Each element As XElement In xml.Descendants("vehicle") ' elements you need to read ,
                ' With several storeData elements, each one overwrites the controls, so the last
                ' one wins.
                For Each elementD As XElement In element.Descendants("storeData")

                    Dim xmlPrice As XElement = elementD.Element("price")
                    Dim xmlLife As XElement = elementD.Element("lifetime")
                    Dim xmlCate As XElement = elementD.Element("category")

                    ' CStr on the XElement gives its text, or Nothing when price is missing, which
                    ' leaves the textbox empty. Lifetime and category use .Value and throw when
                    ' missing, which ends in the message box.
                    MetroTextbox5.Text = CStr(xmlPrice)
                    MetroTextbox8.Text = xmlLife.Value
                    ' Setting SelectedItem to text that is not among MetroComboBox4's items does
                    ' not select it.
                    MetroComboBox4.SelectedItem = xmlCate.Value

                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the first matching built-in role, checked from Administrator downward, so a user in
    ''' several roles gets the first one in this order.
    ''' </summary>
    Public Shared ReadOnly Property CurrentWindowsIdentityRole() As WindowsBuiltInRole
        Get
            Dim wp As WindowsPrincipal = New WindowsPrincipal(WindowsIdentity.GetCurrent())

            If (wp.IsInRole(WindowsBuiltInRole.Administrator) = True) Then
                Return WindowsBuiltInRole.Administrator

            ElseIf (wp.IsInRole(WindowsBuiltInRole.SystemOperator) = True) Then
                Return WindowsBuiltInRole.SystemOperator

            ElseIf (wp.IsInRole(WindowsBuiltInRole.AccountOperator) = True) Then
                Return WindowsBuiltInRole.AccountOperator

            ElseIf (wp.IsInRole(WindowsBuiltInRole.BackupOperator) = True) Then
                Return WindowsBuiltInRole.BackupOperator

            ElseIf (wp.IsInRole(WindowsBuiltInRole.Replicator) = True) Then
                Return WindowsBuiltInRole.Replicator

            ElseIf (wp.IsInRole(WindowsBuiltInRole.PrintOperator) = True) Then
                Return WindowsBuiltInRole.PrintOperator

            ElseIf (wp.IsInRole(WindowsBuiltInRole.PowerUser) = True) Then
                Return WindowsBuiltInRole.PowerUser

            ElseIf (wp.IsInRole(WindowsBuiltInRole.User) = True) Then
                Return WindowsBuiltInRole.User

            ElseIf (wp.IsInRole(WindowsBuiltInRole.Guest) = True) Then
                Return WindowsBuiltInRole.Guest

            End If

            ' With no matching role, Nothing becomes the enum's default value 0, which equals none
            ' of the roles checked above.
            Return Nothing

        End Get
    End Property

    ''' <summary>
    ''' Each mention of CurrentWindowsIdentityRole re-runs the role lookup. The second test runs
    ''' only when the role is Guest and is then False, so the result is True exactly when the role
    ''' is not Guest, including the no-match value 0.
    ''' </summary>
    Public Shared ReadOnly Property CurrentUserCanHaveAdminRigths() As Boolean
        Get
            Return (CurrentWindowsIdentityRole <> WindowsBuiltInRole.Guest OrElse CurrentWindowsIdentityRole = WindowsBuiltInRole.PrintOperator)

        End Get
    End Property

    Public Shared ReadOnly Property CurrentUserHaveAdminRigths() As Boolean
        Get
            ' True only when the first role matched is Administrator.
            Return (CurrentWindowsIdentityRole = WindowsBuiltInRole.Administrator)

        End Get
    End Property

    ''' <summary>
    ''' Starts a new instance of this executable with the given arguments, asking Windows for
    ''' elevation, then exits the current one.
    ''' </summary>
    Public Shared Sub RestartApplicationWithAdminRights(Optional ByVal _arguments As String = "")
        Dim _startInfo As New ProcessStartInfo
        _startInfo.Arguments = _arguments
        _startInfo.FileName = System.Windows.Forms.Application.ExecutablePath
        ' The runas verb requests elevation, and Windows honors it only when UseShellExecute is
        ' True.
        _startInfo.UseShellExecute = True
        _startInfo.Verb = "runas"

        Using _process As Process = New Process
            _process.StartInfo = _startInfo
            ' If the user declines the elevation prompt, Start throws and the exception reaches
            ' the caller before Application.Exit, so the current instance keeps running.
            _process.Start()

        End Using

        'terminate current application
        System.Windows.Forms.Application.Exit()

    End Sub

End Class
