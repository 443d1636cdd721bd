Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))

        Me.btnOperation.ContextMenu = Me.ContextHelp
        Me.btnOperation.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnOperation.Location = New System.Drawing.Point(12, 124)
        Me.btnOperation.Name = "btnOperation"
        Me.btnOperation.Size = New System.Drawing.Size(72, 24)
        Me.btnOperation.TabIndex = 36
        Me.btnOperation.Text = "Operation"
        '
        'btnStatus
        '
        Me.btnStatus.AccessibleDescription = ""
        Me.btnStatus.AccessibleName = ""
        Me.btnStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnStatus.ContextMenu = Me.ContextHelp
        Me.btnStatus.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStatus.Location = New System.Drawing.Point(20, 88)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(56, 24)
        Me.btnStatus.TabIndex = 35
        Me.btnStatus.Text = "Status"
        '
        'lblDestName
        '
        Me.lblDestName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblDestName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDestName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDestName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDestName.Location = New System.Drawing.Point(8, 16)
        Me.lblDestName.Name = "lblDestName"
        Me.lblDestName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDestName.Size = New System.Drawing.Size(80, 17)
        Me.lblDestName.TabIndex = 33
        Me.lblDestName.Text = "Destination"
        Me.lblDestName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDestNumber
        '
        Me.lblDestNumber.AutoSize = True
        Me.lblDestNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblDestNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDestNumber.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDestNumber.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblDestNumber.Location = New System.Drawing.Point(32, 40)
        Me.lblDestNumber.Name = "lblDestNumber"
        Me.lblDestNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDestNumber.Size = New System.Drawing.Size(34, 44)
        Me.lblDestNumber.TabIndex = 34
        Me.lblDestNumber.Text = "?"
        Me.lblDestNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'Comm1
        '
        Me.Comm1.ContainingControl = Me
        Me.Comm1.Enabled = True
        Me.Comm1.Location = New System.Drawing.Point(0, 48)
        Me.Comm1.Name = "Comm1"
        Me.Comm1.OcxState = CType(resources.GetObject("Comm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Comm1.Size = New System.Drawing.Size(38, 38)
        Me.Comm1.TabIndex = 30

        '
        'lblEnergy
        '
        Me.lblEnergy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergy.Location = New System.Drawing.Point(4, 452)
        Me.lblEnergy.Name = "lblEnergy"
        Me.lblEnergy.Size = New System.Drawing.Size(56, 16)
        Me.lblEnergy.TabIndex = 34
        Me.lblEnergy.Text = "Energy"
        '
        'lblEnergyShow
        '
        Me.lblEnergyShow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergyShow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnergyShow.Location = New System.Drawing.Point(28, 468)
        Me.lblEnergyShow.Name = "lblEnergyShow"
        Me.lblEnergyShow.Size = New System.Drawing.Size(64, 16)
        Me.lblEnergyShow.TabIndex = 34
        Me.lblEnergyShow.Text = "BTU"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 136)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'chkAutoUp
        '
        Me.chkAutoUp.AutoCheck = False
        Me.chkAutoUp.Checked = True
        Me.chkAutoUp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAutoUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoUp.Location = New System.Drawing.Point(8, 488)
        Me.chkAutoUp.Name = "chkAutoUp"
        Me.chkAutoUp.Size = New System.Drawing.Size(80, 20)
        Me.chkAutoUp.TabIndex = 35
        Me.chkAutoUp.Text = "Auto Up"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem27})
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 0
        Me.MenuItem27.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem24, Me.MenuItem25, Me.MenuItem26})
        Me.MenuItem27.Text = "Help"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 0
        Me.MenuItem24.Text = "Operators Book"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 1
        Me.MenuItem25.Text = "Hand Book"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 2
        Me.MenuItem26.Text = "Software Operation"
        '
        'btnSelect1
        '
        Me.btnSelect1.AccessibleDescription = ""
        Me.btnSelect1.AccessibleName = ""
        Me.btnSelect1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelect1.ContextMenu = Me.ContextHelp
        Me.btnSelect1.Location = New System.Drawing.Point(104, 8)
        Me.btnSelect1.Name = "btnSelect1"
        Me.btnSelect1.Size = New System.Drawing.Size(56, 24)
        Me.btnSelect1.TabIndex = 22
        Me.btnSelect1.Text = "Button1"
        '
        'btnSelect2
        '
        Me.btnSelect2.AccessibleDescription = ""
        Me.btnSelect2.AccessibleName = ""
        Me.btnSelect2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelect2.ContextMenu = Me.ContextHelp
        Me.btnSelect2.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelect2.Location = New System.Drawing.Point(168, 8)
        Me.btnSelect2.Name = "btnSelect2"
        Me.btnSelect2.Size = New System.Drawing.Size(56, 24)
        Me.btnSelect2.TabIndex = 23
        Me.btnSelect2.Text = "Button1"
        '
        'btnSelect3
        '
        Me.btnSelect3.AccessibleDescription = ""
        Me.btnSelect3.AccessibleName = ""
        Me.btnSelect3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelect3.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelect3.Location = New System.Drawing.Point(232, 8)
        Me.btnSelect3.Name = "btnSelect3"
        Me.btnSelect3.Size = New System.Drawing.Size(56, 24)
        Me.btnSelect3.TabIndex = 24
        Me.btnSelect3.Tag = "SETUP_CALORIMETER_"
        Me.btnSelect3.Text = "Button1"
        '
        'btnSelect4
        '
        Me.btnSelect4.AccessibleDescription = ""
        Me.btnSelect4.AccessibleName = ""
        Me.btnSelect4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelect4.ContextMenu = Me.ContextHelp
        Me.btnSelect4.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelect4.Location = New System.Drawing.Point(296, 8)
        Me.btnSelect4.Name = "btnSelect4"
        Me.btnSelect4.Size = New System.Drawing.Size(56, 24)
        Me.btnSelect4.TabIndex = 25
        Me.btnSelect4.Text = "Button1"
        '
        'btnSelect5
        '
        Me.btnSelect5.AccessibleDescription = ""
        Me.btnSelect5.AccessibleName = ""
        Me.btnSelect5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelect5.ContextMenu = Me.ContextHelp
        Me.btnSelect5.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelect5.Location = New System.Drawing.Point(360, 8)
        Me.btnSelect5.Name = "btnSelect5"
        Me.btnSelect5.Size = New System.Drawing.Size(56, 24)
        Me.btnSelect5.TabIndex = 26
        Me.btnSelect5.Text = "Button1"
        '
        'btnSelect6
        '
        Me.btnSelect6.AccessibleDescription = ""
        Me.btnSelect6.AccessibleName = ""
        Me.btnSelect6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelect6.ContextMenu = Me.ContextHelp
        Me.btnSelect6.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelect6.Location = New System.Drawing.Point(424, 8)
        Me.btnSelect6.Name = "btnSelect6"
        Me.btnSelect6.Size = New System.Drawing.Size(56, 24)
        Me.btnSelect6.TabIndex = 27
        Me.btnSelect6.Text = "Button1"
        '
        'Frame_M0
        '
        Me.Frame_M0.BackColor = System.Drawing.SystemColors.Window
        Me.Frame_M0.Controls.Add(Me.GroupBox4)
        Me.Frame_M0.Controls.Add(Me.lblDate)
        Me.Frame_M0.Controls.Add(Me.lblVersion)
        Me.Frame_M0.Controls.Add(Me.GroupBox3)
        Me.Frame_M0.Controls.Add(Me.GroupBox2)
        Me.Frame_M0.Controls.Add(Me.OffLine)
        Me.Frame_M0.Controls.Add(Me.StatCal6)
        Me.Frame_M0.Controls.Add(Me.StatCal5)
        Me.Frame_M0.Controls.Add(Me.StatCal4)
        Me.Frame_M0.Controls.Add(Me.StatCal3)
        Me.Frame_M0.Controls.Add(Me.StatCal2)
        Me.Frame_M0.Controls.Add(Me.StatCal1)
        Me.Frame_M0.Controls.Add(Me.StatRefresh)
        Me.Frame_M0.Controls.Add(Me.StatCal7)
        Me.Frame_M0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_M0.Location = New System.Drawing.Point(96, 32)
        Me.Frame_M0.Name = "Frame_M0"
        Me.Frame_M0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_M0.Size = New System.Drawing.Size(656, 504)
        Me.Frame_M0.TabIndex = 28
        Me.Frame_M0.TabStop = False
        Me.Frame_M0.Text = "Status"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.radDecComma)
        Me.GroupBox4.Controls.Add(Me.radDecPeriod)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 472)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(312, 24)
        Me.GroupBox4.TabIndex = 101
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Decimal seperator"
        '
        'radDecComma
        '
        Me.radDecComma.Location = New System.Drawing.Point(216, 8)
        Me.radDecComma.Name = "radDecComma"
        Me.radDecComma.Size = New System.Drawing.Size(88, 12)
        Me.radDecComma.TabIndex = 1
        Me.radDecComma.Text = "Comma"
        '
        'radDecPeriod
        '
        Me.radDecPeriod.Location = New System.Drawing.Point(128, 8)
        Me.radDecPeriod.Name = "radDecPeriod"
        Me.radDecPeriod.Size = New System.Drawing.Size(80, 12)
        Me.radDecPeriod.TabIndex = 0
        Me.radDecPeriod.Text = "Period"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDate.Location = New System.Drawing.Point(464, 480)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDate.Size = New System.Drawing.Size(33, 18)
        Me.lblDate.TabIndex = 100
        Me.lblDate.Text = "Date"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(336, 480)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(62, 21)
        Me.lblVersion.TabIndex = 99
        Me.lblVersion.Text = "Version"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.radEng3)
        Me.GroupBox3.Controls.Add(Me.radEng2)
        Me.GroupBox3.Controls.Add(Me.radEng1)
        Me.GroupBox3.Controls.Add(Me.lblDisplayIn)
        Me.GroupBox3.Controls.Add(Me.lblResetCalo)
        Me.GroupBox3.Controls.Add(Me.lblClearMem)
        Me.GroupBox3.Controls.Add(Me.lblSetTime)
        Me.GroupBox3.Location = New System.Drawing.Point(336, 408)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(312, 72)
        Me.GroupBox3.TabIndex = 98
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tools"
        '
        'radEng3
        '
        Me.radEng3.Location = New System.Drawing.Point(232, 48)
        Me.radEng3.Name = "radEng3"
        Me.radEng3.Size = New System.Drawing.Size(64, 16)
        Me.radEng3.TabIndex = 6
        Me.radEng3.Text = "CAL"
        '
        'radEng2
        '
        Me.radEng2.Location = New System.Drawing.Point(232, 32)
        Me.radEng2.Name = "radEng2"
        Me.radEng2.Size = New System.Drawing.Size(64, 16)
        Me.radEng2.TabIndex = 5
        Me.radEng2.Text = "MJ"
        '
        'radEng1
        '
        Me.radEng1.Location = New System.Drawing.Point(232, 16)
        Me.radEng1.Name = "radEng1"
        Me.radEng1.Size = New System.Drawing.Size(64, 16)
        Me.radEng1.TabIndex = 4
        Me.radEng1.Text = "BTU"
        '
        'lblDisplayIn
        '
        Me.lblDisplayIn.Location = New System.Drawing.Point(128, 16)
        Me.lblDisplayIn.Name = "lblDisplayIn"
        Me.lblDisplayIn.Size = New System.Drawing.Size(96, 16)
        Me.lblDisplayIn.TabIndex = 3
        Me.lblDisplayIn.Text = "Display Data In:"
        Me.lblDisplayIn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResetCalo
        '
        Me.lblResetCalo.Location = New System.Drawing.Point(8, 48)
        Me.lblResetCalo.Name = "lblResetCalo"
        Me.lblResetCalo.Size = New System.Drawing.Size(128, 16)
        Me.lblResetCalo.TabIndex = 2
        Me.lblResetCalo.TabStop = True
        Me.lblResetCalo.Text = "Reset Calorimeter"
        '
        'lblClearMem
        '
        Me.lblClearMem.Location = New System.Drawing.Point(8, 32)
        Me.lblClearMem.Name = "lblClearMem"
        Me.lblClearMem.Size = New System.Drawing.Size(128, 16)
        Me.lblClearMem.TabIndex = 1
        Me.lblClearMem.TabStop = True
        Me.lblClearMem.Text = "Clear Memory"
        '
        'lblSetTime
        '
        Me.lblSetTime.Location = New System.Drawing.Point(8, 16)
        Me.lblSetTime.Name = "lblSetTime"
        Me.lblSetTime.Size = New System.Drawing.Size(128, 16)
        Me.lblSetTime.TabIndex = 0
        Me.lblSetTime.TabStop = True
        Me.lblSetTime.Text = "Set Time"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.GroupBox2.Controls.Add(Me.radComm4)
        Me.GroupBox2.Controls.Add(Me.radComm3)
        Me.GroupBox2.Controls.Add(Me.radComm2)
        Me.GroupBox2.Controls.Add(Me.radComm1)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(432, 352)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(216, 56)
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Communication"
        '
        'radComm4  
        '
        Me.radComm4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.radComm4.Location = New System.Drawing.Point(116, 32)
        Me.radComm4.Name = "radComm4"
        Me.radComm4.Size = New System.Drawing.Size(88, 16)
        Me.radComm4.TabIndex = 8
        Me.radComm4.Text = "Comm Port4"
        '
        'radComm3  
        '
        Me.radComm3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.radComm3.Location = New System.Drawing.Point(116, 16)
        Me.radComm3.Name = "radComm3"
        Me.radComm3.Size = New System.Drawing.Size(88, 16)
        Me.radComm3.TabIndex = 7
        Me.radComm3.Text = "Comm Port3"
        '
        'radComm2
        '
        Me.radComm2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.radComm2.Location = New System.Drawing.Point(12, 32)
        Me.radComm2.Name = "radComm2"
        Me.radComm2.Size = New System.Drawing.Size(88, 16)
        Me.radComm2.TabIndex = 6
        Me.radComm2.Text = "Comm Port2"
        '
        'radComm1
        '
        Me.radComm1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.radComm1.Location = New System.Drawing.Point(12, 16)
        Me.radComm1.Name = "radComm1"
        Me.radComm1.Size = New System.Drawing.Size(88, 16)
        Me.radComm1.TabIndex = 5
        Me.radComm1.Text = "Comm Port1"
        '
        'OffLine
        '
        Me.OffLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.OffLine.Controls.Add(Me.Panel15)
        Me.OffLine.Location = New System.Drawing.Point(120, 168)
        Me.OffLine.Name = "OffLine"
        Me.OffLine.Size = New System.Drawing.Size(408, 152)
        Me.OffLine.TabIndex = 96
        Me.OffLine.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Location = New System.Drawing.Point(8, 8)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(392, 136)
        Me.Panel15.TabIndex = 0
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel16.Controls.Add(Me.lblOffline)
        Me.Panel16.Location = New System.Drawing.Point(16, 16)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(360, 104)
        Me.Panel16.TabIndex = 0
        '
        'lblOffline
        '
        Me.lblOffline.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffline.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblOffline.Location = New System.Drawing.Point(16, 16)
        Me.lblOffline.Name = "lblOffline"
        Me.lblOffline.Size = New System.Drawing.Size(328, 72)
        Me.lblOffline.TabIndex = 0
        Me.lblOffline.Text = "CAL2K System is Off-Line"
        Me.lblOffline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatCal6
        '
        Me.StatCal6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.StatCal6.Controls.Add(Me.btnStat6)
        Me.StatCal6.Controls.Add(Me.PicBoxStat6)
        Me.StatCal6.Controls.Add(Me.lblStatCal6)
        Me.StatCal6.Controls.Add(Me.lblStatCalText6)
        Me.StatCal6.Controls.Add(Me.lblStatPCHost6)
        Me.StatCal6.Controls.Add(Me.lblStat1Text6)
        Me.StatCal6.Controls.Add(Me.lblStat2Text6)
        Me.StatCal6.Controls.Add(Me.lblStatCRecords6)
        Me.StatCal6.Controls.Add(Me.lblStatCStatus6)
        Me.StatCal6.Controls.Add(Me.lblStat3Ver6)
        Me.StatCal6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatCal6.Location = New System.Drawing.Point(336, 232)
        Me.StatCal6.Name = "StatCal6"
        Me.StatCal6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatCal6.Size = New System.Drawing.Size(312, 112)
        Me.StatCal6.TabIndex = 84
        Me.StatCal6.TabStop = False
        '
        'btnStat6
        '
        Me.btnStat6.AccessibleDescription = ""
        Me.btnStat6.AccessibleName = ""
        Me.btnStat6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnStat6.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStat6.Location = New System.Drawing.Point(208, 80)
        Me.btnStat6.Name = "btnStat6"
        Me.btnStat6.Size = New System.Drawing.Size(88, 24)
        Me.btnStat6.TabIndex = 95
        Me.btnStat6.Text = "Talk to me"
        Me.btnStat6.Visible = False
        '
        'PicBoxStat6
        '
        Me.PicBoxStat6.BackColor = System.Drawing.SystemColors.Control
        Me.PicBoxStat6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicBoxStat6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicBoxStat6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicBoxStat6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PicBoxStat6.Image = CType(resources.GetObject("PicBoxStat6.Image"), System.Drawing.Image)
        Me.PicBoxStat6.Location = New System.Drawing.Point(64, 8)
        Me.PicBoxStat6.Name = "PicBoxStat6"
        Me.PicBoxStat6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicBoxStat6.Size = New System.Drawing.Size(60, 53)
        Me.PicBoxStat6.TabIndex = 85
        Me.PicBoxStat6.TabStop = False
        '
        'lblStatCal6
        '
        Me.lblStatCal6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCal6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCal6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCal6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblStatCal6.Location = New System.Drawing.Point(32, 48)
        Me.lblStatCal6.Name = "lblStatCal6"
        Me.lblStatCal6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCal6.Size = New System.Drawing.Size(25, 25)
        Me.lblStatCal6.TabIndex = 94
        Me.lblStatCal6.Text = "3"
        '
        'lblStatCalText6
        '
        Me.lblStatCalText6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCalText6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCalText6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCalText6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCalText6.Location = New System.Drawing.Point(8, 32)
        Me.lblStatCalText6.Name = "lblStatCalText6"
        Me.lblStatCalText6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCalText6.Size = New System.Drawing.Size(56, 17)
        Me.lblStatCalText6.TabIndex = 93
        Me.lblStatCalText6.Text = "CAL2K No."
        '
        'lblStatPCHost6
        '
        Me.lblStatPCHost6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatPCHost6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatPCHost6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatPCHost6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatPCHost6.Location = New System.Drawing.Point(8, 88)
        Me.lblStatPCHost6.Name = "lblStatPCHost6"
        Me.lblStatPCHost6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatPCHost6.Size = New System.Drawing.Size(49, 17)
        Me.lblStatPCHost6.TabIndex = 92
        Me.lblStatPCHost6.Text = "PC Host"
        Me.lblStatPCHost6.Visible = False
        '
        'lblStat1Text6
        '
        Me.lblStat1Text6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat1Text6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat1Text6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat1Text6.Location = New System.Drawing.Point(128, 16)
        Me.lblStat1Text6.Name = "lblStat1Text6"
        Me.lblStat1Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat1Text6.Size = New System.Drawing.Size(104, 17)
        Me.lblStat1Text6.TabIndex = 91
        Me.lblStat1Text6.Text = "Number of Records:"
        '
        'lblStat2Text6
        '
        Me.lblStat2Text6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat2Text6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2Text6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2Text6.Location = New System.Drawing.Point(128, 40)
        Me.lblStat2Text6.Name = "lblStat2Text6"
        Me.lblStat2Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2Text6.Size = New System.Drawing.Size(88, 17)
        Me.lblStat2Text6.TabIndex = 89
        Me.lblStat2Text6.Text = "Status of CAL2K:"
        '
        'lblStatCRecords6
        '
        Me.lblStatCRecords6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCRecords6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCRecords6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCRecords6.Location = New System.Drawing.Point(256, 16)
        Me.lblStatCRecords6.Name = "lblStatCRecords6"
        Me.lblStatCRecords6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCRecords6.Size = New System.Drawing.Size(49, 17)
        Me.lblStatCRecords6.TabIndex = 88
        Me.lblStatCRecords6.Text = "Label8"
        '
        'lblStatCStatus6
        '
        Me.lblStatCStatus6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCStatus6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCStatus6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCStatus6.Location = New System.Drawing.Point(224, 40)
        Me.lblStatCStatus6.Name = "lblStatCStatus6"
        Me.lblStatCStatus6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCStatus6.Size = New System.Drawing.Size(81, 17)
        Me.lblStatCStatus6.TabIndex = 86
        Me.lblStatCStatus6.Text = "Label8"
        '
        'lblStat3Ver6
        '
        Me.lblStat3Ver6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat3Ver6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat3Ver6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat3Ver6.Location = New System.Drawing.Point(128, 64)
        Me.lblStat3Ver6.Name = "lblStat3Ver6"
        Me.lblStat3Ver6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat3Ver6.Size = New System.Drawing.Size(88, 17)
        Me.lblStat3Ver6.TabIndex = 96
        Me.lblStat3Ver6.Text = "Version:"
        '
        'StatCal5
        '
        Me.StatCal5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.StatCal5.Controls.Add(Me.btnStat5)
        Me.StatCal5.Controls.Add(Me.PicBoxStat5)
        Me.StatCal5.Controls.Add(Me.lblStatCal5)
        Me.StatCal5.Controls.Add(Me.lblStatCalText5)
        Me.StatCal5.Controls.Add(Me.lblStatPCHost5)
        Me.StatCal5.Controls.Add(Me.lblStat1Text5)
        Me.StatCal5.Controls.Add(Me.lblStat2Text5)
        Me.StatCal5.Controls.Add(Me.lblStatCRecords5)
        Me.StatCal5.Controls.Add(Me.lblStatCStatus5)
        Me.StatCal5.Controls.Add(Me.lblStat3Ver5)
        Me.StatCal5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatCal5.Location = New System.Drawing.Point(8, 232)
        Me.StatCal5.Name = "StatCal5"
        Me.StatCal5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatCal5.Size = New System.Drawing.Size(312, 112)
        Me.StatCal5.TabIndex = 73
        Me.StatCal5.TabStop = False
        '
        'btnStat5
        '
        Me.btnStat5.AccessibleDescription = ""
        Me.btnStat5.AccessibleName = ""
        Me.btnStat5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnStat5.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStat5.Location = New System.Drawing.Point(208, 80)
        Me.btnStat5.Name = "btnStat5"
        Me.btnStat5.Size = New System.Drawing.Size(88, 24)
        Me.btnStat5.TabIndex = 84
        Me.btnStat5.Text = "Talk to me"
        Me.btnStat5.Visible = False
        '
        'PicBoxStat5
        '
        Me.PicBoxStat5.BackColor = System.Drawing.SystemColors.Control
        Me.PicBoxStat5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicBoxStat5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicBoxStat5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PicBoxStat5.Image = CType(resources.GetObject("PicBoxStat5.Image"), System.Drawing.Image)
        Me.PicBoxStat5.Location = New System.Drawing.Point(64, 8)
        Me.PicBoxStat5.Name = "PicBoxStat5"
        Me.PicBoxStat5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicBoxStat5.Size = New System.Drawing.Size(64, 56)
        Me.PicBoxStat5.TabIndex = 74
        Me.PicBoxStat5.TabStop = False
        '
        'lblStatCal5
        '
        Me.lblStatCal5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCal5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCal5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCal5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblStatCal5.Location = New System.Drawing.Point(32, 48)
        Me.lblStatCal5.Name = "lblStatCal5"
        Me.lblStatCal5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCal5.Size = New System.Drawing.Size(25, 25)
        Me.lblStatCal5.TabIndex = 83
        Me.lblStatCal5.Text = "3"
        '
        'lblStatCalText5
        '
        Me.lblStatCalText5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCalText5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCalText5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCalText5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCalText5.Location = New System.Drawing.Point(8, 32)
        Me.lblStatCalText5.Name = "lblStatCalText5"
        Me.lblStatCalText5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCalText5.Size = New System.Drawing.Size(56, 17)
        Me.lblStatCalText5.TabIndex = 82
        Me.lblStatCalText5.Text = "CAL2K No."
        '
        'lblStatPCHost5
        '
        Me.lblStatPCHost5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatPCHost5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatPCHost5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatPCHost5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatPCHost5.Location = New System.Drawing.Point(8, 88)
        Me.lblStatPCHost5.Name = "lblStatPCHost5"
        Me.lblStatPCHost5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatPCHost5.Size = New System.Drawing.Size(49, 17)
        Me.lblStatPCHost5.TabIndex = 81
        Me.lblStatPCHost5.Text = "PC Host"
        Me.lblStatPCHost5.Visible = False
        '
        'lblStat1Text5
        '
        Me.lblStat1Text5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat1Text5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat1Text5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat1Text5.Location = New System.Drawing.Point(128, 16)
        Me.lblStat1Text5.Name = "lblStat1Text5"
        Me.lblStat1Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat1Text5.Size = New System.Drawing.Size(104, 17)
        Me.lblStat1Text5.TabIndex = 80
        Me.lblStat1Text5.Text = "Number of Records:"
        '
        'lblStat2Text5
        '
        Me.lblStat2Text5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat2Text5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2Text5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2Text5.Location = New System.Drawing.Point(128, 40)
        Me.lblStat2Text5.Name = "lblStat2Text5"
        Me.lblStat2Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2Text5.Size = New System.Drawing.Size(88, 17)
        Me.lblStat2Text5.TabIndex = 78
        Me.lblStat2Text5.Text = "Status of CAL2K:"
        '
        'lblStatCRecords5
        '
        Me.lblStatCRecords5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCRecords5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCRecords5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCRecords5.Location = New System.Drawing.Point(256, 16)
        Me.lblStatCRecords5.Name = "lblStatCRecords5"
        Me.lblStatCRecords5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCRecords5.Size = New System.Drawing.Size(49, 17)
        Me.lblStatCRecords5.TabIndex = 77
        Me.lblStatCRecords5.Text = "Label8"
        '
        'lblStatCStatus5
        '
        Me.lblStatCStatus5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCStatus5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCStatus5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCStatus5.Location = New System.Drawing.Point(224, 40)
        Me.lblStatCStatus5.Name = "lblStatCStatus5"
        Me.lblStatCStatus5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCStatus5.Size = New System.Drawing.Size(81, 17)
        Me.lblStatCStatus5.TabIndex = 75
        Me.lblStatCStatus5.Text = "Label8"
        '
        'lblStat3Ver5
        '
        Me.lblStat3Ver5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat3Ver5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat3Ver5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat3Ver5.Location = New System.Drawing.Point(128, 64)
        Me.lblStat3Ver5.Name = "lblStat3Ver5"
        Me.lblStat3Ver5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat3Ver5.Size = New System.Drawing.Size(88, 17)
        Me.lblStat3Ver5.TabIndex = 85
        Me.lblStat3Ver5.Text = "Version:"
        '
        'StatCal4
        '
        Me.StatCal4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.StatCal4.Controls.Add(Me.btnStat4)
        Me.StatCal4.Controls.Add(Me.PicBoxStat4)
        Me.StatCal4.Controls.Add(Me.lblStatCal4)
        Me.StatCal4.Controls.Add(Me.lblStatCalText4)
        Me.StatCal4.Controls.Add(Me.lblStatPCHost4)
        Me.StatCal4.Controls.Add(Me.lblStat1Text4)
        Me.StatCal4.Controls.Add(Me.lblStat2Text4)
        Me.StatCal4.Controls.Add(Me.lblStatCRecords4)
        Me.StatCal4.Controls.Add(Me.lblStatCStatus4)
        Me.StatCal4.Controls.Add(Me.lblStat3Ver4)
        Me.StatCal4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatCal4.Location = New System.Drawing.Point(336, 120)
        Me.StatCal4.Name = "StatCal4"
        Me.StatCal4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatCal4.Size = New System.Drawing.Size(312, 112)
        Me.StatCal4.TabIndex = 62
        Me.StatCal4.TabStop = False
        '
        'btnStat4
        '
        Me.btnStat4.AccessibleDescription = ""
        Me.btnStat4.AccessibleName = ""
        Me.btnStat4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnStat4.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStat4.Location = New System.Drawing.Point(208, 80)
        Me.btnStat4.Name = "btnStat4"
        Me.btnStat4.Size = New System.Drawing.Size(88, 24)
        Me.btnStat4.TabIndex = 73
        Me.btnStat4.Text = "Talk to me"
        Me.btnStat4.Visible = False
        '
        'PicBoxStat4
        '
        Me.PicBoxStat4.BackColor = System.Drawing.SystemColors.Control
        Me.PicBoxStat4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicBoxStat4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicBoxStat4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PicBoxStat4.Image = CType(resources.GetObject("PicBoxStat4.Image"), System.Drawing.Image)
        Me.PicBoxStat4.Location = New System.Drawing.Point(64, 8)
        Me.PicBoxStat4.Name = "PicBoxStat4"
        Me.PicBoxStat4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicBoxStat4.Size = New System.Drawing.Size(60, 53)
        Me.PicBoxStat4.TabIndex = 63
        Me.PicBoxStat4.TabStop = False
        '
        'lblStatCal4
        '
        Me.lblStatCal4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCal4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCal4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCal4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblStatCal4.Location = New System.Drawing.Point(32, 48)
        Me.lblStatCal4.Name = "lblStatCal4"
        Me.lblStatCal4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCal4.Size = New System.Drawing.Size(25, 25)
        Me.lblStatCal4.TabIndex = 72
        Me.lblStatCal4.Text = "3"
        '
        'lblStatCalText4
        '
        Me.lblStatCalText4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCalText4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCalText4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCalText4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCalText4.Location = New System.Drawing.Point(8, 32)
        Me.lblStatCalText4.Name = "lblStatCalText4"
        Me.lblStatCalText4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCalText4.Size = New System.Drawing.Size(56, 17)
        Me.lblStatCalText4.TabIndex = 71
        Me.lblStatCalText4.Text = "CAL2K No."
        '
        'lblStatPCHost4
        '
        Me.lblStatPCHost4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatPCHost4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatPCHost4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatPCHost4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatPCHost4.Location = New System.Drawing.Point(8, 88)
        Me.lblStatPCHost4.Name = "lblStatPCHost4"
        Me.lblStatPCHost4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatPCHost4.Size = New System.Drawing.Size(49, 17)
        Me.lblStatPCHost4.TabIndex = 70
        Me.lblStatPCHost4.Text = "PC Host"
        Me.lblStatPCHost4.Visible = False
        '
        'lblStat1Text4
        '
        Me.lblStat1Text4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat1Text4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat1Text4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat1Text4.Location = New System.Drawing.Point(128, 16)
        Me.lblStat1Text4.Name = "lblStat1Text4"
        Me.lblStat1Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat1Text4.Size = New System.Drawing.Size(104, 17)
        Me.lblStat1Text4.TabIndex = 69
        Me.lblStat1Text4.Text = "Number of Records:"
        '
        'lblStat2Text4
        '
        Me.lblStat2Text4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat2Text4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2Text4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2Text4.Location = New System.Drawing.Point(128, 40)
        Me.lblStat2Text4.Name = "lblStat2Text4"
        Me.lblStat2Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2Text4.Size = New System.Drawing.Size(88, 17)
        Me.lblStat2Text4.TabIndex = 67
        Me.lblStat2Text4.Text = "Status of CAL2K:"
        '
        'lblStatCRecords4
        '
        Me.lblStatCRecords4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCRecords4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCRecords4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCRecords4.Location = New System.Drawing.Point(256, 16)
        Me.lblStatCRecords4.Name = "lblStatCRecords4"
        Me.lblStatCRecords4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCRecords4.Size = New System.Drawing.Size(49, 17)
        Me.lblStatCRecords4.TabIndex = 66
        Me.lblStatCRecords4.Text = "Label8"
        '
        'lblStatCStatus4
        '
        Me.lblStatCStatus4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCStatus4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCStatus4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCStatus4.Location = New System.Drawing.Point(224, 40)
        Me.lblStatCStatus4.Name = "lblStatCStatus4"
        Me.lblStatCStatus4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCStatus4.Size = New System.Drawing.Size(81, 17)
        Me.lblStatCStatus4.TabIndex = 64
        Me.lblStatCStatus4.Text = "Label8"
        '
        'lblStat3Ver4
        '
        Me.lblStat3Ver4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat3Ver4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat3Ver4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat3Ver4.Location = New System.Drawing.Point(128, 64)
        Me.lblStat3Ver4.Name = "lblStat3Ver4"
        Me.lblStat3Ver4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat3Ver4.Size = New System.Drawing.Size(88, 17)
        Me.lblStat3Ver4.TabIndex = 74
        Me.lblStat3Ver4.Text = "Version:"
        '
        'StatCal3
        '
        Me.StatCal3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.StatCal3.Controls.Add(Me.btnStat3)
        Me.StatCal3.Controls.Add(Me.PicBoxStat3)
        Me.StatCal3.Controls.Add(Me.lblStatCal3)
        Me.StatCal3.Controls.Add(Me.lblStatCalText3)
        Me.StatCal3.Controls.Add(Me.lblStatPCHost3)
        Me.StatCal3.Controls.Add(Me.lblStat1Text3)
        Me.StatCal3.Controls.Add(Me.lblStat2Text3)
        Me.StatCal3.Controls.Add(Me.lblStatCRecords3)
        Me.StatCal3.Controls.Add(Me.lblStatCStatus3)
        Me.StatCal3.Controls.Add(Me.lblStat3Ver3)
        Me.StatCal3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatCal3.Location = New System.Drawing.Point(8, 120)
        Me.StatCal3.Name = "StatCal3"
        Me.StatCal3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatCal3.Size = New System.Drawing.Size(312, 112)
        Me.StatCal3.TabIndex = 51
        Me.StatCal3.TabStop = False
        '
        'btnStat3
        '
        Me.btnStat3.AccessibleDescription = ""
        Me.btnStat3.AccessibleName = ""
        Me.btnStat3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnStat3.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStat3.Location = New System.Drawing.Point(208, 80)
        Me.btnStat3.Name = "btnStat3"
        Me.btnStat3.Size = New System.Drawing.Size(88, 24)
        Me.btnStat3.TabIndex = 62
        Me.btnStat3.Text = "Talk to me"
        Me.btnStat3.Visible = False
        '
        'PicBoxStat3
        '
        Me.PicBoxStat3.BackColor = System.Drawing.SystemColors.Control
        Me.PicBoxStat3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicBoxStat3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicBoxStat3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PicBoxStat3.Image = CType(resources.GetObject("PicBoxStat3.Image"), System.Drawing.Image)
        Me.PicBoxStat3.Location = New System.Drawing.Point(64, 8)
        Me.PicBoxStat3.Name = "PicBoxStat3"
        Me.PicBoxStat3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicBoxStat3.Size = New System.Drawing.Size(60, 53)
        Me.PicBoxStat3.TabIndex = 52
        Me.PicBoxStat3.TabStop = False
        '
        'lblStatCal3
        '
        Me.lblStatCal3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCal3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCal3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCal3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblStatCal3.Location = New System.Drawing.Point(32, 48)
        Me.lblStatCal3.Name = "lblStatCal3"
        Me.lblStatCal3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCal3.Size = New System.Drawing.Size(25, 25)
        Me.lblStatCal3.TabIndex = 61
        Me.lblStatCal3.Text = "3"
        '
        'lblStatCalText3
        '
        Me.lblStatCalText3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCalText3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCalText3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCalText3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCalText3.Location = New System.Drawing.Point(8, 32)
        Me.lblStatCalText3.Name = "lblStatCalText3"
        Me.lblStatCalText3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCalText3.Size = New System.Drawing.Size(56, 17)
        Me.lblStatCalText3.TabIndex = 60
        Me.lblStatCalText3.Text = "CAL2K No."
        '
        'lblStatPCHost3
        '
        Me.lblStatPCHost3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatPCHost3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatPCHost3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatPCHost3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatPCHost3.Location = New System.Drawing.Point(8, 88)
        Me.lblStatPCHost3.Name = "lblStatPCHost3"
        Me.lblStatPCHost3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatPCHost3.Size = New System.Drawing.Size(49, 17)
        Me.lblStatPCHost3.TabIndex = 59
        Me.lblStatPCHost3.Text = "PC Host"
        Me.lblStatPCHost3.Visible = False
        '
        'lblStat1Text3
        '
        Me.lblStat1Text3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat1Text3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat1Text3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat1Text3.Location = New System.Drawing.Point(128, 16)
        Me.lblStat1Text3.Name = "lblStat1Text3"
        Me.lblStat1Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat1Text3.Size = New System.Drawing.Size(104, 17)
        Me.lblStat1Text3.TabIndex = 58
        Me.lblStat1Text3.Text = "Number of Records:"
        '
        'lblStat2Text3
        '
        Me.lblStat2Text3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat2Text3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2Text3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2Text3.Location = New System.Drawing.Point(128, 40)
        Me.lblStat2Text3.Name = "lblStat2Text3"
        Me.lblStat2Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2Text3.Size = New System.Drawing.Size(88, 17)
        Me.lblStat2Text3.TabIndex = 56
        Me.lblStat2Text3.Text = "Status of CAL2K:"
        '
        'lblStatCRecords3
        '
        Me.lblStatCRecords3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCRecords3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCRecords3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCRecords3.Location = New System.Drawing.Point(256, 16)
        Me.lblStatCRecords3.Name = "lblStatCRecords3"
        Me.lblStatCRecords3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCRecords3.Size = New System.Drawing.Size(49, 17)
        Me.lblStatCRecords3.TabIndex = 55
        Me.lblStatCRecords3.Text = "Label8"
        '
        'lblStatCStatus3
        '
        Me.lblStatCStatus3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCStatus3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCStatus3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCStatus3.Location = New System.Drawing.Point(224, 40)
        Me.lblStatCStatus3.Name = "lblStatCStatus3"
        Me.lblStatCStatus3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCStatus3.Size = New System.Drawing.Size(81, 17)
        Me.lblStatCStatus3.TabIndex = 53
        Me.lblStatCStatus3.Text = "Label8"
        '
        'lblStat3Ver3
        '
        Me.lblStat3Ver3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat3Ver3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat3Ver3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat3Ver3.Location = New System.Drawing.Point(128, 64)
        Me.lblStat3Ver3.Name = "lblStat3Ver3"
        Me.lblStat3Ver3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat3Ver3.Size = New System.Drawing.Size(88, 17)
    End Sub
End Class
