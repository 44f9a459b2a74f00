Imports System.IO
Imports Ionic.Zip

Public Class FolderInfo
    Public DirMoveFinish As String
    Public DirDelete As String
    Public SelLocation As String
    Public UseNewPath As String
    Public UseNewPathTitle As String
    Public SelSavePointBackup As String
    Public DirFilesCount As String

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Form1 sets ModFolderDetail, CreationData, FolderType and FolderName from the selected row
    ''' before Show; each Show shows them, also when the window is already open.
    ''' </summary>
    Public Shadows Sub Show()
        MyBase.Show()
        Try
            ' Counts files in every subfolder as well; a missing or unreadable folder throws
            ' before any label is set, so the labels keep what the previous Show put there and the
            ' catch shows the message.
            Dim files() As String = Directory.GetFiles(Form1.ModFolderDetail, "*", SearchOption.AllDirectories)
            Dim size As ULong = 0
            For Each f As String In files
                ' Lengths are summed into a ULong that FormatBytes takes directly; for example,
                ' files of 1024 and 512 bytes give 1536, shown as "1.50 KB".
                size += New FileInfo(f).Length
            Next
            Label1.Text = Form1.FolderName & Form1.FolderType
            Label4.Text = Form1.ModFolderDetail
            Label6.Text = Form1.FormatBytes(size)
            ' DirFilesCount is appended after the count and a space; for example, 12 files give
            ' "12 " followed by that text.
            Label8.Text = files.Length & " " & DirFilesCount
            Label10.Text = Form1.CreationData
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        SaveFileDialog1.Title = SelSavePointBackup
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Save writes the archive to the chosen file, and Using disposes the ZipFile whether
            ' Save succeeds or throws.
            Using zip As ZipFile = New ZipFile()
                zip.AddDirectory(Form1.ModFolderDetail)
                zip.Save(SaveFileDialog1.FileName)
            End Using
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FolderBrowserDialog1.Description = SelLocation
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim oldPath As String = Form1.ModFolderDetail
        ' The folder keeps its name under the chosen parent; for example, moving C:\Mods\Set1 to
        ' D:\Games gives D:\Games\Set1.
        Dim newPath As String = FolderBrowserDialog1.SelectedPath & "\" & Form1.FolderName
        My.Computer.FileSystem.MoveDirectory(oldPath, newPath)
        ' ModFolderDetail is updated so that backup, activate and delete in this window act on the
        ' new location.
        Form1.ModFolderDetail = newPath
        Label4.Text = newPath
        MsgBox(DirMoveFinish)
        If MessageBox.Show(UseNewPath, UseNewPathTitle, MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Only rows whose path column equals the old path exactly are rewritten. Without Yes,
            ' ListView2 keeps the old path and the list file is not saved.
            For Each item As ListViewItem In Form1.ListView2.Items
                If item.SubItems(1).Text = oldPath Then item.SubItems(1).Text = newPath
            Next
            Form1.SaveListViewItems(Form1.ListView2, Form1.Modpath + "\Mod_path.fs")
        End If
    End Sub

    ''' <summary>
    ''' Does for this folder what "Aktiv Setzen" (Button56) does for the selected row.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            ' Unlike Button56, SetAttributeValue creates directory and active when they are
            ' missing. A missing modsDirectoryOverride element throws, and the catch shows the
            ' message.
            Dim doc As XDocument = XDocument.Load(My.Settings.mods + "\gameSettings.xml")
            For Each bar As XElement In doc.Descendants("gameSettings")
                bar.Element("modsDirectoryOverride").SetAttributeValue("directory", Form1.ModFolderDetail)
                bar.Element("modsDirectoryOverride").SetAttributeValue("active", "True")
            Next
            doc.Save(My.Settings.mods & "\gameSettings.xml")
            ' modpath is saved too, so the mod list page (Button39) reads this folder next.
            My.Settings.modpath = Form1.ModFolderDetail
            My.Settings.Save()
            Form1.Label140.Text = Form1.ModFolderDetail
            Form1.Label141.Text = Form1.ModFolderDetail
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MessageBox.Show(Form1.ModFolderDetail, Button2.Text, MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Deletes recursively, including all subfolders; rows in ListView2 that point at this
            ' folder stay in the list.
            Directory.Delete(Form1.ModFolderDetail, True)
            MsgBox(DirDelete)
            Me.Hide()
        End If
    End Sub
End Class
