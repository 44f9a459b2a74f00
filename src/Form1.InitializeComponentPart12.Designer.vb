Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist NICHT möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Me.Panel279.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel279.Size = New System.Drawing.Size(303, 306)
        Me.Panel279.TabIndex = 10
        '
        'Panel280
        '
        Me.Panel280.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel280.Controls.Add(Me.Panel281)
        Me.Panel280.Controls.Add(Me.Label286)
        Me.Panel280.Controls.Add(Me.Label287)
        Me.Panel280.Controls.Add(Me.Label288)
        Me.Panel280.Controls.Add(Me.Label289)
        Me.Panel280.Controls.Add(Me.Label290)
        Me.Panel280.Controls.Add(Me.Label291)
        Me.Panel280.Controls.Add(Me.Label292)
        Me.Panel280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel280.Location = New System.Drawing.Point(2, 2)
        Me.Panel280.Name = "Panel280"
        Me.Panel280.Size = New System.Drawing.Size(299, 302)
        Me.Panel280.TabIndex = 1
        '
        'Panel281
        '
        Me.Panel281.Controls.Add(Me.Button137)
        Me.Panel281.Controls.Add(Me.Button138)
        Me.Panel281.Controls.Add(Me.Button139)
        Me.Panel281.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel281.Location = New System.Drawing.Point(0, 255)
        Me.Panel281.Name = "Panel281"
        Me.Panel281.Size = New System.Drawing.Size(299, 47)
        Me.Panel281.TabIndex = 114
        '
        'Button137
        '
        Me.Button137.AutoEllipsis = True
        Me.Button137.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button137.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button137.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button137.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button137.FlatAppearance.BorderSize = 0
        Me.Button137.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button137.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button137.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button137.ForeColor = System.Drawing.Color.White
        Me.Button137.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button137.Location = New System.Drawing.Point(198, 0)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(99, 47)
        Me.Button137.TabIndex = 116
        Me.Button137.Text = "Savegame Löschen"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.AutoEllipsis = True
        Me.Button138.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button138.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button138.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button138.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button138.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button138.FlatAppearance.BorderSize = 0
        Me.Button138.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button138.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button138.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button138.ForeColor = System.Drawing.Color.White
        Me.Button138.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button138.Location = New System.Drawing.Point(99, 0)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(99, 47)
        Me.Button138.TabIndex = 115
        Me.Button138.Text = "Savegame Verwalten"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.AutoEllipsis = True
        Me.Button139.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button139.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button139.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button139.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button139.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button139.FlatAppearance.BorderSize = 0
        Me.Button139.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button139.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button139.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button139.ForeColor = System.Drawing.Color.White
        Me.Button139.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button139.Location = New System.Drawing.Point(0, 0)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(99, 47)
        Me.Button139.TabIndex = 114
        Me.Button139.Text = "Savegame Sichern"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Label286
        '
        Me.Label286.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label286.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(0, 186)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(299, 32)
        Me.Label286.TabIndex = 113
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label287
        '
        Me.Label287.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label287.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(0, 154)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(299, 32)
        Me.Label287.TabIndex = 111
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label288
        '
        Me.Label288.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label288.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(0, 122)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(299, 32)
        Me.Label288.TabIndex = 110
        Me.Label288.Text = "Dieser Spielstand ist Frei."
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label289
        '
        Me.Label289.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label289.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(0, 90)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(299, 32)
        Me.Label289.TabIndex = 109
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Me.Label290.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label290.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(0, 58)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(299, 32)
        Me.Label290.TabIndex = 108
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label291.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(0, 32)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(299, 26)
        Me.Label291.TabIndex = 112
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Me.Label292.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label292.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(0, 0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(299, 32)
        Me.Label292.TabIndex = 97
        Me.Label292.Text = "Spielstand 11"
        '
        'Panel276
        '
        Me.Panel276.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel276.Controls.Add(Me.Panel277)
        Me.Panel276.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel276.Location = New System.Drawing.Point(2727, 0)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel276.Size = New System.Drawing.Size(303, 306)
        Me.Panel276.TabIndex = 9
        '
        'Panel277
        '
        Me.Panel277.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel277.Controls.Add(Me.Panel278)
        Me.Panel277.Controls.Add(Me.Label279)
        Me.Panel277.Controls.Add(Me.Label280)
        Me.Panel277.Controls.Add(Me.Label281)
        Me.Panel277.Controls.Add(Me.Label282)
        Me.Panel277.Controls.Add(Me.Label283)
        Me.Panel277.Controls.Add(Me.Label284)
        Me.Panel277.Controls.Add(Me.Label285)
        Me.Panel277.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel277.Location = New System.Drawing.Point(2, 2)
        Me.Panel277.Name = "Panel277"
        Me.Panel277.Size = New System.Drawing.Size(299, 302)
        Me.Panel277.TabIndex = 1
        '
        'Panel278
        '
        Me.Panel278.Controls.Add(Me.Button134)
        Me.Panel278.Controls.Add(Me.Button135)
        Me.Panel278.Controls.Add(Me.Button136)
        Me.Panel278.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel278.Location = New System.Drawing.Point(0, 255)
        Me.Panel278.Name = "Panel278"
        Me.Panel278.Size = New System.Drawing.Size(299, 47)
        Me.Panel278.TabIndex = 114
        '
        'Button134
        '
        Me.Button134.AutoEllipsis = True
        Me.Button134.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button134.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button134.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button134.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button134.FlatAppearance.BorderSize = 0
        Me.Button134.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button134.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button134.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button134.ForeColor = System.Drawing.Color.White
        Me.Button134.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button134.Location = New System.Drawing.Point(198, 0)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(99, 47)
        Me.Button134.TabIndex = 116
        Me.Button134.Text = "Savegame Löschen"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.AutoEllipsis = True
        Me.Button135.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button135.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button135.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button135.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button135.FlatAppearance.BorderSize = 0
        Me.Button135.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button135.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button135.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.ForeColor = System.Drawing.Color.White
        Me.Button135.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button135.Location = New System.Drawing.Point(99, 0)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(99, 47)
        Me.Button135.TabIndex = 115
        Me.Button135.Text = "Savegame Verwalten"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.AutoEllipsis = True
        Me.Button136.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button136.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button136.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button136.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button136.FlatAppearance.BorderSize = 0
        Me.Button136.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button136.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button136.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.ForeColor = System.Drawing.Color.White
        Me.Button136.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button136.Location = New System.Drawing.Point(0, 0)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(99, 47)
        Me.Button136.TabIndex = 114
        Me.Button136.Text = "Savegame Sichern"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Label279
        '
        Me.Label279.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label279.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(0, 186)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(299, 32)
        Me.Label279.TabIndex = 113
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label280.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(0, 154)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(299, 32)
        Me.Label280.TabIndex = 111
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label281
        '
        Me.Label281.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label281.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(0, 122)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(299, 32)
        Me.Label281.TabIndex = 110
        Me.Label281.Text = "Dieser Spielstand ist Frei."
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label282.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(0, 90)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(299, 32)
        Me.Label282.TabIndex = 109
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label283.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(0, 58)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(299, 32)
        Me.Label283.TabIndex = 108
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label284.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(0, 32)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(299, 26)
        Me.Label284.TabIndex = 112
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label285.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(0, 0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(299, 32)
        Me.Label285.TabIndex = 97
        Me.Label285.Text = "Spielstand 10"
        '
        'Panel273
        '
        Me.Panel273.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel273.Controls.Add(Me.Panel274)
        Me.Panel273.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel273.Location = New System.Drawing.Point(2424, 0)
        Me.Panel273.Name = "Panel273"
        Me.Panel273.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel273.Size = New System.Drawing.Size(303, 306)
        Me.Panel273.TabIndex = 8
        '
        'Panel274
        '
        Me.Panel274.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel274.Controls.Add(Me.Panel275)
        Me.Panel274.Controls.Add(Me.Label272)
        Me.Panel274.Controls.Add(Me.Label273)
        Me.Panel274.Controls.Add(Me.Label274)
        Me.Panel274.Controls.Add(Me.Label275)
        Me.Panel274.Controls.Add(Me.Label276)
        Me.Panel274.Controls.Add(Me.Label277)
        Me.Panel274.Controls.Add(Me.Label278)
        Me.Panel274.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel274.Location = New System.Drawing.Point(2, 2)
        Me.Panel274.Name = "Panel274"
        Me.Panel274.Size = New System.Drawing.Size(299, 302)
        Me.Panel274.TabIndex = 1
        '
        'Panel275
        '
        Me.Panel275.Controls.Add(Me.Button131)
        Me.Panel275.Controls.Add(Me.Button132)
        Me.Panel275.Controls.Add(Me.Button133)
        Me.Panel275.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel275.Location = New System.Drawing.Point(0, 255)
        Me.Panel275.Name = "Panel275"
        Me.Panel275.Size = New System.Drawing.Size(299, 47)
        Me.Panel275.TabIndex = 114
        '
        'Button131
        '
        Me.Button131.AutoEllipsis = True
        Me.Button131.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button131.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button131.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button131.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button131.FlatAppearance.BorderSize = 0
        Me.Button131.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button131.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button131.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button131.ForeColor = System.Drawing.Color.White
        Me.Button131.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button131.Location = New System.Drawing.Point(198, 0)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(99, 47)
        Me.Button131.TabIndex = 116
        Me.Button131.Text = "Savegame Löschen"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.AutoEllipsis = True
        Me.Button132.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button132.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button132.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button132.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button132.FlatAppearance.BorderSize = 0
        Me.Button132.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button132.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button132.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button132.ForeColor = System.Drawing.Color.White
        Me.Button132.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button132.Location = New System.Drawing.Point(99, 0)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(99, 47)
        Me.Button132.TabIndex = 115
        Me.Button132.Text = "Savegame Verwalten"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.AutoEllipsis = True
        Me.Button133.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button133.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button133.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button133.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button133.FlatAppearance.BorderSize = 0
        Me.Button133.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button133.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button133.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button133.ForeColor = System.Drawing.Color.White
        Me.Button133.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button133.Location = New System.Drawing.Point(0, 0)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(99, 47)
        Me.Button133.TabIndex = 114
        Me.Button133.Text = "Savegame Sichern"
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Label272
        '
        Me.Label272.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label272.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(0, 186)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(299, 32)
        Me.Label272.TabIndex = 113
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label273.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(0, 154)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(299, 32)
        Me.Label273.TabIndex = 111
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label274.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(0, 122)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(299, 32)
        Me.Label274.TabIndex = 110
        Me.Label274.Text = "Dieser Spielstand ist Frei."
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label275.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(0, 90)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(299, 32)
        Me.Label275.TabIndex = 109
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label276
        '
        Me.Label276.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label276.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(0, 58)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(299, 32)
        Me.Label276.TabIndex = 108
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label277
        '
        Me.Label277.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label277.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(0, 32)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(299, 26)
        Me.Label277.TabIndex = 112
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Me.Label278.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label278.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(0, 0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(299, 32)
        Me.Label278.TabIndex = 97
        Me.Label278.Text = "Spielstand 9"
        '
        'Panel270
        '
        Me.Panel270.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel270.Controls.Add(Me.Panel271)
        Me.Panel270.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel270.Location = New System.Drawing.Point(2121, 0)
        Me.Panel270.Name = "Panel270"
        Me.Panel270.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel270.Size = New System.Drawing.Size(303, 306)
        Me.Panel270.TabIndex = 7
        '
        'Panel271
        '
        Me.Panel271.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel271.Controls.Add(Me.Panel272)
        Me.Panel271.Controls.Add(Me.Label265)
        Me.Panel271.Controls.Add(Me.Label266)
        Me.Panel271.Controls.Add(Me.Label267)
        Me.Panel271.Controls.Add(Me.Label268)
        Me.Panel271.Controls.Add(Me.Label269)
        Me.Panel271.Controls.Add(Me.Label270)
        Me.Panel271.Controls.Add(Me.Label271)
        Me.Panel271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel271.Location = New System.Drawing.Point(2, 2)
        Me.Panel271.Name = "Panel271"
        Me.Panel271.Size = New System.Drawing.Size(299, 302)
        Me.Panel271.TabIndex = 1
        '
        'Panel272
        '
        Me.Panel272.Controls.Add(Me.Button128)
        Me.Panel272.Controls.Add(Me.Button129)
        Me.Panel272.Controls.Add(Me.Button130)
        Me.Panel272.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel272.Location = New System.Drawing.Point(0, 255)
        Me.Panel272.Name = "Panel272"
        Me.Panel272.Size = New System.Drawing.Size(299, 47)
        Me.Panel272.TabIndex = 114
        '
        'Button128
        '
        Me.Button128.AutoEllipsis = True
        Me.Button128.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button128.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button128.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button128.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button128.FlatAppearance.BorderSize = 0
        Me.Button128.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button128.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button128.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button128.ForeColor = System.Drawing.Color.White
        Me.Button128.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button128.Location = New System.Drawing.Point(198, 0)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(99, 47)
        Me.Button128.TabIndex = 116
        Me.Button128.Text = "Savegame Löschen"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.AutoEllipsis = True
        Me.Button129.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button129.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button129.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button129.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button129.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button129.FlatAppearance.BorderSize = 0
        Me.Button129.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button129.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button129.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button129.ForeColor = System.Drawing.Color.White
        Me.Button129.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button129.Location = New System.Drawing.Point(99, 0)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(99, 47)
        Me.Button129.TabIndex = 115
        Me.Button129.Text = "Savegame Verwalten"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button130
        '
        Me.Button130.AutoEllipsis = True
        Me.Button130.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button130.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button130.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button130.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button130.FlatAppearance.BorderSize = 0
        Me.Button130.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button130.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button130.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button130.ForeColor = System.Drawing.Color.White
        Me.Button130.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button130.Location = New System.Drawing.Point(0, 0)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(99, 47)
        Me.Button130.TabIndex = 114
        Me.Button130.Text = "Savegame Sichern"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Label265
        '
        Me.Label265.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label265.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(0, 186)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(299, 32)
        Me.Label265.TabIndex = 113
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label266.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(0, 154)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(299, 32)
        Me.Label266.TabIndex = 111
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label267.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(0, 122)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(299, 32)
        Me.Label267.TabIndex = 110
        Me.Label267.Text = "Dieser Spielstand ist Frei."
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label268.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(0, 90)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(299, 32)
        Me.Label268.TabIndex = 109
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label269.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(0, 58)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(299, 32)
        Me.Label269.TabIndex = 108
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label270.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(0, 32)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(299, 26)
        Me.Label270.TabIndex = 112
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label271.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(0, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(299, 32)
        Me.Label271.TabIndex = 97
        Me.Label271.Text = "Spielstand 8"
        '
        'Panel267
        '
        Me.Panel267.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel267.Controls.Add(Me.Panel268)
        Me.Panel267.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel267.Location = New System.Drawing.Point(1818, 0)
        Me.Panel267.Name = "Panel267"
        Me.Panel267.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel267.Size = New System.Drawing.Size(303, 306)
        Me.Panel267.TabIndex = 6
        '
        'Panel268
        '
        Me.Panel268.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel268.Controls.Add(Me.Panel269)
        Me.Panel268.Controls.Add(Me.Label258)
        Me.Panel268.Controls.Add(Me.Label259)
        Me.Panel268.Controls.Add(Me.Label260)
        Me.Panel268.Controls.Add(Me.Label261)
        Me.Panel268.Controls.Add(Me.Label262)
        Me.Panel268.Controls.Add(Me.Label263)
        Me.Panel268.Controls.Add(Me.Label264)
        Me.Panel268.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel268.Location = New System.Drawing.Point(2, 2)
        Me.Panel268.Name = "Panel268"
        Me.Panel268.Size = New System.Drawing.Size(299, 302)
        Me.Panel268.TabIndex = 1
        '
        'Panel269
        '
        Me.Panel269.Controls.Add(Me.Button125)
        Me.Panel269.Controls.Add(Me.Button126)
        Me.Panel269.Controls.Add(Me.Button127)
        Me.Panel269.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel269.Location = New System.Drawing.Point(0, 255)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(299, 47)
        Me.Panel269.TabIndex = 114
        '
        'Button125
        '
        Me.Button125.AutoEllipsis = True
        Me.Button125.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button125.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button125.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button125.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button125.FlatAppearance.BorderSize = 0
        Me.Button125.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button125.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button125.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button125.ForeColor = System.Drawing.Color.White
        Me.Button125.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button125.Location = New System.Drawing.Point(198, 0)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(99, 47)
        Me.Button125.TabIndex = 116
        Me.Button125.Text = "Savegame Löschen"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.AutoEllipsis = True
        Me.Button126.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button126.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button126.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button126.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button126.FlatAppearance.BorderSize = 0
        Me.Button126.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button126.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button126.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button126.ForeColor = System.Drawing.Color.White
        Me.Button126.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button126.Location = New System.Drawing.Point(99, 0)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(99, 47)
        Me.Button126.TabIndex = 115
        Me.Button126.Text = "Savegame Verwalten"
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.AutoEllipsis = True
        Me.Button127.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button127.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button127.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button127.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button127.FlatAppearance.BorderSize = 0
        Me.Button127.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button127.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button127.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button127.ForeColor = System.Drawing.Color.White
        Me.Button127.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button127.Location = New System.Drawing.Point(0, 0)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(99, 47)
        Me.Button127.TabIndex = 114
        Me.Button127.Text = "Savegame Sichern"
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Label258
        '
        Me.Label258.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label258.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(0, 186)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(299, 32)
        Me.Label258.TabIndex = 113
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label259.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(0, 154)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(299, 32)
        Me.Label259.TabIndex = 111
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label260.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(0, 122)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(299, 32)
        Me.Label260.TabIndex = 110
        Me.Label260.Text = "Dieser Spielstand ist Frei."
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label261.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(0, 90)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(299, 32)
        Me.Label261.TabIndex = 109
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label262.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(0, 58)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(299, 32)
        Me.Label262.TabIndex = 108
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label263
        '
        Me.Label263.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label263.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(0, 32)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(299, 26)
        Me.Label263.TabIndex = 112
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label264.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(0, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(299, 32)
        Me.Label264.TabIndex = 97
        Me.Label264.Text = "Spielstand 7"
        '
        'Panel261
        '
        Me.Panel261.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel261.Controls.Add(Me.Panel264)
        Me.Panel261.Controls.Add(Me.Panel262)
        Me.Panel261.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel261.Location = New System.Drawing.Point(1515, 0)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel261.Size = New System.Drawing.Size(303, 306)
        Me.Panel261.TabIndex = 5
        '
        'Panel264
        '
        Me.Panel264.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel264.Controls.Add(Me.Panel265)
        Me.Panel264.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel264.Location = New System.Drawing.Point(2, 2)
        Me.Panel264.Name = "Panel264"
        Me.Panel264.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel264.Size = New System.Drawing.Size(303, 302)
        Me.Panel264.TabIndex = 3
        '
        'Panel265
        '
        Me.Panel265.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel265.Controls.Add(Me.Panel266)
        Me.Panel265.Controls.Add(Me.Label251)
        Me.Panel265.Controls.Add(Me.Label252)
        Me.Panel265.Controls.Add(Me.Label253)
        Me.Panel265.Controls.Add(Me.Label254)
        Me.Panel265.Controls.Add(Me.Label255)
        Me.Panel265.Controls.Add(Me.Label256)
        Me.Panel265.Controls.Add(Me.Label257)
        Me.Panel265.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel265.Location = New System.Drawing.Point(2, 2)
        Me.Panel265.Name = "Panel265"
        Me.Panel265.Size = New System.Drawing.Size(299, 298)
        Me.Panel265.TabIndex = 1
        '
        'Panel266
        '
        Me.Panel266.Controls.Add(Me.Button122)
        Me.Panel266.Controls.Add(Me.Button123)
        Me.Panel266.Controls.Add(Me.Button124)
        Me.Panel266.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel266.Location = New System.Drawing.Point(0, 251)
        Me.Panel266.Name = "Panel266"
        Me.Panel266.Size = New System.Drawing.Size(299, 47)
        Me.Panel266.TabIndex = 114
        '
        'Button122
        '
        Me.Button122.AutoEllipsis = True
        Me.Button122.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button122.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button122.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button122.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button122.FlatAppearance.BorderSize = 0
        Me.Button122.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button122.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button122.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button122.ForeColor = System.Drawing.Color.White
        Me.Button122.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button122.Location = New System.Drawing.Point(198, 0)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(99, 47)
        Me.Button122.TabIndex = 116
        Me.Button122.Text = "Savegame Löschen"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.AutoEllipsis = True
        Me.Button123.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button123.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button123.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button123.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button123.FlatAppearance.BorderSize = 0
        Me.Button123.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button123.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button123.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button123.ForeColor = System.Drawing.Color.White
        Me.Button123.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button123.Location = New System.Drawing.Point(99, 0)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(99, 47)
        Me.Button123.TabIndex = 115
        Me.Button123.Text = "Savegame Verwalten"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.AutoEllipsis = True
        Me.Button124.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button124.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button124.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button124.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button124.FlatAppearance.BorderSize = 0
        Me.Button124.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button124.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button124.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button124.ForeColor = System.Drawing.Color.White
        Me.Button124.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button124.Location = New System.Drawing.Point(0, 0)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(99, 47)
        Me.Button124.TabIndex = 114
        Me.Button124.Text = "Savegame Sichern"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Label251
        '
        Me.Label251.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label251.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(0, 186)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(299, 32)
        Me.Label251.TabIndex = 113
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label252.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(0, 154)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(299, 32)
        Me.Label252.TabIndex = 111
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label253.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(0, 122)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(299, 32)
        Me.Label253.TabIndex = 110
        Me.Label253.Text = "Dieser Spielstand ist Frei."
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label254.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(0, 90)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(299, 32)
        Me.Label254.TabIndex = 109
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label255.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(0, 58)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(299, 32)
        Me.Label255.TabIndex = 108
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label256.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(0, 32)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(299, 26)
        Me.Label256.TabIndex = 112
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label257.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(0, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(299, 32)
        Me.Label257.TabIndex = 97
        Me.Label257.Text = "Spielstand 6"
        '
        'Panel262
        '
        Me.Panel262.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Panel262.Controls.Add(Me.Panel263)
        Me.Panel262.Controls.Add(Me.Label244)
        Me.Panel262.Controls.Add(Me.Label245)
        Me.Panel262.Controls.Add(Me.Label246)
        Me.Panel262.Controls.Add(Me.Label247)
        Me.Panel262.Controls.Add(Me.Label248)
        Me.Panel262.Controls.Add(Me.Label249)
        Me.Panel262.Controls.Add(Me.Label250)
        Me.Panel262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel262.Location = New System.Drawing.Point(2, 2)
        Me.Panel262.Name = "Panel262"
        Me.Panel262.Size = New System.Drawing.Size(299, 302)
        Me.Panel262.TabIndex = 1
        '
        'Panel263
        '
        Me.Panel263.Controls.Add(Me.Button119)
        Me.Panel263.Controls.Add(Me.Button120)
        Me.Panel263.Controls.Add(Me.Button121)
        Me.Panel263.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel263.Location = New System.Drawing.Point(0, 255)
        Me.Panel263.Name = "Panel263"
        Me.Panel263.Size = New System.Drawing.Size(299, 47)
        Me.Panel263.TabIndex = 114
        '
        'Button119
        '
        Me.Button119.AutoEllipsis = True
        Me.Button119.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button119.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button119.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button119.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button119.FlatAppearance.BorderSize = 0
        Me.Button119.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button119.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button119.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button119.ForeColor = System.Drawing.Color.White
        Me.Button119.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button119.Location = New System.Drawing.Point(198, 0)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(99, 47)
        Me.Button119.TabIndex = 116
        Me.Button119.Text = "Savegame Löschen"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.AutoEllipsis = True
        Me.Button120.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button120.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button120.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button120.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button120.FlatAppearance.BorderSize = 0
        Me.Button120.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button120.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button120.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button120.ForeColor = System.Drawing.Color.White
        Me.Button120.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button120.Location = New System.Drawing.Point(99, 0)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(99, 47)
        Me.Button120.TabIndex = 115
        Me.Button120.Text = "Savegame Verwalten"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.AutoEllipsis = True
        Me.Button121.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button121.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button121.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button121.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button121.FlatAppearance.BorderSize = 0
        Me.Button121.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button121.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button121.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button121.ForeColor = System.Drawing.Color.White
        Me.Button121.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button121.Location = New System.Drawing.Point(0, 0)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(99, 47)
        Me.Button121.TabIndex = 114
        Me.Button121.Text = "Savegame Sichern"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Label244
        '
        Me.Label244.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label244.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(0, 186)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(299, 32)
        Me.Label244.TabIndex = 113
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Me.Label245.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label245.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(0, 154)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(299, 32)
        Me.Label245.TabIndex = 111
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label246.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(0, 122)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(299, 32)
        Me.Label246.TabIndex = 110
        Me.Label246.Text = "Dieser Spielstand ist Frei."
    End Sub
End Class
