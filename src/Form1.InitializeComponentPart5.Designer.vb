Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel106.Controls.Add(Me.Label132)
        Me.Panel106.Controls.Add(Me.MetroTextbox39)
        Me.Panel106.Controls.Add(Me.Label131)
        Me.Panel106.Controls.Add(Me.MetroTextbox38)
        Me.Panel106.Controls.Add(Me.Label130)
        Me.Panel106.Controls.Add(Me.MetroTextbox37)
        Me.Panel106.Controls.Add(Me.Label129)
        Me.Panel106.Controls.Add(Me.MetroTextbox36)
        Me.Panel106.Controls.Add(Me.Label128)
        Me.Panel106.Controls.Add(Me.MetroTextbox35)
        Me.Panel106.Controls.Add(Me.MetroChecker22)
        Me.Panel106.Controls.Add(Me.MetroChecker20)
        Me.Panel106.Controls.Add(Me.MetroChecker19)
        Me.Panel106.Controls.Add(Me.Panel150)
        Me.Panel106.Controls.Add(Me.Label94)
        Me.Panel106.Controls.Add(Me.Panel115)
        Me.Panel106.Controls.Add(Me.Label88)
        Me.Panel106.Controls.Add(Me.Panel107)
        Me.Panel106.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel106.Location = New System.Drawing.Point(5, 21)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel106.Size = New System.Drawing.Size(1225, 134)
        Me.Panel106.TabIndex = 0
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button67.FlatAppearance.BorderSize = 0
        Me.Button67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ForeColor = System.Drawing.Color.White
        Me.Button67.Image = CType(resources.GetObject("Button67.Image"), System.Drawing.Image)
        Me.Button67.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button67.Location = New System.Drawing.Point(746, 35)
        Me.Button67.Name = "Button67"
        Me.Button67.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button67.Size = New System.Drawing.Size(197, 57)
        Me.Button67.TabIndex = 41
        Me.Button67.Text = "Download Mod-File"
        Me.Button67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button67.UseVisualStyleBackColor = False
        Me.Button67.Visible = False
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(988, 4)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(139, 13)
        Me.Label135.TabIndex = 55
        Me.Label135.Text = "schemaPos"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox42
        '
        Me.MetroTextbox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox42.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox42.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox42.HideSelection = False
        Me.MetroTextbox42.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox42.Location = New System.Drawing.Point(990, 18)
        Me.MetroTextbox42.Name = "MetroTextbox42"
        Me.MetroTextbox42.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox42.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox42.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox42.TabIndex = 54
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(845, 83)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(139, 13)
        Me.Label134.TabIndex = 53
        Me.Label134.Text = "schemaFixY"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox41
        '
        Me.MetroTextbox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox41.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox41.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox41.HideSelection = False
        Me.MetroTextbox41.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox41.Location = New System.Drawing.Point(847, 98)
        Me.MetroTextbox41.Name = "MetroTextbox41"
        Me.MetroTextbox41.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox41.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox41.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox41.TabIndex = 52
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button73.FlatAppearance.BorderSize = 0
        Me.Button73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ForeColor = System.Drawing.Color.White
        Me.Button73.Image = CType(resources.GetObject("Button73.Image"), System.Drawing.Image)
        Me.Button73.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button73.Location = New System.Drawing.Point(148, 32)
        Me.Button73.Name = "Button73"
        Me.Button73.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button73.Size = New System.Drawing.Size(197, 57)
        Me.Button73.TabIndex = 42
        Me.Button73.Text = "Download Mod-File"
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button73.UseVisualStyleBackColor = False
        Me.Button73.Visible = False
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(845, 44)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(139, 13)
        Me.Label133.TabIndex = 51
        Me.Label133.Text = "schemaZoom"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox40
        '
        Me.MetroTextbox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox40.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox40.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox40.HideSelection = False
        Me.MetroTextbox40.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox40.Location = New System.Drawing.Point(847, 59)
        Me.MetroTextbox40.Name = "MetroTextbox40"
        Me.MetroTextbox40.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox40.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox40.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox40.TabIndex = 50
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(845, 3)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(139, 13)
        Me.Label132.TabIndex = 49
        Me.Label132.Text = "ColorA"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox39
        '
        Me.MetroTextbox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox39.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox39.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox39.HideSelection = False
        Me.MetroTextbox39.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox39.Location = New System.Drawing.Point(847, 17)
        Me.MetroTextbox39.Name = "MetroTextbox39"
        Me.MetroTextbox39.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox39.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox39.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox39.TabIndex = 48
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(700, 83)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(139, 13)
        Me.Label131.TabIndex = 47
        Me.Label131.Text = "ColorB"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox38
        '
        Me.MetroTextbox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox38.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox38.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox38.HideSelection = False
        Me.MetroTextbox38.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox38.Location = New System.Drawing.Point(702, 98)
        Me.MetroTextbox38.Name = "MetroTextbox38"
        Me.MetroTextbox38.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox38.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox38.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox38.TabIndex = 46
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(700, 44)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(139, 13)
        Me.Label130.TabIndex = 45
        Me.Label130.Text = "ColorG"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox37
        '
        Me.MetroTextbox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox37.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox37.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox37.HideSelection = False
        Me.MetroTextbox37.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox37.Location = New System.Drawing.Point(702, 59)
        Me.MetroTextbox37.Name = "MetroTextbox37"
        Me.MetroTextbox37.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox37.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox37.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox37.TabIndex = 44
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(700, 4)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(139, 13)
        Me.Label129.TabIndex = 43
        Me.Label129.Text = "ColorR"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox36
        '
        Me.MetroTextbox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox36.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox36.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox36.HideSelection = False
        Me.MetroTextbox36.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox36.Location = New System.Drawing.Point(702, 18)
        Me.MetroTextbox36.Name = "MetroTextbox36"
        Me.MetroTextbox36.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox36.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox36.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox36.TabIndex = 42
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(547, 84)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(139, 13)
        Me.Label128.TabIndex = 41
        Me.Label128.Text = "namePos"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox35
        '
        Me.MetroTextbox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox35.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox35.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox35.HideSelection = False
        Me.MetroTextbox35.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox35.Location = New System.Drawing.Point(549, 98)
        Me.MetroTextbox35.Name = "MetroTextbox35"
        Me.MetroTextbox35.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox35.Size = New System.Drawing.Size(137, 23)
        Me.MetroTextbox35.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox35.TabIndex = 40
        '
        'MetroChecker22
        '
        Me.MetroChecker22.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker22.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker22.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker22.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker22.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker22.Location = New System.Drawing.Point(549, 46)
        Me.MetroChecker22.Name = "MetroChecker22"
        Me.MetroChecker22.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker22.Size = New System.Drawing.Size(53, 14)
        Me.MetroChecker22.Style = MetroSuite.Design.Style.Light1
        Me.MetroChecker22.TabIndex = 39
        Me.MetroChecker22.Text = "Name"
        '
        'MetroChecker20
        '
        Me.MetroChecker20.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker20.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker20.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker20.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker20.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker20.Location = New System.Drawing.Point(549, 26)
        Me.MetroChecker20.Name = "MetroChecker20"
        Me.MetroChecker20.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker20.Size = New System.Drawing.Size(66, 14)
        Me.MetroChecker20.Style = MetroSuite.Design.Style.Light1
        Me.MetroChecker20.TabIndex = 38
        Me.MetroChecker20.Text = "Capacity"
        '
        'MetroChecker19
        '
        Me.MetroChecker19.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker19.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker19.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker19.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker19.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker19.Location = New System.Drawing.Point(549, 6)
        Me.MetroChecker19.Name = "MetroChecker19"
        Me.MetroChecker19.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker19.Size = New System.Drawing.Size(62, 14)
        Me.MetroChecker19.Style = MetroSuite.Design.Style.Light1
        Me.MetroChecker19.TabIndex = 37
        Me.MetroChecker19.Text = "Prozent"
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel150.Location = New System.Drawing.Point(531, -3)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(10, 126)
        Me.Panel150.TabIndex = 36
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(252, 8)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(235, 19)
        Me.Label94.TabIndex = 35
        Me.Label94.Text = "Style"
        '
        'Panel115
        '
        Me.Panel115.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel115.Controls.Add(Me.MetroTextbox12)
        Me.Panel115.Controls.Add(Me.Label95)
        Me.Panel115.Controls.Add(Me.MetroTextbox13)
        Me.Panel115.Controls.Add(Me.Label97)
        Me.Panel115.Location = New System.Drawing.Point(249, 28)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(238, 81)
        Me.Panel115.TabIndex = 34
        '
        'MetroTextbox12
        '
        Me.MetroTextbox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox12.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox12.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox12.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox12.HideSelection = False
        Me.MetroTextbox12.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox12.Location = New System.Drawing.Point(0, 55)
        Me.MetroTextbox12.Name = "MetroTextbox12"
        Me.MetroTextbox12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox12.Size = New System.Drawing.Size(238, 23)
        Me.MetroTextbox12.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox12.TabIndex = 33
        '
        'Label95
        '
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label95.Location = New System.Drawing.Point(0, 39)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(238, 16)
        Me.Label95.TabIndex = 34
        Me.Label95.Text = "fontSize"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox13
        '
        Me.MetroTextbox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox13.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox13.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox13.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox13.HideSelection = False
        Me.MetroTextbox13.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox13.Location = New System.Drawing.Point(0, 16)
        Me.MetroTextbox13.Name = "MetroTextbox13"
        Me.MetroTextbox13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox13.Size = New System.Drawing.Size(238, 23)
        Me.MetroTextbox13.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox13.TabIndex = 31
        '
        'Label97
        '
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label97.Location = New System.Drawing.Point(0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(238, 16)
        Me.Label97.TabIndex = 32
        Me.Label97.Text = "Color"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(8, 8)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(241, 19)
        Me.Label88.TabIndex = 33
        Me.Label88.Text = "Position"
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel107.Controls.Add(Me.MetroTextbox11)
        Me.Panel107.Controls.Add(Me.Label93)
        Me.Panel107.Controls.Add(Me.MetroChecker4)
        Me.Panel107.Controls.Add(Me.MetroTextbox10)
        Me.Panel107.Controls.Add(Me.Label87)
        Me.Panel107.Location = New System.Drawing.Point(11, 28)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(238, 81)
        Me.Panel107.TabIndex = 2
        '
        'MetroTextbox11
        '
        Me.MetroTextbox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox11.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox11.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox11.HideSelection = False
        Me.MetroTextbox11.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox11.Location = New System.Drawing.Point(73, 19)
        Me.MetroTextbox11.Name = "MetroTextbox11"
        Me.MetroTextbox11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox11.Size = New System.Drawing.Size(64, 23)
        Me.MetroTextbox11.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox11.TabIndex = 33
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(73, 3)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 13)
        Me.Label93.TabIndex = 34
        Me.Label93.Text = "Y"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroChecker4
        '
        Me.MetroChecker4.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker4.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker4.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker4.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker4.Location = New System.Drawing.Point(5, 47)
        Me.MetroChecker4.Name = "MetroChecker4"
        Me.MetroChecker4.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker4.Size = New System.Drawing.Size(76, 14)
        Me.MetroChecker4.Style = MetroSuite.Design.Style.Light1
        Me.MetroChecker4.TabIndex = 30
        Me.MetroChecker4.Text = "isDynamic"
        '
        'MetroTextbox10
        '
        Me.MetroTextbox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox10.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox10.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox10.HideSelection = False
        Me.MetroTextbox10.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox10.Location = New System.Drawing.Point(3, 19)
        Me.MetroTextbox10.Name = "MetroTextbox10"
        Me.MetroTextbox10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox10.Size = New System.Drawing.Size(64, 23)
        Me.MetroTextbox10.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox10.TabIndex = 31
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(3, 3)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(64, 13)
        Me.Label87.TabIndex = 32
        Me.Label87.Text = "X"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(5, 5)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(1225, 16)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "RealClock (VertexDezign)"
        '
        'Panel46
        '
        Me.Panel46.AutoScroll = True
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel46.Controls.Add(Me.Label126)
        Me.Panel46.Controls.Add(Me.Label23)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel46.Location = New System.Drawing.Point(5, 50)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(1235, 43)
        Me.Panel46.TabIndex = 34
        '
        'Label126
        '
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label126.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Gray
        Me.Label126.Location = New System.Drawing.Point(174, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(1061, 13)
        Me.Label126.TabIndex = 91
        Me.Label126.Text = "ALPHA FUNKTION"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(7, 0, 0, 0)
        Me.Label23.Size = New System.Drawing.Size(174, 43)
        Me.Label23.TabIndex = 90
        Me.Label23.Text = "Mod Einstellungen"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.Panel231)
        Me.Panel38.Controls.Add(Me.Panel230)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel38.Location = New System.Drawing.Point(5, 5)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(1235, 45)
        Me.Panel38.TabIndex = 0
        '
        'Panel231
        '
        Me.Panel231.Controls.Add(Me.Button91)
        Me.Panel231.Controls.Add(Me.Panel163)
        Me.Panel231.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel231.Location = New System.Drawing.Point(624, 0)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Padding = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.Panel231.Size = New System.Drawing.Size(611, 45)
        Me.Panel231.TabIndex = 50
        '
        'Button91
        '
        Me.Button91.AutoSize = True
        Me.Button91.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button91.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button91.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button91.FlatAppearance.BorderSize = 0
        Me.Button91.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button91.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button91.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.ForeColor = System.Drawing.Color.White
        Me.Button91.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button91.Location = New System.Drawing.Point(0, 7)
        Me.Button91.Name = "Button91"
        Me.Button91.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button91.Size = New System.Drawing.Size(146, 31)
        Me.Button91.TabIndex = 42
        Me.Button91.Text = "Mod Einstellungen"
        Me.Button91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button91.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Panel163
        '
        Me.Panel163.Controls.Add(Me.Button59)
        Me.Panel163.Location = New System.Drawing.Point(480, 3)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel163.Size = New System.Drawing.Size(131, 45)
        Me.Panel163.TabIndex = 48
        '
        'Button59
        '
        Me.Button59.AutoSize = True
        Me.Button59.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button59.BackColor = System.Drawing.Color.LimeGreen
        Me.Button59.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button59.FlatAppearance.BorderSize = 0
        Me.Button59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.White
        Me.Button59.Image = CType(resources.GetObject("Button59.Image"), System.Drawing.Image)
        Me.Button59.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button59.Location = New System.Drawing.Point(14, 8)
        Me.Button59.Name = "Button59"
        Me.Button59.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button59.Size = New System.Drawing.Size(109, 29)
        Me.Button59.TabIndex = 47
        Me.Button59.Text = "Speichern"
        Me.Button59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button59.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Panel230
        '
        Me.Panel230.Controls.Add(Me.Button90)
        Me.Panel230.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel230.Location = New System.Drawing.Point(0, 0)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Padding = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.Panel230.Size = New System.Drawing.Size(618, 45)
        Me.Panel230.TabIndex = 49
        '
        'Button90
        '
        Me.Button90.AutoSize = True
        Me.Button90.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button90.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button90.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button90.FlatAppearance.BorderSize = 0
        Me.Button90.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button90.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button90.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.ForeColor = System.Drawing.Color.White
        Me.Button90.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button90.Location = New System.Drawing.Point(472, 7)
        Me.Button90.Name = "Button90"
        Me.Button90.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button90.Size = New System.Drawing.Size(146, 31)
        Me.Button90.TabIndex = 41
        Me.Button90.Text = "Spiel Einstellungen"
        Me.Button90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button90.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button90.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.Panel54)
        Me.TabPage3.Controls.Add(Me.Panel53)
        Me.TabPage3.Controls.Add(Me.Panel49)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Location = New System.Drawing.Point(4, 9)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Panel54
        '
        Me.Panel54.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel54.Location = New System.Drawing.Point(0, 683)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Padding = New System.Windows.Forms.Padding(50, 50, 50, 0)
        Me.Panel54.Size = New System.Drawing.Size(1265, 431)
        Me.Panel54.TabIndex = 45
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.Panel194)
        Me.Panel53.Controls.Add(Me.Panel55)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel53.Location = New System.Drawing.Point(0, 50)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Padding = New System.Windows.Forms.Padding(50, 50, 50, 0)
        Me.Panel53.Size = New System.Drawing.Size(1265, 633)
        Me.Panel53.TabIndex = 44
        '
        'Panel194
        '
        Me.Panel194.Controls.Add(Me.Label175)
        Me.Panel194.Controls.Add(Me.Label173)
        Me.Panel194.Controls.Add(Me.Label174)
        Me.Panel194.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel194.Location = New System.Drawing.Point(50, 606)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(1165, 21)
        Me.Panel194.TabIndex = 111
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label175.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label175.Location = New System.Drawing.Point(103, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Padding = New System.Windows.Forms.Padding(2)
        Me.Label175.Size = New System.Drawing.Size(4, 19)
        Me.Label175.TabIndex = 2
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label173.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(99, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Padding = New System.Windows.Forms.Padding(2)
        Me.Label173.Size = New System.Drawing.Size(4, 19)
        Me.Label173.TabIndex = 1
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label174.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label174.Location = New System.Drawing.Point(0, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Padding = New System.Windows.Forms.Padding(2)
        Me.Label174.Size = New System.Drawing.Size(99, 19)
        Me.Label174.TabIndex = 0
        Me.Label174.Text = "Aktiver Ordner:"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel55.Controls.Add(Me.ListView1)
        Me.Panel55.Controls.Add(Me.Panel51)
        Me.Panel55.Controls.Add(Me.Panel50)
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel55.Location = New System.Drawing.Point(50, 50)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(1165, 556)
        Me.Panel55.TabIndex = 43
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader4})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView1.ForeColor = System.Drawing.Color.White
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(0, 134)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1165, 419)
        Me.ListView1.TabIndex = 32
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 394
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Pfad"
        Me.ColumnHeader4.Width = 750
        '
        'Panel51
        '
        Me.Panel51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel51.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel51.Controls.Add(Me.Panel52)
        Me.Panel51.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Panel51.Location = New System.Drawing.Point(0, 110)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Padding = New System.Windows.Forms.Padding(0, 11, 0, 11)
        Me.Panel51.Size = New System.Drawing.Size(1165, 24)
        Me.Panel51.TabIndex = 18
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(0, 11)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Padding = New System.Windows.Forms.Padding(50, 0, 10, 0)
        Me.Panel52.Size = New System.Drawing.Size(1165, 2)
        Me.Panel52.TabIndex = 11
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.Label71)
        Me.Panel50.Controls.Add(Me.Label28)
        Me.Panel50.Controls.Add(Me.Button18)
        Me.Panel50.Controls.Add(Me.PictureBox12)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(1165, 110)
        Me.Panel50.TabIndex = 33
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(3, 70)
        Me.Label71.Name = "Label71"
        Me.Label71.Padding = New System.Windows.Forms.Padding(35, 0, 0, 0)
        Me.Label71.Size = New System.Drawing.Size(895, 20)
        Me.Label71.TabIndex = 21
        Me.Label71.Text = "[ Ausgewählte Mod-Datei ]"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label71.Visible = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Silver
        Me.Label28.Location = New System.Drawing.Point(38, 11)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(707, 64)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "Wähle ""Mod Hinzufügen um eine Mod-Datei aus dem Datei-Dialog zu Öffnen, oder Wäh" &
    "le eine Mod-Datei aus der DropDown Liste aus."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(904, 28)
        Me.Button18.Name = "Button18"
        Me.Button18.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button18.Size = New System.Drawing.Size(214, 51)
        Me.Button18.TabIndex = 32
        Me.Button18.Text = "Mod Hinzufügen"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(14, 25)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 31
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Panel59)
        Me.Panel49.Controls.Add(Me.Label26)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel49.Location = New System.Drawing.Point(0, 0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(1265, 50)
        Me.Panel49.TabIndex = 42
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.Button21)
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel59.Location = New System.Drawing.Point(833, 0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel59.Size = New System.Drawing.Size(432, 50)
        Me.Panel59.TabIndex = 45
        '
        'Button21
        '
        Me.Button21.AutoSize = True
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button21.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.Location = New System.Drawing.Point(266, 10)
        Me.Button21.Name = "Button21"
        Me.Button21.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button21.Size = New System.Drawing.Size(156, 30)
        Me.Button21.TabIndex = 40
        Me.Button21.Text = "Zurück zum Start"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label26.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(269, 50)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "ModStudio"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.Panel223)
        Me.TabPage4.Controls.Add(Me.Panel63)
        Me.TabPage4.Controls.Add(Me.Panel62)
        Me.TabPage4.Controls.Add(Me.Panel56)
        Me.TabPage4.ForeColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 9)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        '
        'Panel223
        '
        Me.Panel223.Controls.Add(Me.Panel224)
        Me.Panel223.Controls.Add(Me.PictureBox19)
        Me.Panel223.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel223.Location = New System.Drawing.Point(0, 95)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(520, 132)
        Me.Panel223.TabIndex = 93
        '
        'Panel224
        '
        Me.Panel224.Controls.Add(Me.Panel225)
        Me.Panel224.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel224.Location = New System.Drawing.Point(150, 0)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(367, 132)
        Me.Panel224.TabIndex = 93
        '
        'Panel225
        '
        Me.Panel225.Controls.Add(Me.MetroComboBox2)
        Me.Panel225.Controls.Add(Me.Label48)
        Me.Panel225.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel225.Location = New System.Drawing.Point(0, 79)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(367, 53)
        Me.Panel225.TabIndex = 0
        '
        'MetroComboBox2
        '
        Me.MetroComboBox2.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox2.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox2.FormattingEnabled = True
        Me.MetroComboBox2.Location = New System.Drawing.Point(6, 23)
        Me.MetroComboBox2.Name = "MetroComboBox2"
        Me.MetroComboBox2.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox2.Size = New System.Drawing.Size(323, 24)
        Me.MetroComboBox2.Style = MetroSuite.Design.Style.Light1
        Me.MetroComboBox2.TabIndex = 89
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 4)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(92, 15)
        Me.Label48.TabIndex = 90
        Me.Label48.Text = "XML Auswählen"
        '
        'PictureBox19
        '
        Me.PictureBox19.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox19.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(150, 132)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 92
        Me.PictureBox19.TabStop = False
        '
        'Panel63
        '
        Me.Panel63.Controls.Add(Me.Panel68)
        Me.Panel63.Controls.Add(Me.Panel67)
        Me.Panel63.Controls.Add(Me.Panel64)
        Me.Panel63.Controls.Add(Me.Panel84)
        Me.Panel63.Controls.Add(Me.Panel81)
        Me.Panel63.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel63.Location = New System.Drawing.Point(0, 227)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(1265, 480)
        Me.Panel63.TabIndex = 91
        '
        'Panel68
        '
        Me.Panel68.Controls.Add(Me.Panel114)
        Me.Panel68.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel68.Location = New System.Drawing.Point(991, 46)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(274, 181)
        Me.Panel68.TabIndex = 17
        '
        'Panel114
        '
        Me.Panel114.Controls.Add(Me.MetroComboBox4)
        Me.Panel114.Controls.Add(Me.Label75)
        Me.Panel114.Controls.Add(Me.Panel196)
        Me.Panel114.Controls.Add(Me.MetroTextbox8)
        Me.Panel114.Controls.Add(Me.Label74)
        Me.Panel114.Controls.Add(Me.Panel197)
        Me.Panel114.Controls.Add(Me.MetroTextbox5)
        Me.Panel114.Controls.Add(Me.Label76)
        Me.Panel114.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel114.Location = New System.Drawing.Point(0, 0)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Padding = New System.Windows.Forms.Padding(15, 20, 30, 30)
        Me.Panel114.Size = New System.Drawing.Size(274, 175)
        Me.Panel114.TabIndex = 93
        '
        'MetroComboBox4
        '
        Me.MetroComboBox4.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox4.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox4.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroComboBox4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox4.FormattingEnabled = True
        Me.MetroComboBox4.Items.AddRange(New Object() {"tractorsS", "tractorsM", "tractorsL", "trucks", "harvesters", "forageHarvesters", "potatoHarvesting", "beetHarvesting", "sugarCaneHarvesting", "cottonHarvesting", "woodHarvesting", "animals", "sprayers", "mowers", "frontLoaders", "wheelLoaders", "teleLoaders", "skidSteers", "cars", "misc", "tools", "trailers", "augerWagons", "cutters", "cornHeaders", "forageHarvestersCutters", "potatoHarvesting", "beetHarvesting", "sugarCaneHarvesting", "cottonHarvesting", "plows", "cultivators", "discHarrows", "powerHarrows", "subsoilers", "sowingMachines", "planters", "fertilizerSpreaders", "manureSpreaders", "slurryTanks", "weeders", "tedders", "windrowers", "loaderWagons", "baling", "chainsaws", "wood", "animals", "animalTransport", "leveler", "dollys", "lowLoaders", "cutterTrailers", "weights", "belts", "objects", "bigbags", "pallets", "bales", "objectMisc", "placeables", "animalpens", "silos", "sheds", "placeableMisc", "decoration", "farmhouses", "containers", "sales"})
        Me.MetroComboBox4.Location = New System.Drawing.Point(15, 135)
        Me.MetroComboBox4.Name = "MetroComboBox4"
        Me.MetroComboBox4.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox4.Size = New System.Drawing.Size(229, 24)
        Me.MetroComboBox4.Style = MetroSuite.Design.Style.Light1
        Me.MetroComboBox4.TabIndex = 99
        '
        'Label75
        '
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label75.Location = New System.Drawing.Point(15, 120)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(229, 15)
        Me.Label75.TabIndex = 98
        Me.Label75.Text = "Kategorie"
        '
        'Panel196
        '
        Me.Panel196.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel196.Location = New System.Drawing.Point(15, 108)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(229, 12)
        Me.Panel196.TabIndex = 102
        '
        'MetroTextbox8
        '
        Me.MetroTextbox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox8.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox8.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox8.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox8.HideSelection = False
        Me.MetroTextbox8.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox8.Location = New System.Drawing.Point(15, 85)
        Me.MetroTextbox8.Name = "MetroTextbox8"
        Me.MetroTextbox8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox8.Size = New System.Drawing.Size(229, 23)
        Me.MetroTextbox8.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox8.TabIndex = 101
        '
        'Label74
        '
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label74.Location = New System.Drawing.Point(15, 70)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(229, 15)
        Me.Label74.TabIndex = 95
        Me.Label74.Text = "Lebenszeit"
        '
        'Panel197
        '
        Me.Panel197.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel197.Location = New System.Drawing.Point(15, 58)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(229, 12)
        Me.Panel197.TabIndex = 103
        '
        'MetroTextbox5
        '
        Me.MetroTextbox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox5.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox5.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox5.HideSelection = False
        Me.MetroTextbox5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox5.Location = New System.Drawing.Point(15, 35)
        Me.MetroTextbox5.Name = "MetroTextbox5"
        Me.MetroTextbox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox5.Size = New System.Drawing.Size(229, 23)
        Me.MetroTextbox5.Style = MetroSuite.Design.Style.Light1
        Me.MetroTextbox5.TabIndex = 100
        '
        'Label76
        '
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label76.Location = New System.Drawing.Point(15, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(229, 15)
        Me.Label76.TabIndex = 91
        Me.Label76.Text = "Preis"
        '
        'Panel67
        '
        Me.Panel67.Controls.Add(Me.Panel198)
        Me.Panel67.Controls.Add(Me.Panel119)
        Me.Panel67.Controls.Add(Me.Panel116)
        Me.Panel67.Controls.Add(Me.Panel110)
        Me.Panel67.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel67.Location = New System.Drawing.Point(0, 46)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(991, 181)
        Me.Panel67.TabIndex = 16
        '
        'Panel198
        '
        Me.Panel198.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel198.Location = New System.Drawing.Point(760, 0)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Padding = New System.Windows.Forms.Padding(15, 20, 30, 30)
        Me.Panel198.Size = New System.Drawing.Size(172, 181)
        Me.Panel198.TabIndex = 95
        '
        'Panel119
        '
        Me.Panel119.Controls.Add(Me.MetroTextbox59)
        Me.Panel119.Controls.Add(Me.Label178)
        Me.Panel119.Controls.Add(Me.Panel195)
        Me.Panel119.Controls.Add(Me.MetroTextbox9)
        Me.Panel119.Controls.Add(Me.Label27)
        Me.Panel119.Controls.Add(Me.Panel122)
        Me.Panel119.Controls.Add(Me.MetroTextbox7)
        Me.Panel119.Controls.Add(Me.Label81)
        Me.Panel119.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel119.Location = New System.Drawing.Point(520, 0)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Padding = New System.Windows.Forms.Padding(15, 20, 30, 30)
        Me.Panel119.Size = New System.Drawing.Size(240, 181)
        Me.Panel119.TabIndex = 94
        '
        'MetroTextbox59
        '
        Me.MetroTextbox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox59.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox59.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox59.Dock = System.Windows.Forms.DockStyle.Top
    End Sub
End Class
