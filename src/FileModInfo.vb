Imports System.IO

Public Class FileModInfo
    Public FileNamePath As String
    Public FileNameX As String
    Public SelectSavePathFIle As String
    ' The path last taken from ListView3; the next Show without a card's path reads the list again.
    Private ListPath As String

    Private Sub FileModInfo_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then FileNamePath = Nothing
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A mod card hands in FileNamePath and FileNameX; from the list page nothing is handed in and
    ''' the mod selected in ListView3 (file name in column 1, path in column 2) is shown. Each Show
    ''' shows the latest of these, also when the window is already open.
    ''' </summary>
    Public Shadows Sub Show()
        MyBase.Show()
        Try
            If String.IsNullOrEmpty(FileNamePath) OrElse FileNamePath = ListPath Then
                FileNameX = Form1.ListView3.SelectedItems(0).SubItems(1).Text
                FileNamePath = Form1.ListView3.SelectedItems(0).SubItems(2).Text
                ListPath = FileNamePath
            End If
            Label1.Text = FileNameX
            Label3.Text = Path.GetExtension(FileNamePath)
            Label4.Text = Path.GetDirectoryName(FileNamePath)
            Label7.Text = Form1.GetFileSize(FileNamePath)
            Label8.Text = Form1.MD5FileHash(FileNamePath)
            Label10.Text = File.GetCreationTime(FileNamePath).ToString()
        Catch ex As Exception
            MsgBox(Form1.YouMustSelectAFile)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FolderBrowserDialog1.Description = SelectSavePathFIle
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            File.Copy(FileNamePath, Path.Combine(FolderBrowserDialog1.SelectedPath, Path.GetFileName(FileNamePath)), True)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If MessageBox.Show(FileNameX, Button3.Text, MessageBoxButtons.YesNo) = DialogResult.Yes Then
            File.Delete(FileNamePath)
            Me.Hide()
        End If
    End Sub
End Class
