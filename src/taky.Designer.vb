Partial Class taky
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(taky))
        Me.statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.brandbtn = New System.Windows.Forms.ToolStripStatusLabel()
        Me.toolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mItemScreenVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.mItemScreenSquare = New System.Windows.Forms.ToolStripMenuItem()
        Me.mItemScreenDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mItemSizeXX = New System.Windows.Forms.ToolStripMenuItem()
        Me.mItemSizeX = New System.Windows.Forms.ToolStripMenuItem()
        Me.mItemSizeL = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnBackspace = New System.Windows.Forms.Button()
        Me.btnSpace = New System.Windows.Forms.Button()
        Me.uReset = New System.Windows.Forms.Button()
        Me.g5 = New System.Windows.Forms.Button()
        Me.g6 = New System.Windows.Forms.Button()
        Me.g3 = New System.Windows.Forms.Button()
        Me.g4 = New System.Windows.Forms.Button()
        Me.g1 = New System.Windows.Forms.Button()
        Me.g2 = New System.Windows.Forms.Button()
        Me.s1 = New System.Windows.Forms.Button()
        Me.uu0 = New System.Windows.Forms.Button()
        Me.mm1 = New System.Windows.Forms.Button()
        Me.mm2 = New System.Windows.Forms.Button()
        Me.mm3 = New System.Windows.Forms.Button()
        Me.mm4 = New System.Windows.Forms.Button()
        Me.mm5 = New System.Windows.Forms.Button()
        Me.mm6 = New System.Windows.Forms.Button()
        Me.mm7 = New System.Windows.Forms.Button()
        Me.mm8 = New System.Windows.Forms.Button()
        Me.mm9 = New System.Windows.Forms.Button()
        Me.mm10 = New System.Windows.Forms.Button()
        Me.mm11 = New System.Windows.Forms.Button()
        Me.mm12 = New System.Windows.Forms.Button()
        Me.mm13 = New System.Windows.Forms.Button()
        Me.mm14 = New System.Windows.Forms.Button()
        Me.mm15 = New System.Windows.Forms.Button()
        Me.mm16 = New System.Windows.Forms.Button()
        Me.mm17 = New System.Windows.Forms.Button()
        Me.mm18 = New System.Windows.Forms.Button()
        Me.uu1 = New System.Windows.Forms.Button()
        Me.uu2 = New System.Windows.Forms.Button()
        Me.uu3 = New System.Windows.Forms.Button()
        Me.uu4 = New System.Windows.Forms.Button()
        Me.uu5 = New System.Windows.Forms.Button()
        Me.uu6 = New System.Windows.Forms.Button()
        Me.uu7 = New System.Windows.Forms.Button()
        Me.uu8 = New System.Windows.Forms.Button()
        Me.uu9 = New System.Windows.Forms.Button()
        Me.uu10 = New System.Windows.Forms.Button()
        Me.uu11 = New System.Windows.Forms.Button()
        Me.uu12 = New System.Windows.Forms.Button()
        Me.btnSymbols = New System.Windows.Forms.Button()
        Me.grpBox1 = New System.Windows.Forms.GroupBox()
        Me.btnS26 = New System.Windows.Forms.Button()
        Me.btnS27 = New System.Windows.Forms.Button()
        Me.btnS28 = New System.Windows.Forms.Button()
        Me.btnS29 = New System.Windows.Forms.Button()
        Me.btnS30 = New System.Windows.Forms.Button()
        Me.btnS31 = New System.Windows.Forms.Button()
        Me.btnS20 = New System.Windows.Forms.Button()
        Me.btnS21 = New System.Windows.Forms.Button()
        Me.btnS22 = New System.Windows.Forms.Button()
        Me.btnS23 = New System.Windows.Forms.Button()
        Me.btnS24 = New System.Windows.Forms.Button()
        Me.btnS25 = New System.Windows.Forms.Button()
        Me.btnS2 = New System.Windows.Forms.Button()
        Me.btnS3 = New System.Windows.Forms.Button()
        Me.btnS4 = New System.Windows.Forms.Button()
        Me.btnS5 = New System.Windows.Forms.Button()
        Me.btnS6 = New System.Windows.Forms.Button()
        Me.btnS7 = New System.Windows.Forms.Button()
        Me.btnS8 = New System.Windows.Forms.Button()
        Me.btnS9 = New System.Windows.Forms.Button()
        Me.btnS10 = New System.Windows.Forms.Button()
        Me.btnS11 = New System.Windows.Forms.Button()
        Me.btnS12 = New System.Windows.Forms.Button()
        Me.btnS13 = New System.Windows.Forms.Button()
        Me.btnS14 = New System.Windows.Forms.Button()
        Me.btnS15 = New System.Windows.Forms.Button()
        Me.btnS16 = New System.Windows.Forms.Button()
        Me.btnS17 = New System.Windows.Forms.Button()
        Me.btnS18 = New System.Windows.Forms.Button()
        Me.btnS19 = New System.Windows.Forms.Button()
        Me.btnN5 = New System.Windows.Forms.Button()
        Me.btnN1 = New System.Windows.Forms.Button()
        Me.btnN2 = New System.Windows.Forms.Button()
        Me.btnN3 = New System.Windows.Forms.Button()
        Me.btnN4 = New System.Windows.Forms.Button()
        Me.btnN6 = New System.Windows.Forms.Button()
        Me.btnN7 = New System.Windows.Forms.Button()
        Me.btnN8 = New System.Windows.Forms.Button()
        Me.btnN9 = New System.Windows.Forms.Button()
        Me.btnN0 = New System.Windows.Forms.Button()
        Me.btnS1 = New System.Windows.Forms.Button()
        Me.umToggle = New System.Windows.Forms.Button()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mItemUriMey = New System.Windows.Forms.ToolStripMenuItem()
        Me.mItemMey = New System.Windows.Forms.ToolStripMenuItem()
        Me.statusStrip1.SuspendLayout()
        Me.grpBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'statusStrip1
        '
        Me.statusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.brandbtn, Me.toolStripDropDownButton1, Me.ToolStripDropDownButton3, Me.ToolStripDropDownButton2})
        Me.statusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.statusStrip1.Location = New System.Drawing.Point(0, 433)
        Me.statusStrip1.Name = "statusStrip1"
        Me.statusStrip1.Size = New System.Drawing.Size(594, 22)
        Me.statusStrip1.SizingGrip = False
        Me.statusStrip1.TabIndex = 97
        Me.statusStrip1.Text = "statusStrip1"
        '
        'brandbtn
        '
        Me.brandbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.brandbtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.brandbtn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.brandbtn.IsLink = True
        Me.brandbtn.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.brandbtn.Name = "brandbtn"
        Me.brandbtn.Size = New System.Drawing.Size(18, 17)
        Me.brandbtn.Tag = ""
        Me.brandbtn.Text = "©"
        Me.brandbtn.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'toolStripDropDownButton1
        '
        Me.toolStripDropDownButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.toolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mItemScreenVertical, Me.mItemScreenSquare, Me.mItemScreenDefault})
        Me.toolStripDropDownButton1.Image = CType(resources.GetObject("toolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.toolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripDropDownButton1.Name = "toolStripDropDownButton1"
        Me.toolStripDropDownButton1.Size = New System.Drawing.Size(61, 20)
        Me.toolStripDropDownButton1.Text = "திரை"
        '
        'mItemScreenVertical
        '
        Me.mItemScreenVertical.Name = "mItemScreenVertical"
        Me.mItemScreenVertical.Size = New System.Drawing.Size(154, 22)
        Me.mItemScreenVertical.Tag = "3"
        Me.mItemScreenVertical.Text = "செங்குத்து"
        '
        'mItemScreenSquare
        '
        Me.mItemScreenSquare.Name = "mItemScreenSquare"
        Me.mItemScreenSquare.Size = New System.Drawing.Size(154, 22)
        Me.mItemScreenSquare.Tag = "2"
        Me.mItemScreenSquare.Text = "சதுரம்"
        '
        'mItemScreenDefault
        '
        Me.mItemScreenDefault.Name = "mItemScreenDefault"
        Me.mItemScreenDefault.Size = New System.Drawing.Size(154, 22)
        Me.mItemScreenDefault.Tag = "1"
        Me.mItemScreenDefault.Text = "இயல்பு"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mItemSizeXX, Me.mItemSizeX, Me.mItemSizeL})
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(64, 20)
        Me.ToolStripDropDownButton3.Text = "அளவு"
        '
        'mItemSizeXX
        '
        Me.mItemSizeXX.Name = "mItemSizeXX"
        Me.mItemSizeXX.Size = New System.Drawing.Size(180, 22)
        Me.mItemSizeXX.Tag = "18"
        Me.mItemSizeXX.Text = "3x"
        '
        'mItemSizeX
        '
        Me.mItemSizeX.Name = "mItemSizeX"
        Me.mItemSizeX.Size = New System.Drawing.Size(180, 22)
        Me.mItemSizeX.Tag = "16"
        Me.mItemSizeX.Text = "2x"
        '
        'mItemSizeL
        '
        Me.mItemSizeL.Name = "mItemSizeL"
        Me.mItemSizeL.Size = New System.Drawing.Size(180, 22)
        Me.mItemSizeL.Tag = "14"
        Me.mItemSizeL.Text = "1x"
        '
        'btnEnter
        '
        Me.btnEnter.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEnter.BackgroundImage = My.Resources.Resources.enter
        Me.btnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEnter.FlatAppearance.BorderSize = 0
        Me.btnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.ForeColor = System.Drawing.Color.White
        Me.btnEnter.Location = New System.Drawing.Point(491, 141)
        Me.btnEnter.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEnter.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(75, 57)
        Me.btnEnter.TabIndex = 139
        Me.btnEnter.Tag = "{ENTER}"
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'btnBackspace
        '
        Me.btnBackspace.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnBackspace.BackgroundImage = My.Resources.Resources.backspace
        Me.btnBackspace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnBackspace.FlatAppearance.BorderSize = 0
        Me.btnBackspace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackspace.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackspace.ForeColor = System.Drawing.Color.White
        Me.btnBackspace.Location = New System.Drawing.Point(410, 141)
        Me.btnBackspace.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.Size = New System.Drawing.Size(80, 57)
        Me.btnBackspace.TabIndex = 138
        Me.btnBackspace.Tag = "{BACKSPACE}"
        Me.btnBackspace.UseVisualStyleBackColor = False
        '
        'btnSpace
        '
        Me.btnSpace.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSpace.BackgroundImage = My.Resources.Resources.space
        Me.btnSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSpace.FlatAppearance.BorderSize = 0
        Me.btnSpace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpace.ForeColor = System.Drawing.Color.White
        Me.btnSpace.Location = New System.Drawing.Point(260, 141)
        Me.btnSpace.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSpace.Name = "btnSpace"
        Me.btnSpace.Size = New System.Drawing.Size(148, 57)
        Me.btnSpace.TabIndex = 137
        Me.btnSpace.Tag = " "
        Me.btnSpace.UseVisualStyleBackColor = False
        '
        'uReset
        '
        Me.uReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.uReset.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uReset.FlatAppearance.BorderSize = 0
        Me.uReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uReset.ForeColor = System.Drawing.Color.White
        Me.uReset.Location = New System.Drawing.Point(173, 160)
        Me.uReset.Margin = New System.Windows.Forms.Padding(0)
        Me.uReset.Name = "uReset"
        Me.uReset.Size = New System.Drawing.Size(85, 38)
        Me.uReset.TabIndex = 136
        Me.uReset.Tag = "்,அ"
        Me.uReset.Text = "அ"
        Me.uReset.UseVisualStyleBackColor = False
        '
        'g5
        '
        Me.g5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.g5.FlatAppearance.BorderSize = 0
        Me.g5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.g5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.g5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.g5.Location = New System.Drawing.Point(464, 105)
        Me.g5.Margin = New System.Windows.Forms.Padding(0)
        Me.g5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.g5.Name = "g5"
        Me.g5.Size = New System.Drawing.Size(51, 34)
        Me.g5.TabIndex = 134
        Me.g5.Tag = "க்ஷ"
        Me.g5.Text = "க்ஷ"
        Me.g5.UseVisualStyleBackColor = False
        '
        'g6
        '
        Me.g6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.g6.FlatAppearance.BorderSize = 0
        Me.g6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.g6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.g6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.g6.Location = New System.Drawing.Point(516, 105)
        Me.g6.Margin = New System.Windows.Forms.Padding(0)
        Me.g6.MinimumSize = New System.Drawing.Size(50, 0)
        Me.g6.Name = "g6"
        Me.g6.Size = New System.Drawing.Size(50, 34)
        Me.g6.TabIndex = 135
        Me.g6.Text = "ஸ்ரீ"
        Me.g6.UseVisualStyleBackColor = False
        '
        'g3
        '
        Me.g3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.g3.FlatAppearance.BorderSize = 0
        Me.g3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.g3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.g3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.g3.Location = New System.Drawing.Point(362, 105)
        Me.g3.Margin = New System.Windows.Forms.Padding(0)
        Me.g3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.g3.Name = "g3"
        Me.g3.Size = New System.Drawing.Size(50, 34)
        Me.g3.TabIndex = 132
        Me.g3.Tag = "ஜ"
        Me.g3.Text = "ஜ"
        Me.g3.UseVisualStyleBackColor = False
        '
        'g4
        '
        Me.g4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.g4.FlatAppearance.BorderSize = 0
        Me.g4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.g4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.g4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.g4.Location = New System.Drawing.Point(413, 105)
        Me.g4.Margin = New System.Windows.Forms.Padding(0)
        Me.g4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.g4.Name = "g4"
        Me.g4.Size = New System.Drawing.Size(50, 34)
        Me.g4.TabIndex = 133
        Me.g4.Tag = "ஹ"
        Me.g4.Text = "ஹ"
        Me.g4.UseVisualStyleBackColor = False
        '
        'g1
        '
        Me.g1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.g1.FlatAppearance.BorderSize = 0
        Me.g1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.g1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.g1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.g1.Location = New System.Drawing.Point(260, 105)
        Me.g1.Margin = New System.Windows.Forms.Padding(0)
        Me.g1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.g1.Name = "g1"
        Me.g1.Size = New System.Drawing.Size(50, 34)
        Me.g1.TabIndex = 130
        Me.g1.Tag = "ஷ"
        Me.g1.Text = "ஷ"
        Me.g1.UseVisualStyleBackColor = False
        '
        'g2
        '
        Me.g2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.g2.FlatAppearance.BorderSize = 0
        Me.g2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.g2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.g2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.g2.Location = New System.Drawing.Point(311, 105)
        Me.g2.Margin = New System.Windows.Forms.Padding(0)
        Me.g2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.g2.Name = "g2"
        Me.g2.Size = New System.Drawing.Size(50, 34)
        Me.g2.TabIndex = 131
        Me.g2.Tag = "ஸ"
        Me.g2.Text = "ஸ"
        Me.g2.UseVisualStyleBackColor = False
        '
        's1
        '
        Me.s1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.s1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.s1.FlatAppearance.BorderSize = 0
        Me.s1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s1.ForeColor = System.Drawing.Color.White
        Me.s1.Location = New System.Drawing.Point(42, 160)
        Me.s1.Margin = New System.Windows.Forms.Padding(0)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(42, 38)
        Me.s1.TabIndex = 129
        Me.s1.Tag = "ௌ,ஔ"
        Me.s1.Text = "ௐ"
        Me.s1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.s1.UseVisualStyleBackColor = False
        '
        'uu0
        '
        Me.uu0.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu0.FlatAppearance.BorderSize = 0
        Me.uu0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu0.ForeColor = System.Drawing.Color.White
        Me.uu0.Location = New System.Drawing.Point(-1, 160)
        Me.uu0.Margin = New System.Windows.Forms.Padding(0)
        Me.uu0.Name = "uu0"
        Me.uu0.Size = New System.Drawing.Size(42, 38)
        Me.uu0.TabIndex = 128
        Me.uu0.Tag = "ௌ,ஔ"
        Me.uu0.Text = "ஃ"
        Me.uu0.UseVisualStyleBackColor = False
        '
        'mm1
        '
        Me.mm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm1.FlatAppearance.BorderSize = 0
        Me.mm1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm1.ForeColor = System.Drawing.Color.White
        Me.mm1.Location = New System.Drawing.Point(260, 0)
        Me.mm1.Margin = New System.Windows.Forms.Padding(0)
        Me.mm1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm1.Name = "mm1"
        Me.mm1.Size = New System.Drawing.Size(50, 34)
        Me.mm1.TabIndex = 110
        Me.mm1.Tag = "க"
        Me.mm1.Text = "க"
        Me.mm1.UseVisualStyleBackColor = False
        '
        'mm2
        '
        Me.mm2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm2.FlatAppearance.BorderSize = 0
        Me.mm2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm2.ForeColor = System.Drawing.Color.White
        Me.mm2.Location = New System.Drawing.Point(311, 0)
        Me.mm2.Margin = New System.Windows.Forms.Padding(0)
        Me.mm2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm2.Name = "mm2"
        Me.mm2.Size = New System.Drawing.Size(50, 34)
        Me.mm2.TabIndex = 111
        Me.mm2.Tag = "ங"
        Me.mm2.Text = "ங"
        Me.mm2.UseVisualStyleBackColor = False
        '
        'mm3
        '
        Me.mm3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm3.FlatAppearance.BorderSize = 0
        Me.mm3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm3.ForeColor = System.Drawing.Color.White
        Me.mm3.Location = New System.Drawing.Point(362, 0)
        Me.mm3.Margin = New System.Windows.Forms.Padding(0)
        Me.mm3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm3.Name = "mm3"
        Me.mm3.Size = New System.Drawing.Size(50, 34)
        Me.mm3.TabIndex = 112
        Me.mm3.Tag = "ச"
        Me.mm3.Text = "ச"
        Me.mm3.UseVisualStyleBackColor = False
        '
        'mm4
        '
        Me.mm4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm4.FlatAppearance.BorderSize = 0
        Me.mm4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm4.ForeColor = System.Drawing.Color.White
        Me.mm4.Location = New System.Drawing.Point(413, 0)
        Me.mm4.Margin = New System.Windows.Forms.Padding(0)
        Me.mm4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm4.Name = "mm4"
        Me.mm4.Size = New System.Drawing.Size(50, 34)
        Me.mm4.TabIndex = 113
        Me.mm4.Tag = "ஞ"
        Me.mm4.Text = "ஞ"
        Me.mm4.UseVisualStyleBackColor = False
        '
        'mm5
        '
        Me.mm5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm5.FlatAppearance.BorderSize = 0
        Me.mm5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm5.ForeColor = System.Drawing.Color.White
        Me.mm5.Location = New System.Drawing.Point(464, 0)
        Me.mm5.Margin = New System.Windows.Forms.Padding(0)
        Me.mm5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm5.Name = "mm5"
        Me.mm5.Size = New System.Drawing.Size(50, 34)
        Me.mm5.TabIndex = 114
        Me.mm5.Tag = "ட"
        Me.mm5.Text = "ட"
        Me.mm5.UseVisualStyleBackColor = False
        '
        'mm6
        '
        Me.mm6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm6.FlatAppearance.BorderSize = 0
        Me.mm6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm6.ForeColor = System.Drawing.Color.White
        Me.mm6.Location = New System.Drawing.Point(515, 0)
        Me.mm6.Margin = New System.Windows.Forms.Padding(0)
        Me.mm6.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm6.Name = "mm6"
        Me.mm6.Size = New System.Drawing.Size(51, 34)
        Me.mm6.TabIndex = 115
        Me.mm6.Tag = "ண"
        Me.mm6.Text = "ண"
        Me.mm6.UseVisualStyleBackColor = False
        '
        'mm7
        '
        Me.mm7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm7.FlatAppearance.BorderSize = 0
        Me.mm7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm7.ForeColor = System.Drawing.Color.White
        Me.mm7.Location = New System.Drawing.Point(260, 35)
        Me.mm7.Margin = New System.Windows.Forms.Padding(0)
        Me.mm7.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm7.Name = "mm7"
        Me.mm7.Size = New System.Drawing.Size(50, 34)
        Me.mm7.TabIndex = 116
        Me.mm7.Tag = "த"
        Me.mm7.Text = "த"
        Me.mm7.UseVisualStyleBackColor = False
        '
        'mm8
        '
        Me.mm8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm8.FlatAppearance.BorderSize = 0
        Me.mm8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm8.ForeColor = System.Drawing.Color.White
        Me.mm8.Location = New System.Drawing.Point(311, 35)
        Me.mm8.Margin = New System.Windows.Forms.Padding(0)
        Me.mm8.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm8.Name = "mm8"
        Me.mm8.Size = New System.Drawing.Size(50, 34)
        Me.mm8.TabIndex = 117
        Me.mm8.Tag = "ந"
        Me.mm8.Text = "ந"
        Me.mm8.UseVisualStyleBackColor = False
        '
        'mm9
        '
        Me.mm9.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm9.FlatAppearance.BorderSize = 0
        Me.mm9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm9.ForeColor = System.Drawing.Color.White
        Me.mm9.Location = New System.Drawing.Point(362, 35)
        Me.mm9.Margin = New System.Windows.Forms.Padding(0)
        Me.mm9.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm9.Name = "mm9"
        Me.mm9.Size = New System.Drawing.Size(50, 34)
        Me.mm9.TabIndex = 118
        Me.mm9.Tag = "ப"
        Me.mm9.Text = "ப"
        Me.mm9.UseVisualStyleBackColor = False
        '
        'mm10
        '
        Me.mm10.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm10.FlatAppearance.BorderSize = 0
        Me.mm10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm10.ForeColor = System.Drawing.Color.White
        Me.mm10.Location = New System.Drawing.Point(413, 35)
        Me.mm10.Margin = New System.Windows.Forms.Padding(0)
        Me.mm10.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm10.Name = "mm10"
        Me.mm10.Size = New System.Drawing.Size(50, 34)
        Me.mm10.TabIndex = 119
        Me.mm10.Tag = "ம"
        Me.mm10.Text = "ம"
        Me.mm10.UseVisualStyleBackColor = False
        '
        'mm11
        '
        Me.mm11.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm11.FlatAppearance.BorderSize = 0
        Me.mm11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm11.ForeColor = System.Drawing.Color.White
        Me.mm11.Location = New System.Drawing.Point(464, 35)
        Me.mm11.Margin = New System.Windows.Forms.Padding(0)
        Me.mm11.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm11.Name = "mm11"
        Me.mm11.Size = New System.Drawing.Size(50, 34)
        Me.mm11.TabIndex = 120
        Me.mm11.Tag = "ய"
        Me.mm11.Text = "ய"
        Me.mm11.UseVisualStyleBackColor = False
        '
        'mm12
        '
        Me.mm12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm12.FlatAppearance.BorderSize = 0
        Me.mm12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm12.ForeColor = System.Drawing.Color.White
        Me.mm12.Location = New System.Drawing.Point(515, 35)
        Me.mm12.Margin = New System.Windows.Forms.Padding(0)
        Me.mm12.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm12.Name = "mm12"
        Me.mm12.Size = New System.Drawing.Size(50, 34)
        Me.mm12.TabIndex = 121
        Me.mm12.Tag = "ர"
        Me.mm12.Text = "ர"
        Me.mm12.UseVisualStyleBackColor = False
        '
        'mm13
        '
        Me.mm13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm13.FlatAppearance.BorderSize = 0
        Me.mm13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm13.ForeColor = System.Drawing.Color.White
        Me.mm13.Location = New System.Drawing.Point(260, 70)
        Me.mm13.Margin = New System.Windows.Forms.Padding(0)
        Me.mm13.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm13.Name = "mm13"
        Me.mm13.Size = New System.Drawing.Size(50, 34)
        Me.mm13.TabIndex = 122
        Me.mm13.Tag = "ல"
        Me.mm13.Text = "ல"
        Me.mm13.UseVisualStyleBackColor = False
        '
        'mm14
        '
        Me.mm14.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm14.FlatAppearance.BorderSize = 0
        Me.mm14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm14.ForeColor = System.Drawing.Color.White
        Me.mm14.Location = New System.Drawing.Point(311, 70)
        Me.mm14.Margin = New System.Windows.Forms.Padding(0)
        Me.mm14.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm14.Name = "mm14"
        Me.mm14.Size = New System.Drawing.Size(50, 34)
        Me.mm14.TabIndex = 123
        Me.mm14.Tag = "வ"
        Me.mm14.Text = "வ"
        Me.mm14.UseVisualStyleBackColor = False
        '
        'mm15
        '
        Me.mm15.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm15.FlatAppearance.BorderSize = 0
        Me.mm15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm15.ForeColor = System.Drawing.Color.White
        Me.mm15.Location = New System.Drawing.Point(362, 70)
        Me.mm15.Margin = New System.Windows.Forms.Padding(0)
        Me.mm15.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm15.Name = "mm15"
        Me.mm15.Size = New System.Drawing.Size(50, 34)
        Me.mm15.TabIndex = 124
        Me.mm15.Tag = "ழ"
        Me.mm15.Text = "ழ"
        Me.mm15.UseVisualStyleBackColor = False
        '
        'mm16
        '
        Me.mm16.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm16.FlatAppearance.BorderSize = 0
        Me.mm16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm16.ForeColor = System.Drawing.Color.White
        Me.mm16.Location = New System.Drawing.Point(413, 70)
        Me.mm16.Margin = New System.Windows.Forms.Padding(0)
        Me.mm16.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm16.Name = "mm16"
        Me.mm16.Size = New System.Drawing.Size(50, 34)
        Me.mm16.TabIndex = 125
        Me.mm16.Tag = "ள"
        Me.mm16.Text = "ள"
        Me.mm16.UseVisualStyleBackColor = False
        '
        'mm17
        '
        Me.mm17.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm17.FlatAppearance.BorderSize = 0
        Me.mm17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm17.ForeColor = System.Drawing.Color.White
        Me.mm17.Location = New System.Drawing.Point(464, 70)
        Me.mm17.Margin = New System.Windows.Forms.Padding(0)
        Me.mm17.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm17.Name = "mm17"
        Me.mm17.Size = New System.Drawing.Size(50, 34)
        Me.mm17.TabIndex = 126
        Me.mm17.Tag = "ற"
        Me.mm17.Text = "ற"
        Me.mm17.UseVisualStyleBackColor = False
        '
        'mm18
        '
        Me.mm18.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.mm18.FlatAppearance.BorderSize = 0
        Me.mm18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm18.ForeColor = System.Drawing.Color.White
        Me.mm18.Location = New System.Drawing.Point(515, 70)
        Me.mm18.Margin = New System.Windows.Forms.Padding(0)
        Me.mm18.MinimumSize = New System.Drawing.Size(50, 0)
        Me.mm18.Name = "mm18"
        Me.mm18.Size = New System.Drawing.Size(50, 34)
        Me.mm18.TabIndex = 127
        Me.mm18.Tag = "ன"
        Me.mm18.Text = "ன"
        Me.mm18.UseVisualStyleBackColor = False
        '
        'uu1
        '
        Me.uu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu1.FlatAppearance.BorderSize = 0
        Me.uu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu1.ForeColor = System.Drawing.Color.White
        Me.uu1.Location = New System.Drawing.Point(-1, 0)
        Me.uu1.Margin = New System.Windows.Forms.Padding(0)
        Me.uu1.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu1.Name = "uu1"
        Me.uu1.Size = New System.Drawing.Size(85, 38)
        Me.uu1.TabIndex = 101
        Me.uu1.Tag = "்,அ"
        Me.uu1.Text = "அ"
        Me.uu1.UseVisualStyleBackColor = False
        '
        'uu2
        '
        Me.uu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu2.FlatAppearance.BorderSize = 0
        Me.uu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu2.ForeColor = System.Drawing.Color.White
        Me.uu2.Location = New System.Drawing.Point(86, 0)
        Me.uu2.Margin = New System.Windows.Forms.Padding(0)
        Me.uu2.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu2.Name = "uu2"
        Me.uu2.Size = New System.Drawing.Size(85, 38)
        Me.uu2.TabIndex = 99
        Me.uu2.Tag = "ா,ஆ"
        Me.uu2.Text = "ஆ"
        Me.uu2.UseVisualStyleBackColor = False
        '
        'uu3
        '
        Me.uu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu3.FlatAppearance.BorderSize = 0
        Me.uu3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu3.ForeColor = System.Drawing.Color.White
        Me.uu3.Location = New System.Drawing.Point(173, 0)
        Me.uu3.Margin = New System.Windows.Forms.Padding(0)
        Me.uu3.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu3.Name = "uu3"
        Me.uu3.Size = New System.Drawing.Size(85, 38)
        Me.uu3.TabIndex = 98
        Me.uu3.Tag = "ி,இ"
        Me.uu3.Text = "இ"
        Me.uu3.UseVisualStyleBackColor = False
        '
        'uu4
        '
        Me.uu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu4.FlatAppearance.BorderSize = 0
        Me.uu4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu4.ForeColor = System.Drawing.Color.White
        Me.uu4.Location = New System.Drawing.Point(-1, 40)
        Me.uu4.Margin = New System.Windows.Forms.Padding(0)
        Me.uu4.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu4.Name = "uu4"
        Me.uu4.Size = New System.Drawing.Size(85, 38)
        Me.uu4.TabIndex = 100
        Me.uu4.Tag = "ீ,ஈ"
        Me.uu4.Text = "ஈ"
        Me.uu4.UseVisualStyleBackColor = False
        '
        'uu5
        '
        Me.uu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu5.FlatAppearance.BorderSize = 0
        Me.uu5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu5.ForeColor = System.Drawing.Color.White
        Me.uu5.Location = New System.Drawing.Point(86, 40)
        Me.uu5.Margin = New System.Windows.Forms.Padding(0)
        Me.uu5.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu5.Name = "uu5"
        Me.uu5.Size = New System.Drawing.Size(85, 38)
        Me.uu5.TabIndex = 102
        Me.uu5.Tag = "ு,உ"
        Me.uu5.Text = "உ"
        Me.uu5.UseVisualStyleBackColor = False
        '
        'uu6
        '
        Me.uu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu6.FlatAppearance.BorderSize = 0
        Me.uu6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu6.ForeColor = System.Drawing.Color.White
        Me.uu6.Location = New System.Drawing.Point(173, 40)
        Me.uu6.Margin = New System.Windows.Forms.Padding(0)
        Me.uu6.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu6.Name = "uu6"
        Me.uu6.Size = New System.Drawing.Size(85, 38)
        Me.uu6.TabIndex = 103
        Me.uu6.Tag = "ூ,ஊ"
        Me.uu6.Text = "ஊ"
        Me.uu6.UseVisualStyleBackColor = False
        '
        'uu7
        '
        Me.uu7.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu7.FlatAppearance.BorderSize = 0
        Me.uu7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu7.ForeColor = System.Drawing.Color.White
        Me.uu7.Location = New System.Drawing.Point(-1, 80)
        Me.uu7.Margin = New System.Windows.Forms.Padding(0)
        Me.uu7.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu7.Name = "uu7"
        Me.uu7.Size = New System.Drawing.Size(85, 38)
        Me.uu7.TabIndex = 104
        Me.uu7.Tag = "ெ,எ"
        Me.uu7.Text = "எ"
        Me.uu7.UseVisualStyleBackColor = False
        '
        'uu8
        '
        Me.uu8.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu8.FlatAppearance.BorderSize = 0
        Me.uu8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu8.ForeColor = System.Drawing.Color.White
        Me.uu8.Location = New System.Drawing.Point(86, 80)
        Me.uu8.Margin = New System.Windows.Forms.Padding(0)
        Me.uu8.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu8.Name = "uu8"
        Me.uu8.Size = New System.Drawing.Size(85, 38)
        Me.uu8.TabIndex = 105
        Me.uu8.Tag = "ே,ஏ"
        Me.uu8.Text = "ஏ"
        Me.uu8.UseVisualStyleBackColor = False
        '
        'uu9
        '
        Me.uu9.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu9.FlatAppearance.BorderSize = 0
        Me.uu9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu9.ForeColor = System.Drawing.Color.White
        Me.uu9.Location = New System.Drawing.Point(173, 80)
        Me.uu9.Margin = New System.Windows.Forms.Padding(0)
        Me.uu9.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu9.Name = "uu9"
        Me.uu9.Size = New System.Drawing.Size(85, 38)
        Me.uu9.TabIndex = 106
        Me.uu9.Tag = "ை,ஐ"
        Me.uu9.Text = "ஐ"
        Me.uu9.UseVisualStyleBackColor = False
        '
        'uu10
        '
        Me.uu10.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu10.FlatAppearance.BorderSize = 0
        Me.uu10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu10.ForeColor = System.Drawing.Color.White
        Me.uu10.Location = New System.Drawing.Point(-1, 120)
        Me.uu10.Margin = New System.Windows.Forms.Padding(0)
        Me.uu10.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu10.Name = "uu10"
        Me.uu10.Size = New System.Drawing.Size(85, 38)
        Me.uu10.TabIndex = 107
        Me.uu10.Tag = "ொ,ஒ"
        Me.uu10.Text = "ஒ"
        Me.uu10.UseVisualStyleBackColor = False
        '
        'uu11
        '
        Me.uu11.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu11.FlatAppearance.BorderSize = 0
        Me.uu11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu11.ForeColor = System.Drawing.Color.White
        Me.uu11.Location = New System.Drawing.Point(86, 120)
        Me.uu11.Margin = New System.Windows.Forms.Padding(0)
        Me.uu11.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu11.Name = "uu11"
        Me.uu11.Size = New System.Drawing.Size(85, 38)
        Me.uu11.TabIndex = 108
        Me.uu11.Tag = "ோ,ஓ"
        Me.uu11.Text = "ஓ"
        Me.uu11.UseVisualStyleBackColor = False
        '
        'uu12
        '
        Me.uu12.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.uu12.FlatAppearance.BorderSize = 0
        Me.uu12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uu12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu12.ForeColor = System.Drawing.Color.White
        Me.uu12.Location = New System.Drawing.Point(173, 120)
        Me.uu12.Margin = New System.Windows.Forms.Padding(0)
        Me.uu12.MinimumSize = New System.Drawing.Size(85, 0)
        Me.uu12.Name = "uu12"
        Me.uu12.Size = New System.Drawing.Size(85, 38)
        Me.uu12.TabIndex = 109
        Me.uu12.Tag = "ௌ,ஔ"
        Me.uu12.Text = "ஔ"
        Me.uu12.UseVisualStyleBackColor = False
        '
        'btnSymbols
        '
        Me.btnSymbols.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnSymbols.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnSymbols.FlatAppearance.BorderSize = 0
        Me.btnSymbols.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSymbols.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSymbols.ForeColor = System.Drawing.Color.White
        Me.btnSymbols.Location = New System.Drawing.Point(86, 159)
        Me.btnSymbols.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSymbols.Name = "btnSymbols"
        Me.btnSymbols.Size = New System.Drawing.Size(85, 38)
        Me.btnSymbols.TabIndex = 140
        Me.btnSymbols.Tag = ""
        Me.btnSymbols.Text = "1 && @"
        Me.btnSymbols.UseVisualStyleBackColor = False
        '
        'grpBox1
        '
        Me.grpBox1.Controls.Add(Me.btnS26)
        Me.grpBox1.Controls.Add(Me.btnS27)
        Me.grpBox1.Controls.Add(Me.btnS28)
        Me.grpBox1.Controls.Add(Me.btnS29)
        Me.grpBox1.Controls.Add(Me.btnS30)
        Me.grpBox1.Controls.Add(Me.btnS31)
        Me.grpBox1.Controls.Add(Me.btnS20)
        Me.grpBox1.Controls.Add(Me.btnS21)
        Me.grpBox1.Controls.Add(Me.btnS22)
        Me.grpBox1.Controls.Add(Me.btnS23)
        Me.grpBox1.Controls.Add(Me.btnS24)
        Me.grpBox1.Controls.Add(Me.btnS25)
        Me.grpBox1.Controls.Add(Me.btnS2)
        Me.grpBox1.Controls.Add(Me.btnS3)
        Me.grpBox1.Controls.Add(Me.btnS4)
        Me.grpBox1.Controls.Add(Me.btnS5)
        Me.grpBox1.Controls.Add(Me.btnS6)
        Me.grpBox1.Controls.Add(Me.btnS7)
        Me.grpBox1.Controls.Add(Me.btnS8)
        Me.grpBox1.Controls.Add(Me.btnS9)
        Me.grpBox1.Controls.Add(Me.btnS10)
        Me.grpBox1.Controls.Add(Me.btnS11)
        Me.grpBox1.Controls.Add(Me.btnS12)
        Me.grpBox1.Controls.Add(Me.btnS13)
        Me.grpBox1.Controls.Add(Me.btnS14)
        Me.grpBox1.Controls.Add(Me.btnS15)
        Me.grpBox1.Controls.Add(Me.btnS16)
        Me.grpBox1.Controls.Add(Me.btnS17)
        Me.grpBox1.Controls.Add(Me.btnS18)
        Me.grpBox1.Controls.Add(Me.btnS19)
        Me.grpBox1.Controls.Add(Me.btnN5)
        Me.grpBox1.Controls.Add(Me.btnN1)
        Me.grpBox1.Controls.Add(Me.btnN2)
        Me.grpBox1.Controls.Add(Me.btnN3)
        Me.grpBox1.Controls.Add(Me.btnN4)
        Me.grpBox1.Controls.Add(Me.btnN6)
        Me.grpBox1.Controls.Add(Me.btnN7)
        Me.grpBox1.Controls.Add(Me.btnN8)
        Me.grpBox1.Controls.Add(Me.btnN9)
        Me.grpBox1.Controls.Add(Me.btnN0)
        Me.grpBox1.Controls.Add(Me.btnS1)
        Me.grpBox1.Controls.Add(Me.umToggle)
        Me.grpBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpBox1.Location = New System.Drawing.Point(0, 225)
        Me.grpBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.grpBox1.Name = "grpBox1"
        Me.grpBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.grpBox1.Size = New System.Drawing.Size(592, 192)
        Me.grpBox1.TabIndex = 141
        Me.grpBox1.TabStop = False
        Me.grpBox1.Visible = False
        '
        'btnS26
        '
        Me.btnS26.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS26.FlatAppearance.BorderSize = 0
        Me.btnS26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS26.ForeColor = System.Drawing.Color.White
        Me.btnS26.Location = New System.Drawing.Point(260, 153)
        Me.btnS26.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS26.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS26.Name = "btnS26"
        Me.btnS26.Size = New System.Drawing.Size(50, 34)
        Me.btnS26.TabIndex = 152
        Me.btnS26.Tag = "{<}"
        Me.btnS26.Text = "<"
        Me.btnS26.UseVisualStyleBackColor = False
        '
        'btnS27
        '
        Me.btnS27.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS27.FlatAppearance.BorderSize = 0
        Me.btnS27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS27.ForeColor = System.Drawing.Color.White
        Me.btnS27.Location = New System.Drawing.Point(311, 153)
        Me.btnS27.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS27.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS27.Name = "btnS27"
        Me.btnS27.Size = New System.Drawing.Size(50, 34)
        Me.btnS27.TabIndex = 153
        Me.btnS27.Tag = "{>}"
        Me.btnS27.Text = ">"
        Me.btnS27.UseVisualStyleBackColor = False
        '
        'btnS28
        '
        Me.btnS28.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS28.FlatAppearance.BorderSize = 0
        Me.btnS28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS28.ForeColor = System.Drawing.Color.White
        Me.btnS28.Location = New System.Drawing.Point(362, 153)
        Me.btnS28.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS28.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS28.Name = "btnS28"
        Me.btnS28.Size = New System.Drawing.Size(50, 34)
        Me.btnS28.TabIndex = 154
        Me.btnS28.Tag = "{?}"
        Me.btnS28.Text = "?"
        Me.btnS28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnS28.UseVisualStyleBackColor = False
        '
        'btnS29
        '
        Me.btnS29.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS29.FlatAppearance.BorderSize = 0
        Me.btnS29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS29.ForeColor = System.Drawing.Color.White
        Me.btnS29.Location = New System.Drawing.Point(413, 153)
        Me.btnS29.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS29.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS29.Name = "btnS29"
        Me.btnS29.Size = New System.Drawing.Size(50, 34)
        Me.btnS29.TabIndex = 155
        Me.btnS29.Tag = "{,}"
        Me.btnS29.Text = ","
        Me.btnS29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnS29.UseVisualStyleBackColor = False
        '
        'btnS30
        '
        Me.btnS30.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS30.FlatAppearance.BorderSize = 0
        Me.btnS30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS30.ForeColor = System.Drawing.Color.White
        Me.btnS30.Location = New System.Drawing.Point(464, 153)
        Me.btnS30.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS30.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS30.Name = "btnS30"
        Me.btnS30.Size = New System.Drawing.Size(50, 34)
        Me.btnS30.TabIndex = 156
        Me.btnS30.Tag = "•"
        Me.btnS30.Text = "•"
        Me.btnS30.UseVisualStyleBackColor = False
        '
        'btnS31
        '
        Me.btnS31.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS31.FlatAppearance.BorderSize = 0
        Me.btnS31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS31.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS31.ForeColor = System.Drawing.Color.White
        Me.btnS31.Location = New System.Drawing.Point(515, 153)
        Me.btnS31.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS31.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS31.Name = "btnS31"
        Me.btnS31.Size = New System.Drawing.Size(50, 34)
        Me.btnS31.TabIndex = 157
        Me.btnS31.Tag = "½"
        Me.btnS31.Text = "½"
        Me.btnS31.UseVisualStyleBackColor = False
        '
        'btnS20
        '
        Me.btnS20.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS20.FlatAppearance.BorderSize = 0
        Me.btnS20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS20.ForeColor = System.Drawing.Color.White
        Me.btnS20.Location = New System.Drawing.Point(260, 118)
        Me.btnS20.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS20.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS20.Name = "btnS20"
        Me.btnS20.Size = New System.Drawing.Size(50, 34)
        Me.btnS20.TabIndex = 146
        Me.btnS20.Tag = "147"
        Me.btnS20.Text = """"
        Me.btnS20.UseVisualStyleBackColor = False
        '
        'btnS21
        '
        Me.btnS21.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS21.FlatAppearance.BorderSize = 0
        Me.btnS21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS21.ForeColor = System.Drawing.Color.White
        Me.btnS21.Location = New System.Drawing.Point(311, 118)
        Me.btnS21.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS21.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS21.Name = "btnS21"
        Me.btnS21.Size = New System.Drawing.Size(50, 34)
        Me.btnS21.TabIndex = 147
        Me.btnS21.Tag = "148"
        Me.btnS21.Text = """"
        Me.btnS21.UseVisualStyleBackColor = False
        '
        'btnS22
        '
        Me.btnS22.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS22.FlatAppearance.BorderSize = 0
        Me.btnS22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS22.ForeColor = System.Drawing.Color.White
        Me.btnS22.Location = New System.Drawing.Point(362, 118)
        Me.btnS22.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS22.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS22.Name = "btnS22"
        Me.btnS22.Size = New System.Drawing.Size(50, 34)
        Me.btnS22.TabIndex = 148
        Me.btnS22.Tag = "{:}"
        Me.btnS22.Text = ":"
        Me.btnS22.UseVisualStyleBackColor = False
        '
        'btnS23
        '
        Me.btnS23.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS23.FlatAppearance.BorderSize = 0
        Me.btnS23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS23.ForeColor = System.Drawing.Color.White
        Me.btnS23.Location = New System.Drawing.Point(413, 118)
        Me.btnS23.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS23.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS23.Name = "btnS23"
        Me.btnS23.Size = New System.Drawing.Size(50, 34)
        Me.btnS23.TabIndex = 149
        Me.btnS23.Tag = "{;}"
        Me.btnS23.Text = ";"
        Me.btnS23.UseVisualStyleBackColor = False
        '
        'btnS24
        '
        Me.btnS24.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS24.FlatAppearance.BorderSize = 0
        Me.btnS24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS24.ForeColor = System.Drawing.Color.White
        Me.btnS24.Location = New System.Drawing.Point(464, 118)
        Me.btnS24.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS24.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS24.Name = "btnS24"
        Me.btnS24.Size = New System.Drawing.Size(50, 34)
        Me.btnS24.TabIndex = 150
        Me.btnS24.Tag = "{""}"
        Me.btnS24.Text = """"
        Me.btnS24.UseVisualStyleBackColor = False
        '
        'btnS25
        '
        Me.btnS25.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS25.FlatAppearance.BorderSize = 0
        Me.btnS25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS25.ForeColor = System.Drawing.Color.White
        Me.btnS25.Location = New System.Drawing.Point(515, 118)
        Me.btnS25.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS25.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS25.Name = "btnS25"
        Me.btnS25.Size = New System.Drawing.Size(50, 34)
        Me.btnS25.TabIndex = 151
        Me.btnS25.Tag = "{'}"
        Me.btnS25.Text = "'"
        Me.btnS25.UseVisualStyleBackColor = False
        '
        'btnS2
        '
        Me.btnS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS2.FlatAppearance.BorderSize = 0
        Me.btnS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS2.ForeColor = System.Drawing.Color.White
        Me.btnS2.Location = New System.Drawing.Point(260, 13)
        Me.btnS2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS2.Name = "btnS2"
        Me.btnS2.Size = New System.Drawing.Size(50, 34)
        Me.btnS2.TabIndex = 128
        Me.btnS2.Tag = "{!}"
        Me.btnS2.Text = "!"
        Me.btnS2.UseVisualStyleBackColor = False
        '
        'btnS3
        '
        Me.btnS3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS3.FlatAppearance.BorderSize = 0
        Me.btnS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS3.ForeColor = System.Drawing.Color.White
        Me.btnS3.Location = New System.Drawing.Point(311, 13)
        Me.btnS3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS3.Name = "btnS3"
        Me.btnS3.Size = New System.Drawing.Size(50, 34)
        Me.btnS3.TabIndex = 129
        Me.btnS3.Tag = "{@}"
        Me.btnS3.Text = "@"
        Me.btnS3.UseVisualStyleBackColor = False
        '
        'btnS4
        '
        Me.btnS4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS4.FlatAppearance.BorderSize = 0
        Me.btnS4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS4.ForeColor = System.Drawing.Color.White
        Me.btnS4.Location = New System.Drawing.Point(362, 13)
        Me.btnS4.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS4.Name = "btnS4"
        Me.btnS4.Size = New System.Drawing.Size(50, 34)
        Me.btnS4.TabIndex = 130
        Me.btnS4.Tag = "{#}"
        Me.btnS4.Text = "#"
        Me.btnS4.UseVisualStyleBackColor = False
        '
        'btnS5
        '
        Me.btnS5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS5.FlatAppearance.BorderSize = 0
        Me.btnS5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS5.ForeColor = System.Drawing.Color.White
        Me.btnS5.Location = New System.Drawing.Point(413, 13)
        Me.btnS5.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS5.Name = "btnS5"
        Me.btnS5.Size = New System.Drawing.Size(50, 34)
        Me.btnS5.TabIndex = 131
        Me.btnS5.Tag = "₹"
        Me.btnS5.Text = "₹"
        Me.btnS5.UseVisualStyleBackColor = False
        '
        'btnS6
        '
        Me.btnS6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS6.FlatAppearance.BorderSize = 0
        Me.btnS6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS6.ForeColor = System.Drawing.Color.White
        Me.btnS6.Location = New System.Drawing.Point(464, 13)
        Me.btnS6.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS6.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS6.Name = "btnS6"
        Me.btnS6.Size = New System.Drawing.Size(50, 34)
        Me.btnS6.TabIndex = 132
        Me.btnS6.Tag = "{_}"
        Me.btnS6.Text = "_"
        Me.btnS6.UseVisualStyleBackColor = False
        '
        'btnS7
        '
        Me.btnS7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS7.FlatAppearance.BorderSize = 0
        Me.btnS7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS7.ForeColor = System.Drawing.Color.White
        Me.btnS7.Location = New System.Drawing.Point(515, 13)
        Me.btnS7.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS7.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS7.Name = "btnS7"
        Me.btnS7.Size = New System.Drawing.Size(51, 34)
        Me.btnS7.TabIndex = 133
        Me.btnS7.Tag = "{&}"
        Me.btnS7.Text = "&&"
        Me.btnS7.UseVisualStyleBackColor = False
        '
        'btnS8
        '
        Me.btnS8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS8.FlatAppearance.BorderSize = 0
        Me.btnS8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS8.ForeColor = System.Drawing.Color.White
        Me.btnS8.Location = New System.Drawing.Point(260, 48)
        Me.btnS8.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS8.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS8.Name = "btnS8"
        Me.btnS8.Size = New System.Drawing.Size(50, 34)
        Me.btnS8.TabIndex = 134
        Me.btnS8.Tag = "{(}"
        Me.btnS8.Text = "("
        Me.btnS8.UseVisualStyleBackColor = False
        '
        'btnS9
        '
        Me.btnS9.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS9.FlatAppearance.BorderSize = 0
        Me.btnS9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS9.ForeColor = System.Drawing.Color.White
        Me.btnS9.Location = New System.Drawing.Point(311, 48)
        Me.btnS9.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS9.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS9.Name = "btnS9"
        Me.btnS9.Size = New System.Drawing.Size(50, 34)
        Me.btnS9.TabIndex = 135
        Me.btnS9.Tag = "{)}"
        Me.btnS9.Text = ")"
        Me.btnS9.UseVisualStyleBackColor = False
        '
        'btnS10
        '
        Me.btnS10.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS10.FlatAppearance.BorderSize = 0
        Me.btnS10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS10.ForeColor = System.Drawing.Color.White
        Me.btnS10.Location = New System.Drawing.Point(362, 48)
        Me.btnS10.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS10.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS10.Name = "btnS10"
        Me.btnS10.Size = New System.Drawing.Size(50, 34)
        Me.btnS10.TabIndex = 136
        Me.btnS10.Tag = "*"
        Me.btnS10.Text = "*"
        Me.btnS10.UseVisualStyleBackColor = False
        '
        'btnS11
        '
        Me.btnS11.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS11.FlatAppearance.BorderSize = 0
        Me.btnS11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS11.ForeColor = System.Drawing.Color.White
        Me.btnS11.Location = New System.Drawing.Point(413, 48)
        Me.btnS11.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS11.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS11.Name = "btnS11"
        Me.btnS11.Size = New System.Drawing.Size(50, 34)
        Me.btnS11.TabIndex = 137
        Me.btnS11.Tag = "-"
        Me.btnS11.Text = "-"
        Me.btnS11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnS11.UseVisualStyleBackColor = False
        '
        'btnS12
        '
        Me.btnS12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS12.FlatAppearance.BorderSize = 0
        Me.btnS12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS12.ForeColor = System.Drawing.Color.White
        Me.btnS12.Location = New System.Drawing.Point(464, 48)
        Me.btnS12.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS12.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS12.Name = "btnS12"
        Me.btnS12.Size = New System.Drawing.Size(50, 34)
        Me.btnS12.TabIndex = 138
        Me.btnS12.Tag = "{+}"
        Me.btnS12.Text = "+"
        Me.btnS12.UseVisualStyleBackColor = False
        '
        'btnS13
        '
        Me.btnS13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS13.FlatAppearance.BorderSize = 0
        Me.btnS13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS13.ForeColor = System.Drawing.Color.White
        Me.btnS13.Location = New System.Drawing.Point(515, 48)
        Me.btnS13.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS13.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS13.Name = "btnS13"
        Me.btnS13.Size = New System.Drawing.Size(50, 34)
        Me.btnS13.TabIndex = 139
        Me.btnS13.Tag = "{=}"
        Me.btnS13.Text = "="
        Me.btnS13.UseVisualStyleBackColor = False
        '
        'btnS14
        '
        Me.btnS14.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS14.FlatAppearance.BorderSize = 0
        Me.btnS14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS14.ForeColor = System.Drawing.Color.White
        Me.btnS14.Location = New System.Drawing.Point(260, 83)
        Me.btnS14.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS14.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS14.Name = "btnS14"
        Me.btnS14.Size = New System.Drawing.Size(50, 34)
        Me.btnS14.TabIndex = 140
        Me.btnS14.Tag = "{{}"
        Me.btnS14.Text = "{"
        Me.btnS14.UseVisualStyleBackColor = False
        '
        'btnS15
        '
        Me.btnS15.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS15.FlatAppearance.BorderSize = 0
        Me.btnS15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS15.ForeColor = System.Drawing.Color.White
        Me.btnS15.Location = New System.Drawing.Point(311, 83)
        Me.btnS15.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS15.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS15.Name = "btnS15"
        Me.btnS15.Size = New System.Drawing.Size(50, 34)
        Me.btnS15.TabIndex = 141
        Me.btnS15.Tag = "{}}"
        Me.btnS15.Text = "}"
        Me.btnS15.UseVisualStyleBackColor = False
        '
        'btnS16
        '
        Me.btnS16.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS16.FlatAppearance.BorderSize = 0
        Me.btnS16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS16.ForeColor = System.Drawing.Color.White
        Me.btnS16.Location = New System.Drawing.Point(362, 83)
        Me.btnS16.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS16.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS16.Name = "btnS16"
        Me.btnS16.Size = New System.Drawing.Size(50, 34)
        Me.btnS16.TabIndex = 142
        Me.btnS16.Tag = "{|}"
        Me.btnS16.Text = "|"
        Me.btnS16.UseVisualStyleBackColor = False
        '
        'btnS17
        '
        Me.btnS17.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS17.FlatAppearance.BorderSize = 0
        Me.btnS17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS17.ForeColor = System.Drawing.Color.White
        Me.btnS17.Location = New System.Drawing.Point(413, 83)
        Me.btnS17.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS17.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS17.Name = "btnS17"
        Me.btnS17.Size = New System.Drawing.Size(50, 34)
        Me.btnS17.TabIndex = 143
        Me.btnS17.Tag = "{\}"
        Me.btnS17.Text = "\"
        Me.btnS17.UseVisualStyleBackColor = False
        '
        'btnS18
        '
        Me.btnS18.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS18.FlatAppearance.BorderSize = 0
        Me.btnS18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS18.ForeColor = System.Drawing.Color.White
        Me.btnS18.Location = New System.Drawing.Point(464, 83)
        Me.btnS18.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS18.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS18.Name = "btnS18"
        Me.btnS18.Size = New System.Drawing.Size(50, 34)
        Me.btnS18.TabIndex = 144
        Me.btnS18.Tag = "{/}"
        Me.btnS18.Text = "/"
        Me.btnS18.UseVisualStyleBackColor = False
        '
        'btnS19
        '
        Me.btnS19.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnS19.FlatAppearance.BorderSize = 0
        Me.btnS19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS19.ForeColor = System.Drawing.Color.White
        Me.btnS19.Location = New System.Drawing.Point(515, 83)
        Me.btnS19.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS19.MinimumSize = New System.Drawing.Size(50, 0)
        Me.btnS19.Name = "btnS19"
        Me.btnS19.Size = New System.Drawing.Size(50, 34)
        Me.btnS19.TabIndex = 145
        Me.btnS19.Tag = "{%}"
        Me.btnS19.Text = "%"
        Me.btnS19.UseVisualStyleBackColor = False
        '
        'btnN5
        '
        Me.btnN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN5.FlatAppearance.BorderSize = 0
        Me.btnN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN5.ForeColor = System.Drawing.Color.White
        Me.btnN5.Location = New System.Drawing.Point(86, 57)
        Me.btnN5.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN5.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN5.Name = "btnN5"
        Me.btnN5.Size = New System.Drawing.Size(85, 40)
        Me.btnN5.TabIndex = 121
        Me.btnN5.Tag = ""
        Me.btnN5.Text = "5"
        Me.btnN5.UseVisualStyleBackColor = False
        '
        'btnN1
        '
        Me.btnN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN1.FlatAppearance.BorderSize = 0
        Me.btnN1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN1.ForeColor = System.Drawing.Color.White
        Me.btnN1.Location = New System.Drawing.Point(-1, 13)
        Me.btnN1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN1.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN1.Name = "btnN1"
        Me.btnN1.Size = New System.Drawing.Size(85, 40)
        Me.btnN1.TabIndex = 113
        Me.btnN1.Tag = ""
        Me.btnN1.Text = "1"
        Me.btnN1.UseVisualStyleBackColor = False
        '
        'btnN2
        '
        Me.btnN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN2.FlatAppearance.BorderSize = 0
        Me.btnN2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN2.ForeColor = System.Drawing.Color.White
        Me.btnN2.Location = New System.Drawing.Point(86, 13)
        Me.btnN2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN2.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN2.Name = "btnN2"
        Me.btnN2.Size = New System.Drawing.Size(85, 40)
        Me.btnN2.TabIndex = 111
        Me.btnN2.Tag = ""
        Me.btnN2.Text = "2"
        Me.btnN2.UseVisualStyleBackColor = False
        '
        'btnN3
        '
        Me.btnN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN3.FlatAppearance.BorderSize = 0
        Me.btnN3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN3.ForeColor = System.Drawing.Color.White
        Me.btnN3.Location = New System.Drawing.Point(173, 13)
        Me.btnN3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN3.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN3.Name = "btnN3"
        Me.btnN3.Size = New System.Drawing.Size(85, 40)
        Me.btnN3.TabIndex = 110
        Me.btnN3.Tag = ""
        Me.btnN3.Text = "3"
        Me.btnN3.UseVisualStyleBackColor = False
        '
        'btnN4
        '
        Me.btnN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN4.FlatAppearance.BorderSize = 0
        Me.btnN4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN4.ForeColor = System.Drawing.Color.White
        Me.btnN4.Location = New System.Drawing.Point(-1, 57)
        Me.btnN4.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN4.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN4.Name = "btnN4"
        Me.btnN4.Size = New System.Drawing.Size(85, 40)
        Me.btnN4.TabIndex = 112
        Me.btnN4.Tag = ""
        Me.btnN4.Text = "4"
        Me.btnN4.UseVisualStyleBackColor = False
        '
        'btnN6
        '
        Me.btnN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN6.FlatAppearance.BorderSize = 0
        Me.btnN6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN6.ForeColor = System.Drawing.Color.White
        Me.btnN6.Location = New System.Drawing.Point(173, 57)
        Me.btnN6.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN6.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN6.Name = "btnN6"
        Me.btnN6.Size = New System.Drawing.Size(85, 40)
        Me.btnN6.TabIndex = 114
        Me.btnN6.Tag = ""
        Me.btnN6.Text = "6"
        Me.btnN6.UseVisualStyleBackColor = False
        '
        'btnN7
        '
        Me.btnN7.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN7.FlatAppearance.BorderSize = 0
        Me.btnN7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN7.ForeColor = System.Drawing.Color.White
        Me.btnN7.Location = New System.Drawing.Point(-1, 102)
        Me.btnN7.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN7.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN7.Name = "btnN7"
        Me.btnN7.Size = New System.Drawing.Size(85, 40)
        Me.btnN7.TabIndex = 115
        Me.btnN7.Tag = ""
        Me.btnN7.Text = "7"
        Me.btnN7.UseVisualStyleBackColor = False
        '
        'btnN8
        '
        Me.btnN8.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN8.FlatAppearance.BorderSize = 0
        Me.btnN8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN8.ForeColor = System.Drawing.Color.White
        Me.btnN8.Location = New System.Drawing.Point(86, 102)
        Me.btnN8.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN8.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN8.Name = "btnN8"
        Me.btnN8.Size = New System.Drawing.Size(85, 40)
        Me.btnN8.TabIndex = 116
        Me.btnN8.Tag = ""
        Me.btnN8.Text = "8"
        Me.btnN8.UseVisualStyleBackColor = False
        '
        'btnN9
        '
        Me.btnN9.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN9.FlatAppearance.BorderSize = 0
        Me.btnN9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN9.ForeColor = System.Drawing.Color.White
        Me.btnN9.Location = New System.Drawing.Point(173, 102)
        Me.btnN9.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN9.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN9.Name = "btnN9"
        Me.btnN9.Size = New System.Drawing.Size(85, 40)
        Me.btnN9.TabIndex = 117
        Me.btnN9.Tag = ""
        Me.btnN9.Text = "9"
        Me.btnN9.UseVisualStyleBackColor = False
        '
        'btnN0
        '
        Me.btnN0.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnN0.FlatAppearance.BorderSize = 0
        Me.btnN0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN0.ForeColor = System.Drawing.Color.White
        Me.btnN0.Location = New System.Drawing.Point(-1, 145)
        Me.btnN0.Margin = New System.Windows.Forms.Padding(0)
        Me.btnN0.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnN0.Name = "btnN0"
        Me.btnN0.Size = New System.Drawing.Size(85, 40)
        Me.btnN0.TabIndex = 118
        Me.btnN0.Tag = ""
        Me.btnN0.Text = "0"
        Me.btnN0.UseVisualStyleBackColor = False
        '
        'btnS1
        '
        Me.btnS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btnS1.FlatAppearance.BorderSize = 0
        Me.btnS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS1.ForeColor = System.Drawing.Color.White
        Me.btnS1.Location = New System.Drawing.Point(86, 145)
        Me.btnS1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnS1.MinimumSize = New System.Drawing.Size(85, 0)
        Me.btnS1.Name = "btnS1"
        Me.btnS1.Size = New System.Drawing.Size(85, 40)
        Me.btnS1.TabIndex = 119
        Me.btnS1.Tag = ""
        Me.btnS1.Text = "."
        Me.btnS1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnS1.UseVisualStyleBackColor = False
        '
        'umToggle
        '
        Me.umToggle.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.umToggle.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.umToggle.FlatAppearance.BorderSize = 0
        Me.umToggle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.umToggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.umToggle.ForeColor = System.Drawing.Color.White
        Me.umToggle.Location = New System.Drawing.Point(173, 145)
        Me.umToggle.Margin = New System.Windows.Forms.Padding(0)
        Me.umToggle.MinimumSize = New System.Drawing.Size(85, 0)
        Me.umToggle.Name = "umToggle"
        Me.umToggle.Size = New System.Drawing.Size(85, 40)
        Me.umToggle.TabIndex = 120
        Me.umToggle.Tag = ""
        Me.umToggle.Text = "அ/க்"
        Me.umToggle.UseVisualStyleBackColor = False
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mItemUriMey, Me.mItemMey})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(80, 20)
        Me.ToolStripDropDownButton2.Text = "அமைவு"
        '
        'mItemUriMey
        '
        Me.mItemUriMey.Name = "mItemUriMey"
        Me.mItemUriMey.Size = New System.Drawing.Size(180, 22)
        Me.mItemUriMey.Tag = "16"
        Me.mItemUriMey.Text = "க"
        '
        'mItemMey
        '
        Me.mItemMey.Name = "mItemMey"
        Me.mItemMey.Size = New System.Drawing.Size(180, 22)
        Me.mItemMey.Tag = "க்"
        Me.mItemMey.Text = "க்"
        '
        'taky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 455)
        Me.Controls.Add(Me.statusStrip1)
        Me.Controls.Add(Me.grpBox1)
        Me.Controls.Add(Me.btnSymbols)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.btnBackspace)
        Me.Controls.Add(Me.btnSpace)
        Me.Controls.Add(Me.uReset)
        Me.Controls.Add(Me.g5)
        Me.Controls.Add(Me.g6)
        Me.Controls.Add(Me.g3)
        Me.Controls.Add(Me.g4)
        Me.Controls.Add(Me.g1)
        Me.Controls.Add(Me.g2)
        Me.Controls.Add(Me.s1)
        Me.Controls.Add(Me.uu0)
        Me.Controls.Add(Me.mm1)
        Me.Controls.Add(Me.mm2)
        Me.Controls.Add(Me.mm3)
        Me.Controls.Add(Me.mm4)
        Me.Controls.Add(Me.mm5)
        Me.Controls.Add(Me.mm6)
        Me.Controls.Add(Me.mm7)
        Me.Controls.Add(Me.mm8)
        Me.Controls.Add(Me.mm9)
        Me.Controls.Add(Me.mm10)
        Me.Controls.Add(Me.mm11)
        Me.Controls.Add(Me.mm12)
        Me.Controls.Add(Me.mm13)
        Me.Controls.Add(Me.mm14)
        Me.Controls.Add(Me.mm15)
        Me.Controls.Add(Me.mm16)
        Me.Controls.Add(Me.mm17)
        Me.Controls.Add(Me.mm18)
        Me.Controls.Add(Me.uu1)
        Me.Controls.Add(Me.uu2)
        Me.Controls.Add(Me.uu3)
        Me.Controls.Add(Me.uu4)
        Me.Controls.Add(Me.uu5)
        Me.Controls.Add(Me.uu6)
        Me.Controls.Add(Me.uu7)
        Me.Controls.Add(Me.uu8)
        Me.Controls.Add(Me.uu9)
        Me.Controls.Add(Me.uu10)
        Me.Controls.Add(Me.uu11)
        Me.Controls.Add(Me.uu12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "taky"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "எழுத்துப்பலகை - மாதவன்"
        Me.TopMost = True
        Me.statusStrip1.ResumeLayout(False)
        Me.statusStrip1.PerformLayout()
        Me.grpBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
