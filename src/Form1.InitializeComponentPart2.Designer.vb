Partial Class Form1
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        Me.MetroTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel190.SuspendLayout()
        Me.Panel160.SuspendLayout()
        Me.Panel192.SuspendLayout()
        Me.Panel161.SuspendLayout()
        Me.Panel183.SuspendLayout()
        Me.Panel165.SuspendLayout()
        Me.Panel162.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel188.SuspendLayout()
        Me.Panel187.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.MetroTabControl2.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel218.SuspendLayout()
        Me.Panel103.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabMusik.SuspendLayout()
        Me.Panel222.SuspendLayout()
        Me.TabStream.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel142.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel136.SuspendLayout()
        Me.Panel149.SuspendLayout()
        Me.Panel148.SuspendLayout()
        Me.Panel151.SuspendLayout()
        Me.Panel144.SuspendLayout()
        Me.Panel145.SuspendLayout()
        Me.Panel146.SuspendLayout()
        Me.Panel147.SuspendLayout()
        Me.Panel138.SuspendLayout()
        Me.Panel141.SuspendLayout()
        Me.Panel140.SuspendLayout()
        Me.Panel139.SuspendLayout()
        Me.Panel137.SuspendLayout()
        Me.Panel120.SuspendLayout()
        Me.Panel133.SuspendLayout()
        Me.Panel135.SuspendLayout()
        Me.Panel134.SuspendLayout()
        Me.Panel117.SuspendLayout()
        Me.Panel106.SuspendLayout()
        Me.Panel115.SuspendLayout()
        Me.Panel107.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel231.SuspendLayout()
        Me.Panel163.SuspendLayout()
        Me.Panel230.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel194.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel50.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel49.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel223.SuspendLayout()
        Me.Panel224.SuspendLayout()
        Me.Panel225.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel63.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel114.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel119.SuspendLayout()
        Me.Panel116.SuspendLayout()
        Me.Panel110.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel84.SuspendLayout()
        Me.Panel81.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel62.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel102.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel75.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel69.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.Panel89.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.Panel83.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel78.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel97.SuspendLayout()
        Me.Panel96.SuspendLayout()
        Me.Panel95.SuspendLayout()
        Me.Panel94.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel91.SuspendLayout()
        Me.Panel92.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel101.SuspendLayout()
        Me.Panel76.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel98.SuspendLayout()
        Me.Panel99.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel108.SuspendLayout()
        Me.Panel109.SuspendLayout()
        Me.Panel128.SuspendLayout()
        Me.Panel152.SuspendLayout()
        Me.Panel104.SuspendLayout()
        Me.Panel105.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Panel154.SuspendLayout()
        Me.Panel159.SuspendLayout()
        Me.Panel126.SuspendLayout()
        Me.Panel127.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.Panel232.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel164.SuspendLayout()
        Me.Panel215.SuspendLayout()
        Me.Panel167.SuspendLayout()
        Me.Panel169.SuspendLayout()
        Me.Panel168.SuspendLayout()
        Me.Panel131.SuspendLayout()
        Me.Panel143.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Panel180.SuspendLayout()
        Me.Panel233.SuspendLayout()
        Me.Panel172.SuspendLayout()
        Me.Panel173.SuspendLayout()
        Me.Panel174.SuspendLayout()
        Me.Panel176.SuspendLayout()
        Me.Panel178.SuspendLayout()
        Me.Panel170.SuspendLayout()
        Me.Panel171.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.Panel237.SuspendLayout()
        Me.Panel238.SuspendLayout()
        Me.Panel236.SuspendLayout()
        Me.Panel191.SuspendLayout()
        Me.Panel193.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.Panel204.SuspendLayout()
        Me.Panel205.SuspendLayout()
        Me.Panel220.SuspendLayout()
        Me.Panel221.SuspendLayout()
        Me.Panel214.SuspendLayout()
        Me.Panel217.SuspendLayout()
        Me.Panel213.SuspendLayout()
        Me.Panel216.SuspendLayout()
        Me.Panel206.SuspendLayout()
        Me.Panel210.SuspendLayout()
        Me.Panel212.SuspendLayout()
        Me.Panel203.SuspendLayout()
        Me.Panel208.SuspendLayout()
        Me.Panel211.SuspendLayout()
        Me.Panel219.SuspendLayout()
        Me.Panel226.SuspendLayout()
        Me.Panel202.SuspendLayout()
        Me.Panel199.SuspendLayout()
        Me.Panel200.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Panel246.SuspendLayout()
        Me.Panel247.SuspendLayout()
        Me.Panel311.SuspendLayout()
        Me.Panel312.SuspendLayout()
        Me.Panel313.SuspendLayout()
        Me.Panel308.SuspendLayout()
        Me.Panel309.SuspendLayout()
        Me.Panel310.SuspendLayout()
        Me.Panel304.SuspendLayout()
        Me.Panel306.SuspendLayout()
        Me.Panel307.SuspendLayout()
        Me.Panel297.SuspendLayout()
        Me.Panel298.SuspendLayout()
        Me.Panel303.SuspendLayout()
        Me.Panel294.SuspendLayout()
        Me.Panel295.SuspendLayout()
        Me.Panel296.SuspendLayout()
        Me.Panel291.SuspendLayout()
        Me.Panel292.SuspendLayout()
        Me.Panel293.SuspendLayout()
        Me.Panel288.SuspendLayout()
        Me.Panel289.SuspendLayout()
        Me.Panel290.SuspendLayout()
        Me.Panel285.SuspendLayout()
        Me.Panel286.SuspendLayout()
        Me.Panel287.SuspendLayout()
        Me.Panel282.SuspendLayout()
        Me.Panel283.SuspendLayout()
        Me.Panel284.SuspendLayout()
        Me.Panel279.SuspendLayout()
        Me.Panel280.SuspendLayout()
        Me.Panel281.SuspendLayout()
        Me.Panel276.SuspendLayout()
        Me.Panel277.SuspendLayout()
        Me.Panel278.SuspendLayout()
        Me.Panel273.SuspendLayout()
        Me.Panel274.SuspendLayout()
        Me.Panel275.SuspendLayout()
        Me.Panel270.SuspendLayout()
        Me.Panel271.SuspendLayout()
        Me.Panel272.SuspendLayout()
        Me.Panel267.SuspendLayout()
        Me.Panel268.SuspendLayout()
        Me.Panel269.SuspendLayout()
        Me.Panel261.SuspendLayout()
        Me.Panel264.SuspendLayout()
        Me.Panel265.SuspendLayout()
        Me.Panel266.SuspendLayout()
        Me.Panel262.SuspendLayout()
        Me.Panel263.SuspendLayout()
        Me.Panel258.SuspendLayout()
        Me.Panel259.SuspendLayout()
        Me.Panel260.SuspendLayout()
        Me.Panel255.SuspendLayout()
        Me.Panel256.SuspendLayout()
        Me.Panel257.SuspendLayout()
        Me.Panel252.SuspendLayout()
        Me.Panel253.SuspendLayout()
        Me.Panel254.SuspendLayout()
        Me.Panel249.SuspendLayout()
        Me.Panel250.SuspendLayout()
        Me.Panel251.SuspendLayout()
        Me.Panel243.SuspendLayout()
        Me.Panel244.SuspendLayout()
        Me.Panel248.SuspendLayout()
        Me.Panel241.SuspendLayout()
        Me.Panel242.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.Panel299.SuspendLayout()
        Me.Panel300.SuspendLayout()
        Me.Panel305.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Panel32)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.Panel3.Size = New System.Drawing.Size(1273, 65)
        Me.Panel3.TabIndex = 2
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Panel36)
        Me.Panel32.Controls.Add(Me.Button6)
        Me.Panel32.Controls.Add(Me.PictureBox9)
        Me.Panel32.Controls.Add(Me.Button8)
        Me.Panel32.Controls.Add(Me.Button11)
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel32.Location = New System.Drawing.Point(1025, 5)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(245, 55)
        Me.Panel32.TabIndex = 113
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.Label16)
        Me.Panel36.Controls.Add(Me.Button5)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel36.Location = New System.Drawing.Point(22, 0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(47, 55)
        Me.Panel36.TabIndex = 2
        Me.Panel36.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.IndianRed
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 15)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "1"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(0, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button5.Size = New System.Drawing.Size(47, 55)
        Me.Button5.TabIndex = 26
        Me.Button5.TabStop = False
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(69, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button6.Size = New System.Drawing.Size(47, 55)
        Me.Button6.TabIndex = 30
        Me.Button6.TabStop = False
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(116, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(35, 55)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 29
        Me.PictureBox9.TabStop = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(151, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button8.Size = New System.Drawing.Size(47, 55)
        Me.Button8.TabIndex = 27
        Me.Button8.TabStop = False
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(198, 0)
        Me.Button11.Name = "Button11"
        Me.Button11.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button11.Size = New System.Drawing.Size(47, 55)
        Me.Button11.TabIndex = 28
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button11.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.PictureBox3.Size = New System.Drawing.Size(235, 55)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 65)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1273, 22)
        Me.Panel5.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(268, 162)
        Me.Panel1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(4)
        Me.Label2.Size = New System.Drawing.Size(268, 86)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Mit ModStudio kannst du die Werte deiner Mods Verändern. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zum Beispiel die Füllmenge " &
    "deines Anhängers."
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.Location = New System.Drawing.Point(0, 132)
        Me.Button19.Name = "Button19"
        Me.Button19.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button19.Size = New System.Drawing.Size(268, 30)
        Me.Button19.TabIndex = 33
        Me.Button19.Text = "ModStudio Öffnen"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label204)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(268, 33)
        Me.Panel2.TabIndex = 0
        '
        'Label204
        '
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label204.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label204.Location = New System.Drawing.Point(228, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(40, 33)
        Me.Label204.TabIndex = 3
        Me.Label204.Text = "v2.7"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(38, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 33)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ModStudio"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel4.Location = New System.Drawing.Point(37, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel4.Size = New System.Drawing.Size(272, 166)
        Me.Panel4.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.Panel14)
        Me.Panel7.Controls.Add(Me.Panel13)
        Me.Panel7.Controls.Add(Me.Panel12)
        Me.Panel7.Controls.Add(Me.Panel11)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(2, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(268, 152)
        Me.Panel7.TabIndex = 3
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label8)
        Me.Panel14.Controls.Add(Me.Label9)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 112)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel14.Size = New System.Drawing.Size(268, 23)
        Me.Panel14.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(167, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 23)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Operational"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Location = New System.Drawing.Point(5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(139, 23)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "HTTPS Protocol"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 104)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(268, 8)
        Me.Panel13.TabIndex = 10
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label6)
        Me.Panel12.Controls.Add(Me.Label7)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 81)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel12.Size = New System.Drawing.Size(268, 23)
        Me.Panel12.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(167, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 23)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Operational"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 23)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "FarmingStudio 21"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 73)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(268, 8)
        Me.Panel11.TabIndex = 8
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.Label3)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 50)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel9.Size = New System.Drawing.Size(268, 23)
        Me.Panel9.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(167, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 23)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Operational"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 23)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "DrariLix Server"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 33)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(268, 17)
        Me.Panel10.TabIndex = 7
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.PictureBox2)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(268, 33)
        Me.Panel8.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LightGray
        Me.Label4.Location = New System.Drawing.Point(38, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(183, 33)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Service Status"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Location = New System.Drawing.Point(957, 27)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel6.Size = New System.Drawing.Size(272, 156)
        Me.Panel6.TabIndex = 6
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Controls.Add(Me.Label10)
        Me.Panel16.Controls.Add(Me.Button1)
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(2, 2)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(268, 166)
        Me.Panel16.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Location = New System.Drawing.Point(0, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(4)
        Me.Label10.Size = New System.Drawing.Size(268, 88)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Mit SavegameStudio kannst du deine LS19 Savegames Bearbeiten." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Du kannst damit deinen Tieren" &
    " Futter geben oder dir etwas Raps ins Silo geben."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(0, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button1.Size = New System.Drawing.Size(268, 30)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "SavegameStudio Öffnen"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label205)
        Me.Panel17.Controls.Add(Me.Label11)
        Me.Panel17.Controls.Add(Me.PictureBox4)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(268, 33)
        Me.Panel17.TabIndex = 0
        '
        'Label205
        '
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label205.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label205.Location = New System.Drawing.Point(228, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(40, 33)
        Me.Label205.TabIndex = 3
        Me.Label205.Text = "v2.2"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.LightGray
        Me.Label11.Location = New System.Drawing.Point(38, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 33)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "SavegameStudio"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel15.Location = New System.Drawing.Point(343, 17)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel15.Size = New System.Drawing.Size(272, 170)
        Me.Panel15.TabIndex = 7
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Controls.Add(Me.Button2)
        Me.Panel19.Controls.Add(Me.Panel234)
        Me.Panel19.Controls.Add(Me.Button97)
        Me.Panel19.Controls.Add(Me.Label12)
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.Panel239)
        Me.Panel19.Controls.Add(Me.Button98)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(2, 2)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(268, 219)
        Me.Panel19.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(0, 113)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button2.Size = New System.Drawing.Size(268, 30)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "ModControl Öffnen"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel234
        '
        Me.Panel234.Controls.Add(Me.Panel235)
        Me.Panel234.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel234.Location = New System.Drawing.Point(0, 143)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Padding = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.Panel234.Size = New System.Drawing.Size(268, 8)
        Me.Panel234.TabIndex = 115
        '
        'Panel235
        '
        Me.Panel235.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel235.Location = New System.Drawing.Point(10, 3)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(248, 2)
        Me.Panel235.TabIndex = 116
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button97.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button97.FlatAppearance.BorderSize = 0
        Me.Button97.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button97.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button97.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.ForeColor = System.Drawing.Color.White
        Me.Button97.Image = CType(resources.GetObject("Button97.Image"), System.Drawing.Image)
        Me.Button97.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button97.Location = New System.Drawing.Point(0, 151)
        Me.Button97.Name = "Button97"
        Me.Button97.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button97.Size = New System.Drawing.Size(268, 30)
        Me.Button97.TabIndex = 35
        Me.Button97.Text = "FolderControl Öffnen"
        Me.Button97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Location = New System.Drawing.Point(0, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(4)
        Me.Label12.Size = New System.Drawing.Size(268, 77)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Mit ModControl kannst du deine Mods Verwalten oder sogar mit einem LS19 Server Sy" &
    "nchronisieren."
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label206)
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Controls.Add(Me.PictureBox5)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(268, 33)
        Me.Panel20.TabIndex = 0
        '
        'Label206
        '
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label206.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label206.Location = New System.Drawing.Point(228, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(40, 33)
        Me.Label206.TabIndex = 4
        Me.Label206.Text = "v2.0"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.LightGray
        Me.Label13.Location = New System.Drawing.Point(38, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(177, 33)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "ModControl"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Panel239
        '
        Me.Panel239.Controls.Add(Me.Panel240)
        Me.Panel239.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel239.Location = New System.Drawing.Point(0, 181)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Padding = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.Panel239.Size = New System.Drawing.Size(268, 8)
        Me.Panel239.TabIndex = 117
        Me.Panel239.Visible = False
        '
        'Panel240
        '
        Me.Panel240.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel240.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel240.Location = New System.Drawing.Point(10, 3)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(248, 2)
        Me.Panel240.TabIndex = 116
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button98.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button98.FlatAppearance.BorderSize = 0
        Me.Button98.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button98.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button98.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.ForeColor = System.Drawing.Color.White
        Me.Button98.Image = CType(resources.GetObject("Button98.Image"), System.Drawing.Image)
        Me.Button98.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button98.Location = New System.Drawing.Point(0, 189)
        Me.Button98.Name = "Button98"
        Me.Button98.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button98.Size = New System.Drawing.Size(268, 30)
        Me.Button98.TabIndex = 116
        Me.Button98.Text = "SaveControl Öffnen"
        Me.Button98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel18.Controls.Add(Me.Panel19)
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel18.Location = New System.Drawing.Point(42, 213)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel18.Size = New System.Drawing.Size(272, 223)
        Me.Panel18.TabIndex = 8
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Controls.Add(Me.Label14)
        Me.Panel22.Controls.Add(Me.Button3)
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(2, 2)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(268, 168)
        Me.Panel22.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Location = New System.Drawing.Point(0, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(4)
        Me.Label14.Size = New System.Drawing.Size(268, 86)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Mit StudioLog kannst du die Log aus deinem Spiel auslesen, auf Fehler überprüfen " &
    "und (wenn vorhanden) Vorschläge anzeigen lassen zum Beheben eines Fehlers."
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(0, 138)
        Me.Button3.Name = "Button3"
        Me.Button3.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button3.Size = New System.Drawing.Size(268, 30)
        Me.Button3.TabIndex = 33
        Me.Button3.Text = "StudioLog Öffnen"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Label207)
        Me.Panel23.Controls.Add(Me.Label15)
        Me.Panel23.Controls.Add(Me.PictureBox6)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(268, 33)
        Me.Panel23.TabIndex = 0
        '
        'Label207
        '
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label207.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label207.Location = New System.Drawing.Point(228, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(40, 33)
        Me.Label207.TabIndex = 5
        Me.Label207.Text = "v1.2"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.LightGray
        Me.Label15.Location = New System.Drawing.Point(38, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(196, 33)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "StudioLog"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel21.Location = New System.Drawing.Point(955, 16)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel21.Size = New System.Drawing.Size(272, 172)
        Me.Panel21.TabIndex = 9
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Black
        Me.Panel26.Controls.Add(Me.Panel31)
        Me.Panel26.Controls.Add(Me.Button4)
        Me.Panel26.Controls.Add(Me.Panel33)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(2, 2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(268, 152)
        Me.Panel26.TabIndex = 3
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.RichTextBox1)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(0, 33)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel31.Size = New System.Drawing.Size(268, 89)
        Me.Panel31.TabIndex = 108
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Black
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.ForeColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 10)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(248, 69)
        Me.RichTextBox1.TabIndex = 106
        Me.RichTextBox1.Text = "Hier Könnten News stehen,."
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(0, 122)
        Me.Button4.Name = "Button4"
        Me.Button4.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button4.Size = New System.Drawing.Size(268, 30)
        Me.Button4.TabIndex = 107
        Me.Button4.Text = "Spenden"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label24)
        Me.Panel33.Controls.Add(Me.PictureBox7)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(268, 33)
        Me.Panel33.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.LightGray
        Me.Label24.Location = New System.Drawing.Point(38, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(227, 33)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Spenderliste"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Location = New System.Drawing.Point(37, 29)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel25.Size = New System.Drawing.Size(272, 156)
        Me.Panel25.TabIndex = 105
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Black
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.Panel30)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(2, 2)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(576, 152)
        Me.Panel28.TabIndex = 3
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.RichTextBox2)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 33)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel29.Size = New System.Drawing.Size(576, 119)
        Me.Panel29.TabIndex = 1
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Black
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Cursor = System.Windows.Forms.Cursors.No
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.ForeColor = System.Drawing.Color.White
        Me.RichTextBox2.Location = New System.Drawing.Point(10, 10)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(556, 99)
        Me.RichTextBox2.TabIndex = 106
        Me.RichTextBox2.Text = "Hier Könnten News stehen,."
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Label143)
        Me.Panel30.Controls.Add(Me.Label18)
        Me.Panel30.Controls.Add(Me.PictureBox8)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel30.Location = New System.Drawing.Point(0, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(576, 33)
        Me.Panel30.TabIndex = 0
        '
        'Label143
        '
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label143.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label143.Location = New System.Drawing.Point(506, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(70, 33)
        Me.Label143.TabIndex = 2
        Me.Label143.Text = "1/3"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.LightGray
        Me.Label18.Location = New System.Drawing.Point(38, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(227, 33)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Neuigkeiten"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Location = New System.Drawing.Point(343, 27)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel27.Size = New System.Drawing.Size(580, 156)
        Me.Panel27.TabIndex = 106
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Alignment = System.Windows.Forms.TabAlignment.Top
        Me.MetroTabControl1.AnimationSpeed = 50
        Me.MetroTabControl1.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl1.AutoBackColor = False
        Me.MetroTabControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTabControl1.Controls.Add(Me.TabPage1)
        Me.MetroTabControl1.Controls.Add(Me.TabPage2)
        Me.MetroTabControl1.Controls.Add(Me.TabPage3)
        Me.MetroTabControl1.Controls.Add(Me.TabPage4)
        Me.MetroTabControl1.Controls.Add(Me.TabPage5)
        Me.MetroTabControl1.Controls.Add(Me.TabPage6)
        Me.MetroTabControl1.Controls.Add(Me.TabPage7)
        Me.MetroTabControl1.Controls.Add(Me.TabPage8)
        Me.MetroTabControl1.Controls.Add(Me.TabPage9)
        Me.MetroTabControl1.Controls.Add(Me.TabPage12)
        Me.MetroTabControl1.Controls.Add(Me.TabPage13)
        Me.MetroTabControl1.Controls.Add(Me.TabPage14)
        Me.MetroTabControl1.Controls.Add(Me.TabPage15)
        Me.MetroTabControl1.Controls.Add(Me.TabPage16)
        Me.MetroTabControl1.Controls.Add(Me.TabPage17)
        Me.MetroTabControl1.Controls.Add(Me.TabPage18)
        Me.MetroTabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
    End Sub

End Class
