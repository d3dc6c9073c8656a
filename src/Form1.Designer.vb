Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripDropDownButton
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowKeyboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.lbl65 = New System.Windows.Forms.Label
        Me.lblU65 = New System.Windows.Forms.Label
        Me.PictureBox64 = New System.Windows.Forms.PictureBox
        Me.PictureBox68 = New System.Windows.Forms.PictureBox
        Me.PictureBox80 = New System.Windows.Forms.PictureBox
        Me.PictureBox82 = New System.Windows.Forms.PictureBox
        Me.PictureBox83 = New System.Windows.Forms.PictureBox
        Me.PictureBox88 = New System.Windows.Forms.PictureBox
        Me.PictureBox93 = New System.Windows.Forms.PictureBox
        Me.PictureBox94 = New System.Windows.Forms.PictureBox
        Me.PictureBox95 = New System.Windows.Forms.PictureBox
        Me.PictureBox97 = New System.Windows.Forms.PictureBox
        Me.PictureBox66 = New System.Windows.Forms.PictureBox
        Me.PictureBox67 = New System.Windows.Forms.PictureBox
        Me.PictureBox69 = New System.Windows.Forms.PictureBox
        Me.PictureBox70 = New System.Windows.Forms.PictureBox
        Me.PictureBox71 = New System.Windows.Forms.PictureBox
        Me.pic77 = New System.Windows.Forms.PictureBox
        Me.pic78 = New System.Windows.Forms.PictureBox
        Me.pic66 = New System.Windows.Forms.PictureBox
        Me.pic86 = New System.Windows.Forms.PictureBox
        Me.pic67 = New System.Windows.Forms.PictureBox
        Me.pic88 = New System.Windows.Forms.PictureBox
        Me.pic90 = New System.Windows.Forms.PictureBox
        Me.PictureBox79 = New System.Windows.Forms.PictureBox
        Me.PictureBox81 = New System.Windows.Forms.PictureBox
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.PictureBox53 = New System.Windows.Forms.PictureBox
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.pic76 = New System.Windows.Forms.PictureBox
        Me.pic75 = New System.Windows.Forms.PictureBox
        Me.pic74 = New System.Windows.Forms.PictureBox
        Me.pic72 = New System.Windows.Forms.PictureBox
        Me.pic71 = New System.Windows.Forms.PictureBox
        Me.pic70 = New System.Windows.Forms.PictureBox
        Me.pic68 = New System.Windows.Forms.PictureBox
        Me.pic83 = New System.Windows.Forms.PictureBox
        Me.pic65 = New System.Windows.Forms.PictureBox
        Me.PictureBox65 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.pic80 = New System.Windows.Forms.PictureBox
        Me.pic79 = New System.Windows.Forms.PictureBox
        Me.pic73 = New System.Windows.Forms.PictureBox
        Me.pic85 = New System.Windows.Forms.PictureBox
        Me.pic89 = New System.Windows.Forms.PictureBox
        Me.pic84 = New System.Windows.Forms.PictureBox
        Me.pic82 = New System.Windows.Forms.PictureBox
        Me.pic69 = New System.Windows.Forms.PictureBox
        Me.pic87 = New System.Windows.Forms.PictureBox
        Me.pic81 = New System.Windows.Forms.PictureBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.lblC65 = New System.Windows.Forms.Label
        Me.lblC83 = New System.Windows.Forms.Label
        Me.lblU83 = New System.Windows.Forms.Label
        Me.lbl83 = New System.Windows.Forms.Label
        Me.lblC68 = New System.Windows.Forms.Label
        Me.lblU68 = New System.Windows.Forms.Label
        Me.lbl68 = New System.Windows.Forms.Label
        Me.lblC70 = New System.Windows.Forms.Label
        Me.lblU70 = New System.Windows.Forms.Label
        Me.lbl70 = New System.Windows.Forms.Label
        Me.lblC71 = New System.Windows.Forms.Label
        Me.lblU71 = New System.Windows.Forms.Label
        Me.lbl71 = New System.Windows.Forms.Label
        Me.lblC72 = New System.Windows.Forms.Label
        Me.lblU72 = New System.Windows.Forms.Label
        Me.lbl72 = New System.Windows.Forms.Label
        Me.lblC74 = New System.Windows.Forms.Label
        Me.lblU74 = New System.Windows.Forms.Label
        Me.lbl74 = New System.Windows.Forms.Label
        Me.lblC75 = New System.Windows.Forms.Label
        Me.lblU75 = New System.Windows.Forms.Label
        Me.lbl75 = New System.Windows.Forms.Label
        Me.lblC76 = New System.Windows.Forms.Label
        Me.lblU76 = New System.Windows.Forms.Label
        Me.lbl76 = New System.Windows.Forms.Label
        Me.lblC90 = New System.Windows.Forms.Label
        Me.lblU90 = New System.Windows.Forms.Label
        Me.lbl90 = New System.Windows.Forms.Label
        Me.lblC88 = New System.Windows.Forms.Label
        Me.lblU88 = New System.Windows.Forms.Label
        Me.lbl88 = New System.Windows.Forms.Label
        Me.lblC67 = New System.Windows.Forms.Label
        Me.lblU67 = New System.Windows.Forms.Label
        Me.lbl67 = New System.Windows.Forms.Label
        Me.lblC86 = New System.Windows.Forms.Label
        Me.lblU86 = New System.Windows.Forms.Label
        Me.lbl86 = New System.Windows.Forms.Label
        Me.lblC66 = New System.Windows.Forms.Label
        Me.lblU66 = New System.Windows.Forms.Label
        Me.lbl66 = New System.Windows.Forms.Label
        Me.lblC78 = New System.Windows.Forms.Label
        Me.lblU78 = New System.Windows.Forms.Label
        Me.lbl78 = New System.Windows.Forms.Label
        Me.lblC77 = New System.Windows.Forms.Label
        Me.lblU77 = New System.Windows.Forms.Label
        Me.lbl77 = New System.Windows.Forms.Label
        Me.lblC81 = New System.Windows.Forms.Label
        Me.lblU81 = New System.Windows.Forms.Label
        Me.lbl81 = New System.Windows.Forms.Label
        Me.lblC87 = New System.Windows.Forms.Label
        Me.lblU87 = New System.Windows.Forms.Label
        Me.lbl87 = New System.Windows.Forms.Label
        Me.lblC69 = New System.Windows.Forms.Label
        Me.lblU69 = New System.Windows.Forms.Label
        Me.lbl69 = New System.Windows.Forms.Label
        Me.lblC82 = New System.Windows.Forms.Label
        Me.lblU82 = New System.Windows.Forms.Label
        Me.lbl82 = New System.Windows.Forms.Label
        Me.lblC84 = New System.Windows.Forms.Label
        Me.lblU84 = New System.Windows.Forms.Label
        Me.lbl84 = New System.Windows.Forms.Label
        Me.lblC89 = New System.Windows.Forms.Label
        Me.lblU89 = New System.Windows.Forms.Label
        Me.lbl89 = New System.Windows.Forms.Label
        Me.lblC85 = New System.Windows.Forms.Label
        Me.lblU85 = New System.Windows.Forms.Label
        Me.lbl85 = New System.Windows.Forms.Label
        Me.lblC73 = New System.Windows.Forms.Label
        Me.lblU73 = New System.Windows.Forms.Label
        Me.lbl73 = New System.Windows.Forms.Label
        Me.lblC79 = New System.Windows.Forms.Label
        Me.lblU79 = New System.Windows.Forms.Label
        Me.lbl79 = New System.Windows.Forms.Label
        Me.lblC80 = New System.Windows.Forms.Label
        Me.lblU80 = New System.Windows.Forms.Label
        Me.lbl80 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl0 = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 36)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RichTextBox1.Size = New System.Drawing.Size(633, 474)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.ZoomFactor = 3.0!
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripButton5, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(642, 27)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(45, 24)
        Me.ToolStripDropDownButton1.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(108, 24)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(108, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.ShowKeyboardToolStripMenuItem})
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(48, 24)
        Me.ToolStripButton5.Text = "Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(182, 24)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(182, 24)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ShowKeyboardToolStripMenuItem
        '
        Me.ShowKeyboardToolStripMenuItem.Name = "ShowKeyboardToolStripMenuItem"
        Me.ShowKeyboardToolStripMenuItem.Size = New System.Drawing.Size(182, 24)
        Me.ShowKeyboardToolStripMenuItem.Text = "Show Keyboard"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(58, 24)
        Me.ToolStripButton2.Text = "Enable"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton3.Text = "+"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton4.Text = "-"
        '
        'lbl65
        '
        Me.lbl65.AutoSize = True
        Me.lbl65.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl65.ForeColor = System.Drawing.Color.White
        Me.lbl65.Location = New System.Drawing.Point(95, 675)
        Me.lbl65.Name = "lbl65"
        Me.lbl65.Size = New System.Drawing.Size(17, 18)
        Me.lbl65.TabIndex = 117
        Me.lbl65.Text = "A"
        '
        'lblU65
        '
        Me.lblU65.AutoSize = True
        Me.lblU65.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU65.ForeColor = System.Drawing.Color.White
        Me.lblU65.Location = New System.Drawing.Point(111, 664)
        Me.lblU65.Name = "lblU65"
        Me.lblU65.Size = New System.Drawing.Size(14, 13)
        Me.lblU65.TabIndex = 118
        Me.lblU65.Text = "A"
        '
        'PictureBox64
        '
        Me.PictureBox64.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox64.Location = New System.Drawing.Point(581, 740)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox64.TabIndex = 114
        Me.PictureBox64.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox68.Location = New System.Drawing.Point(539, 740)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox68.TabIndex = 113
        Me.PictureBox68.TabStop = False
        '
        'PictureBox80
        '
        Me.PictureBox80.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox80.Location = New System.Drawing.Point(498, 740)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox80.TabIndex = 112
        Me.PictureBox80.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox82.Location = New System.Drawing.Point(457, 740)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox82.TabIndex = 111
        Me.PictureBox82.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox83.Location = New System.Drawing.Point(415, 740)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox83.TabIndex = 110
        Me.PictureBox83.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BackgroundImage = My.Resources.Resources.Keyboard_Button_Space
        Me.PictureBox88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox88.Location = New System.Drawing.Point(211, 741)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(205, 40)
        Me.PictureBox88.TabIndex = 94
        Me.PictureBox88.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox93.Location = New System.Drawing.Point(169, 741)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox93.TabIndex = 89
        Me.PictureBox93.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox94.Location = New System.Drawing.Point(127, 741)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox94.TabIndex = 88
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox95.Location = New System.Drawing.Point(86, 741)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox95.TabIndex = 87
        Me.PictureBox95.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox97.Location = New System.Drawing.Point(4, 741)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(83, 40)
        Me.PictureBox97.TabIndex = 85
        Me.PictureBox97.TabStop = False
        '
        'PictureBox66
        '
        Me.PictureBox66.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox66.Location = New System.Drawing.Point(583, 700)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox66.TabIndex = 84
        Me.PictureBox66.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox67.Location = New System.Drawing.Point(519, 700)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(65, 40)
        Me.PictureBox67.TabIndex = 83
        Me.PictureBox67.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox69.Location = New System.Drawing.Point(477, 700)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox69.TabIndex = 81
        Me.PictureBox69.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox70.Location = New System.Drawing.Point(436, 700)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox70.TabIndex = 80
        Me.PictureBox70.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox71.Location = New System.Drawing.Point(395, 700)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox71.TabIndex = 79
        Me.PictureBox71.TabStop = False
        '
        'pic77
        '
        Me.pic77.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic77.Location = New System.Drawing.Point(353, 700)
        Me.pic77.Name = "pic77"
        Me.pic77.Size = New System.Drawing.Size(42, 40)
        Me.pic77.TabIndex = 78
        Me.pic77.TabStop = False
        '
        'pic78
        '
        Me.pic78.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic78.Location = New System.Drawing.Point(311, 700)
        Me.pic78.Name = "pic78"
        Me.pic78.Size = New System.Drawing.Size(42, 40)
        Me.pic78.TabIndex = 77
        Me.pic78.TabStop = False
        '
        'pic66
        '
        Me.pic66.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic66.Location = New System.Drawing.Point(270, 700)
        Me.pic66.Name = "pic66"
        Me.pic66.Size = New System.Drawing.Size(42, 40)
        Me.pic66.TabIndex = 76
        Me.pic66.TabStop = False
        '
        'pic86
        '
        Me.pic86.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic86.Location = New System.Drawing.Point(229, 700)
        Me.pic86.Name = "pic86"
        Me.pic86.Size = New System.Drawing.Size(42, 40)
        Me.pic86.TabIndex = 75
        Me.pic86.TabStop = False
        '
        'pic67
        '
        Me.pic67.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic67.Location = New System.Drawing.Point(187, 700)
        Me.pic67.Name = "pic67"
        Me.pic67.Size = New System.Drawing.Size(42, 40)
        Me.pic67.TabIndex = 74
        Me.pic67.TabStop = False
        '
        'pic88
        '
        Me.pic88.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic88.Location = New System.Drawing.Point(145, 700)
        Me.pic88.Name = "pic88"
        Me.pic88.Size = New System.Drawing.Size(42, 40)
        Me.pic88.TabIndex = 73
        Me.pic88.TabStop = False
        '
        'pic90
        '
        Me.pic90.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic90.Location = New System.Drawing.Point(103, 700)
        Me.pic90.Name = "pic90"
        Me.pic90.Size = New System.Drawing.Size(42, 40)
        Me.pic90.TabIndex = 72
        Me.pic90.TabStop = False
        '
        'PictureBox79
        '
        Me.PictureBox79.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox79.Location = New System.Drawing.Point(62, 700)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox79.TabIndex = 71
        Me.PictureBox79.TabStop = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox81.Location = New System.Drawing.Point(4, 700)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(58, 40)
        Me.PictureBox81.TabIndex = 69
        Me.PictureBox81.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox52.Location = New System.Drawing.Point(545, 659)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox52.TabIndex = 66
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox53.Location = New System.Drawing.Point(504, 659)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox53.TabIndex = 65
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox54.Location = New System.Drawing.Point(463, 659)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox54.TabIndex = 64
        Me.PictureBox54.TabStop = False
        '
        'pic76
        '
        Me.pic76.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic76.Location = New System.Drawing.Point(422, 659)
        Me.pic76.Name = "pic76"
        Me.pic76.Size = New System.Drawing.Size(42, 40)
        Me.pic76.TabIndex = 63
        Me.pic76.TabStop = False
        '
        'pic75
        '
        Me.pic75.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic75.Location = New System.Drawing.Point(380, 659)
        Me.pic75.Name = "pic75"
        Me.pic75.Size = New System.Drawing.Size(42, 40)
        Me.pic75.TabIndex = 62
        Me.pic75.TabStop = False
        '
        'pic74
        '
        Me.pic74.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic74.Location = New System.Drawing.Point(338, 659)
        Me.pic74.Name = "pic74"
        Me.pic74.Size = New System.Drawing.Size(42, 40)
        Me.pic74.TabIndex = 61
        Me.pic74.TabStop = False
        '
        'pic72
        '
        Me.pic72.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic72.Location = New System.Drawing.Point(297, 659)
        Me.pic72.Name = "pic72"
        Me.pic72.Size = New System.Drawing.Size(42, 40)
        Me.pic72.TabIndex = 60
        Me.pic72.TabStop = False
        '
        'pic71
        '
        Me.pic71.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic71.Location = New System.Drawing.Point(256, 659)
        Me.pic71.Name = "pic71"
        Me.pic71.Size = New System.Drawing.Size(42, 40)
        Me.pic71.TabIndex = 59
        Me.pic71.TabStop = False
        '
        'pic70
        '
        Me.pic70.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic70.Location = New System.Drawing.Point(214, 659)
        Me.pic70.Name = "pic70"
        Me.pic70.Size = New System.Drawing.Size(42, 40)
        Me.pic70.TabIndex = 58
        Me.pic70.TabStop = False
        '
        'pic68
        '
        Me.pic68.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic68.Location = New System.Drawing.Point(172, 659)
        Me.pic68.Name = "pic68"
        Me.pic68.Size = New System.Drawing.Size(42, 40)
        Me.pic68.TabIndex = 57
        Me.pic68.TabStop = False
        '
        'pic83
        '
        Me.pic83.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic83.Location = New System.Drawing.Point(130, 659)
        Me.pic83.Name = "pic83"
        Me.pic83.Size = New System.Drawing.Size(42, 40)
        Me.pic83.TabIndex = 56
        Me.pic83.TabStop = False
        '
        'pic65
        '
        Me.pic65.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic65.Location = New System.Drawing.Point(89, 659)
        Me.pic65.Name = "pic65"
        Me.pic65.Size = New System.Drawing.Size(42, 40)
        Me.pic65.TabIndex = 55
        Me.pic65.TabStop = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox65.Location = New System.Drawing.Point(4, 659)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(84, 40)
        Me.PictureBox65.TabIndex = 53
        Me.PictureBox65.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.Location = New System.Drawing.Point(520, 619)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox36.TabIndex = 50
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox37.Location = New System.Drawing.Point(479, 619)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox37.TabIndex = 49
        Me.PictureBox37.TabStop = False
        '
        'pic80
        '
        Me.pic80.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic80.Location = New System.Drawing.Point(438, 619)
        Me.pic80.Name = "pic80"
        Me.pic80.Size = New System.Drawing.Size(42, 40)
        Me.pic80.TabIndex = 48
        Me.pic80.TabStop = False
        '
        'pic79
        '
        Me.pic79.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic79.Location = New System.Drawing.Point(397, 619)
        Me.pic79.Name = "pic79"
        Me.pic79.Size = New System.Drawing.Size(42, 40)
        Me.pic79.TabIndex = 47
        Me.pic79.TabStop = False
        '
        'pic73
        '
        Me.pic73.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic73.Location = New System.Drawing.Point(355, 619)
        Me.pic73.Name = "pic73"
        Me.pic73.Size = New System.Drawing.Size(42, 40)
        Me.pic73.TabIndex = 46
        Me.pic73.TabStop = False
        '
        'pic85
        '
        Me.pic85.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic85.Location = New System.Drawing.Point(313, 619)
        Me.pic85.Name = "pic85"
        Me.pic85.Size = New System.Drawing.Size(42, 40)
        Me.pic85.TabIndex = 45
        Me.pic85.TabStop = False
        '
        'pic89
        '
        Me.pic89.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic89.Location = New System.Drawing.Point(272, 619)
        Me.pic89.Name = "pic89"
        Me.pic89.Size = New System.Drawing.Size(42, 40)
        Me.pic89.TabIndex = 44
        Me.pic89.TabStop = False
        '
        'pic84
        '
        Me.pic84.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic84.Location = New System.Drawing.Point(231, 619)
        Me.pic84.Name = "pic84"
        Me.pic84.Size = New System.Drawing.Size(42, 40)
        Me.pic84.TabIndex = 43
        Me.pic84.TabStop = False
        '
        'pic82
        '
        Me.pic82.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic82.Location = New System.Drawing.Point(189, 619)
        Me.pic82.Name = "pic82"
        Me.pic82.Size = New System.Drawing.Size(42, 40)
        Me.pic82.TabIndex = 42
        Me.pic82.TabStop = False
        '
        'pic69
        '
        Me.pic69.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic69.Location = New System.Drawing.Point(147, 619)
        Me.pic69.Name = "pic69"
        Me.pic69.Size = New System.Drawing.Size(42, 40)
        Me.pic69.TabIndex = 41
        Me.pic69.TabStop = False
        '
        'pic87
        '
        Me.pic87.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic87.Location = New System.Drawing.Point(105, 619)
        Me.pic87.Name = "pic87"
        Me.pic87.Size = New System.Drawing.Size(42, 40)
        Me.pic87.TabIndex = 40
        Me.pic87.TabStop = False
        '
        'pic81
        '
        Me.pic81.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.pic81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic81.Location = New System.Drawing.Point(64, 619)
        Me.pic81.Name = "pic81"
        Me.pic81.Size = New System.Drawing.Size(42, 40)
        Me.pic81.TabIndex = 39
        Me.pic81.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox49.Location = New System.Drawing.Point(3, 619)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(61, 40)
        Me.PictureBox49.TabIndex = 37
        Me.PictureBox49.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(546, 577)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(79, 40)
        Me.PictureBox19.TabIndex = 35
        Me.PictureBox19.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(503, 577)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox21.TabIndex = 33
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(462, 577)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox22.TabIndex = 32
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(421, 577)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox23.TabIndex = 31
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(379, 577)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox24.TabIndex = 30
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(337, 577)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox25.TabIndex = 29
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Location = New System.Drawing.Point(296, 577)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox26.TabIndex = 28
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(255, 577)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox27.TabIndex = 27
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(213, 577)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox28.TabIndex = 26
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Location = New System.Drawing.Point(171, 577)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox29.TabIndex = 25
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Location = New System.Drawing.Point(129, 577)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox30.TabIndex = 24
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox31.Location = New System.Drawing.Point(88, 577)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox31.TabIndex = 23
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Location = New System.Drawing.Point(46, 577)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox32.TabIndex = 22
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImage = My.Resources.Resources.Keyboard_Button
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Location = New System.Drawing.Point(3, 577)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(42, 40)
        Me.PictureBox33.TabIndex = 21
        Me.PictureBox33.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImage = My.Resources.Resources.Keyboard_Button_Enter
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.Location = New System.Drawing.Point(563, 619)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(62, 81)
        Me.PictureBox35.TabIndex = 102
        Me.PictureBox35.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImage = My.Resources.Resources.black
        Me.PictureBox48.Location = New System.Drawing.Point(3, 516)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(633, 275)
        Me.PictureBox48.TabIndex = 103
        Me.PictureBox48.TabStop = False
        '
        'lblC65
        '
        Me.lblC65.AutoSize = True
        Me.lblC65.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC65.ForeColor = System.Drawing.Color.White
        Me.lblC65.Location = New System.Drawing.Point(95, 664)
        Me.lblC65.Name = "lblC65"
        Me.lblC65.Size = New System.Drawing.Size(14, 13)
        Me.lblC65.TabIndex = 119
        Me.lblC65.Text = "A"
        '
        'lblC83
        '
        Me.lblC83.AutoSize = True
        Me.lblC83.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC83.ForeColor = System.Drawing.Color.White
        Me.lblC83.Location = New System.Drawing.Point(137, 664)
        Me.lblC83.Name = "lblC83"
        Me.lblC83.Size = New System.Drawing.Size(14, 13)
        Me.lblC83.TabIndex = 122
        Me.lblC83.Text = "A"
        '
        'lblU83
        '
        Me.lblU83.AutoSize = True
        Me.lblU83.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU83.ForeColor = System.Drawing.Color.White
        Me.lblU83.Location = New System.Drawing.Point(153, 664)
        Me.lblU83.Name = "lblU83"
        Me.lblU83.Size = New System.Drawing.Size(14, 13)
        Me.lblU83.TabIndex = 121
        Me.lblU83.Text = "A"
        '
        'lbl83
        '
        Me.lbl83.AutoSize = True
        Me.lbl83.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl83.ForeColor = System.Drawing.Color.White
        Me.lbl83.Location = New System.Drawing.Point(137, 675)
        Me.lbl83.Name = "lbl83"
        Me.lbl83.Size = New System.Drawing.Size(17, 18)
        Me.lbl83.TabIndex = 120
        Me.lbl83.Text = "A"
        '
        'lblC68
        '
        Me.lblC68.AutoSize = True
        Me.lblC68.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC68.ForeColor = System.Drawing.Color.White
        Me.lblC68.Location = New System.Drawing.Point(178, 664)
        Me.lblC68.Name = "lblC68"
        Me.lblC68.Size = New System.Drawing.Size(14, 13)
        Me.lblC68.TabIndex = 125
        Me.lblC68.Text = "A"
        '
        'lblU68
        '
        Me.lblU68.AutoSize = True
        Me.lblU68.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU68.ForeColor = System.Drawing.Color.White
        Me.lblU68.Location = New System.Drawing.Point(194, 664)
        Me.lblU68.Name = "lblU68"
        Me.lblU68.Size = New System.Drawing.Size(14, 13)
        Me.lblU68.TabIndex = 124
        Me.lblU68.Text = "A"
        '
        'lbl68
        '
        Me.lbl68.AutoSize = True
        Me.lbl68.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl68.ForeColor = System.Drawing.Color.White
        Me.lbl68.Location = New System.Drawing.Point(178, 675)
        Me.lbl68.Name = "lbl68"
        Me.lbl68.Size = New System.Drawing.Size(17, 18)
        Me.lbl68.TabIndex = 123
        Me.lbl68.Text = "A"
        '
        'lblC70
        '
        Me.lblC70.AutoSize = True
        Me.lblC70.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC70.ForeColor = System.Drawing.Color.White
        Me.lblC70.Location = New System.Drawing.Point(220, 664)
        Me.lblC70.Name = "lblC70"
        Me.lblC70.Size = New System.Drawing.Size(14, 13)
        Me.lblC70.TabIndex = 128
        Me.lblC70.Text = "A"
        '
        'lblU70
        '
        Me.lblU70.AutoSize = True
        Me.lblU70.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU70.ForeColor = System.Drawing.Color.White
        Me.lblU70.Location = New System.Drawing.Point(236, 664)
        Me.lblU70.Name = "lblU70"
        Me.lblU70.Size = New System.Drawing.Size(14, 13)
        Me.lblU70.TabIndex = 127
        Me.lblU70.Text = "A"
        '
        'lbl70
        '
        Me.lbl70.AutoSize = True
        Me.lbl70.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70.ForeColor = System.Drawing.Color.White
        Me.lbl70.Location = New System.Drawing.Point(220, 675)
        Me.lbl70.Name = "lbl70"
        Me.lbl70.Size = New System.Drawing.Size(17, 18)
        Me.lbl70.TabIndex = 126
        Me.lbl70.Text = "A"
        '
        'lblC71
        '
        Me.lblC71.AutoSize = True
        Me.lblC71.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC71.ForeColor = System.Drawing.Color.White
        Me.lblC71.Location = New System.Drawing.Point(262, 664)
        Me.lblC71.Name = "lblC71"
        Me.lblC71.Size = New System.Drawing.Size(14, 13)
        Me.lblC71.TabIndex = 131
        Me.lblC71.Text = "A"
        '
        'lblU71
        '
        Me.lblU71.AutoSize = True
        Me.lblU71.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU71.ForeColor = System.Drawing.Color.White
        Me.lblU71.Location = New System.Drawing.Point(278, 664)
        Me.lblU71.Name = "lblU71"
        Me.lblU71.Size = New System.Drawing.Size(14, 13)
        Me.lblU71.TabIndex = 130
        Me.lblU71.Text = "A"
        '
        'lbl71
        '
        Me.lbl71.AutoSize = True
        Me.lbl71.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl71.ForeColor = System.Drawing.Color.White
        Me.lbl71.Location = New System.Drawing.Point(262, 675)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(17, 18)
        Me.lbl71.TabIndex = 129
        Me.lbl71.Text = "A"
        '
        'lblC72
        '
        Me.lblC72.AutoSize = True
        Me.lblC72.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC72.ForeColor = System.Drawing.Color.White
        Me.lblC72.Location = New System.Drawing.Point(304, 664)
        Me.lblC72.Name = "lblC72"
        Me.lblC72.Size = New System.Drawing.Size(14, 13)
        Me.lblC72.TabIndex = 134
        Me.lblC72.Text = "A"
        '
        'lblU72
        '
        Me.lblU72.AutoSize = True
        Me.lblU72.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU72.ForeColor = System.Drawing.Color.White
        Me.lblU72.Location = New System.Drawing.Point(320, 664)
        Me.lblU72.Name = "lblU72"
        Me.lblU72.Size = New System.Drawing.Size(14, 13)
        Me.lblU72.TabIndex = 133
        Me.lblU72.Text = "A"
        '
        'lbl72
        '
        Me.lbl72.AutoSize = True
        Me.lbl72.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl72.ForeColor = System.Drawing.Color.White
        Me.lbl72.Location = New System.Drawing.Point(304, 675)
        Me.lbl72.Name = "lbl72"
        Me.lbl72.Size = New System.Drawing.Size(17, 18)
        Me.lbl72.TabIndex = 132
        Me.lbl72.Text = "A"
        '
        'lblC74
        '
        Me.lblC74.AutoSize = True
        Me.lblC74.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC74.ForeColor = System.Drawing.Color.White
        Me.lblC74.Location = New System.Drawing.Point(343, 664)
        Me.lblC74.Name = "lblC74"
        Me.lblC74.Size = New System.Drawing.Size(14, 13)
        Me.lblC74.TabIndex = 137
        Me.lblC74.Text = "A"
        '
        'lblU74
        '
        Me.lblU74.AutoSize = True
        Me.lblU74.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU74.ForeColor = System.Drawing.Color.White
        Me.lblU74.Location = New System.Drawing.Point(359, 664)
        Me.lblU74.Name = "lblU74"
        Me.lblU74.Size = New System.Drawing.Size(14, 13)
        Me.lblU74.TabIndex = 136
        Me.lblU74.Text = "A"
        '
        'lbl74
        '
        Me.lbl74.AutoSize = True
        Me.lbl74.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl74.ForeColor = System.Drawing.Color.White
        Me.lbl74.Location = New System.Drawing.Point(343, 675)
        Me.lbl74.Name = "lbl74"
        Me.lbl74.Size = New System.Drawing.Size(17, 18)
        Me.lbl74.TabIndex = 135
        Me.lbl74.Text = "A"
        '
        'lblC75
        '
        Me.lblC75.AutoSize = True
        Me.lblC75.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC75.ForeColor = System.Drawing.Color.White
        Me.lblC75.Location = New System.Drawing.Point(386, 664)
        Me.lblC75.Name = "lblC75"
        Me.lblC75.Size = New System.Drawing.Size(14, 13)
        Me.lblC75.TabIndex = 140
        Me.lblC75.Text = "A"
        '
        'lblU75
        '
        Me.lblU75.AutoSize = True
        Me.lblU75.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU75.ForeColor = System.Drawing.Color.White
        Me.lblU75.Location = New System.Drawing.Point(402, 664)
        Me.lblU75.Name = "lblU75"
        Me.lblU75.Size = New System.Drawing.Size(14, 13)
        Me.lblU75.TabIndex = 139
        Me.lblU75.Text = "A"
        '
        'lbl75
        '
        Me.lbl75.AutoSize = True
        Me.lbl75.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl75.ForeColor = System.Drawing.Color.White
        Me.lbl75.Location = New System.Drawing.Point(386, 675)
        Me.lbl75.Name = "lbl75"
        Me.lbl75.Size = New System.Drawing.Size(17, 18)
        Me.lbl75.TabIndex = 138
        Me.lbl75.Text = "A"
        '
        'lblC76
        '
        Me.lblC76.AutoSize = True
        Me.lblC76.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC76.ForeColor = System.Drawing.Color.White
        Me.lblC76.Location = New System.Drawing.Point(428, 664)
        Me.lblC76.Name = "lblC76"
        Me.lblC76.Size = New System.Drawing.Size(14, 13)
        Me.lblC76.TabIndex = 143
        Me.lblC76.Text = "A"
        '
        'lblU76
        '
        Me.lblU76.AutoSize = True
        Me.lblU76.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU76.ForeColor = System.Drawing.Color.White
        Me.lblU76.Location = New System.Drawing.Point(444, 664)
        Me.lblU76.Name = "lblU76"
        Me.lblU76.Size = New System.Drawing.Size(14, 13)
        Me.lblU76.TabIndex = 142
        Me.lblU76.Text = "A"
        '
        'lbl76
        '
        Me.lbl76.AutoSize = True
        Me.lbl76.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl76.ForeColor = System.Drawing.Color.White
        Me.lbl76.Location = New System.Drawing.Point(428, 675)
        Me.lbl76.Name = "lbl76"
        Me.lbl76.Size = New System.Drawing.Size(17, 18)
        Me.lbl76.TabIndex = 141
        Me.lbl76.Text = "A"
        '
        'lblC90
        '
        Me.lblC90.AutoSize = True
        Me.lblC90.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC90.ForeColor = System.Drawing.Color.White
        Me.lblC90.Location = New System.Drawing.Point(108, 706)
        Me.lblC90.Name = "lblC90"
        Me.lblC90.Size = New System.Drawing.Size(14, 13)
        Me.lblC90.TabIndex = 146
        Me.lblC90.Text = "A"
        '
        'lblU90
        '
        Me.lblU90.AutoSize = True
        Me.lblU90.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU90.ForeColor = System.Drawing.Color.White
        Me.lblU90.Location = New System.Drawing.Point(124, 706)
        Me.lblU90.Name = "lblU90"
        Me.lblU90.Size = New System.Drawing.Size(14, 13)
        Me.lblU90.TabIndex = 145
        Me.lblU90.Text = "A"
        '
        'lbl90
        '
        Me.lbl90.AutoSize = True
        Me.lbl90.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90.ForeColor = System.Drawing.Color.White
        Me.lbl90.Location = New System.Drawing.Point(108, 717)
        Me.lbl90.Name = "lbl90"
        Me.lbl90.Size = New System.Drawing.Size(17, 18)
        Me.lbl90.TabIndex = 144
        Me.lbl90.Text = "A"
        '
        'lblC88
        '
        Me.lblC88.AutoSize = True
        Me.lblC88.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC88.ForeColor = System.Drawing.Color.White
        Me.lblC88.Location = New System.Drawing.Point(150, 706)
        Me.lblC88.Name = "lblC88"
        Me.lblC88.Size = New System.Drawing.Size(14, 13)
        Me.lblC88.TabIndex = 149
        Me.lblC88.Text = "A"
        '
        'lblU88
        '
        Me.lblU88.AutoSize = True
        Me.lblU88.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU88.ForeColor = System.Drawing.Color.White
        Me.lblU88.Location = New System.Drawing.Point(166, 706)
        Me.lblU88.Name = "lblU88"
        Me.lblU88.Size = New System.Drawing.Size(14, 13)
        Me.lblU88.TabIndex = 148
        Me.lblU88.Text = "A"
        '
        'lbl88
        '
        Me.lbl88.AutoSize = True
        Me.lbl88.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl88.ForeColor = System.Drawing.Color.White
        Me.lbl88.Location = New System.Drawing.Point(150, 717)
        Me.lbl88.Name = "lbl88"
        Me.lbl88.Size = New System.Drawing.Size(17, 18)
        Me.lbl88.TabIndex = 147
        Me.lbl88.Text = "A"
        '
        'lblC67
        '
        Me.lblC67.AutoSize = True
        Me.lblC67.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC67.ForeColor = System.Drawing.Color.White
        Me.lblC67.Location = New System.Drawing.Point(191, 706)
        Me.lblC67.Name = "lblC67"
        Me.lblC67.Size = New System.Drawing.Size(14, 13)
        Me.lblC67.TabIndex = 152
        Me.lblC67.Text = "A"
        '
        'lblU67
        '
        Me.lblU67.AutoSize = True
        Me.lblU67.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU67.ForeColor = System.Drawing.Color.White
        Me.lblU67.Location = New System.Drawing.Point(207, 706)
        Me.lblU67.Name = "lblU67"
        Me.lblU67.Size = New System.Drawing.Size(14, 13)
        Me.lblU67.TabIndex = 151
        Me.lblU67.Text = "A"
        '
        'lbl67
        '
        Me.lbl67.AutoSize = True
        Me.lbl67.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67.ForeColor = System.Drawing.Color.White
        Me.lbl67.Location = New System.Drawing.Point(191, 717)
        Me.lbl67.Name = "lbl67"
        Me.lbl67.Size = New System.Drawing.Size(17, 18)
        Me.lbl67.TabIndex = 150
        Me.lbl67.Text = "A"
        '
        'lblC86
        '
        Me.lblC86.AutoSize = True
        Me.lblC86.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC86.ForeColor = System.Drawing.Color.White
        Me.lblC86.Location = New System.Drawing.Point(235, 706)
        Me.lblC86.Name = "lblC86"
        Me.lblC86.Size = New System.Drawing.Size(14, 13)
        Me.lblC86.TabIndex = 155
        Me.lblC86.Text = "A"
        '
        'lblU86
        '
        Me.lblU86.AutoSize = True
        Me.lblU86.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU86.ForeColor = System.Drawing.Color.White
        Me.lblU86.Location = New System.Drawing.Point(251, 706)
        Me.lblU86.Name = "lblU86"
        Me.lblU86.Size = New System.Drawing.Size(14, 13)
        Me.lblU86.TabIndex = 154
        Me.lblU86.Text = "A"
        '
        'lbl86
        '
        Me.lbl86.AutoSize = True
        Me.lbl86.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl86.ForeColor = System.Drawing.Color.White
        Me.lbl86.Location = New System.Drawing.Point(235, 717)
        Me.lbl86.Name = "lbl86"
        Me.lbl86.Size = New System.Drawing.Size(17, 18)
        Me.lbl86.TabIndex = 153
        Me.lbl86.Text = "A"
        '
        'lblC66
        '
        Me.lblC66.AutoSize = True
        Me.lblC66.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC66.ForeColor = System.Drawing.Color.White
        Me.lblC66.Location = New System.Drawing.Point(275, 706)
        Me.lblC66.Name = "lblC66"
        Me.lblC66.Size = New System.Drawing.Size(14, 13)
        Me.lblC66.TabIndex = 158
        Me.lblC66.Text = "A"
        '
        'lblU66
        '
        Me.lblU66.AutoSize = True
        Me.lblU66.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU66.ForeColor = System.Drawing.Color.White
        Me.lblU66.Location = New System.Drawing.Point(291, 706)
        Me.lblU66.Name = "lblU66"
        Me.lblU66.Size = New System.Drawing.Size(14, 13)
        Me.lblU66.TabIndex = 157
        Me.lblU66.Text = "A"
        '
        'lbl66
        '
        Me.lbl66.AutoSize = True
        Me.lbl66.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl66.ForeColor = System.Drawing.Color.White
        Me.lbl66.Location = New System.Drawing.Point(275, 717)
        Me.lbl66.Name = "lbl66"
        Me.lbl66.Size = New System.Drawing.Size(17, 18)
        Me.lbl66.TabIndex = 156
        Me.lbl66.Text = "A"
        '
        'lblC78
        '
        Me.lblC78.AutoSize = True
        Me.lblC78.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC78.ForeColor = System.Drawing.Color.White
        Me.lblC78.Location = New System.Drawing.Point(317, 706)
        Me.lblC78.Name = "lblC78"
        Me.lblC78.Size = New System.Drawing.Size(14, 13)
        Me.lblC78.TabIndex = 161
        Me.lblC78.Text = "A"
        '
        'lblU78
        '
        Me.lblU78.AutoSize = True
        Me.lblU78.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU78.ForeColor = System.Drawing.Color.White
        Me.lblU78.Location = New System.Drawing.Point(333, 706)
        Me.lblU78.Name = "lblU78"
        Me.lblU78.Size = New System.Drawing.Size(14, 13)
        Me.lblU78.TabIndex = 160
        Me.lblU78.Text = "A"
        '
        'lbl78
        '
        Me.lbl78.AutoSize = True
        Me.lbl78.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl78.ForeColor = System.Drawing.Color.White
        Me.lbl78.Location = New System.Drawing.Point(317, 717)
        Me.lbl78.Name = "lbl78"
        Me.lbl78.Size = New System.Drawing.Size(17, 18)
        Me.lbl78.TabIndex = 159
        Me.lbl78.Text = "A"
        '
        'lblC77
        '
        Me.lblC77.AutoSize = True
        Me.lblC77.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC77.ForeColor = System.Drawing.Color.White
        Me.lblC77.Location = New System.Drawing.Point(359, 706)
        Me.lblC77.Name = "lblC77"
        Me.lblC77.Size = New System.Drawing.Size(14, 13)
        Me.lblC77.TabIndex = 164
        Me.lblC77.Text = "A"
        '
        'lblU77
        '
        Me.lblU77.AutoSize = True
        Me.lblU77.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU77.ForeColor = System.Drawing.Color.White
        Me.lblU77.Location = New System.Drawing.Point(375, 706)
        Me.lblU77.Name = "lblU77"
        Me.lblU77.Size = New System.Drawing.Size(14, 13)
        Me.lblU77.TabIndex = 163
        Me.lblU77.Text = "A"
        '
        'lbl77
        '
        Me.lbl77.AutoSize = True
        Me.lbl77.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl77.ForeColor = System.Drawing.Color.White
        Me.lbl77.Location = New System.Drawing.Point(359, 717)
        Me.lbl77.Name = "lbl77"
        Me.lbl77.Size = New System.Drawing.Size(17, 18)
        Me.lbl77.TabIndex = 162
        Me.lbl77.Text = "A"
        '
        'lblC81
        '
        Me.lblC81.AutoSize = True
        Me.lblC81.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC81.ForeColor = System.Drawing.Color.White
        Me.lblC81.Location = New System.Drawing.Point(70, 626)
        Me.lblC81.Name = "lblC81"
        Me.lblC81.Size = New System.Drawing.Size(14, 13)
        Me.lblC81.TabIndex = 167
        Me.lblC81.Text = "A"
        '
        'lblU81
        '
        Me.lblU81.AutoSize = True
        Me.lblU81.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU81.ForeColor = System.Drawing.Color.White
        Me.lblU81.Location = New System.Drawing.Point(86, 626)
        Me.lblU81.Name = "lblU81"
        Me.lblU81.Size = New System.Drawing.Size(14, 13)
        Me.lblU81.TabIndex = 166
        Me.lblU81.Text = "A"
        '
        'lbl81
        '
        Me.lbl81.AutoSize = True
        Me.lbl81.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl81.ForeColor = System.Drawing.Color.White
        Me.lbl81.Location = New System.Drawing.Point(70, 637)
        Me.lbl81.Name = "lbl81"
        Me.lbl81.Size = New System.Drawing.Size(17, 18)
        Me.lbl81.TabIndex = 165
        Me.lbl81.Text = "A"
        '
        'lblC87
        '
        Me.lblC87.AutoSize = True
        Me.lblC87.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC87.ForeColor = System.Drawing.Color.White
        Me.lblC87.Location = New System.Drawing.Point(111, 626)
        Me.lblC87.Name = "lblC87"
        Me.lblC87.Size = New System.Drawing.Size(14, 13)
        Me.lblC87.TabIndex = 170
        Me.lblC87.Text = "A"
        '
        'lblU87
        '
        Me.lblU87.AutoSize = True
        Me.lblU87.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU87.ForeColor = System.Drawing.Color.White
        Me.lblU87.Location = New System.Drawing.Point(127, 626)
        Me.lblU87.Name = "lblU87"
        Me.lblU87.Size = New System.Drawing.Size(14, 13)
        Me.lblU87.TabIndex = 169
        Me.lblU87.Text = "A"
        '
        'lbl87
        '
        Me.lbl87.AutoSize = True
        Me.lbl87.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl87.ForeColor = System.Drawing.Color.White
        Me.lbl87.Location = New System.Drawing.Point(111, 637)
        Me.lbl87.Name = "lbl87"
        Me.lbl87.Size = New System.Drawing.Size(17, 18)
        Me.lbl87.TabIndex = 168
        Me.lbl87.Text = "A"
        '
        'lblC69
        '
        Me.lblC69.AutoSize = True
        Me.lblC69.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC69.ForeColor = System.Drawing.Color.White
        Me.lblC69.Location = New System.Drawing.Point(152, 626)
        Me.lblC69.Name = "lblC69"
        Me.lblC69.Size = New System.Drawing.Size(14, 13)
        Me.lblC69.TabIndex = 173
        Me.lblC69.Text = "A"
        '
        'lblU69
        '
        Me.lblU69.AutoSize = True
        Me.lblU69.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU69.ForeColor = System.Drawing.Color.White
        Me.lblU69.Location = New System.Drawing.Point(168, 626)
        Me.lblU69.Name = "lblU69"
        Me.lblU69.Size = New System.Drawing.Size(14, 13)
        Me.lblU69.TabIndex = 172
        Me.lblU69.Text = "A"
        '
        'lbl69
        '
        Me.lbl69.AutoSize = True
        Me.lbl69.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl69.ForeColor = System.Drawing.Color.White
        Me.lbl69.Location = New System.Drawing.Point(152, 637)
        Me.lbl69.Name = "lbl69"
        Me.lbl69.Size = New System.Drawing.Size(17, 18)
        Me.lbl69.TabIndex = 171
        Me.lbl69.Text = "A"
        '
        'lblC82
        '
        Me.lblC82.AutoSize = True
        Me.lblC82.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC82.ForeColor = System.Drawing.Color.White
        Me.lblC82.Location = New System.Drawing.Point(194, 626)
        Me.lblC82.Name = "lblC82"
        Me.lblC82.Size = New System.Drawing.Size(14, 13)
        Me.lblC82.TabIndex = 176
        Me.lblC82.Text = "A"
        '
        'lblU82
        '
        Me.lblU82.AutoSize = True
        Me.lblU82.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU82.ForeColor = System.Drawing.Color.White
        Me.lblU82.Location = New System.Drawing.Point(210, 626)
        Me.lblU82.Name = "lblU82"
        Me.lblU82.Size = New System.Drawing.Size(14, 13)
        Me.lblU82.TabIndex = 175
        Me.lblU82.Text = "A"
        '
        'lbl82
        '
        Me.lbl82.AutoSize = True
        Me.lbl82.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl82.ForeColor = System.Drawing.Color.White
        Me.lbl82.Location = New System.Drawing.Point(194, 637)
        Me.lbl82.Name = "lbl82"
        Me.lbl82.Size = New System.Drawing.Size(17, 18)
        Me.lbl82.TabIndex = 174
        Me.lbl82.Text = "A"
        '
        'lblC84
        '
        Me.lblC84.AutoSize = True
        Me.lblC84.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC84.ForeColor = System.Drawing.Color.White
        Me.lblC84.Location = New System.Drawing.Point(236, 626)
        Me.lblC84.Name = "lblC84"
        Me.lblC84.Size = New System.Drawing.Size(14, 13)
        Me.lblC84.TabIndex = 179
        Me.lblC84.Text = "A"
        '
        'lblU84
        '
        Me.lblU84.AutoSize = True
        Me.lblU84.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU84.ForeColor = System.Drawing.Color.White
        Me.lblU84.Location = New System.Drawing.Point(252, 626)
        Me.lblU84.Name = "lblU84"
        Me.lblU84.Size = New System.Drawing.Size(14, 13)
        Me.lblU84.TabIndex = 178
        Me.lblU84.Text = "A"
        '
        'lbl84
        '
        Me.lbl84.AutoSize = True
        Me.lbl84.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl84.ForeColor = System.Drawing.Color.White
        Me.lbl84.Location = New System.Drawing.Point(236, 637)
        Me.lbl84.Name = "lbl84"
        Me.lbl84.Size = New System.Drawing.Size(17, 18)
        Me.lbl84.TabIndex = 177
        Me.lbl84.Text = "A"
        '
        'lblC89
        '
        Me.lblC89.AutoSize = True
        Me.lblC89.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC89.ForeColor = System.Drawing.Color.White
        Me.lblC89.Location = New System.Drawing.Point(279, 626)
        Me.lblC89.Name = "lblC89"
        Me.lblC89.Size = New System.Drawing.Size(14, 13)
        Me.lblC89.TabIndex = 182
        Me.lblC89.Text = "A"
        '
        'lblU89
        '
        Me.lblU89.AutoSize = True
        Me.lblU89.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU89.ForeColor = System.Drawing.Color.White
        Me.lblU89.Location = New System.Drawing.Point(295, 626)
        Me.lblU89.Name = "lblU89"
        Me.lblU89.Size = New System.Drawing.Size(14, 13)
        Me.lblU89.TabIndex = 181
        Me.lblU89.Text = "A"
        '
        'lbl89
        '
        Me.lbl89.AutoSize = True
        Me.lbl89.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl89.ForeColor = System.Drawing.Color.White
        Me.lbl89.Location = New System.Drawing.Point(279, 637)
        Me.lbl89.Name = "lbl89"
        Me.lbl89.Size = New System.Drawing.Size(17, 18)
        Me.lbl89.TabIndex = 180
        Me.lbl89.Text = "A"
        '
        'lblC85
        '
        Me.lblC85.AutoSize = True
        Me.lblC85.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC85.ForeColor = System.Drawing.Color.White
        Me.lblC85.Location = New System.Drawing.Point(317, 626)
        Me.lblC85.Name = "lblC85"
        Me.lblC85.Size = New System.Drawing.Size(14, 13)
        Me.lblC85.TabIndex = 185
        Me.lblC85.Text = "A"
        '
        'lblU85
        '
        Me.lblU85.AutoSize = True
        Me.lblU85.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU85.ForeColor = System.Drawing.Color.White
        Me.lblU85.Location = New System.Drawing.Point(333, 626)
        Me.lblU85.Name = "lblU85"
        Me.lblU85.Size = New System.Drawing.Size(14, 13)
        Me.lblU85.TabIndex = 184
        Me.lblU85.Text = "A"
        '
        'lbl85
        '
        Me.lbl85.AutoSize = True
        Me.lbl85.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl85.ForeColor = System.Drawing.Color.White
        Me.lbl85.Location = New System.Drawing.Point(317, 637)
        Me.lbl85.Name = "lbl85"
        Me.lbl85.Size = New System.Drawing.Size(17, 18)
        Me.lbl85.TabIndex = 183
        Me.lbl85.Text = "A"
        '
        'lblC73
        '
        Me.lblC73.AutoSize = True
        Me.lblC73.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC73.ForeColor = System.Drawing.Color.White
        Me.lblC73.Location = New System.Drawing.Point(361, 626)
        Me.lblC73.Name = "lblC73"
        Me.lblC73.Size = New System.Drawing.Size(14, 13)
        Me.lblC73.TabIndex = 188
        Me.lblC73.Text = "A"
        '
        'lblU73
        '
        Me.lblU73.AutoSize = True
        Me.lblU73.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU73.ForeColor = System.Drawing.Color.White
        Me.lblU73.Location = New System.Drawing.Point(377, 626)
        Me.lblU73.Name = "lblU73"
        Me.lblU73.Size = New System.Drawing.Size(14, 13)
        Me.lblU73.TabIndex = 187
        Me.lblU73.Text = "A"
        '
        'lbl73
        '
        Me.lbl73.AutoSize = True
        Me.lbl73.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl73.ForeColor = System.Drawing.Color.White
        Me.lbl73.Location = New System.Drawing.Point(361, 637)
        Me.lbl73.Name = "lbl73"
        Me.lbl73.Size = New System.Drawing.Size(17, 18)
        Me.lbl73.TabIndex = 186
        Me.lbl73.Text = "A"
        '
        'lblC79
        '
        Me.lblC79.AutoSize = True
        Me.lblC79.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC79.ForeColor = System.Drawing.Color.White
        Me.lblC79.Location = New System.Drawing.Point(403, 626)
        Me.lblC79.Name = "lblC79"
        Me.lblC79.Size = New System.Drawing.Size(14, 13)
        Me.lblC79.TabIndex = 191
        Me.lblC79.Text = "A"
        '
        'lblU79
        '
        Me.lblU79.AutoSize = True
        Me.lblU79.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU79.ForeColor = System.Drawing.Color.White
        Me.lblU79.Location = New System.Drawing.Point(419, 626)
        Me.lblU79.Name = "lblU79"
        Me.lblU79.Size = New System.Drawing.Size(14, 13)
        Me.lblU79.TabIndex = 190
        Me.lblU79.Text = "A"
        '
        'lbl79
        '
        Me.lbl79.AutoSize = True
        Me.lbl79.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl79.ForeColor = System.Drawing.Color.White
        Me.lbl79.Location = New System.Drawing.Point(403, 637)
        Me.lbl79.Name = "lbl79"
        Me.lbl79.Size = New System.Drawing.Size(17, 18)
        Me.lbl79.TabIndex = 189
        Me.lbl79.Text = "A"
        '
        'lblC80
        '
        Me.lblC80.AutoSize = True
        Me.lblC80.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblC80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC80.ForeColor = System.Drawing.Color.White
        Me.lblC80.Location = New System.Drawing.Point(444, 626)
        Me.lblC80.Name = "lblC80"
        Me.lblC80.Size = New System.Drawing.Size(14, 13)
        Me.lblC80.TabIndex = 194
        Me.lblC80.Text = "A"
        '
        'lblU80
        '
        Me.lblU80.AutoSize = True
        Me.lblU80.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lblU80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU80.ForeColor = System.Drawing.Color.White
        Me.lblU80.Location = New System.Drawing.Point(460, 626)
        Me.lblU80.Name = "lblU80"
        Me.lblU80.Size = New System.Drawing.Size(14, 13)
        Me.lblU80.TabIndex = 193
        Me.lblU80.Text = "A"
        '
        'lbl80
        '
        Me.lbl80.AutoSize = True
        Me.lbl80.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl80.ForeColor = System.Drawing.Color.White
        Me.lbl80.Location = New System.Drawing.Point(444, 637)
        Me.lbl80.Name = "lbl80"
        Me.lbl80.Size = New System.Drawing.Size(17, 18)
        Me.lbl80.TabIndex = 192
        Me.lbl80.Text = "A"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Location = New System.Drawing.Point(53, 592)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(17, 18)
        Me.lbl1.TabIndex = 195
        Me.lbl1.Text = "A"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Location = New System.Drawing.Point(94, 592)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(17, 18)
        Me.lbl2.TabIndex = 196
        Me.lbl2.Text = "A"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.White
        Me.lbl3.Location = New System.Drawing.Point(134, 592)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(17, 18)
        Me.lbl3.TabIndex = 197
        Me.lbl3.Text = "A"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.White
        Me.lbl4.Location = New System.Drawing.Point(178, 592)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(17, 18)
        Me.lbl4.TabIndex = 198
        Me.lbl4.Text = "A"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.White
        Me.lbl5.Location = New System.Drawing.Point(219, 592)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(17, 18)
        Me.lbl5.TabIndex = 199
        Me.lbl5.Text = "A"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.White
        Me.lbl6.Location = New System.Drawing.Point(261, 592)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(17, 18)
        Me.lbl6.TabIndex = 200
        Me.lbl6.Text = "A"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.White
        Me.lbl7.Location = New System.Drawing.Point(303, 592)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(17, 18)
        Me.lbl7.TabIndex = 201
        Me.lbl7.Text = "A"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.White
        Me.lbl8.Location = New System.Drawing.Point(344, 592)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(17, 18)
        Me.lbl8.TabIndex = 202
        Me.lbl8.Text = "A"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.White
        Me.lbl9.Location = New System.Drawing.Point(385, 592)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(17, 18)
        Me.lbl9.TabIndex = 203
        Me.lbl9.Text = "A"
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl0.ForeColor = System.Drawing.Color.White
        Me.lbl0.Location = New System.Drawing.Point(428, 592)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(17, 18)
        Me.lbl0.TabIndex = 204
        Me.lbl0.Text = "A"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 511)
        Me.Controls.Add(Me.lbl0)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblC80)
        Me.Controls.Add(Me.lblU80)
        Me.Controls.Add(Me.lbl80)
        Me.Controls.Add(Me.lblC79)
        Me.Controls.Add(Me.lblU79)
        Me.Controls.Add(Me.lbl79)
        Me.Controls.Add(Me.lblC73)
        Me.Controls.Add(Me.lblU73)
        Me.Controls.Add(Me.lbl73)
        Me.Controls.Add(Me.lblC85)
        Me.Controls.Add(Me.lblU85)
        Me.Controls.Add(Me.lbl85)
        Me.Controls.Add(Me.lblC89)
        Me.Controls.Add(Me.lblU89)
        Me.Controls.Add(Me.lbl89)
        Me.Controls.Add(Me.lblC84)
        Me.Controls.Add(Me.lblU84)
        Me.Controls.Add(Me.lbl84)
        Me.Controls.Add(Me.lblC82)
        Me.Controls.Add(Me.lblU82)
        Me.Controls.Add(Me.lbl82)
        Me.Controls.Add(Me.lblC69)
        Me.Controls.Add(Me.lblU69)
        Me.Controls.Add(Me.lbl69)
        Me.Controls.Add(Me.lblC87)
        Me.Controls.Add(Me.lblU87)
        Me.Controls.Add(Me.lbl87)
        Me.Controls.Add(Me.lblC81)
        Me.Controls.Add(Me.lblU81)
        Me.Controls.Add(Me.lbl81)
        Me.Controls.Add(Me.lblC77)
        Me.Controls.Add(Me.lblU77)
        Me.Controls.Add(Me.lbl77)
        Me.Controls.Add(Me.lblC78)
        Me.Controls.Add(Me.lblU78)
        Me.Controls.Add(Me.lbl78)
        Me.Controls.Add(Me.lblC66)
        Me.Controls.Add(Me.lblU66)
        Me.Controls.Add(Me.lbl66)
        Me.Controls.Add(Me.lblC86)
        Me.Controls.Add(Me.lblU86)
        Me.Controls.Add(Me.lbl86)
        Me.Controls.Add(Me.lblC67)
        Me.Controls.Add(Me.lblU67)
        Me.Controls.Add(Me.lbl67)
        Me.Controls.Add(Me.lblC88)
        Me.Controls.Add(Me.lblU88)
        Me.Controls.Add(Me.lbl88)
        Me.Controls.Add(Me.lblC90)
        Me.Controls.Add(Me.lblU90)
        Me.Controls.Add(Me.lbl90)
        Me.Controls.Add(Me.lblC76)
        Me.Controls.Add(Me.lblU76)
        Me.Controls.Add(Me.lbl76)
        Me.Controls.Add(Me.lblC75)
        Me.Controls.Add(Me.lblU75)
        Me.Controls.Add(Me.lbl75)
        Me.Controls.Add(Me.lblC74)
        Me.Controls.Add(Me.lblU74)
        Me.Controls.Add(Me.lbl74)
        Me.Controls.Add(Me.lblC72)
        Me.Controls.Add(Me.lblU72)
        Me.Controls.Add(Me.lbl72)
        Me.Controls.Add(Me.lblC71)
        Me.Controls.Add(Me.lblU71)
        Me.Controls.Add(Me.lbl71)
        Me.Controls.Add(Me.lblC70)
        Me.Controls.Add(Me.lblU70)
        Me.Controls.Add(Me.lbl70)
        Me.Controls.Add(Me.lblC68)
        Me.Controls.Add(Me.lblU68)
        Me.Controls.Add(Me.lbl68)
        Me.Controls.Add(Me.lblC83)
        Me.Controls.Add(Me.lblU83)
        Me.Controls.Add(Me.lbl83)
        Me.Controls.Add(Me.lblC65)
        Me.Controls.Add(Me.lblU65)
        Me.Controls.Add(Me.lbl65)
        Me.Controls.Add(Me.PictureBox64)
        Me.Controls.Add(Me.PictureBox68)
        Me.Controls.Add(Me.PictureBox80)
        Me.Controls.Add(Me.PictureBox82)
        Me.Controls.Add(Me.PictureBox83)
        Me.Controls.Add(Me.PictureBox88)
        Me.Controls.Add(Me.PictureBox93)
        Me.Controls.Add(Me.PictureBox94)
        Me.Controls.Add(Me.PictureBox95)
        Me.Controls.Add(Me.PictureBox97)
        Me.Controls.Add(Me.PictureBox66)
        Me.Controls.Add(Me.PictureBox67)
        Me.Controls.Add(Me.PictureBox69)
        Me.Controls.Add(Me.PictureBox70)
        Me.Controls.Add(Me.PictureBox71)
        Me.Controls.Add(Me.pic77)
        Me.Controls.Add(Me.pic78)
        Me.Controls.Add(Me.pic66)
        Me.Controls.Add(Me.pic86)
        Me.Controls.Add(Me.pic67)
        Me.Controls.Add(Me.pic88)
        Me.Controls.Add(Me.pic90)
        Me.Controls.Add(Me.PictureBox79)
        Me.Controls.Add(Me.PictureBox81)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox53)
        Me.Controls.Add(Me.PictureBox54)
        Me.Controls.Add(Me.pic76)
        Me.Controls.Add(Me.pic75)
        Me.Controls.Add(Me.pic74)
        Me.Controls.Add(Me.pic72)
        Me.Controls.Add(Me.pic71)
        Me.Controls.Add(Me.pic70)
        Me.Controls.Add(Me.pic68)
        Me.Controls.Add(Me.pic83)
        Me.Controls.Add(Me.pic65)
        Me.Controls.Add(Me.PictureBox65)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.pic80)
        Me.Controls.Add(Me.pic79)
        Me.Controls.Add(Me.pic73)
        Me.Controls.Add(Me.pic85)
        Me.Controls.Add(Me.pic89)
        Me.Controls.Add(Me.pic84)
        Me.Controls.Add(Me.pic82)
        Me.Controls.Add(Me.pic69)
        Me.Controls.Add(Me.pic87)
        Me.Controls.Add(Me.pic81)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox48)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.Text = "Arabic Typing"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
