Partial Friend Class frmSetup
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSetup))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.VarOutline = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.Frame10 = New System.Windows.Forms.GroupBox
		Me._comEx_25 = New System.Windows.Forms.ComboBox
		Me._comEx_24 = New System.Windows.Forms.ComboBox
		Me._comEx_23 = New System.Windows.Forms.ComboBox
		Me._comEx_22 = New System.Windows.Forms.ComboBox
		Me._comEx_21 = New System.Windows.Forms.ComboBox
		Me._comEx_20 = New System.Windows.Forms.ComboBox
		Me._comEx_19 = New System.Windows.Forms.ComboBox
		Me._comEx_18 = New System.Windows.Forms.ComboBox
		Me._comEx_17 = New System.Windows.Forms.ComboBox
		Me._comEx_16 = New System.Windows.Forms.ComboBox
		Me._comEx_15 = New System.Windows.Forms.ComboBox
		Me._comEx_14 = New System.Windows.Forms.ComboBox
		Me._comEx_13 = New System.Windows.Forms.ComboBox
		Me._comEx_12 = New System.Windows.Forms.ComboBox
		Me._comEx_11 = New System.Windows.Forms.ComboBox
		Me._comEx_10 = New System.Windows.Forms.ComboBox
		Me._comEx_9 = New System.Windows.Forms.ComboBox
		Me._comEx_8 = New System.Windows.Forms.ComboBox
		Me._comEx_7 = New System.Windows.Forms.ComboBox
		Me._comEx_6 = New System.Windows.Forms.ComboBox
		Me._comEx_5 = New System.Windows.Forms.ComboBox
		Me._comEx_4 = New System.Windows.Forms.ComboBox
		Me._comEx_3 = New System.Windows.Forms.ComboBox
		Me._comEx_2 = New System.Windows.Forms.ComboBox
		Me._comEx_1 = New System.Windows.Forms.ComboBox
		Me._comEx_0 = New System.Windows.Forms.ComboBox
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me._txtH_25 = New System.Windows.Forms.TextBox
		Me._txtH_24 = New System.Windows.Forms.TextBox
		Me._txtH_23 = New System.Windows.Forms.TextBox
		Me._txtH_22 = New System.Windows.Forms.TextBox
		Me._txtH_21 = New System.Windows.Forms.TextBox
		Me._txtH_20 = New System.Windows.Forms.TextBox
		Me._txtH_19 = New System.Windows.Forms.TextBox
		Me._txtH_18 = New System.Windows.Forms.TextBox
		Me._txtH_17 = New System.Windows.Forms.TextBox
		Me._txtH_16 = New System.Windows.Forms.TextBox
		Me._txtH_15 = New System.Windows.Forms.TextBox
		Me._txtH_14 = New System.Windows.Forms.TextBox
		Me._txtH_13 = New System.Windows.Forms.TextBox
		Me._txtH_12 = New System.Windows.Forms.TextBox
		Me._txtH_11 = New System.Windows.Forms.TextBox
		Me._txtH_10 = New System.Windows.Forms.TextBox
		Me._txtH_9 = New System.Windows.Forms.TextBox
		Me._txtH_8 = New System.Windows.Forms.TextBox
		Me._txtH_7 = New System.Windows.Forms.TextBox
		Me._txtH_6 = New System.Windows.Forms.TextBox
		Me._txtH_5 = New System.Windows.Forms.TextBox
		Me._txtH_4 = New System.Windows.Forms.TextBox
		Me._txtH_3 = New System.Windows.Forms.TextBox
		Me._txtH_2 = New System.Windows.Forms.TextBox
		Me._txtH_1 = New System.Windows.Forms.TextBox
		Me._txtH_0 = New System.Windows.Forms.TextBox
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me._comP_25 = New System.Windows.Forms.ComboBox
		Me._comP_24 = New System.Windows.Forms.ComboBox
		Me._comP_23 = New System.Windows.Forms.ComboBox
		Me._comP_22 = New System.Windows.Forms.ComboBox
		Me._comP_21 = New System.Windows.Forms.ComboBox
		Me._comP_20 = New System.Windows.Forms.ComboBox
		Me._comP_19 = New System.Windows.Forms.ComboBox
		Me._comP_18 = New System.Windows.Forms.ComboBox
		Me._comP_17 = New System.Windows.Forms.ComboBox
		Me._comP_16 = New System.Windows.Forms.ComboBox
		Me._comP_15 = New System.Windows.Forms.ComboBox
		Me._comP_14 = New System.Windows.Forms.ComboBox
		Me._comP_13 = New System.Windows.Forms.ComboBox
		Me._comP_12 = New System.Windows.Forms.ComboBox
		Me._comP_11 = New System.Windows.Forms.ComboBox
		Me._comP_10 = New System.Windows.Forms.ComboBox
		Me._comP_9 = New System.Windows.Forms.ComboBox
		Me._comP_8 = New System.Windows.Forms.ComboBox
		Me._comP_7 = New System.Windows.Forms.ComboBox
		Me._comP_6 = New System.Windows.Forms.ComboBox
		Me._comP_5 = New System.Windows.Forms.ComboBox
		Me._comP_4 = New System.Windows.Forms.ComboBox
		Me._comP_3 = New System.Windows.Forms.ComboBox
		Me._comP_2 = New System.Windows.Forms.ComboBox
		Me._comP_1 = New System.Windows.Forms.ComboBox
		Me._comP_0 = New System.Windows.Forms.ComboBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me._txtFS_25 = New System.Windows.Forms.TextBox
		Me._txtFS_24 = New System.Windows.Forms.TextBox
		Me._txtFS_23 = New System.Windows.Forms.TextBox
		Me._txtFS_22 = New System.Windows.Forms.TextBox
		Me._txtFS_21 = New System.Windows.Forms.TextBox
		Me._txtFS_20 = New System.Windows.Forms.TextBox
		Me._txtFS_19 = New System.Windows.Forms.TextBox
		Me._txtFS_18 = New System.Windows.Forms.TextBox
		Me._txtFS_17 = New System.Windows.Forms.TextBox
		Me._txtFS_16 = New System.Windows.Forms.TextBox
		Me._txtFS_15 = New System.Windows.Forms.TextBox
		Me._txtFS_14 = New System.Windows.Forms.TextBox
		Me._txtFS_13 = New System.Windows.Forms.TextBox
		Me._txtFS_12 = New System.Windows.Forms.TextBox
		Me._txtFS_11 = New System.Windows.Forms.TextBox
		Me._txtFS_10 = New System.Windows.Forms.TextBox
		Me._txtFS_9 = New System.Windows.Forms.TextBox
		Me._txtFS_8 = New System.Windows.Forms.TextBox
		Me._txtFS_7 = New System.Windows.Forms.TextBox
		Me._txtFS_6 = New System.Windows.Forms.TextBox
		Me._txtFS_5 = New System.Windows.Forms.TextBox
		Me._txtFS_4 = New System.Windows.Forms.TextBox
		Me._txtFS_3 = New System.Windows.Forms.TextBox
		Me._txtFS_2 = New System.Windows.Forms.TextBox
		Me._txtFS_1 = New System.Windows.Forms.TextBox
		Me._txtFS_0 = New System.Windows.Forms.TextBox
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me._comBG_25 = New System.Windows.Forms.ComboBox
		Me._comBG_24 = New System.Windows.Forms.ComboBox
		Me._comBG_23 = New System.Windows.Forms.ComboBox
		Me._comBG_22 = New System.Windows.Forms.ComboBox
		Me._comBG_21 = New System.Windows.Forms.ComboBox
		Me._comBG_20 = New System.Windows.Forms.ComboBox
		Me._comBG_19 = New System.Windows.Forms.ComboBox
		Me._comBG_18 = New System.Windows.Forms.ComboBox
		Me._comBG_17 = New System.Windows.Forms.ComboBox
		Me._comBG_16 = New System.Windows.Forms.ComboBox
		Me._comBG_15 = New System.Windows.Forms.ComboBox
		Me._comBG_14 = New System.Windows.Forms.ComboBox
		Me._comBG_13 = New System.Windows.Forms.ComboBox
		Me._comBG_12 = New System.Windows.Forms.ComboBox
		Me._comBG_11 = New System.Windows.Forms.ComboBox
		Me._comBG_10 = New System.Windows.Forms.ComboBox
		Me._comBG_9 = New System.Windows.Forms.ComboBox
		Me._comBG_8 = New System.Windows.Forms.ComboBox
		Me._comBG_7 = New System.Windows.Forms.ComboBox
		Me._comBG_6 = New System.Windows.Forms.ComboBox
		Me._comBG_5 = New System.Windows.Forms.ComboBox
		Me._comBG_4 = New System.Windows.Forms.ComboBox
		Me._comBG_3 = New System.Windows.Forms.ComboBox
		Me._comBG_2 = New System.Windows.Forms.ComboBox
		Me._comBG_1 = New System.Windows.Forms.ComboBox
		Me._comBG_0 = New System.Windows.Forms.ComboBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._lblName_25 = New System.Windows.Forms.Label
		Me._lblName_24 = New System.Windows.Forms.Label
		Me._lblName_23 = New System.Windows.Forms.Label
		Me._lblName_22 = New System.Windows.Forms.Label
		Me._lblName_21 = New System.Windows.Forms.Label
		Me._lblName_20 = New System.Windows.Forms.Label
		Me._lblName_19 = New System.Windows.Forms.Label
		Me._lblName_18 = New System.Windows.Forms.Label
		Me._lblName_17 = New System.Windows.Forms.Label
		Me._lblName_16 = New System.Windows.Forms.Label
		Me._lblName_15 = New System.Windows.Forms.Label
		Me._lblName_14 = New System.Windows.Forms.Label
		Me._lblName_13 = New System.Windows.Forms.Label
		Me._lblName_12 = New System.Windows.Forms.Label
		Me._lblName_11 = New System.Windows.Forms.Label
		Me._lblName_10 = New System.Windows.Forms.Label
		Me._lblName_9 = New System.Windows.Forms.Label
		Me._lblName_8 = New System.Windows.Forms.Label
		Me._lblName_7 = New System.Windows.Forms.Label
		Me._lblName_6 = New System.Windows.Forms.Label
		Me._lblName_5 = New System.Windows.Forms.Label
		Me._lblName_4 = New System.Windows.Forms.Label
		Me._lblName_3 = New System.Windows.Forms.Label
		Me._lblName_2 = New System.Windows.Forms.Label
		Me._lblName_1 = New System.Windows.Forms.Label
		Me._lblName_0 = New System.Windows.Forms.Label
		Me.btnOK = New System.Windows.Forms.Button
		Me.btnCancel = New System.Windows.Forms.Button
		Me.btnApply = New System.Windows.Forms.Button
		Me.VarSelect = New System.Windows.Forms.Panel
		CType(Me.VarOutline, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.Frame10.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Panel1.Controls.Add(Me.PictureBox1)
		Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Panel1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Panel1.Size = New System.Drawing.Size(96, 536)
		Me.Panel1.TabIndex = 12
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(24, 120)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
		Me.PictureBox1.TabIndex = 23
		Me.PictureBox1.TabStop = False
		'
		'Frame9
		'
		Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame9.Controls.Add(Me.Frame10)
		Me.Frame9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(624, 8)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(97, 464)
		Me.Frame9.TabIndex = 94
		Me.Frame9.TabStop = False
		Me.Frame9.Text = "Export Format"
		'
		'Frame10
		'
		Me.Frame10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame10.Controls.Add(Me._comEx_25)
		Me.Frame10.Controls.Add(Me._comEx_24)
		Me.Frame10.Controls.Add(Me._comEx_23)
		Me.Frame10.Controls.Add(Me._comEx_22)
		Me.Frame10.Controls.Add(Me._comEx_21)
		Me.Frame10.Controls.Add(Me._comEx_20)
		Me.Frame10.Controls.Add(Me._comEx_19)
		Me.Frame10.Controls.Add(Me._comEx_18)
		Me.Frame10.Controls.Add(Me._comEx_17)
		Me.Frame10.Controls.Add(Me._comEx_16)
		Me.Frame10.Controls.Add(Me._comEx_15)
		Me.Frame10.Controls.Add(Me._comEx_14)
		Me.Frame10.Controls.Add(Me._comEx_13)
		Me.Frame10.Controls.Add(Me._comEx_12)
		Me.Frame10.Controls.Add(Me._comEx_11)
		Me.Frame10.Controls.Add(Me._comEx_10)
		Me.Frame10.Controls.Add(Me._comEx_9)
		Me.Frame10.Controls.Add(Me._comEx_8)
		Me.Frame10.Controls.Add(Me._comEx_7)
		Me.Frame10.Controls.Add(Me._comEx_6)
		Me.Frame10.Controls.Add(Me._comEx_5)
		Me.Frame10.Controls.Add(Me._comEx_4)
		Me.Frame10.Controls.Add(Me._comEx_3)
		Me.Frame10.Controls.Add(Me._comEx_2)
		Me.Frame10.Controls.Add(Me._comEx_1)
		Me.Frame10.Controls.Add(Me._comEx_0)
		Me.Frame10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame10.Location = New System.Drawing.Point(24, 16)
		Me.Frame10.Name = "Frame10"
		Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame10.Size = New System.Drawing.Size(49, 440)
		Me.Frame10.TabIndex = 65
		Me.Frame10.TabStop = False
		Me.Frame10.Text = "POSI"
		'
		'_comEx_25
		'
		Me._comEx_25.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_25.Location = New System.Drawing.Point(8, 416)
		Me._comEx_25.Name = "_comEx_25"
		Me._comEx_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_25.Size = New System.Drawing.Size(34, 22)
		Me._comEx_25.TabIndex = 48
		Me._comEx_25.Text = "Combo1"
		'
		'_comEx_24
		'
		Me._comEx_24.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_24.Location = New System.Drawing.Point(8, 400)
		Me._comEx_24.Name = "_comEx_24"
		Me._comEx_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_24.Size = New System.Drawing.Size(34, 22)
		Me._comEx_24.TabIndex = 47
		Me._comEx_24.Text = "Combo1"
		'
		'_comEx_23
		'
		Me._comEx_23.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_23.Location = New System.Drawing.Point(8, 384)
		Me._comEx_23.Name = "_comEx_23"
		Me._comEx_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_23.Size = New System.Drawing.Size(34, 22)
		Me._comEx_23.TabIndex = 46
		Me._comEx_23.Text = "Combo1"
		'
		'_comEx_22
		'
		Me._comEx_22.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_22.Location = New System.Drawing.Point(8, 368)
		Me._comEx_22.Name = "_comEx_22"
		Me._comEx_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_22.Size = New System.Drawing.Size(34, 22)
		Me._comEx_22.TabIndex = 45
		Me._comEx_22.Text = "Combo1"
		'
		'_comEx_21
		'
		Me._comEx_21.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_21.Location = New System.Drawing.Point(8, 352)
		Me._comEx_21.Name = "_comEx_21"
		Me._comEx_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_21.Size = New System.Drawing.Size(34, 22)
		Me._comEx_21.TabIndex = 44
		Me._comEx_21.Text = "Combo1"
		'
		'_comEx_20
		'
		Me._comEx_20.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_20.Location = New System.Drawing.Point(8, 336)
		Me._comEx_20.Name = "_comEx_20"
		Me._comEx_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_20.Size = New System.Drawing.Size(34, 22)
		Me._comEx_20.TabIndex = 43
		Me._comEx_20.Text = "Combo1"
		'
		'_comEx_19
		'
		Me._comEx_19.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_19.Location = New System.Drawing.Point(8, 320)
		Me._comEx_19.Name = "_comEx_19"
		Me._comEx_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_19.Size = New System.Drawing.Size(34, 22)
		Me._comEx_19.TabIndex = 42
		Me._comEx_19.Text = "Combo1"
		'
		'_comEx_18
		'
		Me._comEx_18.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_18.Location = New System.Drawing.Point(8, 304)
		Me._comEx_18.Name = "_comEx_18"
		Me._comEx_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_18.Size = New System.Drawing.Size(34, 22)
		Me._comEx_18.TabIndex = 41
		Me._comEx_18.Text = "Combo1"
		'
		'_comEx_17
		'
		Me._comEx_17.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_17.Location = New System.Drawing.Point(8, 288)
		Me._comEx_17.Name = "_comEx_17"
		Me._comEx_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_17.Size = New System.Drawing.Size(34, 22)
		Me._comEx_17.TabIndex = 39
		Me._comEx_17.Text = "Combo1"
		'
		'_comEx_16
		'
		Me._comEx_16.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_16.Location = New System.Drawing.Point(8, 272)
		Me._comEx_16.Name = "_comEx_16"
		Me._comEx_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_16.Size = New System.Drawing.Size(34, 22)
		Me._comEx_16.TabIndex = 37
		Me._comEx_16.Text = "Combo1"
		'
		'_comEx_15
		'
		Me._comEx_15.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_15.Location = New System.Drawing.Point(8, 256)
		Me._comEx_15.Name = "_comEx_15"
		Me._comEx_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_15.Size = New System.Drawing.Size(34, 22)
		Me._comEx_15.TabIndex = 35
		Me._comEx_15.Text = "Combo1"
		'
		'_comEx_14
		'
		Me._comEx_14.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_14.Location = New System.Drawing.Point(8, 240)
		Me._comEx_14.Name = "_comEx_14"
		Me._comEx_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_14.Size = New System.Drawing.Size(34, 22)
		Me._comEx_14.TabIndex = 33
		Me._comEx_14.Text = "Combo1"
		'
		'_comEx_13
		'
		Me._comEx_13.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_13.Location = New System.Drawing.Point(8, 224)
		Me._comEx_13.Name = "_comEx_13"
		Me._comEx_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_13.Size = New System.Drawing.Size(34, 22)
		Me._comEx_13.TabIndex = 31
		Me._comEx_13.Text = "Combo1"
		'
		'_comEx_12
		'
		Me._comEx_12.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_12.Location = New System.Drawing.Point(8, 208)
		Me._comEx_12.Name = "_comEx_12"
		Me._comEx_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_12.Size = New System.Drawing.Size(34, 22)
		Me._comEx_12.TabIndex = 29
		Me._comEx_12.Text = "Combo1"
		'
		'_comEx_11
		'
		Me._comEx_11.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_11.Location = New System.Drawing.Point(8, 192)
		Me._comEx_11.Name = "_comEx_11"
		Me._comEx_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_11.Size = New System.Drawing.Size(34, 22)
		Me._comEx_11.TabIndex = 27
		Me._comEx_11.Text = "Combo1"
		'
		'_comEx_10
		'
		Me._comEx_10.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_10.Location = New System.Drawing.Point(8, 176)
		Me._comEx_10.Name = "_comEx_10"
		Me._comEx_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_10.Size = New System.Drawing.Size(34, 22)
		Me._comEx_10.TabIndex = 25
		Me._comEx_10.Text = "Combo1"
		'
		'_comEx_9
		'
		Me._comEx_9.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_9.Location = New System.Drawing.Point(8, 160)
		Me._comEx_9.Name = "_comEx_9"
		Me._comEx_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_9.Size = New System.Drawing.Size(34, 22)
		Me._comEx_9.TabIndex = 23
		Me._comEx_9.Text = "Combo1"
		'
		'_comEx_8
		'
		Me._comEx_8.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_8.Location = New System.Drawing.Point(8, 144)
		Me._comEx_8.Name = "_comEx_8"
		Me._comEx_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_8.Size = New System.Drawing.Size(34, 22)
		Me._comEx_8.TabIndex = 21
		Me._comEx_8.Text = "Combo1"
		'
		'_comEx_7
		'
		Me._comEx_7.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_7.Location = New System.Drawing.Point(8, 128)
		Me._comEx_7.Name = "_comEx_7"
		Me._comEx_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_7.Size = New System.Drawing.Size(34, 22)
		Me._comEx_7.TabIndex = 19
		Me._comEx_7.Text = "Combo1"
		'
		'_comEx_6
		'
		Me._comEx_6.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_6.Location = New System.Drawing.Point(8, 112)
		Me._comEx_6.Name = "_comEx_6"
		Me._comEx_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_6.Size = New System.Drawing.Size(34, 22)
		Me._comEx_6.TabIndex = 17
		Me._comEx_6.Text = "Combo1"
		'
		'_comEx_5
		'
		Me._comEx_5.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_5.Location = New System.Drawing.Point(8, 96)
		Me._comEx_5.Name = "_comEx_5"
		Me._comEx_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_5.Size = New System.Drawing.Size(34, 22)
		Me._comEx_5.TabIndex = 15
		Me._comEx_5.Text = "Combo1"
		'
		'_comEx_4
		'
		Me._comEx_4.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_4.Location = New System.Drawing.Point(8, 80)
		Me._comEx_4.Name = "_comEx_4"
		Me._comEx_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_4.Size = New System.Drawing.Size(34, 22)
		Me._comEx_4.TabIndex = 13
		Me._comEx_4.Text = "Combo1"
		'
		'_comEx_3
		'
		Me._comEx_3.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_3.Location = New System.Drawing.Point(8, 64)
		Me._comEx_3.Name = "_comEx_3"
		Me._comEx_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_3.Size = New System.Drawing.Size(34, 22)
		Me._comEx_3.TabIndex = 11
		Me._comEx_3.Text = "Combo1"
		'
		'_comEx_2
		'
		Me._comEx_2.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_2.Location = New System.Drawing.Point(8, 48)
		Me._comEx_2.Name = "_comEx_2"
		Me._comEx_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_2.Size = New System.Drawing.Size(34, 22)
		Me._comEx_2.TabIndex = 9
		Me._comEx_2.Text = "Combo1"
		'
		'_comEx_1
		'
		Me._comEx_1.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_1.Location = New System.Drawing.Point(8, 32)
		Me._comEx_1.Name = "_comEx_1"
		Me._comEx_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_1.Size = New System.Drawing.Size(34, 22)
		Me._comEx_1.TabIndex = 7
		Me._comEx_1.Text = "Combo1"
		'
		'_comEx_0
		'
		Me._comEx_0.BackColor = System.Drawing.SystemColors.Window
		Me._comEx_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._comEx_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comEx_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comEx_0.Location = New System.Drawing.Point(8, 16)
		Me._comEx_0.Name = "_comEx_0"
		Me._comEx_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comEx_0.Size = New System.Drawing.Size(34, 22)
		Me._comEx_0.TabIndex = 5
		Me._comEx_0.Text = "Combo1"
		'
		'Frame8
		'
		Me.Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame8.Controls.Add(Me._txtH_25)
		Me.Frame8.Controls.Add(Me._txtH_24)
		Me.Frame8.Controls.Add(Me._txtH_23)
		Me.Frame8.Controls.Add(Me._txtH_22)
		Me.Frame8.Controls.Add(Me._txtH_21)
		Me.Frame8.Controls.Add(Me._txtH_20)
		Me.Frame8.Controls.Add(Me._txtH_19)
		Me.Frame8.Controls.Add(Me._txtH_18)
		Me.Frame8.Controls.Add(Me._txtH_17)
		Me.Frame8.Controls.Add(Me._txtH_16)
		Me.Frame8.Controls.Add(Me._txtH_15)
		Me.Frame8.Controls.Add(Me._txtH_14)
		Me.Frame8.Controls.Add(Me._txtH_13)
		Me.Frame8.Controls.Add(Me._txtH_12)
		Me.Frame8.Controls.Add(Me._txtH_11)
		Me.Frame8.Controls.Add(Me._txtH_10)
		Me.Frame8.Controls.Add(Me._txtH_9)
		Me.Frame8.Controls.Add(Me._txtH_8)
		Me.Frame8.Controls.Add(Me._txtH_7)
		Me.Frame8.Controls.Add(Me._txtH_6)
		Me.Frame8.Controls.Add(Me._txtH_5)
		Me.Frame8.Controls.Add(Me._txtH_4)
		Me.Frame8.Controls.Add(Me._txtH_3)
		Me.Frame8.Controls.Add(Me._txtH_2)
		Me.Frame8.Controls.Add(Me._txtH_1)
		Me.Frame8.Controls.Add(Me._txtH_0)
		Me.Frame8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(264, 8)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(73, 464)
		Me.Frame8.TabIndex = 92
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "Header"
		'
		'_txtH_25
		'
		Me._txtH_25.AcceptsReturn = True
		Me._txtH_25.AutoSize = False
		Me._txtH_25.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_25.Location = New System.Drawing.Point(8, 432)
		Me._txtH_25.MaxLength = 0
		Me._txtH_25.Name = "_txtH_25"
		Me._txtH_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_25.Size = New System.Drawing.Size(57, 19)
		Me._txtH_25.TabIndex = 112
		Me._txtH_25.Text = ""
		'
		'_txtH_24
		'
		Me._txtH_24.AcceptsReturn = True
		Me._txtH_24.AutoSize = False
		Me._txtH_24.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_24.Location = New System.Drawing.Point(8, 416)
		Me._txtH_24.MaxLength = 0
		Me._txtH_24.Name = "_txtH_24"
		Me._txtH_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_24.Size = New System.Drawing.Size(57, 19)
		Me._txtH_24.TabIndex = 111
		Me._txtH_24.Text = ""
		'
		'_txtH_23
		'
		Me._txtH_23.AcceptsReturn = True
		Me._txtH_23.AutoSize = False
		Me._txtH_23.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_23.Location = New System.Drawing.Point(8, 400)
		Me._txtH_23.MaxLength = 0
		Me._txtH_23.Name = "_txtH_23"
		Me._txtH_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_23.Size = New System.Drawing.Size(57, 19)
		Me._txtH_23.TabIndex = 110
		Me._txtH_23.Text = ""
		'
		'_txtH_22
		'
		Me._txtH_22.AcceptsReturn = True
		Me._txtH_22.AutoSize = False
		Me._txtH_22.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_22.Location = New System.Drawing.Point(8, 384)
		Me._txtH_22.MaxLength = 0
		Me._txtH_22.Name = "_txtH_22"
		Me._txtH_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_22.Size = New System.Drawing.Size(57, 19)
		Me._txtH_22.TabIndex = 109
		Me._txtH_22.Text = ""
		'
		'_txtH_21
		'
		Me._txtH_21.AcceptsReturn = True
		Me._txtH_21.AutoSize = False
		Me._txtH_21.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_21.Location = New System.Drawing.Point(8, 368)
		Me._txtH_21.MaxLength = 0
		Me._txtH_21.Name = "_txtH_21"
		Me._txtH_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_21.Size = New System.Drawing.Size(57, 19)
		Me._txtH_21.TabIndex = 108
		Me._txtH_21.Text = ""
		'
		'_txtH_20
		'
		Me._txtH_20.AcceptsReturn = True
		Me._txtH_20.AutoSize = False
		Me._txtH_20.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_20.Location = New System.Drawing.Point(8, 352)
		Me._txtH_20.MaxLength = 0
		Me._txtH_20.Name = "_txtH_20"
		Me._txtH_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_20.Size = New System.Drawing.Size(57, 19)
		Me._txtH_20.TabIndex = 107
		Me._txtH_20.Text = ""
		'
		'_txtH_19
		'
		Me._txtH_19.AcceptsReturn = True
		Me._txtH_19.AutoSize = False
		Me._txtH_19.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_19.Location = New System.Drawing.Point(8, 336)
		Me._txtH_19.MaxLength = 0
		Me._txtH_19.Name = "_txtH_19"
		Me._txtH_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_19.Size = New System.Drawing.Size(57, 19)
		Me._txtH_19.TabIndex = 106
		Me._txtH_19.Text = ""
		'
		'_txtH_18
		'
		Me._txtH_18.AcceptsReturn = True
		Me._txtH_18.AutoSize = False
		Me._txtH_18.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_18.Location = New System.Drawing.Point(8, 320)
		Me._txtH_18.MaxLength = 0
		Me._txtH_18.Name = "_txtH_18"
		Me._txtH_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_18.Size = New System.Drawing.Size(57, 19)
		Me._txtH_18.TabIndex = 105
		Me._txtH_18.Text = ""
		'
		'_txtH_17
		'
		Me._txtH_17.AcceptsReturn = True
		Me._txtH_17.AutoSize = False
		Me._txtH_17.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_17.Location = New System.Drawing.Point(8, 304)
		Me._txtH_17.MaxLength = 0
		Me._txtH_17.Name = "_txtH_17"
		Me._txtH_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_17.Size = New System.Drawing.Size(57, 19)
		Me._txtH_17.TabIndex = 104
		Me._txtH_17.Text = ""
		'
		'_txtH_16
		'
		Me._txtH_16.AcceptsReturn = True
		Me._txtH_16.AutoSize = False
		Me._txtH_16.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_16.Location = New System.Drawing.Point(8, 288)
		Me._txtH_16.MaxLength = 0
		Me._txtH_16.Name = "_txtH_16"
		Me._txtH_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_16.Size = New System.Drawing.Size(57, 19)
		Me._txtH_16.TabIndex = 103
		Me._txtH_16.Text = ""
		'
		'_txtH_15
		'
		Me._txtH_15.AcceptsReturn = True
		Me._txtH_15.AutoSize = False
		Me._txtH_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_15.Location = New System.Drawing.Point(8, 272)
		Me._txtH_15.MaxLength = 0
		Me._txtH_15.Name = "_txtH_15"
		Me._txtH_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_15.Size = New System.Drawing.Size(57, 19)
		Me._txtH_15.TabIndex = 102
		Me._txtH_15.Text = ""
		'
		'_txtH_14
		'
		Me._txtH_14.AcceptsReturn = True
		Me._txtH_14.AutoSize = False
		Me._txtH_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_14.Location = New System.Drawing.Point(8, 256)
		Me._txtH_14.MaxLength = 0
		Me._txtH_14.Name = "_txtH_14"
		Me._txtH_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_14.Size = New System.Drawing.Size(57, 19)
		Me._txtH_14.TabIndex = 101
		Me._txtH_14.Text = ""
		'
		'_txtH_13
		'
		Me._txtH_13.AcceptsReturn = True
		Me._txtH_13.AutoSize = False
		Me._txtH_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_13.Location = New System.Drawing.Point(8, 240)
		Me._txtH_13.MaxLength = 0
		Me._txtH_13.Name = "_txtH_13"
		Me._txtH_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_13.Size = New System.Drawing.Size(57, 19)
		Me._txtH_13.TabIndex = 100
		Me._txtH_13.Text = ""
		'
		'_txtH_12
		'
		Me._txtH_12.AcceptsReturn = True
		Me._txtH_12.AutoSize = False
		Me._txtH_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_12.Location = New System.Drawing.Point(8, 224)
		Me._txtH_12.MaxLength = 0
		Me._txtH_12.Name = "_txtH_12"
		Me._txtH_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_12.Size = New System.Drawing.Size(57, 19)
		Me._txtH_12.TabIndex = 99
		Me._txtH_12.Text = ""
		'
		'_txtH_11
		'
		Me._txtH_11.AcceptsReturn = True
		Me._txtH_11.AutoSize = False
		Me._txtH_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_11.Location = New System.Drawing.Point(8, 208)
		Me._txtH_11.MaxLength = 0
		Me._txtH_11.Name = "_txtH_11"
		Me._txtH_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_11.Size = New System.Drawing.Size(57, 19)
		Me._txtH_11.TabIndex = 98
		Me._txtH_11.Text = ""
		'
		'_txtH_10
		'
		Me._txtH_10.AcceptsReturn = True
		Me._txtH_10.AutoSize = False
		Me._txtH_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_10.Location = New System.Drawing.Point(8, 192)
		Me._txtH_10.MaxLength = 0
		Me._txtH_10.Name = "_txtH_10"
		Me._txtH_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_10.Size = New System.Drawing.Size(57, 19)
		Me._txtH_10.TabIndex = 97
		Me._txtH_10.Text = ""
		'
		'_txtH_9
		'
		Me._txtH_9.AcceptsReturn = True
		Me._txtH_9.AutoSize = False
		Me._txtH_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_9.Location = New System.Drawing.Point(8, 176)
		Me._txtH_9.MaxLength = 0
		Me._txtH_9.Name = "_txtH_9"
		Me._txtH_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_9.Size = New System.Drawing.Size(57, 19)
		Me._txtH_9.TabIndex = 96
		Me._txtH_9.Text = ""
		'
		'_txtH_8
		'
		Me._txtH_8.AcceptsReturn = True
		Me._txtH_8.AutoSize = False
		Me._txtH_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_8.Location = New System.Drawing.Point(8, 160)
		Me._txtH_8.MaxLength = 0
		Me._txtH_8.Name = "_txtH_8"
		Me._txtH_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_8.Size = New System.Drawing.Size(57, 19)
		Me._txtH_8.TabIndex = 95
		Me._txtH_8.Text = ""
		'
		'_txtH_7
		'
		Me._txtH_7.AcceptsReturn = True
		Me._txtH_7.AutoSize = False
		Me._txtH_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_7.Location = New System.Drawing.Point(8, 144)
		Me._txtH_7.MaxLength = 0
		Me._txtH_7.Name = "_txtH_7"
		Me._txtH_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_7.Size = New System.Drawing.Size(57, 19)
		Me._txtH_7.TabIndex = 94
		Me._txtH_7.Text = ""
		'
		'_txtH_6
		'
		Me._txtH_6.AcceptsReturn = True
		Me._txtH_6.AutoSize = False
		Me._txtH_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_6.Location = New System.Drawing.Point(8, 128)
		Me._txtH_6.MaxLength = 0
		Me._txtH_6.Name = "_txtH_6"
		Me._txtH_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_6.Size = New System.Drawing.Size(57, 19)
		Me._txtH_6.TabIndex = 93
		Me._txtH_6.Text = ""
		'
		'_txtH_5
		'
		Me._txtH_5.AcceptsReturn = True
		Me._txtH_5.AutoSize = False
		Me._txtH_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_5.Location = New System.Drawing.Point(8, 112)
		Me._txtH_5.MaxLength = 0
		Me._txtH_5.Name = "_txtH_5"
		Me._txtH_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_5.Size = New System.Drawing.Size(57, 19)
		Me._txtH_5.TabIndex = 92
		Me._txtH_5.Text = ""
		'
		'_txtH_4
		'
		Me._txtH_4.AcceptsReturn = True
		Me._txtH_4.AutoSize = False
		Me._txtH_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_4.Location = New System.Drawing.Point(8, 96)
		Me._txtH_4.MaxLength = 0
		Me._txtH_4.Name = "_txtH_4"
		Me._txtH_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_4.Size = New System.Drawing.Size(57, 19)
		Me._txtH_4.TabIndex = 91
		Me._txtH_4.Text = ""
		'
		'_txtH_3
		'
		Me._txtH_3.AcceptsReturn = True
		Me._txtH_3.AutoSize = False
		Me._txtH_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_3.Location = New System.Drawing.Point(8, 80)
		Me._txtH_3.MaxLength = 0
		Me._txtH_3.Name = "_txtH_3"
		Me._txtH_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_3.Size = New System.Drawing.Size(57, 19)
		Me._txtH_3.TabIndex = 90
		Me._txtH_3.Text = ""
		'
		'_txtH_2
		'
		Me._txtH_2.AcceptsReturn = True
		Me._txtH_2.AutoSize = False
		Me._txtH_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_2.Location = New System.Drawing.Point(8, 64)
		Me._txtH_2.MaxLength = 0
		Me._txtH_2.Name = "_txtH_2"
		Me._txtH_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_2.Size = New System.Drawing.Size(57, 19)
		Me._txtH_2.TabIndex = 89
		Me._txtH_2.Text = ""
		'
		'_txtH_1
		'
		Me._txtH_1.AcceptsReturn = True
		Me._txtH_1.AutoSize = False
		Me._txtH_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_1.Location = New System.Drawing.Point(8, 48)
		Me._txtH_1.MaxLength = 0
		Me._txtH_1.Name = "_txtH_1"
		Me._txtH_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_1.Size = New System.Drawing.Size(57, 19)
		Me._txtH_1.TabIndex = 88
		Me._txtH_1.Text = ""
		'
		'_txtH_0
		'
		Me._txtH_0.AcceptsReturn = True
		Me._txtH_0.AutoSize = False
		Me._txtH_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtH_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtH_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtH_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtH_0.Location = New System.Drawing.Point(8, 32)
		Me._txtH_0.MaxLength = 0
		Me._txtH_0.Name = "_txtH_0"
		Me._txtH_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtH_0.Size = New System.Drawing.Size(57, 19)
		Me._txtH_0.TabIndex = 87
		Me._txtH_0.Text = ""
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame6.Controls.Add(Me.Frame7)
		Me.Frame6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(512, 8)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(97, 464)
		Me.Frame6.TabIndex = 91
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Print Position"
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame7.Controls.Add(Me._comP_25)
		Me.Frame7.Controls.Add(Me._comP_24)
		Me.Frame7.Controls.Add(Me._comP_23)
		Me.Frame7.Controls.Add(Me._comP_22)
		Me.Frame7.Controls.Add(Me._comP_21)
		Me.Frame7.Controls.Add(Me._comP_20)
		Me.Frame7.Controls.Add(Me._comP_19)
		Me.Frame7.Controls.Add(Me._comP_18)
		Me.Frame7.Controls.Add(Me._comP_17)
		Me.Frame7.Controls.Add(Me._comP_16)
		Me.Frame7.Controls.Add(Me._comP_15)
		Me.Frame7.Controls.Add(Me._comP_14)
		Me.Frame7.Controls.Add(Me._comP_13)
		Me.Frame7.Controls.Add(Me._comP_12)
		Me.Frame7.Controls.Add(Me._comP_11)
		Me.Frame7.Controls.Add(Me._comP_10)
		Me.Frame7.Controls.Add(Me._comP_9)
		Me.Frame7.Controls.Add(Me._comP_8)
		Me.Frame7.Controls.Add(Me._comP_7)
		Me.Frame7.Controls.Add(Me._comP_6)
		Me.Frame7.Controls.Add(Me._comP_5)
		Me.Frame7.Controls.Add(Me._comP_4)
		Me.Frame7.Controls.Add(Me._comP_3)
		Me.Frame7.Controls.Add(Me._comP_2)
		Me.Frame7.Controls.Add(Me._comP_1)
		Me.Frame7.Controls.Add(Me._comP_0)
		Me.Frame7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(24, 16)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(49, 440)
		Me.Frame7.TabIndex = 65
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "POSI"
		'
		'_comP_25
		'
		Me._comP_25.BackColor = System.Drawing.SystemColors.Window
		Me._comP_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_25.Location = New System.Drawing.Point(8, 416)
		Me._comP_25.Name = "_comP_25"
		Me._comP_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_25.Size = New System.Drawing.Size(34, 22)
		Me._comP_25.TabIndex = 48
		Me._comP_25.Text = "Combo1"
		'
		'_comP_24
		'
		Me._comP_24.BackColor = System.Drawing.SystemColors.Window
		Me._comP_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_24.Location = New System.Drawing.Point(8, 400)
		Me._comP_24.Name = "_comP_24"
		Me._comP_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_24.Size = New System.Drawing.Size(34, 22)
		Me._comP_24.TabIndex = 47
		Me._comP_24.Text = "Combo1"
		'
		'_comP_23
		'
		Me._comP_23.BackColor = System.Drawing.SystemColors.Window
		Me._comP_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_23.Location = New System.Drawing.Point(8, 384)
		Me._comP_23.Name = "_comP_23"
		Me._comP_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_23.Size = New System.Drawing.Size(34, 22)
		Me._comP_23.TabIndex = 46
		Me._comP_23.Text = "Combo1"
		'
		'_comP_22
		'
		Me._comP_22.BackColor = System.Drawing.SystemColors.Window
		Me._comP_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_22.Location = New System.Drawing.Point(8, 368)
		Me._comP_22.Name = "_comP_22"
		Me._comP_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_22.Size = New System.Drawing.Size(34, 22)
		Me._comP_22.TabIndex = 45
		Me._comP_22.Text = "Combo1"
		'
		'_comP_21
		'
		Me._comP_21.BackColor = System.Drawing.SystemColors.Window
		Me._comP_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_21.Location = New System.Drawing.Point(8, 352)
		Me._comP_21.Name = "_comP_21"
		Me._comP_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_21.Size = New System.Drawing.Size(34, 22)
		Me._comP_21.TabIndex = 44
		Me._comP_21.Text = "Combo1"
		'
		'_comP_20
		'
		Me._comP_20.BackColor = System.Drawing.SystemColors.Window
		Me._comP_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_20.Location = New System.Drawing.Point(8, 336)
		Me._comP_20.Name = "_comP_20"
		Me._comP_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_20.Size = New System.Drawing.Size(34, 22)
		Me._comP_20.TabIndex = 43
		Me._comP_20.Text = "Combo1"
		'
		'_comP_19
		'
		Me._comP_19.BackColor = System.Drawing.SystemColors.Window
		Me._comP_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_19.Location = New System.Drawing.Point(8, 320)
		Me._comP_19.Name = "_comP_19"
		Me._comP_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_19.Size = New System.Drawing.Size(34, 22)
		Me._comP_19.TabIndex = 42
		Me._comP_19.Text = "Combo1"
		'
		'_comP_18
		'
		Me._comP_18.BackColor = System.Drawing.SystemColors.Window
		Me._comP_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_18.Location = New System.Drawing.Point(8, 304)
		Me._comP_18.Name = "_comP_18"
		Me._comP_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_18.Size = New System.Drawing.Size(34, 22)
		Me._comP_18.TabIndex = 41
		Me._comP_18.Text = "Combo1"
		'
		'_comP_17
		'
		Me._comP_17.BackColor = System.Drawing.SystemColors.Window
		Me._comP_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_17.Location = New System.Drawing.Point(8, 288)
		Me._comP_17.Name = "_comP_17"
		Me._comP_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_17.Size = New System.Drawing.Size(34, 22)
		Me._comP_17.TabIndex = 39
		Me._comP_17.Text = "Combo1"
		'
		'_comP_16
		'
		Me._comP_16.BackColor = System.Drawing.SystemColors.Window
		Me._comP_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_16.Location = New System.Drawing.Point(8, 272)
		Me._comP_16.Name = "_comP_16"
		Me._comP_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_16.Size = New System.Drawing.Size(34, 22)
		Me._comP_16.TabIndex = 37
		Me._comP_16.Text = "Combo1"
		'
		'_comP_15
		'
		Me._comP_15.BackColor = System.Drawing.SystemColors.Window
		Me._comP_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_15.Location = New System.Drawing.Point(8, 256)
		Me._comP_15.Name = "_comP_15"
		Me._comP_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_15.Size = New System.Drawing.Size(34, 22)
		Me._comP_15.TabIndex = 35
		Me._comP_15.Text = "Combo1"
		'
		'_comP_14
		'
		Me._comP_14.BackColor = System.Drawing.SystemColors.Window
		Me._comP_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_14.Location = New System.Drawing.Point(8, 240)
		Me._comP_14.Name = "_comP_14"
		Me._comP_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_14.Size = New System.Drawing.Size(34, 22)
		Me._comP_14.TabIndex = 33
		Me._comP_14.Text = "Combo1"
		'
		'_comP_13
		'
		Me._comP_13.BackColor = System.Drawing.SystemColors.Window
		Me._comP_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_13.Location = New System.Drawing.Point(8, 224)
		Me._comP_13.Name = "_comP_13"
		Me._comP_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_13.Size = New System.Drawing.Size(34, 22)
		Me._comP_13.TabIndex = 31
		Me._comP_13.Text = "Combo1"
		'
		'_comP_12
		'
		Me._comP_12.BackColor = System.Drawing.SystemColors.Window
		Me._comP_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_12.Location = New System.Drawing.Point(8, 208)
		Me._comP_12.Name = "_comP_12"
		Me._comP_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_12.Size = New System.Drawing.Size(34, 22)
		Me._comP_12.TabIndex = 29
		Me._comP_12.Text = "Combo1"
		'
		'_comP_11
		'
		Me._comP_11.BackColor = System.Drawing.SystemColors.Window
		Me._comP_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_11.Location = New System.Drawing.Point(8, 192)
		Me._comP_11.Name = "_comP_11"
		Me._comP_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_11.Size = New System.Drawing.Size(34, 22)
		Me._comP_11.TabIndex = 27
		Me._comP_11.Text = "Combo1"
		'
		'_comP_10
		'
		Me._comP_10.BackColor = System.Drawing.SystemColors.Window
		Me._comP_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_10.Location = New System.Drawing.Point(8, 176)
		Me._comP_10.Name = "_comP_10"
		Me._comP_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_10.Size = New System.Drawing.Size(34, 22)
		Me._comP_10.TabIndex = 25
		Me._comP_10.Text = "Combo1"
		'
		'_comP_9
		'
		Me._comP_9.BackColor = System.Drawing.SystemColors.Window
		Me._comP_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_9.Location = New System.Drawing.Point(8, 160)
		Me._comP_9.Name = "_comP_9"
		Me._comP_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_9.Size = New System.Drawing.Size(34, 22)
		Me._comP_9.TabIndex = 23
		Me._comP_9.Text = "Combo1"
		'
		'_comP_8
		'
		Me._comP_8.BackColor = System.Drawing.SystemColors.Window
		Me._comP_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_8.Location = New System.Drawing.Point(8, 144)
		Me._comP_8.Name = "_comP_8"
		Me._comP_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_8.Size = New System.Drawing.Size(34, 22)
		Me._comP_8.TabIndex = 21
		Me._comP_8.Text = "Combo1"
		'
		'_comP_7
		'
		Me._comP_7.BackColor = System.Drawing.SystemColors.Window
		Me._comP_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_7.Location = New System.Drawing.Point(8, 128)
		Me._comP_7.Name = "_comP_7"
		Me._comP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_7.Size = New System.Drawing.Size(34, 22)
		Me._comP_7.TabIndex = 19
		Me._comP_7.Text = "Combo1"
		'
		'_comP_6
		'
		Me._comP_6.BackColor = System.Drawing.SystemColors.Window
		Me._comP_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_6.Location = New System.Drawing.Point(8, 112)
		Me._comP_6.Name = "_comP_6"
		Me._comP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_6.Size = New System.Drawing.Size(34, 22)
		Me._comP_6.TabIndex = 17
		Me._comP_6.Text = "Combo1"
		'
		'_comP_5
		'
		Me._comP_5.BackColor = System.Drawing.SystemColors.Window
		Me._comP_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_5.Location = New System.Drawing.Point(8, 96)
		Me._comP_5.Name = "_comP_5"
		Me._comP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_5.Size = New System.Drawing.Size(34, 22)
		Me._comP_5.TabIndex = 15
		Me._comP_5.Text = "Combo1"
		'
		'_comP_4
		'
		Me._comP_4.BackColor = System.Drawing.SystemColors.Window
		Me._comP_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_4.Location = New System.Drawing.Point(8, 80)
		Me._comP_4.Name = "_comP_4"
		Me._comP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_4.Size = New System.Drawing.Size(34, 22)
		Me._comP_4.TabIndex = 13
		Me._comP_4.Text = "Combo1"
		'
		'_comP_3
		'
		Me._comP_3.BackColor = System.Drawing.SystemColors.Window
		Me._comP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_3.Location = New System.Drawing.Point(8, 64)
		Me._comP_3.Name = "_comP_3"
		Me._comP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_3.Size = New System.Drawing.Size(34, 22)
		Me._comP_3.TabIndex = 11
		Me._comP_3.Text = "Combo1"
		'
		'_comP_2
		'
		Me._comP_2.BackColor = System.Drawing.SystemColors.Window
		Me._comP_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_2.Location = New System.Drawing.Point(8, 48)
		Me._comP_2.Name = "_comP_2"
		Me._comP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_2.Size = New System.Drawing.Size(34, 22)
		Me._comP_2.TabIndex = 9
		Me._comP_2.Text = "Combo1"
		'
		'_comP_1
		'
		Me._comP_1.BackColor = System.Drawing.SystemColors.Window
		Me._comP_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_1.Location = New System.Drawing.Point(8, 32)
		Me._comP_1.Name = "_comP_1"
		Me._comP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_1.Size = New System.Drawing.Size(34, 22)
		Me._comP_1.TabIndex = 7
		Me._comP_1.Text = "Combo1"
		'
		'_comP_0
		'
		Me._comP_0.BackColor = System.Drawing.SystemColors.Window
		Me._comP_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._comP_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comP_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comP_0.Location = New System.Drawing.Point(8, 16)
		Me._comP_0.Name = "_comP_0"
		Me._comP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comP_0.Size = New System.Drawing.Size(34, 22)
		Me._comP_0.TabIndex = 5
		Me._comP_0.Text = "Combo1"
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame3.Controls.Add(Me.Frame4)
		Me.Frame3.Controls.Add(Me.Frame5)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(352, 8)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(144, 464)
		Me.Frame3.TabIndex = 90
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Screen Display"
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame4.Controls.Add(Me._txtFS_25)
		Me.Frame4.Controls.Add(Me._txtFS_24)
		Me.Frame4.Controls.Add(Me._txtFS_23)
		Me.Frame4.Controls.Add(Me._txtFS_22)
		Me.Frame4.Controls.Add(Me._txtFS_21)
		Me.Frame4.Controls.Add(Me._txtFS_20)
		Me.Frame4.Controls.Add(Me._txtFS_19)
		Me.Frame4.Controls.Add(Me._txtFS_18)
		Me.Frame4.Controls.Add(Me._txtFS_17)
		Me.Frame4.Controls.Add(Me._txtFS_16)
		Me.Frame4.Controls.Add(Me._txtFS_15)
		Me.Frame4.Controls.Add(Me._txtFS_14)
		Me.Frame4.Controls.Add(Me._txtFS_13)
		Me.Frame4.Controls.Add(Me._txtFS_12)
		Me.Frame4.Controls.Add(Me._txtFS_11)
		Me.Frame4.Controls.Add(Me._txtFS_10)
		Me.Frame4.Controls.Add(Me._txtFS_9)
		Me.Frame4.Controls.Add(Me._txtFS_8)
		Me.Frame4.Controls.Add(Me._txtFS_7)
		Me.Frame4.Controls.Add(Me._txtFS_6)
		Me.Frame4.Controls.Add(Me._txtFS_5)
		Me.Frame4.Controls.Add(Me._txtFS_4)
		Me.Frame4.Controls.Add(Me._txtFS_3)
		Me.Frame4.Controls.Add(Me._txtFS_2)
		Me.Frame4.Controls.Add(Me._txtFS_1)
		Me.Frame4.Controls.Add(Me._txtFS_0)
		Me.Frame4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(64, 16)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(73, 440)
		Me.Frame4.TabIndex = 66
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Field Size"
		'
		'_txtFS_25
		'
		Me._txtFS_25.AcceptsReturn = True
		Me._txtFS_25.AutoSize = False
		Me._txtFS_25.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_25.Location = New System.Drawing.Point(8, 416)
		Me._txtFS_25.MaxLength = 0
		Me._txtFS_25.Name = "_txtFS_25"
		Me._txtFS_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_25.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_25.TabIndex = 92
		Me._txtFS_25.Text = ""
		'
		'_txtFS_24
		'
		Me._txtFS_24.AcceptsReturn = True
		Me._txtFS_24.AutoSize = False
		Me._txtFS_24.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_24.Location = New System.Drawing.Point(8, 400)
		Me._txtFS_24.MaxLength = 0
		Me._txtFS_24.Name = "_txtFS_24"
		Me._txtFS_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_24.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_24.TabIndex = 91
		Me._txtFS_24.Text = ""
		'
		'_txtFS_23
		'
		Me._txtFS_23.AcceptsReturn = True
		Me._txtFS_23.AutoSize = False
		Me._txtFS_23.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_23.Location = New System.Drawing.Point(8, 384)
		Me._txtFS_23.MaxLength = 0
		Me._txtFS_23.Name = "_txtFS_23"
		Me._txtFS_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_23.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_23.TabIndex = 90
		Me._txtFS_23.Text = ""
		'
		'_txtFS_22
		'
		Me._txtFS_22.AcceptsReturn = True
		Me._txtFS_22.AutoSize = False
		Me._txtFS_22.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_22.Location = New System.Drawing.Point(8, 368)
		Me._txtFS_22.MaxLength = 0
		Me._txtFS_22.Name = "_txtFS_22"
		Me._txtFS_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_22.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_22.TabIndex = 89
		Me._txtFS_22.Text = ""
		'
		'_txtFS_21
		'
		Me._txtFS_21.AcceptsReturn = True
		Me._txtFS_21.AutoSize = False
		Me._txtFS_21.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_21.Location = New System.Drawing.Point(8, 352)
		Me._txtFS_21.MaxLength = 0
		Me._txtFS_21.Name = "_txtFS_21"
		Me._txtFS_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_21.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_21.TabIndex = 88
		Me._txtFS_21.Text = ""
		'
		'_txtFS_20
		'
		Me._txtFS_20.AcceptsReturn = True
		Me._txtFS_20.AutoSize = False
		Me._txtFS_20.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_20.Location = New System.Drawing.Point(8, 336)
		Me._txtFS_20.MaxLength = 0
		Me._txtFS_20.Name = "_txtFS_20"
		Me._txtFS_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_20.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_20.TabIndex = 87
		Me._txtFS_20.Text = ""
		'
		'_txtFS_19
		'
		Me._txtFS_19.AcceptsReturn = True
		Me._txtFS_19.AutoSize = False
		Me._txtFS_19.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_19.Location = New System.Drawing.Point(8, 320)
		Me._txtFS_19.MaxLength = 0
		Me._txtFS_19.Name = "_txtFS_19"
		Me._txtFS_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_19.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_19.TabIndex = 86
		Me._txtFS_19.Text = ""
		'
		'_txtFS_18
		'
		Me._txtFS_18.AcceptsReturn = True
		Me._txtFS_18.AutoSize = False
		Me._txtFS_18.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_18.Location = New System.Drawing.Point(8, 304)
		Me._txtFS_18.MaxLength = 0
		Me._txtFS_18.Name = "_txtFS_18"
		Me._txtFS_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_18.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_18.TabIndex = 85
		Me._txtFS_18.Text = ""
		'
		'_txtFS_17
		'
		Me._txtFS_17.AcceptsReturn = True
		Me._txtFS_17.AutoSize = False
		Me._txtFS_17.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_17.Location = New System.Drawing.Point(8, 288)
		Me._txtFS_17.MaxLength = 0
		Me._txtFS_17.Name = "_txtFS_17"
		Me._txtFS_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_17.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_17.TabIndex = 84
		Me._txtFS_17.Text = ""
		'
		'_txtFS_16
		'
		Me._txtFS_16.AcceptsReturn = True
		Me._txtFS_16.AutoSize = False
		Me._txtFS_16.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_16.Location = New System.Drawing.Point(8, 272)
		Me._txtFS_16.MaxLength = 0
		Me._txtFS_16.Name = "_txtFS_16"
		Me._txtFS_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_16.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_16.TabIndex = 83
		Me._txtFS_16.Text = ""
		'
		'_txtFS_15
		'
		Me._txtFS_15.AcceptsReturn = True
		Me._txtFS_15.AutoSize = False
		Me._txtFS_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_15.Location = New System.Drawing.Point(8, 256)
		Me._txtFS_15.MaxLength = 0
		Me._txtFS_15.Name = "_txtFS_15"
		Me._txtFS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_15.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_15.TabIndex = 82
		Me._txtFS_15.Text = ""
		'
		'_txtFS_14
		'
		Me._txtFS_14.AcceptsReturn = True
		Me._txtFS_14.AutoSize = False
		Me._txtFS_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_14.Location = New System.Drawing.Point(8, 240)
		Me._txtFS_14.MaxLength = 0
		Me._txtFS_14.Name = "_txtFS_14"
		Me._txtFS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_14.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_14.TabIndex = 81
		Me._txtFS_14.Text = ""
		'
		'_txtFS_13
		'
		Me._txtFS_13.AcceptsReturn = True
		Me._txtFS_13.AutoSize = False
		Me._txtFS_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_13.Location = New System.Drawing.Point(8, 224)
		Me._txtFS_13.MaxLength = 0
		Me._txtFS_13.Name = "_txtFS_13"
		Me._txtFS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_13.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_13.TabIndex = 80
		Me._txtFS_13.Text = ""
		'
		'_txtFS_12
		'
		Me._txtFS_12.AcceptsReturn = True
		Me._txtFS_12.AutoSize = False
		Me._txtFS_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_12.Location = New System.Drawing.Point(8, 208)
		Me._txtFS_12.MaxLength = 0
		Me._txtFS_12.Name = "_txtFS_12"
		Me._txtFS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_12.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_12.TabIndex = 79
		Me._txtFS_12.Text = ""
		'
		'_txtFS_11
		'
		Me._txtFS_11.AcceptsReturn = True
		Me._txtFS_11.AutoSize = False
		Me._txtFS_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_11.Location = New System.Drawing.Point(8, 192)
		Me._txtFS_11.MaxLength = 0
		Me._txtFS_11.Name = "_txtFS_11"
		Me._txtFS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_11.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_11.TabIndex = 78
		Me._txtFS_11.Text = ""
		'
		'_txtFS_10
		'
		Me._txtFS_10.AcceptsReturn = True
		Me._txtFS_10.AutoSize = False
		Me._txtFS_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_10.Location = New System.Drawing.Point(8, 176)
		Me._txtFS_10.MaxLength = 0
		Me._txtFS_10.Name = "_txtFS_10"
		Me._txtFS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_10.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_10.TabIndex = 77
		Me._txtFS_10.Text = ""
		'
		'_txtFS_9
		'
		Me._txtFS_9.AcceptsReturn = True
		Me._txtFS_9.AutoSize = False
		Me._txtFS_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_9.Location = New System.Drawing.Point(8, 160)
		Me._txtFS_9.MaxLength = 0
		Me._txtFS_9.Name = "_txtFS_9"
		Me._txtFS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_9.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_9.TabIndex = 76
		Me._txtFS_9.Text = ""
		'
		'_txtFS_8
		'
		Me._txtFS_8.AcceptsReturn = True
		Me._txtFS_8.AutoSize = False
		Me._txtFS_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_8.Location = New System.Drawing.Point(8, 144)
		Me._txtFS_8.MaxLength = 0
		Me._txtFS_8.Name = "_txtFS_8"
		Me._txtFS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_8.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_8.TabIndex = 75
		Me._txtFS_8.Text = ""
		'
		'_txtFS_7
		'
		Me._txtFS_7.AcceptsReturn = True
		Me._txtFS_7.AutoSize = False
		Me._txtFS_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_7.Location = New System.Drawing.Point(8, 128)
		Me._txtFS_7.MaxLength = 0
		Me._txtFS_7.Name = "_txtFS_7"
		Me._txtFS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_7.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_7.TabIndex = 74
		Me._txtFS_7.Text = ""
		'
		'_txtFS_6
		'
		Me._txtFS_6.AcceptsReturn = True
		Me._txtFS_6.AutoSize = False
		Me._txtFS_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_6.Location = New System.Drawing.Point(8, 112)
		Me._txtFS_6.MaxLength = 0
		Me._txtFS_6.Name = "_txtFS_6"
		Me._txtFS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_6.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_6.TabIndex = 73
		Me._txtFS_6.Text = ""
		'
		'_txtFS_5
		'
		Me._txtFS_5.AcceptsReturn = True
		Me._txtFS_5.AutoSize = False
		Me._txtFS_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_5.Location = New System.Drawing.Point(8, 96)
		Me._txtFS_5.MaxLength = 0
		Me._txtFS_5.Name = "_txtFS_5"
		Me._txtFS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_5.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_5.TabIndex = 72
		Me._txtFS_5.Text = ""
		'
		'_txtFS_4
		'
		Me._txtFS_4.AcceptsReturn = True
		Me._txtFS_4.AutoSize = False
		Me._txtFS_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_4.Location = New System.Drawing.Point(8, 80)
		Me._txtFS_4.MaxLength = 0
		Me._txtFS_4.Name = "_txtFS_4"
		Me._txtFS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_4.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_4.TabIndex = 71
		Me._txtFS_4.Text = ""
		'
		'_txtFS_3
		'
		Me._txtFS_3.AcceptsReturn = True
		Me._txtFS_3.AutoSize = False
		Me._txtFS_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_3.Location = New System.Drawing.Point(8, 64)
		Me._txtFS_3.MaxLength = 0
		Me._txtFS_3.Name = "_txtFS_3"
		Me._txtFS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_3.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_3.TabIndex = 70
		Me._txtFS_3.Text = ""
		'
		'_txtFS_2
		'
		Me._txtFS_2.AcceptsReturn = True
		Me._txtFS_2.AutoSize = False
		Me._txtFS_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_2.Location = New System.Drawing.Point(8, 48)
		Me._txtFS_2.MaxLength = 0
		Me._txtFS_2.Name = "_txtFS_2"
		Me._txtFS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_2.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_2.TabIndex = 69
		Me._txtFS_2.Text = ""
		'
		'_txtFS_1
		'
		Me._txtFS_1.AcceptsReturn = True
		Me._txtFS_1.AutoSize = False
		Me._txtFS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_1.Location = New System.Drawing.Point(8, 32)
		Me._txtFS_1.MaxLength = 0
		Me._txtFS_1.Name = "_txtFS_1"
		Me._txtFS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_1.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_1.TabIndex = 68
		Me._txtFS_1.Text = ""
		'
		'_txtFS_0
		'
		Me._txtFS_0.AcceptsReturn = True
		Me._txtFS_0.AutoSize = False
		Me._txtFS_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtFS_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFS_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFS_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtFS_0.Location = New System.Drawing.Point(8, 16)
		Me._txtFS_0.MaxLength = 0
		Me._txtFS_0.Name = "_txtFS_0"
		Me._txtFS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFS_0.Size = New System.Drawing.Size(57, 19)
		Me._txtFS_0.TabIndex = 67
		Me._txtFS_0.Text = ""
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame5.Controls.Add(Me._comBG_25)
		Me.Frame5.Controls.Add(Me._comBG_24)
		Me.Frame5.Controls.Add(Me._comBG_23)
		Me.Frame5.Controls.Add(Me._comBG_22)
		Me.Frame5.Controls.Add(Me._comBG_21)
		Me.Frame5.Controls.Add(Me._comBG_20)
		Me.Frame5.Controls.Add(Me._comBG_19)
		Me.Frame5.Controls.Add(Me._comBG_18)
		Me.Frame5.Controls.Add(Me._comBG_17)
		Me.Frame5.Controls.Add(Me._comBG_16)
		Me.Frame5.Controls.Add(Me._comBG_15)
		Me.Frame5.Controls.Add(Me._comBG_14)
		Me.Frame5.Controls.Add(Me._comBG_13)
		Me.Frame5.Controls.Add(Me._comBG_12)
		Me.Frame5.Controls.Add(Me._comBG_11)
		Me.Frame5.Controls.Add(Me._comBG_10)
		Me.Frame5.Controls.Add(Me._comBG_9)
		Me.Frame5.Controls.Add(Me._comBG_8)
		Me.Frame5.Controls.Add(Me._comBG_7)
		Me.Frame5.Controls.Add(Me._comBG_6)
		Me.Frame5.Controls.Add(Me._comBG_5)
		Me.Frame5.Controls.Add(Me._comBG_4)
		Me.Frame5.Controls.Add(Me._comBG_3)
		Me.Frame5.Controls.Add(Me._comBG_2)
		Me.Frame5.Controls.Add(Me._comBG_1)
		Me.Frame5.Controls.Add(Me._comBG_0)
		Me.Frame5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(8, 16)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(49, 440)
		Me.Frame5.TabIndex = 63
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "POSI"
		'
		'_comBG_25
		'
		Me._comBG_25.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_25.Location = New System.Drawing.Point(8, 416)
		Me._comBG_25.Name = "_comBG_25"
		Me._comBG_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_25.Size = New System.Drawing.Size(34, 22)
		Me._comBG_25.TabIndex = 47
		Me._comBG_25.Text = "Combo1"
		'
		'_comBG_24
		'
		Me._comBG_24.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_24.Location = New System.Drawing.Point(8, 400)
		Me._comBG_24.Name = "_comBG_24"
		Me._comBG_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_24.Size = New System.Drawing.Size(34, 22)
		Me._comBG_24.TabIndex = 46
		Me._comBG_24.Text = "Combo1"
		'
		'_comBG_23
		'
		Me._comBG_23.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_23.Location = New System.Drawing.Point(8, 384)
		Me._comBG_23.Name = "_comBG_23"
		Me._comBG_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_23.Size = New System.Drawing.Size(34, 22)
		Me._comBG_23.TabIndex = 45
		Me._comBG_23.Text = "Combo1"
		'
		'_comBG_22
		'
		Me._comBG_22.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_22.Location = New System.Drawing.Point(8, 368)
		Me._comBG_22.Name = "_comBG_22"
		Me._comBG_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_22.Size = New System.Drawing.Size(34, 22)
		Me._comBG_22.TabIndex = 44
		Me._comBG_22.Text = "Combo1"
		'
		'_comBG_21
		'
		Me._comBG_21.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_21.Location = New System.Drawing.Point(8, 352)
		Me._comBG_21.Name = "_comBG_21"
		Me._comBG_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_21.Size = New System.Drawing.Size(34, 22)
		Me._comBG_21.TabIndex = 43
		Me._comBG_21.Text = "Combo1"
		'
		'_comBG_20
		'
		Me._comBG_20.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_20.Location = New System.Drawing.Point(8, 336)
		Me._comBG_20.Name = "_comBG_20"
		Me._comBG_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_20.Size = New System.Drawing.Size(34, 22)
		Me._comBG_20.TabIndex = 42
		Me._comBG_20.Text = "Combo1"
		'
		'_comBG_19
		'
		Me._comBG_19.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_19.Location = New System.Drawing.Point(8, 320)
		Me._comBG_19.Name = "_comBG_19"
		Me._comBG_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_19.Size = New System.Drawing.Size(34, 22)
		Me._comBG_19.TabIndex = 41
		Me._comBG_19.Text = "Combo1"
		'
		'_comBG_18
		'
		Me._comBG_18.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_18.Location = New System.Drawing.Point(8, 304)
		Me._comBG_18.Name = "_comBG_18"
		Me._comBG_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_18.Size = New System.Drawing.Size(34, 22)
		Me._comBG_18.TabIndex = 40
		Me._comBG_18.Text = "Combo1"
		'
		'_comBG_17
		'
		Me._comBG_17.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_17.Location = New System.Drawing.Point(8, 288)
		Me._comBG_17.Name = "_comBG_17"
		Me._comBG_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_17.Size = New System.Drawing.Size(34, 22)
		Me._comBG_17.TabIndex = 38
		Me._comBG_17.Text = "Combo1"
		'
		'_comBG_16
		'
		Me._comBG_16.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_16.Location = New System.Drawing.Point(8, 272)
		Me._comBG_16.Name = "_comBG_16"
		Me._comBG_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_16.Size = New System.Drawing.Size(34, 22)
		Me._comBG_16.TabIndex = 36
		Me._comBG_16.Text = "Combo1"
		'
		'_comBG_15
		'
		Me._comBG_15.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_15.Location = New System.Drawing.Point(8, 256)
		Me._comBG_15.Name = "_comBG_15"
		Me._comBG_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_15.Size = New System.Drawing.Size(34, 22)
		Me._comBG_15.TabIndex = 34
		Me._comBG_15.Text = "Combo1"
		'
		'_comBG_14
		'
		Me._comBG_14.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_14.Location = New System.Drawing.Point(8, 240)
		Me._comBG_14.Name = "_comBG_14"
		Me._comBG_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_14.Size = New System.Drawing.Size(34, 22)
		Me._comBG_14.TabIndex = 32
		Me._comBG_14.Text = "Combo1"
		'
		'_comBG_13
		'
		Me._comBG_13.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_13.Location = New System.Drawing.Point(8, 224)
		Me._comBG_13.Name = "_comBG_13"
		Me._comBG_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_13.Size = New System.Drawing.Size(34, 22)
		Me._comBG_13.TabIndex = 30
		Me._comBG_13.Text = "Combo1"
		'
		'_comBG_12
		'
		Me._comBG_12.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_12.Location = New System.Drawing.Point(8, 208)
		Me._comBG_12.Name = "_comBG_12"
		Me._comBG_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_12.Size = New System.Drawing.Size(34, 22)
		Me._comBG_12.TabIndex = 28
		Me._comBG_12.Text = "Combo1"
		'
		'_comBG_11
		'
		Me._comBG_11.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_11.Location = New System.Drawing.Point(8, 192)
		Me._comBG_11.Name = "_comBG_11"
		Me._comBG_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_11.Size = New System.Drawing.Size(34, 22)
		Me._comBG_11.TabIndex = 26
		Me._comBG_11.Text = "Combo1"
		'
		'_comBG_10
		'
		Me._comBG_10.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_10.Location = New System.Drawing.Point(8, 176)
		Me._comBG_10.Name = "_comBG_10"
		Me._comBG_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_10.Size = New System.Drawing.Size(34, 22)
		Me._comBG_10.TabIndex = 24
		Me._comBG_10.Text = "Combo1"
		'
		'_comBG_9
		'
		Me._comBG_9.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_9.Location = New System.Drawing.Point(8, 160)
		Me._comBG_9.Name = "_comBG_9"
		Me._comBG_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_9.Size = New System.Drawing.Size(34, 22)
		Me._comBG_9.TabIndex = 22
		Me._comBG_9.Text = "Combo1"
		'
		'_comBG_8
		'
		Me._comBG_8.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_8.Location = New System.Drawing.Point(8, 144)
		Me._comBG_8.Name = "_comBG_8"
		Me._comBG_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_8.Size = New System.Drawing.Size(34, 22)
		Me._comBG_8.TabIndex = 20
		Me._comBG_8.Text = "Combo1"
		'
		'_comBG_7
		'
		Me._comBG_7.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_7.Location = New System.Drawing.Point(8, 128)
		Me._comBG_7.Name = "_comBG_7"
		Me._comBG_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_7.Size = New System.Drawing.Size(34, 22)
		Me._comBG_7.TabIndex = 18
		Me._comBG_7.Text = "Combo1"
		'
		'_comBG_6
		'
		Me._comBG_6.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_6.Location = New System.Drawing.Point(8, 112)
		Me._comBG_6.Name = "_comBG_6"
		Me._comBG_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_6.Size = New System.Drawing.Size(34, 22)
		Me._comBG_6.TabIndex = 16
		Me._comBG_6.Text = "Combo1"
		'
		'_comBG_5
		'
		Me._comBG_5.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_5.Location = New System.Drawing.Point(8, 96)
		Me._comBG_5.Name = "_comBG_5"
		Me._comBG_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_5.Size = New System.Drawing.Size(34, 22)
		Me._comBG_5.TabIndex = 14
		Me._comBG_5.Text = "Combo1"
		'
		'_comBG_4
		'
		Me._comBG_4.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_4.Location = New System.Drawing.Point(8, 80)
		Me._comBG_4.Name = "_comBG_4"
		Me._comBG_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_4.Size = New System.Drawing.Size(34, 22)
		Me._comBG_4.TabIndex = 12
		Me._comBG_4.Text = "Combo1"
		'
		'_comBG_3
		'
		Me._comBG_3.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_3.Location = New System.Drawing.Point(8, 64)
		Me._comBG_3.Name = "_comBG_3"
		Me._comBG_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_3.Size = New System.Drawing.Size(34, 22)
		Me._comBG_3.TabIndex = 10
		Me._comBG_3.Text = "Combo1"
		'
		'_comBG_2
		'
		Me._comBG_2.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_2.Location = New System.Drawing.Point(8, 48)
		Me._comBG_2.Name = "_comBG_2"
		Me._comBG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_2.Size = New System.Drawing.Size(34, 22)
		Me._comBG_2.TabIndex = 8
		Me._comBG_2.Text = "Combo1"
		'
		'_comBG_1
		'
		Me._comBG_1.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_1.Location = New System.Drawing.Point(8, 32)
		Me._comBG_1.Name = "_comBG_1"
		Me._comBG_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_1.Size = New System.Drawing.Size(34, 22)
		Me._comBG_1.TabIndex = 6
		Me._comBG_1.Text = "Combo1"
		'
		'_comBG_0
		'
		Me._comBG_0.BackColor = System.Drawing.SystemColors.Window
		Me._comBG_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._comBG_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comBG_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comBG_0.Location = New System.Drawing.Point(8, 16)
		Me._comBG_0.Name = "_comBG_0"
		Me._comBG_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comBG_0.Size = New System.Drawing.Size(34, 22)
		Me._comBG_0.TabIndex = 4
		Me._comBG_0.Text = "Combo1"
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame2.Controls.Add(Me._lblName_25)
		Me.Frame2.Controls.Add(Me._lblName_24)
		Me.Frame2.Controls.Add(Me._lblName_23)
		Me.Frame2.Controls.Add(Me._lblName_22)
		Me.Frame2.Controls.Add(Me._lblName_21)
		Me.Frame2.Controls.Add(Me._lblName_20)
		Me.Frame2.Controls.Add(Me._lblName_19)
		Me.Frame2.Controls.Add(Me._lblName_18)
		Me.Frame2.Controls.Add(Me._lblName_17)
		Me.Frame2.Controls.Add(Me._lblName_16)
		Me.Frame2.Controls.Add(Me._lblName_15)
		Me.Frame2.Controls.Add(Me._lblName_14)
		Me.Frame2.Controls.Add(Me._lblName_13)
		Me.Frame2.Controls.Add(Me._lblName_12)
		Me.Frame2.Controls.Add(Me._lblName_11)
		Me.Frame2.Controls.Add(Me._lblName_10)
		Me.Frame2.Controls.Add(Me._lblName_9)
		Me.Frame2.Controls.Add(Me._lblName_8)
		Me.Frame2.Controls.Add(Me._lblName_7)
		Me.Frame2.Controls.Add(Me._lblName_6)
		Me.Frame2.Controls.Add(Me._lblName_5)
		Me.Frame2.Controls.Add(Me._lblName_4)
		Me.Frame2.Controls.Add(Me._lblName_3)
		Me.Frame2.Controls.Add(Me._lblName_2)
		Me.Frame2.Controls.Add(Me._lblName_1)
		Me.Frame2.Controls.Add(Me._lblName_0)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(120, 8)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(129, 464)
		Me.Frame2.TabIndex = 89
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Indicators Name"
		'
		'_lblName_25
		'
		Me._lblName_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_25.Location = New System.Drawing.Point(8, 432)
		Me._lblName_25.Name = "_lblName_25"
		Me._lblName_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_25.Size = New System.Drawing.Size(113, 17)
		Me._lblName_25.TabIndex = 68
		Me._lblName_25.Text = "String Name"
		'
		'_lblName_24
		'
		Me._lblName_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_24.Location = New System.Drawing.Point(8, 416)
		Me._lblName_24.Name = "_lblName_24"
		Me._lblName_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_24.Size = New System.Drawing.Size(113, 17)
		Me._lblName_24.TabIndex = 67
		Me._lblName_24.Text = "String Name"
		'
		'_lblName_23
		'
		Me._lblName_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_23.Location = New System.Drawing.Point(8, 400)
		Me._lblName_23.Name = "_lblName_23"
		Me._lblName_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_23.Size = New System.Drawing.Size(113, 17)
		Me._lblName_23.TabIndex = 66
		Me._lblName_23.Text = "String Name"
		'
		'_lblName_22
		'
		Me._lblName_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_22.Location = New System.Drawing.Point(8, 384)
		Me._lblName_22.Name = "_lblName_22"
		Me._lblName_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_22.Size = New System.Drawing.Size(113, 17)
		Me._lblName_22.TabIndex = 65
		Me._lblName_22.Text = "String Name"
		'
		'_lblName_21
		'
		Me._lblName_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_21.Location = New System.Drawing.Point(8, 368)
		Me._lblName_21.Name = "_lblName_21"
		Me._lblName_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_21.Size = New System.Drawing.Size(113, 17)
		Me._lblName_21.TabIndex = 64
		Me._lblName_21.Text = "String Name"
		'
		'_lblName_20
		'
		Me._lblName_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_20.Location = New System.Drawing.Point(8, 352)
		Me._lblName_20.Name = "_lblName_20"
		Me._lblName_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_20.Size = New System.Drawing.Size(113, 17)
		Me._lblName_20.TabIndex = 63
		Me._lblName_20.Text = "String Name"
		'
		'_lblName_19
		'
		Me._lblName_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_19.Location = New System.Drawing.Point(8, 336)
		Me._lblName_19.Name = "_lblName_19"
		Me._lblName_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_19.Size = New System.Drawing.Size(113, 17)
		Me._lblName_19.TabIndex = 62
		Me._lblName_19.Text = "String Name"
		'
		'_lblName_18
		'
		Me._lblName_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_18.Location = New System.Drawing.Point(8, 320)
		Me._lblName_18.Name = "_lblName_18"
		Me._lblName_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_18.Size = New System.Drawing.Size(113, 17)
		Me._lblName_18.TabIndex = 61
		Me._lblName_18.Text = "String Name"
		'
		'_lblName_17
		'
		Me._lblName_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_17.Location = New System.Drawing.Point(8, 304)
		Me._lblName_17.Name = "_lblName_17"
		Me._lblName_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_17.Size = New System.Drawing.Size(113, 17)
		Me._lblName_17.TabIndex = 60
		Me._lblName_17.Text = "String Name"
		'
		'_lblName_16
		'
		Me._lblName_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_16.Location = New System.Drawing.Point(8, 288)
		Me._lblName_16.Name = "_lblName_16"
		Me._lblName_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_16.Size = New System.Drawing.Size(113, 17)
		Me._lblName_16.TabIndex = 59
		Me._lblName_16.Text = "String Name"
		'
		'_lblName_15
		'
		Me._lblName_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_15.Location = New System.Drawing.Point(8, 272)
		Me._lblName_15.Name = "_lblName_15"
		Me._lblName_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_15.Size = New System.Drawing.Size(113, 17)
		Me._lblName_15.TabIndex = 58
		Me._lblName_15.Text = "String Name"
		'
		'_lblName_14
		'
		Me._lblName_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_14.Location = New System.Drawing.Point(8, 256)
		Me._lblName_14.Name = "_lblName_14"
		Me._lblName_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_14.Size = New System.Drawing.Size(113, 17)
		Me._lblName_14.TabIndex = 57
		Me._lblName_14.Text = "String Name"
		'
		'_lblName_13
		'
		Me._lblName_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_13.Location = New System.Drawing.Point(8, 240)
		Me._lblName_13.Name = "_lblName_13"
		Me._lblName_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_13.Size = New System.Drawing.Size(113, 17)
		Me._lblName_13.TabIndex = 56
		Me._lblName_13.Text = "String Name"
		'
		'_lblName_12
		'
		Me._lblName_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_12.Location = New System.Drawing.Point(8, 224)
		Me._lblName_12.Name = "_lblName_12"
		Me._lblName_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_12.Size = New System.Drawing.Size(113, 17)
		Me._lblName_12.TabIndex = 55
		Me._lblName_12.Text = "String Name"
		'
		'_lblName_11
		'
		Me._lblName_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_11.Location = New System.Drawing.Point(8, 208)
		Me._lblName_11.Name = "_lblName_11"
		Me._lblName_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_11.Size = New System.Drawing.Size(113, 17)
		Me._lblName_11.TabIndex = 54
		Me._lblName_11.Text = "String Name"
		'
		'_lblName_10
		'
		Me._lblName_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_10.Location = New System.Drawing.Point(8, 192)
		Me._lblName_10.Name = "_lblName_10"
		Me._lblName_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_10.Size = New System.Drawing.Size(113, 17)
		Me._lblName_10.TabIndex = 53
		Me._lblName_10.Text = "String Name"
		'
		'_lblName_9
		'
		Me._lblName_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_9.Location = New System.Drawing.Point(8, 176)
		Me._lblName_9.Name = "_lblName_9"
		Me._lblName_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_9.Size = New System.Drawing.Size(113, 17)
		Me._lblName_9.TabIndex = 52
		Me._lblName_9.Text = "String Name"
		'
		'_lblName_8
		'
		Me._lblName_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_8.Location = New System.Drawing.Point(8, 160)
		Me._lblName_8.Name = "_lblName_8"
		Me._lblName_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_8.Size = New System.Drawing.Size(113, 17)
		Me._lblName_8.TabIndex = 51
		Me._lblName_8.Text = "String Name"
		'
		'_lblName_7
		'
		Me._lblName_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_7.Location = New System.Drawing.Point(8, 144)
		Me._lblName_7.Name = "_lblName_7"
		Me._lblName_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_7.Size = New System.Drawing.Size(113, 17)
		Me._lblName_7.TabIndex = 50
		Me._lblName_7.Text = "String Name"
		'
		'_lblName_6
		'
		Me._lblName_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_6.Location = New System.Drawing.Point(8, 128)
		Me._lblName_6.Name = "_lblName_6"
		Me._lblName_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_6.Size = New System.Drawing.Size(113, 17)
		Me._lblName_6.TabIndex = 49
		Me._lblName_6.Text = "String Name"
		'
		'_lblName_5
		'
		Me._lblName_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_5.Location = New System.Drawing.Point(8, 112)
		Me._lblName_5.Name = "_lblName_5"
		Me._lblName_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_5.Size = New System.Drawing.Size(113, 17)
		Me._lblName_5.TabIndex = 48
		Me._lblName_5.Text = "String Name"
		'
		'_lblName_4
		'
		Me._lblName_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_4.Location = New System.Drawing.Point(8, 96)
		Me._lblName_4.Name = "_lblName_4"
		Me._lblName_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_4.Size = New System.Drawing.Size(113, 17)
		Me._lblName_4.TabIndex = 47
		Me._lblName_4.Text = "String Name"
		'
		'_lblName_3
		'
		Me._lblName_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_3.Location = New System.Drawing.Point(8, 80)
		Me._lblName_3.Name = "_lblName_3"
		Me._lblName_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_3.Size = New System.Drawing.Size(113, 17)
		Me._lblName_3.TabIndex = 46
		Me._lblName_3.Text = "String Name"
		'
		'_lblName_2
		'
		Me._lblName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_2.Location = New System.Drawing.Point(8, 64)
		Me._lblName_2.Name = "_lblName_2"
		Me._lblName_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_2.Size = New System.Drawing.Size(113, 17)
		Me._lblName_2.TabIndex = 45
		Me._lblName_2.Text = "String Name"
		'
		'_lblName_1
		'
		Me._lblName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_1.Location = New System.Drawing.Point(8, 48)
		Me._lblName_1.Name = "_lblName_1"
		Me._lblName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_1.Size = New System.Drawing.Size(113, 17)
		Me._lblName_1.TabIndex = 44
		Me._lblName_1.Text = "String Name"
		'
		'_lblName_0
		'
		Me._lblName_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me._lblName_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblName_0.Location = New System.Drawing.Point(8, 32)
		Me._lblName_0.Name = "_lblName_0"
		Me._lblName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_0.Size = New System.Drawing.Size(113, 17)
		Me._lblName_0.TabIndex = 43
		Me._lblName_0.Text = "String Name"
		'
		'btnOK
		'
		Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnOK.Location = New System.Drawing.Point(416, 488)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(80, 24)
		Me.btnOK.TabIndex = 95
		Me.btnOK.Text = "OK"
		'
		'btnCancel
		'
		Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnCancel.Location = New System.Drawing.Point(520, 488)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(80, 24)
		Me.btnCancel.TabIndex = 96
		Me.btnCancel.Text = "Cancel"
		'
		'btnApply
		'
		Me.btnApply.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnApply.Location = New System.Drawing.Point(624, 488)
		Me.btnApply.Name = "btnApply"
		Me.btnApply.Size = New System.Drawing.Size(80, 24)
		Me.btnApply.TabIndex = 97
		Me.btnApply.Text = "Apply"
		'
		'VarSelect
		'
		Me.VarSelect.BackColor = System.Drawing.Color.Navy
		Me.VarSelect.Location = New System.Drawing.Point(104, 56)
		Me.VarSelect.Name = "VarSelect"
		Me.VarSelect.Size = New System.Drawing.Size(632, 18)
		Me.VarSelect.TabIndex = 98
		'
		'frmSetup
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.HighlightText
		Me.ClientSize = New System.Drawing.Size(744, 526)
		Me.Controls.Add(Me.btnApply)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnOK)
		Me.Controls.Add(Me.Frame9)
		Me.Controls.Add(Me.Frame8)
		Me.Controls.Add(Me.Frame6)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.VarSelect)
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSetup"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Form1"
		CType(Me.VarOutline, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel1.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.Frame10.ResumeLayout(False)
		Me.Frame8.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
