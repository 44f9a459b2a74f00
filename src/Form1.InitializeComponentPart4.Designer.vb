Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel48.Location = New System.Drawing.Point(5, 93)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(1235, 535)
        Me.Panel48.TabIndex = 35
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel136.Controls.Add(Me.Button76)
        Me.Panel136.Controls.Add(Me.Panel149)
        Me.Panel136.Controls.Add(Me.Label118)
        Me.Panel136.Controls.Add(Me.Panel148)
        Me.Panel136.Controls.Add(Me.Panel144)
        Me.Panel136.Controls.Add(Me.Label102)
        Me.Panel136.Controls.Add(Me.Panel138)
        Me.Panel136.Controls.Add(Me.Panel137)
        Me.Panel136.Controls.Add(Me.Label101)
        Me.Panel136.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel136.Location = New System.Drawing.Point(0, 342)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel136.Size = New System.Drawing.Size(1235, 189)
        Me.Panel136.TabIndex = 5
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button76.FlatAppearance.BorderSize = 0
        Me.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.White
        Me.Button76.Image = CType(resources.GetObject("Button76.Image"), System.Drawing.Image)
        Me.Button76.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button76.Location = New System.Drawing.Point(517, 82)
        Me.Button76.Name = "Button76"
        Me.Button76.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button76.Size = New System.Drawing.Size(197, 57)
        Me.Button76.TabIndex = 44
        Me.Button76.Text = "Download Mod-File"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button76.UseVisualStyleBackColor = False
        Me.Button76.Visible = False
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel149.Controls.Add(Me.MetroTextbox31)
        Me.Panel149.Controls.Add(Me.Label123)
        Me.Panel149.Controls.Add(Me.MetroTextbox30)
        Me.Panel149.Controls.Add(Me.Label122)
        Me.Panel149.Controls.Add(Me.MetroTextbox27)
        Me.Panel149.Controls.Add(Me.Label121)
        Me.Panel149.Location = New System.Drawing.Point(8, 24)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(281, 158)
        Me.Panel149.TabIndex = 50
        '
        'MetroTextbox31
        '
        Me.MetroTextbox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox31.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox31.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox31.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox31.HideSelection = False
        Me.MetroTextbox31.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox31.Location = New System.Drawing.Point(0, 94)
        Me.MetroTextbox31.Name = "MetroTextbox31"
        Me.MetroTextbox31.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox31.Size = New System.Drawing.Size(281, 23)
        Me.MetroTextbox31.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox31.TabIndex = 37
        '
        'Label123
        '
        Me.Label123.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label123.Location = New System.Drawing.Point(0, 78)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(281, 16)
        Me.Label123.TabIndex = 38
        Me.Label123.Text = "OverlayTransparancy"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox30
        '
        Me.MetroTextbox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox30.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox30.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox30.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox30.HideSelection = False
        Me.MetroTextbox30.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox30.Location = New System.Drawing.Point(0, 55)
        Me.MetroTextbox30.Name = "MetroTextbox30"
        Me.MetroTextbox30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox30.Size = New System.Drawing.Size(281, 23)
        Me.MetroTextbox30.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox30.TabIndex = 35
        '
        'Label122
        '
        Me.Label122.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label122.Location = New System.Drawing.Point(0, 39)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(281, 16)
        Me.Label122.TabIndex = 36
        Me.Label122.Text = "OverlayBorder"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroTextbox27
        '
        Me.MetroTextbox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox27.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox27.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox27.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox27.HideSelection = False
        Me.MetroTextbox27.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox27.Location = New System.Drawing.Point(0, 16)
        Me.MetroTextbox27.Name = "MetroTextbox27"
        Me.MetroTextbox27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox27.Size = New System.Drawing.Size(281, 23)
        Me.MetroTextbox27.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox27.TabIndex = 33
        '
        'Label121
        '
        Me.Label121.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label121.Location = New System.Drawing.Point(0, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(281, 16)
        Me.Label121.TabIndex = 34
        Me.Label121.Text = "fontSize"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(5, 5)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(284, 19)
        Me.Label118.TabIndex = 49
        Me.Label118.Text = "Style"
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel148.Controls.Add(Me.Panel151)
        Me.Panel148.Location = New System.Drawing.Point(962, 23)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel148.Size = New System.Drawing.Size(264, 56)
        Me.Panel148.TabIndex = 48
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel151.Controls.Add(Me.Label124)
        Me.Panel151.Controls.Add(Me.MetroTextbox33)
        Me.Panel151.Controls.Add(Me.Label125)
        Me.Panel151.Controls.Add(Me.MetroTextbox34)
        Me.Panel151.Controls.Add(Me.MetroChecker21)
        Me.Panel151.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel151.Location = New System.Drawing.Point(5, 5)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(254, 51)
        Me.Panel151.TabIndex = 46
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(152, 3)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(94, 19)
        Me.Label124.TabIndex = 47
        Me.Label124.Text = "posY"
        '
        'MetroTextbox33
        '
        Me.MetroTextbox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox33.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox33.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox33.HideSelection = False
        Me.MetroTextbox33.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox33.Location = New System.Drawing.Point(154, 23)
        Me.MetroTextbox33.Name = "MetroTextbox33"
        Me.MetroTextbox33.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox33.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox33.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox33.TabIndex = 46
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(54, 3)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(94, 19)
        Me.Label125.TabIndex = 45
        Me.Label125.Text = "posX"
        '
        'MetroTextbox34
        '
        Me.MetroTextbox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox34.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox34.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox34.HideSelection = False
        Me.MetroTextbox34.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox34.Location = New System.Drawing.Point(56, 23)
        Me.MetroTextbox34.Name = "MetroTextbox34"
        Me.MetroTextbox34.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox34.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox34.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox34.TabIndex = 44
        '
        'MetroChecker21
        '
        Me.MetroChecker21.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker21.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker21.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker21.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker21.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker21.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker21.Name = "MetroChecker21"
        Me.MetroChecker21.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker21.Size = New System.Drawing.Size(49, 14)
        Me.MetroChecker21.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker21.TabIndex = 43
        Me.MetroChecker21.Text = "temp"
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel144.Controls.Add(Me.Panel145)
        Me.Panel144.Controls.Add(Me.Panel146)
        Me.Panel144.Controls.Add(Me.Panel147)
        Me.Panel144.Location = New System.Drawing.Point(692, 23)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel144.Size = New System.Drawing.Size(264, 159)
        Me.Panel144.TabIndex = 47
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel145.Controls.Add(Me.Label107)
        Me.Panel145.Controls.Add(Me.MetroTextbox18)
        Me.Panel145.Controls.Add(Me.Label110)
        Me.Panel145.Controls.Add(Me.MetroTextbox21)
        Me.Panel145.Controls.Add(Me.MetroChecker16)
        Me.Panel145.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel145.Location = New System.Drawing.Point(5, 107)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(254, 51)
        Me.Panel145.TabIndex = 48
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(152, 3)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(94, 19)
        Me.Label107.TabIndex = 47
        Me.Label107.Text = "posY"
        '
        'MetroTextbox18
        '
        Me.MetroTextbox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox18.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox18.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox18.HideSelection = False
        Me.MetroTextbox18.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox18.Location = New System.Drawing.Point(154, 23)
        Me.MetroTextbox18.Name = "MetroTextbox18"
        Me.MetroTextbox18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox18.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox18.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox18.TabIndex = 46
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(57, 3)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(89, 19)
        Me.Label110.TabIndex = 45
        Me.Label110.Text = "posX"
        '
        'MetroTextbox21
        '
        Me.MetroTextbox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox21.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox21.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox21.HideSelection = False
        Me.MetroTextbox21.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox21.Location = New System.Drawing.Point(56, 23)
        Me.MetroTextbox21.Name = "MetroTextbox21"
        Me.MetroTextbox21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox21.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox21.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox21.TabIndex = 44
        '
        'MetroChecker16
        '
        Me.MetroChecker16.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker16.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker16.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker16.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroChecker16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker16.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker16.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker16.Name = "MetroChecker16"
        Me.MetroChecker16.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker16.Size = New System.Drawing.Size(54, 14)
        Me.MetroChecker16.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker16.TabIndex = 43
        Me.MetroChecker16.Text = "shuttle"
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel146.Controls.Add(Me.Label115)
        Me.Panel146.Controls.Add(Me.MetroTextbox25)
        Me.Panel146.Controls.Add(Me.Label116)
        Me.Panel146.Controls.Add(Me.MetroTextbox26)
        Me.Panel146.Controls.Add(Me.MetroChecker17)
        Me.Panel146.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel146.Location = New System.Drawing.Point(5, 56)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(254, 51)
        Me.Panel146.TabIndex = 47
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(152, 3)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(94, 19)
        Me.Label115.TabIndex = 47
        Me.Label115.Text = "posY"
        '
        'MetroTextbox25
        '
        Me.MetroTextbox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox25.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox25.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox25.HideSelection = False
        Me.MetroTextbox25.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox25.Location = New System.Drawing.Point(154, 23)
        Me.MetroTextbox25.Name = "MetroTextbox25"
        Me.MetroTextbox25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox25.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox25.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox25.TabIndex = 46
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(54, 3)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(94, 19)
        Me.Label116.TabIndex = 45
        Me.Label116.Text = "posX"
        '
        'MetroTextbox26
        '
        Me.MetroTextbox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox26.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox26.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox26.HideSelection = False
        Me.MetroTextbox26.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox26.Location = New System.Drawing.Point(56, 23)
        Me.MetroTextbox26.Name = "MetroTextbox26"
        Me.MetroTextbox26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox26.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox26.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox26.TabIndex = 44
        '
        'MetroChecker17
        '
        Me.MetroChecker17.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker17.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker17.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker17.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroChecker17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker17.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker17.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker17.Name = "MetroChecker17"
        Me.MetroChecker17.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker17.Size = New System.Drawing.Size(40, 14)
        Me.MetroChecker17.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker17.TabIndex = 43
        Me.MetroChecker17.Text = "rpm"
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel147.Controls.Add(Me.Label119)
        Me.Panel147.Controls.Add(Me.MetroTextbox28)
        Me.Panel147.Controls.Add(Me.Label120)
        Me.Panel147.Controls.Add(Me.MetroTextbox29)
        Me.Panel147.Controls.Add(Me.MetroChecker18)
        Me.Panel147.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel147.Location = New System.Drawing.Point(5, 5)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(254, 51)
        Me.Panel147.TabIndex = 46
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(152, 3)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(94, 19)
        Me.Label119.TabIndex = 47
        Me.Label119.Text = "posY"
        '
        'MetroTextbox28
        '
        Me.MetroTextbox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox28.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox28.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox28.HideSelection = False
        Me.MetroTextbox28.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox28.Location = New System.Drawing.Point(154, 23)
        Me.MetroTextbox28.Name = "MetroTextbox28"
        Me.MetroTextbox28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox28.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox28.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox28.TabIndex = 46
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(54, 3)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(94, 19)
        Me.Label120.TabIndex = 45
        Me.Label120.Text = "posX"
        '
        'MetroTextbox29
        '
        Me.MetroTextbox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox29.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox29.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox29.HideSelection = False
        Me.MetroTextbox29.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox29.Location = New System.Drawing.Point(56, 23)
        Me.MetroTextbox29.Name = "MetroTextbox29"
        Me.MetroTextbox29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox29.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox29.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox29.TabIndex = 44
        '
        'MetroChecker18
        '
        Me.MetroChecker18.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker18.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker18.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker18.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker18.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker18.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker18.Name = "MetroChecker18"
        Me.MetroChecker18.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker18.Size = New System.Drawing.Size(45, 14)
        Me.MetroChecker18.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker18.TabIndex = 43
        Me.MetroChecker18.Text = "misc"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(295, 4)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(932, 19)
        Me.Label102.TabIndex = 46
        Me.Label102.Text = "HUD"
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel138.Controls.Add(Me.Panel141)
        Me.Panel138.Controls.Add(Me.Panel140)
        Me.Panel138.Controls.Add(Me.Panel139)
        Me.Panel138.Location = New System.Drawing.Point(295, 23)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel138.Size = New System.Drawing.Size(391, 159)
        Me.Panel138.TabIndex = 45
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel141.Controls.Add(Me.Label111)
        Me.Panel141.Controls.Add(Me.MetroTextbox22)
        Me.Panel141.Controls.Add(Me.Label114)
        Me.Panel141.Controls.Add(Me.MetroTextbox23)
        Me.Panel141.Controls.Add(Me.MetroChecker15)
        Me.Panel141.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel141.Location = New System.Drawing.Point(5, 107)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(381, 51)
        Me.Panel141.TabIndex = 48
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(152, 3)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(94, 19)
        Me.Label111.TabIndex = 47
        Me.Label111.Text = "posY"
        '
        'MetroTextbox22
        '
        Me.MetroTextbox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox22.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox22.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox22.HideSelection = False
        Me.MetroTextbox22.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox22.Location = New System.Drawing.Point(154, 23)
        Me.MetroTextbox22.Name = "MetroTextbox22"
        Me.MetroTextbox22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox22.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox22.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox22.TabIndex = 46
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(54, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(94, 19)
        Me.Label114.TabIndex = 45
        Me.Label114.Text = "posX"
        '
        'MetroTextbox23
        '
        Me.MetroTextbox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox23.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox23.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox23.HideSelection = False
        Me.MetroTextbox23.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox23.Location = New System.Drawing.Point(56, 23)
        Me.MetroTextbox23.Name = "MetroTextbox23"
        Me.MetroTextbox23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox23.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox23.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox23.TabIndex = 44
        '
        'MetroChecker15
        '
        Me.MetroChecker15.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker15.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker15.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker15.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroChecker15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker15.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker15.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker15.Name = "MetroChecker15"
        Me.MetroChecker15.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker15.Size = New System.Drawing.Size(38, 14)
        Me.MetroChecker15.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker15.TabIndex = 43
        Me.MetroChecker15.Text = "fuel"
        '
        'Panel140
        '
        Me.Panel140.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel140.Controls.Add(Me.Label108)
        Me.Panel140.Controls.Add(Me.MetroTextbox19)
        Me.Panel140.Controls.Add(Me.Label109)
        Me.Panel140.Controls.Add(Me.MetroTextbox20)
        Me.Panel140.Controls.Add(Me.MetroChecker14)
        Me.Panel140.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel140.Location = New System.Drawing.Point(5, 56)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(381, 51)
        Me.Panel140.TabIndex = 47
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(152, 3)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(94, 19)
        Me.Label108.TabIndex = 47
        Me.Label108.Text = "posY"
        '
        'MetroTextbox19
        '
        Me.MetroTextbox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox19.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox19.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox19.HideSelection = False
        Me.MetroTextbox19.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox19.Location = New System.Drawing.Point(154, 23)
        Me.MetroTextbox19.Name = "MetroTextbox19"
        Me.MetroTextbox19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox19.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox19.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox19.TabIndex = 46
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(54, 3)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(94, 19)
        Me.Label109.TabIndex = 45
        Me.Label109.Text = "posX"
        '
        'MetroTextbox20
        '
        Me.MetroTextbox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox20.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox20.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox20.HideSelection = False
        Me.MetroTextbox20.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox20.Location = New System.Drawing.Point(56, 23)
        Me.MetroTextbox20.Name = "MetroTextbox20"
        Me.MetroTextbox20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox20.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox20.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox20.TabIndex = 44
        '
        'MetroChecker14
        '
        Me.MetroChecker14.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker14.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker14.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker14.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroChecker14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker14.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker14.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker14.Name = "MetroChecker14"
        Me.MetroChecker14.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker14.Size = New System.Drawing.Size(43, 14)
        Me.MetroChecker14.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker14.TabIndex = 43
        Me.MetroChecker14.Text = "dmg"
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel139.Controls.Add(Me.Label106)
        Me.Panel139.Controls.Add(Me.MetroTextbox17)
        Me.Panel139.Controls.Add(Me.Label105)
        Me.Panel139.Controls.Add(Me.MetroTextbox16)
        Me.Panel139.Controls.Add(Me.Label103)
        Me.Panel139.Controls.Add(Me.MetroTextbox15)
        Me.Panel139.Controls.Add(Me.MetroChecker13)
        Me.Panel139.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel139.Location = New System.Drawing.Point(5, 5)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(381, 51)
        Me.Panel139.TabIndex = 46
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(250, 3)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(127, 19)
        Me.Label106.TabIndex = 49
        Me.Label106.Text = "Zoom"
        '
        'MetroTextbox17
        '
        Me.MetroTextbox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox17.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox17.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox17.HideSelection = False
        Me.MetroTextbox17.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox17.Location = New System.Drawing.Point(252, 23)
        Me.MetroTextbox17.Name = "MetroTextbox17"
        Me.MetroTextbox17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox17.Size = New System.Drawing.Size(125, 21)
        Me.MetroTextbox17.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox17.TabIndex = 48
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(152, 3)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(94, 19)
        Me.Label105.TabIndex = 47
        Me.Label105.Text = "posY"
        '
        'MetroTextbox16
        '
        Me.MetroTextbox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox16.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox16.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox16.HideSelection = False
        Me.MetroTextbox16.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox16.Location = New System.Drawing.Point(154, 23)
        Me.MetroTextbox16.Name = "MetroTextbox16"
        Me.MetroTextbox16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox16.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox16.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox16.TabIndex = 46
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(54, 3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(94, 19)
        Me.Label103.TabIndex = 45
        Me.Label103.Text = "posX"
        '
        'MetroTextbox15
        '
        Me.MetroTextbox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox15.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox15.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox15.HideSelection = False
        Me.MetroTextbox15.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox15.Location = New System.Drawing.Point(56, 23)
        Me.MetroTextbox15.Name = "MetroTextbox15"
        Me.MetroTextbox15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox15.Size = New System.Drawing.Size(92, 21)
        Me.MetroTextbox15.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox15.TabIndex = 44
        '
        'MetroChecker13
        '
        Me.MetroChecker13.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker13.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker13.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker13.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker13.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker13.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker13.Name = "MetroChecker13"
        Me.MetroChecker13.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker13.Size = New System.Drawing.Size(38, 14)
        Me.MetroChecker13.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker13.TabIndex = 43
        Me.MetroChecker13.Text = "diff"
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel137.Controls.Add(Me.MetroChecker12)
        Me.Panel137.Controls.Add(Me.MetroChecker10)
        Me.Panel137.Controls.Add(Me.MetroChecker11)
        Me.Panel137.Location = New System.Drawing.Point(962, 102)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel137.Size = New System.Drawing.Size(259, 56)
        Me.Panel137.TabIndex = 44
        '
        'MetroChecker12
        '
        Me.MetroChecker12.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker12.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker12.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker12.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker12.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroChecker12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker12.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker12.Location = New System.Drawing.Point(3, 31)
        Me.MetroChecker12.Name = "MetroChecker12"
        Me.MetroChecker12.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker12.Size = New System.Drawing.Size(109, 14)
        Me.MetroChecker12.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker12.TabIndex = 43
        Me.MetroChecker12.Text = "shuttleIsEnabled"
        '
        'MetroChecker10
        '
        Me.MetroChecker10.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker10.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker10.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker10.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker10.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroChecker10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker10.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker10.Location = New System.Drawing.Point(3, 17)
        Me.MetroChecker10.Name = "MetroChecker10"
        Me.MetroChecker10.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker10.Size = New System.Drawing.Size(131, 14)
        Me.MetroChecker10.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker10.TabIndex = 41
        Me.MetroChecker10.Text = "differentialIsEnabled"
        '
        'MetroChecker11
        '
        Me.MetroChecker11.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker11.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker11.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker11.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker11.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroChecker11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker11.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker11.Location = New System.Drawing.Point(3, 3)
        Me.MetroChecker11.Name = "MetroChecker11"
        Me.MetroChecker11.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker11.Size = New System.Drawing.Size(122, 14)
        Me.MetroChecker11.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker11.TabIndex = 42
        Me.MetroChecker11.Text = "hydraulicIsEnabled"
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(959, 84)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(262, 19)
        Me.Label101.TabIndex = 36
        Me.Label101.Text = "Function"
        '
        'Label100
        '
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(0, 326)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(1235, 16)
        Me.Label100.TabIndex = 4
        Me.Label100.Text = "TSX EnhancedVehicle (ModAuthorOne)"
        '
        'Panel120
        '
        Me.Panel120.Controls.Add(Me.Panel133)
        Me.Panel120.Controls.Add(Me.Label104)
        Me.Panel120.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel120.Location = New System.Drawing.Point(0, 163)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel120.Size = New System.Drawing.Size(1235, 163)
        Me.Panel120.TabIndex = 3
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel133.Controls.Add(Me.Button75)
        Me.Panel133.Controls.Add(Me.Panel135)
        Me.Panel133.Controls.Add(Me.Label98)
        Me.Panel133.Controls.Add(Me.Panel134)
        Me.Panel133.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel133.Location = New System.Drawing.Point(5, 21)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel133.Size = New System.Drawing.Size(1225, 123)
        Me.Panel133.TabIndex = 0
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button75.FlatAppearance.BorderSize = 0
        Me.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.White
        Me.Button75.Image = CType(resources.GetObject("Button75.Image"), System.Drawing.Image)
        Me.Button75.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button75.Location = New System.Drawing.Point(148, 32)
        Me.Button75.Name = "Button75"
        Me.Button75.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button75.Size = New System.Drawing.Size(197, 57)
        Me.Button75.TabIndex = 43
        Me.Button75.Text = "Download Mod-File"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button75.UseVisualStyleBackColor = False
        Me.Button75.Visible = False
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel135.Controls.Add(Me.MetroChecker9)
        Me.Panel135.Controls.Add(Me.MetroChecker7)
        Me.Panel135.Controls.Add(Me.MetroChecker8)
        Me.Panel135.Location = New System.Drawing.Point(247, 48)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Padding = New System.Windows.Forms.Padding(7, 0, 0, 0)
        Me.Panel135.Size = New System.Drawing.Size(200, 66)
        Me.Panel135.TabIndex = 36
        '
        'MetroChecker9
        '
        Me.MetroChecker9.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker9.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker9.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker9.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker9.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroChecker9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker9.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker9.Location = New System.Drawing.Point(7, 28)
        Me.MetroChecker9.Name = "MetroChecker9"
        Me.MetroChecker9.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker9.Size = New System.Drawing.Size(152, 14)
        Me.MetroChecker9.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker9.TabIndex = 40
        Me.MetroChecker9.Text = "animalsSheepHudActive"
        '
        'MetroChecker7
        '
        Me.MetroChecker7.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker7.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker7.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker7.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker7.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroChecker7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker7.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker7.Location = New System.Drawing.Point(7, 14)
        Me.MetroChecker7.Name = "MetroChecker7"
        Me.MetroChecker7.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker7.Size = New System.Drawing.Size(150, 14)
        Me.MetroChecker7.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker7.TabIndex = 38
        Me.MetroChecker7.Text = "animalsHorseHudActive"
        '
        'MetroChecker8
        '
        Me.MetroChecker8.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker8.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker8.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker8.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker8.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroChecker8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker8.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker8.Location = New System.Drawing.Point(7, 0)
        Me.MetroChecker8.Name = "MetroChecker8"
        Me.MetroChecker8.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker8.Size = New System.Drawing.Size(135, 14)
        Me.MetroChecker8.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker8.TabIndex = 39
        Me.MetroChecker8.Text = "animalsPigHudActive"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(9, 12)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(235, 19)
        Me.Label98.TabIndex = 35
        Me.Label98.Text = "Style"
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel134.Controls.Add(Me.MetroTextbox14)
        Me.Panel134.Controls.Add(Me.Label99)
        Me.Panel134.Controls.Add(Me.MetroChecker6)
        Me.Panel134.Controls.Add(Me.MetroChecker5)
        Me.Panel134.Location = New System.Drawing.Point(6, 32)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(238, 83)
        Me.Panel134.TabIndex = 34
        '
        'MetroTextbox14
        '
        Me.MetroTextbox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox14.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox14.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox14.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox14.HideSelection = False
        Me.MetroTextbox14.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox14.Location = New System.Drawing.Point(0, 16)
        Me.MetroTextbox14.Name = "MetroTextbox14"
        Me.MetroTextbox14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox14.Size = New System.Drawing.Size(238, 23)
        Me.MetroTextbox14.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox14.TabIndex = 33
        '
        'Label99
        '
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label99.Location = New System.Drawing.Point(0, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(238, 16)
        Me.Label99.TabIndex = 34
        Me.Label99.Text = "fontSize"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroChecker6
        '
        Me.MetroChecker6.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker6.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker6.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker6.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker6.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker6.Location = New System.Drawing.Point(3, 63)
        Me.MetroChecker6.Name = "MetroChecker6"
        Me.MetroChecker6.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker6.Size = New System.Drawing.Size(142, 14)
        Me.MetroChecker6.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker6.TabIndex = 37
        Me.MetroChecker6.Text = "animalsCowHudActive"
        '
        'MetroChecker5
        '
        Me.MetroChecker5.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroChecker5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroChecker5.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroChecker5.CheckedBorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker5.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MetroChecker5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroChecker5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroChecker5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroChecker5.Location = New System.Drawing.Point(3, 44)
        Me.MetroChecker5.Name = "MetroChecker5"
        Me.MetroChecker5.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MetroChecker5.Size = New System.Drawing.Size(161, 14)
        Me.MetroChecker5.Style = MetroSuite.Design.Style.Dark
        Me.MetroChecker5.TabIndex = 36
        Me.MetroChecker5.Text = "animalsChickenHudActive"
        '
        'Label104
        '
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label104.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(5, 5)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(1225, 16)
        Me.Label104.TabIndex = 1
        Me.Label104.Text = "AnimalsHUD (ModAuthorTwo)"
        '
        'Panel117
        '
        Me.Panel117.Controls.Add(Me.Label127)
        Me.Panel117.Controls.Add(Me.Panel106)
        Me.Panel117.Controls.Add(Me.Label86)
        Me.Panel117.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel117.Location = New System.Drawing.Point(0, 0)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel117.Size = New System.Drawing.Size(1235, 163)
        Me.Panel117.TabIndex = 2
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(551, 4)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(679, 16)
        Me.Label127.TabIndex = 36
        Me.Label127.Text = "VehicleFruitHUD (ModAuthorThree)"
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel106.Controls.Add(Me.Button67)
        Me.Panel106.Controls.Add(Me.Label135)
        Me.Panel106.Controls.Add(Me.MetroTextbox42)
        Me.Panel106.Controls.Add(Me.Label134)
        Me.Panel106.Controls.Add(Me.MetroTextbox41)
        Me.Panel106.Controls.Add(Me.Button73)
        Me.Panel106.Controls.Add(Me.Label133)
        Me.Panel106.Controls.Add(Me.MetroTextbox40)
    End Sub
End Class
