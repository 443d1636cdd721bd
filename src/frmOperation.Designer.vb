Partial Class frmOperation
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOperation))
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.lblStep1 = New System.Windows.Forms.Label
        Me.lblStep5 = New System.Windows.Forms.Label
        Me.lblStep4 = New System.Windows.Forms.Label
        Me.lblStep3 = New System.Windows.Forms.Label
        Me.lblStep2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.FrameDraw = New System.Windows.Forms.GroupBox
        Me.lblTMini = New System.Windows.Forms.Label
        Me.lblTMaxi = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboSelect = New System.Windows.Forms.ComboBox
        Me.lblSelect1 = New System.Windows.Forms.Label
        Me.lblShowDrift = New System.Windows.Forms.Label
        Me.lblTS2 = New System.Windows.Forms.Label
        Me.lblTime1 = New System.Windows.Forms.Label
        Me.lblTime2 = New System.Windows.Forms.Label
        Me.lblTime3 = New System.Windows.Forms.Label
        Me.lblTime4 = New System.Windows.Forms.Label
        Me.lblTime5 = New System.Windows.Forms.Label
        Me.lblTime6 = New System.Windows.Forms.Label
        Me.lblTime7 = New System.Windows.Forms.Label
        Me.lblTime8 = New System.Windows.Forms.Label
        Me.lblTimeL1 = New System.Windows.Forms.Label
        Me.lblTimeL2 = New System.Windows.Forms.Label
        Me.lblTimeL3 = New System.Windows.Forms.Label
        Me.lblTimeL4 = New System.Windows.Forms.Label
        Me.lblTimeL5 = New System.Windows.Forms.Label
        Me.lblTimeL6 = New System.Windows.Forms.Label
        Me.lblTimeL7 = New System.Windows.Forms.Label
        Me.lblTimeL8 = New System.Windows.Forms.Label
        Me.PollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnSelG5 = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtMassIn = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblDateIn = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblMessageIn = New System.Windows.Forms.Label
        Me.lblDriftLim = New System.Windows.Forms.Label
        Me.lblInitialTime = New System.Windows.Forms.Label
        Me.lblDrift = New System.Windows.Forms.Label
        Me.lblCalStatus = New System.Windows.Forms.Label
        Me.txtGIDIn = New System.Windows.Forms.TextBox
        Me.lblCV = New System.Windows.Forms.Label
        Me.lblTempRise = New System.Windows.Forms.Label
        Me.lblDriftLimIn = New System.Windows.Forms.Label
        Me.lblInitialTimeIn = New System.Windows.Forms.Label
        Me.lblDriftIn = New System.Windows.Forms.Label
        Me.lblCalStatusIn = New System.Windows.Forms.Label
        Me.lblTempRiseIn = New System.Windows.Forms.Label
        Me.lblCVIn = New System.Windows.Forms.Label
        Me.lblMassIn = New System.Windows.Forms.Label
        Me.lblSIDIn = New System.Windows.Forms.Label
        Me.lblCalNum = New System.Windows.Forms.Label
        Me.lblCalUseIn = New System.Windows.Forms.Label
        Me.lblCVDis = New System.Windows.Forms.Label
        Me.lblTempFireIn = New System.Windows.Forms.Label
        Me.lblTempFire = New System.Windows.Forms.Label
        Me.lblTempIn = New System.Windows.Forms.Label
        Me.lblTemp = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblFinalTimeIn = New System.Windows.Forms.Label
        Me.lblFinalTime = New System.Windows.Forms.Label
        Me.lblGIDIn = New System.Windows.Forms.Label
        Me.txtSIDIn = New System.Windows.Forms.TextBox
        Me.chkCaliRun = New System.Windows.Forms.CheckBox
        Me.chkBMass = New System.Windows.Forms.CheckBox
        Me.lblBMassIn = New System.Windows.Forms.Label
        Me.lblBMass = New System.Windows.Forms.Label
        Me.btnUserPC = New System.Windows.Forms.Button
        Me.btnOpenClosed = New System.Windows.Forms.Button
        Me.Frame1.SuspendLayout()
        Me.FrameDraw.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Frame1.Controls.Add(Me.lblStep1)
        Me.Frame1.Controls.Add(Me.lblStep5)
        Me.Frame1.Controls.Add(Me.lblStep4)
        Me.Frame1.Controls.Add(Me.lblStep3)
        Me.Frame1.Controls.Add(Me.lblStep2)
        Me.Frame1.Controls.Add(Me.PictureBox1)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(96, 545)
        Me.Frame1.TabIndex = 12
        Me.Frame1.Tag = "Temperature_Graph"
        '
        'lblStep1
        '
        Me.lblStep1.BackColor = System.Drawing.Color.Transparent
        Me.lblStep1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStep1.Enabled = False
        Me.lblStep1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.Location = New System.Drawing.Point(20, 56)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(68, 16)
        Me.lblStep1.TabIndex = 143
        Me.lblStep1.Text = "Setup"
        '
        'lblStep5
        '
        Me.lblStep5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStep5.Enabled = False
        Me.lblStep5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep5.Location = New System.Drawing.Point(20, 152)
        Me.lblStep5.Name = "lblStep5"
        Me.lblStep5.Size = New System.Drawing.Size(68, 16)
        Me.lblStep5.TabIndex = 147
        Me.lblStep5.Text = "Done"
        '
        'lblStep4
        '
        Me.lblStep4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStep4.Enabled = False
        Me.lblStep4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep4.Location = New System.Drawing.Point(20, 128)
        Me.lblStep4.Name = "lblStep4"
        Me.lblStep4.Size = New System.Drawing.Size(68, 16)
        Me.lblStep4.TabIndex = 146
        Me.lblStep4.Text = "Main"
        '
        'lblStep3
        '
        Me.lblStep3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStep3.Enabled = False
        Me.lblStep3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.Location = New System.Drawing.Point(20, 104)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(68, 16)
        Me.lblStep3.TabIndex = 145
        Me.lblStep3.Text = "Fire"
        '
        'lblStep2
        '
        Me.lblStep2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStep2.Enabled = False
        Me.lblStep2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.Location = New System.Drawing.Point(20, 80)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(68, 16)
        Me.lblStep2.TabIndex = 144
        Me.lblStep2.Text = "Initial"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
        Me.PictureBox1.TabIndex = 139
        Me.PictureBox1.TabStop = False
        '
        'FrameDraw
        '
        Me.FrameDraw.Controls.Add(Me.lblTMini)
        Me.FrameDraw.Controls.Add(Me.lblTMaxi)
        Me.FrameDraw.Controls.Add(Me.Panel1)
        Me.FrameDraw.Controls.Add(Me.lblShowDrift)
        Me.FrameDraw.Location = New System.Drawing.Point(144, 252)
        Me.FrameDraw.Name = "FrameDraw"
        Me.FrameDraw.Size = New System.Drawing.Size(560, 208)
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
        Me.ComboSelect.Size = New System.Drawing.Size(128, 24)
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
        Me.lblShowDrift.Size = New System.Drawing.Size(0, 18)
        Me.lblShowDrift.TabIndex = 3
        '
        'lblTS2
        '
        Me.lblTS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTS2.Location = New System.Drawing.Point(100, 88)
        Me.lblTS2.Name = "lblTS2"
        Me.lblTS2.Size = New System.Drawing.Size(72, 16)
        Me.lblTS2.TabIndex = 30
        Me.lblTS2.Tag = "Temperature_Graph"
        Me.lblTS2.Text = "Mass:"
        Me.lblTS2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTime1
        '
        Me.lblTime1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime1.Location = New System.Drawing.Point(92, 464)
        Me.lblTime1.Name = "lblTime1"
        Me.lblTime1.Size = New System.Drawing.Size(32, 12)
        Me.lblTime1.TabIndex = 49
        Me.lblTime1.Text = "2Min"
        '
        'lblTime2
        '
        Me.lblTime2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime2.Location = New System.Drawing.Point(164, 464)
        Me.lblTime2.Name = "lblTime2"
        Me.lblTime2.Size = New System.Drawing.Size(32, 12)
        Me.lblTime2.TabIndex = 50
        Me.lblTime2.Text = "2Min"
        '
        'lblTime3
        '
        Me.lblTime3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime3.Location = New System.Drawing.Point(224, 464)
        Me.lblTime3.Name = "lblTime3"
        Me.lblTime3.Size = New System.Drawing.Size(32, 12)
        Me.lblTime3.TabIndex = 51
        Me.lblTime3.Text = "2Min"
        '
        'lblTime4
        '
        Me.lblTime4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime4.Location = New System.Drawing.Point(300, 464)
        Me.lblTime4.Name = "lblTime4"
        Me.lblTime4.Size = New System.Drawing.Size(32, 12)
        Me.lblTime4.TabIndex = 52
        Me.lblTime4.Text = "2Min"
        '
        'lblTime5
        '
        Me.lblTime5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime5.Location = New System.Drawing.Point(368, 464)
        Me.lblTime5.Name = "lblTime5"
        Me.lblTime5.Size = New System.Drawing.Size(32, 12)
        Me.lblTime5.TabIndex = 53
        Me.lblTime5.Text = "2Min"
        '
        'lblTime6
        '
        Me.lblTime6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime6.Location = New System.Drawing.Point(436, 464)
        Me.lblTime6.Name = "lblTime6"
        Me.lblTime6.Size = New System.Drawing.Size(32, 12)
        Me.lblTime6.TabIndex = 54
        Me.lblTime6.Text = "2Min"
        '
        'lblTime7
        '
        Me.lblTime7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime7.Location = New System.Drawing.Point(516, 464)
        Me.lblTime7.Name = "lblTime7"
        Me.lblTime7.Size = New System.Drawing.Size(32, 12)
        Me.lblTime7.TabIndex = 55
        Me.lblTime7.Text = "2Min"
        '
        'lblTime8
        '
        Me.lblTime8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime8.Location = New System.Drawing.Point(604, 464)
        Me.lblTime8.Name = "lblTime8"
        Me.lblTime8.Size = New System.Drawing.Size(32, 12)
        Me.lblTime8.TabIndex = 56
        Me.lblTime8.Text = "2Min"
        '
        'lblTimeL1
        '
        Me.lblTimeL1.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL1.Location = New System.Drawing.Point(144, 464)
        Me.lblTimeL1.Name = "lblTimeL1"
        Me.lblTimeL1.Size = New System.Drawing.Size(4, 15)
        Me.lblTimeL1.TabIndex = 57
        '
        'lblTimeL2
        '
        Me.lblTimeL2.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL2.Location = New System.Drawing.Point(220, 256)
        Me.lblTimeL2.Name = "lblTimeL2"
        Me.lblTimeL2.Size = New System.Drawing.Size(3, 216)
        Me.lblTimeL2.TabIndex = 58
        '
        'lblTimeL3
        '
        Me.lblTimeL3.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL3.Location = New System.Drawing.Point(276, 460)
        Me.lblTimeL3.Name = "lblTimeL3"
        Me.lblTimeL3.Size = New System.Drawing.Size(4, 15)
        Me.lblTimeL3.TabIndex = 59
        '
        'lblTimeL4
        '
        Me.lblTimeL4.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL4.Location = New System.Drawing.Point(356, 464)
        Me.lblTimeL4.Name = "lblTimeL4"
        Me.lblTimeL4.Size = New System.Drawing.Size(4, 15)
        Me.lblTimeL4.TabIndex = 60
        '
        'lblTimeL5
        '
        Me.lblTimeL5.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL5.Location = New System.Drawing.Point(420, 464)
        Me.lblTimeL5.Name = "lblTimeL5"
        Me.lblTimeL5.Size = New System.Drawing.Size(4, 15)
        Me.lblTimeL5.TabIndex = 61
        '
        'lblTimeL6
        '
        Me.lblTimeL6.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL6.Location = New System.Drawing.Point(492, 464)
        Me.lblTimeL6.Name = "lblTimeL6"
        Me.lblTimeL6.Size = New System.Drawing.Size(4, 15)
        Me.lblTimeL6.TabIndex = 62
        '
        'lblTimeL7
        '
        Me.lblTimeL7.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL7.Location = New System.Drawing.Point(572, 464)
        Me.lblTimeL7.Name = "lblTimeL7"
        Me.lblTimeL7.Size = New System.Drawing.Size(4, 15)
        Me.lblTimeL7.TabIndex = 63
        '
        'lblTimeL8
        '
        Me.lblTimeL8.BackColor = System.Drawing.Color.DarkGray
        Me.lblTimeL8.Location = New System.Drawing.Point(668, 460)
        Me.lblTimeL8.Name = "lblTimeL8"
        Me.lblTimeL8.Size = New System.Drawing.Size(4, 15)
        Me.lblTimeL8.TabIndex = 64
        '
        'PollTimer
        '
        Me.PollTimer.Interval = 50
        '
        'btnSelG5
        '
        Me.btnSelG5.AccessibleDescription = ""
        Me.btnSelG5.AccessibleName = ""
        Me.btnSelG5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelG5.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelG5.Location = New System.Drawing.Point(544, 492)
        Me.btnSelG5.Name = "btnSelG5"
        Me.btnSelG5.Size = New System.Drawing.Size(68, 24)
        Me.btnSelG5.TabIndex = 75
        Me.btnSelG5.Tag = "Temperature_Graph"
        Me.btnSelG5.Text = "Reset"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(100, 4)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(292, 28)
        Me.lblTitle.TabIndex = 82
        Me.lblTitle.Text = "Operation :  Setup"
        '
        'txtMassIn
        '
        Me.txtMassIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMassIn.Location = New System.Drawing.Point(176, 84)
        Me.txtMassIn.Name = "txtMassIn"
        Me.txtMassIn.Size = New System.Drawing.Size(72, 22)
        Me.txtMassIn.TabIndex = 83
        Me.txtMassIn.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(100, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 84
        Me.Label2.Tag = "Temperature_Graph"
        Me.Label2.Text = "SID:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(284, 132)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(72, 16)
        Me.lblDate.TabIndex = 92
        Me.lblDate.Tag = "Temperature_Graph"
        Me.lblDate.Text = "Date:"
        '
        'lblDateIn
        '
        Me.lblDateIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDateIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateIn.Location = New System.Drawing.Point(356, 128)
        Me.lblDateIn.Name = "lblDateIn"
        Me.lblDateIn.Size = New System.Drawing.Size(144, 20)
        Me.lblDateIn.TabIndex = 93
        Me.lblDateIn.Tag = "Temperature_Graph"
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = ""
        Me.btnClose.AccessibleName = ""
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnClose.Location = New System.Drawing.Point(632, 492)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(68, 24)
        Me.btnClose.TabIndex = 94
        Me.btnClose.Tag = "Temperature_Graph"
        Me.btnClose.Text = "Close"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(108, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 95
        Me.Label6.Tag = "Temperature_Graph"
        Me.Label6.Text = "Message:"
        '
        'lblMessageIn
        '
        Me.lblMessageIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessageIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessageIn.Location = New System.Drawing.Point(184, 220)
        Me.lblMessageIn.Name = "lblMessageIn"
        Me.lblMessageIn.Size = New System.Drawing.Size(436, 20)
        Me.lblMessageIn.TabIndex = 96
        Me.lblMessageIn.Tag = "Temperature_Graph"
        Me.lblMessageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDriftLim
        '
        Me.lblDriftLim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriftLim.Location = New System.Drawing.Point(532, 120)
        Me.lblDriftLim.Name = "lblDriftLim"
        Me.lblDriftLim.Size = New System.Drawing.Size(72, 16)
        Me.lblDriftLim.TabIndex = 98
        Me.lblDriftLim.Tag = "Temperature_Graph"
        Me.lblDriftLim.Text = "Drift Limit:"
        Me.lblDriftLim.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInitialTime
        '
        Me.lblInitialTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitialTime.Location = New System.Drawing.Point(532, 168)
        Me.lblInitialTime.Name = "lblInitialTime"
        Me.lblInitialTime.Size = New System.Drawing.Size(72, 16)
        Me.lblInitialTime.TabIndex = 100
        Me.lblInitialTime.Tag = "Temperature_Graph"
        Me.lblInitialTime.Text = "Initial Time:"
        Me.lblInitialTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDrift
        '
        Me.lblDrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrift.Location = New System.Drawing.Point(532, 144)
        Me.lblDrift.Name = "lblDrift"
        Me.lblDrift.Size = New System.Drawing.Size(72, 16)
        Me.lblDrift.TabIndex = 102
        Me.lblDrift.Tag = "Temperature_Graph"
        Me.lblDrift.Text = "Drift:"
        Me.lblDrift.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCalStatus
        '
        Me.lblCalStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalStatus.Location = New System.Drawing.Point(284, 108)
        Me.lblCalStatus.Name = "lblCalStatus"
        Me.lblCalStatus.Size = New System.Drawing.Size(84, 16)
        Me.lblCalStatus.TabIndex = 104
        Me.lblCalStatus.Tag = "Temperature_Graph"
        Me.lblCalStatus.Text = "Cali Details:"
        '
        'txtGIDIn
        '
        Me.txtGIDIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGIDIn.Location = New System.Drawing.Point(176, 140)
        Me.txtGIDIn.Name = "txtGIDIn"
        Me.txtGIDIn.Size = New System.Drawing.Size(92, 22)
        Me.txtGIDIn.TabIndex = 111
        Me.txtGIDIn.Text = ""
        '
        'lblCV
        '
        Me.lblCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCV.Location = New System.Drawing.Point(100, 180)
        Me.lblCV.Name = "lblCV"
        Me.lblCV.Size = New System.Drawing.Size(72, 16)
        Me.lblCV.TabIndex = 116
        Me.lblCV.Tag = "Temperature_Graph"
        Me.lblCV.Text = "CV:"
        Me.lblCV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTempRise
        '
        Me.lblTempRise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempRise.Location = New System.Drawing.Point(508, 48)
        Me.lblTempRise.Name = "lblTempRise"
        Me.lblTempRise.Size = New System.Drawing.Size(96, 16)
        Me.lblTempRise.TabIndex = 114
        Me.lblTempRise.Tag = "Temperature_Graph"
        Me.lblTempRise.Text = "Temp Rise:"
        Me.lblTempRise.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDriftLimIn
        '
        Me.lblDriftLimIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDriftLimIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriftLimIn.Location = New System.Drawing.Point(608, 116)
        Me.lblDriftLimIn.Name = "lblDriftLimIn"
        Me.lblDriftLimIn.Size = New System.Drawing.Size(72, 20)
        Me.lblDriftLimIn.TabIndex = 118
        Me.lblDriftLimIn.Tag = "Temperature_Graph"
        '
        'lblInitialTimeIn
        '
        Me.lblInitialTimeIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInitialTimeIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitialTimeIn.Location = New System.Drawing.Point(608, 164)
        Me.lblInitialTimeIn.Name = "lblInitialTimeIn"
        Me.lblInitialTimeIn.Size = New System.Drawing.Size(72, 20)
        Me.lblInitialTimeIn.TabIndex = 119
        Me.lblInitialTimeIn.Tag = "Temperature_Graph"
        '
        'lblDriftIn
        '
        Me.lblDriftIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDriftIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriftIn.Location = New System.Drawing.Point(608, 140)
        Me.lblDriftIn.Name = "lblDriftIn"
        Me.lblDriftIn.Size = New System.Drawing.Size(72, 20)
        Me.lblDriftIn.TabIndex = 120
        Me.lblDriftIn.Tag = "Temperature_Graph"
        '
        'lblCalStatusIn
        '
        Me.lblCalStatusIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalStatusIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalStatusIn.Location = New System.Drawing.Point(376, 104)
        Me.lblCalStatusIn.Name = "lblCalStatusIn"
        Me.lblCalStatusIn.Size = New System.Drawing.Size(92, 20)
        Me.lblCalStatusIn.TabIndex = 121
        Me.lblCalStatusIn.Tag = "Temperature_Graph"
        '
        'lblTempRiseIn
        '
        Me.lblTempRiseIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTempRiseIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempRiseIn.Location = New System.Drawing.Point(608, 44)
        Me.lblTempRiseIn.Name = "lblTempRiseIn"
        Me.lblTempRiseIn.Size = New System.Drawing.Size(72, 20)
        Me.lblTempRiseIn.TabIndex = 122
        Me.lblTempRiseIn.Tag = "Temperature_Graph"
        '
        'lblCVIn
        '
        Me.lblCVIn.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblCVIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCVIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCVIn.Location = New System.Drawing.Point(176, 176)
        Me.lblCVIn.Name = "lblCVIn"
        Me.lblCVIn.Size = New System.Drawing.Size(60, 20)
        Me.lblCVIn.TabIndex = 123
        Me.lblCVIn.Tag = "Temperature_Graph"
        '
        'lblMassIn
        '
        Me.lblMassIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMassIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMassIn.Location = New System.Drawing.Point(516, 8)
        Me.lblMassIn.Name = "lblMassIn"
        Me.lblMassIn.Size = New System.Drawing.Size(72, 20)
        Me.lblMassIn.TabIndex = 124
        Me.lblMassIn.Tag = "Temperature_Graph"
        '
        'lblSIDIn
        '
        Me.lblSIDIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSIDIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSIDIn.Location = New System.Drawing.Point(592, 8)
        Me.lblSIDIn.Name = "lblSIDIn"
        Me.lblSIDIn.Size = New System.Drawing.Size(92, 20)
        Me.lblSIDIn.TabIndex = 125
        Me.lblSIDIn.Tag = "Temperature_Graph"
        '
        'lblCalNum
        '
        Me.lblCalNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalNum.Location = New System.Drawing.Point(284, 84)
        Me.lblCalNum.Name = "lblCalNum"
        Me.lblCalNum.Size = New System.Drawing.Size(112, 16)
        Me.lblCalNum.TabIndex = 127
        Me.lblCalNum.Tag = "Temperature_Graph"
        Me.lblCalNum.Text = "Calibration #:"
        '
        'lblCalUseIn
        '
        Me.lblCalUseIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalUseIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalUseIn.Location = New System.Drawing.Point(400, 80)
        Me.lblCalUseIn.Name = "lblCalUseIn"
        Me.lblCalUseIn.Size = New System.Drawing.Size(16, 20)
        Me.lblCalUseIn.TabIndex = 128
        Me.lblCalUseIn.Tag = "Temperature_Graph"
        '
        'lblCVDis
        '
        Me.lblCVDis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCVDis.Location = New System.Drawing.Point(240, 180)
        Me.lblCVDis.Name = "lblCVDis"
        Me.lblCVDis.Size = New System.Drawing.Size(40, 16)
        Me.lblCVDis.TabIndex = 129
        Me.lblCVDis.Text = "BTU"
        '
        'lblTempFireIn
        '
        Me.lblTempFireIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTempFireIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempFireIn.Location = New System.Drawing.Point(608, 92)
        Me.lblTempFireIn.Name = "lblTempFireIn"
        Me.lblTempFireIn.Size = New System.Drawing.Size(72, 20)
        Me.lblTempFireIn.TabIndex = 131
        Me.lblTempFireIn.Tag = "Temperature_Graph"
        '
        'lblTempFire
        '
        Me.lblTempFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempFire.Location = New System.Drawing.Point(508, 96)
        Me.lblTempFire.Name = "lblTempFire"
        Me.lblTempFire.Size = New System.Drawing.Size(96, 16)
        Me.lblTempFire.TabIndex = 130
        Me.lblTempFire.Tag = "Temperature_Graph"
        Me.lblTempFire.Text = "Temp Fire:"
        Me.lblTempFire.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTempIn
        '
        Me.lblTempIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTempIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempIn.Location = New System.Drawing.Point(608, 68)
        Me.lblTempIn.Name = "lblTempIn"
        Me.lblTempIn.Size = New System.Drawing.Size(72, 20)
        Me.lblTempIn.TabIndex = 133
        Me.lblTempIn.Tag = "Temperature_Graph"
        '
        'lblTemp
        '
        Me.lblTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemp.Location = New System.Drawing.Point(508, 72)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(96, 16)
        Me.lblTemp.TabIndex = 132
        Me.lblTemp.Tag = "Temperature_Graph"
        Me.lblTemp.Text = "Temp:"
        Me.lblTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(100, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 110
        Me.Label4.Tag = "Temperature_Graph"
        Me.Label4.Text = "GID:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFinalTimeIn
        '
        Me.lblFinalTimeIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFinalTimeIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalTimeIn.Location = New System.Drawing.Point(608, 188)
        Me.lblFinalTimeIn.Name = "lblFinalTimeIn"
        Me.lblFinalTimeIn.Size = New System.Drawing.Size(72, 20)
        Me.lblFinalTimeIn.TabIndex = 136
        Me.lblFinalTimeIn.Tag = "Temperature_Graph"
        '
        'lblFinalTime
        '
        Me.lblFinalTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalTime.Location = New System.Drawing.Point(532, 192)
        Me.lblFinalTime.Name = "lblFinalTime"
        Me.lblFinalTime.Size = New System.Drawing.Size(72, 16)
        Me.lblFinalTime.TabIndex = 135
        Me.lblFinalTime.Tag = "Temperature_Graph"
        Me.lblFinalTime.Text = "Final Time:"
        Me.lblFinalTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGIDIn
        '
        Me.lblGIDIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGIDIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGIDIn.Location = New System.Drawing.Point(420, 8)
        Me.lblGIDIn.Name = "lblGIDIn"
        Me.lblGIDIn.Size = New System.Drawing.Size(92, 20)
        Me.lblGIDIn.TabIndex = 137
        Me.lblGIDIn.Tag = "Temperature_Graph"
        '
        'txtSIDIn
        '
        Me.txtSIDIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSIDIn.Location = New System.Drawing.Point(176, 112)
        Me.txtSIDIn.Name = "txtSIDIn"
        Me.txtSIDIn.Size = New System.Drawing.Size(92, 22)
        Me.txtSIDIn.TabIndex = 85
        Me.txtSIDIn.Text = ""
        '
        'chkCaliRun
        '
        Me.chkCaliRun.Location = New System.Drawing.Point(288, 60)
        Me.chkCaliRun.Name = "chkCaliRun"
        Me.chkCaliRun.Size = New System.Drawing.Size(192, 16)
        Me.chkCaliRun.TabIndex = 138
        Me.chkCaliRun.Text = "Run a Calibration"
        '
        'chkBMass
        '
        Me.chkBMass.Location = New System.Drawing.Point(104, 40)
        Me.chkBMass.Name = "chkBMass"
        Me.chkBMass.Size = New System.Drawing.Size(156, 20)
        Me.chkBMass.TabIndex = 143
        Me.chkBMass.Text = "Accept balance Mass:"
        '
        'lblBMassIn
        '
        Me.lblBMassIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBMassIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBMassIn.Location = New System.Drawing.Point(188, 60)
        Me.lblBMassIn.Name = "lblBMassIn"
        Me.lblBMassIn.Size = New System.Drawing.Size(72, 20)
        Me.lblBMassIn.TabIndex = 145
        Me.lblBMassIn.Tag = "Temperature_Graph"
        '
        'lblBMass
        '
        Me.lblBMass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBMass.Location = New System.Drawing.Point(112, 64)
        Me.lblBMass.Name = "lblBMass"
        Me.lblBMass.Size = New System.Drawing.Size(72, 16)
        Me.lblBMass.TabIndex = 144
        Me.lblBMass.Tag = "Temperature_Graph"
        Me.lblBMass.Text = "B Mass:"
        Me.lblBMass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnUserPC
        '
        Me.btnUserPC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnUserPC.Location = New System.Drawing.Point(292, 192)
        Me.btnUserPC.Name = "btnUserPC"
        Me.btnUserPC.Size = New System.Drawing.Size(116, 24)
        Me.btnUserPC.TabIndex = 146
        Me.btnUserPC.Text = "User Controlled"
        '
        'btnOpenClosed
        '
        Me.btnOpenClosed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnOpenClosed.Location = New System.Drawing.Point(416, 192)
        Me.btnOpenClosed.Name = "btnOpenClosed"
        Me.btnOpenClosed.Size = New System.Drawing.Size(100, 24)
        Me.btnOpenClosed.TabIndex = 147
        Me.btnOpenClosed.Text = "Lid Closed"
        '
        'frmOperation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ClientSize = New System.Drawing.Size(692, 250)
        Me.Controls.Add(Me.btnOpenClosed)
        Me.Controls.Add(Me.btnUserPC)
        Me.Controls.Add(Me.lblBMassIn)
        Me.Controls.Add(Me.lblBMass)
        Me.Controls.Add(Me.chkBMass)
        Me.Controls.Add(Me.txtGIDIn)
        Me.Controls.Add(Me.txtSIDIn)
        Me.Controls.Add(Me.txtMassIn)
        Me.Controls.Add(Me.chkCaliRun)
        Me.Controls.Add(Me.lblGIDIn)
        Me.Controls.Add(Me.lblFinalTimeIn)
        Me.Controls.Add(Me.lblFinalTime)
        Me.Controls.Add(Me.lblTempIn)
        Me.Controls.Add(Me.lblTemp)
        Me.Controls.Add(Me.lblTempFireIn)
        Me.Controls.Add(Me.lblTempFire)
        Me.Controls.Add(Me.lblCVDis)
        Me.Controls.Add(Me.lblCalUseIn)
        Me.Controls.Add(Me.lblCalNum)
        Me.Controls.Add(Me.lblSIDIn)
        Me.Controls.Add(Me.lblMassIn)
        Me.Controls.Add(Me.lblCVIn)
        Me.Controls.Add(Me.lblTempRiseIn)
        Me.Controls.Add(Me.lblCalStatusIn)
        Me.Controls.Add(Me.lblDriftIn)
        Me.Controls.Add(Me.lblInitialTimeIn)
        Me.Controls.Add(Me.lblDriftLimIn)
        Me.Controls.Add(Me.lblCV)
        Me.Controls.Add(Me.lblTempRise)
        Me.Controls.Add(Me.lblCalStatus)
        Me.Controls.Add(Me.lblDrift)
        Me.Controls.Add(Me.lblInitialTime)
        Me.Controls.Add(Me.lblDriftLim)
        Me.Controls.Add(Me.lblMessageIn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblTimeL2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblDateIn)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblTimeL8)
        Me.Controls.Add(Me.lblTimeL7)
        Me.Controls.Add(Me.lblTimeL6)
        Me.Controls.Add(Me.lblTimeL5)
        Me.Controls.Add(Me.lblTimeL4)
        Me.Controls.Add(Me.lblTimeL3)
        Me.Controls.Add(Me.lblTimeL1)
        Me.Controls.Add(Me.btnSelG5)
        Me.Controls.Add(Me.lblTime8)
        Me.Controls.Add(Me.lblTime7)
        Me.Controls.Add(Me.lblTime6)
        Me.Controls.Add(Me.lblTime5)
        Me.Controls.Add(Me.lblTime4)
        Me.Controls.Add(Me.lblTime3)
        Me.Controls.Add(Me.lblTime2)
        Me.Controls.Add(Me.lblTime1)
        Me.Controls.Add(Me.lblTS2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.FrameDraw)
        Me.Controls.Add(Me.Label4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOperation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Temperature_Graph"
        Me.Text = "CAL2K Management Tool"
        Me.Frame1.ResumeLayout(False)
        Me.FrameDraw.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblSelect1 As System.Windows.Forms.Label
    Friend WithEvents ComboSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lblTS2 As System.Windows.Forms.Label
	Friend WithEvents FrameDraw As System.Windows.Forms.GroupBox
	Public WithEvents lblTMini As System.Windows.Forms.Label
	Public WithEvents lblTMaxi As System.Windows.Forms.Label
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSelG5 As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
    Public WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtMassIn As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMassIn As System.Windows.Forms.Label
    Friend WithEvents lblSIDIn As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblDateIn As System.Windows.Forms.Label
    Friend WithEvents lblDriftLim As System.Windows.Forms.Label
    Friend WithEvents lblDrift As System.Windows.Forms.Label
    Friend WithEvents lblCalStatus As System.Windows.Forms.Label
    Friend WithEvents lblDriftLimIn As System.Windows.Forms.Label
    Friend WithEvents lblDriftIn As System.Windows.Forms.Label
    Friend WithEvents lblCalStatusIn As System.Windows.Forms.Label
    Friend WithEvents lblCalNum As System.Windows.Forms.Label
    Friend WithEvents lblCalUseIn As System.Windows.Forms.Label
    Friend WithEvents lblCV As System.Windows.Forms.Label
    Friend WithEvents lblCVIn As System.Windows.Forms.Label
    Friend WithEvents lblCVDis As System.Windows.Forms.Label
    Friend WithEvents lblTempRise As System.Windows.Forms.Label
    Friend WithEvents lblTempRiseIn As System.Windows.Forms.Label
    Friend WithEvents lblTempFireIn As System.Windows.Forms.Label
    Friend WithEvents lblTempFire As System.Windows.Forms.Label
    Friend WithEvents lblTempIn As System.Windows.Forms.Label
    Friend WithEvents lblTemp As System.Windows.Forms.Label
    Friend WithEvents lblMessageIn As System.Windows.Forms.Label
    Friend WithEvents txtGIDIn As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblGIDIn As System.Windows.Forms.Label
    Friend WithEvents lblFinalTimeIn As System.Windows.Forms.Label
    Friend WithEvents lblFinalTime As System.Windows.Forms.Label
    Friend WithEvents lblInitialTime As System.Windows.Forms.Label
    Friend WithEvents lblInitialTimeIn As System.Windows.Forms.Label
    Friend WithEvents txtSIDIn As System.Windows.Forms.TextBox
    Friend WithEvents chkCaliRun As System.Windows.Forms.CheckBox
    Friend WithEvents lblStep1 As System.Windows.Forms.Label
    Friend WithEvents lblStep2 As System.Windows.Forms.Label
    Friend WithEvents lblStep3 As System.Windows.Forms.Label
    Friend WithEvents lblStep4 As System.Windows.Forms.Label
    Friend WithEvents lblStep5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkBMass As System.Windows.Forms.CheckBox
    Friend WithEvents lblBMassIn As System.Windows.Forms.Label
    Friend WithEvents lblBMass As System.Windows.Forms.Label
    Friend WithEvents btnUserPC As System.Windows.Forms.Button
    Friend WithEvents btnOpenClosed As System.Windows.Forms.Button
#End Region
End Class
