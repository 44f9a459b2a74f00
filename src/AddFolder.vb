Public Class AddFolder
    Public SelectModFolder As String

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FolderBrowserDialog1.Description = SelectModFolder
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            MetroTextbox2.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Adds the row in ListView2's column order (Name, Pfad, Server-Adresse, Benutzername,
    ''' Passwort, Code), saves the list to Mod_path.fs as Button55 does and refreshes the home list.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Dim item As ListViewItem = Form1.ListView2.Items.Add(MetroTextbox1.Text)
            item.SubItems.Add(MetroTextbox2.Text)
            item.SubItems.Add(MetroTextbox3.Text)
            item.SubItems.Add(MetroTextbox4.Text)
            item.SubItems.Add(MetroTextbox5.Text)
            item.SubItems.Add(MetroTextbox6.Text)
            Form1.SaveListViewItems(Form1.ListView2, Form1.Modpath + "\Mod_path.fs")
            Form1.ReloadFolder()
            Me.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
