Partial Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
		Me._Frame_Cal_4.Controls.Add(_lblCalVesselNum_4)
		Me._Frame_Cal_4.Controls.Add(_lblCalStatus_4)
		Me._Frame_Cal_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame_Cal_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame_Cal.SetIndex(_Frame_Cal_4, CType(4, Short))
		Me._Frame_Cal_4.Location = New System.Drawing.Point(8, 152)
		Me._Frame_Cal_4.Name = "_Frame_Cal_4"
		Me._Frame_Cal_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_Cal_4.Size = New System.Drawing.Size(305, 67)
		Me._Frame_Cal_4.TabIndex = 73
		Me._Frame_Cal_4.TabStop = False
		Me._PicCal_4.BackColor = System.Drawing.SystemColors.Control
		Me._PicCal_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._PicCal_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._PicCal_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PicCal_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._PicCal_4.Image = CType(resources.GetObject("_PicCal_4.Image"), System.Drawing.Image)
		Me.PicCal.SetIndex(_PicCal_4, CType(4, Short))
		Me._PicCal_4.Location = New System.Drawing.Point(64, 8)
		Me._PicCal_4.Name = "_PicCal_4"
		Me._PicCal_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PicCal_4.Size = New System.Drawing.Size(60, 53)
		Me._PicCal_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me._PicCal_4.TabIndex = 74
		Me._PicCal_4.TabStop = False
		Me._lblCalNum_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalNum_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalNum_4.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalNum_4.ForeColor = System.Drawing.SystemColors.Highlight
		Me.lblCalNum.SetIndex(_lblCalNum_4, CType(4, Short))
		Me._lblCalNum_4.Location = New System.Drawing.Point(40, 24)
		Me._lblCalNum_4.Name = "_lblCalNum_4"
		Me._lblCalNum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalNum_4.Size = New System.Drawing.Size(25, 25)
		Me._lblCalNum_4.TabIndex = 83
		Me._lblCalNum_4.Text = "3"
		Me._lblTextCal_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblTextCal_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTextCal_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTextCal_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTextCal.SetIndex(_lblTextCal_4, CType(4, Short))
		Me._lblTextCal_4.Location = New System.Drawing.Point(8, 8)
		Me._lblTextCal_4.Name = "_lblTextCal_4"
		Me._lblTextCal_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTextCal_4.Size = New System.Drawing.Size(49, 17)
		Me._lblTextCal_4.TabIndex = 82
		Me._lblTextCal_4.Text = "CAL2K No."
		Me._lblPCHost_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblPCHost_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPCHost_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPCHost_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPCHost.SetIndex(_lblPCHost_4, CType(4, Short))
		Me._lblPCHost_4.Location = New System.Drawing.Point(8, 48)
		Me._lblPCHost_4.Name = "_lblPCHost_4"
		Me._lblPCHost_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPCHost_4.Size = New System.Drawing.Size(49, 17)
		Me._lblPCHost_4.TabIndex = 81
		Me._lblPCHost_4.Text = "PC Host"
		Me._lblPCHost_4.Visible = False
		Me._lblText1_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText1_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText1.SetIndex(_lblText1_4, CType(4, Short))
		Me._lblText1_4.Location = New System.Drawing.Point(136, 8)
		Me._lblText1_4.Name = "_lblText1_4"
		Me._lblText1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText1_4.Size = New System.Drawing.Size(97, 17)
		Me._lblText1_4.TabIndex = 80
		Me._lblText1_4.Text = "Number of Records:"
		Me._lblText2_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText2_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText2.SetIndex(_lblText2_4, CType(4, Short))
		Me._lblText2_4.Location = New System.Drawing.Point(136, 24)
		Me._lblText2_4.Name = "_lblText2_4"
		Me._lblText2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText2_4.Size = New System.Drawing.Size(113, 17)
		Me._lblText2_4.TabIndex = 79
		Me._lblText2_4.Text = "Vessel number in CAL2K:"
		Me._lblText3_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText3_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText3.SetIndex(_lblText3_4, CType(4, Short))
		Me._lblText3_4.Location = New System.Drawing.Point(136, 40)
		Me._lblText3_4.Name = "_lblText3_4"
		Me._lblText3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText3_4.Size = New System.Drawing.Size(81, 17)
		Me._lblText3_4.TabIndex = 78
		Me._lblText3_4.Text = "Status of CAL2K:"
		Me._lblCalRecords_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalRecords_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalRecords_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalRecords_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalRecords.SetIndex(_lblCalRecords_4, CType(4, Short))
		Me._lblCalRecords_4.Location = New System.Drawing.Point(232, 8)
		Me._lblCalRecords_4.Name = "_lblCalRecords_4"
		Me._lblCalRecords_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalRecords_4.Size = New System.Drawing.Size(49, 17)
		Me._lblCalRecords_4.TabIndex = 77
		Me._lblCalRecords_4.Text = "Label8"
		Me._lblCalVesselNum_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalVesselNum_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalVesselNum_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalVesselNum_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalVesselNum.SetIndex(_lblCalVesselNum_4, CType(4, Short))
		Me._lblCalVesselNum_4.Location = New System.Drawing.Point(256, 24)
		Me._lblCalVesselNum_4.Name = "_lblCalVesselNum_4"
		Me._lblCalVesselNum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalVesselNum_4.Size = New System.Drawing.Size(41, 17)
		Me._lblCalVesselNum_4.TabIndex = 76
		Me._lblCalVesselNum_4.Text = "Label8"
		Me._lblCalStatus_4.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalStatus_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalStatus_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalStatus_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalStatus.SetIndex(_lblCalStatus_4, CType(4, Short))
		Me._lblCalStatus_4.Location = New System.Drawing.Point(216, 40)
		Me._lblCalStatus_4.Name = "_lblCalStatus_4"
		Me._lblCalStatus_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalStatus_4.Size = New System.Drawing.Size(81, 17)
		Me._lblCalStatus_4.TabIndex = 75
		Me._lblCalStatus_4.Text = "Label8"
		Me._Frame_Cal_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._Frame_Cal_3.Controls.Add(_PicCal_3)
		Me._Frame_Cal_3.Controls.Add(_lblCalNum_3)
		Me._Frame_Cal_3.Controls.Add(_lblTextCal_3)
		Me._Frame_Cal_3.Controls.Add(_lblPCHost_3)
		Me._Frame_Cal_3.Controls.Add(_lblText1_3)
		Me._Frame_Cal_3.Controls.Add(_lblText2_3)
		Me._Frame_Cal_3.Controls.Add(_lblText3_3)
		Me._Frame_Cal_3.Controls.Add(_lblCalRecords_3)
		Me._Frame_Cal_3.Controls.Add(_lblCalVesselNum_3)
		Me._Frame_Cal_3.Controls.Add(_lblCalStatus_3)
		Me._Frame_Cal_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame_Cal_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame_Cal.SetIndex(_Frame_Cal_3, CType(3, Short))
		Me._Frame_Cal_3.Location = New System.Drawing.Point(336, 80)
		Me._Frame_Cal_3.Name = "_Frame_Cal_3"
		Me._Frame_Cal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_Cal_3.Size = New System.Drawing.Size(305, 67)
		Me._Frame_Cal_3.TabIndex = 62
		Me._Frame_Cal_3.TabStop = False
		Me._PicCal_3.BackColor = System.Drawing.SystemColors.Control
		Me._PicCal_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._PicCal_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._PicCal_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PicCal_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._PicCal_3.Image = CType(resources.GetObject("_PicCal_3.Image"), System.Drawing.Image)
		Me.PicCal.SetIndex(_PicCal_3, CType(3, Short))
		Me._PicCal_3.Location = New System.Drawing.Point(64, 8)
		Me._PicCal_3.Name = "_PicCal_3"
		Me._PicCal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PicCal_3.Size = New System.Drawing.Size(60, 53)
		Me._PicCal_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me._PicCal_3.TabIndex = 63
		Me._PicCal_3.TabStop = False
		Me._lblCalNum_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalNum_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalNum_3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalNum_3.ForeColor = System.Drawing.SystemColors.Highlight
		Me.lblCalNum.SetIndex(_lblCalNum_3, CType(3, Short))
		Me._lblCalNum_3.Location = New System.Drawing.Point(40, 24)
		Me._lblCalNum_3.Name = "_lblCalNum_3"
		Me._lblCalNum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalNum_3.Size = New System.Drawing.Size(25, 25)
		Me._lblCalNum_3.TabIndex = 72
		Me._lblCalNum_3.Text = "3"
		Me._lblTextCal_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblTextCal_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTextCal_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTextCal_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTextCal.SetIndex(_lblTextCal_3, CType(3, Short))
		Me._lblTextCal_3.Location = New System.Drawing.Point(8, 8)
		Me._lblTextCal_3.Name = "_lblTextCal_3"
		Me._lblTextCal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTextCal_3.Size = New System.Drawing.Size(49, 17)
		Me._lblTextCal_3.TabIndex = 71
		Me._lblTextCal_3.Text = "CAL2K No."
		Me._lblPCHost_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblPCHost_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPCHost_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPCHost_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPCHost.SetIndex(_lblPCHost_3, CType(3, Short))
		Me._lblPCHost_3.Location = New System.Drawing.Point(8, 48)
		Me._lblPCHost_3.Name = "_lblPCHost_3"
		Me._lblPCHost_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPCHost_3.Size = New System.Drawing.Size(49, 17)
		Me._lblPCHost_3.TabIndex = 70
		Me._lblPCHost_3.Text = "PC Host"
		Me._lblPCHost_3.Visible = False
		Me._lblText1_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText1.SetIndex(_lblText1_3, CType(3, Short))
		Me._lblText1_3.Location = New System.Drawing.Point(136, 8)
		Me._lblText1_3.Name = "_lblText1_3"
		Me._lblText1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText1_3.Size = New System.Drawing.Size(97, 17)
		Me._lblText1_3.TabIndex = 69
		Me._lblText1_3.Text = "Number of Records:"
		Me._lblText2_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText2_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText2.SetIndex(_lblText2_3, CType(3, Short))
		Me._lblText2_3.Location = New System.Drawing.Point(136, 24)
		Me._lblText2_3.Name = "_lblText2_3"
		Me._lblText2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText2_3.Size = New System.Drawing.Size(113, 17)
		Me._lblText2_3.TabIndex = 68
		Me._lblText2_3.Text = "Vessel number in CAL2K:"
		Me._lblText3_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText3_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText3.SetIndex(_lblText3_3, CType(3, Short))
		Me._lblText3_3.Location = New System.Drawing.Point(136, 40)
		Me._lblText3_3.Name = "_lblText3_3"
		Me._lblText3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText3_3.Size = New System.Drawing.Size(81, 17)
		Me._lblText3_3.TabIndex = 67
		Me._lblText3_3.Text = "Status of CAL2K:"
		Me._lblCalRecords_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalRecords_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalRecords_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalRecords_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalRecords.SetIndex(_lblCalRecords_3, CType(3, Short))
		Me._lblCalRecords_3.Location = New System.Drawing.Point(232, 8)
		Me._lblCalRecords_3.Name = "_lblCalRecords_3"
		Me._lblCalRecords_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalRecords_3.Size = New System.Drawing.Size(49, 17)
		Me._lblCalRecords_3.TabIndex = 66
		Me._lblCalRecords_3.Text = "Label8"
		Me._lblCalVesselNum_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalVesselNum_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalVesselNum_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalVesselNum_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalVesselNum.SetIndex(_lblCalVesselNum_3, CType(3, Short))
		Me._lblCalVesselNum_3.Location = New System.Drawing.Point(256, 24)
		Me._lblCalVesselNum_3.Name = "_lblCalVesselNum_3"
		Me._lblCalVesselNum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalVesselNum_3.Size = New System.Drawing.Size(41, 17)
		Me._lblCalVesselNum_3.TabIndex = 65
		Me._lblCalVesselNum_3.Text = "Label8"
		Me._lblCalStatus_3.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalStatus_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalStatus_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalStatus_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalStatus.SetIndex(_lblCalStatus_3, CType(3, Short))
		Me._lblCalStatus_3.Location = New System.Drawing.Point(216, 40)
		Me._lblCalStatus_3.Name = "_lblCalStatus_3"
		Me._lblCalStatus_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalStatus_3.Size = New System.Drawing.Size(81, 17)
		Me._lblCalStatus_3.TabIndex = 64
		Me._lblCalStatus_3.Text = "Label8"
		Me._Frame_Cal_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._Frame_Cal_2.Controls.Add(_PicCal_2)
		Me._Frame_Cal_2.Controls.Add(_lblCalNum_2)
		Me._Frame_Cal_2.Controls.Add(_lblTextCal_2)
		Me._Frame_Cal_2.Controls.Add(_lblPCHost_2)
		Me._Frame_Cal_2.Controls.Add(_lblText1_2)
		Me._Frame_Cal_2.Controls.Add(_lblText2_2)
		Me._Frame_Cal_2.Controls.Add(_lblText3_2)
		Me._Frame_Cal_2.Controls.Add(_lblCalRecords_2)
		Me._Frame_Cal_2.Controls.Add(_lblCalVesselNum_2)
		Me._Frame_Cal_2.Controls.Add(_lblCalStatus_2)
		Me._Frame_Cal_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame_Cal_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame_Cal.SetIndex(_Frame_Cal_2, CType(2, Short))
		Me._Frame_Cal_2.Location = New System.Drawing.Point(8, 80)
		Me._Frame_Cal_2.Name = "_Frame_Cal_2"
		Me._Frame_Cal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_Cal_2.Size = New System.Drawing.Size(305, 67)
		Me._Frame_Cal_2.TabIndex = 51
		Me._Frame_Cal_2.TabStop = False
		Me._PicCal_2.BackColor = System.Drawing.SystemColors.Control
		Me._PicCal_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._PicCal_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._PicCal_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PicCal_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._PicCal_2.Image = CType(resources.GetObject("_PicCal_2.Image"), System.Drawing.Image)
		Me.PicCal.SetIndex(_PicCal_2, CType(2, Short))
		Me._PicCal_2.Location = New System.Drawing.Point(64, 8)
		Me._PicCal_2.Name = "_PicCal_2"
		Me._PicCal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PicCal_2.Size = New System.Drawing.Size(60, 53)
		Me._PicCal_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me._PicCal_2.TabIndex = 52
		Me._PicCal_2.TabStop = False
		Me._lblCalNum_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalNum_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalNum_2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalNum_2.ForeColor = System.Drawing.SystemColors.Highlight
		Me.lblCalNum.SetIndex(_lblCalNum_2, CType(2, Short))
		Me._lblCalNum_2.Location = New System.Drawing.Point(40, 24)
		Me._lblCalNum_2.Name = "_lblCalNum_2"
		Me._lblCalNum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalNum_2.Size = New System.Drawing.Size(25, 25)
		Me._lblCalNum_2.TabIndex = 61
		Me._lblCalNum_2.Text = "3"
		Me._lblTextCal_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblTextCal_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTextCal_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTextCal_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTextCal.SetIndex(_lblTextCal_2, CType(2, Short))
		Me._lblTextCal_2.Location = New System.Drawing.Point(8, 8)
		Me._lblTextCal_2.Name = "_lblTextCal_2"
		Me._lblTextCal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTextCal_2.Size = New System.Drawing.Size(49, 17)
		Me._lblTextCal_2.TabIndex = 60
		Me._lblTextCal_2.Text = "CAL2K No."
		Me._lblPCHost_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblPCHost_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPCHost_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPCHost_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPCHost.SetIndex(_lblPCHost_2, CType(2, Short))
		Me._lblPCHost_2.Location = New System.Drawing.Point(8, 48)
		Me._lblPCHost_2.Name = "_lblPCHost_2"
		Me._lblPCHost_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPCHost_2.Size = New System.Drawing.Size(49, 17)
		Me._lblPCHost_2.TabIndex = 59
		Me._lblPCHost_2.Text = "PC Host"
		Me._lblPCHost_2.Visible = False
		Me._lblText1_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText1.SetIndex(_lblText1_2, CType(2, Short))
		Me._lblText1_2.Location = New System.Drawing.Point(136, 8)
		Me._lblText1_2.Name = "_lblText1_2"
		Me._lblText1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText1_2.Size = New System.Drawing.Size(97, 17)
		Me._lblText1_2.TabIndex = 58
		Me._lblText1_2.Text = "Number of Records:"
		Me._lblText2_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText2_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText2.SetIndex(_lblText2_2, CType(2, Short))
		Me._lblText2_2.Location = New System.Drawing.Point(136, 24)
		Me._lblText2_2.Name = "_lblText2_2"
		Me._lblText2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText2_2.Size = New System.Drawing.Size(113, 17)
		Me._lblText2_2.TabIndex = 57
		Me._lblText2_2.Text = "Vessel number in CAL2K:"
		Me._lblText3_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText3_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText3.SetIndex(_lblText3_2, CType(2, Short))
		Me._lblText3_2.Location = New System.Drawing.Point(136, 40)
		Me._lblText3_2.Name = "_lblText3_2"
		Me._lblText3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText3_2.Size = New System.Drawing.Size(81, 17)
		Me._lblText3_2.TabIndex = 56
		Me._lblText3_2.Text = "Status of CAL2K:"
		Me._lblCalRecords_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalRecords_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalRecords_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalRecords_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalRecords.SetIndex(_lblCalRecords_2, CType(2, Short))
		Me._lblCalRecords_2.Location = New System.Drawing.Point(232, 8)
		Me._lblCalRecords_2.Name = "_lblCalRecords_2"
		Me._lblCalRecords_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalRecords_2.Size = New System.Drawing.Size(49, 17)
		Me._lblCalRecords_2.TabIndex = 55
		Me._lblCalRecords_2.Text = "Label8"
		Me._lblCalVesselNum_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalVesselNum_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalVesselNum_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalVesselNum_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalVesselNum.SetIndex(_lblCalVesselNum_2, CType(2, Short))
		Me._lblCalVesselNum_2.Location = New System.Drawing.Point(256, 24)
		Me._lblCalVesselNum_2.Name = "_lblCalVesselNum_2"
		Me._lblCalVesselNum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalVesselNum_2.Size = New System.Drawing.Size(41, 17)
		Me._lblCalVesselNum_2.TabIndex = 54
		Me._lblCalVesselNum_2.Text = "Label8"
		Me._lblCalStatus_2.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalStatus_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalStatus_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalStatus_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalStatus.SetIndex(_lblCalStatus_2, CType(2, Short))
		Me._lblCalStatus_2.Location = New System.Drawing.Point(216, 40)
		Me._lblCalStatus_2.Name = "_lblCalStatus_2"
		Me._lblCalStatus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalStatus_2.Size = New System.Drawing.Size(81, 17)
		Me._lblCalStatus_2.TabIndex = 53
		Me._lblCalStatus_2.Text = "Label8"
		Me._Frame_Cal_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._Frame_Cal_1.Controls.Add(_PicCal_1)
		Me._Frame_Cal_1.Controls.Add(_lblCalNum_1)
		Me._Frame_Cal_1.Controls.Add(_lblTextCal_1)
		Me._Frame_Cal_1.Controls.Add(_lblPCHost_1)
		Me._Frame_Cal_1.Controls.Add(_lblText1_1)
		Me._Frame_Cal_1.Controls.Add(_lblText2_1)
		Me._Frame_Cal_1.Controls.Add(_lblText3_1)
		Me._Frame_Cal_1.Controls.Add(_lblCalRecords_1)
		Me._Frame_Cal_1.Controls.Add(_lblCalVesselNum_1)
		Me._Frame_Cal_1.Controls.Add(_lblCalStatus_1)
		Me._Frame_Cal_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame_Cal_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame_Cal.SetIndex(_Frame_Cal_1, CType(1, Short))
		Me._Frame_Cal_1.Location = New System.Drawing.Point(336, 8)
		Me._Frame_Cal_1.Name = "_Frame_Cal_1"
		Me._Frame_Cal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_Cal_1.Size = New System.Drawing.Size(305, 67)
		Me._Frame_Cal_1.TabIndex = 40
		Me._Frame_Cal_1.TabStop = False
		Me._PicCal_1.BackColor = System.Drawing.SystemColors.Control
		Me._PicCal_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._PicCal_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._PicCal_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PicCal_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._PicCal_1.Image = CType(resources.GetObject("_PicCal_1.Image"), System.Drawing.Image)
		Me.PicCal.SetIndex(_PicCal_1, CType(1, Short))
		Me._PicCal_1.Location = New System.Drawing.Point(64, 8)
		Me._PicCal_1.Name = "_PicCal_1"
		Me._PicCal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PicCal_1.Size = New System.Drawing.Size(60, 53)
		Me._PicCal_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me._PicCal_1.TabIndex = 41
		Me._PicCal_1.TabStop = False
		Me._lblCalNum_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalNum_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalNum_1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalNum_1.ForeColor = System.Drawing.SystemColors.Highlight
		Me.lblCalNum.SetIndex(_lblCalNum_1, CType(1, Short))
		Me._lblCalNum_1.Location = New System.Drawing.Point(40, 24)
		Me._lblCalNum_1.Name = "_lblCalNum_1"
		Me._lblCalNum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalNum_1.Size = New System.Drawing.Size(25, 25)
		Me._lblCalNum_1.TabIndex = 50
		Me._lblCalNum_1.Text = "3"
		Me._lblTextCal_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblTextCal_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTextCal_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTextCal_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTextCal.SetIndex(_lblTextCal_1, CType(1, Short))
		Me._lblTextCal_1.Location = New System.Drawing.Point(8, 8)
		Me._lblTextCal_1.Name = "_lblTextCal_1"
		Me._lblTextCal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTextCal_1.Size = New System.Drawing.Size(49, 17)
		Me._lblTextCal_1.TabIndex = 49
		Me._lblTextCal_1.Text = "CAL2K No."
		Me._lblPCHost_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblPCHost_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPCHost_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPCHost_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPCHost.SetIndex(_lblPCHost_1, CType(1, Short))
		Me._lblPCHost_1.Location = New System.Drawing.Point(8, 48)
		Me._lblPCHost_1.Name = "_lblPCHost_1"
		Me._lblPCHost_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPCHost_1.Size = New System.Drawing.Size(49, 17)
		Me._lblPCHost_1.TabIndex = 48
		Me._lblPCHost_1.Text = "PC Host"
		Me._lblPCHost_1.Visible = False
		Me._lblText1_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText1.SetIndex(_lblText1_1, CType(1, Short))
		Me._lblText1_1.Location = New System.Drawing.Point(136, 8)
		Me._lblText1_1.Name = "_lblText1_1"
		Me._lblText1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText1_1.Size = New System.Drawing.Size(97, 17)
		Me._lblText1_1.TabIndex = 47
		Me._lblText1_1.Text = "Number of Records:"
		Me._lblText2_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText2.SetIndex(_lblText2_1, CType(1, Short))
		Me._lblText2_1.Location = New System.Drawing.Point(136, 24)
		Me._lblText2_1.Name = "_lblText2_1"
		Me._lblText2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText2_1.Size = New System.Drawing.Size(113, 17)
		Me._lblText2_1.TabIndex = 46
		Me._lblText2_1.Text = "Vessel number in CAL2K:"
		Me._lblText3_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText3_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText3.SetIndex(_lblText3_1, CType(1, Short))
		Me._lblText3_1.Location = New System.Drawing.Point(136, 40)
		Me._lblText3_1.Name = "_lblText3_1"
		Me._lblText3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText3_1.Size = New System.Drawing.Size(81, 17)
		Me._lblText3_1.TabIndex = 45
		Me._lblText3_1.Text = "Status of CAL2K:"
		Me._lblCalRecords_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalRecords_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalRecords_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalRecords_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalRecords.SetIndex(_lblCalRecords_1, CType(1, Short))
		Me._lblCalRecords_1.Location = New System.Drawing.Point(232, 8)
		Me._lblCalRecords_1.Name = "_lblCalRecords_1"
		Me._lblCalRecords_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalRecords_1.Size = New System.Drawing.Size(49, 17)
		Me._lblCalRecords_1.TabIndex = 44
		Me._lblCalRecords_1.Text = "Label8"
		Me._lblCalVesselNum_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalVesselNum_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalVesselNum_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalVesselNum_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalVesselNum.SetIndex(_lblCalVesselNum_1, CType(1, Short))
		Me._lblCalVesselNum_1.Location = New System.Drawing.Point(256, 24)
		Me._lblCalVesselNum_1.Name = "_lblCalVesselNum_1"
		Me._lblCalVesselNum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalVesselNum_1.Size = New System.Drawing.Size(41, 17)
		Me._lblCalVesselNum_1.TabIndex = 43
		Me._lblCalVesselNum_1.Text = "Label8"
		Me._lblCalStatus_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalStatus_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalStatus_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalStatus_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalStatus.SetIndex(_lblCalStatus_1, CType(1, Short))
		Me._lblCalStatus_1.Location = New System.Drawing.Point(216, 40)
		Me._lblCalStatus_1.Name = "_lblCalStatus_1"
		Me._lblCalStatus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalStatus_1.Size = New System.Drawing.Size(81, 17)
		Me._lblCalStatus_1.TabIndex = 42
		Me._lblCalStatus_1.Text = "Label8"
		Me._Frame_Cal_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._Frame_Cal_0.Controls.Add(_PicCal_0)
		Me._Frame_Cal_0.Controls.Add(_lblCalStatus_0)
		Me._Frame_Cal_0.Controls.Add(_lblCalVesselNum_0)
		Me._Frame_Cal_0.Controls.Add(_lblCalRecords_0)
		Me._Frame_Cal_0.Controls.Add(_lblText3_0)
		Me._Frame_Cal_0.Controls.Add(_lblText2_0)
		Me._Frame_Cal_0.Controls.Add(_lblText1_0)
		Me._Frame_Cal_0.Controls.Add(_lblPCHost_0)
		Me._Frame_Cal_0.Controls.Add(_lblTextCal_0)
		Me._Frame_Cal_0.Controls.Add(_lblCalNum_0)
		Me._Frame_Cal_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame_Cal_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame_Cal.SetIndex(_Frame_Cal_0, CType(0, Short))
		Me._Frame_Cal_0.Location = New System.Drawing.Point(8, 8)
		Me._Frame_Cal_0.Name = "_Frame_Cal_0"
		Me._Frame_Cal_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_Cal_0.Size = New System.Drawing.Size(305, 67)
		Me._Frame_Cal_0.TabIndex = 29
		Me._Frame_Cal_0.TabStop = False
		Me._PicCal_0.BackColor = System.Drawing.SystemColors.Control
		Me._PicCal_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._PicCal_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._PicCal_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PicCal_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._PicCal_0.Image = CType(resources.GetObject("_PicCal_0.Image"), System.Drawing.Image)
		Me.PicCal.SetIndex(_PicCal_0, CType(0, Short))
		Me._PicCal_0.Location = New System.Drawing.Point(64, 8)
		Me._PicCal_0.Name = "_PicCal_0"
		Me._PicCal_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PicCal_0.Size = New System.Drawing.Size(60, 53)
		Me._PicCal_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me._PicCal_0.TabIndex = 30
		Me._PicCal_0.TabStop = False
		Me._lblCalStatus_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalStatus_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalStatus_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalStatus_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalStatus.SetIndex(_lblCalStatus_0, CType(0, Short))
		Me._lblCalStatus_0.Location = New System.Drawing.Point(216, 40)
		Me._lblCalStatus_0.Name = "_lblCalStatus_0"
		Me._lblCalStatus_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalStatus_0.Size = New System.Drawing.Size(81, 17)
		Me._lblCalStatus_0.TabIndex = 39
		Me._lblCalStatus_0.Text = "Label8"
		Me._lblCalVesselNum_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalVesselNum_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalVesselNum_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalVesselNum_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalVesselNum.SetIndex(_lblCalVesselNum_0, CType(0, Short))
		Me._lblCalVesselNum_0.Location = New System.Drawing.Point(256, 24)
		Me._lblCalVesselNum_0.Name = "_lblCalVesselNum_0"
		Me._lblCalVesselNum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalVesselNum_0.Size = New System.Drawing.Size(41, 17)
		Me._lblCalVesselNum_0.TabIndex = 38
		Me._lblCalVesselNum_0.Text = "Label8"
		Me._lblCalRecords_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalRecords_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalRecords_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalRecords_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalRecords.SetIndex(_lblCalRecords_0, CType(0, Short))
		Me._lblCalRecords_0.Location = New System.Drawing.Point(232, 8)
		Me._lblCalRecords_0.Name = "_lblCalRecords_0"
		Me._lblCalRecords_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalRecords_0.Size = New System.Drawing.Size(49, 17)
		Me._lblCalRecords_0.TabIndex = 37
		Me._lblCalRecords_0.Text = "Label8"
		Me._lblText3_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText3_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText3.SetIndex(_lblText3_0, CType(0, Short))
		Me._lblText3_0.Location = New System.Drawing.Point(136, 40)
		Me._lblText3_0.Name = "_lblText3_0"
		Me._lblText3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText3_0.Size = New System.Drawing.Size(81, 17)
		Me._lblText3_0.TabIndex = 36
		Me._lblText3_0.Text = "Status of CAL2K:"
		Me._lblText2_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText2.SetIndex(_lblText2_0, CType(0, Short))
		Me._lblText2_0.Location = New System.Drawing.Point(136, 24)
		Me._lblText2_0.Name = "_lblText2_0"
		Me._lblText2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText2_0.Size = New System.Drawing.Size(113, 17)
		Me._lblText2_0.TabIndex = 35
		Me._lblText2_0.Text = "Vessel number in CAL2K:"
		Me._lblText1_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblText1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblText1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblText1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblText1.SetIndex(_lblText1_0, CType(0, Short))
		Me._lblText1_0.Location = New System.Drawing.Point(136, 8)
		Me._lblText1_0.Name = "_lblText1_0"
		Me._lblText1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblText1_0.Size = New System.Drawing.Size(97, 17)
		Me._lblText1_0.TabIndex = 34
		Me._lblText1_0.Text = "Number of Records:"
		Me._lblPCHost_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblPCHost_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPCHost_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPCHost_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPCHost.SetIndex(_lblPCHost_0, CType(0, Short))
		Me._lblPCHost_0.Location = New System.Drawing.Point(8, 48)
		Me._lblPCHost_0.Name = "_lblPCHost_0"
		Me._lblPCHost_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPCHost_0.Size = New System.Drawing.Size(49, 17)
		Me._lblPCHost_0.TabIndex = 33
		Me._lblPCHost_0.Text = "PC Host"
		Me._lblPCHost_0.Visible = False
		Me._lblTextCal_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblTextCal_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTextCal_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTextCal_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTextCal.SetIndex(_lblTextCal_0, CType(0, Short))
		Me._lblTextCal_0.Location = New System.Drawing.Point(8, 8)
		Me._lblTextCal_0.Name = "_lblTextCal_0"
		Me._lblTextCal_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTextCal_0.Size = New System.Drawing.Size(49, 17)
		Me._lblTextCal_0.TabIndex = 31
		Me._lblTextCal_0.Text = "CAL2K No."
		Me._lblCalNum_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblCalNum_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCalNum_0.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCalNum_0.ForeColor = System.Drawing.SystemColors.Highlight
		Me.lblCalNum.SetIndex(_lblCalNum_0, CType(0, Short))
		Me._lblCalNum_0.Location = New System.Drawing.Point(40, 24)
		Me._lblCalNum_0.Name = "_lblCalNum_0"
		Me._lblCalNum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCalNum_0.Size = New System.Drawing.Size(25, 25)
		Me._lblCalNum_0.TabIndex = 32
		Me._lblCalNum_0.Text = "3"
		Me.cmdWhoIsThere.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.cmdWhoIsThere.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWhoIsThere.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWhoIsThere.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWhoIsThere.Location = New System.Drawing.Point(336, 248)
		Me.cmdWhoIsThere.Name = "cmdWhoIsThere"
		Me.cmdWhoIsThere.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWhoIsThere.Size = New System.Drawing.Size(89, 25)
		Me.cmdWhoIsThere.TabIndex = 28
		Me.cmdWhoIsThere.Text = "Refresh"
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.Frame1.Controls.Add(lblCommRx)
		Me.Frame1.Controls.Add(lblCommTx)
		Me.Frame1.Controls.Add(lblAutoInProgress)
		Me.Frame1.Controls.Add(btnAdmin)
		Me.Frame1.Controls.Add(btnLock)
		Me.Frame1.Controls.Add(btnOperation)
		Me.Frame1.Controls.Add(btnStatus)
		Me.Frame1.Controls.Add(lblDestName)
		Me.Frame1.Controls.Add(lblDestNumber)
		Me.Frame1.Controls.Add(Comm1)
		Me.Frame1.Controls.Add(lblEnergy)
		Me.Frame1.Controls.Add(lblEnergyShow)
		Me.Frame1.Controls.Add(PictureBox1)
		Me.Frame1.Controls.Add(chkAutoUp)
		Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(0, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(96, 545)
		Me.Frame1.TabIndex = 11
		Me.lblCommRx.BackColor = System.Drawing.Color.Transparent
		Me.lblCommRx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCommRx.Location = New System.Drawing.Point(52, 528)
		Me.lblCommRx.Name = "lblCommRx"
		Me.lblCommRx.Size = New System.Drawing.Size(32, 16)
		Me.lblCommRx.TabIndex = 42
		Me.lblCommRx.Text = "Rx"
		Me.lblCommRx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblCommTx.BackColor = System.Drawing.Color.Transparent
		Me.lblCommTx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCommTx.Location = New System.Drawing.Point(12, 528)
		Me.lblCommTx.Name = "lblCommTx"
		Me.lblCommTx.Size = New System.Drawing.Size(32, 16)
		Me.lblCommTx.TabIndex = 41
		Me.lblCommTx.Text = "Tx"
		Me.lblCommTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblAutoInProgress.BackColor = System.Drawing.Color.Lime
		Me.lblAutoInProgress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAutoInProgress.Location = New System.Drawing.Point(8, 508)
		Me.lblAutoInProgress.Name = "lblAutoInProgress"
		Me.lblAutoInProgress.Size = New System.Drawing.Size(80, 16)
		Me.lblAutoInProgress.TabIndex = 40
		Me.lblAutoInProgress.Text = "In Progress"
		Me.lblAutoInProgress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblAutoInProgress.Visible = False
		Me.btnAdmin.AccessibleDescription = ""
		Me.btnAdmin.AccessibleName = ""
		Me.btnAdmin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnAdmin.ContextMenu = ContextHelp
		Me.btnAdmin.DialogResult = System.Windows.Forms.DialogResult.Abort
		Me.btnAdmin.Location = New System.Drawing.Point(16, 416)
		Me.btnAdmin.Name = "btnAdmin"
		Me.btnAdmin.Size = New System.Drawing.Size(64, 24)
		Me.btnAdmin.TabIndex = 38
		Me.btnAdmin.Text = "Admin "
		Me.btnAdmin.Visible = False
		Me.ContextHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem36})
		Me.MenuItem36.Index = 0
		Me.MenuItem36.Text = "Help"
		Me.btnLock.AccessibleDescription = ""
		Me.btnLock.AccessibleName = ""
		Me.btnLock.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnLock.ContextMenu = ContextHelp
		Me.btnLock.DialogResult = System.Windows.Forms.DialogResult.Abort
		Me.btnLock.Location = New System.Drawing.Point(8, 384)
		Me.btnLock.Name = "btnLock"
		Me.btnLock.Size = New System.Drawing.Size(80, 24)
		Me.btnLock.TabIndex = 37
		Me.btnLock.Text = "Lock Screen"
		Me.btnLock.Visible = False
		Me.btnOperation.AccessibleDescription = ""
		Me.btnOperation.AccessibleName = ""
		Me.btnOperation.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
	End Sub
#End Region
End Class
