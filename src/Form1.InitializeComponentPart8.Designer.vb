Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel92.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel92.Location = New System.Drawing.Point(833, 0)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel92.Size = New System.Drawing.Size(432, 50)
        Me.Panel92.TabIndex = 44
        '
        'Button27
        '
        Me.Button27.AutoSize = True
        Me.Button27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button27.BackColor = System.Drawing.Color.LimeGreen
        Me.Button27.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Image = CType(resources.GetObject("Button27.Image"), System.Drawing.Image)
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.Location = New System.Drawing.Point(183, 10)
        Me.Button27.Name = "Button27"
        Me.Button27.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button27.Size = New System.Drawing.Size(85, 30)
        Me.Button27.TabIndex = 41
        Me.Button27.Text = "Fertig"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel93.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel93.Location = New System.Drawing.Point(268, 10)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(5, 30)
        Me.Panel93.TabIndex = 42
        '
        'Button33
        '
        Me.Button33.AutoSize = True
        Me.Button33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button33.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Image = CType(resources.GetObject("Button33.Image"), System.Drawing.Image)
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.Location = New System.Drawing.Point(273, 10)
        Me.Button33.Name = "Button33"
        Me.Button33.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button33.Size = New System.Drawing.Size(149, 30)
        Me.Button33.TabIndex = 40
        Me.Button33.Text = "Zurück zum Start"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button33.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(0, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(269, 50)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "SavegameStudio"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.PictureBox16)
        Me.TabPage8.Controls.Add(Me.ListView6)
        Me.TabPage8.Controls.Add(Me.Button30)
        Me.TabPage8.Controls.Add(Me.Panel101)
        Me.TabPage8.Controls.Add(Me.Panel77)
        Me.TabPage8.Controls.Add(Me.Panel76)
        Me.TabPage8.Controls.Add(Me.Panel98)
        Me.TabPage8.ForeColor = System.Drawing.Color.White
        Me.TabPage8.Location = New System.Drawing.Point(4, 9)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(980, 641)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(283, 55)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox16.TabIndex = 15
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'ListView6
        '
        Me.ListView6.BackColor = System.Drawing.Color.Black
        Me.ListView6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView6.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader15, Me.ColumnHeader16})
        Me.ListView6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView6.ForeColor = System.Drawing.Color.White
        Me.ListView6.HideSelection = False
        Me.ListView6.Location = New System.Drawing.Point(0, 346)
        Me.ListView6.Name = "ListView6"
        Me.ListView6.Size = New System.Drawing.Size(1265, 245)
        Me.ListView6.TabIndex = 110
        Me.ListView6.UseCompatibleStateImageBehavior = False
        Me.ListView6.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Status"
        Me.ColumnHeader15.Width = 137
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Aktion"
        Me.ColumnHeader16.Width = 1127
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.Location = New System.Drawing.Point(987, 650)
        Me.Button30.Name = "Button30"
        Me.Button30.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button30.Size = New System.Drawing.Size(268, 44)
        Me.Button30.TabIndex = 109
        Me.Button30.TabStop = False
        Me.Button30.Text = "UMZUG STARTEN"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Panel101
        '
        Me.Panel101.Controls.Add(Me.Label211)
        Me.Panel101.Controls.Add(Me.MetroSwitch8)
        Me.Panel101.Controls.Add(Me.MetroChecker24)
        Me.Panel101.Controls.Add(Me.Label209)
        Me.Panel101.Controls.Add(Me.MetroSwitch7)
        Me.Panel101.Controls.Add(Me.MetroChecker23)
        Me.Panel101.Controls.Add(Me.Label139)
        Me.Panel101.Controls.Add(Me.MetroSwitch6)
        Me.Panel101.Controls.Add(Me.Label67)
        Me.Panel101.Controls.Add(Me.MetroSwitch5)
        Me.Panel101.Controls.Add(Me.Label66)
        Me.Panel101.Controls.Add(Me.MetroSwitch4)
        Me.Panel101.Controls.Add(Me.Label65)
        Me.Panel101.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel101.Location = New System.Drawing.Point(0, 145)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(1265, 201)
        Me.Panel101.TabIndex = 68
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(173, 94)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(93, 15)
        Me.Label211.TabIndex = 16
        Me.Label211.Text = "Backup Erstellen"
        '
        'MetroSwitch8
        '
        Me.MetroSwitch8.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch8.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch8.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch8.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch8.Location = New System.Drawing.Point(176, 112)
        Me.MetroSwitch8.Name = "MetroSwitch8"
        Me.MetroSwitch8.Size = New System.Drawing.Size(55, 23)
        Me.MetroSwitch8.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch8.TabIndex = 15
        '
        'MetroChecker24
        '
        Me.MetroChecker24.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker24.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker24.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker24.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker24.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker24.Location = New System.Drawing.Point(76, 112)
        Me.MetroChecker24.Name = "MetroChecker24"
        Me.MetroChecker24.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker24.Size = New System.Drawing.Size(73, 14)
        Me.MetroChecker24.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker24.TabIndex = 14
        Me.MetroChecker24.Text = "Gutschrift"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(173, 39)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(120, 15)
        Me.Label209.TabIndex = 9
        Me.Label209.Text = "Gelände Transferieren"
        '
        'MetroSwitch7
        '
        Me.MetroSwitch7.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch7.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch7.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch7.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch7.Location = New System.Drawing.Point(176, 57)
        Me.MetroSwitch7.Name = "MetroSwitch7"
        Me.MetroSwitch7.Size = New System.Drawing.Size(55, 23)
        Me.MetroSwitch7.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch7.TabIndex = 8
        '
        'MetroChecker23
        '
        Me.MetroChecker23.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker23.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker23.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker23.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker23.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker23.Location = New System.Drawing.Point(76, 59)
        Me.MetroChecker23.Name = "MetroChecker23"
        Me.MetroChecker23.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker23.Size = New System.Drawing.Size(73, 14)
        Me.MetroChecker23.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker23.TabIndex = 7
        Me.MetroChecker23.Text = "Gutschrift"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(15, 91)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(118, 15)
        Me.Label139.TabIndex = 6
        Me.Label139.Text = "Objekte Transferieren"
        '
        'MetroSwitch6
        '
        Me.MetroSwitch6.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch6.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch6.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch6.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch6.Location = New System.Drawing.Point(18, 109)
        Me.MetroSwitch6.Name = "MetroSwitch6"
        Me.MetroSwitch6.Size = New System.Drawing.Size(55, 23)
        Me.MetroSwitch6.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch6.TabIndex = 5
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(15, 141)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(95, 15)
        Me.Label67.TabIndex = 4
        Me.Label67.Text = "Geld Überweisen"
        '
        'MetroSwitch5
        '
        Me.MetroSwitch5.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch5.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch5.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch5.Location = New System.Drawing.Point(18, 159)
        Me.MetroSwitch5.Name = "MetroSwitch5"
        Me.MetroSwitch5.Size = New System.Drawing.Size(55, 23)
        Me.MetroSwitch5.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch5.TabIndex = 3
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(15, 39)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(134, 15)
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "Fahrzeuge Transferieren "
        '
        'MetroSwitch4
        '
        Me.MetroSwitch4.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch4.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch4.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch4.Location = New System.Drawing.Point(18, 57)
        Me.MetroSwitch4.Name = "MetroSwitch4"
        Me.MetroSwitch4.Size = New System.Drawing.Size(55, 23)
        Me.MetroSwitch4.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch4.TabIndex = 1
        '
        'Label65
        '
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label65.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(1265, 26)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "Wähle den Inhalt der Umziehen soll"
        '
        'Panel77
        '
        Me.Panel77.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel77.Location = New System.Drawing.Point(0, 120)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(1265, 25)
        Me.Panel77.TabIndex = 67
        '
        'Panel76
        '
        Me.Panel76.Controls.Add(Me.Label63)
        Me.Panel76.Controls.Add(Me.PictureBox13)
        Me.Panel76.Controls.Add(Me.Label64)
        Me.Panel76.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel76.Location = New System.Drawing.Point(0, 50)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(1265, 70)
        Me.Panel76.TabIndex = 66
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(64, 41)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(351, 20)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Ziehe mit deinem Savegame in eine neuere Version."
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox13.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(58, 70)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(64, 10)
        Me.Label64.Name = "Label64"
        Me.Label64.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label64.Size = New System.Drawing.Size(133, 31)
        Me.Label64.TabIndex = 38
        Me.Label64.Text = "SavegameSwitch"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel98
        '
        Me.Panel98.Controls.Add(Me.Panel99)
        Me.Panel98.Controls.Add(Me.Label62)
        Me.Panel98.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel98.Location = New System.Drawing.Point(0, 0)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(1265, 50)
        Me.Panel98.TabIndex = 47
        '
        'Panel99
        '
        Me.Panel99.Controls.Add(Me.Button34)
        Me.Panel99.Controls.Add(Me.Panel100)
        Me.Panel99.Controls.Add(Me.Button35)
        Me.Panel99.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel99.Location = New System.Drawing.Point(833, 0)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel99.Size = New System.Drawing.Size(432, 50)
        Me.Panel99.TabIndex = 44
        '
        'Button34
        '
        Me.Button34.AutoSize = True
        Me.Button34.BackColor = System.Drawing.Color.LimeGreen
        Me.Button34.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Image = CType(resources.GetObject("Button34.Image"), System.Drawing.Image)
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.Location = New System.Drawing.Point(174, 10)
        Me.Button34.Name = "Button34"
        Me.Button34.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button34.Size = New System.Drawing.Size(87, 30)
        Me.Button34.TabIndex = 41
        Me.Button34.Text = "Fertig"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel100.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel100.Location = New System.Drawing.Point(261, 10)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(5, 30)
        Me.Panel100.TabIndex = 42
        '
        'Button35
        '
        Me.Button35.AutoSize = True
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button35.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Image = CType(resources.GetObject("Button35.Image"), System.Drawing.Image)
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.Location = New System.Drawing.Point(266, 10)
        Me.Button35.Name = "Button35"
        Me.Button35.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button35.Size = New System.Drawing.Size(156, 30)
        Me.Button35.TabIndex = 40
        Me.Button35.Text = "Zurück zum Start"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Label62
        '
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label62.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(0, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(269, 50)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "SavegameStudio"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.Controls.Add(Me.Panel108)
        Me.TabPage9.Controls.Add(Me.Panel104)
        Me.TabPage9.ForeColor = System.Drawing.Color.White
        Me.TabPage9.Location = New System.Drawing.Point(4, 9)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        '
        'Panel108
        '
        Me.Panel108.AutoScroll = True
        Me.Panel108.Controls.Add(Me.Panel109)
        Me.Panel108.Controls.Add(Me.Panel121)
        Me.Panel108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel108.Location = New System.Drawing.Point(0, 50)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(1265, 657)
        Me.Panel108.TabIndex = 49
        '
        'Panel109
        '
        Me.Panel109.Controls.Add(Me.Panel128)
        Me.Panel109.Controls.Add(Me.Panel152)
        Me.Panel109.Controls.Add(Me.ListView3)
        Me.Panel109.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel109.Location = New System.Drawing.Point(0, 36)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(1265, 591)
        Me.Panel109.TabIndex = 2
        '
        'Panel128
        '
        Me.Panel128.Controls.Add(Me.Button47)
        Me.Panel128.Controls.Add(Me.Panel129)
        Me.Panel128.Controls.Add(Me.Button50)
        Me.Panel128.Controls.Add(Me.Panel124)
        Me.Panel128.Controls.Add(Me.Button23)
        Me.Panel128.Controls.Add(Me.Button52)
        Me.Panel128.Controls.Add(Me.Panel132)
        Me.Panel128.Controls.Add(Me.Button53)
        Me.Panel128.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel128.Location = New System.Drawing.Point(0, 526)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(1265, 30)
        Me.Panel128.TabIndex = 106
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button47.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.White
        Me.Button47.Image = CType(resources.GetObject("Button47.Image"), System.Drawing.Image)
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button47.Location = New System.Drawing.Point(478, 0)
        Me.Button47.Name = "Button47"
        Me.Button47.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button47.Size = New System.Drawing.Size(134, 30)
        Me.Button47.TabIndex = 53
        Me.Button47.Text = "Mod Details"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel129.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel129.Location = New System.Drawing.Point(473, 0)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(5, 30)
        Me.Panel129.TabIndex = 52
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button50.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.Image = CType(resources.GetObject("Button50.Image"), System.Drawing.Image)
        Me.Button50.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.Location = New System.Drawing.Point(317, 0)
        Me.Button50.Name = "Button50"
        Me.Button50.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button50.Size = New System.Drawing.Size(156, 30)
        Me.Button50.TabIndex = 48
        Me.Button50.Text = "Mod Bearbeiten"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Panel124
        '
        Me.Panel124.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel124.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel124.Location = New System.Drawing.Point(312, 0)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(5, 30)
        Me.Panel124.TabIndex = 55
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button23.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Image = CType(resources.GetObject("Button23.Image"), System.Drawing.Image)
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.Location = New System.Drawing.Point(150, 0)
        Me.Button23.Name = "Button23"
        Me.Button23.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button23.Size = New System.Drawing.Size(162, 30)
        Me.Button23.TabIndex = 54
        Me.Button23.Text = "Mod Deaktivieren"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button52.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.White
        Me.Button52.Image = CType(resources.GetObject("Button52.Image"), System.Drawing.Image)
        Me.Button52.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.Location = New System.Drawing.Point(1100, 0)
        Me.Button52.Name = "Button52"
        Me.Button52.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button52.Size = New System.Drawing.Size(165, 30)
        Me.Button52.TabIndex = 44
        Me.Button52.Text = "Mod Entfernen"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel132.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel132.Location = New System.Drawing.Point(145, 0)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(5, 30)
        Me.Panel132.TabIndex = 51
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button53.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Image = CType(resources.GetObject("Button53.Image"), System.Drawing.Image)
        Me.Button53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.Location = New System.Drawing.Point(0, 0)
        Me.Button53.Name = "Button53"
        Me.Button53.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button53.Size = New System.Drawing.Size(145, 30)
        Me.Button53.TabIndex = 47
        Me.Button53.Text = "Mod Aktivieren"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Panel152
        '
        Me.Panel152.Controls.Add(Me.Label141)
        Me.Panel152.Controls.Add(Me.Label142)
        Me.Panel152.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel152.Location = New System.Drawing.Point(0, 505)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(1265, 21)
        Me.Panel152.TabIndex = 110
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label141.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(99, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Padding = New System.Windows.Forms.Padding(2)
        Me.Label141.Size = New System.Drawing.Size(4, 19)
        Me.Label141.TabIndex = 1
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label142.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(0, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Padding = New System.Windows.Forms.Padding(2)
        Me.Label142.Size = New System.Drawing.Size(99, 19)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "Aktiver Ordner:"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ListView3
        '
        Me.ListView3.BackColor = System.Drawing.Color.Black
        Me.ListView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView3.ForeColor = System.Drawing.Color.White
        Me.ListView3.HideSelection = False
        Me.ListView3.Location = New System.Drawing.Point(0, 0)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(1265, 505)
        Me.ListView3.TabIndex = 107
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Status"
        Me.ColumnHeader8.Width = 92
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Name"
        Me.ColumnHeader9.Width = 255
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Pfad"
        Me.ColumnHeader10.Width = 895
        '
        'Panel121
        '
        Me.Panel121.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel121.Location = New System.Drawing.Point(0, 0)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(1265, 36)
        Me.Panel121.TabIndex = 3
        '
        'Panel104
        '
        Me.Panel104.Controls.Add(Me.Panel105)
        Me.Panel104.Controls.Add(Me.Label70)
        Me.Panel104.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel104.Location = New System.Drawing.Point(0, 0)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(1265, 50)
        Me.Panel104.TabIndex = 48
        '
        'Panel105
        '
        Me.Panel105.Controls.Add(Me.Button39)
        Me.Panel105.Controls.Add(Me.Panel130)
        Me.Panel105.Controls.Add(Me.Button24)
        Me.Panel105.Controls.Add(Me.Panel123)
        Me.Panel105.Controls.Add(Me.Button37)
        Me.Panel105.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel105.Location = New System.Drawing.Point(644, 0)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel105.Size = New System.Drawing.Size(621, 50)
        Me.Panel105.TabIndex = 44
        '
        'Button39
        '
        Me.Button39.AutoSize = True
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button39.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.Location = New System.Drawing.Point(78, 10)
        Me.Button39.Name = "Button39"
        Me.Button39.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button39.Size = New System.Drawing.Size(156, 30)
        Me.Button39.TabIndex = 46
        Me.Button39.Text = "Mods Laden"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button39.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Panel130
        '
        Me.Panel130.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel130.Location = New System.Drawing.Point(234, 10)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(5, 30)
        Me.Panel130.TabIndex = 45
        '
        'Button24
        '
        Me.Button24.AutoSize = True
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button24.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.Location = New System.Drawing.Point(239, 10)
        Me.Button24.Name = "Button24"
        Me.Button24.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button24.Size = New System.Drawing.Size(211, 30)
        Me.Button24.TabIndex = 42
        Me.Button24.Text = "Zur Ordner Verwaltung"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button24.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Panel123
        '
        Me.Panel123.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel123.Location = New System.Drawing.Point(450, 10)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(5, 30)
        Me.Panel123.TabIndex = 43
        '
        'Button37
        '
        Me.Button37.AutoSize = True
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button37.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.Location = New System.Drawing.Point(455, 10)
        Me.Button37.Name = "Button37"
        Me.Button37.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button37.Size = New System.Drawing.Size(156, 30)
        Me.Button37.TabIndex = 40
        Me.Button37.Text = "Zurück zum Start"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label70.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(0, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(269, 50)
        Me.Label70.TabIndex = 9
        Me.Label70.Text = "ModControl"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Black
        Me.TabPage12.Controls.Add(Me.ListBox3)
        Me.TabPage12.Controls.Add(Me.Label193)
        Me.TabPage12.Controls.Add(Me.Label189)
        Me.TabPage12.Controls.Add(Me.ListBox2)
        Me.TabPage12.Controls.Add(Me.ListBox1)
        Me.TabPage12.Controls.Add(Me.WebBrowser1)
        Me.TabPage12.Controls.Add(Me.Panel154)
        Me.TabPage12.Controls.Add(Me.Panel159)
        Me.TabPage12.Controls.Add(Me.ListView2)
        Me.TabPage12.Controls.Add(Me.Panel125)
        Me.TabPage12.Controls.Add(Me.Panel126)
        Me.TabPage12.ForeColor = System.Drawing.Color.White
        Me.TabPage12.Location = New System.Drawing.Point(4, 9)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage12.TabIndex = 9
        Me.TabPage12.Text = "TabPage12"
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(1137, 382)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(52, 49)
        Me.ListBox3.TabIndex = 115
        Me.ListBox3.Visible = False
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(941, 440)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(53, 15)
        Me.Label193.TabIndex = 114
        Me.Label193.Text = "Label193"
        Me.Label193.Visible = False
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(981, 349)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(53, 15)
        Me.Label189.TabIndex = 113
        Me.Label189.Text = "Label189"
        Me.Label189.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(944, 458)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(113, 64)
        Me.ListBox2.TabIndex = 112
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(984, 367)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(95, 64)
        Me.ListBox1.TabIndex = 111
        Me.ListBox1.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(1070, 452)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(149, 83)
        Me.WebBrowser1.TabIndex = 110
        Me.WebBrowser1.Url = New System.Uri("http://203.0.113.10:8085/", System.UriKind.Absolute)
        Me.WebBrowser1.Visible = False
        '
        'Panel154
        '
        Me.Panel154.Controls.Add(Me.Button43)
        Me.Panel154.Controls.Add(Me.Panel155)
        Me.Panel154.Controls.Add(Me.Button44)
        Me.Panel154.Controls.Add(Me.Panel156)
        Me.Panel154.Controls.Add(Me.Button45)
        Me.Panel154.Controls.Add(Me.Button54)
        Me.Panel154.Controls.Add(Me.Panel157)
        Me.Panel154.Controls.Add(Me.Button55)
        Me.Panel154.Controls.Add(Me.Panel158)
        Me.Panel154.Controls.Add(Me.Button56)
        Me.Panel154.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel154.Location = New System.Drawing.Point(0, 612)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(1265, 30)
        Me.Panel154.TabIndex = 107
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button43.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.White
        Me.Button43.Image = CType(resources.GetObject("Button43.Image"), System.Drawing.Image)
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.Location = New System.Drawing.Point(475, 0)
        Me.Button43.Name = "Button43"
        Me.Button43.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button43.Size = New System.Drawing.Size(146, 30)
        Me.Button43.TabIndex = 53
        Me.Button43.Text = "Ordner Details"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel155.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel155.Location = New System.Drawing.Point(470, 0)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(5, 30)
        Me.Panel155.TabIndex = 52
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button44.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.Image = CType(resources.GetObject("Button44.Image"), System.Drawing.Image)
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.Location = New System.Drawing.Point(297, 0)
        Me.Button44.Name = "Button44"
        Me.Button44.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button44.Size = New System.Drawing.Size(173, 30)
        Me.Button44.TabIndex = 49
        Me.Button44.Text = "Server Downloaden"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel156.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel156.Location = New System.Drawing.Point(292, 0)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(5, 30)
        Me.Panel156.TabIndex = 50
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button45.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.White
        Me.Button45.Image = CType(resources.GetObject("Button45.Image"), System.Drawing.Image)
        Me.Button45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.Location = New System.Drawing.Point(136, 0)
        Me.Button45.Name = "Button45"
        Me.Button45.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button45.Size = New System.Drawing.Size(156, 30)
        Me.Button45.TabIndex = 48
        Me.Button45.Text = "Ordner Öffnen"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button54.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.Image = CType(resources.GetObject("Button54.Image"), System.Drawing.Image)
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.Location = New System.Drawing.Point(924, 0)
        Me.Button54.Name = "Button54"
        Me.Button54.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button54.Size = New System.Drawing.Size(171, 30)
        Me.Button54.TabIndex = 46
        Me.Button54.Text = "Eintrag Hinzufügen"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel157.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel157.Location = New System.Drawing.Point(1095, 0)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(5, 30)
        Me.Panel157.TabIndex = 45
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button55.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Image = CType(resources.GetObject("Button55.Image"), System.Drawing.Image)
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.Location = New System.Drawing.Point(1100, 0)
        Me.Button55.Name = "Button55"
        Me.Button55.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button55.Size = New System.Drawing.Size(165, 30)
        Me.Button55.TabIndex = 44
        Me.Button55.Text = "Eintrag Entfernen"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel158.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel158.Location = New System.Drawing.Point(131, 0)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(5, 30)
        Me.Panel158.TabIndex = 51
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button56.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.Image = CType(resources.GetObject("Button56.Image"), System.Drawing.Image)
        Me.Button56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button56.Location = New System.Drawing.Point(0, 0)
        Me.Button56.Name = "Button56"
        Me.Button56.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button56.Size = New System.Drawing.Size(131, 30)
        Me.Button56.TabIndex = 47
        Me.Button56.Text = "Aktiv Setzen"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Panel159
        '
        Me.Panel159.Controls.Add(Me.Label140)
        Me.Panel159.Controls.Add(Me.Label83)
        Me.Panel159.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel159.Location = New System.Drawing.Point(0, 591)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(1265, 21)
        Me.Panel159.TabIndex = 109
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label140.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(99, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Padding = New System.Windows.Forms.Padding(2)
        Me.Label140.Size = New System.Drawing.Size(4, 19)
        Me.Label140.TabIndex = 1
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Padding = New System.Windows.Forms.Padding(2)
        Me.Label83.Size = New System.Drawing.Size(99, 19)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Aktiver Ordner:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ListView2
        '
        Me.ListView2.BackColor = System.Drawing.Color.Black
        Me.ListView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader12})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(0, 86)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(1265, 505)
        Me.ListView2.TabIndex = 108
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 141
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Pfad"
        Me.ColumnHeader3.Width = 442
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Server-Adresse"
        Me.ColumnHeader5.Width = 293
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Benutzername"
        Me.ColumnHeader6.Width = 90
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Passwort"
        Me.ColumnHeader7.Width = 81
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Code"
        Me.ColumnHeader12.Width = 215
        '
        'Panel125
        '
        Me.Panel125.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel125.Location = New System.Drawing.Point(0, 50)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(1265, 36)
        Me.Panel125.TabIndex = 49
        '
        'Panel126
        '
        Me.Panel126.Controls.Add(Me.Panel127)
        Me.Panel126.Controls.Add(Me.Label77)
        Me.Panel126.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel126.Location = New System.Drawing.Point(0, 0)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(1265, 50)
        Me.Panel126.TabIndex = 51
        '
        'Panel127
        '
        Me.Panel127.Controls.Add(Me.Button40)
        Me.Panel127.Controls.Add(Me.Panel153)
        Me.Panel127.Controls.Add(Me.Button42)
        Me.Panel127.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel127.Location = New System.Drawing.Point(644, 0)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel127.Size = New System.Drawing.Size(621, 50)
        Me.Panel127.TabIndex = 44
        '
        'Button40
        '
        Me.Button40.AutoSize = True
        Me.Button40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button40.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
