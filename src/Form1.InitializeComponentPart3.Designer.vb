Partial Class Form1
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MetroTabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTabControl1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.MetroTabControl1.HeaderItemColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl1.HotTrack = True
        Me.MetroTabControl1.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl1.ImageWidth = 5
        Me.MetroTabControl1.ItemColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl1.ItemForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTabControl1.ItemSize = New System.Drawing.Size(10, 5)
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 78)
        Me.MetroTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.MetroTabControl1.Multiline = True
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.MetroTabControl1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.SelectedForeColor = System.Drawing.Color.White
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.SelectedItemLineWidth = 1
        Me.MetroTabControl1.SelectedTabIsBold = False
        Me.MetroTabControl1.Size = New System.Drawing.Size(1273, 720)
        Me.MetroTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl1.Style = MetroSuite.Design.Style.Dark
        Me.MetroTabControl1.TabContainerColor = System.Drawing.Color.Black
        Me.MetroTabControl1.TabIndex = 107
        Me.MetroTabControl1.TriangleWidth = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Panel190)
        Me.TabPage1.Controls.Add(Me.Panel188)
        Me.TabPage1.Controls.Add(Me.Panel187)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 9)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Panel190
        '
        Me.Panel190.Controls.Add(Me.Button114)
        Me.Panel190.Controls.Add(Me.Button80)
        Me.Panel190.Controls.Add(Me.Panel4)
        Me.Panel190.Controls.Add(Me.Panel21)
        Me.Panel190.Controls.Add(Me.Panel18)
        Me.Panel190.Controls.Add(Me.Panel160)
        Me.Panel190.Controls.Add(Me.Panel15)
        Me.Panel190.Controls.Add(Me.Panel41)
        Me.Panel190.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel190.Location = New System.Drawing.Point(0, 240)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(1265, 450)
        Me.Panel190.TabIndex = 116
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(37, 189)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(75, 23)
        Me.Button114.TabIndex = 115
        Me.Button114.Text = "Button114"
        Me.Button114.UseVisualStyleBackColor = True
        Me.Button114.Visible = False
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(165, 189)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(75, 23)
        Me.Button80.TabIndex = 114
        Me.Button80.Text = "Button80"
        Me.Button80.UseVisualStyleBackColor = True
        Me.Button80.Visible = False
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel160.Controls.Add(Me.Panel192)
        Me.Panel160.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel160.Location = New System.Drawing.Point(957, 215)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel160.Size = New System.Drawing.Size(272, 223)
        Me.Panel160.TabIndex = 113
        '
        'Panel192
        '
        Me.Panel192.BackColor = System.Drawing.Color.Black
        Me.Panel192.Controls.Add(Me.Panel161)
        Me.Panel192.Controls.Add(Me.Panel162)
        Me.Panel192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel192.Location = New System.Drawing.Point(2, 2)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(268, 219)
        Me.Panel192.TabIndex = 0
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.Black
        Me.Panel161.Controls.Add(Me.Button7)
        Me.Panel161.Controls.Add(Me.Panel183)
        Me.Panel161.Controls.Add(Me.Panel166)
        Me.Panel161.Controls.Add(Me.Panel165)
        Me.Panel161.Controls.Add(Me.Label19)
        Me.Panel161.Controls.Add(Me.Panel184)
        Me.Panel161.Controls.Add(Me.MetroComboBox1)
        Me.Panel161.Controls.Add(Me.Button48)
        Me.Panel161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel161.Location = New System.Drawing.Point(0, 33)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(268, 186)
        Me.Panel161.TabIndex = 3
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(0, 142)
        Me.Button7.Name = "Button7"
        Me.Button7.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button7.Size = New System.Drawing.Size(268, 44)
        Me.Button7.TabIndex = 108
        Me.Button7.TabStop = False
        Me.Button7.Text = "SPIELEN"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel183
        '
        Me.Panel183.Controls.Add(Me.Label164)
        Me.Panel183.Controls.Add(Me.Label165)
        Me.Panel183.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel183.Location = New System.Drawing.Point(0, 48)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel183.Size = New System.Drawing.Size(268, 23)
        Me.Panel183.TabIndex = 113
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label164.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(167, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(96, 23)
        Me.Label164.TabIndex = 8
        Me.Label164.Text = "Operational"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label165.Location = New System.Drawing.Point(5, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(139, 23)
        Me.Label165.TabIndex = 7
        Me.Label165.Text = "Farming Simulator 19"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel166
        '
        Me.Panel166.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel166.Location = New System.Drawing.Point(0, 40)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(268, 8)
        Me.Panel166.TabIndex = 115
        '
        'Panel165
        '
        Me.Panel165.Controls.Add(Me.Label153)
        Me.Panel165.Controls.Add(Me.Label154)
        Me.Panel165.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel165.Location = New System.Drawing.Point(0, 17)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel165.Size = New System.Drawing.Size(268, 23)
        Me.Panel165.TabIndex = 116
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label153.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(167, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(96, 23)
        Me.Label153.TabIndex = 8
        Me.Label153.Text = "Operational"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label154.Location = New System.Drawing.Point(5, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(138, 23)
        Me.Label154.TabIndex = 7
        Me.Label154.Text = "FarmingStudio 21"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label19.Location = New System.Drawing.Point(30, 102)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(234, 13)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Mod Ordner Auswählen"
        '
        'Panel184
        '
        Me.Panel184.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel184.Location = New System.Drawing.Point(0, 0)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(268, 17)
        Me.Panel184.TabIndex = 114
        '
        'MetroComboBox1
        '
        Me.MetroComboBox1.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MetroComboBox1.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox1.FormattingEnabled = True
        Me.MetroComboBox1.Location = New System.Drawing.Point(30, 118)
        Me.MetroComboBox1.Name = "MetroComboBox1"
        Me.MetroComboBox1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox1.Size = New System.Drawing.Size(238, 24)
        Me.MetroComboBox1.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox1.TabIndex = 111
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Image = CType(resources.GetObject("Button48.Image"), System.Drawing.Image)
        Me.Button48.Location = New System.Drawing.Point(-1, 118)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(31, 24)
        Me.Button48.TabIndex = 112
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Panel162
        '
        Me.Panel162.Controls.Add(Me.Label151)
        Me.Panel162.Controls.Add(Me.PictureBox18)
        Me.Panel162.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel162.Location = New System.Drawing.Point(0, 0)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(268, 33)
        Me.Panel162.TabIndex = 117
        '
        'Label151
        '
        Me.Label151.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label151.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.LightGray
        Me.Label151.Location = New System.Drawing.Point(38, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(227, 33)
        Me.Label151.TabIndex = 1
        Me.Label151.Text = "Update Status"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox18.TabIndex = 0
        Me.PictureBox18.TabStop = False
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel41.Controls.Add(Me.Panel42)
        Me.Panel41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel41.Location = New System.Drawing.Point(649, 17)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel41.Size = New System.Drawing.Size(272, 170)
        Me.Panel41.TabIndex = 107
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Black
        Me.Panel42.Controls.Add(Me.Label20)
        Me.Panel42.Controls.Add(Me.Button10)
        Me.Panel42.Controls.Add(Me.Panel43)
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel42.Location = New System.Drawing.Point(2, 2)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(268, 166)
        Me.Panel42.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Location = New System.Drawing.Point(0, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(4)
        Me.Label20.Size = New System.Drawing.Size(268, 86)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Mit FarmingControl kannst du die Einstellungen von deinem Spiel oder sogar der Mo" &
    "ds Anpassen."
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.Location = New System.Drawing.Point(0, 136)
        Me.Button10.Name = "Button10"
        Me.Button10.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button10.Size = New System.Drawing.Size(268, 30)
        Me.Button10.TabIndex = 33
        Me.Button10.Text = "FarmControl Öffnen"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Label203)
        Me.Panel43.Controls.Add(Me.Label21)
        Me.Panel43.Controls.Add(Me.PictureBox10)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel43.Location = New System.Drawing.Point(0, 0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(268, 33)
        Me.Panel43.TabIndex = 0
        '
        'Label203
        '
        Me.Label203.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label203.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label203.Location = New System.Drawing.Point(228, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(40, 33)
        Me.Label203.TabIndex = 2
        Me.Label203.Text = "v1.2"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.LightGray
        Me.Label21.Location = New System.Drawing.Point(38, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(154, 33)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "FarmingControl"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Panel188
        '
        Me.Panel188.Controls.Add(Me.Panel189)
        Me.Panel188.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel188.Location = New System.Drawing.Point(0, 208)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Padding = New System.Windows.Forms.Padding(0, 15, 0, 15)
        Me.Panel188.Size = New System.Drawing.Size(1265, 32)
        Me.Panel188.TabIndex = 115
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel189.Location = New System.Drawing.Point(0, 15)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel189.Size = New System.Drawing.Size(1265, 2)
        Me.Panel189.TabIndex = 0
        '
        'Panel187
        '
        Me.Panel187.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel187.Controls.Add(Me.Panel25)
        Me.Panel187.Controls.Add(Me.Panel27)
        Me.Panel187.Controls.Add(Me.Panel6)
        Me.Panel187.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel187.Location = New System.Drawing.Point(0, 0)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(1265, 208)
        Me.Panel187.TabIndex = 114
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Panel34)
        Me.TabPage2.Controls.Add(Me.MetroTabControl2)
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 9)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Panel60)
        Me.Panel34.Controls.Add(Me.Label17)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(3, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1259, 50)
        Me.Panel34.TabIndex = 41
        '
        'Panel60
        '
        Me.Panel60.Controls.Add(Me.Button22)
        Me.Panel60.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel60.Location = New System.Drawing.Point(412, 0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel60.Size = New System.Drawing.Size(847, 50)
        Me.Panel60.TabIndex = 45
        '
        'Button22
        '
        Me.Button22.AutoSize = True
        Me.Button22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button22.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.Location = New System.Drawing.Point(688, 10)
        Me.Button22.Name = "Button22"
        Me.Button22.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button22.Size = New System.Drawing.Size(149, 30)
        Me.Button22.TabIndex = 40
        Me.Button22.Text = "Zurück zum Start"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(269, 50)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "FarmingControl"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTabControl2
        '
        Me.MetroTabControl2.Alignment = System.Windows.Forms.TabAlignment.Top
        Me.MetroTabControl2.AnimationSpeed = 50
        Me.MetroTabControl2.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl2.AutoBackColor = False
        Me.MetroTabControl2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTabControl2.Controls.Add(Me.TabPage10)
        Me.MetroTabControl2.Controls.Add(Me.TabPage11)
        Me.MetroTabControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MetroTabControl2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTabControl2.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.MetroTabControl2.HeaderItemColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl2.HotTrack = True
        Me.MetroTabControl2.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl2.ImageWidth = 2
        Me.MetroTabControl2.ItemColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl2.ItemForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTabControl2.ItemSize = New System.Drawing.Size(10, 15)
        Me.MetroTabControl2.Location = New System.Drawing.Point(3, 35)
        Me.MetroTabControl2.Multiline = True
        Me.MetroTabControl2.Name = "MetroTabControl2"
        Me.MetroTabControl2.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl2.SelectedForeColor = System.Drawing.Color.White
        Me.MetroTabControl2.SelectedIndex = 0
        Me.MetroTabControl2.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl2.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl2.SelectedTabIsBold = False
        Me.MetroTabControl2.Size = New System.Drawing.Size(1259, 669)
        Me.MetroTabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl2.Style = MetroSuite.Design.Style.Dark
        Me.MetroTabControl2.TabContainerColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl2.TabIndex = 44
        Me.MetroTabControl2.TriangleWidth = 3
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Black
        Me.TabPage10.Controls.Add(Me.Panel37)
        Me.TabPage10.ForeColor = System.Drawing.Color.White
        Me.TabPage10.Location = New System.Drawing.Point(4, 19)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1251, 646)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "TabPage10"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Panel45)
        Me.Panel37.Controls.Add(Me.Panel40)
        Me.Panel37.Controls.Add(Me.Panel39)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel37.Location = New System.Drawing.Point(3, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel37.Size = New System.Drawing.Size(1245, 610)
        Me.Panel37.TabIndex = 43
        '
        'Panel45
        '
        Me.Panel45.AutoScroll = True
        Me.Panel45.BackColor = System.Drawing.Color.Black
        Me.Panel45.Controls.Add(Me.Panel218)
        Me.Panel45.Controls.Add(Me.Panel103)
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel45.Location = New System.Drawing.Point(5, 93)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(1235, 509)
        Me.Panel45.TabIndex = 34
        '
        'Panel218
        '
        Me.Panel218.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel218.Controls.Add(Me.MetroSwitch9)
        Me.Panel218.Controls.Add(Me.Label212)
        Me.Panel218.Controls.Add(Me.Label144)
        Me.Panel218.Controls.Add(Me.MetroSwitch11)
        Me.Panel218.Controls.Add(Me.Label208)
        Me.Panel218.Controls.Add(Me.Label197)
        Me.Panel218.Controls.Add(Me.MetroSwitch3)
        Me.Panel218.Controls.Add(Me.Label196)
        Me.Panel218.Controls.Add(Me.Button82)
        Me.Panel218.Controls.Add(Me.MetroSwitch10)
        Me.Panel218.Controls.Add(Me.Button15)
        Me.Panel218.Controls.Add(Me.Button14)
        Me.Panel218.Location = New System.Drawing.Point(0, 0)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(513, 415)
        Me.Panel218.TabIndex = 39
        '
        'MetroSwitch9
        '
        Me.MetroSwitch9.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch9.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch9.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch9.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch9.Location = New System.Drawing.Point(18, 160)
        Me.MetroSwitch9.Name = "MetroSwitch9"
        Me.MetroSwitch9.Size = New System.Drawing.Size(49, 23)
        Me.MetroSwitch9.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch9.TabIndex = 44
        '
        'Label212
        '
        Me.Label212.Location = New System.Drawing.Point(14, 140)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(156, 15)
        Me.Label212.TabIndex = 43
        Me.Label212.Text = "FarmingPlay"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label144.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label144.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(0, 380)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(513, 35)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "Für manche Funktionen sind Erweiterte Rechte erforderlich"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'MetroSwitch11
        '
        Me.MetroSwitch11.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch11.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch11.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch11.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch11.Location = New System.Drawing.Point(17, 98)
        Me.MetroSwitch11.Name = "MetroSwitch11"
        Me.MetroSwitch11.Size = New System.Drawing.Size(49, 23)
        Me.MetroSwitch11.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch11.TabIndex = 37
        '
        'Label208
        '
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Location = New System.Drawing.Point(56, 305)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(121, 21)
        Me.Label208.TabIndex = 33
        Me.Label208.Text = "LS19 Sicherung"
        Me.Label208.Visible = False
        '
        'Label197
        '
        Me.Label197.ForeColor = System.Drawing.Color.White
        Me.Label197.Location = New System.Drawing.Point(15, 79)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(156, 21)
        Me.Label197.TabIndex = 38
        Me.Label197.Text = "LS19 Intro Überspringen"
        '
        'MetroSwitch3
        '
        Me.MetroSwitch3.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch3.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch3.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch3.Location = New System.Drawing.Point(59, 329)
        Me.MetroSwitch3.Name = "MetroSwitch3"
        Me.MetroSwitch3.Size = New System.Drawing.Size(49, 23)
        Me.MetroSwitch3.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch3.TabIndex = 32
        Me.MetroSwitch3.Visible = False
        '
        'Label196
        '
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(14, 20)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(156, 21)
        Me.Label196.TabIndex = 36
        Me.Label196.Text = "LS19 Entwicklermodus"
        '
        'Button82
        '
        Me.Button82.AutoEllipsis = True
        Me.Button82.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button82.FlatAppearance.BorderSize = 0
        Me.Button82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.White
        Me.Button82.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button82.Location = New System.Drawing.Point(331, 79)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(152, 42)
        Me.Button82.TabIndex = 31
        Me.Button82.Text = "LS19 Problembehandlung"
        Me.Button82.UseVisualStyleBackColor = False
        Me.Button82.Visible = False
        '
        'MetroSwitch10
        '
        Me.MetroSwitch10.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch10.CheckColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch10.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch10.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch10.Location = New System.Drawing.Point(16, 39)
        Me.MetroSwitch10.Name = "MetroSwitch10"
        Me.MetroSwitch10.Size = New System.Drawing.Size(49, 23)
        Me.MetroSwitch10.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch10.TabIndex = 35
        '
        'Button15
        '
        Me.Button15.AutoEllipsis = True
        Me.Button15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(331, 20)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(152, 42)
        Me.Button15.TabIndex = 30
        Me.Button15.Text = "LS19 Zurücksetzen"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.AutoEllipsis = True
        Me.Button14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(331, 172)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(152, 42)
        Me.Button14.TabIndex = 28
        Me.Button14.Text = "LS19 Hintergrund Ändern"
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button14.Visible = False
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel103.Controls.Add(Me.Panel44)
        Me.Panel103.Controls.Add(Me.TabControl1)
        Me.Panel103.Location = New System.Drawing.Point(722, -2)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(513, 417)
        Me.Panel103.TabIndex = 34
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.Button86)
        Me.Panel44.Controls.Add(Me.Button85)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel44.Location = New System.Drawing.Point(0, 0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(513, 76)
        Me.Panel44.TabIndex = 34
        '
        'Button86
        '
        Me.Button86.AutoEllipsis = True
        Me.Button86.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button86.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button86.FlatAppearance.BorderSize = 0
        Me.Button86.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button86.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.ForeColor = System.Drawing.Color.White
        Me.Button86.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button86.Location = New System.Drawing.Point(269, 41)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(110, 23)
        Me.Button86.TabIndex = 32
        Me.Button86.Text = "Streaming"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.AutoEllipsis = True
        Me.Button85.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button85.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Button85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button85.FlatAppearance.BorderSize = 0
        Me.Button85.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button85.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button85.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.ForeColor = System.Drawing.Color.White
        Me.Button85.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button85.Location = New System.Drawing.Point(159, 41)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(110, 23)
        Me.Button85.TabIndex = 31
        Me.Button85.Text = "Lokale Dateien"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabMusik)
        Me.TabControl1.Controls.Add(Me.TabStream)
        Me.TabControl1.Location = New System.Drawing.Point(-7, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(529, 439)
        Me.TabControl1.TabIndex = 33
        '
        'TabMusik
        '
        Me.TabMusik.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabMusik.Controls.Add(Me.Panel222)
        Me.TabMusik.Controls.Add(Me.ListView5)
        Me.TabMusik.Location = New System.Drawing.Point(4, 24)
        Me.TabMusik.Name = "TabMusik"
        Me.TabMusik.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMusik.Size = New System.Drawing.Size(521, 411)
        Me.TabMusik.TabIndex = 0
        Me.TabMusik.Text = "TabMusic"
        '
        'Panel222
        '
        Me.Panel222.Controls.Add(Me.Button89)
        Me.Panel222.Controls.Add(Me.Button88)
        Me.Panel222.Controls.Add(Me.Button87)
        Me.Panel222.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel222.Location = New System.Drawing.Point(3, 279)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(515, 76)
        Me.Panel222.TabIndex = 35
        '
        'Button89
        '
        Me.Button89.AutoEllipsis = True
        Me.Button89.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button89.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Button89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button89.FlatAppearance.BorderSize = 0
        Me.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.White
        Me.Button89.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button89.Location = New System.Drawing.Point(-3, 3)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(151, 23)
        Me.Button89.TabIndex = 34
        Me.Button89.Text = "Aktualisieren"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.AutoEllipsis = True
        Me.Button88.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button88.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Button88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button88.FlatAppearance.BorderSize = 0
        Me.Button88.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button88.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.White
        Me.Button88.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button88.Location = New System.Drawing.Point(364, 27)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(151, 23)
        Me.Button88.TabIndex = 33
        Me.Button88.Text = "Musik-Datei Entfernen"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.AutoEllipsis = True
        Me.Button87.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button87.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Button87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button87.FlatAppearance.BorderSize = 0
        Me.Button87.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button87.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.ForeColor = System.Drawing.Color.White
        Me.Button87.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button87.Location = New System.Drawing.Point(364, 3)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(151, 23)
        Me.Button87.TabIndex = 32
        Me.Button87.Text = "Musik-Datei Hinzufügen"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'ListView5
        '
        Me.ListView5.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ListView5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14})
        Me.ListView5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView5.ForeColor = System.Drawing.Color.White
        Me.ListView5.HideSelection = False
        Me.ListView5.Location = New System.Drawing.Point(3, 3)
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Size = New System.Drawing.Size(515, 276)
        Me.ListView5.TabIndex = 0
        Me.ListView5.UseCompatibleStateImageBehavior = False
        Me.ListView5.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Name"
        Me.ColumnHeader13.Width = 187
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Pfad"
        Me.ColumnHeader14.Width = 312
        '
        'TabStream
        '
        Me.TabStream.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabStream.Controls.Add(Me.ListView7)
        Me.TabStream.Controls.Add(Me.Button92)
        Me.TabStream.Controls.Add(Me.Button93)
        Me.TabStream.Controls.Add(Me.Button94)
        Me.TabStream.Location = New System.Drawing.Point(4, 24)
        Me.TabStream.Name = "TabStream"
        Me.TabStream.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStream.Size = New System.Drawing.Size(521, 411)
        Me.TabStream.TabIndex = 1
        Me.TabStream.Text = "TabStreaming"
        '
        'ListView7
        '
        Me.ListView7.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ListView7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView7.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17})
        Me.ListView7.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView7.ForeColor = System.Drawing.Color.White
        Me.ListView7.HideSelection = False
        Me.ListView7.Location = New System.Drawing.Point(3, 3)
        Me.ListView7.Name = "ListView7"
        Me.ListView7.Size = New System.Drawing.Size(515, 276)
        Me.ListView7.TabIndex = 35
        Me.ListView7.UseCompatibleStateImageBehavior = False
        Me.ListView7.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Name"
        Me.ColumnHeader17.Width = 478
        '
        'Button92
        '
        Me.Button92.AutoEllipsis = True
        Me.Button92.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button92.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Button92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button92.FlatAppearance.BorderSize = 0
        Me.Button92.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button92.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button92.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.ForeColor = System.Drawing.Color.White
        Me.Button92.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button92.Location = New System.Drawing.Point(7, 285)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(151, 23)
        Me.Button92.TabIndex = 38
        Me.Button92.Text = "Aktualisieren"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.AutoEllipsis = True
        Me.Button93.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button93.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Button93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button93.FlatAppearance.BorderSize = 0
        Me.Button93.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button93.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button93.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.ForeColor = System.Drawing.Color.White
        Me.Button93.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button93.Location = New System.Drawing.Point(364, 309)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(151, 23)
        Me.Button93.TabIndex = 37
        Me.Button93.Text = "Stream Entfernen"
        Me.Button93.UseVisualStyleBackColor = False
        Me.Button93.Visible = False
        '
        'Button94
        '
        Me.Button94.AutoEllipsis = True
        Me.Button94.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button94.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Button94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button94.FlatAppearance.BorderSize = 0
        Me.Button94.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button94.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button94.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.White
        Me.Button94.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button94.Location = New System.Drawing.Point(364, 285)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(151, 23)
        Me.Button94.TabIndex = 36
        Me.Button94.Text = "Stream Hinzufügen"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Panel40
        '
        Me.Panel40.AutoScroll = True
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel40.Controls.Add(Me.Label198)
        Me.Panel40.Controls.Add(Me.Label22)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel40.Location = New System.Drawing.Point(5, 50)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(1235, 43)
        Me.Panel40.TabIndex = 33
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label198.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(725, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.Label198.Size = New System.Drawing.Size(510, 43)
        Me.Label198.TabIndex = 96
        Me.Label198.Text = "Musik Einstellungen"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(174, 43)
        Me.Label22.TabIndex = 90
        Me.Label22.Text = "Spiel Einstellungen"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Panel142)
        Me.Panel39.Controls.Add(Me.Panel61)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel39.Location = New System.Drawing.Point(5, 5)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Padding = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.Panel39.Size = New System.Drawing.Size(1235, 45)
        Me.Panel39.TabIndex = 1
        '
        'Panel142
        '
        Me.Panel142.Controls.Add(Me.Button38)
        Me.Panel142.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel142.Location = New System.Drawing.Point(624, 7)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(611, 31)
        Me.Panel142.TabIndex = 47
        '
        'Button38
        '
        Me.Button38.AutoSize = True
        Me.Button38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button38.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.Location = New System.Drawing.Point(0, 0)
        Me.Button38.Name = "Button38"
        Me.Button38.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button38.Size = New System.Drawing.Size(146, 31)
        Me.Button38.TabIndex = 44
        Me.Button38.Text = "Mod Einstellungen"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button38.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Panel61
        '
        Me.Panel61.Controls.Add(Me.Button36)
        Me.Panel61.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel61.Location = New System.Drawing.Point(0, 7)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(618, 31)
        Me.Panel61.TabIndex = 46
        '
        'Button36
        '
        Me.Button36.AutoSize = True
        Me.Button36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button36.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.Location = New System.Drawing.Point(472, 0)
        Me.Button36.Name = "Button36"
        Me.Button36.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button36.Size = New System.Drawing.Size(146, 31)
        Me.Button36.TabIndex = 43
        Me.Button36.Text = "Spiel Einstellungen"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button36.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button36.UseVisualStyleBackColor = False
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.Black
        Me.TabPage11.Controls.Add(Me.Panel35)
        Me.TabPage11.ForeColor = System.Drawing.Color.White
        Me.TabPage11.Location = New System.Drawing.Point(4, 19)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1251, 646)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "TabPage11"
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Panel48)
        Me.Panel35.Controls.Add(Me.Panel46)
        Me.Panel35.Controls.Add(Me.Panel38)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel35.Location = New System.Drawing.Point(3, 3)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel35.Size = New System.Drawing.Size(1245, 636)
        Me.Panel35.TabIndex = 42
        '
        'Panel48
        '
        Me.Panel48.AutoScroll = True
        Me.Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel48.Controls.Add(Me.Panel136)
        Me.Panel48.Controls.Add(Me.Label100)
        Me.Panel48.Controls.Add(Me.Panel120)
        Me.Panel48.Controls.Add(Me.Panel117)
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Top

    End Sub

End Class
