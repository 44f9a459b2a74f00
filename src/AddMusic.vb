' A form that adds an internet radio stream URL as a new streamingInternetRadio entry in an XML
' file under the mods folder. The URL is either written at once or, when MetroChecker1 is checked,
' first played muted through the Radio player while Timer1 waits. Timer1_Tick uses the
' WaitForCheck counter and then writes the entry only if the player is playing or buffering. After
' saving, both paths pause through Form1.Sleep, trigger Form1's Button92 and close this form.
Imports System.IO
Imports System.Xml
Imports System.Xml.Linq


Public Class AddMusic
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Close()
    End Sub
    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.Click
        Try
            ' A checked box means "test first": the muted player starts and Timer1_Tick decides
            ' later whether to save.
            If MetroChecker1.Checked Then
                Timer1.Enabled = True
                Radio.URL = MetroTextbox1.Text
                Radio.settings.volume = 0
            Else
                ' Load and Save errors, such as a missing file, are caught below and shown as a
                ' message box.
                Dim xdoc As XDocument = XDocument.Load(My.Settings.mods & "\music\streamingInternetRadios.xml")
                ' The new entry is added to the list also when it holds no entry yet.
                For Each root As XElement In xdoc.Descendants("streamingInternetRadios")
                    Dim parent As XElement = root.Element("streamingInternetRadio")
                    Dim newElement As New XElement("streamingInternetRadio")
                    newElement.Add(New XAttribute("href", MetroTextbox1.Text))
                    ' Descendants searches at any depth, so each matching streamingInternetRadios
                    ' element gets its own appended copy.
                    root.Add(newElement)
                    parent?.Attribute("href")
                Next
                xdoc.Save(My.Settings.mods & "\music\streamingInternetRadios.xml")
                Form1.Sleep(2000)
                Form1.Button92.PerformClick()
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Waits by polling a Stopwatch while DoEvents keeps the UI responsive; zero or negative values
    ''' return at once.
    ''' </summary>
    Sub SleepX(ByVal sleeptime As Integer)
        Dim timer As Stopwatch = New Stopwatch
        timer.Start()
        Do While (timer.ElapsedMilliseconds < sleeptime)

            Application.DoEvents()
        Loop
        timer.Stop()
        timer.Reset()
    End Sub
    ''' <summary>
    ''' Counts timer ticks since the stream test began.
    ''' </summary>
    Dim WaitForCheck As Integer = 0
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The counter goes from 0 to 10 over ten ticks, so the state is first checked on the
        ' eleventh tick.
        If WaitForCheck = 10 Then
            If Radio.playState = WMPLib.WMPPlayState.wmppsReady Or Radio.playState = WMPLib.WMPPlayState.wmppsUndefined Or Radio.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Timer1.Enabled = False
                WaitForCheck = 0
                Form1.MetroAlert1.DefaultText = "Der Stream Funktioniert nicht..."
                Form1.MetroAlert1.Show()
            ElseIf Radio.playState = WMPLib.WMPPlayState.wmppsPlaying Or Radio.playState = WMPLib.WMPPlayState.wmppsBuffering Then
                Label3.BackColor = Color.DarkGreen
                Label3.Text = "Stream wird Hinzugefügt"
                Timer1.Enabled = False
                Try
                    Dim xdoc As XDocument = XDocument.Load(My.Settings.mods & "\music\streamingInternetRadios.xml")
                    For Each root As XElement In xdoc.Descendants("streamingInternetRadios")
                        Dim parent As XElement = root.Element("streamingInternetRadio")
                        Dim newElement As New XElement("streamingInternetRadio")
                        newElement.Add(New XAttribute("href", MetroTextbox1.Text))
                        root.Add(newElement)
                        parent?.Attribute("href")
                    Next
                    xdoc.Save(My.Settings.mods & "\music\streamingInternetRadios.xml")
                    Form1.Sleep(2000)
                    Form1.Button92.PerformClick()
                    Me.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        Else
            WaitForCheck += 1

            Label3.Text = "Stream wird Getestet..."
            Label3.BackColor = Color.DarkOrange
        End If
    End Sub
End Class
