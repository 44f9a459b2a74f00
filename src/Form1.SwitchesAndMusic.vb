' Handles a group of form events: a language-file upload, a game-process and updater check, a
' save-game move with a zip backup, switches that write XML settings or a desktop shortcut, and
' music and stream lists read from the mods folder. Long work runs on threads started from click
' handlers (SaveSwitch, GenerateLogReport). SaveSwitch reaches the UI only through Invoke. A
' FileSystemWatcher with the form as its SynchronizingObject feeds the directory_* handlers, which
' log into ListView6. Two switch handlers keep counters (LoadCountFC, LoadCountFCD) so that their
' first counted call only counts and later calls write to disk, and most handlers swallow
' exceptions or only display them.
Imports System.IO
Imports System.Net
Imports System.Threading
Imports Ionic.Zip
Imports MetroSuite


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Backup 
    'Variables for the GameDirectory


    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
        ' The outer Catch is empty, so any error before the inner Try ends the handler with no
        ' message. That includes a failing hash, a failing report write and a failing report
        ' upload.
        Try
            SendLang.InitialDirectory = languagePath
            SendLang.Filter = "LANG-File|*.lng"
            If SendLang.ShowDialog = DialogResult.OK Then
                ' The selected file's MD5 from MD5FileHash, recomputed for each comparison, is
                ' checked against thirteen fixed hashes. A match leads only to a chain of
                ' confirmation dialogs, and nothing is uploaded in that branch. Any other hash
                ' goes to the Else branch, which sends a report and then the file.
                If MD5FileHash(SendLang.FileName) = "A0ED700C19127DD194B5CD900ADAAF7C" Or MD5FileHash(SendLang.FileName) = "DA822094D3B0E558D8FA8E070C07A611" Or MD5FileHash(SendLang.FileName) = "8447A0C04E7A169AD58A46BAE602C4D1" Or MD5FileHash(SendLang.FileName) = "8D6042E1399755276B441C2D1A2BE179" Or MD5FileHash(SendLang.FileName) = "4BE2CA192C96C9EB9B845A06A478E910" Or MD5FileHash(SendLang.FileName) = "FC4F28E7E512EEAAD27B8886DEECAAE8" Or MD5FileHash(SendLang.FileName) = "929C1928074C8D1362FDC5A2E8A972CF" Or MD5FileHash(SendLang.FileName) = "064FA9E99CFE2B85EDB69F4782CA28EC" Or MD5FileHash(SendLang.FileName) = "4649F6A31B25D4DF1C109A2C42A487ED" Or MD5FileHash(SendLang.FileName) = "2B902289F2AB0756B4006CA74696EE76" Or MD5FileHash(SendLang.FileName) = "F6160FCDE0A78801ADA5C3081781282C" Or MD5FileHash(SendLang.FileName) = "ACB7633F3890C23EE290BD98E45D1E13" Or MD5FileHash(SendLang.FileName) = "B6B5B9CAED1CC2CDC79A0512CAFAA898" Then
                    ' Each No answer exits. Only after five Yes answers does the last question
                    ' appear, and its answers lead only to further messages.
                    Select Case MessageBox.Show("Bist du sicher das du die Datei Hochladen möchtest?", "Lang Upload", MessageBoxButtons.YesNo)
                        Case Windows.Forms.DialogResult.Yes
                            Select Case MessageBox.Show("Bist du ganz sicher das du die Datei Hochladen möchtest?", "Lang Upload", MessageBoxButtons.YesNo)
                                Case Windows.Forms.DialogResult.Yes
                                    Select Case MessageBox.Show("Bist du ganz ganz sicher das du die Datei Hochladen möchtest?", "Lang Upload", MessageBoxButtons.YesNo)
                                        Case Windows.Forms.DialogResult.Yes
                                            Select Case MessageBox.Show("Bist du ganz ganz ganz sicher das du die Datei Hochladen möchtest?", "Lang Upload", MessageBoxButtons.YesNo)
                                                Case Windows.Forms.DialogResult.Yes
                                                    Select Case MessageBox.Show("Bist du ganz ganz ganz ganz sicher das du die Datei Hochladen möchtest?", "Lang Upload", MessageBoxButtons.YesNo)
                                                        Case Windows.Forms.DialogResult.Yes
                                                            Select Case MessageBox.Show("Du weißt aber schon das diese Funktion nur für Angepasste Sprachen ist?", "Lang Upload", MessageBoxButtons.YesNo)
                                                                Case Windows.Forms.DialogResult.Yes
                                                                    MsgBox("Scheinbar ja nicht ^^")
                                                                    MsgBox("Ich bin kein Fan davon jeden Tag nicht geänderte Sprachen vom Server zu Löschen ^^, also Bitte diese Funktion nur Nutzen wenn die Sprache auch geändert wurde ^^", MsgBoxStyle.Exclamation)
                                                                    Select Case MessageBox.Show("Willst du die Sprache immer noch Hochladen?", "Lang Upload!", MessageBoxButtons.YesNo)
                                                                        Case Windows.Forms.DialogResult.Yes
                                                                            MsgBox("^^")
                                                                        Case Windows.Forms.DialogResult.No
                                                                            MsgBox("So ist Brav, schönen Tag noch", MsgBoxStyle.Information)
                                                                    End Select
                                                                Case Windows.Forms.DialogResult.No
                                                                    MsgBox("Ahja, na dann")
                                                            End Select
                                                        Case Windows.Forms.DialogResult.No
                                                            Exit Sub
                                                    End Select
                                                Case Windows.Forms.DialogResult.No
                                                    Exit Sub
                                            End Select
                                        Case Windows.Forms.DialogResult.No
                                            Exit Sub
                                    End Select
                                Case Windows.Forms.DialogResult.No
                                    Exit Sub
                            End Select
                        Case Windows.Forms.DialogResult.No
                            Exit Sub
                    End Select
                Else
                    ' A small text report holding the user name setting and the current time is
                    ' written to sendlang_.txt in the FarmingStudio21 folder under Documents. That
                    ' folder must already exist, or StreamWriter throws into the silent outer
                    ' Catch.
                    Dim fl = New StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\FarmingStudio21\sendlang_.txt")
                    fl.Write(My.Settings.usrname & vbNewLine & "Gemeldet am: " & Now)
                    fl.Close()

                    client.Encoding = System.Text.Encoding.Default
                    client.Headers.Add("Content-Type", "binary/octet-stream")
                    ' The report file is POSTed with WebClient.UploadFile to report.php under the
                    ' ReportServer setting. The language file follows in a second upload to the
                    ' same address.
                    Dim arrResponse As Byte() = client.UploadFile(My.Settings.ReportServer & "FarmingStudio20/bug/report.php", "POST", My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\FarmingStudio21\sendlang_.txt")
                    Dim strResponse As String = System.Text.Encoding.UTF8.GetString(arrResponse, 0, arrResponse.Length)

                    ' The temporary report is removed only after its upload returns. If the upload
                    ' throws, the file stays behind.
                    File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\FarmingStudio21\sendlang_.txt")

                    ' The report has already gone out at this point. A failure of the language
                    ' file upload is shown in a message box.
                    Try
                        client.Encoding = System.Text.Encoding.Default
                        client.Headers.Add("Content-Type", "binary/octet-stream")
                        ' This uses the same endpoint and headers as the report upload, and the
                        ' selected language file is sent as it is.
                        Dim arrResponse2 As Byte() = client.UploadFile(My.Settings.ReportServer & "FarmingStudio20/bug/report.php", "POST", SendLang.FileName)
                        Dim strResponse2 As String = System.Text.Encoding.UTF8.GetString(arrResponse2, 0, arrResponse2.Length)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            End If

        Catch EX As Exception

        End Try
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click

    End Sub

    Private Sub InGameTimer_Tick(sender As Object, e As EventArgs) Handles InGameTimer.Tick

        ' The handler polls for a running process with this name. While at least one exists the
        ' play button reads RESTART, otherwise SPIELEN. Only the button text changes.
        If Process.GetProcessesByName("FarmingSimulator2019Game").Length > 0 Then
            Button7.Text = "RESTART"
        Else
            Button7.Text = "SPIELEN"
        End If


    End Sub

    Private Sub Label153_Click(sender As Object, e As EventArgs) Handles Label153.Click
        ' UpdaterPath is a text file whose first line is taken as the program to start. It runs
        ' only when that file exists and the label shows UPDATE. An empty file makes the (0) index
        ' throw, and nothing here catches it.
        If IO.File.Exists(UpdaterPath) = True Then
            If Label153.Text = "UPDATE" Then

                Process.Start(File.ReadAllLines(UpdaterPath)(0))

            End If
        End If
    End Sub

    Private Sub Button30_Click_2(sender As Object, e As EventArgs) Handles Button30.Click
        ' SaveSwitchPath is cleared first, so a cancelled dialog leaves it empty. On OK it holds
        ' the chosen folder, and SaveSwitch runs on a new background thread kept in neuerthread5,
        ' which leaves the UI free.
        SaveSwitchPath = ""
        FolderBrowserDialog1.Description = "Wohin soll das Savegame Umziehen? (Anderes Savegame Auswählen)"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SaveSwitchPath = FolderBrowserDialog1.SelectedPath
            neuerthread5 = New Thread(AddressOf SaveSwitch)
            neuerthread5.Start()

        End If
    End Sub

    ''' <summary>
    ''' SaveSwitch runs on the worker thread, so every control change goes through Me.Invoke. It
    ''' shows progress and log lines, makes sure the target folders exist and, when MetroSwitch8 is
    ''' on, copies the current save and the chosen folder under SwitchPath. It then zips SwitchPath
    ''' into BackupDir.
    ''' </summary>
    Sub SaveSwitch()
        Me.Invoke(New MethodInvoker(Sub() PictureBox16.Visible = True))

        Me.Invoke(New MethodInvoker(Sub() ListView6.Items.Add("OK").SubItems.Add("Starte Umzug")))
        Sleep(2000)
        Me.Invoke(New MethodInvoker(Sub() ListView6.Items.Add("OK").SubItems.Add("Die Kartons werden gepackt...")))
        Sleep(2000)

        ' The two subfolders are created only together with a missing SwitchPath, and creation
        ' errors are ignored. CopyDirectory later creates its destination folders anyway.
        If Not (Directory.Exists(SwitchPath)) Then ' SGC DIR Exist?
            Try
                Directory.CreateDirectory(SwitchPath)
                Directory.CreateDirectory(SwitchPath1)
                Directory.CreateDirectory(SwitchPath2)
            Catch e As Exception
            End Try
        End If


        If Not (Directory.Exists(BackupDir)) Then
            Try
                Directory.CreateDirectory(BackupDir)
            Catch ex As Exception

            End Try
        End If

        ' When this switch is off, the method ends after the folder checks with no copy and no
        ' backup.
        If MetroSwitch8.Checked = True Then
            Me.Invoke(New MethodInvoker(Sub() ListView6.Items.Add("OK").SubItems.Add("Backup wird Erstellt...")))

            ' The watcher covers the whole SwitchPath tree during the copy. With
            ' SynchronizingObject set to the form, its events are raised on the UI thread, so the
            ' directory_* handlers can write to ListView6 directly.
            directoryX = New System.IO.FileSystemWatcher(SwitchPath)
            directoryX.SynchronizingObject = Me
            directoryX.EnableRaisingEvents = True
            directoryX.IncludeSubdirectories = True
            directoryX.InternalBufferSize = 65536

            Try
                ' Existing files are overwritten. Both copies share one Try, so if the first
                ' throws, the second is skipped and the message is shown. The zip still runs on
                ' whatever is present.
                My.Computer.FileSystem.CopyDirectory(SaveGamePath, SwitchPath1, True)
                My.Computer.FileSystem.CopyDirectory(FolderBrowserDialog1.SelectedPath, SwitchPath2, True)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Sleep(2000)


            ' Errors from naming, zipping or saving are shown as a message. The watcher is still
            ' switched off afterwards.
            Try
                ' Dots, colons, slashes and spaces from the text form of Now become underscores
                ' so the stamp can sit in a file name. For example, 18:05:09 becomes 18_05_09.
                ' Other separators pass through unchanged.
                NowForFileName = Now
                NowForFileName = NowForFileName.Replace(".", "_")
                NowForFileName = NowForFileName.Replace(":", "_")
                NowForFileName = NowForFileName.Replace("/", "_")
                NowForFileName = NowForFileName.Replace(" ", "_")

                Using zip As ZipFile = New ZipFile()
                    ' A value of -1 turns off Ionic.Zip's parallel deflate, so compression runs on
                    ' this thread only.
                    zip.ParallelDeflateThreshold = -1
                    zip.UseZip64WhenSaving = CType(-1, Zip64Option)
                    zip.AddDirectory(SwitchPath)


                    Console.Beep()

                    ' BackupDir is joined without a separator, so it must end with a backslash for
                    ' the zip to land inside it.
                    zip.Save(BackupDir + "BackupSG_" + NowForFileName + ".zip")
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' This stops event delivery once the backup is written. The watcher instance stays
            ' until the next SaveSwitch run replaces it.
            directoryX.EnableRaisingEvents = False
            directoryX.IncludeSubdirectories = False


        End If

    End Sub

    ''' <summary>
    ''' Each watcher handler appends a row with the event kind and the full path, then scrolls to
    ''' that row. Any EnsureVisible error is ignored.
    ''' </summary>
    Private Sub directory_Changed(sender As Object, e As IO.FileSystemEventArgs) Handles directoryX.Changed
        ListView6.Items.Add("Changed").SubItems.Add(e.FullPath)
        Try
            ListView6.EnsureVisible(ListView6.Items.Count - 1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub direct_Created(sender As Object, e As IO.FileSystemEventArgs) Handles directoryX.Created
        ListView6.Items.Add("Created").SubItems.Add(e.FullPath)
        Try
            ListView6.EnsureVisible(ListView6.Items.Count - 1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub directory_Deleted(sender As Object, e As IO.FileSystemEventArgs) Handles directoryX.Deleted
        ListView6.Items.Add("Deleted").SubItems.Add(e.FullPath)
        Try
            ListView6.EnsureVisible(ListView6.Items.Count - 1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MetroSwitch4_CheckedChanged(sender As Object, isChecked As Boolean) Handles MetroSwitch4.CheckedChanged
        ' Turning the switch on hides MetroChecker23 and turning it off shows it. MetroSwitch6
        ' does the same for MetroChecker24.
        If MetroSwitch4.Checked = True Then
            MetroChecker23.Visible = False
        Else
            MetroChecker23.Visible = True
        End If
    End Sub

    Private Sub MetroSwitch6_CheckedChanged(sender As Object, isChecked As Boolean) Handles MetroSwitch6.CheckedChanged
        If MetroSwitch6.Checked = True Then
            MetroChecker24.Visible = False

        Else
            MetroChecker24.Visible = True

        End If
    End Sub

    Private Sub MetroSwitch9_CheckedChanged(sender As Object, isChecked As Boolean) Handles MetroSwitch9.CheckedChanged
        ' The setting is saved and reloaded before the shortcut work, so it persists even if
        ' creating the shortcut fails.
        My.Settings.FarmingPlay = MetroSwitch9.Checked
        My.Settings.Save()
        My.Settings.Reload()
        Dim appname As String = System.IO.Path.GetFileName(Application.ExecutablePath)
        Dim startupfolder = System.Environment.GetFolderPath(Environment.SpecialFolder.Startup)

        If MetroSwitch9.Checked = True Then
            ' This creates a desktop shortcut named FarmingPlay that points to FarmingPlay.exe in
            ' the FarmingPlay folder beside the executable. Turning the switch off deletes that
            ' same FarmingPlay.lnk if it is present, after showing the alert.
            MakeShortcut(Application.StartupPath & "\FarmingPlay\" & "FarmingPlay.exe", My.Computer.FileSystem.SpecialDirectories.Desktop & "\", "FarmingPlay")
            MetroAlert1.DefaultText = "Shortcut was created on the desktop."
            MetroAlert1.Show()

            '''' DISABLED
        ElseIf MetroSwitch9.Checked = False Then
            If IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\FarmingPlay.lnk") Then
                MetroAlert1.DefaultText = "Shortcut was removed from the desktop"
                MetroAlert1.Show()
                IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Desktop & "\FarmingPlay.lnk")
            End If

        End If
    End Sub

    ''' <summary>
    ''' The .lnk is created through the late-bound WScript.Shell COM object. WindowStyle 1 opens the
    ''' target in a normal window, and ",0" takes the first icon inside the target file. The
    ''' function returns no value.
    ''' </summary>
    Private Function MakeShortcut(ByVal File As String, ByVal ShortcutFolder As String, ByVal Name As String, Optional ByVal WorkDirectory As String = "")
        Dim sc As Object
        Dim myShortcut As Object
        sc = CreateObject("WScript.Shell")
        myShortcut = sc.CreateShortcut(ShortcutFolder & "\" & Name & ".lnk")
        myShortcut.TargetPath = File
        myShortcut.WindowStyle = 1
        myShortcut.IconLocation = File & ",0"
        myShortcut.WorkingDirectory = WorkDirectory
        myShortcut.Save()
    End Function

    Private Sub MetroSwitch10_CheckedChanged(sender As Object, isChecked As Boolean) Handles MetroSwitch10.CheckedChanged
        Try
            ' The switch state is written as True or False text into development/controls of each
            ' game element in game.xml. Nothing is saved on the first call, while LoadCountFC is
            ' 0; from the second call on, each change is written and announced. If an element is
            ' missing, the exception is swallowed before the count rises, so the file is not saved
            ' while it stays missing.
            Dim element5 As XDocument = XDocument.Load(My.Settings.mods & "\game.xml")
            For Each b As XElement In element5.Descendants("game")
                b.Element("development").Element("controls").Value = MetroSwitch10.Checked
            Next
            If LoadCountFC > 0 Then
                element5.Save(My.Settings.mods & "\game.xml")
                MetroAlert1.DefaultText = SettingsSave
                MetroAlert1.Show()
            End If
            LoadCountFC = LoadCountFC + 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MetroSwitch11_CheckedChanged(sender As Object, isChecked As Boolean) Handles MetroSwitch11.CheckedChanged
        Try
            ' Without admin rights the handler only calls RestartApplicationWithAdminRights and
            ' changes nothing else. The counter rises only in the admin branch, and the first pass
            ' there just counts.
            If Not CurrentUserHaveAdminRigths = True Then
                RestartApplicationWithAdminRights("")
            ElseIf CurrentUserHaveAdminRigths = True Then
                If LoadCountFCD > 0 Then
                    ' Both files are edited together. On sets startMode to 1 in game.xml and adds
                    ' -restart to the startup cmdline in the file under the FSXML setting; off
                    ' sets 0 and removes the flag. Both files are loaded and edited before either
                    ' is saved, so a missing element stops the handler before any write and its
                    ' message is shown.
                    If MetroSwitch11.Checked = True Then
                        'ADD RESTARTCODE



                        Dim element5 As XDocument = XDocument.Load(My.Settings.mods & "\game.xml")
                        For Each b As XElement In element5.Descendants("game")
                            b.Element("startMode").Value = "1"
                        Next
                        Dim element1 As XDocument = XDocument.Load(My.Settings.FSXML & "\FarmingSimulator2019.xml")
                        For Each b As XElement In element1.Descendants("startup")
                            b.Element("cmdline").Value = "FarmingSimulator2019Game.exe -name FarmingSimulator2019 -restart"
                        Next
                        If LoadCountFCD > 0 Then
                            element1.Save(My.Settings.FSXML & "\FarmingSimulator2019.xml")
                            element5.Save(My.Settings.mods & "\game.xml")
                            MetroAlert1.DefaultText = SettingsSave
                            MetroAlert1.Show()
                        End If

                    ElseIf MetroSwitch11.Checked = False Then
                        'RemoveRestartCode
                        Dim element5 As XDocument = XDocument.Load(My.Settings.mods & "\game.xml")
                        For Each b As XElement In element5.Descendants("game")
                            b.Element("startMode").Value = "0"
                        Next
                        Dim element1 As XDocument = XDocument.Load(My.Settings.FSXML & "\FarmingSimulator2019.xml")
                        For Each b As XElement In element1.Descendants("startup")
                            b.Element("cmdline").Value = "FarmingSimulator2019Game.exe -name FarmingSimulator2019"
                        Next
                        If LoadCountFCD > 0 Then
                            element1.Save(My.Settings.FSXML & "\FarmingSimulator2019.xml")
                            element5.Save(My.Settings.mods & "\game.xml")
                            MetroAlert1.DefaultText = SettingsSave
                            MetroAlert1.Show()
                        End If
                    End If
                End If
                LoadCountFCD = LoadCountFCD + 1
            End If
            MsgBox(LoadCountFCD)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.Click
        ListView5.Items.Clear()
        ' The search runs recursively through mods\music for mp3 files. Each row shows the file
        ' name, with the full path as its sub-item. A missing folder throws out of this handler.
        For Each Everyfile As String In My.Computer.FileSystem.GetFiles _
         (My.Settings.mods + "\music\",
          FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")
            ListView5.Items.Add(Path.GetFileName(Everyfile)).SubItems.Add(Everyfile)
        Next
    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.Click
        Try
            OpenFileDialog1.Filter = "Music-File|*.mp3"
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then

                ' The chosen file is copied under its own name, overwriting any file with that
                ' name, and the list is rebuilt the same way as in Button89. Errors are swallowed.
                File.Copy(OpenFileDialog1.FileName, My.Settings.mods + "\music\" + OpenFileDialog1.SafeFileName, True)
                Sleep(1000)
                ListView5.Items.Clear()
                For Each Everyfile As String In My.Computer.FileSystem.GetFiles _
             (My.Settings.mods + "\music\",
              FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")
                    ListView5.Items.Add(Path.GetFileName(Everyfile)).SubItems.Add(Everyfile)
                Next
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click
        MetroTabControl2.SelectTab(TabPage10)
    End Sub

    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.Click
        MetroTabControl2.SelectTab(TabPage11)
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        AddMusic.Show()
    End Sub

    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.Click
        ListView7.Items.Clear()
        ' The handler adds the href of every streamingInternetRadio element. The inner loop scans
        ' the whole document once for each streamingInternetRadios element: one list element with
        ' 3 stations gives 3 rows, and two list elements give 6. A station without href throws a
        ' NullReferenceException that nothing catches. The stream tab is shown afterwards.
        Dim element5 As XDocument = XDocument.Load(My.Settings.mods + "\music\streamingInternetRadios.xml")
        For Each b As XElement In element5.Descendants("streamingInternetRadios")
            'Stream Name
            '|Stream IP / WEB RADIO
            For Each Stream As XElement In element5.Descendants("streamingInternetRadio")
                If Not Stream Is Nothing Then
                    Dim ip As XAttribute = Stream.Attribute("href")
                    ListView7.Items.Add(ip.Value)
                End If
            Next

        Next
        TabControl1.SelectTab(TabStream)

    End Sub

    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.Click
        TabControl1.SelectTab(TabMusik)
    End Sub
    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.Click
        ' This builds the same listing as Button86 but does not switch tabs.
        ListView7.Items.Clear()
        Dim element5 As XDocument = XDocument.Load(My.Settings.mods + "\music\streamingInternetRadios.xml")
        For Each b As XElement In element5.Descendants("streamingInternetRadios")
            'Stream Name
            '|Stream IP / WEB RADIO
            For Each Stream As XElement In element5.Descendants("streamingInternetRadio")
                If Not Stream Is Nothing Then
                    Dim ip As XAttribute = Stream.Attribute("href")
                    ListView7.Items.Add(ip.Value)
                End If
            Next

        Next
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs)
        Dim element5 As XDocument = XDocument.Load(My.Settings.mods + "\music\streamingInternetRadios.xml")
        For Each b As XElement In element5.Descendants("streamingInternetRadios")
            Dim Str As XElement = b.Element("streamingInternetRadio")
            If Not Str Is Nothing Then
                Dim ip As XAttribute = Str.Attribute("href")
                If ListView7.SelectedItems.Item(0).Text = ip Then

                End If
            End If
        Next
        element5.Save(My.Settings.mods + "\music\streamingInternetRadios.xml")

    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        ' This enables ReportGenerateScroll, then runs GenerateLogReport on a new background
        ' thread kept in neuerthread6.
        ReportGenerateScroll.Enabled = True
        neuerthread6 = New Thread(AddressOf GenerateLogReport)
        neuerthread6.Start()

    End Sub


End Class
