Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ultraconfig))
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ComboBox25)
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.Location = New System.Drawing.Point(328, 48)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(176, 48)
        Me.GroupBox35.TabIndex = 51
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Shutdown"
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.Location = New System.Drawing.Point(8, 16)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox25.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button29)
        Me.TabPage2.Controls.Add(Me.Button28)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.TreeView2)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.TreeView1)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(512, 446)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "Favorites/Categories"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(488, 184)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 32)
        Me.Button7.TabIndex = 20
        Me.Button7.Text = "\/"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(488, 152)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 32)
        Me.Button6.TabIndex = 19
        Me.Button6.Text = "/\"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(392, 400)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(80, 32)
        Me.Button29.TabIndex = 18
        Me.Button29.Text = "Uncheck All"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(280, 400)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 32)
        Me.Button28.TabIndex = 17
        Me.Button28.Text = "Check All"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(256, 376)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(240, 16)
        Me.Label41.TabIndex = 13
        Me.Label41.Text = "Label41"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(256, 360)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(240, 16)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "Label40"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(256, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(248, 16)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Check off a category to ADD it in ultrastyle"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TreeView2
        '
        Me.TreeView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView2.CheckBoxes = True
        Me.TreeView2.HideSelection = False
        Me.TreeView2.ImageIndex = -1
        Me.TreeView2.Location = New System.Drawing.Point(256, 16)
        Me.TreeView2.Name = "TreeView2"
        Me.TreeView2.SelectedImageIndex = -1
        Me.TreeView2.ShowRootLines = False
        Me.TreeView2.Size = New System.Drawing.Size(232, 344)
        Me.TreeView2.TabIndex = 10
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 376)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(224, 16)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Label35"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 360)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(224, 16)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "Label34"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(144, 416)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 24)
        Me.Button16.TabIndex = 7
        Me.Button16.Text = "Uncheck All"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(144, 392)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 24)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "Check All"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(32, 416)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 24)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "Collapse All"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(32, 392)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 24)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "Expand All"
        '
        'TreeView1
        '
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView1.CheckBoxes = True
        Me.TreeView1.FullRowSelect = True
        Me.TreeView1.HotTracking = True
        Me.TreeView1.ImageIndex = -1
        Me.TreeView1.Location = New System.Drawing.Point(8, 16)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = -1
        Me.TreeView1.ShowLines = False
        Me.TreeView1.Size = New System.Drawing.Size(240, 344)
        Me.TreeView1.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(224, 16)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "Check off a game to ADD it to Favorites"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TreeView3)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(512, 446)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "AutoPlay Mode"
        '
        'TreeView3
        '
        Me.TreeView3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView3.CheckBoxes = True
        Me.TreeView3.ImageIndex = -1
        Me.TreeView3.Location = New System.Drawing.Point(184, 16)
        Me.TreeView3.Name = "TreeView3"
        Me.TreeView3.SelectedImageIndex = -1
        Me.TreeView3.Size = New System.Drawing.Size(320, 416)
        Me.TreeView3.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.TextBox15)
        Me.GroupBox12.Controls.Add(Me.CheckBox3)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(168, 48)
        Me.GroupBox12.TabIndex = 32
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "AutoPlay Screensaver"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(112, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 24)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Minutes"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(72, 16)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(40, 20)
        Me.TextBox15.TabIndex = 1
        Me.TextBox15.Text = "TB15"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(8, 16)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Enabled"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 216)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(176, 16)
        Me.Label51.TabIndex = 8
        Me.Label51.Text = "Label51"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(8, 200)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(176, 16)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = "Label50"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(8, 96)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(168, 24)
        Me.Button27.TabIndex = 5
        Me.Button27.Text = "Collapse All"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(8, 64)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(168, 24)
        Me.Button26.TabIndex = 4
        Me.Button26.Text = "Expand All"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(8, 160)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(168, 24)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "Uncheck All"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(8, 128)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(168, 24)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Check All"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(192, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(304, 16)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Check off a game to ADD it to AutoPlay Mode"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label61)
        Me.TabPage4.Controls.Add(Me.Label60)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.TextBox28)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(512, 446)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "External EXEs"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 408)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(312, 16)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "Line D: Full path to the EXE"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 360)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(304, 16)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "Line A: Separator"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(8, 424)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(328, 16)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "Line E: EXE including any command line switches"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(8, 344)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(264, 16)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "Formatting: (Mouse over any line for more info)"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(8, 392)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(328, 16)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "Line C: Filename without extension of marquee and screenshot"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 376)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(256, 16)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "Line B: Program's Name as shown in ultrastyle"
        '
        'TextBox28
        '
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.Location = New System.Drawing.Point(8, 16)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox28.Size = New System.Drawing.Size(496, 328)
        Me.TextBox28.TabIndex = 0
        Me.TextBox28.Text = "TextBox28"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox24)
        Me.TabPage5.Controls.Add(Me.TextBox24)
        Me.TabPage5.Controls.Add(Me.CheckBox21)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(512, 446)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "Help"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(432, 400)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(62, 31)
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.LinkLabel9)
        Me.GroupBox24.Controls.Add(Me.LinkLabel8)
        Me.GroupBox24.Controls.Add(Me.LinkLabel5)
        Me.GroupBox24.Controls.Add(Me.LinkLabel4)
        Me.GroupBox24.Controls.Add(Me.LinkLabel3)
        Me.GroupBox24.Controls.Add(Me.LinkLabel2)
        Me.GroupBox24.Location = New System.Drawing.Point(98, 384)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(316, 56)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Helpful Links"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.Location = New System.Drawing.Point(216, 32)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel9.TabIndex = 5
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "NPlayers Home"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.Location = New System.Drawing.Point(216, 16)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel8.TabIndex = 4
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Catlist Home"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Location = New System.Drawing.Point(118, 32)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel5.TabIndex = 3
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "MAME³² Home"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Location = New System.Drawing.Point(118, 16)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel4.TabIndex = 2
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "MAME Home"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Location = New System.Drawing.Point(8, 32)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel3.TabIndex = 1
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "ultrastyle Home"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel2.TabIndex = 0
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "ultrastyle Forums"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Location = New System.Drawing.Point(8, 16)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox24.Size = New System.Drawing.Size(496, 360)
        Me.TextBox24.TabIndex = 0
        Me.TextBox24.Text = "TextBox24"
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(8, 400)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(88, 32)
        Me.CheckBox21.TabIndex = 2
        Me.CheckBox21.Text = "Show Setup Wizard Tab"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.TextBox27)
        Me.TabPage6.Controls.Add(Me.PictureBox2)
        Me.TabPage6.Controls.Add(Me.LinkLabel1)
        Me.TabPage6.Controls.Add(Me.Label2)
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(512, 446)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "About"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.Silver
        Me.TextBox27.Location = New System.Drawing.Point(32, 264)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox27.Size = New System.Drawing.Size(448, 136)
        Me.TextBox27.TabIndex = 4
        Me.TextBox27.Text = "TextBox27"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(64, 88)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(384, 152)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(144, 24)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(212, 24)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.site.example/ultrastyle"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(144, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "e-mail: author@mail.example"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(96, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ultrastyle v3.0 Written by Jordan Sample"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 472)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(514, 24)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 1
        '
        'ultraconfig
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(514, 496)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ultraconfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ultraconfig"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage0.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
