Partial Class frmMain
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.lblStat3Ver3.TabIndex = 63
        Me.lblStat3Ver3.Text = "Version:"
        Me.StatCal2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.StatCal2.Controls.Add(Me.btnStat2)
        Me.StatCal2.Controls.Add(Me.PicBoxStat2)
        Me.StatCal2.Controls.Add(Me.lblStatCal2)
        Me.StatCal2.Controls.Add(Me.lblStatCalText2)
        Me.StatCal2.Controls.Add(Me.lblStatPCHost2)
        Me.StatCal2.Controls.Add(Me.lblStat1Text2)
        Me.StatCal2.Controls.Add(Me.lblStat2Text2)
        Me.StatCal2.Controls.Add(Me.lblStatCRecords2)
        Me.StatCal2.Controls.Add(Me.lblStatCStatus2)
        Me.StatCal2.Controls.Add(Me.lblStat3Ver2)
        Me.StatCal2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatCal2.Location = New System.Drawing.Point(336, 8)
        Me.StatCal2.Name = "StatCal2"
        Me.StatCal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatCal2.Size = New System.Drawing.Size(312, 112)
        Me.StatCal2.TabIndex = 40
        Me.StatCal2.TabStop = False
        '
        'btnStat2
        '
        Me.btnStat2.AccessibleDescription = ""
        Me.btnStat2.AccessibleName = ""
        Me.btnStat2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(204, Byte), CType(51, Byte))
        Me.btnStat2.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStat2.Location = New System.Drawing.Point(208, 80)
        Me.btnStat2.Name = "btnStat2"
        Me.btnStat2.Size = New System.Drawing.Size(88, 24)
        Me.btnStat2.TabIndex = 51
        Me.btnStat2.Text = "Talk to me"
        Me.btnStat2.Visible = False
        '
        'PicBoxStat2
        '
        Me.PicBoxStat2.BackColor = System.Drawing.SystemColors.Control
        Me.PicBoxStat2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicBoxStat2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicBoxStat2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PicBoxStat2.Image = CType(resources.GetObject("PicBoxStat2.Image"), System.Drawing.Image)
        Me.PicBoxStat2.Location = New System.Drawing.Point(64, 8)
        Me.PicBoxStat2.Name = "PicBoxStat2"
        Me.PicBoxStat2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicBoxStat2.Size = New System.Drawing.Size(60, 53)
        Me.PicBoxStat2.TabIndex = 41
        Me.PicBoxStat2.TabStop = False
        '
        'lblStatCal2
        '
        Me.lblStatCal2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCal2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCal2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCal2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblStatCal2.Location = New System.Drawing.Point(32, 48)
        Me.lblStatCal2.Name = "lblStatCal2"
        Me.lblStatCal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCal2.Size = New System.Drawing.Size(25, 25)
        Me.lblStatCal2.TabIndex = 50
        Me.lblStatCal2.Text = "3"
        '
        'lblStatCalText2
        '
        Me.lblStatCalText2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCalText2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCalText2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCalText2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCalText2.Location = New System.Drawing.Point(8, 32)
        Me.lblStatCalText2.Name = "lblStatCalText2"
        Me.lblStatCalText2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCalText2.Size = New System.Drawing.Size(56, 17)
        Me.lblStatCalText2.TabIndex = 49
        Me.lblStatCalText2.Text = "CAL2K No."
        '
        'lblStatPCHost2
        '
        Me.lblStatPCHost2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatPCHost2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatPCHost2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatPCHost2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatPCHost2.Location = New System.Drawing.Point(8, 88)
        Me.lblStatPCHost2.Name = "lblStatPCHost2"
        Me.lblStatPCHost2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatPCHost2.Size = New System.Drawing.Size(49, 17)
        Me.lblStatPCHost2.TabIndex = 48
        Me.lblStatPCHost2.Text = "PC Host"
        Me.lblStatPCHost2.Visible = False
        '
        'lblStat1Text2
        '
        Me.lblStat1Text2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat1Text2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat1Text2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat1Text2.Location = New System.Drawing.Point(128, 16)
        Me.lblStat1Text2.Name = "lblStat1Text2"
        Me.lblStat1Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat1Text2.Size = New System.Drawing.Size(104, 17)
        Me.lblStat1Text2.TabIndex = 47
        Me.lblStat1Text2.Text = "Number of Records:"
        '
        'lblStat2Text2
        '
        Me.lblStat2Text2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat2Text2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2Text2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2Text2.Location = New System.Drawing.Point(128, 40)
        Me.lblStat2Text2.Name = "lblStat2Text2"
        Me.lblStat2Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2Text2.Size = New System.Drawing.Size(88, 17)
        Me.lblStat2Text2.TabIndex = 45
        Me.lblStat2Text2.Text = "Status of CAL2K:"
        '
        'lblStatCRecords2
        '
        Me.lblStatCRecords2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCRecords2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCRecords2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCRecords2.Location = New System.Drawing.Point(256, 16)
        Me.lblStatCRecords2.Name = "lblStatCRecords2"
        Me.lblStatCRecords2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCRecords2.Size = New System.Drawing.Size(49, 17)
        Me.lblStatCRecords2.TabIndex = 44
        Me.lblStatCRecords2.Text = "Label8"
        '
        'lblStatCStatus2
        '
        Me.lblStatCStatus2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCStatus2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCStatus2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCStatus2.Location = New System.Drawing.Point(224, 40)
        Me.lblStatCStatus2.Name = "lblStatCStatus2"
        Me.lblStatCStatus2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCStatus2.Size = New System.Drawing.Size(81, 17)
        Me.lblStatCStatus2.TabIndex = 42
        Me.lblStatCStatus2.Text = "Label8"
        '
        'lblStat3Ver2
        '
        Me.lblStat3Ver2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat3Ver2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat3Ver2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat3Ver2.Location = New System.Drawing.Point(128, 64)
        Me.lblStat3Ver2.Name = "lblStat3Ver2"
        Me.lblStat3Ver2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat3Ver2.Size = New System.Drawing.Size(88, 17)
        Me.lblStat3Ver2.TabIndex = 52
        Me.lblStat3Ver2.Text = "Version:"
        '
        'StatCal1
        '
        Me.StatCal1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.StatCal1.Controls.Add(Me.btnStat1)
        Me.StatCal1.Controls.Add(Me.PicBoxStat1)
        Me.StatCal1.Controls.Add(Me.lblStatCStatus1)
        Me.StatCal1.Controls.Add(Me.lblStatCRecords1)
        Me.StatCal1.Controls.Add(Me.lblStat2Text1)
        Me.StatCal1.Controls.Add(Me.lblStat1Text1)
        Me.StatCal1.Controls.Add(Me.lblStatPCHost1)
        Me.StatCal1.Controls.Add(Me.lblStatCalText1)
        Me.StatCal1.Controls.Add(Me.lblStatCal1)
        Me.StatCal1.Controls.Add(Me.lblStat3Ver1)
        Me.StatCal1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.StatCal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatCal1.Location = New System.Drawing.Point(8, 8)
        Me.StatCal1.Name = "StatCal1"
        Me.StatCal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatCal1.Size = New System.Drawing.Size(312, 112)
        Me.StatCal1.TabIndex = 29
        Me.StatCal1.TabStop = False
        '
        'btnStat1
        '
        Me.btnStat1.AccessibleDescription = ""
        Me.btnStat1.AccessibleName = ""
        Me.btnStat1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(204, Byte), CType(51, Byte))
        Me.btnStat1.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStat1.Location = New System.Drawing.Point(208, 80)
        Me.btnStat1.Name = "btnStat1"
        Me.btnStat1.Size = New System.Drawing.Size(88, 24)
        Me.btnStat1.TabIndex = 40
        Me.btnStat1.Text = "Talk to me"
        Me.btnStat1.Visible = False
        '
        'PicBoxStat1
        '
        Me.PicBoxStat1.BackColor = System.Drawing.SystemColors.Control
        Me.PicBoxStat1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicBoxStat1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicBoxStat1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PicBoxStat1.Image = CType(resources.GetObject("PicBoxStat1.Image"), System.Drawing.Image)
        Me.PicBoxStat1.Location = New System.Drawing.Point(64, 32)
        Me.PicBoxStat1.Name = "PicBoxStat1"
        Me.PicBoxStat1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicBoxStat1.Size = New System.Drawing.Size(60, 53)
        Me.PicBoxStat1.TabIndex = 30
        Me.PicBoxStat1.TabStop = False
        '
        'lblStatCStatus1
        '
        Me.lblStatCStatus1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCStatus1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCStatus1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCStatus1.Location = New System.Drawing.Point(224, 40)
        Me.lblStatCStatus1.Name = "lblStatCStatus1"
        Me.lblStatCStatus1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCStatus1.Size = New System.Drawing.Size(81, 17)
        Me.lblStatCStatus1.TabIndex = 39
        Me.lblStatCStatus1.Text = "Label8"
        '
        'lblStatCRecords1
        '
        Me.lblStatCRecords1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCRecords1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCRecords1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCRecords1.Location = New System.Drawing.Point(256, 16)
        Me.lblStatCRecords1.Name = "lblStatCRecords1"
        Me.lblStatCRecords1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCRecords1.Size = New System.Drawing.Size(49, 17)
        Me.lblStatCRecords1.TabIndex = 37
        Me.lblStatCRecords1.Text = "Label8"
        '
        'lblStat2Text1
        '
        Me.lblStat2Text1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat2Text1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2Text1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2Text1.Location = New System.Drawing.Point(128, 40)
        Me.lblStat2Text1.Name = "lblStat2Text1"
        Me.lblStat2Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2Text1.Size = New System.Drawing.Size(88, 17)
        Me.lblStat2Text1.TabIndex = 36
        Me.lblStat2Text1.Text = "Status of CAL2K:"
        '
        'lblStat1Text1
        '
        Me.lblStat1Text1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat1Text1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat1Text1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat1Text1.Location = New System.Drawing.Point(128, 16)
        Me.lblStat1Text1.Name = "lblStat1Text1"
        Me.lblStat1Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat1Text1.Size = New System.Drawing.Size(104, 17)
        Me.lblStat1Text1.TabIndex = 34
        Me.lblStat1Text1.Text = "Number of Records:"
        '
        'lblStatPCHost1
        '
        Me.lblStatPCHost1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatPCHost1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatPCHost1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatPCHost1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatPCHost1.Location = New System.Drawing.Point(8, 88)
        Me.lblStatPCHost1.Name = "lblStatPCHost1"
        Me.lblStatPCHost1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatPCHost1.Size = New System.Drawing.Size(49, 17)
        Me.lblStatPCHost1.TabIndex = 33
        Me.lblStatPCHost1.Text = "PC Host"
        Me.lblStatPCHost1.Visible = False
        '
        'lblStatCalText1
        '
        Me.lblStatCalText1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCalText1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCalText1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCalText1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCalText1.Location = New System.Drawing.Point(8, 32)
        Me.lblStatCalText1.Name = "lblStatCalText1"
        Me.lblStatCalText1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCalText1.Size = New System.Drawing.Size(56, 17)
        Me.lblStatCalText1.TabIndex = 31
        Me.lblStatCalText1.Text = "CAL2K No."
        '
        'lblStatCal1
        '
        Me.lblStatCal1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCal1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCal1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCal1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblStatCal1.Location = New System.Drawing.Point(24, 48)
        Me.lblStatCal1.Name = "lblStatCal1"
        Me.lblStatCal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCal1.Size = New System.Drawing.Size(25, 25)
        Me.lblStatCal1.TabIndex = 32
        Me.lblStatCal1.Text = "3"
        '
        'lblStat3Ver1
        '
        Me.lblStat3Ver1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat3Ver1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat3Ver1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat3Ver1.Location = New System.Drawing.Point(128, 64)
        Me.lblStat3Ver1.Name = "lblStat3Ver1"
        Me.lblStat3Ver1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat3Ver1.Size = New System.Drawing.Size(88, 17)
        Me.lblStat3Ver1.TabIndex = 41
        Me.lblStat3Ver1.Text = "Version:"
        '
        'StatRefresh
        '
        Me.StatRefresh.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(204, Byte), CType(51, Byte))
        Me.StatRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatRefresh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatRefresh.Location = New System.Drawing.Point(336, 360)
        Me.StatRefresh.Name = "StatRefresh"
        Me.StatRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatRefresh.Size = New System.Drawing.Size(89, 25)
        Me.StatRefresh.TabIndex = 28
        Me.StatRefresh.Text = "Refresh"
        '
        'StatCal7
        '
        Me.StatCal7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.StatCal7.Controls.Add(Me.btnStat7)
        Me.StatCal7.Controls.Add(Me.PicBoxStat7)
        Me.StatCal7.Controls.Add(Me.lblStatCal7)
        Me.StatCal7.Controls.Add(Me.lblStatCalText7)
        Me.StatCal7.Controls.Add(Me.lblStatPCHost7)
        Me.StatCal7.Controls.Add(Me.lblStat1Text7)
        Me.StatCal7.Controls.Add(Me.lblStat2Text7)
        Me.StatCal7.Controls.Add(Me.lblStatCRecords7)
        Me.StatCal7.Controls.Add(Me.lblStatCStatus7)
        Me.StatCal7.Controls.Add(Me.lblStat3Ver7)
        Me.StatCal7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatCal7.Location = New System.Drawing.Point(8, 352)
        Me.StatCal7.Name = "StatCal7"
        Me.StatCal7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatCal7.Size = New System.Drawing.Size(312, 112)
        Me.StatCal7.TabIndex = 95
        Me.StatCal7.TabStop = False
        '
        'btnStat7
        '
        Me.btnStat7.AccessibleDescription = ""
        Me.btnStat7.AccessibleName = ""
        Me.btnStat7.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(204, Byte), CType(51, Byte))
        Me.btnStat7.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnStat7.Location = New System.Drawing.Point(208, 80)
        Me.btnStat7.Name = "btnStat7"
        Me.btnStat7.Size = New System.Drawing.Size(88, 24)
        Me.btnStat7.TabIndex = 106
        Me.btnStat7.Text = "Talk to me"
        Me.btnStat7.Visible = False
        '
        'PicBoxStat7
        '
        Me.PicBoxStat7.BackColor = System.Drawing.SystemColors.Control
        Me.PicBoxStat7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicBoxStat7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicBoxStat7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PicBoxStat7.Image = CType(resources.GetObject("PicBoxStat7.Image"), System.Drawing.Image)
        Me.PicBoxStat7.Location = New System.Drawing.Point(64, 12)
        Me.PicBoxStat7.Name = "PicBoxStat7"
        Me.PicBoxStat7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicBoxStat7.Size = New System.Drawing.Size(55, 96)
        Me.PicBoxStat7.TabIndex = 96
        Me.PicBoxStat7.TabStop = False
        '
        'lblStatCal7
        '
        Me.lblStatCal7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCal7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCal7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCal7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblStatCal7.Location = New System.Drawing.Point(32, 24)
        Me.lblStatCal7.Name = "lblStatCal7"
        Me.lblStatCal7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCal7.Size = New System.Drawing.Size(25, 25)
        Me.lblStatCal7.TabIndex = 105
        Me.lblStatCal7.Text = "3"
        '
        'lblStatCalText7
        '
        Me.lblStatCalText7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCalText7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCalText7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCalText7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCalText7.Location = New System.Drawing.Point(8, 8)
        Me.lblStatCalText7.Name = "lblStatCalText7"
        Me.lblStatCalText7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCalText7.Size = New System.Drawing.Size(56, 17)
        Me.lblStatCalText7.TabIndex = 104
        Me.lblStatCalText7.Text = "CAL2K No."
        '
        'lblStatPCHost7
        '
        Me.lblStatPCHost7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatPCHost7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatPCHost7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatPCHost7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatPCHost7.Location = New System.Drawing.Point(8, 88)
        Me.lblStatPCHost7.Name = "lblStatPCHost7"
        Me.lblStatPCHost7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatPCHost7.Size = New System.Drawing.Size(49, 17)
        Me.lblStatPCHost7.TabIndex = 103
        Me.lblStatPCHost7.Text = "PC Host"
        Me.lblStatPCHost7.Visible = False
        '
        'lblStat1Text7
        '
        Me.lblStat1Text7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat1Text7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat1Text7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat1Text7.Location = New System.Drawing.Point(128, 16)
        Me.lblStat1Text7.Name = "lblStat1Text7"
        Me.lblStat1Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat1Text7.Size = New System.Drawing.Size(104, 17)
        Me.lblStat1Text7.TabIndex = 102
        Me.lblStat1Text7.Text = "Number of Records:"
        '
        'lblStat2Text7
        '
        Me.lblStat2Text7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat2Text7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2Text7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2Text7.Location = New System.Drawing.Point(128, 40)
        Me.lblStat2Text7.Name = "lblStat2Text7"
        Me.lblStat2Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2Text7.Size = New System.Drawing.Size(88, 17)
        Me.lblStat2Text7.TabIndex = 100
        Me.lblStat2Text7.Text = "Status of CAL2K:"
        '
        'lblStatCRecords7
        '
        Me.lblStatCRecords7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCRecords7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCRecords7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCRecords7.Location = New System.Drawing.Point(256, 16)
        Me.lblStatCRecords7.Name = "lblStatCRecords7"
        Me.lblStatCRecords7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCRecords7.Size = New System.Drawing.Size(49, 17)
        Me.lblStatCRecords7.TabIndex = 99
        Me.lblStatCRecords7.Text = "Label8"
        '
        'lblStatCStatus7
        '
        Me.lblStatCStatus7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStatCStatus7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatCStatus7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatCStatus7.Location = New System.Drawing.Point(224, 40)
        Me.lblStatCStatus7.Name = "lblStatCStatus7"
        Me.lblStatCStatus7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatCStatus7.Size = New System.Drawing.Size(81, 17)
        Me.lblStatCStatus7.TabIndex = 97
        Me.lblStatCStatus7.Text = "Label8"
        '
        'lblStat3Ver7
        '
        Me.lblStat3Ver7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.lblStat3Ver7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat3Ver7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat3Ver7.Location = New System.Drawing.Point(128, 64)
        Me.lblStat3Ver7.Name = "lblStat3Ver7"
        Me.lblStat3Ver7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat3Ver7.Size = New System.Drawing.Size(88, 17)
        Me.lblStat3Ver7.TabIndex = 107
        Me.lblStat3Ver7.Text = "Version:"
        '
        'Frame_M1
        '
        Me.Frame_M1.BackColor = System.Drawing.SystemColors.Window
        Me.Frame_M1.Controls.Add(Me.btnDisplay)
        Me.Frame_M1.Controls.Add(Me.GroupBox8)
        Me.Frame_M1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_M1.Location = New System.Drawing.Point(248, 112)
        Me.Frame_M1.Name = "Frame_M1"
        Me.Frame_M1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_M1.Size = New System.Drawing.Size(192, 64)
        Me.Frame_M1.TabIndex = 29
        Me.Frame_M1.TabStop = False
        Me.Frame_M1.Text = "Upload"
        '
        'btnDisplay
        '
        Me.btnDisplay.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(204, Byte), CType(51, Byte))
        Me.btnDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDisplay.Location = New System.Drawing.Point(280, 256)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDisplay.Size = New System.Drawing.Size(160, 24)
        Me.btnDisplay.TabIndex = 29
        Me.btnDisplay.Text = "Display Uploaded Data"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.HighlightText
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.DupNum4)
        Me.GroupBox8.Controls.Add(Me.DupNum3)
        Me.GroupBox8.Controls.Add(Me.DupNum2)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.UplNum4)
        Me.GroupBox8.Controls.Add(Me.Upllbl4)
        Me.GroupBox8.Controls.Add(Me.Panel17)
        Me.GroupBox8.Controls.Add(Me.UplNum3)
        Me.GroupBox8.Controls.Add(Me.UplNum2)
        Me.GroupBox8.Controls.Add(Me.Upllbl3)
        Me.GroupBox8.Controls.Add(Me.btnUpload)
        Me.GroupBox8.Controls.Add(Me.Upllbl2)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(464, 208)
        Me.GroupBox8.TabIndex = 21
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Uploading Data from CAL2K Memory"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(176, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "New"
        '
        'DupNum4
        '
        Me.DupNum4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.DupNum4.Cursor = System.Windows.Forms.Cursors.Default
        Me.DupNum4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DupNum4.Location = New System.Drawing.Point(256, 128)
        Me.DupNum4.Name = "DupNum4"
        Me.DupNum4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DupNum4.Size = New System.Drawing.Size(32, 17)
        Me.DupNum4.TabIndex = 38
        '
        'DupNum3
        '
        Me.DupNum3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.DupNum3.Cursor = System.Windows.Forms.Cursors.Default
        Me.DupNum3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DupNum3.Location = New System.Drawing.Point(256, 104)
        Me.DupNum3.Name = "DupNum3"
        Me.DupNum3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DupNum3.Size = New System.Drawing.Size(32, 17)
        Me.DupNum3.TabIndex = 37
        '
        'DupNum2
        '
        Me.DupNum2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.DupNum2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DupNum2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DupNum2.Location = New System.Drawing.Point(256, 80)
        Me.DupNum2.Name = "DupNum2"
        Me.DupNum2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DupNum2.Size = New System.Drawing.Size(32, 17)
        Me.DupNum2.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(248, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Duplicates"
        '
        'UplNum4
        '
        Me.UplNum4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.UplNum4.Cursor = System.Windows.Forms.Cursors.Default
        Me.UplNum4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UplNum4.Location = New System.Drawing.Point(184, 128)
        Me.UplNum4.Name = "UplNum4"
        Me.UplNum4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UplNum4.Size = New System.Drawing.Size(32, 17)
        Me.UplNum4.TabIndex = 34
        '
        'Upllbl4
        '
        Me.Upllbl4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Upllbl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Upllbl4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Upllbl4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Upllbl4.Location = New System.Drawing.Point(32, 128)
        Me.Upllbl4.Name = "Upllbl4"
        Me.Upllbl4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Upllbl4.Size = New System.Drawing.Size(136, 16)
        Me.Upllbl4.TabIndex = 33
        Me.Upllbl4.Text = "Error's Uploaded"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Upllbl1)
        Me.Panel17.Controls.Add(Me.UplNum1)
        Me.Panel17.Location = New System.Drawing.Point(16, 24)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(224, 24)
        Me.Panel17.TabIndex = 32
        '
        'Upllbl1
        '
        Me.Upllbl1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Upllbl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Upllbl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Upllbl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Upllbl1.Location = New System.Drawing.Point(15, 3)
        Me.Upllbl1.Name = "Upllbl1"
        Me.Upllbl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Upllbl1.Size = New System.Drawing.Size(136, 16)
        Me.Upllbl1.TabIndex = 27
        Me.Upllbl1.Text = "Total Records in Memory"
        '
        'UplNum1
        '
        Me.UplNum1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.UplNum1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UplNum1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UplNum1.Location = New System.Drawing.Point(167, 3)
        Me.UplNum1.Name = "UplNum1"
        Me.UplNum1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UplNum1.Size = New System.Drawing.Size(41, 17)
        Me.UplNum1.TabIndex = 26
        '
        'UplNum3
        '
        Me.UplNum3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.UplNum3.Cursor = System.Windows.Forms.Cursors.Default
        Me.UplNum3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UplNum3.Location = New System.Drawing.Point(184, 104)
        Me.UplNum3.Name = "UplNum3"
        Me.UplNum3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UplNum3.Size = New System.Drawing.Size(32, 17)
        Me.UplNum3.TabIndex = 31
        '
        'UplNum2
        '
        Me.UplNum2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.UplNum2.Cursor = System.Windows.Forms.Cursors.Default
        Me.UplNum2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UplNum2.Location = New System.Drawing.Point(184, 80)
        Me.UplNum2.Name = "UplNum2"
        Me.UplNum2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UplNum2.Size = New System.Drawing.Size(32, 17)
        Me.UplNum2.TabIndex = 30
        '
        'Upllbl3
        '
        Me.Upllbl3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Upllbl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Upllbl3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Upllbl3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Upllbl3.Location = New System.Drawing.Point(32, 104)
        Me.Upllbl3.Name = "Upllbl3"
        Me.Upllbl3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Upllbl3.Size = New System.Drawing.Size(136, 16)
        Me.Upllbl3.TabIndex = 29
        Me.Upllbl3.Text = "Parameter's Uploaded"
        '
        'btnUpload
        '
        Me.btnUpload.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(204, Byte), CType(51, Byte))
        Me.btnUpload.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnUpload.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUpload.Location = New System.Drawing.Point(264, 24)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnUpload.Size = New System.Drawing.Size(96, 24)
        Me.btnUpload.TabIndex = 22
        Me.btnUpload.Text = "Start Upload"
        '
        'Upllbl2
        '
        Me.Upllbl2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Upllbl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Upllbl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Upllbl2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Upllbl2.Location = New System.Drawing.Point(32, 80)
        Me.Upllbl2.Name = "Upllbl2"
        Me.Upllbl2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Upllbl2.Size = New System.Drawing.Size(136, 16)
        Me.Upllbl2.TabIndex = 26
        Me.Upllbl2.Text = "Record's Uploaded"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "CAL2KSet.prg"
        Me.SaveFileDialog1.Filter = "CAL2K Setup Filess (*.prg)|*.prg"
        Me.SaveFileDialog1.Title = "Save CAL2K Setup"
        '
        'DbData_RH
        '
        Me.DbData_RH.DeleteCommand = Me.OleDbDeleteCommand1
        Me.DbData_RH.InsertCommand = Me.OleDbInsertCommand1
        Me.DbData_RH.SelectCommand = Me.OleDbSelectCommand1
        Me.DbData_RH.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Result History", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Date", "Date"), New System.Data.Common.DataColumnMapping("Year", "Year"), New System.Data.Common.DataColumnMapping("Month", "Month"), New System.Data.Common.DataColumnMapping("Day", "Day"), New System.Data.Common.DataColumnMapping("Time", "Time"), New System.Data.Common.DataColumnMapping("Hours", "Hours"), New System.Data.Common.DataColumnMapping("Minutes", "Minutes"), New System.Data.Common.DataColumnMapping("Bomb Number", "Bomb Number"), New System.Data.Common.DataColumnMapping("Result Status", "Result Status"), New System.Data.Common.DataColumnMapping("Correction 1", "Correction 1"), New System.Data.Common.DataColumnMapping("Correction 2", "Correction 2"), New System.Data.Common.DataColumnMapping("Spike", "Spike"), New System.Data.Common.DataColumnMapping("Sample ID", "Sample ID"), New System.Data.Common.DataColumnMapping("Result", "Result"), New System.Data.Common.DataColumnMapping("Mass", "Mass"), New System.Data.Common.DataColumnMapping("GID", "GID"), New System.Data.Common.DataColumnMapping("Initial Drift", "Initial Drift"), New System.Data.Common.DataColumnMapping("Firing Temp", "Firing Temp"), New System.Data.Common.DataColumnMapping("Ambient Temp", "Ambient Temp"), New System.Data.Common.DataColumnMapping("Diviation", "Diviation"), New System.Data.Common.DataColumnMapping("Initial Time", "Initial Time"), New System.Data.Common.DataColumnMapping("Final Time", "Final Time"), New System.Data.Common.DataColumnMapping("Final Cal Fact", "Final Cal Fact"), New System.Data.Common.DataColumnMapping("UserID", "UserID"), New System.Data.Common.DataColumnMapping("Calibration Curve", "Calibration Curve")})})
        Me.DbData_RH.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM [Result History] WHERE (ID = ?) AND ([Ambient Temp] = ? OR ? IS NULL" & _
        " AND [Ambient Temp] IS NULL) AND ([Calibration Curve] = ? OR ? IS NULL AND [Cali" & _
        "bration Curve] IS NULL) AND ([Correction 1] = ? OR ? IS NULL AND [Correction 1]" & _
        " IS NULL) AND ([Correction 2] = ? OR ? IS NULL AND [Correction 2] IS NULL) AND (" & _
        "[Date] = ? OR ? IS NULL AND [Date] IS NULL) AND (Diviation = ? OR ? IS NULL AND " & _
        "Diviation IS NULL) AND ([Final Cal Fact] = ? OR ? IS NULL AND [Final Cal Fact] I" & _
        "S NULL) AND ([Final Time] = ? OR ? IS NULL AND [Final Time] IS NULL) AND ([Firin" & _
        "g Temp] = ? OR ? IS NULL AND [Firing Temp] IS NULL) AND (GID = ? OR ? IS NULL AN" & _
        "D GID IS NULL) AND ([Initial Drift] = ? OR ? IS NULL AND [Initial Drift] IS NULL" & _
        ") AND ([Initial Time] = ? OR ? IS NULL AND [Initial Time] IS NULL) AND (Mass = ?" & _
        " OR ? IS NULL AND Mass IS NULL) AND (Result = ? OR ? IS NULL AND Result IS NULL)" & _
        " AND ([Result Status] = ? OR ? IS NULL AND [Result Status] IS NULL) AND ([Sample " & _
        "ID] = ? OR ? IS NULL AND [Sample ID] IS NULL) AND (Spike = ? OR ? IS NULL AND Sp" & _
        "ike IS NULL) AND ([Time] = ? OR ? IS NULL AND [Time] IS NULL) AND (UserID = ? OR" & _
        " ? IS NULL AND UserID IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.DbCon
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, (CType(10, Byte)), (CType(0, Byte)), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ambient_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Ambient Temp", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ambient_Temp1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Ambient Temp", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Curve", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Calibration Curve", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Curve1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Calibration Curve", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Date", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date1", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Date", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diviation", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Diviation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diviation1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Diviation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal_Fact", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Final Cal Fact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal_Fact1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Final Cal Fact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Final Time", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Final Time", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Firing_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Firing Temp", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Firing_Temp1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Firing Temp", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "GID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "GID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Result", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Result", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Result Status", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Result Status", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Sample_ID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Sample ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Sample_ID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Sample ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Spike", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Spike", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Time", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time1", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "Time", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "UserID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, (CType(0, Byte)), (CType(0, Byte)), "UserID", System.Data.DataRowVersion.Original, Nothing))
        '
        'DbCon
        '
        Me.DbCon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
        ";User ID=Admin;Data Source=C:\DEV\CAL2K\CAL2K.NET\bin\CAL2K.mdb;Mode=Share Deny None;E" & _
        "xtended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path=""""" & _
        ";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking " & _
        "Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Je" & _
        "t OLEDB:New Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB" & _
        ":Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Co" & _
        "mpact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO [Result History] ([Ambient Temp], [Bomb Number], [Cal2k Number], [Cal" & _
        "ibration Curve], [Correction 1], [Correction 2], [Date], Day, Diviation, [Final " & _
        "Cal Fact], [Final Time], [Firing Temp], GID, Hours, [Initial Drift], [Initial Ti" & _
        "me], Mass, Minutes, Month, Result, [Result Status], [Sample ID], Spike, [Time], " & _
        "UserID, Year) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
        ", ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.DbCon
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Ambient_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Ambient Temp", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Bomb_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, (CType(10, Byte)), (CType(0, Byte)), "Bomb Number", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Cal2k_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, (CType(10, Byte)), (CType(0, Byte)), "Cal2k Number", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_Curve", System.Data.OleDb.OleDbType.VarWChar, 50, "Calibration Curve"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Correction 1", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Correction 2", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date", System.Data.OleDb.OleDbType.[DBDate], 0, "Date"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, (CType(10, Byte)), (CType(0, Byte)), "Day", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Diviation", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Diviation", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Cal_Fact", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Final Cal Fact", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Final Time", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Firing_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Firing Temp", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GID", System.Data.OleDb.OleDbType.VarWChar, 50, "GID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, (CType(10, Byte)), (CType(0, Byte)), "Hours", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, (CType(7, Byte)), (CType(0, Byte)), "Initial Drift", System.Data.DataRowVersion.Current, Nothing))
    End Sub
End Class
