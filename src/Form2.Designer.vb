<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.AU = New System.Windows.Forms.ComboBox()
        Me.AL = New System.Windows.Forms.ComboBox()
        Me.BL = New System.Windows.Forms.ComboBox()
        Me.BU = New System.Windows.Forms.ComboBox()
        Me.CL = New System.Windows.Forms.ComboBox()
        Me.CU = New System.Windows.Forms.ComboBox()
        Me.DL = New System.Windows.Forms.ComboBox()
        Me.DU = New System.Windows.Forms.ComboBox()
        Me.EL = New System.Windows.Forms.ComboBox()
        Me.EU = New System.Windows.Forms.ComboBox()
        Me.FL = New System.Windows.Forms.ComboBox()
        Me.FU = New System.Windows.Forms.ComboBox()
        Me.GL = New System.Windows.Forms.ComboBox()
        Me.GU = New System.Windows.Forms.ComboBox()
        Me.HL = New System.Windows.Forms.ComboBox()
        Me.HU = New System.Windows.Forms.ComboBox()
        Me.IL = New System.Windows.Forms.ComboBox()
        Me.IU = New System.Windows.Forms.ComboBox()
        Me.JL = New System.Windows.Forms.ComboBox()
        Me.JU = New System.Windows.Forms.ComboBox()
        Me.KL = New System.Windows.Forms.ComboBox()
        Me.KU = New System.Windows.Forms.ComboBox()
        Me.LL = New System.Windows.Forms.ComboBox()
        Me.LU = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MU = New System.Windows.Forms.ComboBox()
        Me.ML = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ZL = New System.Windows.Forms.ComboBox()
        Me.ZU = New System.Windows.Forms.ComboBox()
        Me.YL = New System.Windows.Forms.ComboBox()
        Me.YU = New System.Windows.Forms.ComboBox()
        Me.XL = New System.Windows.Forms.ComboBox()
        Me.XU = New System.Windows.Forms.ComboBox()
        Me.WL = New System.Windows.Forms.ComboBox()
        Me.WU = New System.Windows.Forms.ComboBox()
        Me.VL = New System.Windows.Forms.ComboBox()
        Me.VU = New System.Windows.Forms.ComboBox()
        Me.UL = New System.Windows.Forms.ComboBox()
        Me.UU = New System.Windows.Forms.ComboBox()
        Me.TL = New System.Windows.Forms.ComboBox()
        Me.TU = New System.Windows.Forms.ComboBox()
        Me.SL = New System.Windows.Forms.ComboBox()
        Me.SU = New System.Windows.Forms.ComboBox()
        Me.RL = New System.Windows.Forms.ComboBox()
        Me.RU = New System.Windows.Forms.ComboBox()
        Me.QL = New System.Windows.Forms.ComboBox()
        Me.QU = New System.Windows.Forms.ComboBox()
        Me.PL = New System.Windows.Forms.ComboBox()
        Me.PU = New System.Windows.Forms.ComboBox()
        Me.OL = New System.Windows.Forms.ComboBox()
        Me.OU = New System.Windows.Forms.ComboBox()
        Me.NL = New System.Windows.Forms.ComboBox()
        Me.NU = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.comboConfigurations = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.MC = New System.Windows.Forms.ComboBox()
        Me.LC = New System.Windows.Forms.ComboBox()
        Me.KC = New System.Windows.Forms.ComboBox()
        Me.JC = New System.Windows.Forms.ComboBox()
        Me.IC = New System.Windows.Forms.ComboBox()
        Me.HC = New System.Windows.Forms.ComboBox()
        Me.GC = New System.Windows.Forms.ComboBox()
        Me.FC = New System.Windows.Forms.ComboBox()
        Me.EC = New System.Windows.Forms.ComboBox()
        Me.DC = New System.Windows.Forms.ComboBox()
        Me.CC = New System.Windows.Forms.ComboBox()
        Me.BC = New System.Windows.Forms.ComboBox()
        Me.AC = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ZC = New System.Windows.Forms.ComboBox()
        Me.YC = New System.Windows.Forms.ComboBox()
        Me.XC = New System.Windows.Forms.ComboBox()
        Me.WC = New System.Windows.Forms.ComboBox()
        Me.VC = New System.Windows.Forms.ComboBox()
        Me.UC = New System.Windows.Forms.ComboBox()
        Me.TC = New System.Windows.Forms.ComboBox()
        Me.SC = New System.Windows.Forms.ComboBox()
        Me.RC = New System.Windows.Forms.ComboBox()
        Me.QC = New System.Windows.Forms.ComboBox()
        Me.PC = New System.Windows.Forms.ComboBox()
        Me.OC = New System.Windows.Forms.ComboBox()
        Me.NC = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.c0 = New System.Windows.Forms.ComboBox()
        Me.c1 = New System.Windows.Forms.ComboBox()
        Me.c3 = New System.Windows.Forms.ComboBox()
        Me.c2 = New System.Windows.Forms.ComboBox()
        Me.c7 = New System.Windows.Forms.ComboBox()
        Me.c6 = New System.Windows.Forms.ComboBox()
        Me.c5 = New System.Windows.Forms.ComboBox()
        Me.c4 = New System.Windows.Forms.ComboBox()
        Me.c9 = New System.Windows.Forms.ComboBox()
        Me.c8 = New System.Windows.Forms.ComboBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AU
        '
        Me.AU.FormattingEnabled = True
        Me.AU.Location = New System.Drawing.Point(134, 71)
        Me.AU.Name = "AU"
        Me.AU.Size = New System.Drawing.Size(82, 24)
        Me.AU.TabIndex = 0
        '
        'AL
        '
        Me.AL.FormattingEnabled = True
        Me.AL.Location = New System.Drawing.Point(46, 70)
        Me.AL.Name = "AL"
        Me.AL.Size = New System.Drawing.Size(82, 24)
        Me.AL.TabIndex = 1
        '
        'BL
        '
        Me.BL.FormattingEnabled = True
        Me.BL.Location = New System.Drawing.Point(46, 100)
        Me.BL.Name = "BL"
        Me.BL.Size = New System.Drawing.Size(82, 24)
        Me.BL.TabIndex = 3
        '
        'BU
        '
        Me.BU.FormattingEnabled = True
        Me.BU.Location = New System.Drawing.Point(134, 101)
        Me.BU.Name = "BU"
        Me.BU.Size = New System.Drawing.Size(82, 24)
        Me.BU.TabIndex = 2
        '
        'CL
        '
        Me.CL.FormattingEnabled = True
        Me.CL.Location = New System.Drawing.Point(46, 130)
        Me.CL.Name = "CL"
        Me.CL.Size = New System.Drawing.Size(82, 24)
        Me.CL.TabIndex = 5
        '
        'CU
        '
        Me.CU.FormattingEnabled = True
        Me.CU.Location = New System.Drawing.Point(134, 131)
        Me.CU.Name = "CU"
        Me.CU.Size = New System.Drawing.Size(82, 24)
        Me.CU.TabIndex = 4
        '
        'DL
        '
        Me.DL.FormattingEnabled = True
        Me.DL.Location = New System.Drawing.Point(46, 160)
        Me.DL.Name = "DL"
        Me.DL.Size = New System.Drawing.Size(82, 24)
        Me.DL.TabIndex = 7
        '
        'DU
        '
        Me.DU.FormattingEnabled = True
        Me.DU.Location = New System.Drawing.Point(134, 161)
        Me.DU.Name = "DU"
        Me.DU.Size = New System.Drawing.Size(82, 24)
        Me.DU.TabIndex = 6
        '
        'EL
        '
        Me.EL.FormattingEnabled = True
        Me.EL.Location = New System.Drawing.Point(46, 190)
        Me.EL.Name = "EL"
        Me.EL.Size = New System.Drawing.Size(82, 24)
        Me.EL.TabIndex = 9
        '
        'EU
        '
        Me.EU.FormattingEnabled = True
        Me.EU.Location = New System.Drawing.Point(134, 191)
        Me.EU.Name = "EU"
        Me.EU.Size = New System.Drawing.Size(82, 24)
        Me.EU.TabIndex = 8
        '
        'FL
        '
        Me.FL.FormattingEnabled = True
        Me.FL.Location = New System.Drawing.Point(46, 220)
        Me.FL.Name = "FL"
        Me.FL.Size = New System.Drawing.Size(82, 24)
        Me.FL.TabIndex = 11
        '
        'FU
        '
        Me.FU.FormattingEnabled = True
        Me.FU.Location = New System.Drawing.Point(134, 221)
        Me.FU.Name = "FU"
        Me.FU.Size = New System.Drawing.Size(82, 24)
        Me.FU.TabIndex = 10
        '
        'GL
        '
        Me.GL.FormattingEnabled = True
        Me.GL.Location = New System.Drawing.Point(46, 250)
        Me.GL.Name = "GL"
        Me.GL.Size = New System.Drawing.Size(82, 24)
        Me.GL.TabIndex = 13
        '
        'GU
        '
        Me.GU.FormattingEnabled = True
        Me.GU.Location = New System.Drawing.Point(134, 251)
        Me.GU.Name = "GU"
        Me.GU.Size = New System.Drawing.Size(82, 24)
        Me.GU.TabIndex = 12
        '
        'HL
        '
        Me.HL.FormattingEnabled = True
        Me.HL.Location = New System.Drawing.Point(46, 280)
        Me.HL.Name = "HL"
        Me.HL.Size = New System.Drawing.Size(82, 24)
        Me.HL.TabIndex = 15
        '
        'HU
        '
        Me.HU.FormattingEnabled = True
        Me.HU.Location = New System.Drawing.Point(134, 281)
        Me.HU.Name = "HU"
        Me.HU.Size = New System.Drawing.Size(82, 24)
        Me.HU.TabIndex = 14
        '
        'IL
        '
        Me.IL.FormattingEnabled = True
        Me.IL.Location = New System.Drawing.Point(46, 310)
        Me.IL.Name = "IL"
        Me.IL.Size = New System.Drawing.Size(82, 24)
        Me.IL.TabIndex = 17
        '
        'IU
        '
        Me.IU.FormattingEnabled = True
        Me.IU.Location = New System.Drawing.Point(134, 311)
        Me.IU.Name = "IU"
        Me.IU.Size = New System.Drawing.Size(82, 24)
        Me.IU.TabIndex = 16
        '
        'JL
        '
        Me.JL.FormattingEnabled = True
        Me.JL.Location = New System.Drawing.Point(46, 340)
        Me.JL.Name = "JL"
        Me.JL.Size = New System.Drawing.Size(82, 24)
        Me.JL.TabIndex = 19
        '
        'JU
        '
        Me.JU.FormattingEnabled = True
        Me.JU.Location = New System.Drawing.Point(134, 341)
        Me.JU.Name = "JU"
        Me.JU.Size = New System.Drawing.Size(82, 24)
        Me.JU.TabIndex = 18
        '
        'KL
        '
        Me.KL.FormattingEnabled = True
        Me.KL.Location = New System.Drawing.Point(46, 370)
        Me.KL.Name = "KL"
        Me.KL.Size = New System.Drawing.Size(82, 24)
        Me.KL.TabIndex = 21
        '
        'KU
        '
        Me.KU.FormattingEnabled = True
        Me.KU.Location = New System.Drawing.Point(134, 371)
        Me.KU.Name = "KU"
        Me.KU.Size = New System.Drawing.Size(82, 24)
        Me.KU.TabIndex = 20
        '
        'LL
        '
        Me.LL.FormattingEnabled = True
        Me.LL.Location = New System.Drawing.Point(46, 400)
        Me.LL.Name = "LL"
        Me.LL.Size = New System.Drawing.Size(82, 24)
        Me.LL.TabIndex = 23
        '
        'LU
        '
        Me.LU.FormattingEnabled = True
        Me.LU.Location = New System.Drawing.Point(134, 401)
        Me.LU.Name = "LU"
        Me.LU.Size = New System.Drawing.Size(82, 24)
        Me.LU.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 25)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "A"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 25)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "B"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 25)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "D"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 25)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "C"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 25)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "H"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 25)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "G"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 25)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "F"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 25)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "E"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 400)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 25)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "L"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 370)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 25)
        Me.Label14.TabIndex = 60
        Me.Label14.Text = "K"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 340)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 25)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "J"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(12, 310)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 25)
        Me.Label16.TabIndex = 58
        Me.Label16.Text = "I"
        '
        'MU
        '
        Me.MU.FormattingEnabled = True
        Me.MU.Location = New System.Drawing.Point(134, 431)
        Me.MU.Name = "MU"
        Me.MU.Size = New System.Drawing.Size(82, 24)
        Me.MU.TabIndex = 24
        '
        'ML
        '
        Me.ML.FormattingEnabled = True
        Me.ML.Location = New System.Drawing.Point(46, 430)
        Me.ML.Name = "ML"
        Me.ML.Size = New System.Drawing.Size(82, 24)
        Me.ML.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 430)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 25)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "M"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(370, 428)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 25)
        Me.Label9.TabIndex = 101
        Me.Label9.Text = "Z"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(371, 398)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 25)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "Y"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(371, 368)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 25)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "X"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(371, 338)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 25)
        Me.Label17.TabIndex = 98
        Me.Label17.Text = "W"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(371, 308)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 25)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "V"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(370, 278)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 25)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "U"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(370, 248)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 25)
        Me.Label20.TabIndex = 95
        Me.Label20.Text = "T"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(370, 218)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 25)
        Me.Label21.TabIndex = 94
        Me.Label21.Text = "S"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(370, 188)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 25)
        Me.Label22.TabIndex = 93
        Me.Label22.Text = "R"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(371, 158)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 25)
        Me.Label23.TabIndex = 92
        Me.Label23.Text = "Q"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(371, 128)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 25)
        Me.Label24.TabIndex = 91
        Me.Label24.Text = "P"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(371, 98)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 25)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "O"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(371, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 25)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "N"
        '
        'ZL
        '
        Me.ZL.FormattingEnabled = True
        Me.ZL.Location = New System.Drawing.Point(402, 428)
        Me.ZL.Name = "ZL"
        Me.ZL.Size = New System.Drawing.Size(82, 24)
        Me.ZL.TabIndex = 88
        '
        'ZU
        '
        Me.ZU.FormattingEnabled = True
        Me.ZU.Location = New System.Drawing.Point(491, 428)
        Me.ZU.Name = "ZU"
        Me.ZU.Size = New System.Drawing.Size(82, 24)
        Me.ZU.TabIndex = 87
        '
        'YL
        '
        Me.YL.FormattingEnabled = True
        Me.YL.Location = New System.Drawing.Point(402, 398)
        Me.YL.Name = "YL"
        Me.YL.Size = New System.Drawing.Size(82, 24)
        Me.YL.TabIndex = 86
        '
        'YU
        '
        Me.YU.FormattingEnabled = True
        Me.YU.Location = New System.Drawing.Point(491, 398)
        Me.YU.Name = "YU"
        Me.YU.Size = New System.Drawing.Size(82, 24)
        Me.YU.TabIndex = 85
        '
        'XL
        '
        Me.XL.FormattingEnabled = True
        Me.XL.Location = New System.Drawing.Point(402, 368)
        Me.XL.Name = "XL"
        Me.XL.Size = New System.Drawing.Size(82, 24)
        Me.XL.TabIndex = 84
        '
        'XU
        '
        Me.XU.FormattingEnabled = True
        Me.XU.Location = New System.Drawing.Point(491, 368)
        Me.XU.Name = "XU"
        Me.XU.Size = New System.Drawing.Size(82, 24)
        Me.XU.TabIndex = 83
        '
        'WL
        '
        Me.WL.FormattingEnabled = True
        Me.WL.Location = New System.Drawing.Point(402, 338)
        Me.WL.Name = "WL"
        Me.WL.Size = New System.Drawing.Size(82, 24)
        Me.WL.TabIndex = 82
        '
        'WU
        '
        Me.WU.FormattingEnabled = True
        Me.WU.Location = New System.Drawing.Point(491, 338)
        Me.WU.Name = "WU"
        Me.WU.Size = New System.Drawing.Size(82, 24)
        Me.WU.TabIndex = 81
        '
        'VL
        '
        Me.VL.FormattingEnabled = True
        Me.VL.Location = New System.Drawing.Point(402, 308)
        Me.VL.Name = "VL"
        Me.VL.Size = New System.Drawing.Size(82, 24)
        Me.VL.TabIndex = 80
        '
        'VU
        '
        Me.VU.FormattingEnabled = True
        Me.VU.Location = New System.Drawing.Point(491, 308)
        Me.VU.Name = "VU"
        Me.VU.Size = New System.Drawing.Size(82, 24)
        Me.VU.TabIndex = 79
        '
        'UL
        '
        Me.UL.FormattingEnabled = True
        Me.UL.Location = New System.Drawing.Point(402, 278)
        Me.UL.Name = "UL"
        Me.UL.Size = New System.Drawing.Size(82, 24)
        Me.UL.TabIndex = 78
        '
        'UU
        '
        Me.UU.FormattingEnabled = True
        Me.UU.Location = New System.Drawing.Point(491, 278)
        Me.UU.Name = "UU"
        Me.UU.Size = New System.Drawing.Size(82, 24)
        Me.UU.TabIndex = 77
        '
        'TL
        '
        Me.TL.FormattingEnabled = True
        Me.TL.Location = New System.Drawing.Point(402, 248)
        Me.TL.Name = "TL"
        Me.TL.Size = New System.Drawing.Size(82, 24)
        Me.TL.TabIndex = 76
        '
        'TU
        '
        Me.TU.FormattingEnabled = True
        Me.TU.Location = New System.Drawing.Point(491, 248)
        Me.TU.Name = "TU"
        Me.TU.Size = New System.Drawing.Size(82, 24)
        Me.TU.TabIndex = 75
        '
        'SL
        '
        Me.SL.FormattingEnabled = True
        Me.SL.Location = New System.Drawing.Point(402, 218)
        Me.SL.Name = "SL"
        Me.SL.Size = New System.Drawing.Size(82, 24)
        Me.SL.TabIndex = 74
        '
        'SU
        '
        Me.SU.FormattingEnabled = True
        Me.SU.Location = New System.Drawing.Point(491, 218)
        Me.SU.Name = "SU"
        Me.SU.Size = New System.Drawing.Size(82, 24)
        Me.SU.TabIndex = 73
        '
        'RL
        '
        Me.RL.FormattingEnabled = True
        Me.RL.Location = New System.Drawing.Point(402, 188)
        Me.RL.Name = "RL"
        Me.RL.Size = New System.Drawing.Size(82, 24)
        Me.RL.TabIndex = 72
        '
        'RU
        '
        Me.RU.FormattingEnabled = True
        Me.RU.Location = New System.Drawing.Point(491, 188)
        Me.RU.Name = "RU"
        Me.RU.Size = New System.Drawing.Size(82, 24)
        Me.RU.TabIndex = 71
        '
        'QL
        '
        Me.QL.FormattingEnabled = True
        Me.QL.Location = New System.Drawing.Point(402, 158)
        Me.QL.Name = "QL"
        Me.QL.Size = New System.Drawing.Size(82, 24)
        Me.QL.TabIndex = 70
        '
        'QU
        '
        Me.QU.FormattingEnabled = True
        Me.QU.Location = New System.Drawing.Point(491, 158)
        Me.QU.Name = "QU"
        Me.QU.Size = New System.Drawing.Size(82, 24)
        Me.QU.TabIndex = 69
        '
        'PL
        '
        Me.PL.FormattingEnabled = True
        Me.PL.Location = New System.Drawing.Point(402, 128)
        Me.PL.Name = "PL"
        Me.PL.Size = New System.Drawing.Size(82, 24)
        Me.PL.TabIndex = 68
        '
        'PU
        '
        Me.PU.FormattingEnabled = True
        Me.PU.Location = New System.Drawing.Point(491, 128)
        Me.PU.Name = "PU"
        Me.PU.Size = New System.Drawing.Size(82, 24)
        Me.PU.TabIndex = 67
        '
        'OL
        '
        Me.OL.FormattingEnabled = True
        Me.OL.Location = New System.Drawing.Point(402, 98)
        Me.OL.Name = "OL"
        Me.OL.Size = New System.Drawing.Size(82, 24)
        Me.OL.TabIndex = 66
        '
        'OU
        '
        Me.OU.FormattingEnabled = True
        Me.OU.Location = New System.Drawing.Point(491, 98)
        Me.OU.Name = "OU"
        Me.OU.Size = New System.Drawing.Size(82, 24)
        Me.OU.TabIndex = 65
        '
        'NL
        '
        Me.NL.FormattingEnabled = True
        Me.NL.Location = New System.Drawing.Point(402, 68)
        Me.NL.Name = "NL"
        Me.NL.Size = New System.Drawing.Size(82, 24)
        Me.NL.TabIndex = 64
        '
        'NU
        '
        Me.NU.FormattingEnabled = True
        Me.NU.Location = New System.Drawing.Point(491, 68)
        Me.NU.Name = "NU"
        Me.NU.Size = New System.Drawing.Size(82, 24)
        Me.NU.TabIndex = 63
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(145, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 17)
        Me.Label27.TabIndex = 103
        Me.Label27.Text = "Upper"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(59, 47)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 17)
        Me.Label28.TabIndex = 104
        Me.Label28.Text = "Lower"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(420, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 17)
        Me.Label29.TabIndex = 106
        Me.Label29.Text = "Lower"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(507, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 17)
        Me.Label30.TabIndex = 105
        Me.Label30.Text = "Upper"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.comboConfigurations, Me.ToolStripButton1, Me.ToolStripButton4, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(682, 28)
        Me.ToolStrip1.TabIndex = 107
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'comboConfigurations
        '
        Me.comboConfigurations.Name = "comboConfigurations"
        Me.comboConfigurations.Size = New System.Drawing.Size(200, 28)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.openIcon
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 25)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.close_small
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 25)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.Save
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 25)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(73, 25)
        Me.ToolStripButton3.Text = "Save As..."
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(107, 25)
        Me.ToolStripButton5.Text = "Set As Default"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(928, 70)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(56, 385)
        Me.RichTextBox1.TabIndex = 108
        Me.RichTextBox1.Text = ""
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(233, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 17)
        Me.Label31.TabIndex = 122
        Me.Label31.Text = "Ctrl"
        '
        'MC
        '
        Me.MC.FormattingEnabled = True
        Me.MC.Location = New System.Drawing.Point(222, 430)
        Me.MC.Name = "MC"
        Me.MC.Size = New System.Drawing.Size(82, 24)
        Me.MC.TabIndex = 121
        '
        'LC
        '
        Me.LC.FormattingEnabled = True
        Me.LC.Location = New System.Drawing.Point(222, 400)
        Me.LC.Name = "LC"
        Me.LC.Size = New System.Drawing.Size(82, 24)
        Me.LC.TabIndex = 120
        '
        'KC
        '
        Me.KC.FormattingEnabled = True
        Me.KC.Location = New System.Drawing.Point(222, 370)
        Me.KC.Name = "KC"
        Me.KC.Size = New System.Drawing.Size(82, 24)
        Me.KC.TabIndex = 119
        '
        'JC
        '
        Me.JC.FormattingEnabled = True
        Me.JC.Location = New System.Drawing.Point(222, 340)
        Me.JC.Name = "JC"
        Me.JC.Size = New System.Drawing.Size(82, 24)
        Me.JC.TabIndex = 118
        '
        'IC
        '
        Me.IC.FormattingEnabled = True
        Me.IC.Location = New System.Drawing.Point(222, 310)
        Me.IC.Name = "IC"
        Me.IC.Size = New System.Drawing.Size(82, 24)
        Me.IC.TabIndex = 117
        '
        'HC
        '
        Me.HC.FormattingEnabled = True
        Me.HC.Location = New System.Drawing.Point(222, 280)
        Me.HC.Name = "HC"
        Me.HC.Size = New System.Drawing.Size(82, 24)
        Me.HC.TabIndex = 116
        '
        'GC
        '
        Me.GC.FormattingEnabled = True
        Me.GC.Location = New System.Drawing.Point(222, 250)
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(82, 24)
        Me.GC.TabIndex = 115
        '
        'FC
        '
        Me.FC.FormattingEnabled = True
        Me.FC.Location = New System.Drawing.Point(222, 220)
        Me.FC.Name = "FC"
        Me.FC.Size = New System.Drawing.Size(82, 24)
        Me.FC.TabIndex = 114
        '
        'EC
        '
        Me.EC.FormattingEnabled = True
        Me.EC.Location = New System.Drawing.Point(222, 190)
        Me.EC.Name = "EC"
        Me.EC.Size = New System.Drawing.Size(82, 24)
        Me.EC.TabIndex = 113
        '
        'DC
        '
        Me.DC.FormattingEnabled = True
        Me.DC.Location = New System.Drawing.Point(222, 160)
        Me.DC.Name = "DC"
        Me.DC.Size = New System.Drawing.Size(82, 24)
        Me.DC.TabIndex = 112
        '
        'CC
        '
        Me.CC.FormattingEnabled = True
        Me.CC.Location = New System.Drawing.Point(222, 130)
        Me.CC.Name = "CC"
        Me.CC.Size = New System.Drawing.Size(82, 24)
        Me.CC.TabIndex = 111
        '
        'BC
        '
        Me.BC.FormattingEnabled = True
        Me.BC.Location = New System.Drawing.Point(222, 100)
        Me.BC.Name = "BC"
        Me.BC.Size = New System.Drawing.Size(82, 24)
        Me.BC.TabIndex = 110
        '
        'AC
        '
        Me.AC.FormattingEnabled = True
        Me.AC.Location = New System.Drawing.Point(222, 70)
        Me.AC.Name = "AC"
        Me.AC.Size = New System.Drawing.Size(82, 24)
        Me.AC.TabIndex = 109
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(590, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 17)
        Me.Label32.TabIndex = 136
        Me.Label32.Text = "Ctrl"
        '
        'ZC
        '
        Me.ZC.FormattingEnabled = True
        Me.ZC.Location = New System.Drawing.Point(579, 428)
        Me.ZC.Name = "ZC"
        Me.ZC.Size = New System.Drawing.Size(82, 24)
        Me.ZC.TabIndex = 135
        '
        'YC
        '
        Me.YC.FormattingEnabled = True
        Me.YC.Location = New System.Drawing.Point(579, 398)
        Me.YC.Name = "YC"
        Me.YC.Size = New System.Drawing.Size(82, 24)
        Me.YC.TabIndex = 134
        '
        'XC
        '
        Me.XC.FormattingEnabled = True
        Me.XC.Location = New System.Drawing.Point(579, 368)
        Me.XC.Name = "XC"
        Me.XC.Size = New System.Drawing.Size(82, 24)
        Me.XC.TabIndex = 133
        '
        'WC
        '
        Me.WC.FormattingEnabled = True
        Me.WC.Location = New System.Drawing.Point(579, 338)
        Me.WC.Name = "WC"
        Me.WC.Size = New System.Drawing.Size(82, 24)
        Me.WC.TabIndex = 132
        '
        'VC
        '
        Me.VC.FormattingEnabled = True
        Me.VC.Location = New System.Drawing.Point(579, 308)
        Me.VC.Name = "VC"
        Me.VC.Size = New System.Drawing.Size(82, 24)
        Me.VC.TabIndex = 131
        '
        'UC
        '
        Me.UC.FormattingEnabled = True
        Me.UC.Location = New System.Drawing.Point(579, 278)
        Me.UC.Name = "UC"
        Me.UC.Size = New System.Drawing.Size(82, 24)
        Me.UC.TabIndex = 130
        '
        'TC
        '
        Me.TC.FormattingEnabled = True
        Me.TC.Location = New System.Drawing.Point(579, 248)
        Me.TC.Name = "TC"
        Me.TC.Size = New System.Drawing.Size(82, 24)
        Me.TC.TabIndex = 129
        '
        'SC
        '
        Me.SC.FormattingEnabled = True
        Me.SC.Location = New System.Drawing.Point(579, 218)
        Me.SC.Name = "SC"
        Me.SC.Size = New System.Drawing.Size(82, 24)
        Me.SC.TabIndex = 128
        '
        'RC
        '
        Me.RC.FormattingEnabled = True
        Me.RC.Location = New System.Drawing.Point(579, 188)
        Me.RC.Name = "RC"
        Me.RC.Size = New System.Drawing.Size(82, 24)
        Me.RC.TabIndex = 127
        '
        'QC
        '
        Me.QC.FormattingEnabled = True
        Me.QC.Location = New System.Drawing.Point(579, 158)
        Me.QC.Name = "QC"
        Me.QC.Size = New System.Drawing.Size(82, 24)
        Me.QC.TabIndex = 126
        '
        'PC
        '
        Me.PC.FormattingEnabled = True
        Me.PC.Location = New System.Drawing.Point(579, 128)
        Me.PC.Name = "PC"
        Me.PC.Size = New System.Drawing.Size(82, 24)
        Me.PC.TabIndex = 125
        '
        'OC
        '
        Me.OC.FormattingEnabled = True
        Me.OC.Location = New System.Drawing.Point(579, 98)
        Me.OC.Name = "OC"
        Me.OC.Size = New System.Drawing.Size(82, 24)
        Me.OC.TabIndex = 124
        '
        'NC
        '
        Me.NC.FormattingEnabled = True
        Me.NC.Location = New System.Drawing.Point(579, 68)
        Me.NC.Name = "NC"
        Me.NC.Size = New System.Drawing.Size(82, 24)
        Me.NC.TabIndex = 123
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(20, 484)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 25)
        Me.Label33.TabIndex = 137
        Me.Label33.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(62, 484)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 25)
        Me.Label34.TabIndex = 138
        Me.Label34.Text = "1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(102, 484)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 25)
        Me.Label35.TabIndex = 139
        Me.Label35.Text = "2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(137, 484)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 25)
        Me.Label36.TabIndex = 140
        Me.Label36.Text = "3"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(178, 484)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 25)
        Me.Label37.TabIndex = 141
        Me.Label37.Text = "4"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(217, 484)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(23, 25)
        Me.Label38.TabIndex = 142
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(255, 484)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(23, 25)
        Me.Label39.TabIndex = 143
        Me.Label39.Text = "6"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(373, 484)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 25)
        Me.Label40.TabIndex = 146
        Me.Label40.Text = "9"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(335, 484)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 25)
        Me.Label41.TabIndex = 145
        Me.Label41.Text = "8"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(295, 484)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(23, 25)
        Me.Label42.TabIndex = 144
        Me.Label42.Text = "7"
        '
        'c0
        '
        Me.c0.FormattingEnabled = True
        Me.c0.Location = New System.Drawing.Point(12, 512)
        Me.c0.Name = "c0"
        Me.c0.Size = New System.Drawing.Size(40, 24)
        Me.c0.TabIndex = 147
        '
        'c1
        '
        Me.c1.FormattingEnabled = True
        Me.c1.Location = New System.Drawing.Point(51, 512)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(40, 24)
        Me.c1.TabIndex = 148
        '
        'c3
        '
        Me.c3.FormattingEnabled = True
        Me.c3.Location = New System.Drawing.Point(129, 512)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(40, 24)
        Me.c3.TabIndex = 150
        '
        'c2
        '
        Me.c2.FormattingEnabled = True
        Me.c2.Location = New System.Drawing.Point(90, 512)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(40, 24)
        Me.c2.TabIndex = 149
        '
        'c7
        '
        Me.c7.FormattingEnabled = True
        Me.c7.Location = New System.Drawing.Point(285, 512)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(40, 24)
        Me.c7.TabIndex = 154
        '
        'c6
        '
        Me.c6.FormattingEnabled = True
        Me.c6.Location = New System.Drawing.Point(246, 512)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(40, 24)
        Me.c6.TabIndex = 153
        '
        'c5
        '
        Me.c5.FormattingEnabled = True
        Me.c5.Location = New System.Drawing.Point(207, 512)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(40, 24)
        Me.c5.TabIndex = 152
        '
        'c4
        '
        Me.c4.FormattingEnabled = True
        Me.c4.Location = New System.Drawing.Point(168, 512)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(40, 24)
        Me.c4.TabIndex = 151
        '
        'c9
        '
        Me.c9.FormattingEnabled = True
        Me.c9.Location = New System.Drawing.Point(363, 512)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(40, 24)
        Me.c9.TabIndex = 156
        '
        'c8
        '
        Me.c8.FormattingEnabled = True
        Me.c8.Location = New System.Drawing.Point(324, 512)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(40, 24)
        Me.c8.TabIndex = 155
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 554)
        Me.Controls.Add(Me.c9)
        Me.Controls.Add(Me.c8)
        Me.Controls.Add(Me.c7)
        Me.Controls.Add(Me.c6)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.c0)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.ZC)
        Me.Controls.Add(Me.YC)
        Me.Controls.Add(Me.XC)
        Me.Controls.Add(Me.WC)
        Me.Controls.Add(Me.VC)
        Me.Controls.Add(Me.UC)
        Me.Controls.Add(Me.TC)
        Me.Controls.Add(Me.SC)
        Me.Controls.Add(Me.RC)
        Me.Controls.Add(Me.QC)
        Me.Controls.Add(Me.PC)
        Me.Controls.Add(Me.OC)
        Me.Controls.Add(Me.NC)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.MC)
        Me.Controls.Add(Me.LC)
        Me.Controls.Add(Me.KC)
        Me.Controls.Add(Me.JC)
        Me.Controls.Add(Me.IC)
        Me.Controls.Add(Me.HC)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.FC)
        Me.Controls.Add(Me.EC)
        Me.Controls.Add(Me.DC)
        Me.Controls.Add(Me.CC)
        Me.Controls.Add(Me.BC)
        Me.Controls.Add(Me.AC)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.ZL)
        Me.Controls.Add(Me.ZU)
        Me.Controls.Add(Me.YL)
        Me.Controls.Add(Me.YU)
        Me.Controls.Add(Me.XL)
        Me.Controls.Add(Me.XU)
        Me.Controls.Add(Me.WL)
        Me.Controls.Add(Me.WU)
        Me.Controls.Add(Me.VL)
        Me.Controls.Add(Me.VU)
        Me.Controls.Add(Me.UL)
        Me.Controls.Add(Me.UU)
        Me.Controls.Add(Me.TL)
        Me.Controls.Add(Me.TU)
        Me.Controls.Add(Me.SL)
        Me.Controls.Add(Me.SU)
        Me.Controls.Add(Me.RL)
        Me.Controls.Add(Me.RU)
        Me.Controls.Add(Me.QL)
        Me.Controls.Add(Me.QU)
        Me.Controls.Add(Me.PL)
        Me.Controls.Add(Me.PU)
        Me.Controls.Add(Me.OL)
        Me.Controls.Add(Me.OU)
        Me.Controls.Add(Me.NL)
        Me.Controls.Add(Me.NU)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ML)
        Me.Controls.Add(Me.MU)
        Me.Controls.Add(Me.LL)
        Me.Controls.Add(Me.LU)
        Me.Controls.Add(Me.KL)
        Me.Controls.Add(Me.KU)
        Me.Controls.Add(Me.JL)
        Me.Controls.Add(Me.JU)
        Me.Controls.Add(Me.IL)
        Me.Controls.Add(Me.IU)
        Me.Controls.Add(Me.HL)
        Me.Controls.Add(Me.HU)
        Me.Controls.Add(Me.GL)
        Me.Controls.Add(Me.GU)
        Me.Controls.Add(Me.FL)
        Me.Controls.Add(Me.FU)
        Me.Controls.Add(Me.EL)
        Me.Controls.Add(Me.EU)
        Me.Controls.Add(Me.DL)
        Me.Controls.Add(Me.DU)
        Me.Controls.Add(Me.CL)
        Me.Controls.Add(Me.CU)
        Me.Controls.Add(Me.BL)
        Me.Controls.Add(Me.BU)
        Me.Controls.Add(Me.AL)
        Me.Controls.Add(Me.AU)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form2"
        Me.Text = "Configure Keyboard"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AU As System.Windows.Forms.ComboBox
    Friend WithEvents AL As System.Windows.Forms.ComboBox
    Friend WithEvents BL As System.Windows.Forms.ComboBox
    Friend WithEvents BU As System.Windows.Forms.ComboBox
    Friend WithEvents CL As System.Windows.Forms.ComboBox
    Friend WithEvents CU As System.Windows.Forms.ComboBox
    Friend WithEvents DL As System.Windows.Forms.ComboBox
    Friend WithEvents DU As System.Windows.Forms.ComboBox
    Friend WithEvents EL As System.Windows.Forms.ComboBox
    Friend WithEvents EU As System.Windows.Forms.ComboBox
    Friend WithEvents FL As System.Windows.Forms.ComboBox
    Friend WithEvents FU As System.Windows.Forms.ComboBox
    Friend WithEvents GL As System.Windows.Forms.ComboBox
    Friend WithEvents GU As System.Windows.Forms.ComboBox
    Friend WithEvents HL As System.Windows.Forms.ComboBox
    Friend WithEvents HU As System.Windows.Forms.ComboBox
    Friend WithEvents IL As System.Windows.Forms.ComboBox
    Friend WithEvents IU As System.Windows.Forms.ComboBox
    Friend WithEvents JL As System.Windows.Forms.ComboBox
    Friend WithEvents JU As System.Windows.Forms.ComboBox
    Friend WithEvents KL As System.Windows.Forms.ComboBox
    Friend WithEvents KU As System.Windows.Forms.ComboBox
    Friend WithEvents LL As System.Windows.Forms.ComboBox
    Friend WithEvents LU As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MU As System.Windows.Forms.ComboBox
    Friend WithEvents ML As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ZL As System.Windows.Forms.ComboBox
    Friend WithEvents ZU As System.Windows.Forms.ComboBox
    Friend WithEvents YL As System.Windows.Forms.ComboBox
    Friend WithEvents YU As System.Windows.Forms.ComboBox
    Friend WithEvents XL As System.Windows.Forms.ComboBox
    Friend WithEvents XU As System.Windows.Forms.ComboBox
    Friend WithEvents WL As System.Windows.Forms.ComboBox
    Friend WithEvents WU As System.Windows.Forms.ComboBox
    Friend WithEvents VL As System.Windows.Forms.ComboBox
    Friend WithEvents VU As System.Windows.Forms.ComboBox
    Friend WithEvents UL As System.Windows.Forms.ComboBox
    Friend WithEvents UU As System.Windows.Forms.ComboBox
    Friend WithEvents TL As System.Windows.Forms.ComboBox
    Friend WithEvents TU As System.Windows.Forms.ComboBox
    Friend WithEvents SL As System.Windows.Forms.ComboBox
    Friend WithEvents SU As System.Windows.Forms.ComboBox
    Friend WithEvents RL As System.Windows.Forms.ComboBox
    Friend WithEvents RU As System.Windows.Forms.ComboBox
    Friend WithEvents QL As System.Windows.Forms.ComboBox
    Friend WithEvents QU As System.Windows.Forms.ComboBox
    Friend WithEvents PL As System.Windows.Forms.ComboBox
    Friend WithEvents PU As System.Windows.Forms.ComboBox
    Friend WithEvents OL As System.Windows.Forms.ComboBox
    Friend WithEvents OU As System.Windows.Forms.ComboBox
    Friend WithEvents NL As System.Windows.Forms.ComboBox
    Friend WithEvents NU As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents comboConfigurations As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents MC As System.Windows.Forms.ComboBox
    Friend WithEvents LC As System.Windows.Forms.ComboBox
    Friend WithEvents KC As System.Windows.Forms.ComboBox
    Friend WithEvents JC As System.Windows.Forms.ComboBox
    Friend WithEvents IC As System.Windows.Forms.ComboBox
    Friend WithEvents HC As System.Windows.Forms.ComboBox
    Friend WithEvents GC As System.Windows.Forms.ComboBox
    Friend WithEvents FC As System.Windows.Forms.ComboBox
    Friend WithEvents EC As System.Windows.Forms.ComboBox
    Friend WithEvents DC As System.Windows.Forms.ComboBox
    Friend WithEvents CC As System.Windows.Forms.ComboBox
    Friend WithEvents BC As System.Windows.Forms.ComboBox
    Friend WithEvents AC As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ZC As System.Windows.Forms.ComboBox
    Friend WithEvents YC As System.Windows.Forms.ComboBox
    Friend WithEvents XC As System.Windows.Forms.ComboBox
    Friend WithEvents WC As System.Windows.Forms.ComboBox
    Friend WithEvents VC As System.Windows.Forms.ComboBox
    Friend WithEvents UC As System.Windows.Forms.ComboBox
    Friend WithEvents TC As System.Windows.Forms.ComboBox
    Friend WithEvents SC As System.Windows.Forms.ComboBox
    Friend WithEvents RC As System.Windows.Forms.ComboBox
    Friend WithEvents QC As System.Windows.Forms.ComboBox
    Friend WithEvents PC As System.Windows.Forms.ComboBox
    Friend WithEvents OC As System.Windows.Forms.ComboBox
    Friend WithEvents NC As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents c0 As System.Windows.Forms.ComboBox
    Friend WithEvents c1 As System.Windows.Forms.ComboBox
    Friend WithEvents c3 As System.Windows.Forms.ComboBox
    Friend WithEvents c2 As System.Windows.Forms.ComboBox
    Friend WithEvents c7 As System.Windows.Forms.ComboBox
    Friend WithEvents c6 As System.Windows.Forms.ComboBox
    Friend WithEvents c5 As System.Windows.Forms.ComboBox
    Friend WithEvents c4 As System.Windows.Forms.ComboBox
    Friend WithEvents c9 As System.Windows.Forms.ComboBox
    Friend WithEvents c8 As System.Windows.Forms.ComboBox
End Class
