Imports System.Threading
Imports FarmingStudio21

''' <summary>
''' The first-run wizard restarts the program when it is finished, so its test runs the program in
''' a process of its own, started from this module (a restart starts it again, with the same
''' arguments): on the first run it fills in the wizard as a new user does; after that restart it
''' writes what the main window shows to the file named by its argument and opens a map mod in
''' Mod Studio, whose message it adds before the program restarts; then it starts the setup again
''' from the settings page ("Einrichtungsassistent Starten"); when the setup is back it adds the
''' topmost window's name and "InstallFS" and goes through it with another mod folder, and after
''' that restart it adds "done" and ends.
''' </summary>
Public Module Wizard
    <STAThread>
    Public Sub Main(args() As String)
        Dim driver As New Thread(Sub() Drive(args(0), args(1), args(2), args(3))) With {.IsBackground = True}
        driver.Start()
        ' The pointer over the window's place, where a user's is when the program comes up; after
        ' "Einrichtungsassistent Starten" it stays on that button.
        If Not File.Exists(args(0)) Then Cursor.Position = New Point(Screen.PrimaryScreen.Bounds.Width \ 2, Screen.PrimaryScreen.Bounds.Height \ 2)
        Global.FarmingStudio21.My.MyApplication.Main(New String() {})
    End Sub

    Private Function Find(Of T As Form)() As T
        Dim form As T = Nothing
        App.WaitFor(Function()
                        form = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                        Return form IsNot Nothing
                    End Function, 60)
        Return form
    End Function

    ''' <summary>Runs f on the program's UI thread through a window that has its handle (hiding
    ''' the main window for the setup makes Mono create its handle anew).</summary>
    Private Function OnUI(Of T)(f As Func(Of T)) As T
        Return CType(Application.OpenForms.Cast(Of Form)().First(Function(w) w.IsHandleCreated).Invoke(f), T)
    End Function

    Private Sub Drive(result As String, myGames As String, install As String, mods As String)
        Dim main = Find(Of Form1)()
        ' Form1_Load ends with the language list and LoadFS21, which hides the loading picture; it
        ' is watched from here, as a call on the UI thread would change the order of its messages.
        App.WaitFor(Function() main.cb_language.Items.Count > 0 AndAlso Not main.PictureBox17.Visible, 60)
        Dim settings = Global.FarmingStudio21.My.MySettings.Default
        If settings.PreviewFirstStart Then
            ' After the setup again, the window on top once the start has settled (xwininfo lists the
            ' topmost first).
            Thread.Sleep(5000)
            Dim windows = Process.Start(New ProcessStartInfo("xwininfo", "-root -children") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            File.AppendAllLines(result, {Text.RegularExpressions.Regex.Match(windows.StandardOutput.ReadToEnd(), """(FarmingStudio21|InstallFS)""").Groups(1).Value, "InstallFS"})
            Setup(myGames, install, mods & "2")
        ElseIf Not settings.FirstStart Then
            Setup(myGames, install, mods)
        ElseIf Not File.Exists(result) Then
            OnUI(Function()
                     File.WriteAllLines(result, {String.Join("|", main.MetroComboBox1.Items.Cast(Of Object)), main.MetroTextbox32.Text, main.MetroTextbox55.Text,
                                                 main.MetroTextbox56.Text, main.MetroTextbox57.Text, main.MetroTextbox54.Text, CStr(main.Opacity)})
                     main.Button19.PerformClick()
                     main.ListView1.Items(0).Selected = True
                     Return True
                 End Function)
            App.Answer(DialogResult.OK, seen:=Sub(text) File.AppendAllLines(result, {text}))
        ElseIf File.ReadAllLines(result).Last() = "InstallFS" Then
            File.AppendAllLines(result, {"done"})
            Environment.Exit(0)
        Else
            OnUI(Function()
                     main.Button6.PerformClick()
                     Cursor.Position = main.Button13.PointToScreen(New Point(main.Button13.Width \ 2, main.Button13.Height \ 2))
                     main.Button13.PerformClick()
                     Return True
                 End Function)
        End If
    End Sub

    Private Sub Setup(myGames As String, install As String, mods As String)
        Dim setup = Find(Of InstallFS)()
        OnUI(Function()
                 setup.Button25.PerformClick()
                 setup.MetroTextbox1.Text = "Neuer Bauer"
                 setup.Button1.PerformClick()
                 setup.MetroTextbox2.Text = myGames
                 setup.MetroTextbox3.Text = install
                 setup.Button2.PerformClick()
                 setup.MetroTextbox4.Text = mods
                 setup.Button5.PerformClick()
                 setup.Button4.PerformClick()
                 setup.Button9.PerformClick()
                 Return True
             End Function)
    End Sub
End Module
