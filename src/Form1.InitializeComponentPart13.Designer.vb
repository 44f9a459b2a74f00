Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label247.Dock = System.Windows.Forms.DockStyle.Top
        Label247.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label247.Location = New System.Drawing.Point(0, 90)
        Label247.Name = "Label247"
        Label247.Size = New System.Drawing.Size(299, 32)
        Label247.TabIndex = 109
        Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label248.Dock = System.Windows.Forms.DockStyle.Top
        Label248.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label248.Location = New System.Drawing.Point(0, 58)
        Label248.Name = "Label248"
        Label248.Size = New System.Drawing.Size(299, 32)
        Label248.TabIndex = 108
        Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label249.Dock = System.Windows.Forms.DockStyle.Top
        Label249.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label249.Location = New System.Drawing.Point(0, 32)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(299, 26)
        Label249.TabIndex = 112
        Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label250.Dock = System.Windows.Forms.DockStyle.Top
        Label250.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label250.Location = New System.Drawing.Point(0, 0)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(299, 32)
        Label250.TabIndex = 97
        Label250.Text = "Spielstand 6"
        Panel258.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Panel258.Controls.Add(Me.Panel259)
        Panel258.Dock = System.Windows.Forms.DockStyle.Left
        Panel258.Location = New System.Drawing.Point(1212, 0)
        Panel258.Name = "Panel258"
        Panel258.Padding = New System.Windows.Forms.Padding(2)
        Panel258.Size = New System.Drawing.Size(303, 306)
        Panel258.TabIndex = 4
        Panel259.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Panel259.Controls.Add(Me.Panel260)
        Panel259.Controls.Add(Me.Label237)
        Panel259.Controls.Add(Me.Label238)
        Panel259.Controls.Add(Me.Label239)
        Panel259.Controls.Add(Me.Label240)
        Panel259.Controls.Add(Me.Label241)
        Panel259.Controls.Add(Me.Label242)
        Panel259.Controls.Add(Me.Label243)
        Panel259.Dock = System.Windows.Forms.DockStyle.Fill
        Panel259.Location = New System.Drawing.Point(2, 2)
        Panel259.Name = "Panel259"
        Panel259.Size = New System.Drawing.Size(299, 302)
        Panel259.TabIndex = 1
        Panel260.Controls.Add(Me.Button116)
        Panel260.Controls.Add(Me.Button117)
        Panel260.Controls.Add(Me.Button118)
        Panel260.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel260.Location = New System.Drawing.Point(0, 255)
        Panel260.Name = "Panel260"
        Panel260.Size = New System.Drawing.Size(299, 47)
        Panel260.TabIndex = 114
        Button116.AutoEllipsis = True
        Button116.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button116.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button116.Cursor = System.Windows.Forms.Cursors.Arrow
        Button116.Dock = System.Windows.Forms.DockStyle.Left
        Button116.FlatAppearance.BorderSize = 0
        Button116.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button116.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Button116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button116.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button116.ForeColor = System.Drawing.Color.White
        Button116.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button116.Location = New System.Drawing.Point(198, 0)
        Button116.Name = "Button116"
        Button116.Size = New System.Drawing.Size(99, 47)
        Button116.TabIndex = 116
        Button116.Text = "Savegame Löschen"
        Button116.UseVisualStyleBackColor = False
        Button117.AutoEllipsis = True
        Button117.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button117.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button117.Cursor = System.Windows.Forms.Cursors.Arrow
        Button117.Dock = System.Windows.Forms.DockStyle.Left
        Button117.FlatAppearance.BorderSize = 0
        Button117.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button117.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button117.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button117.ForeColor = System.Drawing.Color.White
        Button117.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button117.Location = New System.Drawing.Point(99, 0)
        Button117.Name = "Button117"
        Button117.Size = New System.Drawing.Size(99, 47)
        Button117.TabIndex = 115
        Button117.Text = "Savegame Verwalten"
        Button117.UseVisualStyleBackColor = False
        Button118.AutoEllipsis = True
        Button118.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button118.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button118.Cursor = System.Windows.Forms.Cursors.Arrow
        Button118.Dock = System.Windows.Forms.DockStyle.Left
        Button118.FlatAppearance.BorderSize = 0
        Button118.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button118.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button118.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button118.ForeColor = System.Drawing.Color.White
        Button118.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button118.Location = New System.Drawing.Point(0, 0)
        Button118.Name = "Button118"
        Button118.Size = New System.Drawing.Size(99, 47)
        Button118.TabIndex = 114
        Button118.Text = "Savegame Sichern"
        Button118.UseVisualStyleBackColor = False
        Label237.Dock = System.Windows.Forms.DockStyle.Top
        Label237.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label237.Location = New System.Drawing.Point(0, 186)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(299, 32)
        Label237.TabIndex = 113
        Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label238.Dock = System.Windows.Forms.DockStyle.Top
        Label238.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label238.Location = New System.Drawing.Point(0, 154)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(299, 32)
        Label238.TabIndex = 111
        Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label239.Dock = System.Windows.Forms.DockStyle.Top
        Label239.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label239.Location = New System.Drawing.Point(0, 122)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(299, 32)
        Label239.TabIndex = 110
        Label239.Text = "Dieser Spielstand ist Frei."
        Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label240.Dock = System.Windows.Forms.DockStyle.Top
        Label240.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label240.Location = New System.Drawing.Point(0, 90)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(299, 32)
        Label240.TabIndex = 109
        Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label241.Dock = System.Windows.Forms.DockStyle.Top
        Label241.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label241.Location = New System.Drawing.Point(0, 58)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(299, 32)
        Label241.TabIndex = 108
        Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label242.Dock = System.Windows.Forms.DockStyle.Top
        Label242.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label242.Location = New System.Drawing.Point(0, 32)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(299, 26)
        Label242.TabIndex = 112
        Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label243.Dock = System.Windows.Forms.DockStyle.Top
        Label243.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label243.Location = New System.Drawing.Point(0, 0)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(299, 32)
        Label243.TabIndex = 97
        Label243.Text = "Spielstand 5"
        Panel255.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Panel255.Controls.Add(Me.Panel256)
        Panel255.Dock = System.Windows.Forms.DockStyle.Left
        Panel255.Location = New System.Drawing.Point(909, 0)
        Panel255.Name = "Panel255"
        Panel255.Padding = New System.Windows.Forms.Padding(2)
        Panel255.Size = New System.Drawing.Size(303, 306)
        Panel255.TabIndex = 3
        Panel256.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Panel256.Controls.Add(Me.Label230)
        Panel256.Controls.Add(Me.Label231)
        Panel256.Controls.Add(Me.Label232)
        Panel256.Controls.Add(Me.Label233)
        Panel256.Controls.Add(Me.Label234)
        Panel256.Controls.Add(Me.Label235)
        Panel256.Controls.Add(Me.Label374)
        Panel256.Controls.Add(Me.Label375)
        Panel256.Controls.Add(Me.Label376)
        Panel256.Controls.Add(Me.Label377)
        Panel256.Controls.Add(Me.Button170)
        Panel256.Controls.Add(Me.Panel257)
        Panel256.Controls.Add(Me.Label236)
        Panel256.Dock = System.Windows.Forms.DockStyle.Fill
        Panel256.Location = New System.Drawing.Point(2, 2)
        Panel256.Name = "Panel256"
        Panel256.Size = New System.Drawing.Size(299, 302)
        Panel256.TabIndex = 1
        Label230.Dock = System.Windows.Forms.DockStyle.Top
        Label230.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label230.Location = New System.Drawing.Point(0, 212)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(299, 33)
        Label230.TabIndex = 128
        Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label231.Dock = System.Windows.Forms.DockStyle.Top
        Label231.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label231.Location = New System.Drawing.Point(0, 192)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(299, 20)
        Label231.TabIndex = 127
        Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label232.Dock = System.Windows.Forms.DockStyle.Top
        Label232.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label232.Location = New System.Drawing.Point(0, 172)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(299, 20)
        Label232.TabIndex = 126
        Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label233.Dock = System.Windows.Forms.DockStyle.Top
        Label233.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label233.Location = New System.Drawing.Point(0, 152)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(299, 20)
        Label233.TabIndex = 125
        Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label234.Dock = System.Windows.Forms.DockStyle.Top
        Label234.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label234.Location = New System.Drawing.Point(0, 132)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(299, 20)
        Label234.TabIndex = 124
        Label234.Text = "Dieser Spielstand ist Frei."
        Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label235.Dock = System.Windows.Forms.DockStyle.Top
        Label235.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label235.Location = New System.Drawing.Point(0, 112)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(299, 20)
        Label235.TabIndex = 122
        Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label374.Dock = System.Windows.Forms.DockStyle.Top
        Label374.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label374.Location = New System.Drawing.Point(0, 92)
        Label374.Name = "Label374"
        Label374.Size = New System.Drawing.Size(299, 20)
        Label374.TabIndex = 121
        Label374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label375.Dock = System.Windows.Forms.DockStyle.Top
        Label375.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label375.Location = New System.Drawing.Point(0, 72)
        Label375.Name = "Label375"
        Label375.Size = New System.Drawing.Size(299, 20)
        Label375.TabIndex = 120
        Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label376.Dock = System.Windows.Forms.DockStyle.Top
        Label376.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label376.Location = New System.Drawing.Point(0, 52)
        Label376.Name = "Label376"
        Label376.Size = New System.Drawing.Size(299, 20)
        Label376.TabIndex = 119
        Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label377.Dock = System.Windows.Forms.DockStyle.Top
        Label377.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label377.Location = New System.Drawing.Point(0, 32)
        Label377.Name = "Label377"
        Label377.Size = New System.Drawing.Size(299, 20)
        Label377.TabIndex = 123
        Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Button170.AutoSize = True
        Button170.BackColor = System.Drawing.Color.Black
        Button170.FlatAppearance.BorderSize = 0
        Button170.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Button170.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Button170.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button170.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button170.ForeColor = System.Drawing.Color.White
        Button170.Image = CType(resources.GetObject("Button170.Image"), System.Drawing.Image)
        Button170.Location = New System.Drawing.Point(269, -2)
        Button170.Name = "Button170"
        Button170.Size = New System.Drawing.Size(29, 30)
        Button170.TabIndex = 116
        Button170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button170.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Button170.UseVisualStyleBackColor = False
        Panel257.Controls.Add(Me.Button109)
        Panel257.Controls.Add(Me.Button110)
        Panel257.Controls.Add(Me.Button111)
        Panel257.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel257.Location = New System.Drawing.Point(0, 255)
        Panel257.Name = "Panel257"
        Panel257.Size = New System.Drawing.Size(299, 47)
        Panel257.TabIndex = 114
        Button109.AutoEllipsis = True
        Button109.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button109.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button109.Cursor = System.Windows.Forms.Cursors.Arrow
        Button109.Dock = System.Windows.Forms.DockStyle.Left
        Button109.FlatAppearance.BorderSize = 0
        Button109.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button109.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Button109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button109.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button109.ForeColor = System.Drawing.Color.White
        Button109.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button109.Location = New System.Drawing.Point(198, 0)
        Button109.Name = "Button109"
        Button109.Size = New System.Drawing.Size(99, 47)
        Button109.TabIndex = 116
        Button109.Text = "Savegame Löschen"
        Button109.UseVisualStyleBackColor = False
        Button110.AutoEllipsis = True
        Button110.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button110.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button110.Cursor = System.Windows.Forms.Cursors.Arrow
        Button110.Dock = System.Windows.Forms.DockStyle.Left
        Button110.FlatAppearance.BorderSize = 0
        Button110.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button110.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button110.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button110.ForeColor = System.Drawing.Color.White
        Button110.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button110.Location = New System.Drawing.Point(99, 0)
        Button110.Name = "Button110"
        Button110.Size = New System.Drawing.Size(99, 47)
        Button110.TabIndex = 115
        Button110.Text = "Savegame Verwalten"
        Button110.UseVisualStyleBackColor = False
        Button111.AutoEllipsis = True
        Button111.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button111.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button111.Cursor = System.Windows.Forms.Cursors.Arrow
        Button111.Dock = System.Windows.Forms.DockStyle.Left
        Button111.FlatAppearance.BorderSize = 0
        Button111.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button111.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button111.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button111.ForeColor = System.Drawing.Color.White
        Button111.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button111.Location = New System.Drawing.Point(0, 0)
        Button111.Name = "Button111"
        Button111.Size = New System.Drawing.Size(99, 47)
        Button111.TabIndex = 114
        Button111.Text = "Savegame Sichern"
        Button111.UseVisualStyleBackColor = False
        Label236.Dock = System.Windows.Forms.DockStyle.Top
        Label236.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label236.Location = New System.Drawing.Point(0, 0)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(299, 32)
        Label236.TabIndex = 97
        Label236.Text = "Spielstand 4"
        Panel252.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Panel252.Controls.Add(Me.Panel253)
        Panel252.Dock = System.Windows.Forms.DockStyle.Left
        Panel252.Location = New System.Drawing.Point(606, 0)
        Panel252.Name = "Panel252"
        Panel252.Padding = New System.Windows.Forms.Padding(2)
        Panel252.Size = New System.Drawing.Size(303, 306)
        Panel252.TabIndex = 2
        Panel253.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Panel253.Controls.Add(Me.Label223)
        Panel253.Controls.Add(Me.Label224)
        Panel253.Controls.Add(Me.Label225)
        Panel253.Controls.Add(Me.Label226)
        Panel253.Controls.Add(Me.Label227)
        Panel253.Controls.Add(Me.Label228)
        Panel253.Controls.Add(Me.Label370)
        Panel253.Controls.Add(Me.Label371)
        Panel253.Controls.Add(Me.Label372)
        Panel253.Controls.Add(Me.Label373)
        Panel253.Controls.Add(Me.Button169)
        Panel253.Controls.Add(Me.Panel254)
        Panel253.Controls.Add(Me.Label229)
        Panel253.Dock = System.Windows.Forms.DockStyle.Fill
        Panel253.Location = New System.Drawing.Point(2, 2)
        Panel253.Name = "Panel253"
        Panel253.Size = New System.Drawing.Size(299, 302)
        Panel253.TabIndex = 1
        Label223.Dock = System.Windows.Forms.DockStyle.Top
        Label223.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label223.Location = New System.Drawing.Point(0, 212)
        Label223.Name = "Label223"
        Label223.Size = New System.Drawing.Size(299, 33)
        Label223.TabIndex = 128
        Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label224.Dock = System.Windows.Forms.DockStyle.Top
        Label224.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label224.Location = New System.Drawing.Point(0, 192)
        Label224.Name = "Label224"
        Label224.Size = New System.Drawing.Size(299, 20)
        Label224.TabIndex = 127
        Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label225.Dock = System.Windows.Forms.DockStyle.Top
        Label225.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label225.Location = New System.Drawing.Point(0, 172)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(299, 20)
        Label225.TabIndex = 126
        Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label226.Dock = System.Windows.Forms.DockStyle.Top
        Label226.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label226.Location = New System.Drawing.Point(0, 152)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(299, 20)
        Label226.TabIndex = 125
        Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label227.Dock = System.Windows.Forms.DockStyle.Top
        Label227.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label227.Location = New System.Drawing.Point(0, 132)
        Label227.Name = "Label227"
        Label227.Size = New System.Drawing.Size(299, 20)
        Label227.TabIndex = 124
        Label227.Text = "Dieser Spielstand ist Frei."
        Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label228.Dock = System.Windows.Forms.DockStyle.Top
        Label228.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label228.Location = New System.Drawing.Point(0, 112)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(299, 20)
        Label228.TabIndex = 122
        Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label370.Dock = System.Windows.Forms.DockStyle.Top
        Label370.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label370.Location = New System.Drawing.Point(0, 92)
        Label370.Name = "Label370"
        Label370.Size = New System.Drawing.Size(299, 20)
        Label370.TabIndex = 121
        Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label371.Dock = System.Windows.Forms.DockStyle.Top
        Label371.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label371.Location = New System.Drawing.Point(0, 72)
        Label371.Name = "Label371"
        Label371.Size = New System.Drawing.Size(299, 20)
        Label371.TabIndex = 120
        Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label372.Dock = System.Windows.Forms.DockStyle.Top
        Label372.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label372.Location = New System.Drawing.Point(0, 52)
        Label372.Name = "Label372"
        Label372.Size = New System.Drawing.Size(299, 20)
        Label372.TabIndex = 119
        Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label373.Dock = System.Windows.Forms.DockStyle.Top
        Label373.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label373.Location = New System.Drawing.Point(0, 32)
        Label373.Name = "Label373"
        Label373.Size = New System.Drawing.Size(299, 20)
        Label373.TabIndex = 123
        Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Button169.AutoSize = True
        Button169.BackColor = System.Drawing.Color.Black
        Button169.FlatAppearance.BorderSize = 0
        Button169.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Button169.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Button169.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button169.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button169.ForeColor = System.Drawing.Color.White
        Button169.Image = CType(resources.GetObject("Button169.Image"), System.Drawing.Image)
        Button169.Location = New System.Drawing.Point(268, 0)
        Button169.Name = "Button169"
        Button169.Size = New System.Drawing.Size(29, 30)
        Button169.TabIndex = 116
        Button169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button169.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Button169.UseVisualStyleBackColor = False
        Panel254.Controls.Add(Me.Button106)
        Panel254.Controls.Add(Me.Button107)
        Panel254.Controls.Add(Me.Button108)
        Panel254.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel254.Location = New System.Drawing.Point(0, 255)
        Panel254.Name = "Panel254"
        Panel254.Size = New System.Drawing.Size(299, 47)
        Panel254.TabIndex = 114
        Button106.AutoEllipsis = True
        Button106.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button106.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button106.Cursor = System.Windows.Forms.Cursors.Arrow
        Button106.Dock = System.Windows.Forms.DockStyle.Left
        Button106.FlatAppearance.BorderSize = 0
        Button106.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button106.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Button106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button106.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button106.ForeColor = System.Drawing.Color.White
        Button106.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button106.Location = New System.Drawing.Point(198, 0)
        Button106.Name = "Button106"
        Button106.Size = New System.Drawing.Size(99, 47)
        Button106.TabIndex = 116
        Button106.Text = "Savegame Löschen"
        Button106.UseVisualStyleBackColor = False
        Button107.AutoEllipsis = True
        Button107.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button107.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button107.Cursor = System.Windows.Forms.Cursors.Arrow
        Button107.Dock = System.Windows.Forms.DockStyle.Left
        Button107.FlatAppearance.BorderSize = 0
        Button107.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button107.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button107.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button107.ForeColor = System.Drawing.Color.White
        Button107.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button107.Location = New System.Drawing.Point(99, 0)
        Button107.Name = "Button107"
        Button107.Size = New System.Drawing.Size(99, 47)
        Button107.TabIndex = 115
        Button107.Text = "Savegame Verwalten"
        Button107.UseVisualStyleBackColor = False
        Button108.AutoEllipsis = True
        Button108.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button108.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button108.Cursor = System.Windows.Forms.Cursors.Arrow
        Button108.Dock = System.Windows.Forms.DockStyle.Left
        Button108.FlatAppearance.BorderSize = 0
        Button108.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button108.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button108.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button108.ForeColor = System.Drawing.Color.White
        Button108.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button108.Location = New System.Drawing.Point(0, 0)
        Button108.Name = "Button108"
        Button108.Size = New System.Drawing.Size(99, 47)
        Button108.TabIndex = 114
        Button108.Text = "Savegame Sichern"
        Button108.UseVisualStyleBackColor = False
        Label229.Dock = System.Windows.Forms.DockStyle.Top
        Label229.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label229.Location = New System.Drawing.Point(0, 0)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(299, 32)
        Label229.TabIndex = 97
        Label229.Text = "Spielstand 3"
        Panel249.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Panel249.Controls.Add(Me.Panel250)
        Panel249.Dock = System.Windows.Forms.DockStyle.Left
        Panel249.Location = New System.Drawing.Point(303, 0)
        Panel249.Name = "Panel249"
        Panel249.Padding = New System.Windows.Forms.Padding(2)
        Panel249.Size = New System.Drawing.Size(303, 306)
        Panel249.TabIndex = 1
        Panel250.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Panel250.Controls.Add(Me.Label216)
        Panel250.Controls.Add(Me.Label217)
        Panel250.Controls.Add(Me.Label218)
        Panel250.Controls.Add(Me.Label219)
        Panel250.Controls.Add(Me.Label220)
        Panel250.Controls.Add(Me.Label221)
        Panel250.Controls.Add(Me.Label366)
        Panel250.Controls.Add(Me.Label367)
        Panel250.Controls.Add(Me.Label368)
        Panel250.Controls.Add(Me.Label369)
        Panel250.Controls.Add(Me.Button168)
        Panel250.Controls.Add(Me.Panel251)
        Panel250.Controls.Add(Me.Label222)
        Panel250.Dock = System.Windows.Forms.DockStyle.Fill
        Panel250.Location = New System.Drawing.Point(2, 2)
        Panel250.Name = "Panel250"
        Panel250.Size = New System.Drawing.Size(299, 302)
        Panel250.TabIndex = 1
        Label216.Dock = System.Windows.Forms.DockStyle.Top
        Label216.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label216.Location = New System.Drawing.Point(0, 212)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(299, 33)
        Label216.TabIndex = 128
        Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label217.Dock = System.Windows.Forms.DockStyle.Top
        Label217.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label217.Location = New System.Drawing.Point(0, 192)
        Label217.Name = "Label217"
        Label217.Size = New System.Drawing.Size(299, 20)
        Label217.TabIndex = 127
        Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label218.Dock = System.Windows.Forms.DockStyle.Top
        Label218.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label218.Location = New System.Drawing.Point(0, 172)
        Label218.Name = "Label218"
        Label218.Size = New System.Drawing.Size(299, 20)
        Label218.TabIndex = 126
        Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label219.Dock = System.Windows.Forms.DockStyle.Top
        Label219.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label219.Location = New System.Drawing.Point(0, 152)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(299, 20)
        Label219.TabIndex = 125
        Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label220.Dock = System.Windows.Forms.DockStyle.Top
        Label220.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label220.Location = New System.Drawing.Point(0, 132)
        Label220.Name = "Label220"
        Label220.Size = New System.Drawing.Size(299, 20)
        Label220.TabIndex = 124
        Label220.Text = "Dieser Spielstand ist Frei."
        Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label221.Dock = System.Windows.Forms.DockStyle.Top
        Label221.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label221.Location = New System.Drawing.Point(0, 112)
        Label221.Name = "Label221"
        Label221.Size = New System.Drawing.Size(299, 20)
        Label221.TabIndex = 122
        Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label366.Dock = System.Windows.Forms.DockStyle.Top
        Label366.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label366.Location = New System.Drawing.Point(0, 92)
        Label366.Name = "Label366"
        Label366.Size = New System.Drawing.Size(299, 20)
        Label366.TabIndex = 121
        Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label367.Dock = System.Windows.Forms.DockStyle.Top
        Label367.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label367.Location = New System.Drawing.Point(0, 72)
        Label367.Name = "Label367"
        Label367.Size = New System.Drawing.Size(299, 20)
        Label367.TabIndex = 120
        Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label368.Dock = System.Windows.Forms.DockStyle.Top
        Label368.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label368.Location = New System.Drawing.Point(0, 52)
        Label368.Name = "Label368"
        Label368.Size = New System.Drawing.Size(299, 20)
        Label368.TabIndex = 119
        Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label369.Dock = System.Windows.Forms.DockStyle.Top
        Label369.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label369.Location = New System.Drawing.Point(0, 32)
        Label369.Name = "Label369"
        Label369.Size = New System.Drawing.Size(299, 20)
        Label369.TabIndex = 123
        Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Button168.AutoSize = True
        Button168.BackColor = System.Drawing.Color.Black
        Button168.FlatAppearance.BorderSize = 0
        Button168.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Button168.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Button168.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button168.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button168.ForeColor = System.Drawing.Color.White
        Button168.Image = CType(resources.GetObject("Button168.Image"), System.Drawing.Image)
        Button168.Location = New System.Drawing.Point(267, 2)
        Button168.Name = "Button168"
        Button168.Size = New System.Drawing.Size(29, 30)
        Button168.TabIndex = 115
        Button168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button168.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Button168.UseVisualStyleBackColor = False
        Panel251.Controls.Add(Me.Button103)
        Panel251.Controls.Add(Me.Button104)
        Panel251.Controls.Add(Me.Button105)
        Panel251.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel251.Location = New System.Drawing.Point(0, 255)
        Panel251.Name = "Panel251"
        Panel251.Size = New System.Drawing.Size(299, 47)
        Panel251.TabIndex = 114
        Button103.AutoEllipsis = True
        Button103.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button103.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button103.Cursor = System.Windows.Forms.Cursors.Arrow
        Button103.Dock = System.Windows.Forms.DockStyle.Left
        Button103.FlatAppearance.BorderSize = 0
        Button103.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button103.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Button103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button103.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button103.ForeColor = System.Drawing.Color.White
        Button103.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button103.Location = New System.Drawing.Point(198, 0)
        Button103.Name = "Button103"
        Button103.Size = New System.Drawing.Size(99, 47)
        Button103.TabIndex = 116
        Button103.Text = "Savegame Löschen"
        Button103.UseVisualStyleBackColor = False
        Button104.AutoEllipsis = True
        Button104.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button104.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button104.Cursor = System.Windows.Forms.Cursors.Arrow
        Button104.Dock = System.Windows.Forms.DockStyle.Left
        Button104.FlatAppearance.BorderSize = 0
        Button104.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button104.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button104.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button104.ForeColor = System.Drawing.Color.White
        Button104.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button104.Location = New System.Drawing.Point(99, 0)
        Button104.Name = "Button104"
        Button104.Size = New System.Drawing.Size(99, 47)
        Button104.TabIndex = 115
        Button104.Text = "Savegame Verwalten"
        Button104.UseVisualStyleBackColor = False
        Button105.AutoEllipsis = True
        Button105.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button105.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button105.Cursor = System.Windows.Forms.Cursors.Arrow
        Button105.Dock = System.Windows.Forms.DockStyle.Left
        Button105.FlatAppearance.BorderSize = 0
        Button105.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button105.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button105.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button105.ForeColor = System.Drawing.Color.White
        Button105.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button105.Location = New System.Drawing.Point(0, 0)
        Button105.Name = "Button105"
        Button105.Size = New System.Drawing.Size(99, 47)
        Button105.TabIndex = 114
        Button105.Text = "Savegame Sichern"
        Button105.UseVisualStyleBackColor = False
        Label222.Dock = System.Windows.Forms.DockStyle.Top
        Label222.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label222.Location = New System.Drawing.Point(0, 0)
        Label222.Name = "Label222"
        Label222.Size = New System.Drawing.Size(299, 32)
        Label222.TabIndex = 97
        Label222.Text = "Spielstand 2"
        Panel243.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Panel243.Controls.Add(Me.Panel244)
        Panel243.Dock = System.Windows.Forms.DockStyle.Left
        Panel243.Location = New System.Drawing.Point(0, 0)
        Panel243.Name = "Panel243"
        Panel243.Padding = New System.Windows.Forms.Padding(2)
        Panel243.Size = New System.Drawing.Size(303, 306)
        Panel243.TabIndex = 0
        Panel244.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Panel244.Controls.Add(Me.Label363)
        Panel244.Controls.Add(Me.Label362)
        Panel244.Controls.Add(Me.Label361)
        Panel244.Controls.Add(Me.Label360)
        Panel244.Controls.Add(Me.Button167)
        Panel244.Controls.Add(Me.Panel248)
        Panel244.Controls.Add(Me.Label201)
        Panel244.Controls.Add(Me.Label202)
        Panel244.Controls.Add(Me.Label210)
        Panel244.Controls.Add(Me.Label213)
        Panel244.Controls.Add(Me.Label214)
        Panel244.Controls.Add(Me.Label215)
        Panel244.Controls.Add(Me.Label200)
        Panel244.Dock = System.Windows.Forms.DockStyle.Fill
        Panel244.Location = New System.Drawing.Point(2, 2)
        Panel244.Name = "Panel244"
        Panel244.Size = New System.Drawing.Size(299, 302)
        Panel244.TabIndex = 1
        Label363.Dock = System.Windows.Forms.DockStyle.Top
        Label363.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label363.Location = New System.Drawing.Point(0, 212)
        Label363.Name = "Label363"
        Label363.Size = New System.Drawing.Size(299, 33)
        Label363.TabIndex = 118
        Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label362.Dock = System.Windows.Forms.DockStyle.Top
        Label362.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label362.Location = New System.Drawing.Point(0, 192)
        Label362.Name = "Label362"
        Label362.Size = New System.Drawing.Size(299, 20)
        Label362.TabIndex = 117
        Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label361.Dock = System.Windows.Forms.DockStyle.Top
        Label361.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label361.Location = New System.Drawing.Point(0, 172)
        Label361.Name = "Label361"
        Label361.Size = New System.Drawing.Size(299, 20)
        Label361.TabIndex = 116
        Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label360.Dock = System.Windows.Forms.DockStyle.Top
        Label360.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label360.Location = New System.Drawing.Point(0, 152)
        Label360.Name = "Label360"
        Label360.Size = New System.Drawing.Size(299, 20)
        Label360.TabIndex = 115
        Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Button167.AutoSize = True
        Button167.BackColor = System.Drawing.Color.Black
        Button167.FlatAppearance.BorderSize = 0
        Button167.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Button167.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Button167.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button167.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button167.ForeColor = System.Drawing.Color.White
        Button167.Image = CType(resources.GetObject("Button167.Image"), System.Drawing.Image)
        Button167.Location = New System.Drawing.Point(268, -1)
        Button167.Name = "Button167"
        Button167.Size = New System.Drawing.Size(29, 30)
        Button167.TabIndex = 46
        Button167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button167.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Button167.UseVisualStyleBackColor = False
        Panel248.Controls.Add(Me.Button102)
        Panel248.Controls.Add(Me.Button101)
        Panel248.Controls.Add(Me.Button100)
        Panel248.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel248.Location = New System.Drawing.Point(0, 255)
        Panel248.Name = "Panel248"
        Panel248.Size = New System.Drawing.Size(299, 47)
        Panel248.TabIndex = 114
        Button102.AutoEllipsis = True
        Button102.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button102.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button102.Cursor = System.Windows.Forms.Cursors.Arrow
        Button102.Dock = System.Windows.Forms.DockStyle.Left
        Button102.FlatAppearance.BorderSize = 0
        Button102.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button102.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Button102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button102.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button102.ForeColor = System.Drawing.Color.White
        Button102.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button102.Location = New System.Drawing.Point(198, 0)
        Button102.Name = "Button102"
        Button102.Size = New System.Drawing.Size(99, 47)
        Button102.TabIndex = 116
        Button102.Text = "Savegame Löschen"
        Button102.UseVisualStyleBackColor = False
        Button101.AutoEllipsis = True
        Button101.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button101.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button101.Cursor = System.Windows.Forms.Cursors.Arrow
        Button101.Dock = System.Windows.Forms.DockStyle.Left
        Button101.FlatAppearance.BorderSize = 0
        Button101.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button101.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button101.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button101.ForeColor = System.Drawing.Color.White
        Button101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button101.Location = New System.Drawing.Point(99, 0)
        Button101.Name = "Button101"
        Button101.Size = New System.Drawing.Size(99, 47)
        Button101.TabIndex = 115
        Button101.Text = "Savegame Verwalten"
        Button101.UseVisualStyleBackColor = False
        Button100.AutoEllipsis = True
        Button100.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button100.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button100.Cursor = System.Windows.Forms.Cursors.Arrow
        Button100.Dock = System.Windows.Forms.DockStyle.Left
        Button100.FlatAppearance.BorderSize = 0
        Button100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Button100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Button100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button100.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button100.ForeColor = System.Drawing.Color.White
        Button100.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button100.Location = New System.Drawing.Point(0, 0)
        Button100.Name = "Button100"
        Button100.Size = New System.Drawing.Size(99, 47)
        Button100.TabIndex = 114
        Button100.Text = "Sicherung Erstellen"
        Button100.UseVisualStyleBackColor = False
        Label201.Dock = System.Windows.Forms.DockStyle.Top
        Label201.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label201.Location = New System.Drawing.Point(0, 132)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(299, 20)
        Label201.TabIndex = 113
        Label201.Text = "Dieser Spielstand ist Frei."
        Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label202.Dock = System.Windows.Forms.DockStyle.Top
        Label202.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label202.Location = New System.Drawing.Point(0, 112)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(299, 20)
        Label202.TabIndex = 111
        Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label210.Dock = System.Windows.Forms.DockStyle.Top
        Label210.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label210.Location = New System.Drawing.Point(0, 92)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(299, 20)
        Label210.TabIndex = 110
        Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label213.Dock = System.Windows.Forms.DockStyle.Top
        Label213.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label213.Location = New System.Drawing.Point(0, 72)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(299, 20)
        Label213.TabIndex = 109
        Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label214.Dock = System.Windows.Forms.DockStyle.Top
        Label214.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label214.Location = New System.Drawing.Point(0, 52)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(299, 20)
        Label214.TabIndex = 108
        Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label215.Dock = System.Windows.Forms.DockStyle.Top
        Label215.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label215.Location = New System.Drawing.Point(0, 32)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(299, 20)
        Label215.TabIndex = 112
        Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label200.Dock = System.Windows.Forms.DockStyle.Top
        Label200.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label200.Location = New System.Drawing.Point(0, 0)
        Label200.Name = "Label200"
        Label200.Size = New System.Drawing.Size(299, 32)
        Label200.TabIndex = 97
        Label200.Text = "Spielstand 1"
        Panel241.Controls.Add(Me.Panel242)
        Panel241.Controls.Add(Me.Label199)
        Panel241.Dock = System.Windows.Forms.DockStyle.Top
        Panel241.Location = New System.Drawing.Point(0, 0)
        Panel241.Name = "Panel241"
        Panel241.Size = New System.Drawing.Size(1265, 50)
        Panel241.TabIndex = 43
        Panel242.Controls.Add(Me.Button99)
        Panel242.Dock = System.Windows.Forms.DockStyle.Right

    End Sub

End Class
