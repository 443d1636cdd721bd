Imports System.ComponentModel
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
		Me.panCali2.Location = New System.Drawing.Point(64, 112)
		Me.panCali2.Name = "panCali2"
		Me.panCali2.Size = New System.Drawing.Size(40, 24)
		Me.panCali2.TabIndex = 17
		Me.lblCaliST1.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliST1.Name = "lblCaliST1"
		Me.lblCaliST1.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliST1.TabIndex = 0
		Me.lblCaliST1.Text = "Label2"
		Me.lblCaliHead8.AutoSize = True
		Me.lblCaliHead8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead8.Location = New System.Drawing.Point(464, 64)
		Me.lblCaliHead8.Name = "lblCaliHead8"
		Me.lblCaliHead8.Size = New System.Drawing.Size(29, 16)
		Me.lblCaliHead8.TabIndex = 16
		Me.lblCaliHead8.Text = "Data"
		Me.lblCaliHead7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead7.Location = New System.Drawing.Point(408, 64)
		Me.lblCaliHead7.Name = "lblCaliHead7"
		Me.lblCaliHead7.Size = New System.Drawing.Size(40, 16)
		Me.lblCaliHead7.TabIndex = 15
		Me.lblCaliHead7.Text = "Factor"
		Me.lblCaliHead6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead6.Location = New System.Drawing.Point(352, 64)
		Me.lblCaliHead6.Name = "lblCaliHead6"
		Me.lblCaliHead6.Size = New System.Drawing.Size(40, 16)
		Me.lblCaliHead6.TabIndex = 14
		Me.lblCaliHead6.Text = "CV"
		Me.lblCaliHead5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead5.Location = New System.Drawing.Point(280, 64)
		Me.lblCaliHead5.Name = "lblCaliHead5"
		Me.lblCaliHead5.Size = New System.Drawing.Size(40, 16)
		Me.lblCaliHead5.TabIndex = 13
		Me.lblCaliHead5.Text = "SID"
		Me.lblCaliHead4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead4.Location = New System.Drawing.Point(224, 64)
		Me.lblCaliHead4.Name = "lblCaliHead4"
		Me.lblCaliHead4.Size = New System.Drawing.Size(40, 16)
		Me.lblCaliHead4.TabIndex = 12
		Me.lblCaliHead4.Text = "Time"
		Me.lblCaliHead3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead3.Location = New System.Drawing.Point(152, 64)
		Me.lblCaliHead3.Name = "lblCaliHead3"
		Me.lblCaliHead3.Size = New System.Drawing.Size(40, 16)
		Me.lblCaliHead3.TabIndex = 11
		Me.lblCaliHead3.Text = "Date"
		Me.lblCaliHead2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead2.Location = New System.Drawing.Point(104, 64)
		Me.lblCaliHead2.Name = "lblCaliHead2"
		Me.lblCaliHead2.Size = New System.Drawing.Size(48, 16)
		Me.lblCaliHead2.TabIndex = 10
		Me.lblCaliHead2.Text = "Cal No."
		Me.lblCaliHead1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCaliHead1.Location = New System.Drawing.Point(56, 64)
		Me.lblCaliHead1.Name = "lblCaliHead1"
		Me.lblCaliHead1.Size = New System.Drawing.Size(40, 16)
		Me.lblCaliHead1.TabIndex = 9
		Me.lblCaliHead1.Text = "Status"
		Me.chkCali0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCali0.Location = New System.Drawing.Point(16, 88)
		Me.chkCali0.Name = "chkCali0"
		Me.chkCali0.Size = New System.Drawing.Size(40, 16)
		Me.chkCali0.TabIndex = 8
		Me.chkCali0.Text = "C0"
		Me.panCali71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali71.Controls.Add(Me.lblCaliData0)
		Me.panCali71.Location = New System.Drawing.Point(496, 80)
		Me.panCali71.Name = "panCali71"
		Me.panCali71.Size = New System.Drawing.Size(54, 24)
		Me.panCali71.TabIndex = 7
		Me.lblCaliData0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliData0.Name = "lblCaliData0"
		Me.lblCaliData0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliData0.TabIndex = 0
		Me.lblCaliData0.Text = "Label2"
		Me.panCali61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali61.Controls.Add(Me.lblCaliFactor0)
		Me.panCali61.Location = New System.Drawing.Point(408, 80)
		Me.panCali61.Name = "panCali61"
		Me.panCali61.Size = New System.Drawing.Size(56, 24)
		Me.panCali61.TabIndex = 6
		Me.lblCaliFactor0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliFactor0.Name = "lblCaliFactor0"
		Me.lblCaliFactor0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliFactor0.TabIndex = 0
		Me.lblCaliFactor0.Text = "Label2"
		Me.panCali51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali51.Controls.Add(Me.lblCaliCV0)
		Me.panCali51.Location = New System.Drawing.Point(352, 80)
		Me.panCali51.Name = "panCali51"
		Me.panCali51.Size = New System.Drawing.Size(48, 24)
		Me.panCali51.TabIndex = 5
		Me.lblCaliCV0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliCV0.Name = "lblCaliCV0"
		Me.lblCaliCV0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliCV0.TabIndex = 0
		Me.lblCaliCV0.Text = "Label2"
		Me.panCali41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali41.Controls.Add(Me.lblCaliSID0)
		Me.panCali41.Location = New System.Drawing.Point(280, 80)
		Me.panCali41.Name = "panCali41"
		Me.panCali41.Size = New System.Drawing.Size(64, 24)
		Me.panCali41.TabIndex = 4
		Me.lblCaliSID0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliSID0.Name = "lblCaliSID0"
		Me.lblCaliSID0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliSID0.TabIndex = 0
		Me.lblCaliSID0.Text = "Label2"
		Me.panCali31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali31.Controls.Add(Me.lblCaliTime0)
		Me.panCali31.Location = New System.Drawing.Point(224, 80)
		Me.panCali31.Name = "panCali31"
		Me.panCali31.Size = New System.Drawing.Size(48, 24)
		Me.panCali31.TabIndex = 3
		Me.lblCaliTime0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliTime0.Name = "lblCaliTime0"
		Me.lblCaliTime0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliTime0.TabIndex = 0
		Me.lblCaliTime0.Text = "Label2"
		Me.panCali21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali21.Controls.Add(Me.lblCaliDate0)
		Me.panCali21.Location = New System.Drawing.Point(152, 80)
		Me.panCali21.Name = "panCali21"
		Me.panCali21.Size = New System.Drawing.Size(64, 24)
		Me.panCali21.TabIndex = 2
		Me.lblCaliDate0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliDate0.Name = "lblCaliDate0"
		Me.lblCaliDate0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliDate0.TabIndex = 0
		Me.lblCaliDate0.Text = "Label2"
		Me.panCali11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali11.Controls.Add(Me.lblCaliCN0)
		Me.panCali11.Location = New System.Drawing.Point(104, 80)
		Me.panCali11.Name = "panCali11"
		Me.panCali11.Size = New System.Drawing.Size(40, 24)
		Me.panCali11.TabIndex = 1
		Me.lblCaliCN0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliCN0.Name = "lblCaliCN0"
		Me.lblCaliCN0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliCN0.TabIndex = 0
		Me.lblCaliCN0.Text = "Label2"
		Me.panCali1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.panCali1.Controls.Add(Me.lblCaliST0)
		Me.panCali1.Location = New System.Drawing.Point(56, 80)
		Me.panCali1.Name = "panCali1"
		Me.panCali1.Size = New System.Drawing.Size(40, 24)
		Me.panCali1.TabIndex = 0
		Me.lblCaliST0.Location = New System.Drawing.Point(0, 0)
		Me.lblCaliST0.Name = "lblCaliST0"
		Me.lblCaliST0.Size = New System.Drawing.Size(64, 16)
		Me.lblCaliST0.TabIndex = 0
		Me.lblCaliST0.Text = "Label2"
		Me.Comm_Busy_Timer.Interval = 1500
		Me.ZAFM.Interval = 6000
		Me.Frame_M6.Controls.Add(Me.Label4)
		Me.Frame_M6.Controls.Add(Me.PictureBox2)
		Me.Frame_M6.Controls.Add(Me.lblAutoMessage)
		Me.Frame_M6.Controls.Add(Me.txtUserName)
		Me.Frame_M6.Controls.Add(Me.txtPassword)
		Me.Frame_M6.Controls.Add(Me.cmdOK)
		Me.Frame_M6.Controls.Add(Me.Label2)
		Me.Frame_M6.Controls.Add(Me._lblLabels_0)
		Me.Frame_M6.Controls.Add(Me._lblLabels_1)
		Me.Frame_M6.Controls.Add(Me.Label14)
		Me.Frame_M6.Location = New System.Drawing.Point(408, 80)
		Me.Frame_M6.Name = "Frame_M6"
		Me.Frame_M6.Size = New System.Drawing.Size(160, 32)
		Me.Frame_M6.TabIndex = 34
		Me.Frame_M6.TabStop = False
		Me.Frame_M6.Text = "Cal2k Software Locked"
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(88, 504)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(512, 24)
		Me.Label4.TabIndex = 145
		Me.Label4.Text = "The Cal2k Software is operating in the background and has been Locked by a Admini" & _
				"strator. Please contact your Administrator should you need to have this software" & _
				" Un Locked!"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(40, 48)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(568, 296)
		Me.PictureBox2.TabIndex = 144
		Me.PictureBox2.TabStop = False
		Me.lblAutoMessage.BackColor = System.Drawing.SystemColors.HighlightText
		Me.lblAutoMessage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAutoMessage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAutoMessage.ForeColor = System.Drawing.Color.Red
		Me.lblAutoMessage.Location = New System.Drawing.Point(8, 344)
		Me.lblAutoMessage.Name = "lblAutoMessage"
		Me.lblAutoMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAutoMessage.Size = New System.Drawing.Size(648, 18)
		Me.lblAutoMessage.TabIndex = 143
		Me.lblAutoMessage.Text = "The auto retrieval of results from the specified calorimeters is now operational"
		Me.lblAutoMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblAutoMessage.Visible = False
		Me.txtUserName.AcceptsReturn = True
		Me.txtUserName.AutoSize = False
		Me.txtUserName.BackColor = System.Drawing.SystemColors.Window
		Me.txtUserName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUserName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUserName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUserName.Location = New System.Drawing.Point(264, 408)
		Me.txtUserName.MaxLength = 0
		Me.txtUserName.Name = "txtUserName"
		Me.txtUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUserName.Size = New System.Drawing.Size(155, 23)
		Me.txtUserName.TabIndex = 136
		Me.txtUserName.Text = ""
		Me.txtPassword.AcceptsReturn = True
		Me.txtPassword.AutoSize = False
		Me.txtPassword.BackColor = System.Drawing.SystemColors.Window
		Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPassword.Location = New System.Drawing.Point(264, 440)
		Me.txtPassword.MaxLength = 0
		Me.txtPassword.Name = "txtPassword"
		Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPassword.Size = New System.Drawing.Size(155, 23)
		Me.txtPassword.TabIndex = 138
		Me.txtPassword.Text = ""
		Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Location = New System.Drawing.Point(304, 472)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(76, 24)
		Me.cmdOK.TabIndex = 139
		Me.cmdOK.Text = "OK"
		Me.Label2.BackColor = System.Drawing.SystemColors.HighlightText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(152, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(344, 24)
		Me.Label2.TabIndex = 142
		Me.Label2.Text = " CAL2K Calorimeter Management Interface"
		Me._lblLabels_0.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblLabels_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLabels_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblLabels_0.Location = New System.Drawing.Point(176, 416)
		Me._lblLabels_0.Name = "_lblLabels_0"
		Me._lblLabels_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLabels_0.Size = New System.Drawing.Size(88, 18)
		Me._lblLabels_0.TabIndex = 135
		Me._lblLabels_0.Text = "&User Name:"
		Me._lblLabels_1.BackColor = System.Drawing.SystemColors.HighlightText
		Me._lblLabels_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLabels_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblLabels_1.Location = New System.Drawing.Point(176, 440)
		Me._lblLabels_1.Name = "_lblLabels_1"
		Me._lblLabels_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLabels_1.Size = New System.Drawing.Size(88, 18)
		Me._lblLabels_1.TabIndex = 137
		Me._lblLabels_1.Text = "&Password:"
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(120, 376)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(408, 16)
		Me.Label14.TabIndex = 127
		Me.Label14.Text = "Enter your User Name and Password to Unlock the software."
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.BadPass_Timer.Interval = 2000
		Me.AutoResults_DO.Interval = 300
		Me.AutoResults_SafetyNet.Interval = 300
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.HighlightText
		Me.ClientSize = New System.Drawing.Size(760, 545)
		Me.Controls.Add(Me.Frame_M1)
		Me.Controls.Add(Me.Frame_M5)
		Me.Controls.Add(Me.btnSelect7)
		Me.Controls.Add(Me.btnSelect6)
		Me.Controls.Add(Me.btnSelect5)
		Me.Controls.Add(Me.btnSelect4)
		Me.Controls.Add(Me.btnSelect3)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.btnSelect1)
		Me.Controls.Add(Me.btnSelect2)
		Me.Controls.Add(Me.Frame_M4)
		Me.Controls.Add(Me.Frame_M2)
		Me.Controls.Add(Me.Frame_M6)
		Me.Controls.Add(Me.Frame_M0)
		Me.Controls.Add(Me.Frame_M3)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpButton = True
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(11, 30)
		Me.MaximizeBox = False
		Me.Menu = Me.MainMenu1
		Me.MinimizeBox = False
		Me.Name = "frmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "CAL2K Management Tool"
		Me.Frame_M2.ResumeLayout(False)
		Me.SetupFrame14.ResumeLayout(False)
		Me.SetupFrame17.ResumeLayout(False)
		Me.Panel12.ResumeLayout(False)
		Me.Panel11.ResumeLayout(False)
		Me.Panel10.ResumeLayout(False)
		Me.Panel9.ResumeLayout(False)
		Me.Panel8.ResumeLayout(False)
		Me.Panel7.ResumeLayout(False)
		Me.Panel6.ResumeLayout(False)
		Me.Panel5.ResumeLayout(False)
		Me.SetupFrame8.ResumeLayout(False)
		Me.SetupFrame18.ResumeLayout(False)
		Me.Panel34.ResumeLayout(False)
		Me.Panel36.ResumeLayout(False)
		Me.Panel37.ResumeLayout(False)
		Me.SetupFrame16.ResumeLayout(False)
		Me.Panel13.ResumeLayout(False)
		Me.Panel4.ResumeLayout(False)
		Me.Panel3.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.SetupFrame1.ResumeLayout(False)
		Me.SetupFrame2.ResumeLayout(False)
		Me.SetupFrame3.ResumeLayout(False)
		Me.SetupFrame4.ResumeLayout(False)
		Me.Panel14.ResumeLayout(False)
		Me.SetupFrame11.ResumeLayout(False)
		Me.SetupFrame12.ResumeLayout(False)
		Me._CP_Options_1.ResumeLayout(False)
		Me._Frame_Cal_6.ResumeLayout(False)
		Me._Frame_Cal_5.ResumeLayout(False)
		Me._Frame_Cal_4.ResumeLayout(False)
		Me._Frame_Cal_3.ResumeLayout(False)
		Me._Frame_Cal_2.ResumeLayout(False)
		Me._Frame_Cal_1.ResumeLayout(False)
		Me._Frame_Cal_0.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		CType(Me.Comm1, ISupportInitialize).EndInit()
		CType(Me.CP_Options, ISupportInitialize).EndInit()
		CType(Me.Frame_Cal, ISupportInitialize).EndInit()
		CType(Me.Frame_Setup, ISupportInitialize).EndInit()
		CType(Me.PicCal, ISupportInitialize).EndInit()
		CType(Me.cmdSelect, ISupportInitialize).EndInit()
		CType(Me.lblCalNum, ISupportInitialize).EndInit()
		CType(Me.lblCalRecords, ISupportInitialize).EndInit()
		CType(Me.lblCalStatus, ISupportInitialize).EndInit()
		CType(Me.lblCalVesselNum, ISupportInitialize).EndInit()
		CType(Me.lblPCHost, ISupportInitialize).EndInit()
		CType(Me.lblText1, ISupportInitialize).EndInit()
		CType(Me.lblText2, ISupportInitialize).EndInit()
		CType(Me.lblText3, ISupportInitialize).EndInit()
		CType(Me.lblTextCal, ISupportInitialize).EndInit()
		Me.Frame_M0.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.OffLine.ResumeLayout(False)
		Me.Panel15.ResumeLayout(False)
		Me.Panel16.ResumeLayout(False)
		Me.StatCal6.ResumeLayout(False)
		Me.StatCal5.ResumeLayout(False)
		Me.StatCal4.ResumeLayout(False)
		Me.StatCal3.ResumeLayout(False)
		Me.StatCal2.ResumeLayout(False)
		Me.StatCal1.ResumeLayout(False)
		Me.StatCal7.ResumeLayout(False)
		Me.Frame_M1.ResumeLayout(False)
		Me.GroupBox8.ResumeLayout(False)
		Me.Panel17.ResumeLayout(False)
		Me.Frame_M3.ResumeLayout(False)
		Me.SetupFrame26.ResumeLayout(False)
		Me.SetupFrame20.ResumeLayout(False)
		Me.Panel18.ResumeLayout(False)
		Me.Panel19.ResumeLayout(False)
		Me.Panel20.ResumeLayout(False)
		Me.Panel21.ResumeLayout(False)
		Me.Panel22.ResumeLayout(False)
		Me.Panel23.ResumeLayout(False)
		Me.Panel32.ResumeLayout(False)
		Me.Panel33.ResumeLayout(False)
		Me.SetupFrame27.ResumeLayout(False)
		Me.SetupFrame22.ResumeLayout(False)
		Me.SetupFrame25.ResumeLayout(False)
		Me.SetupFrame21.ResumeLayout(False)
		Me.Panel24.ResumeLayout(False)
		Me.Panel25.ResumeLayout(False)
		Me.Panel26.ResumeLayout(False)
		Me.Panel27.ResumeLayout(False)
		Me.Panel28.ResumeLayout(False)
		Me.Panel29.ResumeLayout(False)
		Me.Panel30.ResumeLayout(False)
		Me.Panel31.ResumeLayout(False)
		Me.SetupFrame24.ResumeLayout(False)
		Me.SetupFrame23.ResumeLayout(False)
		Me.Frame_M4.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.Frame_M5.ResumeLayout(False)
		Me.panCaliSaveOpt.ResumeLayout(False)
		CType(Me.Trackminutes, ISupportInitialize).EndInit()
		Me.Panel35.ResumeLayout(False)
		Me.panCali80.ResumeLayout(False)
		Me.panCali70.ResumeLayout(False)
		Me.panCali60.ResumeLayout(False)
		Me.panCali50.ResumeLayout(False)
		Me.panCali40.ResumeLayout(False)
		Me.panCali30.ResumeLayout(False)
		Me.panCali20.ResumeLayout(False)
		Me.panCali10.ResumeLayout(False)
		Me.panCali79.ResumeLayout(False)
		Me.panCali69.ResumeLayout(False)
		Me.panCali59.ResumeLayout(False)
		Me.panCali49.ResumeLayout(False)
		Me.panCali39.ResumeLayout(False)
		Me.panCali29.ResumeLayout(False)
		Me.panCali19.ResumeLayout(False)
		Me.panCali9.ResumeLayout(False)
		Me.panCali78.ResumeLayout(False)
		Me.panCali68.ResumeLayout(False)
		Me.panCali58.ResumeLayout(False)
		Me.panCali48.ResumeLayout(False)
		Me.panCali38.ResumeLayout(False)
		Me.panCali28.ResumeLayout(False)
		Me.panCali18.ResumeLayout(False)
		Me.panCali8.ResumeLayout(False)
		Me.panCali77.ResumeLayout(False)
		Me.panCali67.ResumeLayout(False)
		Me.panCali57.ResumeLayout(False)
		Me.panCali47.ResumeLayout(False)
		Me.panCali37.ResumeLayout(False)
		Me.panCali27.ResumeLayout(False)
		Me.panCali17.ResumeLayout(False)
		Me.panCali7.ResumeLayout(False)
		Me.panCali76.ResumeLayout(False)
		Me.panCali66.ResumeLayout(False)
		Me.panCali56.ResumeLayout(False)
		Me.panCali46.ResumeLayout(False)
		Me.panCali36.ResumeLayout(False)
		Me.panCali26.ResumeLayout(False)
		Me.panCali16.ResumeLayout(False)
		Me.panCali6.ResumeLayout(False)
		Me.panCali75.ResumeLayout(False)
		Me.panCali65.ResumeLayout(False)
		Me.panCali55.ResumeLayout(False)
		Me.panCali45.ResumeLayout(False)
		Me.panCali35.ResumeLayout(False)
		Me.panCali25.ResumeLayout(False)
		Me.panCali15.ResumeLayout(False)
		Me.panCali5.ResumeLayout(False)
		Me.panCali74.ResumeLayout(False)
		Me.panCali64.ResumeLayout(False)
		Me.panCali54.ResumeLayout(False)
		Me.panCali44.ResumeLayout(False)
		Me.panCali34.ResumeLayout(False)
		Me.panCali24.ResumeLayout(False)
		Me.panCali14.ResumeLayout(False)
		Me.panCali4.ResumeLayout(False)
		Me.panCali73.ResumeLayout(False)
		Me.panCali63.ResumeLayout(False)
		Me.panCali53.ResumeLayout(False)
		Me.panCali43.ResumeLayout(False)
		Me.panCali33.ResumeLayout(False)
		Me.panCali23.ResumeLayout(False)
		Me.panCali13.ResumeLayout(False)
		Me.panCali3.ResumeLayout(False)
		Me.panCali72.ResumeLayout(False)
		Me.panCali62.ResumeLayout(False)
		Me.panCali52.ResumeLayout(False)
		Me.panCali42.ResumeLayout(False)
		Me.panCali32.ResumeLayout(False)
		Me.panCali22.ResumeLayout(False)
		Me.panCali12.ResumeLayout(False)
		Me.panCali2.ResumeLayout(False)
		Me.panCali71.ResumeLayout(False)
		Me.panCali61.ResumeLayout(False)
		Me.panCali51.ResumeLayout(False)
		Me.panCali41.ResumeLayout(False)
		Me.panCali31.ResumeLayout(False)
		Me.panCali21.ResumeLayout(False)
		Me.panCali11.ResumeLayout(False)
		Me.panCali1.ResumeLayout(False)
		Me.Frame_M6.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
