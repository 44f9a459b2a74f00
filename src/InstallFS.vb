Imports System.IO

''' <summary>
''' Setup wizard on MetroTabControl1. Button25, Button1, Button2 and Button4 lead from TabPage1
''' through pages 2, 3 and 4 to TabPage5, and Button9 stores everything and restarts the program.
''' </summary>
Public Class InstallFS
    ''' <summary>
    ''' This class never sets these texts, so they must be filled in before the wizard is used; one
    ''' left Nothing adds nothing to the summary in Button4.
    ''' </summary>
    Public DefaultModIF As String
    Public SelectModFolderIF As String
    Public IFYouName As String
    Public IFYouMyGames As String
    Public IFYouApp As String
    Public IFYouLog As String
    Public IFNeedInfos As String
    Public IFSelectPath As String

    ''' <summary>
    ''' Going on needs every field of the page; an empty one shows IFNeedInfos and stays.
    ''' </summary>
    Private Sub GoNext(page As TabPage, ParamArray fields() As Control)
        ' Fields are checked in the order given, and the first empty one stops the step. A box
        ' holding only spaces counts as filled.
        For Each field As Control In fields
            If field.Text = "" Then
                MsgBox(IFNeedInfos)
                Return
            End If
        Next
        MetroTabControl1.SelectTab(page)
    End Sub

    Private Sub SelectPath(description As String, box As Control)
        FolderBrowserDialog1.Description = description
        ' On Cancel the box keeps its previous text.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then box.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        MetroTabControl1.SelectTab(TabPage2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GoNext(TabPage3, MetroTextbox1)
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        ' Set before the dialog opens, so it starts in My Games. Button3 reuses the same dialog
        ' without resetting this, so it opens at the last path chosen or preset here.
        FolderBrowserDialog1.SelectedPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Games"
        SelectPath(IFSelectPath, MetroTextbox2)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        SelectPath(IFSelectPath, MetroTextbox3)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        GoNext(TabPage4, MetroTextbox2, MetroTextbox3)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        SelectPath(SelectModFolderIF, MetroTextbox4)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then MetroTextbox5.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' The Steam edition starts through its address; Form1_Load tells the editions apart by the
    ''' word "steam" in it.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        MetroTextbox5.Text = "steam://rungameid/787860"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Built before the check in GoNext, so the summary is written even when a box is empty.
        ' The log path is the My Games box plus \log.txt, as Button9 stores it: C:\Docs\My Games
        ' gives C:\Docs\My Games\log.txt.
        Label15.Text = IFYouName & " " & MetroTextbox1.Text & vbNewLine &
            IFYouMyGames & " " & MetroTextbox2.Text & vbNewLine &
            IFYouApp & " " & MetroTextbox5.Text & vbNewLine &
            IFYouLog & " " & MetroTextbox2.Text & "\log.txt"
        ' Only this page's boxes are checked; the name and the two folders were checked when their
        ' pages were left.
        GoNext(TabPage5, MetroTextbox4, MetroTextbox5)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        MetroTabControl1.SelectTab(TabPage1)
    End Sub

    ''' <summary>
    ''' Saves the choices, creates the program's folders, writes the mod folder as the first
    ''' folder profile into Mod_path.fs and restarts, so the main window comes up as on a normal
    ''' start.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' A failure anywhere below shows its message and leaves the wizard open. Settings saved
        ' before the failure stay saved.
        Try
            My.Settings.usrname = MetroTextbox1.Text
            My.Settings.mods = MetroTextbox2.Text
            My.Settings.FSXML = MetroTextbox3.Text
            My.Settings.modpath = MetroTextbox4.Text
            My.Settings.exe = MetroTextbox5.Text
            My.Settings.log = MetroTextbox2.Text & "\log.txt"
            My.Settings.mod_index = 0
            My.Settings.FirstStart = True
            My.Settings.PreviewFirstStart = False
            My.Settings.Save()

            Directory.CreateDirectory(Form1.Modpath)
            ' The row gets DefaultModIF as its name, the mod folder as first sub-item and four
            ' empty sub-items after it.
            Dim item As ListViewItem = Form1.ListView2.Items.Insert(0, DefaultModIF)
            item.SubItems.Add(MetroTextbox4.Text)
            For i = 1 To 4
                item.SubItems.Add("")
            Next
            ' Written before Restart, because the process ends right after and the list in memory
            ' goes with it.
            Form1.SaveListViewItems(Form1.ListView2, Form1.Modpath + "\Mod_path.fs")
            Application.Restart()
            ' Under Mono the old process keeps running after Restart.
            End
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
