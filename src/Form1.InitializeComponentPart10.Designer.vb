Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.Black
        Me.TabPage15.Controls.Add(Me.Panel237)
        Me.TabPage15.Controls.Add(Me.Panel236)
        Me.TabPage15.Controls.Add(Me.Panel191)
        Me.TabPage15.ForeColor = System.Drawing.Color.White
        Me.TabPage15.Location = New System.Drawing.Point(4, 9)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage15.TabIndex = 12
        Me.TabPage15.Text = "TabPage15"
        '
        'Panel237
        '
        Me.Panel237.Controls.Add(Me.Panel238)
        Me.Panel237.Controls.Add(Me.Label194)
        Me.Panel237.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel237.Location = New System.Drawing.Point(0, 466)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Padding = New System.Windows.Forms.Padding(30)
        Me.Panel237.Size = New System.Drawing.Size(1265, 238)
        Me.Panel237.TabIndex = 46
        '
        'Panel238
        '
        Me.Panel238.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel238.Controls.Add(Me.Label195)
        Me.Panel238.Controls.Add(Me.Button84)
        Me.Panel238.Controls.Add(Me.MetroTextbox65)
        Me.Panel238.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel238.Location = New System.Drawing.Point(30, 50)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel238.Size = New System.Drawing.Size(1205, 155)
        Me.Panel238.TabIndex = 46
        '
        'Label195
        '
        Me.Label195.ForeColor = System.Drawing.Color.Gray
        Me.Label195.Location = New System.Drawing.Point(7, 113)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(51, 13)
        Me.Label195.TabIndex = 33
        Me.Label195.Text = "100/0"
        '
        'Button84
        '
        Me.Button84.AutoEllipsis = True
        Me.Button84.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button84.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button84.FlatAppearance.BorderSize = 0
        Me.Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.White
        Me.Button84.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button84.Location = New System.Drawing.Point(1043, 117)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(152, 30)
        Me.Button84.TabIndex = 32
        Me.Button84.Text = "Feedback Senden"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'MetroTextbox65
        '
        Me.MetroTextbox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox65.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox65.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox65.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox65.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox65.HideSelection = False
        Me.MetroTextbox65.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox65.Location = New System.Drawing.Point(10, 10)
        Me.MetroTextbox65.Multiline = True
        Me.MetroTextbox65.Name = "MetroTextbox65"
        Me.MetroTextbox65.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox65.Size = New System.Drawing.Size(1185, 101)
        Me.MetroTextbox65.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox65.TabIndex = 0
        '
        'Label194
        '
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label194.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(30, 30)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(1205, 20)
        Me.Label194.TabIndex = 45
        Me.Label194.Text = "Sende mir Feedback"
        '
        'Panel236
        '
        Me.Panel236.Controls.Add(Me.ListBox4)
        Me.Panel236.Controls.Add(Me.Label163)
        Me.Panel236.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel236.Location = New System.Drawing.Point(0, 50)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Padding = New System.Windows.Forms.Padding(30)
        Me.Panel236.Size = New System.Drawing.Size(1265, 416)
        Me.Panel236.TabIndex = 45
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ListBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListBox4.ForeColor = System.Drawing.Color.White
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Items.AddRange(New Object() {"21.03.2021 FarmingStudio / UpdateAgend", vbTab & "- UpdateAgend protocol bug fixed", vbTab & "- FarmingStudio protocol error fixed", vbTab & "- ModControl Revised", vbTab & "- Home page loading error fixed", vbTab & "- Feedback system added.", vbTab & "- FarmingControl music check added", vbTab & "- FarmingControl music preselection added (Still empty)", vbTab & "- Fixed bug with server", vbTab & "- File Info Updated.", vbTab & "- Display errors fixed", vbTab & "- Fixed other errors", "", "18.02.2021 FarmingStudio / UpdateAgend", vbTab & "- Home page Customized", vbTab & "- FarmingControl Adapted", vbTab & "- ModControl Adjusted (FolderControl is now directly accessible)", vbTab & "- Music management added", vbTab & "- Settings customized", vbTab & "- Changelog site added", vbTab & "- FarmingPlay Customized (BETA)", vbTab & "- Code optimization and bug fixing. ", vbTab & "- Add Support / Feedback / Changelog Site (""?"" Button)", "", vbTab & "- UpdateAgend connection errors should now be fixed, but this could not yet be fully determined).", vbTab & "- UpdateAgend now has settings that can be called just before the update check.", vbTab & "- Code optimization and bugs fixed", "", vbTab & "- Display error fixed"})
        Me.ListBox4.Location = New System.Drawing.Point(30, 50)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(1205, 330)
        Me.ListBox4.TabIndex = 44
        '
        'Label163
        '
        Me.Label163.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label163.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(30, 30)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(1205, 20)
        Me.Label163.TabIndex = 45
        Me.Label163.Text = "Changelog"
        '
        'Panel191
        '
        Me.Panel191.Controls.Add(Me.Panel193)
        Me.Panel191.Controls.Add(Me.Label172)
        Me.Panel191.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel191.Location = New System.Drawing.Point(0, 0)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(1265, 50)
        Me.Panel191.TabIndex = 43
        '
        'Panel193
        '
        Me.Panel193.Controls.Add(Me.Button77)
        Me.Panel193.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel193.Location = New System.Drawing.Point(833, 0)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel193.Size = New System.Drawing.Size(432, 50)
        Me.Panel193.TabIndex = 45
        '
        'Button77
        '
        Me.Button77.AutoSize = True
        Me.Button77.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button77.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button77.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.White
        Me.Button77.Image = CType(resources.GetObject("Button77.Image"), System.Drawing.Image)
        Me.Button77.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button77.Location = New System.Drawing.Point(273, 10)
        Me.Button77.Name = "Button77"
        Me.Button77.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button77.Size = New System.Drawing.Size(149, 30)
        Me.Button77.TabIndex = 40
        Me.Button77.Text = "Zurück zum Start"
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button77.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Label172
        '
        Me.Label172.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label172.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(0, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(269, 50)
        Me.Label172.TabIndex = 9
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.Black
        Me.TabPage16.Controls.Add(Me.Panel204)
        Me.TabPage16.Controls.Add(Me.Panel203)
        Me.TabPage16.Controls.Add(Me.Panel202)
        Me.TabPage16.Controls.Add(Me.Panel199)
        Me.TabPage16.ForeColor = System.Drawing.Color.White
        Me.TabPage16.Location = New System.Drawing.Point(4, 9)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage16.TabIndex = 13
        Me.TabPage16.Text = "TabPage16"
        '
        'Panel204
        '
        Me.Panel204.Controls.Add(Me.Panel205)
        Me.Panel204.Controls.Add(Me.Panel210)
        Me.Panel204.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel204.Location = New System.Drawing.Point(0, 128)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(1265, 227)
        Me.Panel204.TabIndex = 95
        '
        'Panel205
        '
        Me.Panel205.Controls.Add(Me.Panel220)
        Me.Panel205.Controls.Add(Me.Panel214)
        Me.Panel205.Controls.Add(Me.Panel213)
        Me.Panel205.Controls.Add(Me.Panel206)
        Me.Panel205.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel205.Location = New System.Drawing.Point(0, 46)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(1265, 181)
        Me.Panel205.TabIndex = 16
        '
        'Panel220
        '
        Me.Panel220.Controls.Add(Me.Panel221)
        Me.Panel220.Controls.Add(Me.Label187)
        Me.Panel220.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel220.Location = New System.Drawing.Point(937, 0)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel220.Size = New System.Drawing.Size(324, 181)
        Me.Panel220.TabIndex = 95
        '
        'Panel221
        '
        Me.Panel221.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Panel221.Controls.Add(Me.RichTextBox6)
        Me.Panel221.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel221.Location = New System.Drawing.Point(30, 41)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel221.Size = New System.Drawing.Size(279, 110)
        Me.Panel221.TabIndex = 95
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox6.ForeColor = System.Drawing.Color.White
        Me.RichTextBox6.Location = New System.Drawing.Point(1, 1)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(277, 108)
        Me.RichTextBox6.TabIndex = 93
        Me.RichTextBox6.Text = ""
        '
        'Label187
        '
        Me.Label187.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label187.Location = New System.Drawing.Point(30, 20)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(279, 15)
        Me.Label187.TabIndex = 92
        Me.Label187.Text = "[FR] Beschreibung"
        '
        'Panel214
        '
        Me.Panel214.Controls.Add(Me.Panel217)
        Me.Panel214.Controls.Add(Me.Label186)
        Me.Panel214.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel214.Location = New System.Drawing.Point(613, 0)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel214.Size = New System.Drawing.Size(324, 181)
        Me.Panel214.TabIndex = 94
        '
        'Panel217
        '
        Me.Panel217.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Panel217.Controls.Add(Me.RichTextBox4)
        Me.Panel217.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel217.Location = New System.Drawing.Point(30, 41)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel217.Size = New System.Drawing.Size(279, 110)
        Me.Panel217.TabIndex = 95
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.ForeColor = System.Drawing.Color.White
        Me.RichTextBox4.Location = New System.Drawing.Point(1, 1)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(277, 108)
        Me.RichTextBox4.TabIndex = 93
        Me.RichTextBox4.Text = ""
        '
        'Label186
        '
        Me.Label186.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label186.Location = New System.Drawing.Point(30, 20)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(279, 15)
        Me.Label186.TabIndex = 92
        Me.Label186.Text = "[EN] Beschreibung"
        '
        'Panel213
        '
        Me.Panel213.Controls.Add(Me.Panel216)
        Me.Panel213.Controls.Add(Me.Label184)
        Me.Panel213.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel213.Location = New System.Drawing.Point(289, 0)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel213.Size = New System.Drawing.Size(324, 181)
        Me.Panel213.TabIndex = 93
        '
        'Panel216
        '
        Me.Panel216.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Panel216.Controls.Add(Me.RichTextBox3)
        Me.Panel216.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel216.Location = New System.Drawing.Point(30, 41)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel216.Size = New System.Drawing.Size(279, 110)
        Me.Panel216.TabIndex = 94
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.ForeColor = System.Drawing.Color.White
        Me.RichTextBox3.Location = New System.Drawing.Point(1, 1)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(277, 108)
        Me.RichTextBox3.TabIndex = 93
        Me.RichTextBox3.Text = ""
        '
        'Label184
        '
        Me.Label184.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label184.Location = New System.Drawing.Point(30, 20)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(279, 15)
        Me.Label184.TabIndex = 92
        Me.Label184.Text = "[DE] Beschreibung"
        '
        'Panel206
        '
        Me.Panel206.Controls.Add(Me.MetroTextbox58)
        Me.Panel206.Controls.Add(Me.Label181)
        Me.Panel206.Controls.Add(Me.Panel207)
        Me.Panel206.Controls.Add(Me.MetroTextbox60)
        Me.Panel206.Controls.Add(Me.Label182)
        Me.Panel206.Controls.Add(Me.Panel209)
        Me.Panel206.Controls.Add(Me.MetroTextbox61)
        Me.Panel206.Controls.Add(Me.Label183)
        Me.Panel206.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel206.Location = New System.Drawing.Point(0, 0)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel206.Size = New System.Drawing.Size(289, 181)
        Me.Panel206.TabIndex = 92
        '
        'MetroTextbox58
        '
        Me.MetroTextbox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox58.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox58.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox58.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox58.HideSelection = False
        Me.MetroTextbox58.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox58.Location = New System.Drawing.Point(30, 135)
        Me.MetroTextbox58.Name = "MetroTextbox58"
        Me.MetroTextbox58.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox58.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox58.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox58.TabIndex = 0
        '
        'Label181
        '
        Me.Label181.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label181.Location = New System.Drawing.Point(30, 120)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(244, 15)
        Me.Label181.TabIndex = 91
        Me.Label181.Text = "[EN] Name:"
        '
        'Panel207
        '
        Me.Panel207.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel207.Location = New System.Drawing.Point(30, 108)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(244, 12)
        Me.Panel207.TabIndex = 96
        '
        'MetroTextbox60
        '
        Me.MetroTextbox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox60.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox60.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox60.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox60.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox60.HideSelection = False
        Me.MetroTextbox60.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox60.Location = New System.Drawing.Point(30, 85)
        Me.MetroTextbox60.Name = "MetroTextbox60"
        Me.MetroTextbox60.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox60.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox60.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox60.TabIndex = 94
        '
        'Label182
        '
        Me.Label182.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label182.Location = New System.Drawing.Point(30, 70)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(244, 15)
        Me.Label182.TabIndex = 95
        Me.Label182.Text = "[FR] Name:"
        '
        'Panel209
        '
        Me.Panel209.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel209.Location = New System.Drawing.Point(30, 58)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(244, 12)
        Me.Panel209.TabIndex = 93
        '
        'MetroTextbox61
        '
        Me.MetroTextbox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox61.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox61.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox61.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox61.HideSelection = False
        Me.MetroTextbox61.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox61.Location = New System.Drawing.Point(30, 35)
        Me.MetroTextbox61.Name = "MetroTextbox61"
        Me.MetroTextbox61.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox61.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox61.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox61.TabIndex = 0
        '
        'Label183
        '
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label183.Location = New System.Drawing.Point(30, 20)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(244, 15)
        Me.Label183.TabIndex = 91
        Me.Label183.Text = "[DE] Name:"
        '
        'Panel210
        '
        Me.Panel210.Controls.Add(Me.Panel212)
        Me.Panel210.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel210.Location = New System.Drawing.Point(0, 0)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(1265, 46)
        Me.Panel210.TabIndex = 15
        '
        'Panel212
        '
        Me.Panel212.AutoScroll = True
        Me.Panel212.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel212.Controls.Add(Me.Label185)
        Me.Panel212.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel212.Location = New System.Drawing.Point(0, 0)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(1269, 46)
        Me.Panel212.TabIndex = 14
        '
        'Label185
        '
        Me.Label185.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label185.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(0, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label185.Size = New System.Drawing.Size(174, 46)
        Me.Label185.TabIndex = 90
        Me.Label185.Text = "modDesc Einstellungen"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel203
        '
        Me.Panel203.Controls.Add(Me.Panel208)
        Me.Panel203.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel203.Location = New System.Drawing.Point(0, 355)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(1265, 352)
        Me.Panel203.TabIndex = 94
        '
        'Panel208
        '
        Me.Panel208.Controls.Add(Me.Panel211)
        Me.Panel208.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel208.Location = New System.Drawing.Point(0, 0)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(1269, 352)
        Me.Panel208.TabIndex = 16
        '
        'Panel211
        '
        Me.Panel211.Controls.Add(Me.Panel219)
        Me.Panel211.Controls.Add(Me.Panel229)
        Me.Panel211.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel211.Location = New System.Drawing.Point(0, 0)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(1269, 210)
        Me.Panel211.TabIndex = 96
        '
        'Panel219
        '
        Me.Panel219.Controls.Add(Me.Panel226)
        Me.Panel219.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel219.Location = New System.Drawing.Point(0, 24)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(1265, 186)
        Me.Panel219.TabIndex = 16
        '
        'Panel226
        '
        Me.Panel226.Controls.Add(Me.MetroTextbox62)
        Me.Panel226.Controls.Add(Me.Label190)
        Me.Panel226.Controls.Add(Me.Panel227)
        Me.Panel226.Controls.Add(Me.MetroTextbox63)
        Me.Panel226.Controls.Add(Me.Label191)
        Me.Panel226.Controls.Add(Me.Panel228)
        Me.Panel226.Controls.Add(Me.MetroTextbox64)
        Me.Panel226.Controls.Add(Me.Label192)
        Me.Panel226.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel226.Location = New System.Drawing.Point(0, 0)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel226.Size = New System.Drawing.Size(289, 186)
        Me.Panel226.TabIndex = 92
        '
        'MetroTextbox62
        '
        Me.MetroTextbox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox62.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox62.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox62.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox62.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox62.HideSelection = False
        Me.MetroTextbox62.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox62.Location = New System.Drawing.Point(30, 135)
        Me.MetroTextbox62.Name = "MetroTextbox62"
        Me.MetroTextbox62.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox62.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox62.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox62.TabIndex = 0
        '
        'Label190
        '
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label190.Location = New System.Drawing.Point(30, 120)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(244, 15)
        Me.Label190.TabIndex = 91
        Me.Label190.Text = "configFilename:"
        '
        'Panel227
        '
        Me.Panel227.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel227.Location = New System.Drawing.Point(30, 108)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(244, 12)
        Me.Panel227.TabIndex = 96
        '
        'MetroTextbox63
        '
        Me.MetroTextbox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox63.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox63.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox63.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox63.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox63.HideSelection = False
        Me.MetroTextbox63.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox63.Location = New System.Drawing.Point(30, 85)
        Me.MetroTextbox63.Name = "MetroTextbox63"
        Me.MetroTextbox63.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox63.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox63.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox63.TabIndex = 94
        '
        'Label191
        '
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label191.Location = New System.Drawing.Point(30, 70)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(244, 15)
        Me.Label191.TabIndex = 95
        Me.Label191.Text = "ID"
        '
        'Panel228
        '
        Me.Panel228.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel228.Location = New System.Drawing.Point(30, 58)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(244, 12)
        Me.Panel228.TabIndex = 93
        '
        'MetroTextbox64
        '
        Me.MetroTextbox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox64.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox64.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox64.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox64.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox64.HideSelection = False
        Me.MetroTextbox64.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox64.Location = New System.Drawing.Point(30, 35)
        Me.MetroTextbox64.Name = "MetroTextbox64"
        Me.MetroTextbox64.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox64.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox64.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox64.TabIndex = 0
        '
        'Label192
        '
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label192.Location = New System.Drawing.Point(30, 20)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(244, 15)
        Me.Label192.TabIndex = 91
        Me.Label192.Text = "Name"
        '
        'Panel229
        '
        Me.Panel229.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel229.Location = New System.Drawing.Point(0, 0)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(1269, 24)
        Me.Panel229.TabIndex = 15
        '
        'Panel202
        '
        Me.Panel202.Controls.Add(Me.Label179)
        Me.Panel202.Controls.Add(Me.Label180)
        Me.Panel202.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel202.Location = New System.Drawing.Point(0, 50)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Padding = New System.Windows.Forms.Padding(0, 14, 0, 0)
        Me.Panel202.Size = New System.Drawing.Size(1265, 45)
        Me.Panel202.TabIndex = 91
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label179.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(152, 14)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(81, 20)
        Me.Label179.TabIndex = 28
        Me.Label179.Text = "Bearbeiten"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label180.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label180.Location = New System.Drawing.Point(0, 14)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(152, 20)
        Me.Label180.TabIndex = 44
        Me.Label180.Text = "[ Ausgewählter Mod ]"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel199
        '
        Me.Panel199.Controls.Add(Me.Panel200)
        Me.Panel199.Controls.Add(Me.Label176)
        Me.Panel199.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel199.Location = New System.Drawing.Point(0, 0)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(1265, 50)
        Me.Panel199.TabIndex = 44
        '
        'Panel200
        '
        Me.Panel200.Controls.Add(Me.Button78)
        Me.Panel200.Controls.Add(Me.Panel201)
        Me.Panel200.Controls.Add(Me.Button79)
        Me.Panel200.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel200.Location = New System.Drawing.Point(833, 0)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel200.Size = New System.Drawing.Size(432, 50)
        Me.Panel200.TabIndex = 44
        '
        'Button78
        '
        Me.Button78.AutoSize = True
        Me.Button78.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button78.BackColor = System.Drawing.Color.LimeGreen
        Me.Button78.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button78.FlatAppearance.BorderSize = 0
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.White
        Me.Button78.Image = CType(resources.GetObject("Button78.Image"), System.Drawing.Image)
        Me.Button78.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button78.Location = New System.Drawing.Point(159, 10)
        Me.Button78.Name = "Button78"
        Me.Button78.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button78.Size = New System.Drawing.Size(109, 30)
        Me.Button78.TabIndex = 41
        Me.Button78.Text = "Speichern"
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button78.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Panel201
        '
        Me.Panel201.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel201.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel201.Location = New System.Drawing.Point(268, 10)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(5, 30)
        Me.Panel201.TabIndex = 42
        '
        'Button79
        '
        Me.Button79.AutoSize = True
        Me.Button79.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button79.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button79.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.White
        Me.Button79.Image = CType(resources.GetObject("Button79.Image"), System.Drawing.Image)
        Me.Button79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button79.Location = New System.Drawing.Point(273, 10)
        Me.Button79.Name = "Button79"
        Me.Button79.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button79.Size = New System.Drawing.Size(149, 30)
        Me.Button79.TabIndex = 40
        Me.Button79.Text = "Zurück zum Start"
        Me.Button79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button79.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Label176
        '
        Me.Label176.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label176.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(0, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(269, 50)
        Me.Label176.TabIndex = 9
        Me.Label176.Text = "MapStudio"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.Black
        Me.TabPage17.Controls.Add(Me.Panel246)
        Me.TabPage17.Controls.Add(Me.Panel241)
        Me.TabPage17.ForeColor = System.Drawing.Color.White
        Me.TabPage17.Location = New System.Drawing.Point(4, 9)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage17.TabIndex = 14
        Me.TabPage17.Text = "TabPage17"
        '
        'Panel246
        '
        Me.Panel246.BackColor = System.Drawing.Color.Black
        Me.Panel246.Controls.Add(Me.Panel247)
        Me.Panel246.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel246.Location = New System.Drawing.Point(0, 50)
        Me.Panel246.Name = "Panel246"
        Me.Panel246.Padding = New System.Windows.Forms.Padding(25, 0, 25, 0)
        Me.Panel246.Size = New System.Drawing.Size(1265, 323)
        Me.Panel246.TabIndex = 104
        '
        'Panel247
        '
        Me.Panel247.AutoScroll = True
        Me.Panel247.BackColor = System.Drawing.Color.Black
        Me.Panel247.Controls.Add(Me.Panel311)
        Me.Panel247.Controls.Add(Me.Panel308)
        Me.Panel247.Controls.Add(Me.Panel304)
        Me.Panel247.Controls.Add(Me.Panel297)
        Me.Panel247.Controls.Add(Me.Panel294)
        Me.Panel247.Controls.Add(Me.Panel291)
        Me.Panel247.Controls.Add(Me.Panel288)
        Me.Panel247.Controls.Add(Me.Panel285)
        Me.Panel247.Controls.Add(Me.Panel282)
        Me.Panel247.Controls.Add(Me.Panel279)
        Me.Panel247.Controls.Add(Me.Panel276)
        Me.Panel247.Controls.Add(Me.Panel273)
        Me.Panel247.Controls.Add(Me.Panel270)
        Me.Panel247.Controls.Add(Me.Panel267)
        Me.Panel247.Controls.Add(Me.Panel261)
        Me.Panel247.Controls.Add(Me.Panel258)
        Me.Panel247.Controls.Add(Me.Panel255)
        Me.Panel247.Controls.Add(Me.Panel252)
        Me.Panel247.Controls.Add(Me.Panel249)
        Me.Panel247.Controls.Add(Me.Panel243)
        Me.Panel247.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel247.Location = New System.Drawing.Point(25, 0)
        Me.Panel247.Name = "Panel247"
        Me.Panel247.Size = New System.Drawing.Size(1215, 323)
        Me.Panel247.TabIndex = 97
        '
        'Panel311
        '
        Me.Panel311.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel311.Controls.Add(Me.Panel312)
        Me.Panel311.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel311.Location = New System.Drawing.Point(5757, 0)
        Me.Panel311.Name = "Panel311"
        Me.Panel311.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel311.Size = New System.Drawing.Size(303, 306)
        Me.Panel311.TabIndex = 19
        '
        'Panel312
        '
        Me.Panel312.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel312.Controls.Add(Me.Panel313)
        Me.Panel312.Controls.Add(Me.Label353)
        Me.Panel312.Controls.Add(Me.Label354)
        Me.Panel312.Controls.Add(Me.Label355)
        Me.Panel312.Controls.Add(Me.Label356)
        Me.Panel312.Controls.Add(Me.Label357)
        Me.Panel312.Controls.Add(Me.Label358)
        Me.Panel312.Controls.Add(Me.Label359)
        Me.Panel312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel312.Location = New System.Drawing.Point(2, 2)
        Me.Panel312.Name = "Panel312"
        Me.Panel312.Size = New System.Drawing.Size(299, 302)
        Me.Panel312.TabIndex = 1
        '
        'Panel313
        '
        Me.Panel313.Controls.Add(Me.Button164)
        Me.Panel313.Controls.Add(Me.Button165)
        Me.Panel313.Controls.Add(Me.Button166)
        Me.Panel313.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel313.Location = New System.Drawing.Point(0, 255)
        Me.Panel313.Name = "Panel313"
        Me.Panel313.Size = New System.Drawing.Size(299, 47)
        Me.Panel313.TabIndex = 114
        '
        'Button164
        '
        Me.Button164.AutoEllipsis = True
        Me.Button164.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button164.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button164.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button164.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button164.FlatAppearance.BorderSize = 0
        Me.Button164.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button164.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button164.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button164.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button164.ForeColor = System.Drawing.Color.White
        Me.Button164.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button164.Location = New System.Drawing.Point(198, 0)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(99, 47)
        Me.Button164.TabIndex = 116
        Me.Button164.Text = "Savegame Löschen"
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.AutoEllipsis = True
        Me.Button165.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button165.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button165.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button165.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button165.FlatAppearance.BorderSize = 0
        Me.Button165.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button165.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button165.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button165.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button165.ForeColor = System.Drawing.Color.White
        Me.Button165.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button165.Location = New System.Drawing.Point(99, 0)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(99, 47)
        Me.Button165.TabIndex = 115
        Me.Button165.Text = "Savegame Verwalten"
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.AutoEllipsis = True
        Me.Button166.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button166.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button166.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button166.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button166.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button166.FlatAppearance.BorderSize = 0
        Me.Button166.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button166.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button166.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button166.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button166.ForeColor = System.Drawing.Color.White
        Me.Button166.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button166.Location = New System.Drawing.Point(0, 0)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(99, 47)
        Me.Button166.TabIndex = 114
        Me.Button166.Text = "Savegame Sichern"
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Label353
        '
        Me.Label353.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label353.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(0, 186)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(299, 32)
        Me.Label353.TabIndex = 113
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label354
        '
        Me.Label354.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label354.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(0, 154)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(299, 32)
        Me.Label354.TabIndex = 111
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label355
        '
        Me.Label355.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label355.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(0, 122)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(299, 32)
        Me.Label355.TabIndex = 110
        Me.Label355.Text = "Dieser Spielstand ist Frei."
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label356
        '
        Me.Label356.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label356.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(0, 90)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(299, 32)
        Me.Label356.TabIndex = 109
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label357
        '
        Me.Label357.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label357.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(0, 58)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(299, 32)
        Me.Label357.TabIndex = 108
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label358
        '
        Me.Label358.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label358.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(0, 32)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(299, 26)
        Me.Label358.TabIndex = 112
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label359
        '
        Me.Label359.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label359.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(0, 0)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(299, 32)
        Me.Label359.TabIndex = 97
        Me.Label359.Text = "Spielstand 20"
        '
        'Panel308
        '
        Me.Panel308.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel308.Controls.Add(Me.Panel309)
        Me.Panel308.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel308.Location = New System.Drawing.Point(5454, 0)
        Me.Panel308.Name = "Panel308"
        Me.Panel308.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel308.Size = New System.Drawing.Size(303, 306)
        Me.Panel308.TabIndex = 18
        '
        'Panel309
        '
        Me.Panel309.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel309.Controls.Add(Me.Panel310)
        Me.Panel309.Controls.Add(Me.Label346)
        Me.Panel309.Controls.Add(Me.Label347)
        Me.Panel309.Controls.Add(Me.Label348)
        Me.Panel309.Controls.Add(Me.Label349)
        Me.Panel309.Controls.Add(Me.Label350)
        Me.Panel309.Controls.Add(Me.Label351)
        Me.Panel309.Controls.Add(Me.Label352)
        Me.Panel309.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel309.Location = New System.Drawing.Point(2, 2)
        Me.Panel309.Name = "Panel309"
        Me.Panel309.Size = New System.Drawing.Size(299, 302)
        Me.Panel309.TabIndex = 1
        '
        'Panel310
        '
        Me.Panel310.Controls.Add(Me.Button161)
        Me.Panel310.Controls.Add(Me.Button162)
        Me.Panel310.Controls.Add(Me.Button163)
        Me.Panel310.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel310.Location = New System.Drawing.Point(0, 255)
        Me.Panel310.Name = "Panel310"
        Me.Panel310.Size = New System.Drawing.Size(299, 47)
        Me.Panel310.TabIndex = 114
        '
        'Button161
        '
        Me.Button161.AutoEllipsis = True
        Me.Button161.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button161.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button161.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button161.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button161.FlatAppearance.BorderSize = 0
        Me.Button161.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button161.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button161.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button161.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button161.ForeColor = System.Drawing.Color.White
        Me.Button161.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button161.Location = New System.Drawing.Point(198, 0)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(99, 47)
        Me.Button161.TabIndex = 116
        Me.Button161.Text = "Savegame Löschen"
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.AutoEllipsis = True
        Me.Button162.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button162.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button162.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button162.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button162.FlatAppearance.BorderSize = 0
        Me.Button162.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button162.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button162.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.ForeColor = System.Drawing.Color.White
        Me.Button162.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button162.Location = New System.Drawing.Point(99, 0)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(99, 47)
        Me.Button162.TabIndex = 115
        Me.Button162.Text = "Savegame Verwalten"
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.AutoEllipsis = True
        Me.Button163.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button163.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button163.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button163.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button163.FlatAppearance.BorderSize = 0
        Me.Button163.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button163.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button163.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button163.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button163.ForeColor = System.Drawing.Color.White
        Me.Button163.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button163.Location = New System.Drawing.Point(0, 0)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(99, 47)
        Me.Button163.TabIndex = 114
        Me.Button163.Text = "Savegame Sichern"
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Label346
        '
        Me.Label346.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label346.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(0, 186)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(299, 32)
        Me.Label346.TabIndex = 113
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label347
        '
        Me.Label347.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label347.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(0, 154)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(299, 32)
        Me.Label347.TabIndex = 111
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label348
        '
        Me.Label348.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label348.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(0, 122)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(299, 32)
        Me.Label348.TabIndex = 110
        Me.Label348.Text = "Dieser Spielstand ist Frei."
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label349
        '
        Me.Label349.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label349.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(0, 90)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(299, 32)
        Me.Label349.TabIndex = 109
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label350
        '
        Me.Label350.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label350.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(0, 58)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(299, 32)
        Me.Label350.TabIndex = 108
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label351
        '
        Me.Label351.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label351.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(0, 32)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(299, 26)
        Me.Label351.TabIndex = 112
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label352
        '
        Me.Label352.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label352.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(0, 0)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(299, 32)
        Me.Label352.TabIndex = 97
        Me.Label352.Text = "Spielstand 19"
        '
        'Panel304
        '
        Me.Panel304.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel304.Controls.Add(Me.Panel306)
        Me.Panel304.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel304.Location = New System.Drawing.Point(5151, 0)
        Me.Panel304.Name = "Panel304"
        Me.Panel304.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel304.Size = New System.Drawing.Size(303, 306)
        Me.Panel304.TabIndex = 17
        '
        'Panel306
        '
        Me.Panel306.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel306.Controls.Add(Me.Panel307)
        Me.Panel306.Controls.Add(Me.Label339)
        Me.Panel306.Controls.Add(Me.Label340)
        Me.Panel306.Controls.Add(Me.Label341)
        Me.Panel306.Controls.Add(Me.Label342)
        Me.Panel306.Controls.Add(Me.Label343)
        Me.Panel306.Controls.Add(Me.Label344)
        Me.Panel306.Controls.Add(Me.Label345)
        Me.Panel306.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel306.Location = New System.Drawing.Point(2, 2)
        Me.Panel306.Name = "Panel306"
        Me.Panel306.Size = New System.Drawing.Size(299, 302)
        Me.Panel306.TabIndex = 1
        '
        'Panel307
        '
        Me.Panel307.Controls.Add(Me.Button158)
        Me.Panel307.Controls.Add(Me.Button159)
        Me.Panel307.Controls.Add(Me.Button160)
        Me.Panel307.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel307.Location = New System.Drawing.Point(0, 255)
        Me.Panel307.Name = "Panel307"
        Me.Panel307.Size = New System.Drawing.Size(299, 47)
        Me.Panel307.TabIndex = 114
        '
        'Button158
        '
        Me.Button158.AutoEllipsis = True
        Me.Button158.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button158.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button158.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button158.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button158.FlatAppearance.BorderSize = 0
        Me.Button158.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button158.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button158.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
