Imports System.Threading
Imports FarmingStudio21

''' <summary>
''' Starts the program once through its own start (My.Application and Form1) on a UI thread of
''' its own, with Documents ($HOME) in a new folder that holds a My Games folder and a mod folder
''' made for the tests, and drives it the way a user does.
''' </summary>
Public Class App
    Implements IDisposable
    ' Documents and Desktop are $HOME here, so the test command gives the run a new, empty $HOME.
    Public ReadOnly Home As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    Public ReadOnly MyGames As String = Home & "/My Games/FarmingSimulator2019"
    Public ReadOnly Mods As String = Home & "/mods"
    Public ReadOnly Install As String = Home & "/game"
    ' The stand-in server's folder: the .vsr texts, uploads/ and the dedicated server's mods/.
    Public ReadOnly ServerFolder As String = Home & "/server"
    Public ReadOnly ServerPort As Integer = FreePort()
    Public ReadOnly ServerUrl As String = "http://127.0.0.1:" & ServerPort & "/"
    Private Server As Process
    ' The tests' build folder, which holds the program and the stand-ins.
    Public Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
    Public Main As Form1

    Public Sub New()
        Directory.CreateDirectory(Home & "/Desktop")
        ' The program's own folders, as the setup wizard leaves them.
        Directory.CreateDirectory(Home & "/FarmingStudio21/ModFolder")
        ' i18n reads Locale beside the program that runs, and in a test run that is the test host.
        Dim locale = Application.StartupPath & "/Locale"
        Directory.CreateDirectory(locale)
        For Each lng In Directory.GetFiles(Bin & "Locale")
            File.Copy(lng, locale & "/" & Path.GetFileName(lng), True)
        Next
        Data.MakeMyGames(MyGames)
        Data.MakeMods(Mods)
        Data.MakeServer(ServerFolder)
        ' The stand-in server runs as its own program, as the start script runs it.
        Server = Process.Start(New ProcessStartInfo("mono", """" & Bin & "Server.exe"" """ & ServerFolder & """ " & ServerPort) With {.UseShellExecute = False})
        WaitFor(Function()
                    Try
                        Return New Net.WebClient().DownloadString(ServerUrl & "FarmingStudio21/Version.vsr") = "18"
                    Catch ex As Exception
                        Return False
                    End Try
                End Function)
        Directory.CreateDirectory(Install)
        File.WriteAllText(Install & "/VERSION", "1.7.1.0")
        Dim s = Global.FarmingStudio21.My.MySettings.Default
        s.mods = MyGames : s.modpath = Mods : s.FSXML = Install : s.log = MyGames & "/log.txt"
        s.exe = "/bin/true" : s.usrname = "Tester" : s.FirstStart = True : s.lang = "German"
        s.UpdateServer = ServerUrl : s.ReportServer = ServerUrl : s.FeedbackServer = ServerUrl
        Dim uiThread As New Thread(Sub()
                                 Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                                 Global.FarmingStudio21.My.MyApplication.Main(New String() {})
                             End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        WaitFor(Function()
                    Main = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
                    Return Main IsNot Nothing AndAlso Main.IsHandleCreated
                End Function, 60)
        ' Form1_Load ends with the language list and LoadFS21, which hides the loading picture.
        Try
            WaitFor(Function() UI(Function() Main.cb_language.Items.Count > 0 AndAlso Not Main.PictureBox17.Visible), 60)
        Catch ex As TimeoutException
            Throw New TimeoutException(String.Join(",", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name)) & " " & Main.IsHandleCreated)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then Server.Kill()
    End Sub

    Private Shared Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>Runs f on the program's UI thread and returns its result.</summary>
    Public Function UI(Of T)(f As Func(Of T)) As T
        Return CType(Main.Invoke(f), T)
    End Function

    Public Sub UI(a As Action)
        Main.Invoke(a)
    End Sub

    ''' <summary>Goes to the home page and clicks one of its openers, as a user does.</summary>
    Public Sub FromHome(opener As Func(Of Form1, Button))
        UI(Sub()
               Main.MetroTabControl1.SelectTab(Main.TabPage1)
               opener(Main).PerformClick()
           End Sub)
    End Sub

    ''' <summary>The notice MetroAlert1 puts up on the main window, or "" when none is up.</summary>
    Public Function Alert() As String
        Return UI(Function() String.Join("", Main.Controls.Find("MetroAlertBox", False).Select(Function(c) c.Text)))
    End Function

    ''' <summary>Clicks without waiting, for a click that opens a modal dialog.</summary>
    Public Sub Post(a As Action)
        Main.BeginInvoke(a)
    End Sub

    ''' <summary>The program's own instance of a form (Form1's default forms live on its thread).</summary>
    Public Function Open(Of T As Form)() As T
        Dim form As T = Nothing
        WaitFor(Function()
                    form = UI(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible))
                    Return form IsNot Nothing
                End Function)
        Return form
    End Function

    ''' <summary>
    ''' Waits for a modal dialog (a message box or a file dialog), answers it with result and
    ''' returns the texts it showed; seen gets them before the answer, which may end the process.
    ''' </summary>
    Public Shared Function Answer(result As DialogResult, Optional seconds As Integer = 60, Optional fileName As String = Nothing, Optional seen As Action(Of String) = Nothing) As String
        Dim dialog As Form = Nothing
        WaitFor(Function()
                    dialog = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                    Return dialog IsNot Nothing
                End Function, seconds)
        Threading.Thread.Sleep(300)
        Answer = CStr(dialog.Invoke(Function()
                                      Dim text = dialog.GetType().Name & " " & String.Join(" ", Texts(dialog))
                                      If seen IsNot Nothing Then seen(text)
                                      ' A file dialog takes its file name only through its own button.
                                      Dim accept = Buttons(dialog).FirstOrDefault(Function(b) b.Text = "Save" OrElse b.Text = "Open")
                                      If result = DialogResult.OK AndAlso accept IsNot Nothing Then
                                          If fileName IsNot Nothing Then Boxes(dialog).First(Function(b) b.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                          accept.PerformClick()
                                      Else
                                          dialog.DialogResult = result
                                      End If
                                      Return text
                                  End Function))
        WaitFor(Function() Not Application.OpenForms.Cast(Of Form).Contains(dialog))
    End Function

    Private Shared Function Buttons(c As Control) As IEnumerable(Of Button)
        Return c.Controls.OfType(Of Button)().Concat(c.Controls.Cast(Of Control)().SelectMany(AddressOf Buttons))
    End Function

    Private Shared Function Boxes(c As Control) As IEnumerable(Of ComboBox)
        Return c.Controls.OfType(Of ComboBox)().Concat(c.Controls.Cast(Of Control)().SelectMany(AddressOf Boxes))
    End Function

    Private Shared Function Texts(c As Control) As IEnumerable(Of String)
        ' A message box draws its message itself; Mono keeps it in msgbox_text.
        Dim message = c.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim own = If(message Is Nothing, {c.Text}, {c.Text, CStr(message.GetValue(c))})
        Return own.Concat(c.Controls.Cast(Of Control)().SelectMany(AddressOf Texts))
    End Function

    Public Shared Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > until Then Throw New TimeoutException("waited " & seconds & " s in vain")
            Thread.Sleep(100)
        Loop
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of App)
End Class
