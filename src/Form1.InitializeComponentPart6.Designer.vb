Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MetroTextbox59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox59.HideSelection = False
        Me.MetroTextbox59.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox59.Location = New System.Drawing.Point(15, 135)
        Me.MetroTextbox59.Name = "MetroTextbox59"
        Me.MetroTextbox59.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox59.Size = New System.Drawing.Size(195, 23)
        Me.MetroTextbox59.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox59.TabIndex = 94
        Me.MetroTextbox59.Visible = False
        '
        'Label178
        '
        Me.Label178.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label178.Location = New System.Drawing.Point(15, 120)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(195, 15)
        Me.Label178.TabIndex = 95
        Me.Label178.Text = "Überladegeschwindigkeit"
        Me.Label178.Visible = False
        '
        'Panel195
        '
        Me.Panel195.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel195.Location = New System.Drawing.Point(15, 108)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(195, 12)
        Me.Panel195.TabIndex = 96
        '
        'MetroTextbox9
        '
        Me.MetroTextbox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox9.Cursor = System.Windows.Forms.Cursors.No
        Me.MetroTextbox9.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox9.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox9.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox9.HideSelection = False
        Me.MetroTextbox9.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox9.IllegalChars = "R"
        Me.MetroTextbox9.Location = New System.Drawing.Point(15, 85)
        Me.MetroTextbox9.Name = "MetroTextbox9"
        Me.MetroTextbox9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox9.ReadOnly = True
        Me.MetroTextbox9.Size = New System.Drawing.Size(195, 23)
        Me.MetroTextbox9.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox9.TabIndex = 94
        Me.MetroTextbox9.Watermark = "Kein Eintrag"
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Location = New System.Drawing.Point(15, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(195, 15)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "Datei-Hash"
        '
        'Panel122
        '
        Me.Panel122.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel122.Location = New System.Drawing.Point(15, 58)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(195, 12)
        Me.Panel122.TabIndex = 93
        '
        'MetroTextbox7
        '
        Me.MetroTextbox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox7.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox7.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox7.HideSelection = False
        Me.MetroTextbox7.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox7.IllegalChars = "R"
        Me.MetroTextbox7.Location = New System.Drawing.Point(15, 35)
        Me.MetroTextbox7.Name = "MetroTextbox7"
        Me.MetroTextbox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox7.Size = New System.Drawing.Size(195, 23)
        Me.MetroTextbox7.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox7.TabIndex = 0
        '
        'Label81
        '
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label81.Location = New System.Drawing.Point(15, 20)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(195, 15)
        Me.Label81.TabIndex = 91
        Me.Label81.Text = "descVersion"
        '
        'Panel116
        '
        Me.Panel116.Controls.Add(Me.Panel112)
        Me.Panel116.Controls.Add(Me.MetroTextbox3)
        Me.Panel116.Controls.Add(Me.Label73)
        Me.Panel116.Controls.Add(Me.Panel113)
        Me.Panel116.Controls.Add(Me.MetroChecker3)
        Me.Panel116.Controls.Add(Me.MetroTextbox2)
        Me.Panel116.Controls.Add(Me.Label72)
        Me.Panel116.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel116.Location = New System.Drawing.Point(280, 0)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Padding = New System.Windows.Forms.Padding(15, 20, 30, 30)
        Me.Panel116.Size = New System.Drawing.Size(240, 181)
        Me.Panel116.TabIndex = 93
        '
        'Panel112
        '
        Me.Panel112.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel112.Location = New System.Drawing.Point(15, 108)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(195, 12)
        Me.Panel112.TabIndex = 96
        '
        'MetroTextbox3
        '
        Me.MetroTextbox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox3.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox3.HideSelection = False
        Me.MetroTextbox3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox3.Location = New System.Drawing.Point(15, 85)
        Me.MetroTextbox3.Name = "MetroTextbox3"
        Me.MetroTextbox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox3.Size = New System.Drawing.Size(195, 23)
        Me.MetroTextbox3.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox3.TabIndex = 97
        '
        'Label73
        '
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label73.Location = New System.Drawing.Point(15, 70)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(195, 15)
        Me.Label73.TabIndex = 98
        Me.Label73.Text = "Author"
        '
        'Panel113
        '
        Me.Panel113.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel113.Location = New System.Drawing.Point(15, 58)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(195, 12)
        Me.Panel113.TabIndex = 96
        '
        'MetroChecker3
        '
        Me.MetroChecker3.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker3.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker3.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker3.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker3.Location = New System.Drawing.Point(15, 138)
        Me.MetroChecker3.Name = "MetroChecker3"
        Me.MetroChecker3.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker3.Size = New System.Drawing.Size(132, 14)
        Me.MetroChecker3.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker3.TabIndex = 97
        Me.MetroChecker3.Text = "Multyplayer Support"
        '
        'MetroTextbox2
        '
        Me.MetroTextbox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox2.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox2.HideSelection = False
        Me.MetroTextbox2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox2.Location = New System.Drawing.Point(15, 35)
        Me.MetroTextbox2.Name = "MetroTextbox2"
        Me.MetroTextbox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox2.Size = New System.Drawing.Size(195, 23)
        Me.MetroTextbox2.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox2.TabIndex = 94
        '
        'Label72
        '
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label72.Location = New System.Drawing.Point(15, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(195, 15)
        Me.Label72.TabIndex = 95
        Me.Label72.Text = "Version"
        '
        'Panel110
        '
        Me.Panel110.Controls.Add(Me.MetroTextbox6)
        Me.Panel110.Controls.Add(Me.Label78)
        Me.Panel110.Controls.Add(Me.Panel118)
        Me.Panel110.Controls.Add(Me.MetroTextbox4)
        Me.Panel110.Controls.Add(Me.Label29)
        Me.Panel110.Controls.Add(Me.Panel111)
        Me.Panel110.Controls.Add(Me.MetroTextbox1)
        Me.Panel110.Controls.Add(Me.Label82)
        Me.Panel110.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel110.Location = New System.Drawing.Point(0, 0)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel110.Size = New System.Drawing.Size(280, 181)
        Me.Panel110.TabIndex = 92
        '
        'MetroTextbox6
        '
        Me.MetroTextbox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox6.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox6.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox6.HideSelection = False
        Me.MetroTextbox6.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox6.Location = New System.Drawing.Point(30, 135)
        Me.MetroTextbox6.Name = "MetroTextbox6"
        Me.MetroTextbox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox6.Size = New System.Drawing.Size(235, 23)
        Me.MetroTextbox6.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox6.TabIndex = 0
        '
        'Label78
        '
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label78.Location = New System.Drawing.Point(30, 120)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(235, 15)
        Me.Label78.TabIndex = 91
        Me.Label78.Text = "[EN] Name:"
        '
        'Panel118
        '
        Me.Panel118.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel118.Location = New System.Drawing.Point(30, 108)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(235, 12)
        Me.Panel118.TabIndex = 96
        '
        'MetroTextbox4
        '
        Me.MetroTextbox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox4.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox4.HideSelection = False
        Me.MetroTextbox4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox4.Location = New System.Drawing.Point(30, 85)
        Me.MetroTextbox4.Name = "MetroTextbox4"
        Me.MetroTextbox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox4.Size = New System.Drawing.Size(235, 23)
        Me.MetroTextbox4.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox4.TabIndex = 94
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label29.Location = New System.Drawing.Point(30, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(235, 15)
        Me.Label29.TabIndex = 95
        Me.Label29.Text = "[FR] Name:"
        '
        'Panel111
        '
        Me.Panel111.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel111.Location = New System.Drawing.Point(30, 58)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(235, 12)
        Me.Panel111.TabIndex = 93
        '
        'MetroTextbox1
        '
        Me.MetroTextbox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox1.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox1.HideSelection = False
        Me.MetroTextbox1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox1.Location = New System.Drawing.Point(30, 35)
        Me.MetroTextbox1.Name = "MetroTextbox1"
        Me.MetroTextbox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox1.Size = New System.Drawing.Size(235, 23)
        Me.MetroTextbox1.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox1.TabIndex = 0
        '
        'Label82
        '
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label82.Location = New System.Drawing.Point(30, 20)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(235, 15)
        Me.Label82.TabIndex = 91
        Me.Label82.Text = "[DE] Name:"
        '
        'Panel64
        '
        Me.Panel64.Controls.Add(Me.Panel66)
        Me.Panel64.Controls.Add(Me.Panel65)
        Me.Panel64.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel64.Location = New System.Drawing.Point(0, 0)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(1265, 46)
        Me.Panel64.TabIndex = 15
        '
        'Panel66
        '
        Me.Panel66.AutoScroll = True
        Me.Panel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel66.Controls.Add(Me.Label32)
        Me.Panel66.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel66.Location = New System.Drawing.Point(997, 0)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(268, 46)
        Me.Panel66.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label32.Size = New System.Drawing.Size(174, 46)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "Statische Einstellungen"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel65
        '
        Me.Panel65.AutoScroll = True
        Me.Panel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel65.Controls.Add(Me.Label31)
        Me.Panel65.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel65.Location = New System.Drawing.Point(0, 0)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(997, 46)
        Me.Panel65.TabIndex = 14
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label31.Size = New System.Drawing.Size(174, 46)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "modDesc Einstellungen"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel84
        '
        Me.Panel84.AutoScroll = True
        Me.Panel84.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel84.Controls.Add(Me.Label96)
        Me.Panel84.Controls.Add(Me.Button49)
        Me.Panel84.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel84.Location = New System.Drawing.Point(0, 227)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(1265, 43)
        Me.Panel84.TabIndex = 13
        '
        'Label96
        '
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label96.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(0, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label96.Size = New System.Drawing.Size(246, 43)
        Me.Label96.TabIndex = 90
        Me.Label96.Text = "Dynamische Einstellungen"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button49
        '
        Me.Button49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button49.BackColor = System.Drawing.Color.LimeGreen
        Me.Button49.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Segoe UI Black", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(1099, 0)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(166, 43)
        Me.Button49.TabIndex = 104
        Me.Button49.Text = "ITEM SPEICHERN"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Panel81
        '
        Me.Panel81.AutoScroll = True
        Me.Panel81.Controls.Add(Me.MetroComboBox3)
        Me.Panel81.Controls.Add(Me.Label117)
        Me.Panel81.Controls.Add(Me.DataGridView2)
        Me.Panel81.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel81.Location = New System.Drawing.Point(0, 270)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(1265, 210)
        Me.Panel81.TabIndex = 12
        '
        'MetroComboBox3
        '
        Me.MetroComboBox3.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox3.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox3.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox3.DisplayMember = "Item Auswählen"
        Me.MetroComboBox3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox3.FormattingEnabled = True
        Me.MetroComboBox3.Location = New System.Drawing.Point(9, 21)
        Me.MetroComboBox3.Name = "MetroComboBox3"
        Me.MetroComboBox3.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox3.Size = New System.Drawing.Size(1246, 24)
        Me.MetroComboBox3.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox3.TabIndex = 105
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(10, 3)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(92, 15)
        Me.Label117.TabIndex = 103
        Me.Label117.Text = "Item Auswählen"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.Black
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView2.GridColor = System.Drawing.Color.Black
        Me.DataGridView2.Location = New System.Drawing.Point(0, 61)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle36
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView2.ShowCellErrors = False
        Me.DataGridView2.ShowRowErrors = False
        Me.DataGridView2.Size = New System.Drawing.Size(1265, 149)
        Me.DataGridView2.TabIndex = 101
        '
        'Panel62
        '
        Me.Panel62.Controls.Add(Me.Label79)
        Me.Panel62.Controls.Add(Me.Label80)
        Me.Panel62.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel62.Location = New System.Drawing.Point(0, 50)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Padding = New System.Windows.Forms.Padding(0, 14, 0, 0)
        Me.Panel62.Size = New System.Drawing.Size(1265, 45)
        Me.Panel62.TabIndex = 88
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(152, 14)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(81, 20)
        Me.Label79.TabIndex = 28
        Me.Label79.Text = "Bearbeiten"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(0, 14)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(152, 20)
        Me.Label80.TabIndex = 44
        Me.Label80.Text = "[ Ausgewählter Mod ]"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.Panel57)
        Me.Panel56.Controls.Add(Me.Label30)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(1265, 50)
        Me.Panel56.TabIndex = 43
        '
        'Panel57
        '
        Me.Panel57.Controls.Add(Me.Button20)
        Me.Panel57.Controls.Add(Me.Panel58)
        Me.Panel57.Controls.Add(Me.Button17)
        Me.Panel57.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel57.Location = New System.Drawing.Point(833, 0)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel57.Size = New System.Drawing.Size(432, 50)
        Me.Panel57.TabIndex = 44
        '
        'Button20
        '
        Me.Button20.AutoSize = True
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.LimeGreen
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.Location = New System.Drawing.Point(159, 10)
        Me.Button20.Name = "Button20"
        Me.Button20.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button20.Size = New System.Drawing.Size(109, 30)
        Me.Button20.TabIndex = 41
        Me.Button20.Text = "Speichern"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel58.Location = New System.Drawing.Point(268, 10)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(5, 30)
        Me.Panel58.TabIndex = 42
        '
        'Button17
        '
        Me.Button17.AutoSize = True
        Me.Button17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button17.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.Location = New System.Drawing.Point(273, 10)
        Me.Button17.Name = "Button17"
        Me.Button17.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button17.Size = New System.Drawing.Size(149, 30)
        Me.Button17.TabIndex = 40
        Me.Button17.Text = "Zurück zum Start"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label30.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(269, 50)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "ModStudio"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.Panel72)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Panel90)
        Me.TabPage5.Controls.Add(Me.Panel69)
        Me.TabPage5.ForeColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 9)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Black
        Me.Panel72.Controls.Add(Me.Panel102)
        Me.Panel72.Controls.Add(Me.Label37)
        Me.Panel72.Controls.Add(Me.Panel73)
        Me.Panel72.Controls.Add(Me.Panel75)
        Me.Panel72.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel72.Location = New System.Drawing.Point(0, 152)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel72.Size = New System.Drawing.Size(1265, 537)
        Me.Panel72.TabIndex = 63
        '
        'Panel102
        '
        Me.Panel102.Controls.Add(Me.Button41)
        Me.Panel102.Controls.Add(Me.Label90)
        Me.Panel102.Controls.Add(Me.Button29)
        Me.Panel102.Controls.Add(Me.Button12)
        Me.Panel102.Location = New System.Drawing.Point(1, 281)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(1262, 243)
        Me.Panel102.TabIndex = 41
        Me.Panel102.Visible = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button41.FlatAppearance.BorderSize = 2
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Image = CType(resources.GetObject("Button41.Image"), System.Drawing.Image)
        Me.Button41.Location = New System.Drawing.Point(371, 40)
        Me.Button41.Name = "Button41"
        Me.Button41.Padding = New System.Windows.Forms.Padding(10)
        Me.Button41.Size = New System.Drawing.Size(241, 190)
        Me.Button41.TabIndex = 37
        Me.Button41.Text = "Allgemein"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label90.Location = New System.Drawing.Point(861, 25)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(241, 13)
        Me.Label90.TabIndex = 40
        Me.Label90.Text = "NEW"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Label90.Visible = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button29.FlatAppearance.BorderSize = 2
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.Location = New System.Drawing.Point(619, 40)
        Me.Button29.Name = "Button29"
        Me.Button29.Padding = New System.Windows.Forms.Padding(10)
        Me.Button29.Size = New System.Drawing.Size(241, 190)
        Me.Button29.TabIndex = 38
        Me.Button29.Text = "Füllstände"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button12.FlatAppearance.BorderSize = 2
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(866, 40)
        Me.Button12.Name = "Button12"
        Me.Button12.Padding = New System.Windows.Forms.Padding(10)
        Me.Button12.Size = New System.Drawing.Size(241, 190)
        Me.Button12.TabIndex = 39
        Me.Button12.Text = "Savegame Umziehen"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.Visible = False
        '
        'Label37
        '
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 222)
        Me.Label37.Name = "Label37"
        Me.Label37.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label37.Size = New System.Drawing.Size(1245, 72)
        Me.Label37.TabIndex = 34
        Me.Label37.Text = "Wähle eine Kategorie aus."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Visible = False
        '
        'Panel73
        '
        Me.Panel73.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel73.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel73.Controls.Add(Me.Panel74)
        Me.Panel73.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Panel73.Location = New System.Drawing.Point(10, 198)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Padding = New System.Windows.Forms.Padding(0, 11, 0, 11)
        Me.Panel73.Size = New System.Drawing.Size(1245, 24)
        Me.Panel73.TabIndex = 18
        Me.Panel73.Visible = False
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Panel74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel74.Location = New System.Drawing.Point(0, 11)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Padding = New System.Windows.Forms.Padding(50, 0, 10, 0)
        Me.Panel74.Size = New System.Drawing.Size(1245, 2)
        Me.Panel74.TabIndex = 11
        '
        'Panel75
        '
        Me.Panel75.Controls.Add(Me.Button46)
        Me.Panel75.Controls.Add(Me.MetroComboBox19)
        Me.Panel75.Controls.Add(Me.Label89)
        Me.Panel75.Controls.Add(Me.Button9)
        Me.Panel75.Controls.Add(Me.PictureBox11)
        Me.Panel75.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel75.Location = New System.Drawing.Point(10, 10)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(1245, 188)
        Me.Panel75.TabIndex = 33
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.Location = New System.Drawing.Point(42, 91)
        Me.Button46.Name = "Button46"
        Me.Button46.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button46.Size = New System.Drawing.Size(960, 51)
        Me.Button46.TabIndex = 40
        Me.Button46.Text = "[URL]"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button46.UseVisualStyleBackColor = False
        '
        'MetroComboBox19
        '
        Me.MetroComboBox19.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox19.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox19.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox19.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox19.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox19.FormattingEnabled = True
        Me.MetroComboBox19.Items.AddRange(New Object() {"savegame1", "savegame2", "savegame3", "savegame4", "savegame5", "savegame6", "savegame7", "savegame8", "savegame9", "savegame10", "savegame11", "savegame12", "savegame13", "savegame14", "savegame15", "savegame16", "savegame17", "savegame18", "savegame19", "savegame20"})
        Me.MetroComboBox19.Location = New System.Drawing.Point(1002, 143)
        Me.MetroComboBox19.Name = "MetroComboBox19"
        Me.MetroComboBox19.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox19.Size = New System.Drawing.Size(207, 24)
        Me.MetroComboBox19.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox19.TabIndex = 33
        Me.MetroComboBox19.Visible = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Silver
        Me.Label89.Location = New System.Drawing.Point(38, 11)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(707, 64)
        Me.Label89.TabIndex = 11
        Me.Label89.Text = "Wähle ""Savegame Auswählen"" um ein Savegame aus dem Ordner-Dialog zu Öffnen, oder " & _
    "Wähle ein Savegame aus der Combobox aus."
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.Location = New System.Drawing.Point(1002, 91)
        Me.Button9.Name = "Button9"
        Me.Button9.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button9.Size = New System.Drawing.Size(207, 51)
        Me.Button9.TabIndex = 32
        Me.Button9.Text = "Savegame Auswählen"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(14, 25)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 31
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'Label34
        '
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(0, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label34.Size = New System.Drawing.Size(1265, 72)
        Me.Label34.TabIndex = 62
        Me.Label34.Text = "Wähle ein Savegame aus."
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel90
        '
        Me.Panel90.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel90.Location = New System.Drawing.Point(0, 50)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(1265, 30)
        Me.Panel90.TabIndex = 61
        '
        'Panel69
        '
        Me.Panel69.Controls.Add(Me.Panel70)
        Me.Panel69.Controls.Add(Me.Label33)
        Me.Panel69.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel69.Location = New System.Drawing.Point(0, 0)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(1265, 50)
        Me.Panel69.TabIndex = 44
        '
        'Panel70
        '
        Me.Panel70.Controls.Add(Me.Button25)
        Me.Panel70.Controls.Add(Me.Panel71)
        Me.Panel70.Controls.Add(Me.Button26)
        Me.Panel70.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel70.Location = New System.Drawing.Point(833, 0)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel70.Size = New System.Drawing.Size(432, 50)
        Me.Panel70.TabIndex = 44
        '
        'Button25
        '
        Me.Button25.AutoSize = True
        Me.Button25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button25.BackColor = System.Drawing.Color.LimeGreen
        Me.Button25.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button25.Enabled = False
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Image = CType(resources.GetObject("Button25.Image"), System.Drawing.Image)
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.Location = New System.Drawing.Point(159, 10)
        Me.Button25.Name = "Button25"
        Me.Button25.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button25.Size = New System.Drawing.Size(109, 30)
        Me.Button25.TabIndex = 41
        Me.Button25.Text = "Speichern"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel71.Location = New System.Drawing.Point(268, 10)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(5, 30)
        Me.Panel71.TabIndex = 42
        '
        'Button26
        '
        Me.Button26.AutoSize = True
        Me.Button26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button26.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Image = CType(resources.GetObject("Button26.Image"), System.Drawing.Image)
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.Location = New System.Drawing.Point(273, 10)
        Me.Button26.Name = "Button26"
        Me.Button26.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button26.Size = New System.Drawing.Size(149, 30)
        Me.Button26.TabIndex = 40
        Me.Button26.Text = "Zurück zum Start"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(269, 50)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "SavegameStudio"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.MetroComboBox5)
        Me.TabPage6.Controls.Add(Me.Panel85)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me.Panel82)
        Me.TabPage6.Controls.Add(Me.Panel83)
        Me.TabPage6.Controls.Add(Me.Panel78)
        Me.TabPage6.ForeColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 9)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "//"
        '
        'MetroComboBox5
        '
        Me.MetroComboBox5.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox5.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox5.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox5.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox5.FormattingEnabled = True
        Me.MetroComboBox5.Location = New System.Drawing.Point(24, 188)
        Me.MetroComboBox5.Name = "MetroComboBox5"
        Me.MetroComboBox5.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox5.Size = New System.Drawing.Size(164, 24)
        Me.MetroComboBox5.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox5.TabIndex = 162
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel85.Controls.Add(Me.Panel86)
        Me.Panel85.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel85.Location = New System.Drawing.Point(0, 249)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel85.Size = New System.Drawing.Size(1265, 458)
        Me.Panel85.TabIndex = 106
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Black
        Me.Panel86.Controls.Add(Me.Panel89)
        Me.Panel86.Controls.Add(Me.Panel88)
        Me.Panel86.Controls.Add(Me.Panel87)
        Me.Panel86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel86.Location = New System.Drawing.Point(2, 2)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(1261, 454)
        Me.Panel86.TabIndex = 0
        '
        'Panel89
        '
        Me.Panel89.Controls.Add(Me.MetroTextbox52)
        Me.Panel89.Controls.Add(Me.Label138)
        Me.Panel89.Controls.Add(Me.MetroTextbox51)
        Me.Panel89.Controls.Add(Me.Label137)
        Me.Panel89.Controls.Add(Me.MetroTextbox50)
        Me.Panel89.Controls.Add(Me.Label136)
        Me.Panel89.Controls.Add(Me.MetroComboBox9)
        Me.Panel89.Controls.Add(Me.Label42)
        Me.Panel89.Controls.Add(Me.MetroComboBox8)
        Me.Panel89.Controls.Add(Me.Label43)
        Me.Panel89.Controls.Add(Me.MetroComboBox7)
        Me.Panel89.Controls.Add(Me.Label44)
        Me.Panel89.Controls.Add(Me.MetroComboBox6)
        Me.Panel89.Controls.Add(Me.Label45)
        Me.Panel89.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel89.Location = New System.Drawing.Point(440, 0)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.Panel89.Size = New System.Drawing.Size(220, 454)
        Me.Panel89.TabIndex = 175
        '
        'MetroTextbox52
        '
        Me.MetroTextbox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox52.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox52.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox52.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox52.HideSelection = False
        Me.MetroTextbox52.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox52.Location = New System.Drawing.Point(20, 366)
        Me.MetroTextbox52.Name = "MetroTextbox52"
        Me.MetroTextbox52.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox52.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox52.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox52.TabIndex = 178
        '
        'Label138
        '
        Me.Label138.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label138.Location = New System.Drawing.Point(20, 334)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(200, 32)
        Me.Label138.TabIndex = 177
        Me.Label138.Text = "Wirtschafts Schwierigkeit"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox51
        '
        Me.MetroTextbox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox51.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox51.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox51.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox51.HideSelection = False
        Me.MetroTextbox51.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox51.Location = New System.Drawing.Point(20, 311)
        Me.MetroTextbox51.Name = "MetroTextbox51"
        Me.MetroTextbox51.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox51.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox51.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox51.TabIndex = 176
        '
        'Label137
        '
        Me.Label137.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label137.Location = New System.Drawing.Point(20, 279)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(200, 32)
        Me.Label137.TabIndex = 175
        Me.Label137.Text = "Schmutzstufe"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox50
        '
        Me.MetroTextbox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox50.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox50.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox50.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox50.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox50.HideSelection = False
        Me.MetroTextbox50.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox50.Location = New System.Drawing.Point(20, 256)
        Me.MetroTextbox50.Name = "MetroTextbox50"
        Me.MetroTextbox50.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox50.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox50.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox50.TabIndex = 174
        '
        'Label136
        '
        Me.Label136.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label136.Location = New System.Drawing.Point(20, 224)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(200, 32)
        Me.Label136.TabIndex = 167
        Me.Label136.Text = "Autospeichern Interval"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox9
        '
        Me.MetroComboBox9.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox9.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox9.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox9.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox9.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox9.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    End Sub
End Class
