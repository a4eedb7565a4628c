Partial Class Show_data
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Show_data))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.num = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RYiiwwGYoo = New System.Windows.Forms.PictureBox
        Me.bYiillGYoo = New System.Windows.Forms.PictureBox
        Me.RYiiwwIYoo = New System.Windows.Forms.PictureBox
        Me.bYiillIYoo = New System.Windows.Forms.PictureBox
        Me.RYoollGYmm = New System.Windows.Forms.PictureBox
        Me.bYiiPPGYoo = New System.Windows.Forms.PictureBox
        Me.RYoollGYoo = New System.Windows.Forms.PictureBox
        Me.RYiiPPIYoo = New System.Windows.Forms.PictureBox
        Me.RYoollIYmm = New System.Windows.Forms.PictureBox
        Me.RYiiPPGYoo = New System.Windows.Forms.PictureBox
        Me.RYoollIYoo = New System.Windows.Forms.PictureBox
        Me.RYiillIYoo = New System.Windows.Forms.PictureBox
        Me.RYooPPGYmm = New System.Windows.Forms.PictureBox
        Me.RYiillGYoo = New System.Windows.Forms.PictureBox
        Me.RYooPPGYoo = New System.Windows.Forms.PictureBox
        Me.bYoowwIYoo = New System.Windows.Forms.PictureBox
        Me.RYooPPIYmm = New System.Windows.Forms.PictureBox
        Me.bYoowwIYmm = New System.Windows.Forms.PictureBox
        Me.RYooPPIYoo = New System.Windows.Forms.PictureBox
        Me.bYoowwGYoo = New System.Windows.Forms.PictureBox
        Me.RYoowwGYmm = New System.Windows.Forms.PictureBox
        Me.bYoowwGYmm = New System.Windows.Forms.PictureBox
        Me.RYoowwGYoo = New System.Windows.Forms.PictureBox
        Me.bYooPPIYoo = New System.Windows.Forms.PictureBox
        Me.RYoowwIYmm = New System.Windows.Forms.PictureBox
        Me.bYooPPIYmm = New System.Windows.Forms.PictureBox
        Me.RYoowwIYoo = New System.Windows.Forms.PictureBox
        Me.bYooPPGYoo = New System.Windows.Forms.PictureBox
        Me.bYiiPPIYoo = New System.Windows.Forms.PictureBox
        Me.bYooPPGYmm = New System.Windows.Forms.PictureBox
        Me.bYiiwwGYoo = New System.Windows.Forms.PictureBox
        Me.bYoollIYoo = New System.Windows.Forms.PictureBox
        Me.bYiiwwIYoo = New System.Windows.Forms.PictureBox
        Me.bYoollIYmm = New System.Windows.Forms.PictureBox
        Me.bYoollGYmm = New System.Windows.Forms.PictureBox
        Me.bYoollGYoo = New System.Windows.Forms.PictureBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.bboowwGGoo = New System.Windows.Forms.PictureBox
        Me.RRiiPPGGoo = New System.Windows.Forms.PictureBox
        Me.RRoollGGoo = New System.Windows.Forms.PictureBox
        Me.bbiillIIoo = New System.Windows.Forms.PictureBox
        Me.bboollGIoo = New System.Windows.Forms.PictureBox
        Me.bbooPPIImm = New System.Windows.Forms.PictureBox
        Me.bbooPPGImm = New System.Windows.Forms.PictureBox
        Me.RRoowwIIoo = New System.Windows.Forms.PictureBox
        Me.RRoowwGGmm = New System.Windows.Forms.PictureBox
        Me.bbiiPPGIoo = New System.Windows.Forms.PictureBox
        Me.RRooPPGImm = New System.Windows.Forms.PictureBox
        Me.RRooPPGIoo = New System.Windows.Forms.PictureBox
        Me.RRiiwwGGoo = New System.Windows.Forms.PictureBox
        Me.bboollGGmm = New System.Windows.Forms.PictureBox
        Me.RRoowwIImm = New System.Windows.Forms.PictureBox
        Me.bbiiwwGGoo = New System.Windows.Forms.PictureBox
        Me.RRoollGImm = New System.Windows.Forms.PictureBox
        Me.bbooPPGGmm = New System.Windows.Forms.PictureBox
        Me.RRiiwwGIoo = New System.Windows.Forms.PictureBox
        Me.RRiillIIoo = New System.Windows.Forms.PictureBox
        Me.bboowwGGmm = New System.Windows.Forms.PictureBox
        Me.bboowwGImm = New System.Windows.Forms.PictureBox
        Me.RRoollGIoo = New System.Windows.Forms.PictureBox
        Me.RRoollGGmm = New System.Windows.Forms.PictureBox
        Me.bbooPPGIoo = New System.Windows.Forms.PictureBox
        Me.bboowwGIoo = New System.Windows.Forms.PictureBox
        Me.bboowwIImm = New System.Windows.Forms.PictureBox
        Me.RRiiPPGIoo = New System.Windows.Forms.PictureBox
        Me.bboollGImm = New System.Windows.Forms.PictureBox
        Me.bbiillGIoo = New System.Windows.Forms.PictureBox
        Me.RRooPPGGmm = New System.Windows.Forms.PictureBox
        Me.bboollIImm = New System.Windows.Forms.PictureBox
        Me.RRoowwGGoo = New System.Windows.Forms.PictureBox
        Me.bbiiwwGIoo = New System.Windows.Forms.PictureBox
        Me.bbiiPPGGoo = New System.Windows.Forms.PictureBox
        Me.bbiiwwIIoo = New System.Windows.Forms.PictureBox
        Me.RRooPPIIoo = New System.Windows.Forms.PictureBox
        Me.RRooPPGGoo = New System.Windows.Forms.PictureBox
        Me.RRoollIImm = New System.Windows.Forms.PictureBox
        Me.RRooPPIImm = New System.Windows.Forms.PictureBox
        Me.bboollGGoo = New System.Windows.Forms.PictureBox
        Me.bbiillGGoo = New System.Windows.Forms.PictureBox
        Me.RRoollIIoo = New System.Windows.Forms.PictureBox
        Me.RRoowwGIoo = New System.Windows.Forms.PictureBox
        Me.bbooPPGGoo = New System.Windows.Forms.PictureBox
        Me.bbiiPPIIoo = New System.Windows.Forms.PictureBox
        Me.RRiillGIoo = New System.Windows.Forms.PictureBox
        Me.bboollIIoo = New System.Windows.Forms.PictureBox
        Me.RRiiPPIIoo = New System.Windows.Forms.PictureBox
        Me.bboowwIIoo = New System.Windows.Forms.PictureBox
        Me.RRiillGGoo = New System.Windows.Forms.PictureBox
        Me.bbooPPIIoo = New System.Windows.Forms.PictureBox
        Me.RRiiwwIIoo = New System.Windows.Forms.PictureBox
        Me.RRoowwGImm = New System.Windows.Forms.PictureBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.RYiiwwGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYiillGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYiiwwIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYiillIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoollGYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYiiPPGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoollGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYiiPPIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoollIYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYiiPPGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoollIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYiillIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYooPPGYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYiillGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYooPPGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoowwIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYooPPIYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoowwIYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYooPPIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoowwGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoowwGYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoowwGYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoowwGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYooPPIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoowwIYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYooPPIYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RYoowwIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYooPPGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYiiPPIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYooPPGYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYiiwwGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoollIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYiiwwIYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoollIYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoollGYmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bYoollGYoo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.bboowwGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiiPPGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoollGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiillIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboollGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbooPPIImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbooPPGImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoowwIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoowwGGmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiiPPGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRooPPGImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRooPPGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiiwwGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboollGGmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoowwIImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiiwwGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoollGImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbooPPGGmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiiwwGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiillIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboowwGGmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboowwGImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoollGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoollGGmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbooPPGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboowwGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboowwIImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiiPPGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboollGImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiillGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRooPPGGmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboollIImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoowwGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiiwwGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiiPPGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiiwwIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRooPPIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRooPPGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoollIImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRooPPIImm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboollGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiillGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoollIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoowwGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbooPPGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbiiPPIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiillGIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboollIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiiPPIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bboowwIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiillGGoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bbooPPIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRiiwwIIoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RRoowwGImm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(640, 392)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 32)
        Me.Button1.TabIndex = 19
        Me.Button1.UseVisualStyleBackColor = False
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(640, 272)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 32)
        Me.Button2.TabIndex = 20
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(640, 312)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 32)
        Me.Button3.TabIndex = 21
        Me.Button3.UseVisualStyleBackColor = False
        'num
        Me.num.BackColor = System.Drawing.Color.Transparent
        Me.num.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num.Location = New System.Drawing.Point(11, 9)
        Me.num.Name = "num"
        Me.num.Size = New System.Drawing.Size(623, 11)
        Me.num.TabIndex = 24
        Me.num.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(640, 352)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 32)
        Me.Button5.TabIndex = 26
        Me.Button5.UseVisualStyleBackColor = False
        'TextBox2
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(8, 331)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(592, 88)
        Me.TextBox2.TabIndex = 27
        Me.TextBox2.Text = "textbox2"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Visible = False
        'ListBox1
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(8, 31)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(626, 394)
        Me.ListBox1.TabIndex = 29
        'ListBox2
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(8, 272)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(592, 147)
        Me.ListBox2.TabIndex = 31
        Me.ListBox2.Visible = False
        'ToolTip1
        Me.ToolTip1.AutoPopDelay = 3000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        'RYiiwwGYoo
        Me.RYiiwwGYoo.ErrorImage = Nothing
        Me.RYiiwwGYoo.Image = CType(resources.GetObject("RYiiwwGYoo.Image"), System.Drawing.Image)
        Me.RYiiwwGYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYiiwwGYoo.Name = "RYiiwwGYoo"
        Me.RYiiwwGYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYiiwwGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYiiwwGYoo.TabIndex = 174
        Me.RYiiwwGYoo.TabStop = False
        Me.RYiiwwGYoo.Visible = False
        'bYiillGYoo
        Me.bYiillGYoo.ErrorImage = Nothing
        Me.bYiillGYoo.Image = CType(resources.GetObject("bYiillGYoo.Image"), System.Drawing.Image)
        Me.bYiillGYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYiillGYoo.Name = "bYiillGYoo"
        Me.bYiillGYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYiillGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYiillGYoo.TabIndex = 135
        Me.bYiillGYoo.TabStop = False
        Me.bYiillGYoo.Visible = False
        'RYiiwwIYoo
        Me.RYiiwwIYoo.ErrorImage = Nothing
        Me.RYiiwwIYoo.Image = CType(resources.GetObject("RYiiwwIYoo.Image"), System.Drawing.Image)
        Me.RYiiwwIYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYiiwwIYoo.Name = "RYiiwwIYoo"
        Me.RYiiwwIYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYiiwwIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYiiwwIYoo.TabIndex = 173
        Me.RYiiwwIYoo.TabStop = False
        Me.RYiiwwIYoo.Visible = False
        'bYiillIYoo
        Me.bYiillIYoo.ErrorImage = Nothing
        Me.bYiillIYoo.Image = CType(resources.GetObject("bYiillIYoo.Image"), System.Drawing.Image)
        Me.bYiillIYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYiillIYoo.Name = "bYiillIYoo"
        Me.bYiillIYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYiillIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYiillIYoo.TabIndex = 137
        Me.bYiillIYoo.TabStop = False
        Me.bYiillIYoo.Visible = False
        'RYoollGYmm
        Me.RYoollGYmm.ErrorImage = Nothing
        Me.RYoollGYmm.Image = CType(resources.GetObject("RYoollGYmm.Image"), System.Drawing.Image)
        Me.RYoollGYmm.Location = New System.Drawing.Point(5, 10)
        Me.RYoollGYmm.Name = "RYoollGYmm"
        Me.RYoollGYmm.Size = New System.Drawing.Size(102, 90)
        Me.RYoollGYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoollGYmm.TabIndex = 172
        Me.RYoollGYmm.TabStop = False
        Me.RYoollGYmm.Visible = False
        'bYiiPPGYoo
        Me.bYiiPPGYoo.ErrorImage = Nothing
        Me.bYiiPPGYoo.Image = CType(resources.GetObject("bYiiPPGYoo.Image"), System.Drawing.Image)
        Me.bYiiPPGYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYiiPPGYoo.Name = "bYiiPPGYoo"
        Me.bYiiPPGYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYiiPPGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYiiPPGYoo.TabIndex = 138
        Me.bYiiPPGYoo.TabStop = False
        Me.bYiiPPGYoo.Visible = False
        'RYoollGYoo
        Me.RYoollGYoo.ErrorImage = Nothing
        Me.RYoollGYoo.Image = CType(resources.GetObject("RYoollGYoo.Image"), System.Drawing.Image)
        Me.RYoollGYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYoollGYoo.Name = "RYoollGYoo"
        Me.RYoollGYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYoollGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoollGYoo.TabIndex = 171
        Me.RYoollGYoo.TabStop = False
        Me.RYoollGYoo.Visible = False
        'RYiiPPIYoo
        Me.RYiiPPIYoo.ErrorImage = Nothing
        Me.RYiiPPIYoo.Image = CType(resources.GetObject("RYiiPPIYoo.Image"), System.Drawing.Image)
        Me.RYiiPPIYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYiiPPIYoo.Name = "RYiiPPIYoo"
        Me.RYiiPPIYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYiiPPIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYiiPPIYoo.TabIndex = 139
        Me.RYiiPPIYoo.TabStop = False
        Me.RYiiPPIYoo.Visible = False
        'RYoollIYmm
        Me.RYoollIYmm.ErrorImage = Nothing
        Me.RYoollIYmm.Image = CType(resources.GetObject("RYoollIYmm.Image"), System.Drawing.Image)
        Me.RYoollIYmm.Location = New System.Drawing.Point(5, 10)
        Me.RYoollIYmm.Name = "RYoollIYmm"
        Me.RYoollIYmm.Size = New System.Drawing.Size(102, 90)
        Me.RYoollIYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoollIYmm.TabIndex = 170
        Me.RYoollIYmm.TabStop = False
        Me.RYoollIYmm.Visible = False
        'RYiiPPGYoo
        Me.RYiiPPGYoo.ErrorImage = Nothing
        Me.RYiiPPGYoo.Image = CType(resources.GetObject("RYiiPPGYoo.Image"), System.Drawing.Image)
        Me.RYiiPPGYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYiiPPGYoo.Name = "RYiiPPGYoo"
        Me.RYiiPPGYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYiiPPGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYiiPPGYoo.TabIndex = 140
        Me.RYiiPPGYoo.TabStop = False
        Me.RYiiPPGYoo.Visible = False
        'RYoollIYoo
        Me.RYoollIYoo.ErrorImage = Nothing
        Me.RYoollIYoo.Image = CType(resources.GetObject("RYoollIYoo.Image"), System.Drawing.Image)
        Me.RYoollIYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYoollIYoo.Name = "RYoollIYoo"
        Me.RYoollIYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYoollIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoollIYoo.TabIndex = 169
        Me.RYoollIYoo.TabStop = False
        Me.RYoollIYoo.Visible = False
        'RYiillIYoo
        Me.RYiillIYoo.ErrorImage = Nothing
        Me.RYiillIYoo.Image = CType(resources.GetObject("RYiillIYoo.Image"), System.Drawing.Image)
        Me.RYiillIYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYiillIYoo.Name = "RYiillIYoo"
        Me.RYiillIYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYiillIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYiillIYoo.TabIndex = 141
        Me.RYiillIYoo.TabStop = False
        Me.RYiillIYoo.Visible = False
        'RYooPPGYmm
        Me.RYooPPGYmm.ErrorImage = Nothing
        Me.RYooPPGYmm.Image = CType(resources.GetObject("RYooPPGYmm.Image"), System.Drawing.Image)
        Me.RYooPPGYmm.Location = New System.Drawing.Point(5, 10)
        Me.RYooPPGYmm.Name = "RYooPPGYmm"
        Me.RYooPPGYmm.Size = New System.Drawing.Size(102, 90)
        Me.RYooPPGYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYooPPGYmm.TabIndex = 168
        Me.RYooPPGYmm.TabStop = False
        Me.RYooPPGYmm.Visible = False
        'RYiillGYoo
        Me.RYiillGYoo.ErrorImage = Nothing
        Me.RYiillGYoo.Image = CType(resources.GetObject("RYiillGYoo.Image"), System.Drawing.Image)
        Me.RYiillGYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYiillGYoo.Name = "RYiillGYoo"
        Me.RYiillGYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYiillGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYiillGYoo.TabIndex = 142
        Me.RYiillGYoo.TabStop = False
        Me.RYiillGYoo.Visible = False
        'RYooPPGYoo
        Me.RYooPPGYoo.ErrorImage = Nothing
        Me.RYooPPGYoo.Image = CType(resources.GetObject("RYooPPGYoo.Image"), System.Drawing.Image)
        Me.RYooPPGYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYooPPGYoo.Name = "RYooPPGYoo"
        Me.RYooPPGYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYooPPGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYooPPGYoo.TabIndex = 167
        Me.RYooPPGYoo.TabStop = False
        Me.RYooPPGYoo.Visible = False
        'bYoowwIYoo
        Me.bYoowwIYoo.ErrorImage = Nothing
        Me.bYoowwIYoo.Image = CType(resources.GetObject("bYoowwIYoo.Image"), System.Drawing.Image)
        Me.bYoowwIYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYoowwIYoo.Name = "bYoowwIYoo"
        Me.bYoowwIYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYoowwIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoowwIYoo.TabIndex = 143
        Me.bYoowwIYoo.TabStop = False
        Me.bYoowwIYoo.Visible = False
        'RYooPPIYmm
        Me.RYooPPIYmm.ErrorImage = Nothing
        Me.RYooPPIYmm.Image = CType(resources.GetObject("RYooPPIYmm.Image"), System.Drawing.Image)
        Me.RYooPPIYmm.Location = New System.Drawing.Point(5, 10)
        Me.RYooPPIYmm.Name = "RYooPPIYmm"
        Me.RYooPPIYmm.Size = New System.Drawing.Size(102, 90)
        Me.RYooPPIYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYooPPIYmm.TabIndex = 166
        Me.RYooPPIYmm.TabStop = False
        Me.RYooPPIYmm.Visible = False
        'bYoowwIYmm
        Me.bYoowwIYmm.ErrorImage = Nothing
        Me.bYoowwIYmm.Image = CType(resources.GetObject("bYoowwIYmm.Image"), System.Drawing.Image)
        Me.bYoowwIYmm.Location = New System.Drawing.Point(5, 10)
        Me.bYoowwIYmm.Name = "bYoowwIYmm"
        Me.bYoowwIYmm.Size = New System.Drawing.Size(102, 90)
        Me.bYoowwIYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoowwIYmm.TabIndex = 144
        Me.bYoowwIYmm.TabStop = False
        Me.bYoowwIYmm.Visible = False
        'RYooPPIYoo
        Me.RYooPPIYoo.ErrorImage = Nothing
        Me.RYooPPIYoo.Image = CType(resources.GetObject("RYooPPIYoo.Image"), System.Drawing.Image)
        Me.RYooPPIYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYooPPIYoo.Name = "RYooPPIYoo"
        Me.RYooPPIYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYooPPIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYooPPIYoo.TabIndex = 165
        Me.RYooPPIYoo.TabStop = False
        Me.RYooPPIYoo.Visible = False
        'bYoowwGYoo
        Me.bYoowwGYoo.ErrorImage = Nothing
        Me.bYoowwGYoo.Image = CType(resources.GetObject("bYoowwGYoo.Image"), System.Drawing.Image)
        Me.bYoowwGYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYoowwGYoo.Name = "bYoowwGYoo"
        Me.bYoowwGYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYoowwGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoowwGYoo.TabIndex = 145
        Me.bYoowwGYoo.TabStop = False
        Me.bYoowwGYoo.Visible = False
        'RYoowwGYmm
        Me.RYoowwGYmm.ErrorImage = Nothing
        Me.RYoowwGYmm.Image = CType(resources.GetObject("RYoowwGYmm.Image"), System.Drawing.Image)
        Me.RYoowwGYmm.Location = New System.Drawing.Point(5, 10)
        Me.RYoowwGYmm.Name = "RYoowwGYmm"
        Me.RYoowwGYmm.Size = New System.Drawing.Size(102, 90)
        Me.RYoowwGYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoowwGYmm.TabIndex = 164
        Me.RYoowwGYmm.TabStop = False
        Me.RYoowwGYmm.Visible = False
        'bYoowwGYmm
        Me.bYoowwGYmm.ErrorImage = Nothing
        Me.bYoowwGYmm.Image = CType(resources.GetObject("bYoowwGYmm.Image"), System.Drawing.Image)
        Me.bYoowwGYmm.Location = New System.Drawing.Point(5, 10)
        Me.bYoowwGYmm.Name = "bYoowwGYmm"
        Me.bYoowwGYmm.Size = New System.Drawing.Size(102, 90)
        Me.bYoowwGYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoowwGYmm.TabIndex = 146
        Me.bYoowwGYmm.TabStop = False
        Me.bYoowwGYmm.Visible = False
        'RYoowwGYoo
        Me.RYoowwGYoo.ErrorImage = Nothing
        Me.RYoowwGYoo.Image = CType(resources.GetObject("RYoowwGYoo.Image"), System.Drawing.Image)
        Me.RYoowwGYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYoowwGYoo.Name = "RYoowwGYoo"
        Me.RYoowwGYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYoowwGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoowwGYoo.TabIndex = 163
        Me.RYoowwGYoo.TabStop = False
        Me.RYoowwGYoo.Visible = False
        'bYooPPIYoo
        Me.bYooPPIYoo.ErrorImage = Nothing
        Me.bYooPPIYoo.Image = CType(resources.GetObject("bYooPPIYoo.Image"), System.Drawing.Image)
        Me.bYooPPIYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYooPPIYoo.Name = "bYooPPIYoo"
        Me.bYooPPIYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYooPPIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYooPPIYoo.TabIndex = 147
        Me.bYooPPIYoo.TabStop = False
        Me.bYooPPIYoo.Visible = False
        'RYoowwIYmm
        Me.RYoowwIYmm.ErrorImage = Nothing
        Me.RYoowwIYmm.Image = CType(resources.GetObject("RYoowwIYmm.Image"), System.Drawing.Image)
        Me.RYoowwIYmm.Location = New System.Drawing.Point(5, 10)
        Me.RYoowwIYmm.Name = "RYoowwIYmm"
        Me.RYoowwIYmm.Size = New System.Drawing.Size(102, 90)
        Me.RYoowwIYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoowwIYmm.TabIndex = 162
        Me.RYoowwIYmm.TabStop = False
        Me.RYoowwIYmm.Visible = False
        'bYooPPIYmm
        Me.bYooPPIYmm.ErrorImage = Nothing
        Me.bYooPPIYmm.Image = CType(resources.GetObject("bYooPPIYmm.Image"), System.Drawing.Image)
        Me.bYooPPIYmm.Location = New System.Drawing.Point(5, 10)
        Me.bYooPPIYmm.Name = "bYooPPIYmm"
        Me.bYooPPIYmm.Size = New System.Drawing.Size(102, 90)
        Me.bYooPPIYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYooPPIYmm.TabIndex = 148
        Me.bYooPPIYmm.TabStop = False
        Me.bYooPPIYmm.Visible = False
        'RYoowwIYoo
        Me.RYoowwIYoo.ErrorImage = Nothing
        Me.RYoowwIYoo.Image = CType(resources.GetObject("RYoowwIYoo.Image"), System.Drawing.Image)
        Me.RYoowwIYoo.Location = New System.Drawing.Point(5, 10)
        Me.RYoowwIYoo.Name = "RYoowwIYoo"
        Me.RYoowwIYoo.Size = New System.Drawing.Size(102, 90)
        Me.RYoowwIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RYoowwIYoo.TabIndex = 161
        Me.RYoowwIYoo.TabStop = False
        Me.RYoowwIYoo.Visible = False
        'bYooPPGYoo
        Me.bYooPPGYoo.ErrorImage = Nothing
        Me.bYooPPGYoo.Image = CType(resources.GetObject("bYooPPGYoo.Image"), System.Drawing.Image)
        Me.bYooPPGYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYooPPGYoo.Name = "bYooPPGYoo"
        Me.bYooPPGYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYooPPGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYooPPGYoo.TabIndex = 149
        Me.bYooPPGYoo.TabStop = False
        Me.bYooPPGYoo.Visible = False
        'bYiiPPIYoo
        Me.bYiiPPIYoo.ErrorImage = Nothing
        Me.bYiiPPIYoo.Image = CType(resources.GetObject("bYiiPPIYoo.Image"), System.Drawing.Image)
        Me.bYiiPPIYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYiiPPIYoo.Name = "bYiiPPIYoo"
        Me.bYiiPPIYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYiiPPIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYiiPPIYoo.TabIndex = 157
        Me.bYiiPPIYoo.TabStop = False
        Me.bYiiPPIYoo.Visible = False
        'bYooPPGYmm
        Me.bYooPPGYmm.ErrorImage = Nothing
        Me.bYooPPGYmm.Image = CType(resources.GetObject("bYooPPGYmm.Image"), System.Drawing.Image)
        Me.bYooPPGYmm.Location = New System.Drawing.Point(5, 10)
        Me.bYooPPGYmm.Name = "bYooPPGYmm"
        Me.bYooPPGYmm.Size = New System.Drawing.Size(102, 90)
        Me.bYooPPGYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYooPPGYmm.TabIndex = 150
        Me.bYooPPGYmm.TabStop = False
        Me.bYooPPGYmm.Visible = False
        'bYiiwwGYoo
        Me.bYiiwwGYoo.ErrorImage = Nothing
        Me.bYiiwwGYoo.Image = CType(resources.GetObject("bYiiwwGYoo.Image"), System.Drawing.Image)
        Me.bYiiwwGYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYiiwwGYoo.Name = "bYiiwwGYoo"
        Me.bYiiwwGYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYiiwwGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYiiwwGYoo.TabIndex = 156
        Me.bYiiwwGYoo.TabStop = False
        Me.bYiiwwGYoo.Visible = False
        'bYoollIYoo
        Me.bYoollIYoo.ErrorImage = Nothing
        Me.bYoollIYoo.Image = CType(resources.GetObject("bYoollIYoo.Image"), System.Drawing.Image)
        Me.bYoollIYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYoollIYoo.Name = "bYoollIYoo"
        Me.bYoollIYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYoollIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoollIYoo.TabIndex = 151
        Me.bYoollIYoo.TabStop = False
        Me.bYoollIYoo.Visible = False
        'bYiiwwIYoo
        Me.bYiiwwIYoo.ErrorImage = Nothing
        Me.bYiiwwIYoo.Image = CType(resources.GetObject("bYiiwwIYoo.Image"), System.Drawing.Image)
        Me.bYiiwwIYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYiiwwIYoo.Name = "bYiiwwIYoo"
        Me.bYiiwwIYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYiiwwIYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYiiwwIYoo.TabIndex = 155
        Me.bYiiwwIYoo.TabStop = False
        Me.bYiiwwIYoo.Visible = False
        'bYoollIYmm
        Me.bYoollIYmm.ErrorImage = Nothing
        Me.bYoollIYmm.Image = CType(resources.GetObject("bYoollIYmm.Image"), System.Drawing.Image)
        Me.bYoollIYmm.Location = New System.Drawing.Point(5, 10)
        Me.bYoollIYmm.Name = "bYoollIYmm"
        Me.bYoollIYmm.Size = New System.Drawing.Size(102, 90)
        Me.bYoollIYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoollIYmm.TabIndex = 152
        Me.bYoollIYmm.TabStop = False
        Me.bYoollIYmm.Visible = False
        'bYoollGYmm
        Me.bYoollGYmm.ErrorImage = Nothing
        Me.bYoollGYmm.Image = CType(resources.GetObject("bYoollGYmm.Image"), System.Drawing.Image)
        Me.bYoollGYmm.Location = New System.Drawing.Point(5, 10)
        Me.bYoollGYmm.Name = "bYoollGYmm"
        Me.bYoollGYmm.Size = New System.Drawing.Size(102, 90)
        Me.bYoollGYmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoollGYmm.TabIndex = 154
        Me.bYoollGYmm.TabStop = False
        Me.bYoollGYmm.Visible = False
        'bYoollGYoo
        Me.bYoollGYoo.ErrorImage = Nothing
        Me.bYoollGYoo.Image = CType(resources.GetObject("bYoollGYoo.Image"), System.Drawing.Image)
        Me.bYoollGYoo.Location = New System.Drawing.Point(5, 10)
        Me.bYoollGYoo.Name = "bYoollGYoo"
        Me.bYoollGYoo.Size = New System.Drawing.Size(102, 90)
        Me.bYoollGYoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bYoollGYoo.TabIndex = 153
        Me.bYoollGYoo.TabStop = False
        Me.bYoollGYoo.Visible = False
        'GroupBox21
        Me.GroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox21.Controls.Add(Me.Label3)
        Me.GroupBox21.Controls.Add(Me.bboowwGGoo)
        Me.GroupBox21.Controls.Add(Me.RRiiPPGGoo)
        Me.GroupBox21.Controls.Add(Me.RRoollGGoo)
        Me.GroupBox21.Controls.Add(Me.bbiillIIoo)
        Me.GroupBox21.Controls.Add(Me.bboollGIoo)
        Me.GroupBox21.Controls.Add(Me.bbooPPIImm)
        Me.GroupBox21.Controls.Add(Me.bbooPPGImm)
        Me.GroupBox21.Controls.Add(Me.RRoowwIIoo)
        Me.GroupBox21.Controls.Add(Me.RRoowwGGmm)
        Me.GroupBox21.Controls.Add(Me.bbiiPPGIoo)
        Me.GroupBox21.Controls.Add(Me.bYoollGYoo)
        Me.GroupBox21.Controls.Add(Me.RRooPPGImm)
        Me.GroupBox21.Controls.Add(Me.bYoollGYmm)
        Me.GroupBox21.Controls.Add(Me.RRooPPGIoo)
        Me.GroupBox21.Controls.Add(Me.RRiiwwGGoo)
        Me.GroupBox21.Controls.Add(Me.bboollGGmm)
        Me.GroupBox21.Controls.Add(Me.bYoollIYmm)
        Me.GroupBox21.Controls.Add(Me.RRoowwIImm)
        Me.GroupBox21.Controls.Add(Me.bbiiwwGGoo)
        Me.GroupBox21.Controls.Add(Me.RRoollGImm)
        Me.GroupBox21.Controls.Add(Me.bYiiwwIYoo)
        Me.GroupBox21.Controls.Add(Me.bbooPPGGmm)
        Me.GroupBox21.Controls.Add(Me.RRiiwwGIoo)
        Me.GroupBox21.Controls.Add(Me.RRiillIIoo)
        Me.GroupBox21.Controls.Add(Me.bYoollIYoo)
        Me.GroupBox21.Controls.Add(Me.bboowwGGmm)
        Me.GroupBox21.Controls.Add(Me.bboowwGImm)
        Me.GroupBox21.Controls.Add(Me.RRoollGIoo)
        Me.GroupBox21.Controls.Add(Me.bYiiwwGYoo)
        Me.GroupBox21.Controls.Add(Me.RRoollGGmm)
        Me.GroupBox21.Controls.Add(Me.bbooPPGIoo)
        Me.GroupBox21.Controls.Add(Me.RYiiwwGYoo)
        Me.GroupBox21.Controls.Add(Me.bYooPPGYmm)
        Me.GroupBox21.Controls.Add(Me.bboowwGIoo)
        Me.GroupBox21.Controls.Add(Me.bboowwIImm)
        Me.GroupBox21.Controls.Add(Me.bYiillGYoo)
        Me.GroupBox21.Controls.Add(Me.bYiiPPIYoo)
        Me.GroupBox21.Controls.Add(Me.RRiiPPGIoo)
        Me.GroupBox21.Controls.Add(Me.bboollGImm)
        Me.GroupBox21.Controls.Add(Me.RYiiwwIYoo)
        Me.GroupBox21.Controls.Add(Me.bYooPPGYoo)
        Me.GroupBox21.Controls.Add(Me.bbiillGIoo)
        Me.GroupBox21.Controls.Add(Me.RRooPPGGmm)
        Me.GroupBox21.Controls.Add(Me.bYiillIYoo)
        Me.GroupBox21.Controls.Add(Me.RYoowwIYoo)
        Me.GroupBox21.Controls.Add(Me.bboollIImm)
        Me.GroupBox21.Controls.Add(Me.RRoowwGGoo)
        Me.GroupBox21.Controls.Add(Me.RYoollGYmm)
        Me.GroupBox21.Controls.Add(Me.bYooPPIYmm)
        Me.GroupBox21.Controls.Add(Me.bbiiwwGIoo)
        Me.GroupBox21.Controls.Add(Me.bbiiPPGGoo)
        Me.GroupBox21.Controls.Add(Me.bYiiPPGYoo)
        Me.GroupBox21.Controls.Add(Me.RYoowwIYmm)
        Me.GroupBox21.Controls.Add(Me.bbiiwwIIoo)
        Me.GroupBox21.Controls.Add(Me.RRooPPIIoo)
        Me.GroupBox21.Controls.Add(Me.RYoollGYoo)
        Me.GroupBox21.Controls.Add(Me.bYooPPIYoo)
        Me.GroupBox21.Controls.Add(Me.RRooPPGGoo)
        Me.GroupBox21.Controls.Add(Me.RRoollIImm)
        Me.GroupBox21.Controls.Add(Me.RYiiPPIYoo)
        Me.GroupBox21.Controls.Add(Me.RYoowwGYoo)
        Me.GroupBox21.Controls.Add(Me.RRooPPIImm)
        Me.GroupBox21.Controls.Add(Me.bboollGGoo)
        Me.GroupBox21.Controls.Add(Me.RYoollIYmm)
        Me.GroupBox21.Controls.Add(Me.bYoowwGYmm)
        Me.GroupBox21.Controls.Add(Me.bbiillGGoo)
        Me.GroupBox21.Controls.Add(Me.RRoollIIoo)
        Me.GroupBox21.Controls.Add(Me.RYiiPPGYoo)
        Me.GroupBox21.Controls.Add(Me.RYoowwGYmm)
        Me.GroupBox21.Controls.Add(Me.RRoowwGIoo)
        Me.GroupBox21.Controls.Add(Me.bbooPPGGoo)
        Me.GroupBox21.Controls.Add(Me.RYoollIYoo)
        Me.GroupBox21.Controls.Add(Me.bYoowwGYoo)
        Me.GroupBox21.Controls.Add(Me.bbiiPPIIoo)
        Me.GroupBox21.Controls.Add(Me.RRiillGIoo)
        Me.GroupBox21.Controls.Add(Me.RYiillIYoo)
        Me.GroupBox21.Controls.Add(Me.RYooPPIYoo)
        Me.GroupBox21.Controls.Add(Me.bboollIIoo)
        Me.GroupBox21.Controls.Add(Me.RRiiPPIIoo)
        Me.GroupBox21.Controls.Add(Me.RYooPPGYmm)
        Me.GroupBox21.Controls.Add(Me.bYoowwIYmm)
        Me.GroupBox21.Controls.Add(Me.bboowwIIoo)
        Me.GroupBox21.Controls.Add(Me.RRiillGGoo)
        Me.GroupBox21.Controls.Add(Me.RYiillGYoo)
        Me.GroupBox21.Controls.Add(Me.RYooPPIYmm)
        Me.GroupBox21.Controls.Add(Me.bbooPPIIoo)
        Me.GroupBox21.Controls.Add(Me.RRiiwwIIoo)
        Me.GroupBox21.Controls.Add(Me.RYooPPGYoo)
        Me.GroupBox21.Controls.Add(Me.bYoowwIYoo)
        Me.GroupBox21.Controls.Add(Me.RRoowwGImm)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(640, 44)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(112, 104)
        Me.GroupBox21.TabIndex = 175
        Me.GroupBox21.TabStop = False
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(33, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 14)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label3.Visible = False
        'bboowwGGoo
        Me.bboowwGGoo.ErrorImage = Nothing
        Me.bboowwGGoo.Image = CType(resources.GetObject("bboowwGGoo.Image"), System.Drawing.Image)
        Me.bboowwGGoo.Location = New System.Drawing.Point(5, 10)
        Me.bboowwGGoo.Name = "bboowwGGoo"
        Me.bboowwGGoo.Size = New System.Drawing.Size(102, 90)
        Me.bboowwGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboowwGGoo.TabIndex = 206
        Me.bboowwGGoo.TabStop = False
        Me.bboowwGGoo.Visible = False
        'RRiiPPGGoo
        Me.RRiiPPGGoo.ErrorImage = Nothing
        Me.RRiiPPGGoo.Image = CType(resources.GetObject("RRiiPPGGoo.Image"), System.Drawing.Image)
        Me.RRiiPPGGoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiiPPGGoo.Name = "RRiiPPGGoo"
        Me.RRiiPPGGoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiiPPGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiiPPGGoo.TabIndex = 199
        Me.RRiiPPGGoo.TabStop = False
        Me.RRiiPPGGoo.Visible = False
        'RRoollGGoo
        Me.RRoollGGoo.ErrorImage = Nothing
        Me.RRoollGGoo.Image = CType(resources.GetObject("RRoollGGoo.Image"), System.Drawing.Image)
        Me.RRoollGGoo.Location = New System.Drawing.Point(5, 10)
        Me.RRoollGGoo.Name = "RRoollGGoo"
        Me.RRoollGGoo.Size = New System.Drawing.Size(102, 90)
        Me.RRoollGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoollGGoo.TabIndex = 192
        Me.RRoollGGoo.TabStop = False
        Me.RRoollGGoo.Visible = False
        'bbiillIIoo
        Me.bbiillIIoo.ErrorImage = Nothing
        Me.bbiillIIoo.Image = CType(resources.GetObject("bbiillIIoo.Image"), System.Drawing.Image)
        Me.bbiillIIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiillIIoo.Name = "bbiillIIoo"
        Me.bbiillIIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiillIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiillIIoo.TabIndex = 136
        Me.bbiillIIoo.TabStop = False
        Me.bbiillIIoo.Visible = False
        'bboollGIoo
        Me.bboollGIoo.ErrorImage = Nothing
        Me.bboollGIoo.Image = CType(resources.GetObject("bboollGIoo.Image"), System.Drawing.Image)
        Me.bboollGIoo.Location = New System.Drawing.Point(5, 10)
        Me.bboollGIoo.Name = "bboollGIoo"
        Me.bboollGIoo.Size = New System.Drawing.Size(102, 90)
        Me.bboollGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboollGIoo.TabIndex = 148
        Me.bboollGIoo.TabStop = False
        Me.bboollGIoo.Visible = False
        'bbooPPIImm
        Me.bbooPPIImm.ErrorImage = Nothing
        Me.bbooPPIImm.Image = CType(resources.GetObject("bbooPPIImm.Image"), System.Drawing.Image)
        Me.bbooPPIImm.Location = New System.Drawing.Point(5, 10)
        Me.bbooPPIImm.Name = "bbooPPIImm"
        Me.bbooPPIImm.Size = New System.Drawing.Size(102, 90)
        Me.bbooPPIImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbooPPIImm.TabIndex = 214
        Me.bbooPPIImm.TabStop = False
        Me.bbooPPIImm.Visible = False
        'bbooPPGImm
        Me.bbooPPGImm.ErrorImage = Nothing
        Me.bbooPPGImm.Image = CType(resources.GetObject("bbooPPGImm.Image"), System.Drawing.Image)
        Me.bbooPPGImm.Location = New System.Drawing.Point(5, 10)
        Me.bbooPPGImm.Name = "bbooPPGImm"
        Me.bbooPPGImm.Size = New System.Drawing.Size(102, 90)
        Me.bbooPPGImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbooPPGImm.TabIndex = 212
        Me.bbooPPGImm.TabStop = False
        Me.bbooPPGImm.Visible = False
        'RRoowwIIoo
        Me.RRoowwIIoo.ErrorImage = Nothing
        Me.RRoowwIIoo.Image = CType(resources.GetObject("RRoowwIIoo.Image"), System.Drawing.Image)
        Me.RRoowwIIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRoowwIIoo.Name = "RRoowwIIoo"
        Me.RRoowwIIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRoowwIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoowwIIoo.TabIndex = 178
        Me.RRoowwIIoo.TabStop = False
        Me.RRoowwIIoo.Visible = False
        'RRoowwGGmm
        Me.RRoowwGGmm.ErrorImage = Nothing
        Me.RRoowwGGmm.Image = CType(resources.GetObject("RRoowwGGmm.Image"), System.Drawing.Image)
        Me.RRoowwGGmm.Location = New System.Drawing.Point(5, 10)
        Me.RRoowwGGmm.Name = "RRoowwGGmm"
        Me.RRoowwGGmm.Size = New System.Drawing.Size(102, 90)
        Me.RRoowwGGmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoowwGGmm.TabIndex = 183
        Me.RRoowwGGmm.TabStop = False
        Me.RRoowwGGmm.Visible = False
        'bbiiPPGIoo
        Me.bbiiPPGIoo.ErrorImage = Nothing
        Me.bbiiPPGIoo.Image = CType(resources.GetObject("bbiiPPGIoo.Image"), System.Drawing.Image)
        Me.bbiiPPGIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiiPPGIoo.Name = "bbiiPPGIoo"
        Me.bbiiPPGIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiiPPGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiiPPGIoo.TabIndex = 152
        Me.bbiiPPGIoo.TabStop = False
        Me.bbiiPPGIoo.Visible = False
        'RRooPPGImm
        Me.RRooPPGImm.ErrorImage = Nothing
        Me.RRooPPGImm.Image = CType(resources.GetObject("RRooPPGImm.Image"), System.Drawing.Image)
        Me.RRooPPGImm.Location = New System.Drawing.Point(5, 10)
        Me.RRooPPGImm.Name = "RRooPPGImm"
        Me.RRooPPGImm.Size = New System.Drawing.Size(102, 90)
        Me.RRooPPGImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRooPPGImm.TabIndex = 186
        Me.RRooPPGImm.TabStop = False
        Me.RRooPPGImm.Visible = False
        'RRooPPGIoo
        Me.RRooPPGIoo.ErrorImage = Nothing
        Me.RRooPPGIoo.Image = CType(resources.GetObject("RRooPPGIoo.Image"), System.Drawing.Image)
        Me.RRooPPGIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRooPPGIoo.Name = "RRooPPGIoo"
        Me.RRooPPGIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRooPPGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRooPPGIoo.TabIndex = 185
        Me.RRooPPGIoo.TabStop = False
        Me.RRooPPGIoo.Visible = False
        'RRiiwwGGoo
        Me.RRiiwwGGoo.ErrorImage = Nothing
        Me.RRiiwwGGoo.Image = CType(resources.GetObject("RRiiwwGGoo.Image"), System.Drawing.Image)
        Me.RRiiwwGGoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiiwwGGoo.Name = "RRiiwwGGoo"
        Me.RRiiwwGGoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiiwwGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiiwwGGoo.TabIndex = 197
        Me.RRiiwwGGoo.TabStop = False
        Me.RRiiwwGGoo.Visible = False
        'bboollGGmm
        Me.bboollGGmm.ErrorImage = Nothing
        Me.bboollGGmm.Image = CType(resources.GetObject("bboollGGmm.Image"), System.Drawing.Image)
        Me.bboollGGmm.Location = New System.Drawing.Point(5, 10)
        Me.bboollGGmm.Name = "bboollGGmm"
        Me.bboollGGmm.Size = New System.Drawing.Size(102, 90)
        Me.bboollGGmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboollGGmm.TabIndex = 153
        Me.bboollGGmm.TabStop = False
        Me.bboollGGmm.Visible = False
        'RRoowwIImm
        Me.RRoowwIImm.ErrorImage = Nothing
        Me.RRoowwIImm.Image = CType(resources.GetObject("RRoowwIImm.Image"), System.Drawing.Image)
        Me.RRoowwIImm.Location = New System.Drawing.Point(5, 10)
        Me.RRoowwIImm.Name = "RRoowwIImm"
        Me.RRoowwIImm.Size = New System.Drawing.Size(102, 90)
        Me.RRoowwIImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoowwIImm.TabIndex = 179
        Me.RRoowwIImm.TabStop = False
        Me.RRoowwIImm.Visible = False
        'bbiiwwGGoo
        Me.bbiiwwGGoo.ErrorImage = Nothing
        Me.bbiiwwGGoo.Image = CType(resources.GetObject("bbiiwwGGoo.Image"), System.Drawing.Image)
        Me.bbiiwwGGoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiiwwGGoo.Name = "bbiiwwGGoo"
        Me.bbiiwwGGoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiiwwGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiiwwGGoo.TabIndex = 151
        Me.bbiiwwGGoo.TabStop = False
        Me.bbiiwwGGoo.Visible = False
        'RRoollGImm
        Me.RRoollGImm.ErrorImage = Nothing
        Me.RRoollGImm.Image = CType(resources.GetObject("RRoollGImm.Image"), System.Drawing.Image)
        Me.RRoollGImm.Location = New System.Drawing.Point(5, 10)
        Me.RRoollGImm.Name = "RRoollGImm"
        Me.RRoollGImm.Size = New System.Drawing.Size(102, 90)
        Me.RRoollGImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoollGImm.TabIndex = 215
        Me.RRoollGImm.TabStop = False
        Me.RRoollGImm.Visible = False
        'bbooPPGGmm
        Me.bbooPPGGmm.ErrorImage = Nothing
        Me.bbooPPGGmm.Image = CType(resources.GetObject("bbooPPGGmm.Image"), System.Drawing.Image)
        Me.bbooPPGGmm.Location = New System.Drawing.Point(5, 10)
        Me.bbooPPGGmm.Name = "bbooPPGGmm"
        Me.bbooPPGGmm.Size = New System.Drawing.Size(102, 90)
        Me.bbooPPGGmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbooPPGGmm.TabIndex = 140
        Me.bbooPPGGmm.TabStop = False
        Me.bbooPPGGmm.Visible = False
        'RRiiwwGIoo
        Me.RRiiwwGIoo.ErrorImage = Nothing
        Me.RRiiwwGIoo.Image = CType(resources.GetObject("RRiiwwGIoo.Image"), System.Drawing.Image)
        Me.RRiiwwGIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiiwwGIoo.Name = "RRiiwwGIoo"
        Me.RRiiwwGIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiiwwGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiiwwGIoo.TabIndex = 195
        Me.RRiiwwGIoo.TabStop = False
        Me.RRiiwwGIoo.Visible = False
        'RRiillIIoo
        Me.RRiillIIoo.ErrorImage = Nothing
        Me.RRiillIIoo.Image = CType(resources.GetObject("RRiillIIoo.Image"), System.Drawing.Image)
        Me.RRiillIIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiillIIoo.Name = "RRiillIIoo"
        Me.RRiillIIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiillIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiillIIoo.TabIndex = 200
        Me.RRiillIIoo.TabStop = False
        Me.RRiillIIoo.Visible = False
        'bboowwGGmm
        Me.bboowwGGmm.ErrorImage = Nothing
        Me.bboowwGGmm.Image = CType(resources.GetObject("bboowwGGmm.Image"), System.Drawing.Image)
        Me.bboowwGGmm.Location = New System.Drawing.Point(5, 10)
        Me.bboowwGGmm.Name = "bboowwGGmm"
        Me.bboowwGGmm.Size = New System.Drawing.Size(102, 90)
        Me.bboowwGGmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboowwGGmm.TabIndex = 207
        Me.bboowwGGmm.TabStop = False
        Me.bboowwGGmm.Visible = False
        'bboowwGImm
        Me.bboowwGImm.ErrorImage = Nothing
        Me.bboowwGImm.Image = CType(resources.GetObject("bboowwGImm.Image"), System.Drawing.Image)
        Me.bboowwGImm.Location = New System.Drawing.Point(5, 10)
        Me.bboowwGImm.Name = "bboowwGImm"
        Me.bboowwGImm.Size = New System.Drawing.Size(102, 90)
        Me.bboowwGImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboowwGImm.TabIndex = 217
        Me.bboowwGImm.TabStop = False
        Me.bboowwGImm.Visible = False
        'RRoollGIoo
        Me.RRoollGIoo.ErrorImage = Nothing
        Me.RRoollGIoo.Image = CType(resources.GetObject("RRoollGIoo.Image"), System.Drawing.Image)
        Me.RRoollGIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRoollGIoo.Name = "RRoollGIoo"
        Me.RRoollGIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRoollGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoollGIoo.TabIndex = 189
        Me.RRoollGIoo.TabStop = False
        Me.RRoollGIoo.Visible = False
        'RRoollGGmm
        Me.RRoollGGmm.ErrorImage = Nothing
        Me.RRoollGGmm.Image = CType(resources.GetObject("RRoollGGmm.Image"), System.Drawing.Image)
        Me.RRoollGGmm.Location = New System.Drawing.Point(5, 10)
        Me.RRoollGGmm.Name = "RRoollGGmm"
        Me.RRoollGGmm.Size = New System.Drawing.Size(102, 90)
        Me.RRoollGGmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoollGGmm.TabIndex = 193
        Me.RRoollGGmm.TabStop = False
        Me.RRoollGGmm.Visible = False
        'bbooPPGIoo
        Me.bbooPPGIoo.ErrorImage = Nothing
        Me.bbooPPGIoo.Image = CType(resources.GetObject("bbooPPGIoo.Image"), System.Drawing.Image)
        Me.bbooPPGIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbooPPGIoo.Name = "bbooPPGIoo"
        Me.bbooPPGIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbooPPGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbooPPGIoo.TabIndex = 211
        Me.bbooPPGIoo.TabStop = False
        Me.bbooPPGIoo.Visible = False
        'bboowwGIoo
        Me.bboowwGIoo.ErrorImage = Nothing
        Me.bboowwGIoo.Image = CType(resources.GetObject("bboowwGIoo.Image"), System.Drawing.Image)
        Me.bboowwGIoo.Location = New System.Drawing.Point(5, 10)
        Me.bboowwGIoo.Name = "bboowwGIoo"
        Me.bboowwGIoo.Size = New System.Drawing.Size(102, 90)
        Me.bboowwGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboowwGIoo.TabIndex = 203
        Me.bboowwGIoo.TabStop = False
        Me.bboowwGIoo.Visible = False
        'bboowwIImm
        Me.bboowwIImm.ErrorImage = Nothing
        Me.bboowwIImm.Image = CType(resources.GetObject("bboowwIImm.Image"), System.Drawing.Image)
        Me.bboowwIImm.Location = New System.Drawing.Point(5, 10)
        Me.bboowwIImm.Name = "bboowwIImm"
        Me.bboowwIImm.Size = New System.Drawing.Size(102, 90)
        Me.bboowwIImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboowwIImm.TabIndex = 205
        Me.bboowwIImm.TabStop = False
        Me.bboowwIImm.Visible = False
        'RRiiPPGIoo
        Me.RRiiPPGIoo.ErrorImage = Nothing
        Me.RRiiPPGIoo.Image = CType(resources.GetObject("RRiiPPGIoo.Image"), System.Drawing.Image)
        Me.RRiiPPGIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiiPPGIoo.Name = "RRiiPPGIoo"
        Me.RRiiPPGIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiiPPGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiiPPGIoo.TabIndex = 196
        Me.RRiiPPGIoo.TabStop = False
        Me.RRiiPPGIoo.Visible = False
        'bboollGImm
        Me.bboollGImm.ErrorImage = Nothing
        Me.bboollGImm.Image = CType(resources.GetObject("bboollGImm.Image"), System.Drawing.Image)
        Me.bboollGImm.Location = New System.Drawing.Point(5, 10)
        Me.bboollGImm.Name = "bboollGImm"
        Me.bboollGImm.Size = New System.Drawing.Size(102, 90)
        Me.bboollGImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboollGImm.TabIndex = 146
        Me.bboollGImm.TabStop = False
        Me.bboollGImm.Visible = False
        'bbiillGIoo
        Me.bbiillGIoo.ErrorImage = Nothing
        Me.bbiillGIoo.Image = CType(resources.GetObject("bbiillGIoo.Image"), System.Drawing.Image)
        Me.bbiillGIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiillGIoo.Name = "bbiillGIoo"
        Me.bbiillGIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiillGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiillGIoo.TabIndex = 135
        Me.bbiillGIoo.TabStop = False
        Me.bbiillGIoo.Visible = False
        'RRooPPGGmm
        Me.RRooPPGGmm.ErrorImage = Nothing
        Me.RRooPPGGmm.Image = CType(resources.GetObject("RRooPPGGmm.Image"), System.Drawing.Image)
        Me.RRooPPGGmm.Location = New System.Drawing.Point(5, 10)
        Me.RRooPPGGmm.Name = "RRooPPGGmm"
        Me.RRooPPGGmm.Size = New System.Drawing.Size(102, 90)
        Me.RRooPPGGmm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRooPPGGmm.TabIndex = 188
        Me.RRooPPGGmm.TabStop = False
        Me.RRooPPGGmm.Visible = False
        'bboollIImm
        Me.bboollIImm.ErrorImage = Nothing
        Me.bboollIImm.Image = CType(resources.GetObject("bboollIImm.Image"), System.Drawing.Image)
        Me.bboollIImm.Location = New System.Drawing.Point(5, 10)
        Me.bboollIImm.Name = "bboollIImm"
        Me.bboollIImm.Size = New System.Drawing.Size(102, 90)
        Me.bboollIImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboollIImm.TabIndex = 213
        Me.bboollIImm.TabStop = False
        Me.bboollIImm.Visible = False
        'RRoowwGGoo
        Me.RRoowwGGoo.ErrorImage = Nothing
        Me.RRoowwGGoo.Image = CType(resources.GetObject("RRoowwGGoo.Image"), System.Drawing.Image)
        Me.RRoowwGGoo.Location = New System.Drawing.Point(5, 10)
        Me.RRoowwGGoo.Name = "RRoowwGGoo"
        Me.RRoowwGGoo.Size = New System.Drawing.Size(102, 90)
        Me.RRoowwGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoowwGGoo.TabIndex = 181
        Me.RRoowwGGoo.TabStop = False
        Me.RRoowwGGoo.Visible = False
        'bbiiwwGIoo
        Me.bbiiwwGIoo.ErrorImage = Nothing
        Me.bbiiwwGIoo.Image = CType(resources.GetObject("bbiiwwGIoo.Image"), System.Drawing.Image)
        Me.bbiiwwGIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiiwwGIoo.Name = "bbiiwwGIoo"
        Me.bbiiwwGIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiiwwGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiiwwGIoo.TabIndex = 154
        Me.bbiiwwGIoo.TabStop = False
        Me.bbiiwwGIoo.Visible = False
        'bbiiPPGGoo
        Me.bbiiPPGGoo.ErrorImage = Nothing
        Me.bbiiPPGGoo.Image = CType(resources.GetObject("bbiiPPGGoo.Image"), System.Drawing.Image)
        Me.bbiiPPGGoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiiPPGGoo.Name = "bbiiPPGGoo"
        Me.bbiiPPGGoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiiPPGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiiPPGGoo.TabIndex = 156
        Me.bbiiPPGGoo.TabStop = False
        Me.bbiiPPGGoo.Visible = False
        'bbiiwwIIoo
        Me.bbiiwwIIoo.ErrorImage = Nothing
        Me.bbiiwwIIoo.Image = CType(resources.GetObject("bbiiwwIIoo.Image"), System.Drawing.Image)
        Me.bbiiwwIIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiiwwIIoo.Name = "bbiiwwIIoo"
        Me.bbiiwwIIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiiwwIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiiwwIIoo.TabIndex = 150
        Me.bbiiwwIIoo.TabStop = False
        Me.bbiiwwIIoo.Visible = False
        'RRooPPIIoo
        Me.RRooPPIIoo.ErrorImage = Nothing
        Me.RRooPPIIoo.Image = CType(resources.GetObject("RRooPPIIoo.Image"), System.Drawing.Image)
        Me.RRooPPIIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRooPPIIoo.Name = "RRooPPIIoo"
        Me.RRooPPIIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRooPPIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRooPPIIoo.TabIndex = 184
        Me.RRooPPIIoo.TabStop = False
        Me.RRooPPIIoo.Visible = False
        'RRooPPGGoo
        Me.RRooPPGGoo.ErrorImage = Nothing
        Me.RRooPPGGoo.Image = CType(resources.GetObject("RRooPPGGoo.Image"), System.Drawing.Image)
        Me.RRooPPGGoo.Location = New System.Drawing.Point(5, 10)
        Me.RRooPPGGoo.Name = "RRooPPGGoo"
        Me.RRooPPGGoo.Size = New System.Drawing.Size(102, 90)
        Me.RRooPPGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRooPPGGoo.TabIndex = 187
        Me.RRooPPGGoo.TabStop = False
        Me.RRooPPGGoo.Visible = False
        'RRoollIImm
        Me.RRoollIImm.ErrorImage = Nothing
        Me.RRoollIImm.Image = CType(resources.GetObject("RRoollIImm.Image"), System.Drawing.Image)
        Me.RRoollIImm.Location = New System.Drawing.Point(5, 10)
        Me.RRoollIImm.Name = "RRoollIImm"
        Me.RRoollIImm.Size = New System.Drawing.Size(102, 90)
        Me.RRoollIImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoollIImm.TabIndex = 191
        Me.RRoollIImm.TabStop = False
        Me.RRoollIImm.Visible = False
        'RRooPPIImm
        Me.RRooPPIImm.ErrorImage = Nothing
        Me.RRooPPIImm.Image = CType(resources.GetObject("RRooPPIImm.Image"), System.Drawing.Image)
        Me.RRooPPIImm.Location = New System.Drawing.Point(5, 10)
        Me.RRooPPIImm.Name = "RRooPPIImm"
        Me.RRooPPIImm.Size = New System.Drawing.Size(102, 90)
        Me.RRooPPIImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRooPPIImm.TabIndex = 182
        Me.RRooPPIImm.TabStop = False
        Me.RRooPPIImm.Visible = False
        'bboollGGoo
        Me.bboollGGoo.ErrorImage = Nothing
        Me.bboollGGoo.Image = CType(resources.GetObject("bboollGGoo.Image"), System.Drawing.Image)
        Me.bboollGGoo.Location = New System.Drawing.Point(5, 10)
        Me.bboollGGoo.Name = "bboollGGoo"
        Me.bboollGGoo.Size = New System.Drawing.Size(102, 90)
        Me.bboollGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboollGGoo.TabIndex = 149
        Me.bboollGGoo.TabStop = False
        Me.bboollGGoo.Visible = False
        'bbiillGGoo
        Me.bbiillGGoo.ErrorImage = Nothing
        Me.bbiillGGoo.Image = CType(resources.GetObject("bbiillGGoo.Image"), System.Drawing.Image)
        Me.bbiillGGoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiillGGoo.Name = "bbiillGGoo"
        Me.bbiillGGoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiillGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiillGGoo.TabIndex = 134
        Me.bbiillGGoo.TabStop = False
        Me.bbiillGGoo.Visible = False
        'RRoollIIoo
        Me.RRoollIIoo.ErrorImage = Nothing
        Me.RRoollIIoo.Image = CType(resources.GetObject("RRoollIIoo.Image"), System.Drawing.Image)
        Me.RRoollIIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRoollIIoo.Name = "RRoollIIoo"
        Me.RRoollIIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRoollIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoollIIoo.TabIndex = 190
        Me.RRoollIIoo.TabStop = False
        Me.RRoollIIoo.Visible = False
        'RRoowwGIoo
        Me.RRoowwGIoo.ErrorImage = Nothing
        Me.RRoowwGIoo.Image = CType(resources.GetObject("RRoowwGIoo.Image"), System.Drawing.Image)
        Me.RRoowwGIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRoowwGIoo.Name = "RRoowwGIoo"
        Me.RRoowwGIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRoowwGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoowwGIoo.TabIndex = 180
        Me.RRoowwGIoo.TabStop = False
        Me.RRoowwGIoo.Visible = False
        'bbooPPGGoo
        Me.bbooPPGGoo.ErrorImage = Nothing
        Me.bbooPPGGoo.Image = CType(resources.GetObject("bbooPPGGoo.Image"), System.Drawing.Image)
        Me.bbooPPGGoo.Location = New System.Drawing.Point(5, 10)
        Me.bbooPPGGoo.Name = "bbooPPGGoo"
        Me.bbooPPGGoo.Size = New System.Drawing.Size(102, 90)
        Me.bbooPPGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbooPPGGoo.TabIndex = 210
        Me.bbooPPGGoo.TabStop = False
        Me.bbooPPGGoo.Visible = False
        'bbiiPPIIoo
        Me.bbiiPPIIoo.ErrorImage = Nothing
        Me.bbiiPPIIoo.Image = CType(resources.GetObject("bbiiPPIIoo.Image"), System.Drawing.Image)
        Me.bbiiPPIIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbiiPPIIoo.Name = "bbiiPPIIoo"
        Me.bbiiPPIIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbiiPPIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbiiPPIIoo.TabIndex = 155
        Me.bbiiPPIIoo.TabStop = False
        Me.bbiiPPIIoo.Visible = False
        'RRiillGIoo
        Me.RRiillGIoo.ErrorImage = Nothing
        Me.RRiillGIoo.Image = CType(resources.GetObject("RRiillGIoo.Image"), System.Drawing.Image)
        Me.RRiillGIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiillGIoo.Name = "RRiillGIoo"
        Me.RRiillGIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiillGIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiillGIoo.TabIndex = 201
        Me.RRiillGIoo.TabStop = False
        Me.RRiillGIoo.Visible = False
        'bboollIIoo
        Me.bboollIIoo.ErrorImage = Nothing
        Me.bboollIIoo.Image = CType(resources.GetObject("bboollIIoo.Image"), System.Drawing.Image)
        Me.bboollIIoo.Location = New System.Drawing.Point(5, 10)
        Me.bboollIIoo.Name = "bboollIIoo"
        Me.bboollIIoo.Size = New System.Drawing.Size(102, 90)
        Me.bboollIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboollIIoo.TabIndex = 145
        Me.bboollIIoo.TabStop = False
        Me.bboollIIoo.Visible = False
        'RRiiPPIIoo
        Me.RRiiPPIIoo.ErrorImage = Nothing
        Me.RRiiPPIIoo.Image = CType(resources.GetObject("RRiiPPIIoo.Image"), System.Drawing.Image)
        Me.RRiiPPIIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiiPPIIoo.Name = "RRiiPPIIoo"
        Me.RRiiPPIIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiiPPIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiiPPIIoo.TabIndex = 198
        Me.RRiiPPIIoo.TabStop = False
        Me.RRiiPPIIoo.Visible = False
        'bboowwIIoo
        Me.bboowwIIoo.ErrorImage = Nothing
        Me.bboowwIIoo.Image = CType(resources.GetObject("bboowwIIoo.Image"), System.Drawing.Image)
        Me.bboowwIIoo.Location = New System.Drawing.Point(5, 10)
        Me.bboowwIIoo.Name = "bboowwIIoo"
        Me.bboowwIIoo.Size = New System.Drawing.Size(102, 90)
        Me.bboowwIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bboowwIIoo.TabIndex = 204
        Me.bboowwIIoo.TabStop = False
        Me.bboowwIIoo.Visible = False
        'RRiillGGoo
        Me.RRiillGGoo.ErrorImage = Nothing
        Me.RRiillGGoo.Image = CType(resources.GetObject("RRiillGGoo.Image"), System.Drawing.Image)
        Me.RRiillGGoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiillGGoo.Name = "RRiillGGoo"
        Me.RRiillGGoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiillGGoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiillGGoo.TabIndex = 202
        Me.RRiillGGoo.TabStop = False
        Me.RRiillGGoo.Visible = False
        'bbooPPIIoo
        Me.bbooPPIIoo.ErrorImage = Nothing
        Me.bbooPPIIoo.Image = CType(resources.GetObject("bbooPPIIoo.Image"), System.Drawing.Image)
        Me.bbooPPIIoo.Location = New System.Drawing.Point(5, 10)
        Me.bbooPPIIoo.Name = "bbooPPIIoo"
        Me.bbooPPIIoo.Size = New System.Drawing.Size(102, 90)
        Me.bbooPPIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbooPPIIoo.TabIndex = 208
        Me.bbooPPIIoo.TabStop = False
        Me.bbooPPIIoo.Visible = False
        'RRiiwwIIoo
        Me.RRiiwwIIoo.ErrorImage = Nothing
        Me.RRiiwwIIoo.Image = CType(resources.GetObject("RRiiwwIIoo.Image"), System.Drawing.Image)
        Me.RRiiwwIIoo.Location = New System.Drawing.Point(5, 10)
        Me.RRiiwwIIoo.Name = "RRiiwwIIoo"
        Me.RRiiwwIIoo.Size = New System.Drawing.Size(102, 90)
        Me.RRiiwwIIoo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRiiwwIIoo.TabIndex = 194
        Me.RRiiwwIIoo.TabStop = False
        Me.RRiiwwIIoo.Visible = False
        'RRoowwGImm
        Me.RRoowwGImm.ErrorImage = Nothing
        Me.RRoowwGImm.Image = CType(resources.GetObject("RRoowwGImm.Image"), System.Drawing.Image)
        Me.RRoowwGImm.Location = New System.Drawing.Point(5, 10)
        Me.RRoowwGImm.Name = "RRoowwGImm"
        Me.RRoowwGImm.Size = New System.Drawing.Size(102, 90)
        Me.RRoowwGImm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RRoowwGImm.TabIndex = 216
        Me.RRoowwGImm.TabStop = False
        Me.RRoowwGImm.Visible = False
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(640, 220)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(67, 20)
        Me.TextBox3.TabIndex = 205
        Me.TextBox3.Visible = False
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(640, 246)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(67, 20)
        Me.TextBox1.TabIndex = 206
        Me.TextBox1.Text = "textbox1"
        Me.TextBox1.Visible = False
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(640, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 18)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Show_data
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(761, 435)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.num)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Show_data"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gouldian Genetic Forecast v3.0"
        CType(Me.RYiiwwGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYiillGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYiiwwIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYiillIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoollGYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYiiPPGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoollGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYiiPPIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoollIYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYiiPPGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoollIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYiillIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYooPPGYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYiillGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYooPPGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoowwIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYooPPIYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoowwIYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYooPPIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoowwGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoowwGYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoowwGYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoowwGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYooPPIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoowwIYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYooPPIYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RYoowwIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYooPPGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYiiPPIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYooPPGYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYiiwwGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoollIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYiiwwIYoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoollIYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoollGYmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bYoollGYoo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        CType(Me.bboowwGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiiPPGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoollGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiillIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboollGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbooPPIImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbooPPGImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoowwIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoowwGGmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiiPPGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRooPPGImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRooPPGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiiwwGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboollGGmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoowwIImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiiwwGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoollGImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbooPPGGmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiiwwGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiillIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboowwGGmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboowwGImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoollGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoollGGmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbooPPGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboowwGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboowwIImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiiPPGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboollGImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiillGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRooPPGGmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboollIImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoowwGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiiwwGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiiPPGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiiwwIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRooPPIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRooPPGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoollIImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRooPPIImm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboollGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiillGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoollIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoowwGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbooPPGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbiiPPIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiillGIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboollIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiiPPIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bboowwIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiillGGoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bbooPPIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRiiwwIIoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RRoowwGImm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
