Imports FarmingStudio21

''' <summary>Log Studio: reading, deleting and reporting the game's log; LogFix and sending the log.</summary>
<Collection("App")>
Public Class LogStudioTests
    Private ReadOnly App As App

    Public Sub New(app As App)
        Me.App = app
    End Sub

    ''' <summary>
    ''' Opens the log page from home and reads log.txt into ListView4 with Button57.
    ''' </summary>
    Private Sub ReadLog()
        App.FromHome(Function(f) f.Button3)
        App.UI(Sub() App.Main.Button57.PerformClick())
    End Sub

    <Fact>
    Public Sub ReadingTheLogListsItWithItsCountsAndColours()
        ReadLog()
        ' Buttons 62, 66 and 71 show 3 lines, 1 warning and 1 error for the three-line log.
        Assert.Equal({"3", "1", "1"}, App.UI(Function() {App.Main.Button62.Text, App.Main.Button66.Text, App.Main.Button71.Text}))
        ' The error line (row 2) is coloured IndianRed and the warning line (row 1) DarkOrange.
        Assert.Equal(Color.IndianRed, App.UI(Function() App.Main.ListView4.Items(2).BackColor))
        Assert.Equal(Color.DarkOrange, App.UI(Function() App.Main.ListView4.Items(1).BackColor))
    End Sub

    <Fact>
    Public Sub DoubleClickingALineShowsItInLogFixAndTheLogIsSent()
        ReadLog()
        Dim doubleClick = Sub(line As Integer) App.UI(Sub()
                                                          App.Main.ListView4.SelectedItems.Clear()
                                                          App.Main.ListView4.Items(line).Selected = True
                                                          ' ListView has no way to perform a double-click, so
                                                          ' the protected Control.OnDoubleClick is invoked by
                                                          ' reflection. This raises the same DoubleClick event
                                                          ' a user would, with only the given row selected.
                                                          GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(App.Main.ListView4, {EventArgs.Empty})
                                                      End Sub)
        doubleClick(2)
        Dim fix = App.Open(Of LogFix)()
        Assert.Equal("2026-12-01 10:02 Error: script failed", App.UI(Function() fix.Label3.Text))
        ' This line has no suggested fix, so Label4 shows the fallback text.
        Assert.Equal("Für diesen Eintrag ist kein Lösungsvorschlag vorhanden.", App.UI(Function() fix.Label4.Text))
        ' With LogFix open, another line's double-click shows that line.
        doubleClick(1)
        Assert.Equal("2026-12-01 10:01 Warning: missing texture", App.UI(Function() fix.Label3.Text))
        ' Button2 opens LogFixSendLog, and its Button1 uploads log.txt unchanged to the server's
        ' uploads folder, thanks the user and hides the form.
        App.UI(Sub() fix.Button2.PerformClick())
        Dim send = App.Open(Of LogFixSendLog)()
        App.UI(Sub() send.Button1.PerformClick())
        Assert.Equal(File.ReadAllText(App.MyGames & "/log.txt"), File.ReadAllText(App.ServerFolder & "/uploads/log.txt"))
        Assert.Equal("Danke für das Senden!", App.Alert())
        Assert.False(App.UI(Function() send.Visible))
        App.UI(Sub() fix.Button1.PerformClick())
    End Sub

    <Fact>
    Public Sub TheReportHoldsEachModsHashAndTheLogAndTheWindowAnswersAfterIt()
        Dim log = App.MyGames & "/log.txt"
        ' Keeps the log's text so Finally can restore it. The 30 extra lines make ListView4 scroll
        ' while the report is built.
        Dim keep = File.ReadAllText(log)
        ' More lines than the list shows, so it scrolls while the report is made.
        File.AppendAllLines(log, Enumerable.Range(1, 30).Select(Function(i) "2026-12-01 11:00 Info: line " & i))
        Try
            App.FromHome(Function(f) f.Button3)
            App.UI(Sub() App.Main.Button83.PerformClick())
            Dim report = App.Home & "/Desktop/Log_Report.txt"
            ' The report may be written in several steps, so the test waits until "Report Created"
            ' appears in it.
            App.WaitFor(Function() File.Exists(report) AndAlso File.ReadAllText(report).Contains("Report Created"), 30)
            Dim text = File.ReadAllText(report)
            ' The expected hash comes from the app's own MD5FileHash, so the test depends on its
            ' format and not on a hash computed here.
            Assert.Contains("FS19_Tractor.zip | Hash: " & App.UI(Function() App.Main.MD5FileHash(App.Mods & "/FS19_Tractor.zip")), text)
            ' Both archives in the mods folder are counted, the .notuse one included.
            Assert.Contains("Total: 2 mods", text)
            Assert.Contains("2026-12-01 10:02 Error: script failed", text)
            App.WaitFor(Function()
                            ' BeginInvoke with a five-second WaitOne is used instead of a blocking
                            ' call. A busy UI thread then yields False rather than hanging the
                            ' test, and EndInvoke only runs after the wait succeeds. The check
                            ' passes once ReportGenerateScroll has stopped and the last row
                            ' contains END.
                            Dim answer = App.Main.BeginInvoke(Function() Not App.Main.ReportGenerateScroll.Enabled AndAlso App.Main.ListView4.Items(App.Main.ListView4.Items.Count - 1).Text.Contains("END"))
                            Return answer.AsyncWaitHandle.WaitOne(5000) AndAlso CBool(App.Main.EndInvoke(answer))
                        End Function, 30)
        Finally
            File.WriteAllText(log, keep)
        End Try
    End Sub

    <Fact>
    Public Sub DeletingTheLogRemovesItAndReadingThenSaysNotFound()
        Dim log = App.MyGames & "/log.txt"
        Dim keep = File.ReadAllText(log)
        Try
            App.FromHome(Function(f) f.Button3)
            ' Button58 deletes log.txt and reports it with an alert.
            App.UI(Sub() App.Main.Button58.PerformClick())
            Assert.False(File.Exists(log))
            Assert.Equal("Die Log-Datei wurde gelöscht", App.Alert())
            ' Reading without a log gives the not-found alert instead of a list.
            App.UI(Sub() App.Main.Button57.PerformClick())
            Assert.Equal("Die Log-Datei wurde nicht gefunden", App.Alert())
        Finally
            ' Restores the log for the rest of the collection.
            File.WriteAllText(log, keep)
        End Try
    End Sub
End Class
