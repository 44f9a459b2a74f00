' Runs the home and settings pages of the main form. A timer starts a background thread on each
' tick. That thread pulls news, donor text and three status flags from the update server through
' SendLink, then hands the results to the controls with BeginInvoke. Other handlers reset game
' config files, point the game's gameSettings.xml at the mod folder picked in the combo box and
' launch the game, open links through OpenWebLink, and load, colour, count and delete the game
' log. State is shared through My.Settings (mods, modpath, mod_index, log, Exe) and through form
' fields such as News and ANews, which carry the news rotation from one tick to the next.
Imports System.Net, System.Threading, System.IO, System.Net.NetworkInformation
Imports System.Linq
Imports System.Xml.Linq
Imports System.Drawing.Color
Imports System.Runtime.InteropServices
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try
            ' Two Yes/No prompts must both be answered Yes before anything is deleted; a No at
            ' either prompt leaves the handler at once.
            Select Case MessageBox.Show(WillYouReset1 & vbNewLine & WillYouReset2, WillYouResetTitle, MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    Select Case MessageBox.Show(WillYouResetSure, WillYouResetTitle, MessageBoxButtons.YesNo)
                        Case DialogResult.Yes
                            ' File.Delete raises no error for a file that does not exist, so a
                            ' partly reset folder can be reset again. The four files are removed
                            ' from the folder held in My.Settings.mods.
                            File.Delete(My.Settings.mods & "\gameSettings.xml")
                            File.Delete(My.Settings.mods & "\game.xml")
                            File.Delete(My.Settings.mods & "\inputBinding.xml")
                            File.Delete(My.Settings.mods & "\log.txt")
                            MetroAlert1.DefaultText = GameReset1 & vbNewLine & GameReset2
                        Case DialogResult.No
                            Exit Sub
                    End Select
                Case DialogResult.No
                    Exit Sub
            End Select
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A new thread object is created on every tick, so the background fetch runs once per tick.
    ''' CheckUpdate runs on the UI thread and is skipped once UpdateFound is True.
    ''' </summary>
    Private Sub UpdateTimeHandler_Tick(sender As Object, e As EventArgs) Handles UpdateTimeHandler.Tick
        Try
            neuerthread = New Thread(AddressOf UpdateTimerHandler)
            If Not UpdateFound = True Then
                CheckUpdate()
            End If
            neuerthread.Start()
        Catch ex As Exception

        End Try
    End Sub
    Sub UpdateTimerHandler()
        ' The timer runs this on a thread of its own (Form1_Load on the UI thread), so the requests wait
        ' there and the controls are set on the UI thread.
        If NetworkInterface.GetIsNetworkAvailable Then


            ' News=========================
            Try
                ' News rotates 1 → 2 → 3 → 1 across ticks, and ANews keeps the number just shown.
                ' For example, a tick with News = 3 fetches news3.vsr, sets News to 1 and leaves
                ' the label at "3/3". If News holds any other value, nothing is fetched, but the
                ' label below is still written from the old ANews.
                If News = 1 Then
                    Dim newsText As String = SendLink(My.Settings.UpdateServer & "FarmingStudio20/news1.vsr")
                    ' The text is captured in a local before BeginInvoke, so the UI thread only
                    ' assigns a finished string and never waits on the network.
                    Me.BeginInvoke(Sub()
                                       RichTextBox2.Text = newsText
                                   End Sub)
                    News = 2
                    ANews = 1
                ElseIf News = 2 Then
                    Dim newsText As String = SendLink(My.Settings.UpdateServer & "FarmingStudio20/news2.vsr")
                    Me.BeginInvoke(Sub()
                                       RichTextBox2.Text = newsText
                                   End Sub)
                    News = 3
                    ANews = 2
                ElseIf News = 3 Then
                    Dim newsText As String = SendLink(My.Settings.UpdateServer & "FarmingStudio20/news3.vsr")
                    Me.BeginInvoke(Sub()
                                       RichTextBox2.Text = newsText
                                   End Sub)
                    News = 1
                    ANews = 3
                End If
                Me.BeginInvoke(Sub()
                                   Label143.Text = ANews & "/3"
                               End Sub)
            Catch ex As Exception
                ' A failure in any of the fetches puts both news controls into a placeholder
                ' state. News is then left unchanged, so the same page is tried again on the next
                ' tick.
                Me.BeginInvoke(Sub()
                                   Label143.Text = "GET Data..."
                                   RichTextBox2.Text = "Fehler beim Abrufen der Daten..."
                               End Sub)
            End Try
            '==================================================

            ' Spenden =========================
            Try
                Dim donors As String = SendLink(My.Settings.UpdateServer & "FarmingStudio20/spenden.vsr")
                Me.BeginInvoke(Sub()
                                   RichTextBox1.Text = donors
                               End Sub)
            Catch ov As Exception
                Me.BeginInvoke(Sub()
                                   RichTextBox1.Text = "Fehler beim Abrufen der Daten..."
                               End Sub)
            End Try
            '==================================================

            ' ServerState
            Try
                ' The status file is expected to hold "1" (operational, green), "2" (maintenance,
                ' orange) or "3" (not operational, red). Each ElseIf fetches the file again, so a
                ' value of "3" takes three requests. Any other value leaves the label as it was.
                If SendLink(My.Settings.UpdateServer & "FarmingStudio20/serverstate.vsr") = "1" Then
                    Me.BeginInvoke(Sub()
                                       Label5.BackColor = FromArgb(92, 184, 92)
                                       Label5.Text = "Operational"
                                   End Sub)
                ElseIf SendLink(My.Settings.UpdateServer & "FarmingStudio20/serverstate.vsr") = "2" Then
                    Me.BeginInvoke(Sub()
                                       Label5.BackColor = DarkOrange
                                       Label5.Text = "Maintenance"
                                   End Sub)
                ElseIf SendLink(My.Settings.UpdateServer & "FarmingStudio20/serverstate.vsr") = "3" Then
                    Me.BeginInvoke(Sub()
                                       Label5.BackColor = IndianRed
                                       Label5.Text = "Not Operational"
                                   End Sub)
                End If
            Catch oi As Exception
                ' If a request throws, for example on a timeout or an HTTP error status, the label
                ' shows the same red "Not Operational" state as a "3" answer.
                Me.BeginInvoke(Sub()
                                   Label5.BackColor = IndianRed
                                   Label5.Text = "Not Operational"
                               End Sub)
            End Try
            '=====================================================


            '   DownloadState
            Try
                ' Uses the same three-value scheme as the server state, read from systemstate.vsr
                ' and shown on Label6.
                If SendLink(My.Settings.UpdateServer & "FarmingStudio20/systemstate.vsr") = "1" Then
                    Me.BeginInvoke(Sub()
                                       Label6.BackColor = FromArgb(92, 184, 92)
                                       Label6.Text = "Operational"
                                   End Sub)
                ElseIf SendLink(My.Settings.UpdateServer & "FarmingStudio20/systemstate.vsr") = "2" Then
                    Me.BeginInvoke(Sub()
                                       Label6.BackColor = DarkOrange
                                       Label6.Text = "Maintenance"
                                   End Sub)
                ElseIf SendLink(My.Settings.UpdateServer & "FarmingStudio20/systemstate.vsr") = "3" Then
                    Me.BeginInvoke(Sub()
                                       Label6.BackColor = IndianRed
                                       Label6.Text = "Not Operational"
                                   End Sub)
                End If
            Catch zz As Exception
                Me.BeginInvoke(Sub()
                                   Label6.BackColor = IndianRed
                                   Label6.Text = "Not Operational"
                               End Sub)
            End Try

            '   APIState
            Try
                ' Uses the same three-value scheme again, read from protokolstate.vsr and shown on
                ' Label8.
                If SendLink(My.Settings.UpdateServer & "FarmingStudio20/protokolstate.vsr") = "1" Then
                    Me.BeginInvoke(Sub()
                                       Label8.BackColor = FromArgb(92, 184, 92)
                                       Label8.Text = "Operational"
                                   End Sub)
                ElseIf SendLink(My.Settings.UpdateServer & "FarmingStudio20/protokolstate.vsr") = "2" Then
                    Me.BeginInvoke(Sub()
                                       Label8.BackColor = DarkOrange
                                       Label8.Text = "Maintenance"
                                   End Sub)
                ElseIf SendLink(My.Settings.UpdateServer & "FarmingStudio20/protokolstate.vsr") = "3" Then
                    Me.BeginInvoke(Sub()
                                       Label8.BackColor = IndianRed
                                       Label8.Text = "Not Operational"
                                   End Sub)
                End If
            Catch o As Exception
                Me.BeginInvoke(Sub()
                                   Label8.BackColor = IndianRed
                                   Label8.Text = "Not Operational"
                               End Sub)
            End Try
        Else
            ' When no network interface is up, no request is tried. All three status labels turn
            ' grey, and both text boxes show OFFLINE in one UI-thread call.
            Me.BeginInvoke(Sub()
                               Label8.BackColor = Gray
                               Label8.Text = "OFFLINE"
                               Label6.BackColor = Gray
                               Label6.Text = "OFFLINE"
                               Label5.BackColor = Gray
                               Label5.Text = "OFFLINE"
                               RichTextBox1.Text = "OFFLINE"
                               Label143.Text = ""
                               RichTextBox2.Text = "OFFLINE"
                           End Sub)
        End If

    End Sub

    Function SendLink(ByVal link As String) As String
        ' Setting SecurityProtocol changes the protocol for the whole process, not just this
        ' request, and it is set again on every call.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim request As WebRequest = WebRequest.Create(link)
        ' GetResponse throws on connection failures and on non-success HTTP codes. Nothing is
        ' caught here, so every caller wraps SendLink in its own Try.
        Dim response As WebResponse = request.GetResponse()
        Dim data As System.IO.Stream = response.GetResponseStream()
        Dim reader As New IO.StreamReader(data)
        ' The whole response body comes back unchanged as one string. The status checks compare it
        ' exactly with "1", "2" or "3", so any whitespace or line break in the file makes no
        ' branch match.
        Dim responseFromServer As String = reader.ReadToEnd()
        ' Mono keeps the connection until the response is closed, and two open ones block the next request.
        response.Close()
        Return responseFromServer
    End Function
    ''' <summary>
    ''' Starts a link only when, after trimming, it parses as an absolute http or https URI.
    ''' Relative text, empty text or any other scheme is silently ignored.
    ''' </summary>
    Private Shared Sub OpenWebLink(ByVal link As String)
        Dim target As Uri = Nothing
        If Uri.TryCreate(link.Trim(), UriKind.Absolute, target) AndAlso
           (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) Then
            ' AbsoluteUri hands the shell the normalized form of the parsed address rather than
            ' the raw input.
            Process.Start(target.AbsoluteUri)
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            ' The donation address is read from the server at click time. A network failure shows
            ' its message, while an unusable address simply does nothing.
            OpenWebLink(SendLink(My.Settings.UpdateServer & "FarmingStudio20/spendenURL.vsr"))
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
    Private Sub RichTextBox2_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox2.LinkClicked
        Try
            ' Links clicked in the news box go through the same scheme check as the donation link.
            OpenWebLink(e.LinkText)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' Matches the combo box text against the first column of ListView2 and stores the
            ' second column as modpath. The loop does not stop at the first hit, so with duplicate
            ' names the last matching row wins. With no match, modpath keeps its earlier value.
            For i As Integer = 0 To ListView2.Items.Count - 1
                If MetroComboBox1.SelectedItem = ListView2.Items(i).SubItems(0).Text Then
                    My.Settings.modpath = ListView2.Items(i).SubItems(1).Text
                    My.Settings.mod_index = MetroComboBox1.SelectedIndex
                    My.Settings.Save()
                    My.Settings.Reload()
                End If
            Next


            ' Every gameSettings element in the file has its modsDirectoryOverride directory set
            ' to modpath. The attribute is only changed when it already exists; none is created. A
            ' missing modsDirectoryOverride element throws, and the empty Catch ends the handler
            ' before the game starts.
            Dim xdoc = XDocument.Load(My.Settings.mods & "\gameSettings.xml")
            For Each GameMods In xdoc.Descendants("gameSettings")
                Dim M2 As XAttribute = GameMods.Element("modsDirectoryOverride").Attribute("directory")
                If M2 IsNot Nothing Then
                    M2.Value = My.Settings.modpath
                End If
                My.Settings.modpath = M2.Value
                My.Settings.Save()
                My.Settings.Reload()
            Next


            ' A second pass sets the override's active attribute to "True" so the game uses the
            ' directory written above. As before, the attribute is only updated where it is
            ' present.
            For Each GameMods2 In xdoc.Descendants("gameSettings")
                Dim M3 As XAttribute = GameMods2.Element("modsDirectoryOverride").Attribute("active")
                If M3 IsNot Nothing Then
                    M3.Value = "True"
                End If
            Next

            ' The file is saved before the game process starts, so the game reads the new mod path
            ' when it launches.
            xdoc.Save(My.Settings.mods & "\gameSettings.xml")
            MetroAlert1.DefaultText = GamePathChange & vbNewLine & MetroComboBox1.SelectedItem
            MetroAlert1.Show()
            Sleep(2000)
            MetroAlert1.DefaultText = GameGoStartet
            MetroAlert1.Show()
            Sleep(2000)
            ' My.Settings.Exe must hold a launchable path; if it does not, the exception is
            ' swallowed and the final alert is never shown.
            Process.Start(My.Settings.Exe)
            Sleep(2000)

            MetroAlert1.DefaultText = GameStartet
            MetroAlert1.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MetroComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBox1.SelectedIndexChanged
        ' Saves the chosen index right away, so the selection is kept even if Button7 is never
        ' pressed.
        My.Settings.mod_index = MetroComboBox1.SelectedIndex
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Label158_Click(sender As Object, e As EventArgs) Handles Label158.Click
        ' Any failure to open the browser is ignored.
        Try
            Process.Start("https://www.vb-paradise.de/index.php/Thread/81271-metrocontrols-update-01-11-holt-euch-den-modernen-windows-8-style/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button13_Click_1(sender As Object, e As EventArgs) Handles Button13.Click
        Try
            ' Setting PreviewFirstStart and restarting re-runs the first-start flow. Save comes
            ' before Restart so the flag is on disk when the new process reads it.
            My.Settings.PreviewFirstStart = True
            My.Settings.Save()
            My.Settings.Reload()
            Application.Restart()
        Catch ex As Exception

        End Try
    End Sub


    Public Function BytesToMegabytes(ByVal Bytes As Double) As Double
        ' Divides by 1024 twice, then rounds to two decimals through Format. For example, 5242880
        ' bytes → 5 → "5.00" → 5.0.
        BytesToMegabytes = Format(Bytes / 1024 / 1024, "###,###,##0.00")
    End Function

    ''' <summary>
    ''' Default property: picks the largest binary unit the value reaches and prints it with two
    ''' decimals. For example, 1536 falls in 1024 To 1048575 and gives "1.50 KB", while 500 gives
    ''' "500.00 bytes". The result goes through the DoubleBytes field. Any failure returns an empty
    ''' string.
    ''' </summary>
    Default Property FormatBytes(ByVal BytesCaller As ULong) As String
        Get
            Try
                Select Case BytesCaller
                    Case Is >= 1099511627776
                        DoubleBytes = CDbl(BytesCaller / 1099511627776) 'TB
                        Return FormatNumber(DoubleBytes, 2) & " TB"
                    Case 1073741824 To 1099511627775
                        DoubleBytes = CDbl(BytesCaller / 1073741824) 'GB
                        Return FormatNumber(DoubleBytes, 2) & " GB"
                    Case 1048576 To 1073741823
                        DoubleBytes = CDbl(BytesCaller / 1048576) 'MB
                        Return FormatNumber(DoubleBytes, 2) & " MB"
                    Case 1024 To 1048575
                        DoubleBytes = CDbl(BytesCaller / 1024) 'KB
                        Return FormatNumber(DoubleBytes, 2) & " KB"
                    Case 0 To 1023
                        DoubleBytes = BytesCaller 'bytes
                        Return FormatNumber(DoubleBytes, 2) & " bytes"
                    Case Else
                        Return ""
                End Select
            Catch
                Return ""
            End Try
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Static size text for a file path; a missing file counts as 0 bytes. For example, a 2048-byte
    ''' file gives 2048 / 1024 → "2.00 KB", and a missing file gives "0 Bytes" from the first case.
    ''' </summary>
    Public Shared Function GetFileSize(ByVal path As String) As String
        Try
            Dim info As New IO.FileInfo(path)
            ' The length is held as Single, so very large sizes lose precision before they are
            ' formatted.
            Dim bytes As Single, f As Single

            If Not info.Exists Then
                bytes = 0
            Else
                bytes = info.Length
            End If

            f = bytes

            Select Case f
                Case 0 To 1023
                    Return CStr(bytes) & " Bytes"
                Case 1024 To 1048575
                    Return Format(bytes / 1024, "###0.00") & " KB"
                Case 1048576 To 1073741823
                    Return Format(bytes / 1048576.0, "###0.00") & " MB"
                Case Is > 1073741823
                    Return Format(bytes / 1073741824.0, "###0.00") & " GB"
            End Select
            Return "0 bytes"
        Catch
            Return "0 bytes"
        End Try
    End Function

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        Try
            ' Does nothing but show an alert when the log path in settings points to no file.
            If (File.Exists(My.Settings.log)) Then
                PictureBox17.Visible = True
                Label69.Visible = True
                Label69.Text = LogGoLoaded
                Sleep(2000)
                ' The list and all counters are reset first, so loading again replaces the earlier
                ' results instead of adding to them.
                ListView4.Items.Clear()
                zählen1_1 = 0
                zählen1_0 = 0
                zählen = 0
                zählen2 = 0
                zählen3 = 0
                Button62.Text = 0
                Button63.Text = 0
                Button66.Text = 0
                Button71.Text = 0
                zählen4 = 0
                ' Reads the log one line at a time. Button71 counts lines with "Error:", Button66
                ' lines with "Warning:", and Button62 all lines. Button63 is the sum of lines with
                ' "Register", "Load dlc:" and "Load mod:". A single line can raise more than one
                ' counter.
                For Each zeile As String In IO.File.ReadLines(My.Settings.log)
                    ListView4.Items.Add(zeile)
                    If zeile.Contains("Error:") Then
                        zählen3 = zählen3 + 1
                        Button71.Text = zählen3
                    End If
                    If zeile.Contains("Warning:") Then
                        zählen2 = zählen2 + 1
                        Button66.Text = zählen2.ToString
                    End If
                    If zeile.Contains("Load mod:") Then
                        zählen1_1 = zählen1_1 + 1
                    End If
                    If zeile.Contains("Load dlc:") Then
                        zählen1_0 = zählen1_0 + 1
                    End If
                    If zeile.Contains("Register") Then
                        zählen = zählen + 1
                    End If
                    Button62.Text = ListView4.Items.Count
                    Dim Geladen = (zählen + zählen1_0 + zählen1_1)
                    Button63.Text = Geladen.ToString
                Next

                ' Every row first gets a green background; SubItems(0) shares its colours with the
                ' row itself. The If/ElseIf chain then picks only the first pattern that matches.
                ' A line with both "Error:" and "Warning" is therefore red, and lines matching no
                ' pattern stay green.
                For Each item As ListViewItem In ListView4.Items
                    item.SubItems(0).BackColor = LimeGreen
                    If item.SubItems(0).Text.Contains("Error:") Then
                        item.BackColor = IndianRed
                    ElseIf item.SubItems(0).Text.Contains("Warning") Then
                        item.BackColor = DarkOrange
                    ElseIf item.SubItems(0).Text.Contains("Load mod") Then
                        item.BackColor = LimeGreen
                    ElseIf item.SubItems(0).Text.Contains("Load dlc") Then
                        item.BackColor = LimeGreen
                    ElseIf item.SubItems(0).Text.Contains("Register") Then
                        item.BackColor = LimeGreen
                    ElseIf item.SubItems(0).Text.Contains("//DrariLix Scan\\") Then
                        item.ForeColor = DarkRed
                    ElseIf item.SubItems(0).Text.Contains("//FarmingStudio21 By Peldaria.B\\") Then
                        item.ForeColor = DarkRed
                    ElseIf item.SubItems(0).Text.Contains("//" & Now & "\\") Then
                        item.ForeColor = DarkRed
                    End If
                Next
                PictureBox17.Visible = False
                Label69.Text = LogLoaded
                Sleep(2000)
                Label69.Visible = False
            Else
                MetroAlert1.DefaultText = LognotFound
                MetroAlert1.Show()
            End If
        Catch ex As Exception
            ' Unlike most handlers here, failures during log loading are shown to the user with
            ' their stack trace.
            MsgBox(ex.Message & " | " & ex.StackTrace)
        End Try
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MetroTabControl1.SelectTab(TabPage14)
    End Sub
    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        Try
            ' File.Delete does not throw for a missing file, so the success alert also appears
            ' when no log existed. The error alert covers cases such as a locked file or denied
            ' access.
            File.Delete(My.Settings.log)
            MetroAlert1.DefaultText = LogRem
            MetroAlert1.Show()
        Catch ex As Exception
            MetroAlert1.DefaultText = ErrorRemLog
            MetroAlert1.Show()
        End Try
    End Sub
    Private Sub Button51_Click_1(sender As Object, e As EventArgs) Handles Button51.Click
        MetroTabControl1.SelectTab(TabPage1)
    End Sub


End Class
