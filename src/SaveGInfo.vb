Imports System.IO

Public Class SaveGInfo
    Public SGSID As String

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Shows the figures of savegame SGSID (savegame1 ...) as careerSavegame.xml and farms.xml
    ''' hold them; a value the files lack stays empty. Each Show shows the savegame handed in
    ''' last, also when the window is already open.
    ''' </summary>
    Public Shadows Sub Show()
        MyBase.Show()
        Try
            Dim career As XDocument = XDocument.Load(My.Settings.mods & "\" & SGSID & "\careerSavegame.xml")
            Dim farms As XDocument = XDocument.Load(My.Settings.mods & "\" & SGSID & "\farms.xml")
            Dim settings As XElement = career.Root.Element("settings")
            Dim statistics As XElement = career.Root.Element("statistics")
            Label1.Text = SGSID
            Label8.Text = CStr(settings.Element("savegameName"))
            Label9.Text = CStr(settings.Element("playerName"))
            Label10.Text = CStr(settings.Element("mapTitle"))
            Label11.Text = CStr(farms.Root.Element("farm").Attribute("money"))
            Label12.Text = CStr(statistics?.Element("playTime"))
            Label13.Text = CStr(settings.Element("saveDate"))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
