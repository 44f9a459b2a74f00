''' <summary>
''' Checks the main window as the program comes up, and the behaviour of its borderless frame and
''' its console, all through the shared App object. StartTests reads the state right after start:
''' the window is visible, the button text is German and the path box shows App.MyGames. WindowTests
''' simulates input with raised events rather than real input: Raise calls Control's protected On
''' methods through reflection, so the form's handlers run as they would for a user. The minimize
''' test opens its own X display connection, listens on the root window, reads raw event words until
''' the iconify request arrives, and closes the connection in Finally.
''' </summary>
<Collection("App")>
Public Class StartTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    <Fact>
    Public Sub ProgramStartsThroughItsOwnStartAndShowsTheMainWindow()
        Assert.True(App.UI(Function() App.Main.Visible))
        Assert.Equal("ModStudio Öffnen", App.UI(Function() App.Main.Button19.Text))
        Assert.Equal(App.MyGames, App.UI(Function() App.Main.MetroTextbox32.Text))
    End Sub
End Class

''' <summary>The borderless window and the hidden console.</summary>
<Collection("App")>
Public Class WindowTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        ' The method is looked up on Control itself, so only On methods declared there can be
        ' raised; e is passed as the method's single argument.
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub DraggingTheHeaderMovesTheWindow()
        Dim before = App.UI(Function() App.Main.Location)
        App.UI(Sub()
                   ' The press at (10, 5) and the move to (40, 25) differ by 30 across and 20
                   ' down, and that is the shift expected in the window's location.
                   Raise(App.Main.Panel3, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
                   Raise(App.Main.Panel3, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 25, 0))
                   Raise(App.Main.Panel3, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 40, 25, 0))
               End Sub)
        Assert.Equal(New Point(before.X + 30, before.Y + 20), App.UI(Function() App.Main.Location))
    End Sub

    ' Xvfb has no window manager, so nothing iconifies the window; the test sees the request that
    ' minimizing sends it instead (ICCCM: a WM_CHANGE_STATE message to the root window).
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11.so.6" (display As IntPtr) As IntPtr
    Private Declare Function XSelectInput Lib "libX11.so.6" (display As IntPtr, window As IntPtr, mask As IntPtr) As Integer
    Private Declare Function XInternAtom Lib "libX11.so.6" (display As IntPtr, name As String, onlyIfExists As Boolean) As IntPtr
    Private Declare Function XPending Lib "libX11.so.6" (display As IntPtr) As Integer
    Private Declare Function XNextEvent Lib "libX11.so.6" (display As IntPtr, e As Long()) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (display As IntPtr) As Integer

    <Fact>
    Public Sub MinimizeAsksForTheIconicState()
        Dim display = XOpenDisplay(IntPtr.Zero)
        Try
            XSelectInput(display, XDefaultRootWindow(display), New IntPtr(1 << 19)) ' SubstructureNotifyMask
            Dim changeState = XInternAtom(display, "WM_CHANGE_STATE", False)
            App.UI(Sub() App.Main.Button8.PerformClick())
            ' The array holds 24 longs, enough for one XEvent read as 64-bit words.
            Dim e(23) As Long, states As New List(Of Long)
            App.WaitFor(Function()
                            Do While XPending(display) > 0
                                XNextEvent(display, e)
                                ' A ClientMessage (33, in the low half of e(0)): its type at e(5), its first value at e(7).
                                If (e(0) And &HFFFFFFFFL) = 33 AndAlso e(5) = changeState.ToInt64() Then states.Add(e(7))
                            Loop
                            ' Pending events are drained and all but WM_CHANGE_STATE messages are
                            ' dropped, until at least one of those has arrived.
                            Return states.Count > 0
                        End Function)
            Assert.Equal({3L}, states) ' IconicState
        Finally
            XCloseDisplay(display)
        End Try
    End Sub

    <Fact>
    Public Sub TheConsoleAddsATypedLineOnEnter()
        Dim console = App.UI(Function() Global.FarmingStudio21.My.MyProject.Forms.KonsoleDB)
        App.UI(Sub()
                   console.Show()
                   console.MetroTextbox1.Text = "hallo"
                   ' Enter is raised directly on the text box, and the typed text must become the
                   ' first list item.
                   Raise(console.MetroTextbox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
               End Sub)
        Assert.Equal("hallo", App.UI(Function() console.ListView1.Items(0).Text))
        ' The console is hidden again so that it does not stay open for the tests that follow.
        App.UI(Sub() console.Hide())
    End Sub
End Class
