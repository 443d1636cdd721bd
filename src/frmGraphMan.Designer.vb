Partial Class frmGraphMan
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Friend WithEvents Comm1 As AxMSCommLib.AxMSComm
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphMan))
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Comm1 = New AxMSCommLib.AxMSComm()
        Me.FrameDraw = New System.Windows.Forms.GroupBox()
        Me.lblTMini = New System.Windows.Forms.Label()
        Me.lblTMaxi = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboSelect = New System.Windows.Forms.ComboBox()
        Me.lblSelect1 = New System.Windows.Forms.Label()
        Me.lblShowDrift = New System.Windows.Forms.Label()
        Me.btnSelG3 = New System.Windows.Forms.Button()
        Me.btnSelG1 = New System.Windows.Forms.Button()
        Me.btnSelG2 = New System.Windows.Forms.Button()
        Me.lblTS1 = New System.Windows.Forms.Label()
        Me.lblTSV1 = New System.Windows.Forms.Label()
        Me.lblTSV2 = New System.Windows.Forms.Label()
        Me.lblTS2 = New System.Windows.Forms.Label()
        Me.lblTSV3 = New System.Windows.Forms.Label()
        Me.lblTS3 = New System.Windows.Forms.Label()
        Me.lblTSV4 = New System.Windows.Forms.Label()
        Me.lblTS4 = New System.Windows.Forms.Label()
        Me.lblTSV9 = New System.Windows.Forms.Label()
        Me.lblTS9 = New System.Windows.Forms.Label()
        Me.lblTSV7 = New System.Windows.Forms.Label()
        Me.lblTS7 = New System.Windows.Forms.Label()
        Me.lblTS6 = New System.Windows.Forms.Label()
        Me.lblTSV5 = New System.Windows.Forms.Label()
        Me.lblTS5 = New System.Windows.Forms.Label()
        Me.lblTSV8 = New System.Windows.Forms.Label()
        Me.lblTS8 = New System.Windows.Forms.Label()
        Me.lblTSV6 = New System.Windows.Forms.Label()
        Me.chkShowJustAve = New System.Windows.Forms.CheckBox()
        Me.chkShowAll8 = New System.Windows.Forms.CheckBox()
        Me.lblTime1 = New System.Windows.Forms.Label()
        Me.lblTime2 = New System.Windows.Forms.Label()
        Me.lblTime3 = New System.Windows.Forms.Label()
        Me.lblTime4 = New System.Windows.Forms.Label()
        Me.lblTime5 = New System.Windows.Forms.Label()
        Me.lblTime6 = New System.Windows.Forms.Label()
        Me.lblTime7 = New System.Windows.Forms.Label()
        Me.lblTime8 = New System.Windows.Forms.Label()
        Me.lblTimeL1 = New System.Windows.Forms.Label()
        Me.lblTimeL2 = New System.Windows.Forms.Label()
        Me.lblTimeL3 = New System.Windows.Forms.Label()
        Me.lblTimeL4 = New System.Windows.Forms.Label()
        Me.lblTimeL5 = New System.Windows.Forms.Label()
        Me.lblTimeL6 = New System.Windows.Forms.Label()
        Me.lblTimeL7 = New System.Windows.Forms.Label()
        Me.lblTimeL8 = New System.Windows.Forms.Label()
        Me.btnSelG4 = New System.Windows.Forms.Button()
        Me.panPlayBack = New System.Windows.Forms.Panel()
        Me.radTPlayB3 = New System.Windows.Forms.RadioButton()
        Me.radTPlayB4 = New System.Windows.Forms.RadioButton()
        Me.radTPlayB5 = New System.Windows.Forms.RadioButton()
        Me.radTPlayB2 = New System.Windows.Forms.RadioButton()
        Me.radTPlayB1 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnSelG5 = New System.Windows.Forms.Button()
        Me.lblTDStatus = New System.Windows.Forms.Label()
        Me.lblTDStatlbl = New System.Windows.Forms.Label()
        Me.lblTSV10 = New System.Windows.Forms.Label()
        Me.lblTS10 = New System.Windows.Forms.Label()
        Me.lblTSV11 = New System.Windows.Forms.Label()
        Me.lblTS11 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameDraw.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panPlayBack.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Frame1.Controls.Add(Me.PictureBox2)
        Me.Frame1.Controls.Add(Me.Comm1)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(96, 545)
        Me.Frame1.TabIndex = 12
        Me.Frame1.Tag = "Temperature_Graph"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(24, 88)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(88, 280)
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'Comm1
        '
        Me.Comm1.Enabled = True
        Me.Comm1.Location = New System.Drawing.Point(28, 348)
        Me.Comm1.Name = "Comm1"
        Me.Comm1.OcxState = CType(resources.GetObject("Comm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Comm1.Size = New System.Drawing.Size(38, 38)
        Me.Comm1.TabIndex = 30
        '
        'FrameDraw
        '
        Me.FrameDraw.Controls.Add(Me.lblTMini)
        Me.FrameDraw.Controls.Add(Me.lblTMaxi)
        Me.FrameDraw.Controls.Add(Me.Panel1)
        Me.FrameDraw.Controls.Add(Me.lblShowDrift)
        Me.FrameDraw.Location = New System.Drawing.Point(144, 40)
        Me.FrameDraw.Name = "FrameDraw"
        Me.FrameDraw.Size = New System.Drawing.Size(560, 324)
        Me.FrameDraw.TabIndex = 13
        Me.FrameDraw.TabStop = False
        Me.FrameDraw.Tag = "Temperature_Graph"
        Me.FrameDraw.Text = "Draw"
        '
        'lblTMini
        '
        Me.lblTMini.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblTMini.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTMini.Location = New System.Drawing.Point(4, 304)
        Me.lblTMini.Name = "lblTMini"
        Me.lblTMini.Size = New System.Drawing.Size(44, 16)
        Me.lblTMini.TabIndex = 2
        Me.lblTMini.Tag = "Temperature_Graph"
        Me.lblTMini.Text = "Min"
        '
        'lblTMaxi
        '
        Me.lblTMaxi.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblTMaxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTMaxi.Location = New System.Drawing.Point(4, 12)
        Me.lblTMaxi.Name = "lblTMaxi"
        Me.lblTMaxi.Size = New System.Drawing.Size(44, 16)
        Me.lblTMaxi.TabIndex = 1
        Me.lblTMaxi.Tag = "Temperature_Graph"
        Me.lblTMaxi.Text = "Max"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ComboSelect)
        Me.Panel1.Controls.Add(Me.lblSelect1)
        Me.Panel1.Location = New System.Drawing.Point(20, 412)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(312, 48)
        Me.Panel1.TabIndex = 0
        '
        'ComboSelect
        '
        Me.ComboSelect.Location = New System.Drawing.Point(176, 12)
        Me.ComboSelect.Name = "ComboSelect"
        Me.ComboSelect.Size = New System.Drawing.Size(128, 21)
        Me.ComboSelect.TabIndex = 1
        Me.ComboSelect.Text = "ComboBox1"
        '
        'lblSelect1
        '
        Me.lblSelect1.Location = New System.Drawing.Point(8, 16)
        Me.lblSelect1.Name = "lblSelect1"
        Me.lblSelect1.Size = New System.Drawing.Size(136, 16)
        Me.lblSelect1.TabIndex = 0
        Me.lblSelect1.Text = "Select the User"
        '
        'lblShowDrift
        '
        Me.lblShowDrift.AutoSize = True
        Me.lblShowDrift.Location = New System.Drawing.Point(348, 196)
        Me.lblShowDrift.Name = "lblShowDrift"
        Me.lblShowDrift.Size = New System.Drawing.Size(0, 13)
        Me.lblShowDrift.TabIndex = 3
        '
        'btnSelG3
        '
        Me.btnSelG3.AccessibleDescription = ""
        Me.btnSelG3.AccessibleName = ""
        Me.btnSelG3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelG3.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelG3.Location = New System.Drawing.Point(240, 8)
        Me.btnSelG3.Name = "btnSelG3"
        Me.btnSelG3.Size = New System.Drawing.Size(56, 24)
        Me.btnSelG3.TabIndex = 27
        Me.btnSelG3.Tag = "Calorific_Curve"
        Me.btnSelG3.Text = "Button1"
        Me.btnSelG3.UseVisualStyleBackColor = False
        '
        'btnSelG1
        '
        Me.btnSelG1.AccessibleDescription = ""
        Me.btnSelG1.AccessibleName = ""
        Me.btnSelG1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelG1.Location = New System.Drawing.Point(112, 8)
        Me.btnSelG1.Name = "btnSelG1"
        Me.btnSelG1.Size = New System.Drawing.Size(56, 24)
        Me.btnSelG1.TabIndex = 25
        Me.btnSelG1.Tag = "Temperature_Graph"
        Me.btnSelG1.Text = "Button1"
        Me.btnSelG1.UseVisualStyleBackColor = False
        '
        'btnSelG2
        '
        Me.btnSelG2.AccessibleDescription = ""
        Me.btnSelG2.AccessibleName = ""
        Me.btnSelG2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelG2.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelG2.Location = New System.Drawing.Point(176, 8)
        Me.btnSelG2.Name = "btnSelG2"
        Me.btnSelG2.Size = New System.Drawing.Size(56, 24)
        Me.btnSelG2.TabIndex = 26
        Me.btnSelG2.Tag = "Drift_Curve"
        Me.btnSelG2.Text = "Button1"
        Me.btnSelG2.UseVisualStyleBackColor = False
        '
        'lblTS1
        '
        Me.lblTS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS1.Location = New System.Drawing.Point(104, 392)
        Me.lblTS1.Name = "lblTS1"
        Me.lblTS1.Size = New System.Drawing.Size(88, 16)
        Me.lblTS1.TabIndex = 28
        Me.lblTS1.Tag = "Temperature_Graph"
        Me.lblTS1.Text = "Sensor1"
        '
        'lblTSV1
        '
        Me.lblTSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV1.Location = New System.Drawing.Point(192, 392)
        Me.lblTSV1.Name = "lblTSV1"
        Me.lblTSV1.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV1.TabIndex = 29
        Me.lblTSV1.Tag = "Temperature_Graph"
        '
        'lblTSV2
        '
        Me.lblTSV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV2.Location = New System.Drawing.Point(192, 412)
        Me.lblTSV2.Name = "lblTSV2"
        Me.lblTSV2.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV2.TabIndex = 31
        Me.lblTSV2.Tag = "Temperature_Graph"
        '
        'lblTS2
        '
        Me.lblTS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS2.Location = New System.Drawing.Point(104, 412)
        Me.lblTS2.Name = "lblTS2"
        Me.lblTS2.Size = New System.Drawing.Size(88, 16)
        Me.lblTS2.TabIndex = 30
        Me.lblTS2.Tag = "Temperature_Graph"
        Me.lblTS2.Text = "Sensor1"
        '
        'lblTSV3
        '
        Me.lblTSV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV3.Location = New System.Drawing.Point(192, 432)
        Me.lblTSV3.Name = "lblTSV3"
        Me.lblTSV3.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV3.TabIndex = 33
        Me.lblTSV3.Tag = "Temperature_Graph"
        '
        'lblTS3
        '
        Me.lblTS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS3.Location = New System.Drawing.Point(104, 432)
        Me.lblTS3.Name = "lblTS3"
        Me.lblTS3.Size = New System.Drawing.Size(88, 16)
        Me.lblTS3.TabIndex = 32
        Me.lblTS3.Tag = "Temperature_Graph"
        Me.lblTS3.Text = "Sensor1"
        '
        'lblTSV4
        '
        Me.lblTSV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV4.Location = New System.Drawing.Point(192, 452)
        Me.lblTSV4.Name = "lblTSV4"
        Me.lblTSV4.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV4.TabIndex = 35
        Me.lblTSV4.Tag = "Temperature_Graph"
        '
        'lblTS4
        '
        Me.lblTS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS4.Location = New System.Drawing.Point(104, 452)
        Me.lblTS4.Name = "lblTS4"
        Me.lblTS4.Size = New System.Drawing.Size(88, 16)
        Me.lblTS4.TabIndex = 34
        Me.lblTS4.Tag = "Temperature_Graph"
        Me.lblTS4.Text = "Sensor1"
        '
        'lblTSV9
        '
        Me.lblTSV9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV9.Location = New System.Drawing.Point(284, 476)
        Me.lblTSV9.Name = "lblTSV9"
        Me.lblTSV9.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV9.TabIndex = 43
        Me.lblTSV9.Tag = "Temperature_Graph"
        '
        'lblTS9
        '
        Me.lblTS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS9.Location = New System.Drawing.Point(144, 476)
        Me.lblTS9.Name = "lblTS9"
        Me.lblTS9.Size = New System.Drawing.Size(140, 16)
        Me.lblTS9.TabIndex = 42
        Me.lblTS9.Tag = "Temperature_Graph"
        Me.lblTS9.Text = "Sensor1"
        '
        'lblTSV7
        '
        Me.lblTSV7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV7.Location = New System.Drawing.Point(396, 432)
        Me.lblTSV7.Name = "lblTSV7"
        Me.lblTSV7.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV7.TabIndex = 41
        Me.lblTSV7.Tag = "Temperature_Graph"
        '
        'lblTS7
        '
        Me.lblTS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS7.Location = New System.Drawing.Point(308, 432)
        Me.lblTS7.Name = "lblTS7"
        Me.lblTS7.Size = New System.Drawing.Size(88, 16)
        Me.lblTS7.TabIndex = 40
        Me.lblTS7.Tag = "Temperature_Graph"
        Me.lblTS7.Text = "Sensor1"
        '
        'lblTS6
        '
        Me.lblTS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS6.Location = New System.Drawing.Point(308, 412)
        Me.lblTS6.Name = "lblTS6"
        Me.lblTS6.Size = New System.Drawing.Size(88, 16)
        Me.lblTS6.TabIndex = 38
        Me.lblTS6.Tag = "Temperature_Graph"
        Me.lblTS6.Text = "Sensor1"
        '
        'lblTSV5
        '
        Me.lblTSV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV5.Location = New System.Drawing.Point(396, 392)
        Me.lblTSV5.Name = "lblTSV5"
        Me.lblTSV5.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV5.TabIndex = 37
        Me.lblTSV5.Tag = "Temperature_Graph"
        '
        'lblTS5
        '
        Me.lblTS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS5.Location = New System.Drawing.Point(308, 392)
        Me.lblTS5.Name = "lblTS5"
        Me.lblTS5.Size = New System.Drawing.Size(88, 16)
        Me.lblTS5.TabIndex = 36
        Me.lblTS5.Tag = "Temperature_Graph"
        Me.lblTS5.Text = "Sensor1"
        '
        'lblTSV8
        '
        Me.lblTSV8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV8.Location = New System.Drawing.Point(396, 452)
        Me.lblTSV8.Name = "lblTSV8"
        Me.lblTSV8.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV8.TabIndex = 45
        Me.lblTSV8.Tag = "Temperature_Graph"
        '
        'lblTS8
        '
        Me.lblTS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS8.Location = New System.Drawing.Point(308, 452)
        Me.lblTS8.Name = "lblTS8"
        Me.lblTS8.Size = New System.Drawing.Size(88, 16)
        Me.lblTS8.TabIndex = 44
        Me.lblTS8.Tag = "Temperature_Graph"
        Me.lblTS8.Text = "Sensor1"
        '
        'lblTSV6
        '
        Me.lblTSV6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV6.Location = New System.Drawing.Point(396, 412)
        Me.lblTSV6.Name = "lblTSV6"
        Me.lblTSV6.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV6.TabIndex = 46
        Me.lblTSV6.Tag = "Temperature_Graph"
        '
        'chkShowJustAve
        '
        Me.chkShowJustAve.Checked = True
        Me.chkShowJustAve.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowJustAve.Location = New System.Drawing.Point(500, 412)
        Me.chkShowJustAve.Name = "chkShowJustAve"
        Me.chkShowJustAve.Size = New System.Drawing.Size(200, 16)
        Me.chkShowJustAve.TabIndex = 47
        Me.chkShowJustAve.Tag = "Temperature_Graph"
        Me.chkShowJustAve.Text = "CheckBox1"
        '
        'chkShowAll8
        '
        Me.chkShowAll8.Checked = True
        Me.chkShowAll8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowAll8.Location = New System.Drawing.Point(500, 392)
        Me.chkShowAll8.Name = "chkShowAll8"
        Me.chkShowAll8.Size = New System.Drawing.Size(200, 16)
        Me.chkShowAll8.TabIndex = 48
        Me.chkShowAll8.Tag = "Temperature_Graph"
        Me.chkShowAll8.Text = "CheckBox2"
        '
        'lblTime1
        '
        Me.lblTime1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime1.Location = New System.Drawing.Point(112, 368)
        Me.lblTime1.Name = "lblTime1"
        Me.lblTime1.Size = New System.Drawing.Size(32, 12)
        Me.lblTime1.TabIndex = 49
        Me.lblTime1.Text = "2Min"
        '
        'lblTime2
        '
        Me.lblTime2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime2.Location = New System.Drawing.Point(184, 368)
        Me.lblTime2.Name = "lblTime2"
        Me.lblTime2.Size = New System.Drawing.Size(32, 12)
        Me.lblTime2.TabIndex = 50
        Me.lblTime2.Text = "2Min"
        '
        'lblTime3
        '
        Me.lblTime3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime3.Location = New System.Drawing.Point(244, 368)
        Me.lblTime3.Name = "lblTime3"
        Me.lblTime3.Size = New System.Drawing.Size(32, 12)
        Me.lblTime3.TabIndex = 51
        Me.lblTime3.Text = "2Min"
        '
        'lblTime4
        '
        Me.lblTime4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime4.Location = New System.Drawing.Point(320, 368)
        Me.lblTime4.Name = "lblTime4"
        Me.lblTime4.Size = New System.Drawing.Size(32, 12)
        Me.lblTime4.TabIndex = 52
        Me.lblTime4.Text = "2Min"
        '
        'lblTime5
        '
        Me.lblTime5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime5.Location = New System.Drawing.Point(388, 368)
        Me.lblTime5.Name = "lblTime5"
        Me.lblTime5.Size = New System.Drawing.Size(32, 12)
        Me.lblTime5.TabIndex = 53
        Me.lblTime5.Text = "2Min"
        '
        'lblTime6
        '
        Me.lblTime6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime6.Location = New System.Drawing.Point(456, 368)
        Me.lblTime6.Name = "lblTime6"
        Me.lblTime6.Size = New System.Drawing.Size(32, 12)
        Me.lblTime6.TabIndex = 54
        Me.lblTime6.Text = "2Min"
        '
        'lblTime7
        '
        Me.lblTime7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime7.Location = New System.Drawing.Point(536, 368)
        Me.lblTime7.Name = "lblTime7"
        Me.lblTime7.Size = New System.Drawing.Size(32, 12)
        Me.lblTime7.TabIndex = 55
        Me.lblTime7.Text = "2Min"
        '
        'lblTime8
        '
        Me.lblTime8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime8.Location = New System.Drawing.Point(624, 368)
        Me.lblTime8.Name = "lblTime8"
        Me.lblTime8.Size = New System.Drawing.Size(32, 12)
        Me.lblTime8.TabIndex = 56
        Me.lblTime8.Text = "2Min"
        '
        'lblTimeL1
        '
        Me.lblTimeL1.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL1.Location = New System.Drawing.Point(144, 368)
        Me.lblTimeL1.Name = "lblTimeL1"
        Me.lblTimeL1.Size = New System.Drawing.Size(2, 15)
        Me.lblTimeL1.TabIndex = 57
        '
        'lblTimeL2
        '
        Me.lblTimeL2.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL2.Location = New System.Drawing.Point(212, 44)
        Me.lblTimeL2.Name = "lblTimeL2"
        Me.lblTimeL2.Size = New System.Drawing.Size(3, 336)
        Me.lblTimeL2.TabIndex = 58
        '
        'lblTimeL3
        '
        Me.lblTimeL3.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL3.Location = New System.Drawing.Point(276, 364)
        Me.lblTimeL3.Name = "lblTimeL3"
        Me.lblTimeL3.Size = New System.Drawing.Size(2, 15)
        Me.lblTimeL3.TabIndex = 59
        '
        'lblTimeL4
        '
        Me.lblTimeL4.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL4.Location = New System.Drawing.Point(356, 368)
        Me.lblTimeL4.Name = "lblTimeL4"
        Me.lblTimeL4.Size = New System.Drawing.Size(2, 15)
        Me.lblTimeL4.TabIndex = 60
        '
        'lblTimeL5
        '
        Me.lblTimeL5.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL5.Location = New System.Drawing.Point(420, 368)
        Me.lblTimeL5.Name = "lblTimeL5"
        Me.lblTimeL5.Size = New System.Drawing.Size(2, 15)
        Me.lblTimeL5.TabIndex = 61
        '
        'lblTimeL6
        '
        Me.lblTimeL6.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL6.Location = New System.Drawing.Point(492, 368)
        Me.lblTimeL6.Name = "lblTimeL6"
        Me.lblTimeL6.Size = New System.Drawing.Size(2, 15)
        Me.lblTimeL6.TabIndex = 62
        '
        'lblTimeL7
        '
        Me.lblTimeL7.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL7.Location = New System.Drawing.Point(572, 368)
        Me.lblTimeL7.Name = "lblTimeL7"
        Me.lblTimeL7.Size = New System.Drawing.Size(2, 15)
        Me.lblTimeL7.TabIndex = 63
        '
        'lblTimeL8
        '
        Me.lblTimeL8.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL8.Location = New System.Drawing.Point(668, 364)
        Me.lblTimeL8.Name = "lblTimeL8"
        Me.lblTimeL8.Size = New System.Drawing.Size(2, 15)
        Me.lblTimeL8.TabIndex = 64
        '
        'btnSelG4
        '
        Me.btnSelG4.AccessibleDescription = ""
        Me.btnSelG4.AccessibleName = ""
        Me.btnSelG4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelG4.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelG4.Location = New System.Drawing.Point(304, 8)
        Me.btnSelG4.Name = "btnSelG4"
        Me.btnSelG4.Size = New System.Drawing.Size(56, 24)
        Me.btnSelG4.TabIndex = 65
        Me.btnSelG4.Tag = "Load_Curves"
        Me.btnSelG4.Text = "Button1"
        Me.btnSelG4.UseVisualStyleBackColor = False
        '
        'panPlayBack
        '
        Me.panPlayBack.Controls.Add(Me.radTPlayB3)
        Me.panPlayBack.Controls.Add(Me.radTPlayB4)
        Me.panPlayBack.Controls.Add(Me.radTPlayB5)
        Me.panPlayBack.Controls.Add(Me.radTPlayB2)
        Me.panPlayBack.Controls.Add(Me.radTPlayB1)
        Me.panPlayBack.Controls.Add(Me.Panel2)
        Me.panPlayBack.Location = New System.Drawing.Point(12, 108)
        Me.panPlayBack.Name = "panPlayBack"
        Me.panPlayBack.Size = New System.Drawing.Size(128, 212)
        Me.panPlayBack.TabIndex = 74
        '
        'radTPlayB3
        '
        Me.radTPlayB3.Location = New System.Drawing.Point(0, 80)
        Me.radTPlayB3.Name = "radTPlayB3"
        Me.radTPlayB3.Size = New System.Drawing.Size(124, 32)
        Me.radTPlayB3.TabIndex = 76
        Me.radTPlayB3.Tag = "Temperature_Graph"
        '
        'radTPlayB4
        '
        Me.radTPlayB4.Location = New System.Drawing.Point(0, 120)
        Me.radTPlayB4.Name = "radTPlayB4"
        Me.radTPlayB4.Size = New System.Drawing.Size(124, 32)
        Me.radTPlayB4.TabIndex = 77
        Me.radTPlayB4.Tag = "Temperature_Graph"
        '
        'radTPlayB5
        '
        Me.radTPlayB5.Location = New System.Drawing.Point(0, 160)
        Me.radTPlayB5.Name = "radTPlayB5"
        Me.radTPlayB5.Size = New System.Drawing.Size(124, 32)
        Me.radTPlayB5.TabIndex = 78
        Me.radTPlayB5.Tag = "Temperature_Graph"
        '
        'radTPlayB2
        '
        Me.radTPlayB2.Location = New System.Drawing.Point(0, 40)
        Me.radTPlayB2.Name = "radTPlayB2"
        Me.radTPlayB2.Size = New System.Drawing.Size(124, 32)
        Me.radTPlayB2.TabIndex = 75
        Me.radTPlayB2.Tag = "Temperature_Graph"
        '
        'radTPlayB1
        '
        Me.radTPlayB1.Location = New System.Drawing.Point(0, 0)
        Me.radTPlayB1.Name = "radTPlayB1"
        Me.radTPlayB1.Size = New System.Drawing.Size(124, 32)
        Me.radTPlayB1.TabIndex = 74
        Me.radTPlayB1.Tag = "Temperature_Graph"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(-4, -28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(88, 420)
        Me.Panel2.TabIndex = 79
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'btnSelG5
        '
        Me.btnSelG5.AccessibleDescription = ""
        Me.btnSelG5.AccessibleName = ""
        Me.btnSelG5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelG5.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelG5.Location = New System.Drawing.Point(580, 436)
        Me.btnSelG5.Name = "btnSelG5"
        Me.btnSelG5.Size = New System.Drawing.Size(68, 24)
        Me.btnSelG5.TabIndex = 75
        Me.btnSelG5.Tag = "Temperature_Graph"
        Me.btnSelG5.Text = "Button1"
        Me.btnSelG5.UseVisualStyleBackColor = False
        '
        'lblTDStatus
        '
        Me.lblTDStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTDStatus.Location = New System.Drawing.Point(504, 476)
        Me.lblTDStatus.Name = "lblTDStatus"
        Me.lblTDStatus.Size = New System.Drawing.Size(200, 16)
        Me.lblTDStatus.TabIndex = 77
        Me.lblTDStatus.Tag = "Temperature_Graph"
        '
        'lblTDStatlbl
        '
        Me.lblTDStatlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTDStatlbl.Location = New System.Drawing.Point(416, 476)
        Me.lblTDStatlbl.Name = "lblTDStatlbl"
        Me.lblTDStatlbl.Size = New System.Drawing.Size(88, 16)
        Me.lblTDStatlbl.TabIndex = 76
        Me.lblTDStatlbl.Tag = "Temperature_Graph"
        Me.lblTDStatlbl.Text = "Cal2K Status"
        '
        'lblTSV10
        '
        Me.lblTSV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV10.Location = New System.Drawing.Point(284, 500)
        Me.lblTSV10.Name = "lblTSV10"
        Me.lblTSV10.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV10.TabIndex = 79
        Me.lblTSV10.Tag = "Temperature_Graph"
        '
        'lblTS10
        '
        Me.lblTS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS10.Location = New System.Drawing.Point(144, 500)
        Me.lblTS10.Name = "lblTS10"
        Me.lblTS10.Size = New System.Drawing.Size(140, 16)
        Me.lblTS10.TabIndex = 78
        Me.lblTS10.Tag = "Temperature_Graph"
        Me.lblTS10.Text = "Sensor1"
        '
        'lblTSV11
        '
        Me.lblTSV11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTSV11.Location = New System.Drawing.Point(556, 500)
        Me.lblTSV11.Name = "lblTSV11"
        Me.lblTSV11.Size = New System.Drawing.Size(96, 16)
        Me.lblTSV11.TabIndex = 81
        Me.lblTSV11.Tag = "Temperature_Graph"
        '
        'lblTS11
        '
        Me.lblTS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS11.Location = New System.Drawing.Point(416, 500)
        Me.lblTS11.Name = "lblTS11"
        Me.lblTS11.Size = New System.Drawing.Size(140, 16)
        Me.lblTS11.TabIndex = 80
        Me.lblTS11.Tag = "Temperature_Graph"
        Me.lblTS11.Text = "Sensor1"
        '
        'frmGraphMan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ClientSize = New System.Drawing.Size(712, 525)
        Me.Controls.Add(Me.lblTimeL8)
        Me.Controls.Add(Me.lblTimeL7)
        Me.Controls.Add(Me.lblTimeL6)
        Me.Controls.Add(Me.lblTimeL5)
        Me.Controls.Add(Me.lblTimeL4)
        Me.Controls.Add(Me.lblTimeL3)
        Me.Controls.Add(Me.lblTimeL2)
        Me.Controls.Add(Me.lblTimeL1)
        Me.Controls.Add(Me.lblTSV11)
        Me.Controls.Add(Me.lblTS11)
        Me.Controls.Add(Me.lblTSV10)
        Me.Controls.Add(Me.lblTS10)
        Me.Controls.Add(Me.lblTDStatus)
        Me.Controls.Add(Me.lblTDStatlbl)
        Me.Controls.Add(Me.btnSelG5)
        Me.Controls.Add(Me.panPlayBack)
        Me.Controls.Add(Me.btnSelG4)
        Me.Controls.Add(Me.lblTime8)
        Me.Controls.Add(Me.lblTime7)
        Me.Controls.Add(Me.lblTime6)
        Me.Controls.Add(Me.lblTime5)
        Me.Controls.Add(Me.lblTime4)
        Me.Controls.Add(Me.lblTime3)
        Me.Controls.Add(Me.lblTime2)
        Me.Controls.Add(Me.lblTime1)
        Me.Controls.Add(Me.chkShowAll8)
        Me.Controls.Add(Me.chkShowJustAve)
        Me.Controls.Add(Me.lblTSV6)
        Me.Controls.Add(Me.lblTSV8)
        Me.Controls.Add(Me.lblTS8)
        Me.Controls.Add(Me.lblTSV9)
        Me.Controls.Add(Me.lblTS9)
        Me.Controls.Add(Me.lblTSV7)
        Me.Controls.Add(Me.lblTS7)
        Me.Controls.Add(Me.lblTS6)
        Me.Controls.Add(Me.lblTSV5)
        Me.Controls.Add(Me.lblTS5)
        Me.Controls.Add(Me.lblTSV4)
        Me.Controls.Add(Me.lblTS4)
        Me.Controls.Add(Me.lblTSV3)
        Me.Controls.Add(Me.lblTS3)
        Me.Controls.Add(Me.lblTSV2)
        Me.Controls.Add(Me.lblTS2)
        Me.Controls.Add(Me.lblTSV1)
        Me.Controls.Add(Me.lblTS1)
        Me.Controls.Add(Me.btnSelG3)
        Me.Controls.Add(Me.btnSelG1)
        Me.Controls.Add(Me.btnSelG2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.FrameDraw)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGraphMan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Temperature_Graph"
        Me.Text = "CAL2K Management Tool"
        Me.Frame1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameDraw.ResumeLayout(False)
        Me.FrameDraw.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.panPlayBack.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblSelect1 As System.Windows.Forms.Label
    Friend WithEvents ComboSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lblTS1 As System.Windows.Forms.Label
    Friend WithEvents lblTS2 As System.Windows.Forms.Label
    Friend WithEvents lblTS3 As System.Windows.Forms.Label
    Friend WithEvents lblTS4 As System.Windows.Forms.Label
    Friend WithEvents lblTS9 As System.Windows.Forms.Label
    Friend WithEvents lblTS7 As System.Windows.Forms.Label
    Friend WithEvents lblTS6 As System.Windows.Forms.Label
    Friend WithEvents lblTS5 As System.Windows.Forms.Label
    Friend WithEvents lblTS8 As System.Windows.Forms.Label
    Public WithEvents lblTSV1 As System.Windows.Forms.Label
    Public WithEvents lblTSV2 As System.Windows.Forms.Label
    Public WithEvents lblTSV3 As System.Windows.Forms.Label
    Public WithEvents lblTSV4 As System.Windows.Forms.Label
    Friend WithEvents FrameDraw As System.Windows.Forms.GroupBox
    Public WithEvents lblTMini As System.Windows.Forms.Label
    Public WithEvents lblTMaxi As System.Windows.Forms.Label
    Public WithEvents chkShowJustAve As System.Windows.Forms.CheckBox
    Public WithEvents chkShowAll8 As System.Windows.Forms.CheckBox
    Public WithEvents lblShowDrift As System.Windows.Forms.Label
    Friend WithEvents lblTime1 As System.Windows.Forms.Label
    Friend WithEvents lblTime2 As System.Windows.Forms.Label
    Friend WithEvents lblTime3 As System.Windows.Forms.Label
    Friend WithEvents lblTime4 As System.Windows.Forms.Label
    Friend WithEvents lblTime5 As System.Windows.Forms.Label
    Friend WithEvents lblTime6 As System.Windows.Forms.Label
    Friend WithEvents lblTime7 As System.Windows.Forms.Label
    Friend WithEvents lblTime8 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL1 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL2 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL3 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL4 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL5 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL6 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL7 As System.Windows.Forms.Label
    Friend WithEvents lblTimeL8 As System.Windows.Forms.Label
    Friend WithEvents radTPlayB1 As System.Windows.Forms.RadioButton
    Friend WithEvents panPlayBack As System.Windows.Forms.Panel
    Friend WithEvents radTPlayB3 As System.Windows.Forms.RadioButton
    Friend WithEvents radTPlayB4 As System.Windows.Forms.RadioButton
    Friend WithEvents radTPlayB5 As System.Windows.Forms.RadioButton
    Friend WithEvents radTPlayB2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblTDStatus As System.Windows.Forms.Label
    Friend WithEvents lblTDStatlbl As System.Windows.Forms.Label
    Friend WithEvents lblTS10 As System.Windows.Forms.Label
    Friend WithEvents lblTSV9 As System.Windows.Forms.Label
    Friend WithEvents lblTSV7 As System.Windows.Forms.Label
    Friend WithEvents lblTSV5 As System.Windows.Forms.Label
    Friend WithEvents lblTSV8 As System.Windows.Forms.Label
    Friend WithEvents lblTSV6 As System.Windows.Forms.Label
    Friend WithEvents lblTSV10 As System.Windows.Forms.Label
    Public WithEvents lblTSV11 As System.Windows.Forms.Label
    Friend WithEvents lblTS11 As System.Windows.Forms.Label
    Public WithEvents btnSelG3 As System.Windows.Forms.Button
    Public WithEvents btnSelG1 As System.Windows.Forms.Button
    Public WithEvents btnSelG2 As System.Windows.Forms.Button
    Public WithEvents btnSelG4 As System.Windows.Forms.Button
    Friend WithEvents btnSelG5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
#End Region
End Class
