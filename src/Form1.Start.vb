' Startup and navigation part of the main form. It builds the working folder paths under
' Documents, and on load either shows the InstallFS window with this form hidden and out of the
' taskbar, or records the game paths to text files, fills the settings controls, checks the update
' server and loads the saved mod-path list through LoadFS21. Button handlers switch tabs, read
' switches and music from game.xml, and list the mod zip files. Picking a zip stores its name and
' path in ModName and ModFile, then starts LoadMod on a worker thread. Handlers share form fields
' such as LoadCount and UpdateFound, and Sleep pumps messages, so other handlers can run while one
' is waiting.
Imports System.IO
Imports System.Runtime.InteropServices
Imports MetroSuite
Imports System.Xml
Imports System.Net
Imports System.Xml.Serialization
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Xml.Linq
Imports Microsoft.Win32
Imports System.Net.NetworkInformation
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FarmingPath ends in a backslash, so names joined as FarmingPath &amp; "\Game.txt" get a
    ''' doubled separator. Windows path handling accepts that.
    ''' </summary>
    Public FarmingPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\"
    Public Opath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\ModEdit"
    Public Bpath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\SGBackup"
    Public SIpath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\ScriptEDIT"
    Public PMpath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\PMEdit"
    Public Modpath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\ModFolder"
    Public UpdaterPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\Updater.txt"
    Public SwitchPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\SwitchPath\"
    Public SwitchPath1 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\SwitchPath\SG1\"
    Public SwitchPath2 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\SwitchPath\SG2\"
    Public BackupDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\BackupDir\"

    ''' <summary>
    ''' The Boolean is not read or set in this part of the class.
    ''' </summary>
    Dim allowCoolMove As Boolean = False


    Public ErrorState As Integer = 0

    Public VVersion As String = "1.1.8.5 BETA"
    Public CVersion As String = "18"

    Private WithEvents directoryX As New FileSystemWatcher()

    Friend WithEvents client As New WebClient
    Dim i18n As New i18n
    Dim LoadDDSUI As New LoadDDSU()

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fetches three version strings from the update server and colours the status labels from
    ''' them. Any exception, such as a failed request or a missing VERSION file, is swallowed and
    ''' leaves the labels as they were.
    ''' </summary>
    Sub CheckUpdate()
        Try
            If NetworkInterface.GetIsNetworkAvailable() = True Then
                Dim MyData As String = SendLink(My.Settings.UpdateServer & "FarmingStudio21/V_Version.vsr")
                Dim MyData1 As String = SendLink(My.Settings.UpdateServer & "FarmingStudio21/Version.vsr")
                Dim MyData2 As String = SendLink(My.Settings.UpdateServer & "FarmingStudio21/GameVersion.vsr")
                ' Both tests are skipped when UCheck is off. Examples: with a server string of
                ' "18" the label reads Operational. With "19", Val gives 19 > 18, so it reads
                ' UPDATE and UpdateFound is set. With "17", neither branch runs and the label
                ' keeps its text.
                If My.Settings.UCheck = True Then
                    If CVersion = MyData1 Then
                        Label153.Text = "Operational"
                        Label153.BackColor = Color.FromArgb(92, 184, 92)
                    ElseIf Val(CVersion) < Val(MyData1) Then
                        Label153.Text = "UPDATE"
                        Label153.BackColor = Color.DarkOrange
                        UpdateFound = True
                        Label188.Visible = True
                        Label188.Text = "UPDATE GEFUNDEN, KLICKE AUF UPDATE UM DAS UPDATE ZU INSTALLIEREN."
                    End If
                ElseIf My.Settings.UCheck = False Then
                    Label153.Text = "DISABLED"
                    Label153.BackColor = Color.IndianRed
                End If
                ' Contains is a substring test, so a VERSION file holding the server string with
                ' extra text or a trailing newline still counts as current.
                If My.Settings.LSUCheck = True Then
                    Dim GameVer = My.Computer.FileSystem.ReadAllText(My.Settings.FSXML & "\VERSION")
                    If GameVer.Contains(MyData2) Then
                        Label164.Text = "Operational"
                        Label164.BackColor = Color.FromArgb(92, 184, 92)
                    ElseIf GameVer IsNot MyData2 Then
                        Label164.Text = "UPDATE"
                        Label164.BackColor = Color.DarkOrange
                    End If
                ElseIf My.Settings.LSUCheck = False Then
                    Label164.Text = "DISABLED"
                    Label164.BackColor = Color.IndianRed
                End If
            Else
                Label153.Text = "OFFLINE"
                Label153.BackColor = Color.Gray
                Label164.Text = "OFFLINE"
                Label164.BackColor = Color.Gray
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each block has its own Try, so a failure in one does not stop the blocks after it. Only the
    ''' outer Catch covers code outside those blocks.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' PreviewFirstStart and a False FirstStart both hide this form and show InstallFS. In
            ' the second case this happens after a two-second message-pumping wait.
            If My.Settings.PreviewFirstStart = True Then
                Me.Opacity = 0%
                Me.ShowInTaskbar = False
                InstallFS.Show()
            End If

            If My.Settings.FirstStart = False Then
                Try
                    Sleep(2000)
                    Me.Opacity = 0%
                    Me.ShowInTaskbar = False
                    InstallFS.Show()
                Catch ex As Exception
                End Try

            Else
                Try
                    ' The Contains test is case-sensitive: an exe path with "Steam" capitalised
                    ' takes the CD branch. Both branches write the same two files and differ only
                    ' in GameVers.
                    If My.Settings.exe.Contains("steam") Then
                        My.Settings.GameVers = "STEAM"
                        Dim sw As System.IO.StreamWriter
                        ' The writer opens in append mode, so Game.txt and gamexml.txt gain one
                        ' more line on each start that reaches this branch.
                        sw = My.Computer.FileSystem.OpenTextFileWriter(FarmingPath & "\Game.txt", True)
                        sw.WriteLine(My.Settings.exe)
                        sw.Close()

                        Dim sw1 As System.IO.StreamWriter
                        sw1 = My.Computer.FileSystem.OpenTextFileWriter(FarmingPath & "\gamexml.txt", True)
                        sw1.WriteLine(My.Settings.mods)
                        sw1.Close()
                    Else
                        My.Settings.GameVers = "CD"
                        Dim sw As System.IO.StreamWriter
                        sw = My.Computer.FileSystem.OpenTextFileWriter(FarmingPath & "\Game.txt", True)
                        sw.WriteLine(My.Settings.exe)
                        sw.Close()

                        Dim sw1 As System.IO.StreamWriter
                        sw1 = My.Computer.FileSystem.OpenTextFileWriter(FarmingPath & "\gamexml.txt", True)
                        sw1.WriteLine(My.Settings.mods)
                        sw1.Close()
                    End If

                    ' fs21exe.txt and mygames.txt are written only when missing, so their first
                    ' recorded values stay until the files are deleted.
                    If File.Exists(FarmingPath & "\fs21exe.txt") = False Then
                        Dim sw2 As System.IO.StreamWriter
                        sw2 = My.Computer.FileSystem.OpenTextFileWriter(FarmingPath & "\fs21exe.txt", True)
                        sw2.WriteLine(Application.ExecutablePath)
                        sw2.Close()
                    End If

                    If File.Exists(FarmingPath & "\mygames.txt") = False Then
                        Dim sw2 As System.IO.StreamWriter
                        sw2 = My.Computer.FileSystem.OpenTextFileWriter(FarmingPath & "\mygames.txt", True)
                        sw2.WriteLine(My.Settings.mods)
                        sw2.Close()
                    End If

                Catch ex As Exception
                End Try
                ' Save persists the GameVers chosen above before the rest of the load reads
                ' settings again.
                My.Settings.Save()
                My.Settings.Reload()
                Try
                    ' The language tests are substring checks run in order, and any unmatched
                    ' language gets the final Else text.
                    If My.Settings.lang.Contains("Dutch") Then
                        Label188.Text = "Translation from BelmeTra"
                    ElseIf My.Settings.lang.Contains("German") Then
                        Label188.Text = "Translation from DrariLix"
                    ElseIf My.Settings.lang.Contains("English") Then
                        Label188.Text = "Translation from DrariLix"
                    ElseIf My.Settings.lang.Contains("Italiano") Then
                        Label188.Text = "Translation from PelmeRio"
                    Else
                        Label188.Text = "Translation from DrariLix"
                    End If
                Catch ex As Exception

                End Try

                Me.UpdateTimeHandler.Enabled = True
                ' Called after the credit text is set, so an update found here replaces Label188's
                ' text with the update notice.
                CheckUpdate()
            End If


            Try

                Me.MetroTextbox32.Text = My.Settings.mods

                Me.MetroSwitch1.Checked = My.Settings.LSUCheck
                Me.MetroSwitch2.Checked = My.Settings.UCheck

                Me.MetroTextbox54.Text = My.Settings.usrname

                Me.MetroTextbox24.Text = My.Settings.ASPEED
                ' The same ASPEED setting feeds both the textbox and the tab control's animation
                ' speed.
                Me.MetroTabControl1.AnimationSpeed = My.Settings.ASPEED

                Me.MetroTextbox55.Text = My.Settings.FSXML
                Me.MetroTextbox56.Text = My.Settings.exe
                Me.MetroTextbox57.Text = My.Settings.log

            Catch ex As Exception

            End Try

            Try
                Dim languages As String() = i18n.GetLanguages()
                cb_language.Items.AddRange(languages)
                If cb_language.Items.Count <> -1 Then
                    ' Selecting index 0 first gives the combo box a selection before the saved
                    ' language is applied on the next line.
                    cb_language.SelectedIndex = 0
                End If

                cb_language.SelectedItem = My.Settings.lang
            Catch ex As Exception

            End Try

            Try
                UpdateTimerHandler()
                MetroTabControl1.BlockShortcuts = True
                ' Turning this off lets code on other threads, such as LoadMod started from
                ' ListView1, set control properties without the cross-thread
                ' InvalidOperationException.
                CheckForIllegalCrossThreadCalls = False
                MetroAlert1.DefaultText = Welcome & My.Settings.usrname
                MetroAlert1.Show()
                LoadFS21()
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Styles the two grids, reloads the saved mod-path list into ListView2 and copies its first
    ''' column into MetroComboBox1. It also handles a one-shot start request left in fsparms.txt.
    ''' </summary>
    Public Sub LoadFS21()

        Try
            Try
                DataGridView1.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
                DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(40, 40, 40)
                DataGridView1.EnableHeadersVisualStyles = False

                DataGridView2.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
                DataGridView2.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(40, 40, 40)
                DataGridView2.EnableHeadersVisualStyles = False
            Catch ex As Exception

            End Try


            Try
                ListView2.Items.Clear()
                LoadListViewItems(ListView2, Modpath & "\Mod_path.fs")
            Catch ex As Exception

            End Try


            Try
                MetroComboBox1.Items.Clear()
                If ListView2.Items.Count <> 0 Then
                    For I = 0 To ListView2.Items.Count - 1
                        MetroComboBox1.Items.Add(ListView2.Items(I).SubItems(0).Text)
                    Next
                End If
            Catch ex As Exception

            End Try

            Try
                ' A saved mod_index outside the combo's range throws, and the empty Catch leaves
                ' the combo box with no selection.
                MetroComboBox1.SelectedIndex = My.Settings.mod_index
            Catch ex As Exception

            End Try
            PictureBox17.Visible = False

            Try
                ' The file acts as a one-shot flag: it is deleted only after its first line
                ' matched, so it opens TabPage12 once. An empty file makes readText(0) throw, and
                ' that file is never deleted.
                If File.Exists(FarmingPath & "\fsparms.txt") Then
                    Dim readText() As String = File.ReadAllLines(FarmingPath & "\fsparms.txt")
                    If readText(0) = "-ChangeModPath" Then
                        MetroTabControl1.SelectTab(TabPage12)
                        File.Delete(FarmingPath & "\fsparms.txt")

                    End If
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception
            PictureBox17.Visible = False
            Label69.Visible = False
        End Try
    End Sub

    Private Sub Form1_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

    End Sub

    ''' <summary>
    ''' Reads the development/controls and startMode values from game.xml into two switches, lists
    ''' the music mp3 files, then opens TabPage2. An exception at any step skips everything after
    ''' it, including the tab switch.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Try

            Dim xml As XDocument = XDocument.Load(My.Settings.mods & "\game.xml")

            For Each loggingC In xml.Descendants("game")
                Dim sp2 As XElement = loggingC.Element("development").Element("controls")
                ' The element text is converted to Boolean, so only "true" or "false" in any
                ' case are accepted. Any other value throws.
                Me.MetroSwitch10.Checked = sp2.Value
            Next

            Dim xml2 As XDocument = XDocument.Load(My.Settings.mods & "\game.xml")


            For Each spX In xml2.Descendants("game")
                Dim tagname As XElement = spX.Element("startMode")
                ' The element text is converted to a number for this comparison. "1" turns the
                ' switch on, "0" turns it off, another number leaves it unchanged, and non-numeric
                ' text throws.
                If tagname.Value = 1 Then
                    Me.MetroSwitch11.Checked = True
                ElseIf tagname.Value = 0 Then
                    Me.MetroSwitch11.Checked = False
                End If
            Next

            LoadCountFCD = LoadCountFCD + 1
            LoadCountFC = LoadCountFC + 1


            ListView5.Items.Clear()
            ' The search goes into every subfolder. Column 0 holds the bare file name and the
            ' first subitem the full path.
            For Each filehobbyx As String In My.Computer.FileSystem.GetFiles(My.Settings.mods & "\music\", FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")

                ListView5.Items.Add(Path.GetFileName(filehobbyx)).SubItems.Add(filehobbyx)

            Next

            MetroTabControl1.SelectTab(TabPage2)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Returns the file's MD5 as 32 uppercase hex characters. The file opens read-only and still
    ''' allows other readers.
    ''' </summary>
    Function MD5FileHash(sFile As String) As String
        Dim md5 As New MD5CryptoServiceProvider
        Dim bHash() As Byte
        Dim sMD5 As String = ""
        Dim sTemp As String = ""
        Dim fsCheckFile As New FileStream(sFile, FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read, 8192)
        md5.ComputeHash(fsCheckFile)
        fsCheckFile.Close()
        bHash = md5.Hash
        For i As Integer = 0 To bHash.Length - 1
            ' Hex drops leading zeros, so single digits are padded. Example: byte 10 gives "A",
            ' padded to "0A", and the 16 bytes always join into 32 characters.
            sTemp = Hex(bHash(i))
            If Len(sTemp) = 1 Then
                sTemp = "0" & sTemp
            End If
            sMD5 = sMD5 & sTemp
        Next
        MD5FileHash = sMD5
    End Function


    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        MetroTabControl1.SelectTab(TabPage1)


    End Sub

    ''' <summary>
    ''' ModIsLoaded decides whether Button17 asks for confirmation before leaving the edit view.
    ''' </summary>
    Public ModIsLoaded As Boolean = False

    Dim ModFile As String = ""
    Dim ModName As String = ""
    Dim ModType As Integer = 0
    Public ModIsSave As Boolean = False


    Dim HasSaveDynData As Boolean = False
    Dim HasSaveSaveGameData As Boolean = True
    Dim SaveGameName As String = ""
    Dim SaveGamePath As String = ""
    Dim SaveCounFillType As Integer = 0


    Dim IsSave As Boolean = False
    Dim SelectCount As Integer = 0
    ' The farm whose values the farm fields show; SaveSG writes them into it.
    Dim SelectedFarmId As String
    Public ModFolderDetail As String = ""
    Public CreationData As String = ""
    Public FolderType As String = ""
    Public FolderName As String = ""
    ''' <summary>
    ''' When a mod is loaded, the user must confirm before leaving for TabPage1. Answering No stays
    ''' on the current tab, yet PictureBox19 is cleared whatever the answer.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If ModIsLoaded = True Then
            Dim result2 = MessageBox.Show(EditNotChange1 & vbCrLf & EditNotChange2, EditNotChangeTitle, MessageBoxButtons.YesNo)
            Select Case result2
                Case DialogResult.No
                    Exit Select

                Case DialogResult.Yes
                    MetroTabControl1.SelectTab(TabPage1)
            End Select
        ElseIf ModIsLoaded = False Then
            MetroTabControl1.SelectTab(TabPage1)
        End If
        PictureBox19.Image = Nothing
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MetroTabControl1.SelectTab(TabPage5)
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs)
        MetroTabControl1.SelectTab(TabPage7)
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs)
        MetroTabControl1.SelectTab(TabPage8)
    End Sub

    ''' <summary>
    ''' Busy-waits while pumping messages so the window stays responsive. Clicks and timer ticks can
    ''' run their handlers during the wait, and the loop keeps one core busy. A worker thread (the
    ''' report and the loaders) only waits: pumping there would take the UI thread's messages.
    ''' </summary>
    Sub Sleep(ByVal sleeptime As Integer)
        If InvokeRequired Then
            Thread.Sleep(sleeptime)
            Return
        End If
        Dim wartezähler As Stopwatch = New Stopwatch()
        wartezähler.Start()
        Do While wartezähler.ElapsedMilliseconds < sleeptime
            Application.DoEvents()
        Loop
        wartezähler.Stop()
        wartezähler.Reset()
    End Sub

    Dim LoadSyncCount As Integer = 0

    ''' <summary>
    ''' Lists the zip files directly inside the mod folder into ListView1, with the name in column 0
    ''' and the full path in subitem 1, and shows progress as "n/total".
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Try
            ListView1.Items.Clear()
            LoadCount = 0
            PictureBox17.Visible = True
            Label69.Visible = True
            Label69.Text = LoadModFolder
            ' Waits three seconds with messages pumped, so the loading label is painted before the
            ' listing starts.
            Sleep(3000)

            ' The total is counted before the loop so each progress step can show it. Example:
            ' three zips show 1/3, 2/3 and 3/3. The ".zip" test is case-sensitive and does not
            ' look in subfolders.
            Dim ZipTotal As Integer = Directory.GetFiles(My.Settings.modpath).Count(Function(f) Path.GetExtension(f) = ".zip")
            For Each filex As String In Directory.GetFiles(My.Settings.modpath)
                If (Path.GetExtension(filex) = ".zip") Then
                    ListView1.Items.Add(Path.GetFileName(filex)).SubItems.Add(filex)
                    LoadCount = LoadCount + 1

                    Label69.Text = LoadModFolder & LoadCount & "/" & ZipTotal
                End If
            Next

            ' Clears the grid columns and MetroComboBox3, so nothing from the previously opened
            ' mod stays on the next tab.
            DataGridView2.Columns.Clear()
            MetroComboBox3.Items.Clear()
            Button18.Visible = True
            Label173.Text = My.Settings.modpath
            Label69.Text = LoadCount & ModsLoading
            PictureBox17.Visible = False
            MetroTabControl1.SelectTab(TabPage3)
            Sleep(2500)
            Label69.Text = ""
        Catch ex As Exception
        End Try
    End Sub
    Dim News As Integer = 1
    Dim ANews As Integer = 1
    ''' <summary>
    ''' Clearing the selection also raises this event; SelectedItems.Item(0) then throws and the
    ''' Catch ignores it, so only a real selection starts a load.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        Try
            Button18.Visible = False
            ModName = ListView1.SelectedItems.Item(0).SubItems(0).Text
            ' The subitem holds the full path that Button19 stored for the row.
            ModFile = ListView1.SelectedItems.Item(0).SubItems(1).Text
            PictureBox17.Visible = True
            Label69.Visible = True
            Label69.Text = TryClearModEdit
            Sleep(2000)
            ' ModName and ModFile are assigned before the thread starts. A second pick starts a
            ' new thread and replaces the reference in neuerthread1.
            neuerthread1 = New Threading.Thread(AddressOf LoadMod)
            neuerthread1.Start()
        Catch ex As Exception
        End Try


    End Sub
    Private zählen As Integer = 0
    Private zählen2 As Integer = 0
    Private zählen3 As Integer = 0
    Dim SaveSwitchPath As String = ""
    Private zählen1_0 As Integer = 0
    Private zählen1_1 As Integer = 0

    ''' <summary>
    ''' The Locale folder is resolved against the program's own folder, not against the Documents
    ''' paths above.
    ''' </summary>
    Dim languagePath As String = Application.StartupPath & "\Locale\"
    Dim zählen4 As Integer = 0
    Public ModCheck As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\FarmingStudio21\MCLoad\"

    ''' <summary>
    ''' CheckUpdate sets UpdateFound when the server's version number is higher than CVersion.
    ''' </summary>
    Dim UpdateFound As Boolean = False

    ''' <summary>
    ''' LoadCount is reset and counted up by Button19, one step for each zip file listed.
    ''' </summary>
    Dim LoadCount As Integer = 0

    Dim LabelI As New Label
    Dim PanelI As New Panel
    Dim PanelL As New Panel
    Dim PanelX As New Panel
    Dim PanelY As New Panel
    Dim RCTB As New RichTextBox
    Dim btn As New Button
    Dim btn2 As New Button
    Dim PBI As New PictureBox
    Dim Switch As New MetroSwitch
    Dim Counti As Integer = 1
    Dim PrivFunc As Integer = 0

End Class
