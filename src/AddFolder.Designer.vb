<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AddFolder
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MetroTextbox1 = New MetroSuite.MetroTextbox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MetroTextbox2 = New MetroSuite.MetroTextbox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MetroTextbox3 = New MetroSuite.MetroTextbox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MetroTextbox4 = New MetroSuite.MetroTextbox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MetroTextbox5 = New MetroSuite.MetroTextbox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MetroTextbox6 = New MetroSuite.MetroTextbox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.MetroTextbox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.MetroTextbox2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.MetroTextbox3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.MetroTextbox4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.MetroTextbox5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.MetroTextbox6)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(460, 32)
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.Label1.Text = "Mod Ordner Hinzufügen"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Black
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(47, 32)
        Me.Button11.TabStop = False
        Me.Button11.Text = "X"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.Text = "Name"
        '
        'MetroTextbox1
        '
        Me.MetroTextbox1.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox1.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox1.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox1.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox1.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox1.Location = New System.Drawing.Point(180, 48)
        Me.MetroTextbox1.Name = "MetroTextbox1"
        Me.MetroTextbox1.Size = New System.Drawing.Size(250, 24)
        Me.MetroTextbox1.Style = MetroSuite.Design.Style.Dark
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.Text = "Mod Pfad"
        '
        'MetroTextbox2
        '
        Me.MetroTextbox2.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox2.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox2.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox2.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox2.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox2.Location = New System.Drawing.Point(180, 80)
        Me.MetroTextbox2.Name = "MetroTextbox2"
        Me.MetroTextbox2.Size = New System.Drawing.Size(210, 24)
        Me.MetroTextbox2.Style = MetroSuite.Design.Style.Dark
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(395, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 26)
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(20, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(410, 20)
        Me.Label2.Text = "Server Daten (optional)"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.Text = "URL"
        '
        'MetroTextbox3
        '
        Me.MetroTextbox3.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox3.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox3.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox3.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox3.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox3.Location = New System.Drawing.Point(180, 148)
        Me.MetroTextbox3.Name = "MetroTextbox3"
        Me.MetroTextbox3.Size = New System.Drawing.Size(250, 24)
        Me.MetroTextbox3.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox3.Watermark = "http://server:8080/"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.Text = "Benutzername"
        '
        'MetroTextbox4
        '
        Me.MetroTextbox4.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox4.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox4.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox4.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox4.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox4.Location = New System.Drawing.Point(180, 180)
        Me.MetroTextbox4.Name = "MetroTextbox4"
        Me.MetroTextbox4.Size = New System.Drawing.Size(250, 24)
        Me.MetroTextbox4.Style = MetroSuite.Design.Style.Dark
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 20)
        Me.Label7.Text = "Passwort"
        '
        'MetroTextbox5
        '
        Me.MetroTextbox5.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox5.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox5.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox5.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox5.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox5.Location = New System.Drawing.Point(180, 212)
        Me.MetroTextbox5.Name = "MetroTextbox5"
        Me.MetroTextbox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MetroTextbox5.Size = New System.Drawing.Size(250, 24)
        Me.MetroTextbox5.Style = MetroSuite.Design.Style.Dark
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 246)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 20)
        Me.Label8.Text = "Code"
        '
        'MetroTextbox6
        '
        Me.MetroTextbox6.BorderColor = System.Drawing.Color.FromArgb(98, 98, 98)
        Me.MetroTextbox6.DefaultColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.MetroTextbox6.DisabledColor = System.Drawing.Color.FromArgb(35, 35, 35)
        Me.MetroTextbox6.ForeColor = System.Drawing.Color.FromArgb(153, 153, 153)
        Me.MetroTextbox6.HoverColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.MetroTextbox6.Location = New System.Drawing.Point(180, 244)
        Me.MetroTextbox6.Name = "MetroTextbox6"
        Me.MetroTextbox6.Size = New System.Drawing.Size(250, 24)
        Me.MetroTextbox6.Style = MetroSuite.Design.Style.Dark
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(290, 290)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 26)
        Me.Button3.Text = "Hinzufügen"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'FolderBrowserDialog1
        '
        '
        'AddFolder
        '
        Me.Controls.Add(Me.Panel1)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(0, 122, 204)
        Me.ClientSize = New System.Drawing.Size(464, 334)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AddFolder"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddFolder"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents MetroTextbox1 As MetroSuite.MetroTextbox
    Friend WithEvents Label4 As Label
    Friend WithEvents MetroTextbox2 As MetroSuite.MetroTextbox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents MetroTextbox3 As MetroSuite.MetroTextbox
    Friend WithEvents Label6 As Label
    Friend WithEvents MetroTextbox4 As MetroSuite.MetroTextbox
    Friend WithEvents Label7 As Label
    Friend WithEvents MetroTextbox5 As MetroSuite.MetroTextbox
    Friend WithEvents Label8 As Label
    Friend WithEvents MetroTextbox6 As MetroSuite.MetroTextbox
    Friend WithEvents Button3 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
End Class
