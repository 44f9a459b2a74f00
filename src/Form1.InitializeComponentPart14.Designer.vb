Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel242.Location = New System.Drawing.Point(833, 0)
        Me.Panel242.Name = "Panel242"
        Me.Panel242.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel242.Size = New System.Drawing.Size(432, 50)
        Me.Panel242.TabIndex = 45
        '
        'Button99
        '
        Me.Button99.AutoSize = True
        Me.Button99.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button99.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button99.FlatAppearance.BorderSize = 0
        Me.Button99.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button99.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button99.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.White
        Me.Button99.Image = CType(resources.GetObject("Button99.Image"), System.Drawing.Image)
        Me.Button99.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button99.Location = New System.Drawing.Point(266, 10)
        Me.Button99.Name = "Button99"
        Me.Button99.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button99.Size = New System.Drawing.Size(156, 30)
        Me.Button99.TabIndex = 40
        Me.Button99.Text = "Zurück zum Start"
        Me.Button99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button99.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Label199
        '
        Me.Label199.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label199.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.White
        Me.Label199.Location = New System.Drawing.Point(0, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(269, 50)
        Me.Label199.TabIndex = 9
        Me.Label199.Text = "SaveControl"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.Black
        Me.TabPage18.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage18.Controls.Add(Me.Panel299)
        Me.TabPage18.Controls.Add(Me.Panel305)
        Me.TabPage18.ForeColor = System.Drawing.Color.White
        Me.TabPage18.Location = New System.Drawing.Point(4, 9)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage18.TabIndex = 15
        Me.TabPage18.Text = "TabModControl"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 131)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1265, 555)
        Me.FlowLayoutPanel1.TabIndex = 45
        '
        'Panel299
        '
        Me.Panel299.Controls.Add(Me.Label294)
        Me.Panel299.Controls.Add(Me.ListView8)
        Me.Panel299.Controls.Add(Me.Panel300)
        Me.Panel299.Controls.Add(Me.Label293)
        Me.Panel299.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel299.Location = New System.Drawing.Point(0, 0)
        Me.Panel299.Name = "Panel299"
        Me.Panel299.Size = New System.Drawing.Size(1265, 50)
        Me.Panel299.TabIndex = 44
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label294.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.Orange
        Me.Label294.Location = New System.Drawing.Point(118, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(35, 15)
        Me.Label294.TabIndex = 46
        Me.Label294.Text = "BETA"
        '
        'ListView8
        '
        Me.ListView8.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.ListView8.HideSelection = False
        Me.ListView8.Location = New System.Drawing.Point(414, 19)
        Me.ListView8.Name = "ListView8"
        Me.ListView8.Size = New System.Drawing.Size(77, 21)
        Me.ListView8.TabIndex = 113
        Me.ListView8.UseCompatibleStateImageBehavior = False
        Me.ListView8.View = System.Windows.Forms.View.Details
        Me.ListView8.Visible = False
        '
        'Panel300
        '
        Me.Panel300.Controls.Add(Me.Button113)
        Me.Panel300.Controls.Add(Me.Panel302)
        Me.Panel300.Controls.Add(Me.Button115)
        Me.Panel300.Controls.Add(Me.Panel301)
        Me.Panel300.Controls.Add(Me.Button112)
        Me.Panel300.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel300.Location = New System.Drawing.Point(711, 0)
        Me.Panel300.Name = "Panel300"
        Me.Panel300.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel300.Size = New System.Drawing.Size(554, 50)
        Me.Panel300.TabIndex = 45
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button113.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button113.FlatAppearance.BorderSize = 0
        Me.Button113.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button113.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Button113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button113.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.ForeColor = System.Drawing.Color.White
        Me.Button113.Image = CType(resources.GetObject("Button113.Image"), System.Drawing.Image)
        Me.Button113.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button113.Location = New System.Drawing.Point(52, 10)
        Me.Button113.Name = "Button113"
        Me.Button113.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button113.Size = New System.Drawing.Size(150, 30)
        Me.Button113.TabIndex = 46
        Me.Button113.Text = "Mods Laden"
        Me.Button113.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Panel302
        '
        Me.Panel302.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel302.Location = New System.Drawing.Point(202, 10)
        Me.Panel302.Name = "Panel302"
        Me.Panel302.Size = New System.Drawing.Size(5, 30)
        Me.Panel302.TabIndex = 48
        '
        'Button115
        '
        Me.Button115.AutoSize = True
        Me.Button115.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button115.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button115.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button115.FlatAppearance.BorderSize = 0
        Me.Button115.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button115.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button115.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.ForeColor = System.Drawing.Color.White
        Me.Button115.Image = CType(resources.GetObject("Button115.Image"), System.Drawing.Image)
        Me.Button115.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button115.Location = New System.Drawing.Point(207, 10)
        Me.Button115.Name = "Button115"
        Me.Button115.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button115.Size = New System.Drawing.Size(176, 30)
        Me.Button115.TabIndex = 49
        Me.Button115.Text = "Zur Mods Verwaltung"
        Me.Button115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button115.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Panel301
        '
        Me.Panel301.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel301.Location = New System.Drawing.Point(383, 10)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(5, 30)
        Me.Panel301.TabIndex = 47
        '
        'Button112
        '
        Me.Button112.AutoSize = True
        Me.Button112.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button112.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button112.FlatAppearance.BorderSize = 0
        Me.Button112.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button112.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button112.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.ForeColor = System.Drawing.Color.White
        Me.Button112.Image = CType(resources.GetObject("Button112.Image"), System.Drawing.Image)
        Me.Button112.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button112.Location = New System.Drawing.Point(388, 10)
        Me.Button112.Name = "Button112"
        Me.Button112.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button112.Size = New System.Drawing.Size(156, 30)
        Me.Button112.TabIndex = 40
        Me.Button112.Text = "Zurück zum Start"
        Me.Button112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button112.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Label293
        '
        Me.Label293.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label293.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.White
        Me.Label293.Location = New System.Drawing.Point(0, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(118, 50)
        Me.Label293.TabIndex = 9
        Me.Label293.Text = "ModControl"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel305
        '
        Me.Panel305.Controls.Add(Me.Label295)
        Me.Panel305.Controls.Add(Me.Label296)
        Me.Panel305.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel305.Location = New System.Drawing.Point(0, 686)
        Me.Panel305.Name = "Panel305"
        Me.Panel305.Size = New System.Drawing.Size(1265, 21)
        Me.Panel305.TabIndex = 112
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label295.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(99, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Padding = New System.Windows.Forms.Padding(2)
        Me.Label295.Size = New System.Drawing.Size(4, 19)
        Me.Label295.TabIndex = 1
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label296.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(0, 0)
        Me.Label296.Name = "Label296"
        Me.Label296.Padding = New System.Windows.Forms.Padding(2)
        Me.Label296.Size = New System.Drawing.Size(99, 19)
        Me.Label296.TabIndex = 0
        Me.Label296.Text = "Aktiver Ordner:"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'MetroAnimator1
        '
        Me.MetroAnimator1.ClickControl = Me.Button7
        Me.MetroAnimator1.Speed = 24
        '
        'MetroAlert1
        '
        Me.MetroAlert1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroAlert1.BoxColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.MetroAlert1.CloseButtonColor = System.Drawing.Color.IndianRed
        Me.MetroAlert1.ContainerControl = Me
        Me.MetroAlert1.EffectColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroAlert1.ForeColor = System.Drawing.Color.White
        Me.MetroAlert1.HasCloseButton = True
        Me.MetroAlert1.HatchEffect = System.Drawing.Drawing2D.HatchStyle.Percent05
        Me.MetroAlert1.Image = Nothing
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label69)
        Me.Panel24.Controls.Add(Me.Label188)
        Me.Panel24.Controls.Add(Me.Button32)
        Me.Panel24.Controls.Add(Me.PictureBox17)
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel24.Location = New System.Drawing.Point(0, 798)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1273, 26)
        Me.Panel24.TabIndex = 108
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(33, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(699, 26)
        Me.Label69.TabIndex = 1
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label188.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label188.Location = New System.Drawing.Point(738, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(509, 26)
        Me.Label188.TabIndex = 35
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Black
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button32.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Image = CType(resources.GetObject("Button32.Image"), System.Drawing.Image)
        Me.Button32.Location = New System.Drawing.Point(1247, 0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(26, 26)
        Me.Button32.TabIndex = 34
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox17.Size = New System.Drawing.Size(33, 26)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'UpdateTimeHandler
        '
        Me.UpdateTimeHandler.Interval = 45000
        '
        'SendLang
        '
        Me.SendLang.FileName = "OpenFileDialog3"
        '
        'InGameTimer
        '
        Me.InGameTimer.Interval = 1000
        '
        'ReportGenerateScroll
        '
        Me.ReportGenerateScroll.Interval = 2000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1273, 824)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel3)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FarmingStudio21"
        Me.Panel3.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel234.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel239.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.MetroTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel190.ResumeLayout(False)
        Me.Panel160.ResumeLayout(False)
        Me.Panel192.ResumeLayout(False)
        Me.Panel161.ResumeLayout(False)
        Me.Panel183.ResumeLayout(False)
        Me.Panel165.ResumeLayout(False)
        Me.Panel162.ResumeLayout(False)
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel188.ResumeLayout(False)
        Me.Panel187.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.MetroTabControl2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel218.ResumeLayout(False)
        Me.Panel103.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabMusik.ResumeLayout(False)
        Me.Panel222.ResumeLayout(False)
        Me.TabStream.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel142.ResumeLayout(False)
        Me.Panel142.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel136.ResumeLayout(False)
        Me.Panel149.ResumeLayout(False)
        Me.Panel148.ResumeLayout(False)
        Me.Panel151.ResumeLayout(False)
        Me.Panel144.ResumeLayout(False)
        Me.Panel145.ResumeLayout(False)
        Me.Panel146.ResumeLayout(False)
        Me.Panel147.ResumeLayout(False)
        Me.Panel138.ResumeLayout(False)
        Me.Panel141.ResumeLayout(False)
        Me.Panel140.ResumeLayout(False)
        Me.Panel139.ResumeLayout(False)
        Me.Panel137.ResumeLayout(False)
        Me.Panel120.ResumeLayout(False)
        Me.Panel133.ResumeLayout(False)
        Me.Panel135.ResumeLayout(False)
        Me.Panel134.ResumeLayout(False)
        Me.Panel117.ResumeLayout(False)
        Me.Panel106.ResumeLayout(False)
        Me.Panel115.ResumeLayout(False)
        Me.Panel107.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel231.ResumeLayout(False)
        Me.Panel231.PerformLayout()
        Me.Panel163.ResumeLayout(False)
        Me.Panel163.PerformLayout()
        Me.Panel230.ResumeLayout(False)
        Me.Panel230.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel194.ResumeLayout(False)
        Me.Panel194.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel49.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel223.ResumeLayout(False)
        Me.Panel224.ResumeLayout(False)
        Me.Panel225.ResumeLayout(False)
        Me.Panel225.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel63.ResumeLayout(False)
        Me.Panel68.ResumeLayout(False)
        Me.Panel114.ResumeLayout(False)
        Me.Panel67.ResumeLayout(False)
        Me.Panel119.ResumeLayout(False)
        Me.Panel116.ResumeLayout(False)
        Me.Panel110.ResumeLayout(False)
        Me.Panel64.ResumeLayout(False)
        Me.Panel66.ResumeLayout(False)
        Me.Panel65.ResumeLayout(False)
        Me.Panel84.ResumeLayout(False)
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel72.ResumeLayout(False)
        Me.Panel102.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel69.ResumeLayout(False)
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel86.ResumeLayout(False)
        Me.Panel89.ResumeLayout(False)
        Me.Panel88.ResumeLayout(False)
        Me.Panel87.ResumeLayout(False)
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel78.ResumeLayout(False)
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel97.ResumeLayout(False)
        Me.Panel96.ResumeLayout(False)
        Me.Panel95.ResumeLayout(False)
        Me.Panel95.PerformLayout()
        Me.Panel94.ResumeLayout(False)
        Me.Panel94.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel91.ResumeLayout(False)
        Me.Panel92.ResumeLayout(False)
        Me.Panel92.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel101.ResumeLayout(False)
        Me.Panel101.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel98.ResumeLayout(False)
        Me.Panel99.ResumeLayout(False)
        Me.Panel99.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel108.ResumeLayout(False)
        Me.Panel109.ResumeLayout(False)
        Me.Panel128.ResumeLayout(False)
        Me.Panel152.ResumeLayout(False)
        Me.Panel152.PerformLayout()
        Me.Panel104.ResumeLayout(False)
        Me.Panel105.ResumeLayout(False)
        Me.Panel105.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.Panel154.ResumeLayout(False)
        Me.Panel159.ResumeLayout(False)
        Me.Panel159.PerformLayout()
        Me.Panel126.ResumeLayout(False)
        Me.Panel127.ResumeLayout(False)
        Me.Panel127.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.Panel232.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel164.ResumeLayout(False)
        Me.Panel164.PerformLayout()
        Me.Panel215.ResumeLayout(False)
        Me.Panel167.ResumeLayout(False)
        Me.Panel169.ResumeLayout(False)
        Me.Panel168.ResumeLayout(False)
        Me.Panel131.ResumeLayout(False)
        Me.Panel143.ResumeLayout(False)
        Me.Panel143.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.Panel180.ResumeLayout(False)
        Me.Panel233.ResumeLayout(False)
        Me.Panel233.PerformLayout()
        Me.Panel172.ResumeLayout(False)
        Me.Panel173.ResumeLayout(False)
        Me.Panel174.ResumeLayout(False)
        Me.Panel176.ResumeLayout(False)
        Me.Panel178.ResumeLayout(False)
        Me.Panel170.ResumeLayout(False)
        Me.Panel171.ResumeLayout(False)
        Me.Panel171.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.Panel237.ResumeLayout(False)
        Me.Panel238.ResumeLayout(False)
        Me.Panel236.ResumeLayout(False)
        Me.Panel191.ResumeLayout(False)
        Me.Panel193.ResumeLayout(False)
        Me.Panel193.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.Panel204.ResumeLayout(False)
        Me.Panel205.ResumeLayout(False)
        Me.Panel220.ResumeLayout(False)
        Me.Panel221.ResumeLayout(False)
        Me.Panel214.ResumeLayout(False)
        Me.Panel217.ResumeLayout(False)
        Me.Panel213.ResumeLayout(False)
        Me.Panel216.ResumeLayout(False)
        Me.Panel206.ResumeLayout(False)
        Me.Panel210.ResumeLayout(False)
        Me.Panel212.ResumeLayout(False)
        Me.Panel203.ResumeLayout(False)
        Me.Panel208.ResumeLayout(False)
        Me.Panel211.ResumeLayout(False)
        Me.Panel219.ResumeLayout(False)
        Me.Panel226.ResumeLayout(False)
        Me.Panel202.ResumeLayout(False)
        Me.Panel202.PerformLayout()
        Me.Panel199.ResumeLayout(False)
        Me.Panel200.ResumeLayout(False)
        Me.Panel200.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.Panel246.ResumeLayout(False)
        Me.Panel247.ResumeLayout(False)
        Me.Panel311.ResumeLayout(False)
        Me.Panel312.ResumeLayout(False)
        Me.Panel313.ResumeLayout(False)
        Me.Panel308.ResumeLayout(False)
        Me.Panel309.ResumeLayout(False)
        Me.Panel310.ResumeLayout(False)
        Me.Panel304.ResumeLayout(False)
        Me.Panel306.ResumeLayout(False)
        Me.Panel307.ResumeLayout(False)
        Me.Panel297.ResumeLayout(False)
        Me.Panel298.ResumeLayout(False)
        Me.Panel303.ResumeLayout(False)
        Me.Panel294.ResumeLayout(False)
        Me.Panel295.ResumeLayout(False)
        Me.Panel296.ResumeLayout(False)
        Me.Panel291.ResumeLayout(False)
        Me.Panel292.ResumeLayout(False)
        Me.Panel293.ResumeLayout(False)
        Me.Panel288.ResumeLayout(False)
        Me.Panel289.ResumeLayout(False)
        Me.Panel290.ResumeLayout(False)
        Me.Panel285.ResumeLayout(False)
        Me.Panel286.ResumeLayout(False)
        Me.Panel287.ResumeLayout(False)
        Me.Panel282.ResumeLayout(False)
        Me.Panel283.ResumeLayout(False)
        Me.Panel284.ResumeLayout(False)
        Me.Panel279.ResumeLayout(False)
        Me.Panel280.ResumeLayout(False)
        Me.Panel281.ResumeLayout(False)
        Me.Panel276.ResumeLayout(False)
        Me.Panel277.ResumeLayout(False)
        Me.Panel278.ResumeLayout(False)
        Me.Panel273.ResumeLayout(False)
        Me.Panel274.ResumeLayout(False)
        Me.Panel275.ResumeLayout(False)
        Me.Panel270.ResumeLayout(False)
        Me.Panel271.ResumeLayout(False)
        Me.Panel272.ResumeLayout(False)
        Me.Panel267.ResumeLayout(False)
        Me.Panel268.ResumeLayout(False)
        Me.Panel269.ResumeLayout(False)
        Me.Panel261.ResumeLayout(False)
        Me.Panel264.ResumeLayout(False)
        Me.Panel265.ResumeLayout(False)
        Me.Panel266.ResumeLayout(False)
        Me.Panel262.ResumeLayout(False)
        Me.Panel263.ResumeLayout(False)
        Me.Panel258.ResumeLayout(False)
        Me.Panel259.ResumeLayout(False)
        Me.Panel260.ResumeLayout(False)
        Me.Panel255.ResumeLayout(False)
        Me.Panel256.ResumeLayout(False)
        Me.Panel256.PerformLayout()
        Me.Panel257.ResumeLayout(False)
        Me.Panel252.ResumeLayout(False)
        Me.Panel253.ResumeLayout(False)
        Me.Panel253.PerformLayout()
        Me.Panel254.ResumeLayout(False)
        Me.Panel249.ResumeLayout(False)
        Me.Panel250.ResumeLayout(False)
        Me.Panel250.PerformLayout()
        Me.Panel251.ResumeLayout(False)
        Me.Panel243.ResumeLayout(False)
        Me.Panel244.ResumeLayout(False)
        Me.Panel244.PerformLayout()
        Me.Panel248.ResumeLayout(False)
        Me.Panel241.ResumeLayout(False)
        Me.Panel242.ResumeLayout(False)
        Me.Panel242.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.Panel299.ResumeLayout(False)
        Me.Panel299.PerformLayout()
        Me.Panel300.ResumeLayout(False)
        Me.Panel300.PerformLayout()
        Me.Panel305.ResumeLayout(False)
        Me.Panel305.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
