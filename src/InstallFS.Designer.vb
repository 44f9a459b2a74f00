<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InstallFS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MetroTabControl1 = New MetroSuite.MetroTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MetroTextbox1 = New MetroSuite.MetroTextbox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.MetroTextbox2 = New MetroSuite.MetroTextbox()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MetroTextbox3 = New MetroSuite.MetroTextbox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MetroTextbox4 = New MetroSuite.MetroTextbox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MetroTextbox5 = New MetroSuite.MetroTextbox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1.SuspendLayout()
        Me.MetroTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MetroTabControl1)
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.TabPage1)
        Me.MetroTabControl1.Controls.Add(Me.TabPage2)
        Me.MetroTabControl1.Controls.Add(Me.TabPage3)
        Me.MetroTabControl1.Controls.Add(Me.TabPage4)
        Me.MetroTabControl1.Controls.Add(Me.TabPage5)
        Me.MetroTabControl1.BlockShortcuts = True
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTabControl1.ItemSize = New System.Drawing.Size(10, 5)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl1.Style = MetroSuite.Design.Style.Dark
        Me.MetroTabControl1.TabContainerColor = System.Drawing.Color.Black
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Button25)
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TabPage1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.MetroTextbox1)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "TabPage2"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label163)
        Me.TabPage3.Controls.Add(Me.MetroTextbox2)
        Me.TabPage3.Controls.Add(Me.Button68)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.MetroTextbox3)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "TabPage3"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.MetroTextbox4)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.MetroTextbox5)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "TabPage4"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label14)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Controls.Add(Me.Button10)
        Me.TabPage5.Controls.Add(Me.Button9)
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "TabPage5"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 180)
        Me.Label1.Text = "Willkommen bei FarmingStudio21! Dieser Assistent richtet das Programm in wenigen Schritten ein."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(220, 250)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(160, 26)
        Me.Button25.Text = "Konfiguration Starten"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(20, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(560, 30)
        Me.Label2.Text = "Wie heißt du?"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.Label3.Location = New System.Drawing.Point(20, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(560, 50)
        Me.Label3.Text = "Dein Name wird beim Start des Programms angezeigt."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.Text = "Name"
        '
        'MetroTextbox1
        '
        Me.MetroTextbox1.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox1.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox1.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox1.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox1.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox1.Location = New System.Drawing.Point(180, 128)
        Me.MetroTextbox1.Name = "MetroTextbox1"
        Me.MetroTextbox1.Size = New System.Drawing.Size(300, 24)
        Me.MetroTextbox1.Style = MetroSuite.Design.Style.Dark
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(440, 300)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 26)
        Me.Button1.Text = "Weiter"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(20, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(560, 30)
        Me.Label6.Text = "Spielordner"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.Label5.Location = New System.Drawing.Point(20, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(560, 50)
        Me.Label5.Text = "Wähle den Ordner des Spiels unter Dokumente\My Games und den Installationsordner des Spiels."
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(20, 130)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(150, 20)
        Me.Label163.Text = "My Games Ordner"
        '
        'MetroTextbox2
        '
        Me.MetroTextbox2.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox2.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox2.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox2.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox2.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox2.Location = New System.Drawing.Point(180, 128)
        Me.MetroTextbox2.Name = "MetroTextbox2"
        Me.MetroTextbox2.Size = New System.Drawing.Size(300, 24)
        Me.MetroTextbox2.Style = MetroSuite.Design.Style.Dark
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(490, 127)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(90, 26)
        Me.Button68.Text = "Wählen"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 20)
        Me.Label7.Text = "Installationsordner"
        '
        'MetroTextbox3
        '
        Me.MetroTextbox3.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox3.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox3.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox3.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox3.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox3.Location = New System.Drawing.Point(180, 168)
        Me.MetroTextbox3.Name = "MetroTextbox3"
        Me.MetroTextbox3.Size = New System.Drawing.Size(300, 24)
        Me.MetroTextbox3.Style = MetroSuite.Design.Style.Dark
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(490, 167)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 26)
        Me.Button3.Text = "Wählen"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(440, 300)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 26)
        Me.Button2.Text = "Weiter"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(20, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(560, 30)
        Me.Label9.Text = "Mods und Spiel"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.Label8.Location = New System.Drawing.Point(20, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(560, 50)
        Me.Label8.Text = "Wähle deinen Mod Ordner und wie das Spiel gestartet wird."
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(20, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 20)
        Me.Label12.Text = "Mod Ordner"
        '
        'MetroTextbox4
        '
        Me.MetroTextbox4.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox4.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox4.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox4.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox4.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox4.Location = New System.Drawing.Point(180, 128)
        Me.MetroTextbox4.Name = "MetroTextbox4"
        Me.MetroTextbox4.Size = New System.Drawing.Size(300, 24)
        Me.MetroTextbox4.Style = MetroSuite.Design.Style.Dark
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(490, 127)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(90, 26)
        Me.Button8.Text = "Wählen"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 20)
        Me.Label10.Text = "Spiel (exe)"
        '
        'MetroTextbox5
        '
        Me.MetroTextbox5.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox5.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox5.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox5.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox5.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox5.Location = New System.Drawing.Point(180, 168)
        Me.MetroTextbox5.Name = "MetroTextbox5"
        Me.MetroTextbox5.Size = New System.Drawing.Size(300, 24)
        Me.MetroTextbox5.Style = MetroSuite.Design.Style.Dark
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(490, 167)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 26)
        Me.Button6.Text = "Wählen"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(180, 200)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(140, 26)
        Me.Button5.Text = "Steam Version"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(440, 300)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 26)
        Me.Button4.Text = "Weiter"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(20, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(560, 30)
        Me.Label14.Text = "Fertig"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.Label13.Location = New System.Drawing.Point(20, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(560, 50)
        Me.Label13.Text = "Prüfe deine Angaben und schließe die Einrichtung ab."
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.Label15.Location = New System.Drawing.Point(20, 110)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(560, 160)
        Me.Label15.Text = ""
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(20, 300)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(140, 26)
        Me.Button10.Text = "Neu Beginnen"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(440, 300)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(140, 26)
        Me.Button9.Text = "Fertigstellen"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'FolderBrowserDialog1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "exe|*.exe|*|*.*"
        '
        'InstallFS
        '
        Me.Controls.Add(Me.Panel1)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.ClientSize = New System.Drawing.Size(604, 384)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "InstallFS"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InstallFS"
        Me.Panel1.ResumeLayout(False)
        Me.MetroTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents MetroTabControl1 As MetroSuite.MetroTabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents Button25 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents MetroTextbox1 As MetroSuite.MetroTextbox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents MetroTextbox2 As MetroSuite.MetroTextbox
    Friend WithEvents Button68 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents MetroTextbox3 As MetroSuite.MetroTextbox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents MetroTextbox4 As MetroSuite.MetroTextbox
    Friend WithEvents Button8 As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents MetroTextbox5 As MetroSuite.MetroTextbox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
