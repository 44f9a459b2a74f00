' Builds a plain-text log report on the desktop, shows savegame statistics and a mod-folder
' setting read from XML files, sends user feedback to a server, and trims process memory, all as
' parts of the main form. GenerateLogReport writes each report line both to the file and, through
' BeginInvoke, to ListView4, while the ReportGenerateScroll timer keeps the list scrolled until
' the report ends. GameData reads up to four savegame folders under My.Settings.mods, and the
' shared fields DayString and MoneyString carry each slot's name and money from one XML read to
' the labels filled later. Button handlers switch MetroTabControl1 between tabs around this work,
' and three of the methods catch and ignore every exception.
Imports System.Xml
Imports Ionic.Zip
Imports System.IO
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control change is posted with BeginInvoke rather than made directly, so the method can
    ''' run off the UI thread; the posted actions run on the UI thread in the order they were
    ''' queued, which keeps the list lines in the same order as the file lines. The report always
    ''' goes to Log_Report.txt on the current user's desktop.
    ''' </summary>
    Sub GenerateLogReport()
        BeginInvoke(Sub() ListView4.Items.Clear())
        BeginInvoke(Sub() PictureBox17.Visible = True)
        BeginInvoke(Sub() ListView4.Items.Add("Path: " & My.Computer.FileSystem.SpecialDirectories.Desktop & "\Log_Report.txt"))
        BeginInvoke(Sub() ListView4.Items.Add(($"")))
        Sleep(3000)
        BeginInvoke(Sub() ListView4.Items.Add(("-------------------------------------------START-------------------------------------------")))

        ' Creating and closing the file first leaves an empty Log_Report.txt, replacing any
        ' earlier report, so the FileMode.Open below finds the file and no old text remains after
        ' the new lines.
        System.IO.File.Create(My.Computer.FileSystem.SpecialDirectories.Desktop & "\Log_Report.txt").Close()
        Sleep(2000)

        ' The file was just created, so this check normally passes; if it fails, nothing after the
        ' START line is added and PictureBox17 stays visible.
        If (System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\Log_Report.txt")) Then
            Dim fs As New FileStream(My.Computer.FileSystem.SpecialDirectories.Desktop & "\Log_Report.txt", FileMode.Open)
            ' The writer is closed after the last line, which flushes its buffered text and closes
            ' fs with it.
            Dim sw As New StreamWriter(fs)

            BeginInvoke(Sub() ListView4.Items.Add("Loaded Mods:"))
            sw.WriteLine("Loaded Mods:")
            sw.WriteLine("")
            BeginInvoke(Sub() ListView4.Items.Add(""))
            Dim modCount As Integer = 0
            ' Subfolders are searched too, but only the file name is written, so the folder a mod
            ' sits in does not appear in the report or the list.
            For Each modFile As String In My.Computer.FileSystem.GetFiles(My.Settings.modpath, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories)
                sw.WriteLine(Path.GetFileName(modFile) & " | Hash: " & MD5FileHash(modFile))
                BeginInvoke(Sub() ListView4.Items.Add(Path.GetFileName(modFile) & " | Hash: " & MD5FileHash(modFile)))
                modCount += 1
                ' Datei1 is a form field holding the running count; after a loop over 12 files it
                ' is 12, and the Total line reads "Total: 12 mods".
                Datei1 = modCount
            Next modFile
            BeginInvoke(Sub() ListView4.Items.Add("Total: " & Datei1 & " mods"))
            sw.WriteLine("Total: " & Datei1 & " mods")
            BeginInvoke(Sub() ListView4.Items.Add(""))
            BeginInvoke(Sub() ListView4.Items.Add(""))
            sw.WriteLine("")
            sw.WriteLine("")

            BeginInvoke(Sub() ListView4.Items.Add("Log-File:"))
            sw.WriteLine("Log-File:")
            BeginInvoke(Sub() ListView4.Items.Add(""))
            sw.WriteLine("")
            ' File.ReadLines reads the log named by My.Settings.log one line at a time, and each
            ' line is copied unchanged into the report after the mod list.
            For Each strLine As String In File.ReadLines(My.Settings.log)
                sw.WriteLine(strLine)
                BeginInvoke(Sub() ListView4.Items.Add(strLine))
            Next


            BeginInvoke(Sub() ListView4.Items.Add(""))
            BeginInvoke(Sub() ListView4.Items.Add(""))
            sw.WriteLine("")
            sw.WriteLine("")
            ' Now() is turned into text in the current culture's date and time format, and the
            ' file and the list each call it separately, so the two stamps can differ slightly.
            sw.WriteLine("Report Created in FarmingStudio21 V1.7 at " & Now())
            BeginInvoke(Sub() ListView4.Items.Add("Report Created in FarmingStudio21 V1.7 at " & Now()))
            ' Closing here, before the END marker, means the file is complete on disk while the
            ' last list lines are still being queued.
            sw.Close()
            BeginInvoke(Sub() PictureBox17.Visible = False)

            BeginInvoke(Sub() ListView4.Items.Add(("-------------------------------------------END-------------------------------------------")))
            Sleep(2000)
            ' Disabling ReportGenerateScroll stops the scrolling done in its Tick handler, and the
            ' posted EnsureVisible then scrolls once more so the END line is in view.
            BeginInvoke(Sub() ReportGenerateScroll.Enabled = False)
            BeginInvoke(Sub() ListView4.Items(ListView4.Items.Count - 1).EnsureVisible())
        End If

    End Sub
    ''' <summary>
    ''' While the timer is enabled, each tick scrolls ListView4 so its last item (index Count - 1)
    ''' is in view, letting the user follow the lines GenerateLogReport adds.
    ''' </summary>
    Private Sub ReportGenerateScroll_Tick(sender As System.Object, e As System.EventArgs) Handles ReportGenerateScroll.Tick
        ListView4.Items(ListView4.Items.Count - 1).EnsureVisible()
    End Sub
    ''' <summary>
    ''' Reads the directory attribute of modsDirectoryOverride from gameSettings.xml in the
    ''' My.Settings.mods folder into Label140 and Label141, then opens TabPage12.
    ''' </summary>
    Private Sub Button97_Click(sender As System.Object, e As System.EventArgs) Handles Button97.Click
        Try

            Dim doc As XDocument = XDocument.Load(My.Settings.mods + "\gameSettings.xml")

            Dim t As XAttribute
            ' With several gameSettings elements each overwrites the labels and the last one
            ' remains. A missing file, element or attribute throws, the empty Catch ignores it,
            ' and SelectTab is skipped, so the tab does not change.
            For Each item In doc.Descendants("gameSettings")
                t = item.Element("modsDirectoryOverride").Attribute("directory")
                Label140.Text = t.Value
                Label141.Text = t.Value
            Next
            MetroTabControl1.SelectTab(TabPage12)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread: Label69 and PictureBox17 are set, GameData fills the savegame labels
    ''' between the two Sleep calls, and only then is TabPage17 selected and the indicator cleared.
    ''' </summary>
    Private Sub Button98_Click(sender As System.Object, e As System.EventArgs) Handles Button98.Click
        PictureBox17.Visible = True
        Label69.Text = "Lade Savegames..."
        Sleep(2000)
        GameData()
        Sleep(2000)
        MetroTabControl1.SelectTab(TabPage17)
        PictureBox17.Visible = False
        Label69.Text = ""
    End Sub
    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.Click
        MetroTabControl1.SelectTab(TabPage1)
    End Sub
    ''' <summary>
    ''' Fills four groups of labels, one per savegame1 to savegame4 folder under My.Settings.mods.
    ''' Each slot has its own Try, so a missing or malformed file in one slot shows its message in a
    ''' MsgBox and the next slot is still read. A missing folder is skipped silently, leaving that
    ''' slot's labels as they were.
    ''' </summary>
    Sub GameData()
        Try

            If Directory.Exists(My.Settings.mods & "\savegame1") Then

                ' Both files must load, or the Catch skips the whole slot; careerSavegame.xml
                ' supplies the savegame name and farms.xml the money and finance stats.
                Dim d1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame1\careerSavegame.xml")
                Dim f1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame1\farms.xml")

                Dim day As XElement
                Dim sevice As XAttribute


                'DayLabels For every Savegame
                For Each item In d1.Descendants("settings")
                    ' DayString is a shared form field; with several settings elements the last
                    ' savegameName wins, and it is read below when the day label is built.
                    day = item.Element("savegameName")
                    DayString = day.Value
                Next

                For Each item In f1.Descendants("farms")
                    ' Element returns only the first farm child, so only the first farm's money
                    ' and stats are shown. A farm without a money attribute leaves sevice as
                    ' Nothing, and reading its Value throws into the Catch.
                    Dim ressources As XElement = item.Element("farm")
                    sevice = ressources.Attribute("money")
                    MoneyString = sevice.Value
                    ' The inner loop searches the whole farm element for stats, and each pass
                    ' overwrites the same labels, so they end up showing the last stats element in
                    ' document order; with stats for days 1, 2 and 3 the day label reads the
                    ' savegame name followed by " ( Tag 3 )".
                    For Each item2 In ressources.Descendants("finances")

                        For Each item3 In ressources.Descendants("stats")
                            Dim day2 As XAttribute = item3.Attribute("day")

                            Dim newVehicles As XElement = item3.Element("newVehiclesCost")
                            Dim soldVehicles As XElement = item3.Element("soldVehicles")
                            Dim newAnimalsCost As XElement = item3.Element("newAnimalsCost")
                            Dim soldAnimals As XElement = item3.Element("soldAnimals")
                            Dim constructionCost As XElement = item3.Element("constructionCost")
                            Dim soldBuildings As XElement = item3.Element("soldBuildings")
                            Dim fieldPurchase As XElement = item3.Element("fieldPurchase")
                            Dim loanInterest As XElement = item3.Element("loanInterest")
                            ' Values are shown as raw XML text without number formatting; a
                            ' missing child element leaves its variable as Nothing, so reading
                            ' Value throws and the remaining labels of this slot keep their
                            ' earlier text.
                            Label200.Text = DayString & " ( Tag " & day2.Value & " )"
                            Label214.Text = "Neue Fahrzeuge: " & newVehicles.Value
                            Label213.Text = "Verkaufte Fahrzeuge: " & soldVehicles.Value
                            Label210.Text = "Neue Tiere: " & newAnimalsCost.Value
                            Label202.Text = "Verkaufte Tiere: " & soldAnimals.Value
                            Label201.Text = "Baukosten: " & constructionCost.Value
                            Label360.Text = "Verkaufte Gebäude: " & soldBuildings.Value
                            Label361.Text = "Feldkauf: " & fieldPurchase.Value
                            ' Money comes from the farm attribute read above and the loan value
                            ' from this stats element, joined on one label.
                            Label363.Text = "Kontostand: " & MoneyString & " | Kredit: " & loanInterest.Value
                        Next

                    Next
                Next

            End If
        Catch ed As Exception
            MsgBox(ed.Message)
        End Try

        Try
            If Directory.Exists(My.Settings.mods & "\savegame2") Then

                ' The four buttons are enabled as soon as the savegame2 folder exists, before its
                ' files are read, so they stay enabled even if a load below fails; they are
                ' disabled only when the folder is missing.
                Button105.Enabled = True
                Button104.Enabled = True
                Button103.Enabled = True
                Button168.Enabled = True

                ' Same steps as the savegame1 block, writing to this slot's own set of labels.
                Dim d1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame2\careerSavegame.xml")
                Dim f1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame2\farms.xml")

                Dim day As XElement
                Dim sevice As XAttribute


                'DayLabels For every Savegame
                For Each item In d1.Descendants("settings")
                    day = item.Element("savegameName")
                    DayString = day.Value
                Next

                For Each item In f1.Descendants("farms")
                    Dim ressources As XElement = item.Element("farm")
                    sevice = ressources.Attribute("money")
                    MoneyString = sevice.Value
                    For Each item2 In ressources.Descendants("finances")

                        For Each item3 In ressources.Descendants("stats")
                            Dim day2 As XAttribute = item3.Attribute("day")

                            Dim newVehicles As XElement = item3.Element("newVehiclesCost")
                            Dim soldVehicles As XElement = item3.Element("soldVehicles")
                            Dim newAnimalsCost As XElement = item3.Element("newAnimalsCost")
                            Dim soldAnimals As XElement = item3.Element("soldAnimals")
                            Dim constructionCost As XElement = item3.Element("constructionCost")
                            Dim soldBuildings As XElement = item3.Element("soldBuildings")
                            Dim fieldPurchase As XElement = item3.Element("fieldPurchase")
                            Dim loanInterest As XElement = item3.Element("loanInterest")
                            Label222.Text = DayString & " ( Tag " & day2.Value & " )"
                            Label368.Text = "Neue Fahrzeuge: " & newVehicles.Value
                            Label367.Text = "Verkaufte Fahrzeuge: " & soldVehicles.Value
                            Label366.Text = "Neue Tiere: " & newAnimalsCost.Value
                            Label221.Text = "Verkaufte Tiere: " & soldAnimals.Value
                            Label220.Text = "Baukosten: " & constructionCost.Value
                            Label219.Text = "Verkaufte Gebäude: " & soldBuildings.Value
                            Label218.Text = "Feldkauf: " & fieldPurchase.Value
                            Label216.Text = "Kontostand: " & MoneyString & " | Kredit: " & loanInterest.Value
                        Next

                    Next
                Next
            Else
                Button105.Enabled = False
                Button104.Enabled = False
                Button103.Enabled = False
                Button168.Enabled = False

            End If

        Catch ed As Exception
            MsgBox(ed.Message)
        End Try

        Try
            ' Unlike the savegame2 block, slots 3 and 4 change no buttons.
            If Directory.Exists(My.Settings.mods & "\savegame3") Then
                Dim d1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame3\careerSavegame.xml")
                Dim f1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame3\farms.xml")

                Dim day As XElement
                Dim sevice As XAttribute


                'DayLabels For every Savegame
                For Each item In d1.Descendants("settings")
                    day = item.Element("savegameName")
                    DayString = day.Value
                Next

                For Each item In f1.Descendants("farms")
                    Dim ressources As XElement = item.Element("farm")
                    sevice = ressources.Attribute("money")
                    MoneyString = sevice.Value
                    For Each item2 In ressources.Descendants("finances")

                        For Each item3 In ressources.Descendants("stats")
                            Dim day2 As XAttribute = item3.Attribute("day")

                            Dim newVehicles As XElement = item3.Element("newVehiclesCost")
                            Dim soldVehicles As XElement = item3.Element("soldVehicles")
                            Dim newAnimalsCost As XElement = item3.Element("newAnimalsCost")
                            Dim soldAnimals As XElement = item3.Element("soldAnimals")
                            Dim constructionCost As XElement = item3.Element("constructionCost")
                            Dim soldBuildings As XElement = item3.Element("soldBuildings")
                            Dim fieldPurchase As XElement = item3.Element("fieldPurchase")
                            Dim loanInterest As XElement = item3.Element("loanInterest")
                            Label229.Text = DayString & " ( Tag " & day2.Value & " )"
                            Label372.Text = "Neue Fahrzeuge: " & newVehicles.Value
                            Label371.Text = "Verkaufte Fahrzeuge: " & soldVehicles.Value
                            Label370.Text = "Neue Tiere: " & newAnimalsCost.Value
                            Label228.Text = "Verkaufte Tiere: " & soldAnimals.Value
                            Label227.Text = "Baukosten: " & constructionCost.Value
                            Label226.Text = "Verkaufte Gebäude: " & soldBuildings.Value
                            Label215.Text = "Feldkauf: " & fieldPurchase.Value
                            Label223.Text = "Kontostand: " & MoneyString & " | Kredit: " & loanInterest.Value
                        Next

                    Next
                Next
            End If

        Catch ed As Exception
            MsgBox(ed.Message)
        End Try

        Try

            If Directory.Exists(My.Settings.mods & "\savegame4") Then
                Dim d1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame4\careerSavegame.xml")
                Dim f1 As XDocument = XDocument.Load(My.Settings.mods & "\savegame4\farms.xml")

                Dim day As XElement
                Dim sevice As XAttribute


                'DayLabels For every Savegame
                For Each item In d1.Descendants("settings")
                    day = item.Element("savegameName")
                    DayString = day.Value
                Next

                For Each item In f1.Descendants("farms")
                    Dim ressources As XElement = item.Element("farm")
                    sevice = ressources.Attribute("money")
                    MoneyString = sevice.Value
                    For Each item2 In ressources.Descendants("finances")

                        For Each item3 In ressources.Descendants("stats")
                            Dim day2 As XAttribute = item3.Attribute("day")

                            Dim newVehicles As XElement = item3.Element("newVehiclesCost")
                            Dim soldVehicles As XElement = item3.Element("soldVehicles")
                            Dim newAnimalsCost As XElement = item3.Element("newAnimalsCost")
                            Dim soldAnimals As XElement = item3.Element("soldAnimals")
                            Dim constructionCost As XElement = item3.Element("constructionCost")
                            Dim soldBuildings As XElement = item3.Element("soldBuildings")
                            Dim fieldPurchase As XElement = item3.Element("fieldPurchase")
                            Dim loanInterest As XElement = item3.Element("loanInterest")
                            Label236.Text = DayString & " ( Tag " & day2.Value & " )"
                            Label376.Text = "Neue Fahrzeuge: " & newVehicles.Value
                            Label375.Text = "Verkaufte Fahrzeuge: " & soldVehicles.Value
                            Label374.Text = "Neue Tiere: " & newAnimalsCost.Value
                            Label235.Text = "Verkaufte Tiere: " & soldAnimals.Value
                            Label234.Text = "Baukosten: " & constructionCost.Value
                            Label233.Text = "Verkaufte Gebäude: " & soldBuildings.Value
                            Label232.Text = "Feldkauf: " & fieldPurchase.Value
                            Label230.Text = "Kontostand: " & MoneyString & " | Kredit: " & loanInterest.Value
                        Next

                    Next
                Next
            End If

        Catch ed As Exception
            MsgBox(ed.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends feedback only when the text is longer than 100 characters: it is saved with the user
    ''' name and a timestamp to a file in a subfolder of My Documents, uploaded with
    ''' client.UploadFile as a POST, and then deleted.
    ''' </summary>
    Private Sub Button84_Click(sender As System.Object, e As System.EventArgs) Handles Button84.Click
        Try
            If MetroTextbox65.Text.Length > 100 Then
                ' Now is turned into text in the current culture. Dots, colons and slashes are
                ' replaced so the text can be part of a file name; for example, "13:45:10" becomes
                ' "13_45_10".
                NowForFileName = Now()
                NowForFileName = NowForFileName.Replace(".", "_")
                NowForFileName = NowForFileName.Replace(":", "_")
                NowForFileName = NowForFileName.Replace("/", "_")
                Dim sw As StreamWriter
                ' The cleaned timestamp makes the file name unique for each second; the same path
                ' is rebuilt below for the upload and the delete, so all three expressions must
                ' stay identical.
                sw = New StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\" & "feedback_" & NowForFileName & ".txt")
                sw.Write(My.Settings.usrname & vbNewLine & "Feedback: " & MetroTextbox65.Text & vbNewLine & vbNewLine & "Gemeldet am: " & Now)
                sw.Close()

                client.Encoding = System.Text.Encoding.Default
                client.Headers.Add("Content-Type", "binary/octet-stream")

                ' The URL is My.Settings.FeedbackServer followed directly by a relative path, so
                ' the setting has to end with a slash; UploadFile sends the file and returns the
                ' server's reply as bytes.
                Dim result As Byte() = client.UploadFile(My.Settings.FeedbackServer & "FarmingStudio20/bug/report.php", "POST", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\" & "feedback_" & NowForFileName & ".txt")

                Dim responseAsString = System.Text.Encoding.UTF8.GetString(result, 0, result.Length)


                ' The local copy is deleted only after the upload returns; if any step throws, the
                ' empty Catch skips the delete and the thank-you alert, and the file stays in the
                ' folder.
                File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\" & "feedback_" & NowForFileName & ".txt")
                MetroAlert1.DefaultText = LogFixSendLog.ThxForSendLog
                MetroAlert1.Show()
            Else
                ' TextNotLong is shown when the text has 100 characters or fewer.
                MsgBox(TextNotLong)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub MetroTextbox65_TextChanged(sender As System.Object, e As System.EventArgs) Handles MetroTextbox65.TextChanged
        ' Shows the 100-character minimum next to the current length, e.g. 42 typed characters
        ' show "100/42"; sending needs more than 100.
        Label195.Text = "100/" & MetroTextbox65.Text.Length
    End Sub
    Private Sub Button95_Click(sender As System.Object, e As System.EventArgs) Handles Button95.Click
        ' Process.Start hands languagePath to the shell, which opens it with the program
        ' associated with that path.
        Process.Start(languagePath)
    End Sub
    Private Sub Button77_Click(sender As System.Object, e As System.EventArgs) Handles Button77.Click
        ' Returns to TabPage1, as Button99 does.
        MetroTabControl1.SelectTab(TabPage1)
    End Sub
    ''' <summary>
    ''' Forces a full garbage collection and waits for pending finalizers, so the finalizers of
    ''' collected objects have run before the trim. On Windows NT platforms,
    ''' SetProcessWorkingSetSize with -1 for both limits asks Windows to trim the process working
    ''' set. Any exception is ignored, so a failure leaves memory as it was.
    ''' </summary>
    Friend Sub ReleaseMemory()
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSize(Process.GetCurrentProcess().Handle, -1, -1)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
