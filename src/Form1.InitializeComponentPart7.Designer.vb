Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'MetroComboBox9
        '
        Me.MetroComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox9.FormattingEnabled = True
        Me.MetroComboBox9.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox9.Location = New System.Drawing.Point(20, 200)
        Me.MetroComboBox9.Name = "MetroComboBox9"
        Me.MetroComboBox9.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox9.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox9.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox9.TabIndex = 166
        '
        'Label42
        '
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label42.Location = New System.Drawing.Point(20, 168)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(200, 32)
        Me.Label42.TabIndex = 158
        Me.Label42.Text = "Helfer (Dünger) Kaufen"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox8
        '
        Me.MetroComboBox8.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox8.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox8.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox8.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox8.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox8.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox8.FormattingEnabled = True
        Me.MetroComboBox8.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox8.Location = New System.Drawing.Point(20, 144)
        Me.MetroComboBox8.Name = "MetroComboBox8"
        Me.MetroComboBox8.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox8.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox8.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox8.TabIndex = 165
        '
        'Label43
        '
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label43.Location = New System.Drawing.Point(20, 112)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 32)
        Me.Label43.TabIndex = 156
        Me.Label43.Text = "Helfer (Saatgut) Kaufen"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox7
        '
        Me.MetroComboBox7.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox7.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox7.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox7.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox7.FormattingEnabled = True
        Me.MetroComboBox7.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox7.Location = New System.Drawing.Point(20, 88)
        Me.MetroComboBox7.Name = "MetroComboBox7"
        Me.MetroComboBox7.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox7.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox7.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox7.TabIndex = 164
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label44.Location = New System.Drawing.Point(20, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 32)
        Me.Label44.TabIndex = 154
        Me.Label44.Text = "Helfer (Treibstoff) Kaufen"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox6
        '
        Me.MetroComboBox6.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox6.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox6.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox6.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox6.FormattingEnabled = True
        Me.MetroComboBox6.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox6.Location = New System.Drawing.Point(20, 32)
        Me.MetroComboBox6.Name = "MetroComboBox6"
        Me.MetroComboBox6.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox6.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox6.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox6.TabIndex = 163
        '
        'Label45
        '
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label45.Location = New System.Drawing.Point(20, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(200, 32)
        Me.Label45.TabIndex = 152
        Me.Label45.Text = "Kraftstoffverbrauch Niedrig"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel88
        '
        Me.Panel88.Controls.Add(Me.MetroTextbox53)
        Me.Panel88.Controls.Add(Me.Label40)
        Me.Panel88.Controls.Add(Me.MetroComboBox14)
        Me.Panel88.Controls.Add(Me.Label46)
        Me.Panel88.Controls.Add(Me.MetroComboBox13)
        Me.Panel88.Controls.Add(Me.Label49)
        Me.Panel88.Controls.Add(Me.MetroComboBox12)
        Me.Panel88.Controls.Add(Me.Label51)
        Me.Panel88.Controls.Add(Me.MetroComboBox11)
        Me.Panel88.Controls.Add(Me.Label53)
        Me.Panel88.Controls.Add(Me.MetroComboBox10)
        Me.Panel88.Controls.Add(Me.Label54)
        Me.Panel88.Controls.Add(Me.MetroTextbox48)
        Me.Panel88.Controls.Add(Me.Label56)
        Me.Panel88.Controls.Add(Me.MetroTextbox49)
        Me.Panel88.Controls.Add(Me.Label55)
        Me.Panel88.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel88.Location = New System.Drawing.Point(220, 0)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.Panel88.Size = New System.Drawing.Size(220, 454)
        Me.Panel88.TabIndex = 174
        '
        'MetroTextbox53
        '
        Me.MetroTextbox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox53.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox53.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox53.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox53.HideSelection = False
        Me.MetroTextbox53.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox53.Location = New System.Drawing.Point(20, 422)
        Me.MetroTextbox53.Name = "MetroTextbox53"
        Me.MetroTextbox53.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox53.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox53.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox53.TabIndex = 179
        '
        'Label40
        '
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label40.Location = New System.Drawing.Point(20, 390)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(200, 32)
        Me.Label40.TabIndex = 160
        Me.Label40.Text = "Schwierigkeit"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox14
        '
        Me.MetroComboBox14.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox14.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox14.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox14.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox14.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox14.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox14.FormattingEnabled = True
        Me.MetroComboBox14.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox14.Location = New System.Drawing.Point(20, 366)
        Me.MetroComboBox14.Name = "MetroComboBox14"
        Me.MetroComboBox14.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox14.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox14.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox14.TabIndex = 171
        '
        'Label46
        '
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label46.Location = New System.Drawing.Point(20, 334)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(200, 32)
        Me.Label46.TabIndex = 150
        Me.Label46.Text = "Kalk Erforderlich"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox13
        '
        Me.MetroComboBox13.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox13.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox13.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox13.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox13.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox13.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox13.FormattingEnabled = True
        Me.MetroComboBox13.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox13.Location = New System.Drawing.Point(20, 310)
        Me.MetroComboBox13.Name = "MetroComboBox13"
        Me.MetroComboBox13.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox13.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox13.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox13.TabIndex = 170
        '
        'Label49
        '
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label49.Location = New System.Drawing.Point(20, 278)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(200, 32)
        Me.Label49.TabIndex = 146
        Me.Label49.Text = "Pflügen Notwendig"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox12
        '
        Me.MetroComboBox12.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox12.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox12.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox12.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox12.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox12.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox12.FormattingEnabled = True
        Me.MetroComboBox12.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox12.Location = New System.Drawing.Point(20, 254)
        Me.MetroComboBox12.Name = "MetroComboBox12"
        Me.MetroComboBox12.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox12.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox12.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox12.TabIndex = 169
        '
        'Label51
        '
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label51.Location = New System.Drawing.Point(20, 222)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(200, 32)
        Me.Label51.TabIndex = 142
        Me.Label51.Text = "Automatischer Motorstart"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox11
        '
        Me.MetroComboBox11.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox11.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox11.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox11.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox11.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox11.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox11.FormattingEnabled = True
        Me.MetroComboBox11.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox11.Location = New System.Drawing.Point(20, 198)
        Me.MetroComboBox11.Name = "MetroComboBox11"
        Me.MetroComboBox11.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox11.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox11.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox11.TabIndex = 168
        '
        'Label53
        '
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label53.Location = New System.Drawing.Point(20, 166)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(200, 32)
        Me.Label53.TabIndex = 138
        Me.Label53.Text = "Verkehr"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox10
        '
        Me.MetroComboBox10.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox10.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox10.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox10.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox10.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox10.FormattingEnabled = True
        Me.MetroComboBox10.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox10.Location = New System.Drawing.Point(20, 142)
        Me.MetroComboBox10.Name = "MetroComboBox10"
        Me.MetroComboBox10.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox10.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox10.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox10.TabIndex = 167
        '
        'Label54
        '
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label54.Location = New System.Drawing.Point(20, 110)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(200, 32)
        Me.Label54.TabIndex = 136
        Me.Label54.Text = "Pflanzen Sterben"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox48
        '
        Me.MetroTextbox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox48.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox48.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox48.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox48.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox48.HideSelection = False
        Me.MetroTextbox48.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox48.Location = New System.Drawing.Point(20, 87)
        Me.MetroTextbox48.Name = "MetroTextbox48"
        Me.MetroTextbox48.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox48.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox48.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox48.TabIndex = 174
        '
        'Label56
        '
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label56.Location = New System.Drawing.Point(20, 55)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(200, 32)
        Me.Label56.TabIndex = 132
        Me.Label56.Text = "Savegame Name"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox49
        '
        Me.MetroTextbox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox49.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox49.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox49.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox49.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox49.HideSelection = False
        Me.MetroTextbox49.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox49.Location = New System.Drawing.Point(20, 32)
        Me.MetroTextbox49.Name = "MetroTextbox49"
        Me.MetroTextbox49.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox49.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox49.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox49.TabIndex = 175
        '
        'Label55
        '
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label55.Location = New System.Drawing.Point(20, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(200, 32)
        Me.Label55.TabIndex = 134
        Me.Label55.Text = "Spieler Name"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel87
        '
        Me.Panel87.Controls.Add(Me.MetroComboBox18)
        Me.Panel87.Controls.Add(Me.Label47)
        Me.Panel87.Controls.Add(Me.MetroComboBox17)
        Me.Panel87.Controls.Add(Me.Label50)
        Me.Panel87.Controls.Add(Me.MetroComboBox16)
        Me.Panel87.Controls.Add(Me.Label52)
        Me.Panel87.Controls.Add(Me.MetroTextbox45)
        Me.Panel87.Controls.Add(Me.Label58)
        Me.Panel87.Controls.Add(Me.MetroTextbox44)
        Me.Panel87.Controls.Add(Me.Label57)
        Me.Panel87.Controls.Add(Me.MetroTextbox46)
        Me.Panel87.Controls.Add(Me.Label59)
        Me.Panel87.Controls.Add(Me.MetroTextbox47)
        Me.Panel87.Controls.Add(Me.Label60)
        Me.Panel87.Controls.Add(Me.MetroTextbox43)
        Me.Panel87.Controls.Add(Me.Label61)
        Me.Panel87.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel87.Location = New System.Drawing.Point(0, 0)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.Panel87.Size = New System.Drawing.Size(220, 454)
        Me.Panel87.TabIndex = 173
        '
        'MetroComboBox18
        '
        Me.MetroComboBox18.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox18.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox18.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox18.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox18.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox18.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox18.FormattingEnabled = True
        Me.MetroComboBox18.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox18.Location = New System.Drawing.Point(20, 419)
        Me.MetroComboBox18.Name = "MetroComboBox18"
        Me.MetroComboBox18.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox18.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox18.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox18.TabIndex = 171
        '
        'Label47
        '
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label47.Location = New System.Drawing.Point(20, 387)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(200, 32)
        Me.Label47.TabIndex = 148
        Me.Label47.Text = "Unkraut"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox17
        '
        Me.MetroComboBox17.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox17.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox17.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox17.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox17.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox17.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox17.FormattingEnabled = True
        Me.MetroComboBox17.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox17.Location = New System.Drawing.Point(20, 363)
        Me.MetroComboBox17.Name = "MetroComboBox17"
        Me.MetroComboBox17.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox17.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox17.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox17.TabIndex = 170
        '
        'Label50
        '
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label50.Location = New System.Drawing.Point(20, 331)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(200, 32)
        Me.Label50.TabIndex = 144
        Me.Label50.Text = "Frucht Zerstörung"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroComboBox16
        '
        Me.MetroComboBox16.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox16.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox16.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox16.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox16.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox16.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox16.FormattingEnabled = True
        Me.MetroComboBox16.Items.AddRange(New Object() {"true", "false"})
        Me.MetroComboBox16.Location = New System.Drawing.Point(20, 307)
        Me.MetroComboBox16.Name = "MetroComboBox16"
        Me.MetroComboBox16.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox16.Size = New System.Drawing.Size(200, 24)
        Me.MetroComboBox16.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox16.TabIndex = 169
        '
        'Label52
        '
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label52.Location = New System.Drawing.Point(20, 275)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(200, 32)
        Me.Label52.TabIndex = 140
        Me.Label52.Text = "Stop und Los"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox45
        '
        Me.MetroTextbox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox45.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox45.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox45.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox45.HideSelection = False
        Me.MetroTextbox45.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox45.Location = New System.Drawing.Point(20, 252)
        Me.MetroTextbox45.Name = "MetroTextbox45"
        Me.MetroTextbox45.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox45.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox45.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox45.TabIndex = 174
        '
        'Label58
        '
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label58.Location = New System.Drawing.Point(20, 220)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(200, 32)
        Me.Label58.TabIndex = 128
        Me.Label58.Text = "Geld"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox44
        '
        Me.MetroTextbox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox44.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox44.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox44.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox44.HideSelection = False
        Me.MetroTextbox44.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox44.Location = New System.Drawing.Point(20, 197)
        Me.MetroTextbox44.Name = "MetroTextbox44"
        Me.MetroTextbox44.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox44.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox44.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox44.TabIndex = 173
        '
        'Label57
        '
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label57.Location = New System.Drawing.Point(20, 165)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(200, 32)
        Me.Label57.TabIndex = 130
        Me.Label57.Text = "Schulden Rate"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox46
        '
        Me.MetroTextbox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox46.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox46.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox46.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox46.HideSelection = False
        Me.MetroTextbox46.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox46.Location = New System.Drawing.Point(20, 142)
        Me.MetroTextbox46.Name = "MetroTextbox46"
        Me.MetroTextbox46.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox46.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox46.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox46.TabIndex = 175
        '
        'Label59
        '
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label59.Location = New System.Drawing.Point(20, 110)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(200, 32)
        Me.Label59.TabIndex = 126
        Me.Label59.Text = "Schulden"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox47
        '
        Me.MetroTextbox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox47.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox47.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox47.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox47.HideSelection = False
        Me.MetroTextbox47.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox47.Location = New System.Drawing.Point(20, 87)
        Me.MetroTextbox47.Name = "MetroTextbox47"
        Me.MetroTextbox47.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox47.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox47.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox47.TabIndex = 176
        '
        'Label60
        '
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label60.Location = New System.Drawing.Point(20, 55)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(200, 32)
        Me.Label60.TabIndex = 124
        Me.Label60.Text = "Farbe"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MetroTextbox43
        '
        Me.MetroTextbox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox43.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox43.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox43.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox43.HideSelection = False
        Me.MetroTextbox43.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox43.Location = New System.Drawing.Point(20, 32)
        Me.MetroTextbox43.Name = "MetroTextbox43"
        Me.MetroTextbox43.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox43.Size = New System.Drawing.Size(200, 23)
        Me.MetroTextbox43.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox43.TabIndex = 172
        '
        'Label61
        '
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label61.Location = New System.Drawing.Point(20, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(200, 32)
        Me.Label61.TabIndex = 122
        Me.Label61.Text = "Farm Name"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(24, 170)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(95, 15)
        Me.Label39.TabIndex = 103
        Me.Label39.Text = "Farm Auswählen"
        '
        'Panel82
        '
        Me.Panel82.Controls.Add(Me.Label91)
        Me.Panel82.Controls.Add(Me.Label92)
        Me.Panel82.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel82.Location = New System.Drawing.Point(0, 120)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Padding = New System.Windows.Forms.Padding(5, 14, 0, 0)
        Me.Panel82.Size = New System.Drawing.Size(1265, 42)
        Me.Panel82.TabIndex = 66
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(101, 14)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(81, 20)
        Me.Label91.TabIndex = 28
        Me.Label91.Text = "Bearbeiten"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(5, 14)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(96, 20)
        Me.Label92.TabIndex = 44
        Me.Label92.Text = "[ Savegame ]"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel83
        '
        Me.Panel83.Controls.Add(Me.Label85)
        Me.Panel83.Controls.Add(Me.PictureBox14)
        Me.Panel83.Controls.Add(Me.Label84)
        Me.Panel83.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel83.Location = New System.Drawing.Point(0, 50)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(1265, 70)
        Me.Panel83.TabIndex = 65
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(64, 41)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(190, 20)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = "Ändere die standard Werte."
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox14.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(58, 70)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(64, 10)
        Me.Label84.Name = "Label84"
        Me.Label84.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label84.Size = New System.Drawing.Size(84, 31)
        Me.Label84.TabIndex = 38
        Me.Label84.Text = "Allgemein"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel78
        '
        Me.Panel78.Controls.Add(Me.Panel79)
        Me.Panel78.Controls.Add(Me.Label38)
        Me.Panel78.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel78.Location = New System.Drawing.Point(0, 0)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(1265, 50)
        Me.Panel78.TabIndex = 45
        '
        'Panel79
        '
        Me.Panel79.Controls.Add(Me.Button28)
        Me.Panel79.Controls.Add(Me.Panel80)
        Me.Panel79.Controls.Add(Me.Button31)
        Me.Panel79.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel79.Location = New System.Drawing.Point(833, 0)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel79.Size = New System.Drawing.Size(432, 50)
        Me.Panel79.TabIndex = 44
        '
        'Button28
        '
        Me.Button28.AutoSize = True
        Me.Button28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button28.BackColor = System.Drawing.Color.LimeGreen
        Me.Button28.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Image = CType(resources.GetObject("Button28.Image"), System.Drawing.Image)
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.Location = New System.Drawing.Point(183, 10)
        Me.Button28.Name = "Button28"
        Me.Button28.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button28.Size = New System.Drawing.Size(85, 30)
        Me.Button28.TabIndex = 41
        Me.Button28.Text = "Fertig"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel80.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel80.Location = New System.Drawing.Point(268, 10)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(5, 30)
        Me.Panel80.TabIndex = 42
        '
        'Button31
        '
        Me.Button31.AutoSize = True
        Me.Button31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button31.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Image = CType(resources.GetObject("Button31.Image"), System.Drawing.Image)
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.Location = New System.Drawing.Point(273, 10)
        Me.Button31.Name = "Button31"
        Me.Button31.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button31.Size = New System.Drawing.Size(149, 30)
        Me.Button31.TabIndex = 40
        Me.Button31.Text = "Zurück zum Start"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label38.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(0, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(269, 50)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "SavegameStudio"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.Label152)
        Me.TabPage7.Controls.Add(Me.DataGridView1)
        Me.TabPage7.Controls.Add(Me.Panel97)
        Me.TabPage7.Controls.Add(Me.Panel96)
        Me.TabPage7.Controls.Add(Me.Panel95)
        Me.TabPage7.Controls.Add(Me.Panel94)
        Me.TabPage7.Controls.Add(Me.Panel91)
        Me.TabPage7.ForeColor = System.Drawing.Color.White
        Me.TabPage7.Location = New System.Drawing.Point(4, 9)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Black
        Me.Label152.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label152.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label152.Location = New System.Drawing.Point(0, 649)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(1265, 20)
        Me.Label152.TabIndex = 102
        Me.Label152.Text = "Drücke Enter in der Zelle um das Bearbeiten zu Beenden."
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Black
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.claasName, Me.id, Me.fileName, Me.fillType, Me.fillLevel})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView1.GridColor = System.Drawing.Color.Black
        Me.DataGridView1.Location = New System.Drawing.Point(0, 247)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(1265, 402)
        Me.DataGridView1.TabIndex = 101
        '
        'claasName
        '
        Me.claasName.HeaderText = "Name"
        Me.claasName.Name = "claasName"
        Me.claasName.ReadOnly = True
        Me.claasName.Width = 300
        '
        'id
        '
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Width = 50
        '
        'fileName
        '
        Me.fileName.HeaderText = "fileName"
        Me.fileName.Name = "fileName"
        Me.fileName.ReadOnly = True
        Me.fileName.Width = 450
        '
        'fillType
        '
        Me.fillType.HeaderText = "fillType"
        Me.fillType.Name = "fillType"
        Me.fillType.ReadOnly = True
        Me.fillType.Width = 200
        '
        'fillLevel
        '
        Me.fillLevel.HeaderText = "fillLevel"
        Me.fillLevel.Name = "fillLevel"
        Me.fillLevel.Width = 222
        '
        'Panel97
        '
        Me.Panel97.Controls.Add(Me.MetroComboBox21)
        Me.Panel97.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel97.Location = New System.Drawing.Point(0, 209)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(1265, 38)
        Me.Panel97.TabIndex = 70
        '
        'MetroComboBox21
        '
        Me.MetroComboBox21.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox21.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox21.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox21.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox21.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox21.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox21.FormattingEnabled = True
        Me.MetroComboBox21.Location = New System.Drawing.Point(0, 0)
        Me.MetroComboBox21.Name = "MetroComboBox21"
        Me.MetroComboBox21.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox21.Size = New System.Drawing.Size(1265, 24)
        Me.MetroComboBox21.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox21.TabIndex = 0
        '
        'Panel96
        '
        Me.Panel96.Controls.Add(Me.Label68)
        Me.Panel96.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel96.Location = New System.Drawing.Point(0, 162)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(1265, 47)
        Me.Panel96.TabIndex = 69
        '
        'Label68
        '
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(0, 27)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(1265, 20)
        Me.Label68.TabIndex = 29
        Me.Label68.Text = "Item Auswählen"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel95
        '
        Me.Panel95.Controls.Add(Me.Label36)
        Me.Panel95.Controls.Add(Me.Label41)
        Me.Panel95.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel95.Location = New System.Drawing.Point(0, 120)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Padding = New System.Windows.Forms.Padding(5, 14, 0, 0)
        Me.Panel95.Size = New System.Drawing.Size(1265, 42)
        Me.Panel95.TabIndex = 68
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(101, 14)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(81, 20)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Bearbeiten"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(5, 14)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 20)
        Me.Label41.TabIndex = 44
        Me.Label41.Text = "[ Savegame ]"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel94
        '
        Me.Panel94.Controls.Add(Me.Label112)
        Me.Panel94.Controls.Add(Me.PictureBox15)
        Me.Panel94.Controls.Add(Me.Label113)
        Me.Panel94.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel94.Location = New System.Drawing.Point(0, 50)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(1265, 70)
        Me.Panel94.TabIndex = 67
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(77, 41)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(156, 20)
        Me.Label112.TabIndex = 40
        Me.Label112.Text = "Ändere die Füllstände."
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox15.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 39
        Me.PictureBox15.TabStop = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(77, 10)
        Me.Label113.Name = "Label113"
        Me.Label113.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label113.Size = New System.Drawing.Size(84, 31)
        Me.Label113.TabIndex = 41
        Me.Label113.Text = "Füllstände"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel91
        '
        Me.Panel91.Controls.Add(Me.Panel92)
        Me.Panel91.Controls.Add(Me.Label35)
        Me.Panel91.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel91.Location = New System.Drawing.Point(0, 0)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(1265, 50)
        Me.Panel91.TabIndex = 46
        '
        'Panel92
        '
        Me.Panel92.Controls.Add(Me.Button27)
        Me.Panel92.Controls.Add(Me.Panel93)
        Me.Panel92.Controls.Add(Me.Button33)
    End Sub
End Class
