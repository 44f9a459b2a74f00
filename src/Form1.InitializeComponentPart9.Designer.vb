Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Image = CType(resources.GetObject("Button40.Image"), System.Drawing.Image)
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.Location = New System.Drawing.Point(281, 10)
        Me.Button40.Name = "Button40"
        Me.Button40.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button40.Size = New System.Drawing.Size(176, 30)
        Me.Button40.TabIndex = 42
        Me.Button40.Text = "Zur Mods Verwaltung"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Panel153
        '
        Me.Panel153.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel153.Location = New System.Drawing.Point(457, 10)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(5, 30)
        Me.Panel153.TabIndex = 43
        '
        'Button42
        '
        Me.Button42.AutoSize = True
        Me.Button42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button42.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.Location = New System.Drawing.Point(462, 10)
        Me.Button42.Name = "Button42"
        Me.Button42.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button42.Size = New System.Drawing.Size(149, 30)
        Me.Button42.TabIndex = 40
        Me.Button42.Text = "Zurück zum Start"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button42.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Label77
        '
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label77.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(0, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(269, 50)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "FolderControl"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Black
        Me.TabPage13.Controls.Add(Me.Panel232)
        Me.TabPage13.Controls.Add(Me.Panel47)
        Me.TabPage13.Controls.Add(Me.Panel164)
        Me.TabPage13.Controls.Add(Me.Label156)
        Me.TabPage13.Controls.Add(Me.Panel167)
        Me.TabPage13.Controls.Add(Me.Panel131)
        Me.TabPage13.ForeColor = System.Drawing.Color.White
        Me.TabPage13.Location = New System.Drawing.Point(4, 9)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "TabPage13"
        '
        'Panel232
        '
        Me.Panel232.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel232.Controls.Add(Me.Button171)
        Me.Panel232.Controls.Add(Me.Button96)
        Me.Panel232.Controls.Add(Me.Button95)
        Me.Panel232.Controls.Add(Me.Button81)
        Me.Panel232.Controls.Add(Me.Label177)
        Me.Panel232.Location = New System.Drawing.Point(665, 323)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(600, 232)
        Me.Panel232.TabIndex = 50
        '
        'Button171
        '
        Me.Button171.ForeColor = System.Drawing.Color.Black
        Me.Button171.Location = New System.Drawing.Point(25, 176)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(157, 23)
        Me.Button171.TabIndex = 33
        Me.Button171.Text = "CHECK MD5"
        Me.Button171.UseVisualStyleBackColor = True
        Me.Button171.Visible = False
        '
        'Button96
        '
        Me.Button96.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button96.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button96.FlatAppearance.BorderSize = 0
        Me.Button96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.White
        Me.Button96.Location = New System.Drawing.Point(430, 144)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(165, 32)
        Me.Button96.TabIndex = 32
        Me.Button96.Text = "Local-Ordner Öffnen"
        Me.Button96.UseVisualStyleBackColor = False
        Me.Button96.Visible = False
        '
        'Button95
        '
        Me.Button95.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button95.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button95.FlatAppearance.BorderSize = 0
        Me.Button95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button95.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.White
        Me.Button95.Location = New System.Drawing.Point(259, 192)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(165, 32)
        Me.Button95.TabIndex = 31
        Me.Button95.Text = "Local Folder Open"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button81.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(430, 192)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(165, 32)
        Me.Button81.TabIndex = 29
        Me.Button81.Text = "Upload Translation"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Label177
        '
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label177.Location = New System.Drawing.Point(0, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Padding = New System.Windows.Forms.Padding(5)
        Me.Label177.Size = New System.Drawing.Size(600, 189)
        Me.Label177.TabIndex = 30
        Me.Label177.Text = resources.GetString("Label177.Text")
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel47.Controls.Add(Me.MetroTextbox57)
        Me.Panel47.Controls.Add(Me.MetroTextbox56)
        Me.Panel47.Controls.Add(Me.Label162)
        Me.Panel47.Controls.Add(Me.MetroTextbox55)
        Me.Panel47.Controls.Add(Me.MetroTextbox32)
        Me.Panel47.Controls.Add(Me.Button69)
        Me.Panel47.Controls.Add(Me.Label167)
        Me.Panel47.Controls.Add(Me.Button60)
        Me.Panel47.Controls.Add(Me.Label168)
        Me.Panel47.Controls.Add(Me.Button65)
        Me.Panel47.Controls.Add(Me.Label169)
        Me.Panel47.Controls.Add(Me.Button68)
        Me.Panel47.Controls.Add(Me.Label171)
        Me.Panel47.Location = New System.Drawing.Point(668, 49)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel47.Size = New System.Drawing.Size(600, 267)
        Me.Panel47.TabIndex = 46
        '
        'MetroTextbox57
        '
        Me.MetroTextbox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox57.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox57.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox57.HideSelection = False
        Me.MetroTextbox57.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox57.Location = New System.Drawing.Point(289, 178)
        Me.MetroTextbox57.Name = "MetroTextbox57"
        Me.MetroTextbox57.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox57.ReadOnly = True
        Me.MetroTextbox57.Size = New System.Drawing.Size(230, 23)
        Me.MetroTextbox57.Style = MetroSuite.Design.Style.Custom
        Me.MetroTextbox57.TabIndex = 42
        '
        'MetroTextbox56
        '
        Me.MetroTextbox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox56.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox56.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox56.HideSelection = False
        Me.MetroTextbox56.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox56.Location = New System.Drawing.Point(64, 178)
        Me.MetroTextbox56.Name = "MetroTextbox56"
        Me.MetroTextbox56.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox56.ReadOnly = True
        Me.MetroTextbox56.Size = New System.Drawing.Size(217, 23)
        Me.MetroTextbox56.Style = MetroSuite.Design.Style.Custom
        Me.MetroTextbox56.TabIndex = 41
        '
        'Label162
        '
        Me.Label162.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label162.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(5, 5)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(590, 19)
        Me.Label162.TabIndex = 47
        Me.Label162.Text = "Pfad Einstellungen"
        '
        'MetroTextbox55
        '
        Me.MetroTextbox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox55.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox55.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox55.HideSelection = False
        Me.MetroTextbox55.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox55.Location = New System.Drawing.Point(289, 67)
        Me.MetroTextbox55.Name = "MetroTextbox55"
        Me.MetroTextbox55.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox55.ReadOnly = True
        Me.MetroTextbox55.Size = New System.Drawing.Size(231, 23)
        Me.MetroTextbox55.Style = MetroSuite.Design.Style.Custom
        Me.MetroTextbox55.TabIndex = 40
        '
        'MetroTextbox32
        '
        Me.MetroTextbox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox32.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox32.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox32.HideSelection = False
        Me.MetroTextbox32.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox32.Location = New System.Drawing.Point(61, 67)
        Me.MetroTextbox32.Name = "MetroTextbox32"
        Me.MetroTextbox32.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox32.ReadOnly = True
        Me.MetroTextbox32.Size = New System.Drawing.Size(220, 23)
        Me.MetroTextbox32.Style = MetroSuite.Design.Style.Custom
        Me.MetroTextbox32.TabIndex = 39
        '
        'Button69
        '
        Me.Button69.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button69.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button69.FlatAppearance.BorderSize = 0
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(401, 206)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(118, 32)
        Me.Button69.TabIndex = 37
        Me.Button69.Text = "Pfad Ändern"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(288, 160)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(87, 15)
        Me.Label167.TabIndex = 38
        Me.Label167.Text = "Log-Datei Pfad"
        '
        'Button60
        '
        Me.Button60.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button60.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(163, 206)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(118, 32)
        Me.Button60.TabIndex = 34
        Me.Button60.Text = "Pfad Ändern"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(61, 160)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(202, 15)
        Me.Label168.TabIndex = 35
        Me.Label168.Text = "Farming Simulator Application (.exe)"
        '
        'Button65
        '
        Me.Button65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button65.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(402, 95)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(118, 32)
        Me.Button65.TabIndex = 31
        Me.Button65.Text = "Pfad Ändern"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(288, 49)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(232, 15)
        Me.Label169.TabIndex = 32
        Me.Label169.Text = "Farming Simulator Installationsverzeichnis"
        '
        'Button68
        '
        Me.Button68.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button68.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(163, 95)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(118, 32)
        Me.Button68.TabIndex = 28
        Me.Button68.Text = "Pfad Ändern"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(59, 49)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(225, 15)
        Me.Label171.TabIndex = 29
        Me.Label171.Text = "Farming Simulator 19 Ordner (MyGames)"
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel164.Controls.Add(Me.Panel215)
        Me.Panel164.Controls.Add(Me.Label155)
        Me.Panel164.Controls.Add(Me.Button13)
        Me.Panel164.Controls.Add(Me.cb_language)
        Me.Panel164.Controls.Add(Me.Label148)
        Me.Panel164.Controls.Add(Me.Label149)
        Me.Panel164.Controls.Add(Me.MetroTextbox54)
        Me.Panel164.Controls.Add(Me.Label147)
        Me.Panel164.Controls.Add(Me.MetroTextbox24)
        Me.Panel164.Controls.Add(Me.Label145)
        Me.Panel164.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel164.Location = New System.Drawing.Point(0, 50)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel164.Size = New System.Drawing.Size(600, 505)
        Me.Panel164.TabIndex = 44
        '
        'Panel215
        '
        Me.Panel215.Controls.Add(Me.MetroSwitch1)
        Me.Panel215.Controls.Add(Me.Label146)
        Me.Panel215.Controls.Add(Me.Label150)
        Me.Panel215.Controls.Add(Me.MetroSwitch2)
        Me.Panel215.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel215.Location = New System.Drawing.Point(5, 24)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Padding = New System.Windows.Forms.Padding(0, 20, 0, 0)
        Me.Panel215.Size = New System.Drawing.Size(143, 476)
        Me.Panel215.TabIndex = 46
        '
        'MetroSwitch1
        '
        Me.MetroSwitch1.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch1.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch1.Checked = True
        Me.MetroSwitch1.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch1.Location = New System.Drawing.Point(45, 106)
        Me.MetroSwitch1.Name = "MetroSwitch1"
        Me.MetroSwitch1.Size = New System.Drawing.Size(47, 23)
        Me.MetroSwitch1.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch1.TabIndex = 3
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(-8, 81)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(158, 15)
        Me.Label146.TabIndex = 2
        Me.Label146.Text = "LS19 Update Check"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label150.Location = New System.Drawing.Point(0, 20)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(143, 15)
        Me.Label150.TabIndex = 8
        Me.Label150.Text = "FS21 Update Check"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroSwitch2
        '
        Me.MetroSwitch2.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch2.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch2.Checked = True
        Me.MetroSwitch2.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch2.Location = New System.Drawing.Point(45, 44)
        Me.MetroSwitch2.Name = "MetroSwitch2"
        Me.MetroSwitch2.Size = New System.Drawing.Size(47, 23)
        Me.MetroSwitch2.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch2.TabIndex = 9
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(418, 449)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(174, 13)
        Me.Label155.TabIndex = 42
        Me.Label155.Text = "Für Vorführungszwecke z.B. Youtube Videos"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(418, 465)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(174, 32)
        Me.Button13.TabIndex = 41
        Me.Button13.Text = "Einrichtungsassistent Starten"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'cb_language
        '
        Me.cb_language.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.cb_language.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.cb_language.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.cb_language.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cb_language.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.cb_language.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cb_language.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_language.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb_language.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cb_language.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.cb_language.FormattingEnabled = True
        Me.cb_language.Location = New System.Drawing.Point(176, 129)
        Me.cb_language.Name = "cb_language"
        Me.cb_language.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.cb_language.Size = New System.Drawing.Size(155, 24)
        Me.cb_language.Style = MetroSuite.Design.Style.Custom
        Me.cb_language.TabIndex = 7
        '
        'Label148
        '
        Me.Label148.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label148.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(5, 5)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(590, 19)
        Me.Label148.TabIndex = 45
        Me.Label148.Text = "Allgemeine Einstellungen"
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(176, 105)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(158, 15)
        Me.Label149.TabIndex = 6
        Me.Label149.Text = "Sprache/Language"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroTextbox54
        '
        Me.MetroTextbox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox54.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox54.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox54.HideSelection = False
        Me.MetroTextbox54.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox54.Location = New System.Drawing.Point(176, 68)
        Me.MetroTextbox54.Name = "MetroTextbox54"
        Me.MetroTextbox54.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox54.Size = New System.Drawing.Size(155, 23)
        Me.MetroTextbox54.Style = MetroSuite.Design.Style.Custom
        Me.MetroTextbox54.TabIndex = 5
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(176, 44)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(158, 15)
        Me.Label147.TabIndex = 4
        Me.Label147.Text = "Benutzername"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroTextbox24
        '
        Me.MetroTextbox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox24.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox24.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox24.HideSelection = False
        Me.MetroTextbox24.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox24.Location = New System.Drawing.Point(176, 189)
        Me.MetroTextbox24.Name = "MetroTextbox24"
        Me.MetroTextbox24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox24.Size = New System.Drawing.Size(155, 23)
        Me.MetroTextbox24.Style = MetroSuite.Design.Style.Custom
        Me.MetroTextbox24.TabIndex = 1
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(176, 164)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(158, 15)
        Me.Label145.TabIndex = 0
        Me.Label145.Text = "Animations Geschwindigkeit"
        '
        'Label156
        '
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label156.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(0, 555)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(1265, 19)
        Me.Label156.TabIndex = 49
        Me.Label156.Text = "Credits (Click)"
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel167.Controls.Add(Me.Panel169)
        Me.Panel167.Controls.Add(Me.Panel168)
        Me.Panel167.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel167.Location = New System.Drawing.Point(0, 574)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel167.Size = New System.Drawing.Size(1265, 133)
        Me.Panel167.TabIndex = 48
        '
        'Panel169
        '
        Me.Panel169.Controls.Add(Me.Label365)
        Me.Panel169.Controls.Add(Me.Label364)
        Me.Panel169.Controls.Add(Me.Label166)
        Me.Panel169.Controls.Add(Me.Label158)
        Me.Panel169.Controls.Add(Me.Label159)
        Me.Panel169.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel169.Location = New System.Drawing.Point(634, 5)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(626, 123)
        Me.Panel169.TabIndex = 1
        '
        'Label365
        '
        Me.Label365.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label365.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label365.Location = New System.Drawing.Point(0, 96)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(626, 24)
        Me.Label365.TabIndex = 3
        Me.Label365.Text = "HoT Community"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label364
        '
        Me.Label364.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label364.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label364.Location = New System.Drawing.Point(0, 72)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(626, 24)
        Me.Label364.TabIndex = 2
        Me.Label364.Text = "Mein Multigaming Clan"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label166.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label166.Location = New System.Drawing.Point(0, 48)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(626, 24)
        Me.Label166.TabIndex = 1
        Me.Label166.Text = "Newtonsoft.Json von James Newton-King"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label158.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label158.Location = New System.Drawing.Point(0, 24)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(626, 24)
        Me.Label158.TabIndex = 1
        Me.Label158.Text = "Danke an Gather für seine MetroSuit"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label159.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label159.Location = New System.Drawing.Point(0, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(626, 24)
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "Ionic.Zip von Dino Chiesa"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel168
        '
        Me.Panel168.Controls.Add(Me.Label157)
        Me.Panel168.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel168.Location = New System.Drawing.Point(5, 5)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(626, 123)
        Me.Panel168.TabIndex = 0
        '
        'Label157
        '
        Me.Label157.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label157.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label157.Location = New System.Drawing.Point(0, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(626, 123)
        Me.Label157.TabIndex = 0
        Me.Label157.Text = "Hauptersteller: Max.M aka ToolMaker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Icon´s und Design: Max.M / Paul.M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code: Max.M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Web-Scripte: Tom.K" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel131
        '
        Me.Panel131.Controls.Add(Me.Panel143)
        Me.Panel131.Controls.Add(Me.Label25)
        Me.Panel131.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel131.Location = New System.Drawing.Point(0, 0)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(1265, 50)
        Me.Panel131.TabIndex = 42
        '
        'Panel143
        '
        Me.Panel143.Controls.Add(Me.Button61)
        Me.Panel143.Controls.Add(Me.Panel186)
        Me.Panel143.Controls.Add(Me.Button16)
        Me.Panel143.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel143.Location = New System.Drawing.Point(303, 0)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel143.Size = New System.Drawing.Size(962, 50)
        Me.Panel143.TabIndex = 45
        '
        'Button61
        '
        Me.Button61.AutoSize = True
        Me.Button61.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button61.BackColor = System.Drawing.Color.LimeGreen
        Me.Button61.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.White
        Me.Button61.Image = CType(resources.GetObject("Button61.Image"), System.Drawing.Image)
        Me.Button61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button61.Location = New System.Drawing.Point(689, 10)
        Me.Button61.Name = "Button61"
        Me.Button61.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button61.Size = New System.Drawing.Size(109, 30)
        Me.Button61.TabIndex = 43
        Me.Button61.Text = "Speichern"
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button61.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Panel186
        '
        Me.Panel186.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel186.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel186.Location = New System.Drawing.Point(798, 10)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(5, 30)
        Me.Panel186.TabIndex = 44
        '
        'Button16
        '
        Me.Button16.AutoSize = True
        Me.Button16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(803, 10)
        Me.Button16.Name = "Button16"
        Me.Button16.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button16.Size = New System.Drawing.Size(149, 30)
        Me.Button16.TabIndex = 40
        Me.Button16.Text = "Zurück zum Start"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(269, 50)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Einstellungen"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.Black
        Me.TabPage14.Controls.Add(Me.Panel180)
        Me.TabPage14.Controls.Add(Me.Label161)
        Me.TabPage14.Controls.Add(Me.Panel170)
        Me.TabPage14.ForeColor = System.Drawing.Color.White
        Me.TabPage14.Location = New System.Drawing.Point(4, 9)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage14.TabIndex = 11
        Me.TabPage14.Text = "TabPage14"
        '
        'Panel180
        '
        Me.Panel180.Controls.Add(Me.Panel233)
        Me.Panel180.Controls.Add(Me.ListView4)
        Me.Panel180.Controls.Add(Me.Panel172)
        Me.Panel180.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel180.Location = New System.Drawing.Point(0, 76)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel180.Size = New System.Drawing.Size(1265, 588)
        Me.Panel180.TabIndex = 47
        '
        'Panel233
        '
        Me.Panel233.Controls.Add(Me.Button83)
        Me.Panel233.Controls.Add(Me.Panel182)
        Me.Panel233.Controls.Add(Me.Button58)
        Me.Panel233.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel233.Location = New System.Drawing.Point(10, 510)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Padding = New System.Windows.Forms.Padding(0, 5, 9, 5)
        Me.Panel233.Size = New System.Drawing.Size(1245, 38)
        Me.Panel233.TabIndex = 46
        '
        'Button83
        '
        Me.Button83.AutoSize = True
        Me.Button83.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button83.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button83.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button83.FlatAppearance.BorderSize = 0
        Me.Button83.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button83.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button83.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.ForeColor = System.Drawing.Color.White
        Me.Button83.Image = CType(resources.GetObject("Button83.Image"), System.Drawing.Image)
        Me.Button83.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button83.Location = New System.Drawing.Point(960, 5)
        Me.Button83.Name = "Button83"
        Me.Button83.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button83.Size = New System.Drawing.Size(144, 28)
        Me.Button83.TabIndex = 49
        Me.Button83.Text = "Bericht Erstellen"
        Me.Button83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button83.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Panel182
        '
        Me.Panel182.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel182.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel182.Location = New System.Drawing.Point(1104, 5)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(5, 28)
        Me.Panel182.TabIndex = 46
        '
        'Button58
        '
        Me.Button58.AutoSize = True
        Me.Button58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button58.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button58.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.White
        Me.Button58.Image = CType(resources.GetObject("Button58.Image"), System.Drawing.Image)
        Me.Button58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button58.Location = New System.Drawing.Point(1109, 5)
        Me.Button58.Name = "Button58"
        Me.Button58.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button58.Size = New System.Drawing.Size(127, 28)
        Me.Button58.TabIndex = 47
        Me.Button58.Text = "Log Löschen"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button58.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button58.UseVisualStyleBackColor = False
        '
        'ListView4
        '
        Me.ListView4.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ListView4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11})
        Me.ListView4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView4.ForeColor = System.Drawing.Color.White
        Me.ListView4.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView4.HideSelection = False
        Me.ListView4.Location = New System.Drawing.Point(10, 57)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(1245, 453)
        Me.ListView4.TabIndex = 44
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Log"
        Me.ColumnHeader11.Width = 1226
        '
        'Panel172
        '
        Me.Panel172.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Panel172.Controls.Add(Me.Button62)
        Me.Panel172.Controls.Add(Me.Panel173)
        Me.Panel172.Controls.Add(Me.Panel174)
        Me.Panel172.Controls.Add(Me.Button63)
        Me.Panel172.Controls.Add(Me.Button64)
        Me.Panel172.Controls.Add(Me.Panel176)
        Me.Panel172.Controls.Add(Me.Button66)
        Me.Panel172.Controls.Add(Me.Button70)
        Me.Panel172.Controls.Add(Me.Panel178)
        Me.Panel172.Controls.Add(Me.Label170)
        Me.Panel172.Controls.Add(Me.Button71)
        Me.Panel172.Controls.Add(Me.Button72)
        Me.Panel172.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel172.Location = New System.Drawing.Point(10, 10)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel172.Size = New System.Drawing.Size(1245, 47)
        Me.Panel172.TabIndex = 45
        '
        'Button62
        '
        Me.Button62.AutoEllipsis = True
        Me.Button62.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button62.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button62.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(694, 10)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(39, 27)
        Me.Button62.TabIndex = 39
        Me.Button62.Text = "0"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel173.Controls.Add(Me.Button74)
        Me.Panel173.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel173.Location = New System.Drawing.Point(733, 10)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel173.Size = New System.Drawing.Size(112, 27)
        Me.Panel173.TabIndex = 38
        '
        'Button74
        '
        Me.Button74.AutoEllipsis = True
        Me.Button74.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button74.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button74.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button74.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Location = New System.Drawing.Point(0, 1)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(111, 25)
        Me.Button74.TabIndex = 36
        Me.Button74.Text = "Total"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Panel174
        '
        Me.Panel174.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel174.Controls.Add(Me.Panel175)
        Me.Panel174.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel174.Location = New System.Drawing.Point(845, 10)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel174.Size = New System.Drawing.Size(23, 27)
        Me.Panel174.TabIndex = 37
        '
        'Panel175
        '
        Me.Panel175.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel175.Location = New System.Drawing.Point(11, 0)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(1, 27)
        Me.Panel175.TabIndex = 11
        '
        'Button63
        '
        Me.Button63.AutoEllipsis = True
        Me.Button63.BackColor = System.Drawing.Color.LimeGreen
        Me.Button63.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button63.FlatAppearance.BorderColor = System.Drawing.Color.LimeGreen
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(868, 10)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(39, 27)
        Me.Button63.TabIndex = 34
        Me.Button63.Text = "0"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.AutoEllipsis = True
        Me.Button64.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button64.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button64.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button64.FlatAppearance.BorderColor = System.Drawing.Color.LimeGreen
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Location = New System.Drawing.Point(907, 10)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(68, 27)
        Me.Button64.TabIndex = 35
        Me.Button64.Text = "Ok"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Panel176
        '
        Me.Panel176.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel176.Controls.Add(Me.Panel177)
        Me.Panel176.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel176.Location = New System.Drawing.Point(975, 10)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel176.Size = New System.Drawing.Size(23, 27)
        Me.Panel176.TabIndex = 33
        '
        'Panel177
        '
        Me.Panel177.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel177.Location = New System.Drawing.Point(11, 0)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(1, 27)
        Me.Panel177.TabIndex = 11
        '
        'Button66
        '
        Me.Button66.AutoEllipsis = True
        Me.Button66.BackColor = System.Drawing.Color.DarkOrange
        Me.Button66.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button66.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(998, 10)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(39, 27)
        Me.Button66.TabIndex = 31
        Me.Button66.Text = "0"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.AutoEllipsis = True
        Me.Button70.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button70.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button70.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button70.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Location = New System.Drawing.Point(1037, 10)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(68, 27)
        Me.Button70.TabIndex = 32
        Me.Button70.Text = "Warnung"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Panel178
        '
        Me.Panel178.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel178.Controls.Add(Me.Panel179)
        Me.Panel178.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel178.Location = New System.Drawing.Point(1105, 10)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel178.Size = New System.Drawing.Size(23, 27)
        Me.Panel178.TabIndex = 30
        '
        'Panel179
        '
        Me.Panel179.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel179.Location = New System.Drawing.Point(11, 0)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(1, 27)
        Me.Panel179.TabIndex = 11
        '
        'Label170
        '
        Me.Label170.AutoEllipsis = True
        Me.Label170.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label170.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(10, 10)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(158, 27)
        Me.Label170.TabIndex = 2
        Me.Label170.Text = "Bezeichnungen"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button71
        '
        Me.Button71.AutoEllipsis = True
        Me.Button71.BackColor = System.Drawing.Color.IndianRed
        Me.Button71.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button71.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(1128, 10)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(39, 27)
        Me.Button71.TabIndex = 0
        Me.Button71.Text = "0"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.AutoEllipsis = True
        Me.Button72.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button72.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button72.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button72.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Location = New System.Drawing.Point(1167, 10)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(68, 27)
        Me.Button72.TabIndex = 3
        Me.Button72.Text = "Fehler"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Label161
        '
        Me.Label161.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label161.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(0, 50)
        Me.Label161.Name = "Label161"
        Me.Label161.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Label161.Size = New System.Drawing.Size(1265, 26)
        Me.Label161.TabIndex = 46
        Me.Label161.Text = "Doppelklicke auf einen Log-Eintrag um eine Mögliche Lösung angezeigt zu bekommen."
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Panel170
        '
        Me.Panel170.Controls.Add(Me.Panel171)
        Me.Panel170.Controls.Add(Me.Label160)
        Me.Panel170.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel170.Location = New System.Drawing.Point(0, 0)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(1265, 50)
        Me.Panel170.TabIndex = 43
        '
        'Panel171
        '
        Me.Panel171.Controls.Add(Me.Button57)
        Me.Panel171.Controls.Add(Me.Panel181)
        Me.Panel171.Controls.Add(Me.Button51)
        Me.Panel171.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel171.Location = New System.Drawing.Point(303, 0)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel171.Size = New System.Drawing.Size(962, 50)
        Me.Panel171.TabIndex = 45
        '
        'Button57
        '
        Me.Button57.AutoSize = True
        Me.Button57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button57.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button57.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button57.FlatAppearance.BorderSize = 0
        Me.Button57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.White
        Me.Button57.Image = CType(resources.GetObject("Button57.Image"), System.Drawing.Image)
        Me.Button57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button57.Location = New System.Drawing.Point(668, 10)
        Me.Button57.Name = "Button57"
        Me.Button57.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button57.Size = New System.Drawing.Size(130, 30)
        Me.Button57.TabIndex = 45
        Me.Button57.Text = "Log Auslesen"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button57.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Panel181
        '
        Me.Panel181.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel181.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel181.Location = New System.Drawing.Point(798, 10)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(5, 30)
        Me.Panel181.TabIndex = 44
        '
        'Button51
        '
        Me.Button51.AutoSize = True
        Me.Button51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button51.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button51.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.White
        Me.Button51.Image = CType(resources.GetObject("Button51.Image"), System.Drawing.Image)
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.Location = New System.Drawing.Point(803, 10)
        Me.Button51.Name = "Button51"
        Me.Button51.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button51.Size = New System.Drawing.Size(149, 30)
        Me.Button51.TabIndex = 40
        Me.Button51.Text = "Zurück zum Start"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button51.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Label160
        '
        Me.Label160.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label160.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(0, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(269, 50)
        Me.Label160.TabIndex = 9
        Me.Label160.Text = "StudioLog"
    End Sub

End Class
