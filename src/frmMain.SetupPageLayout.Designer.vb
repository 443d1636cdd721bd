Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'
		'btnSetupLoad
		'
		Me.btnSetupLoad.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.btnSetupLoad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetupLoad.Location = New System.Drawing.Point(16, 16)
		Me.btnSetupLoad.Name = "btnSetupLoad"
		Me.btnSetupLoad.Size = New System.Drawing.Size(120, 24)
		Me.btnSetupLoad.TabIndex = 116
		Me.btnSetupLoad.Text = "Load from CAL2K"
		'
		'btnSetupCaloSave
		'
		Me.btnSetupCaloSave.AccessibleDescription = ""
		Me.btnSetupCaloSave.AccessibleName = ""
		Me.btnSetupCaloSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnSetupCaloSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnSetupCaloSave.Enabled = False
		Me.btnSetupCaloSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetupCaloSave.Location = New System.Drawing.Point(552, 16)
		Me.btnSetupCaloSave.Name = "btnSetupCaloSave"
		Me.btnSetupCaloSave.Size = New System.Drawing.Size(88, 24)
		Me.btnSetupCaloSave.TabIndex = 115
		Me.btnSetupCaloSave.Text = "Save to File"
		'
		'SetupFrame13
		'
		Me.SetupFrame13.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SetupFrame13.Location = New System.Drawing.Point(8, 200)
		Me.SetupFrame13.Name = "SetupFrame13"
		Me.SetupFrame13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame13.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame13.TabIndex = 122
		Me.SetupFrame13.TabStop = False
		Me.SetupFrame13.Text = "Result Pointer"
		'
		'SetupFrame14
		'
		Me.SetupFrame14.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame14.Controls.Add(Me.txtSU36)
		Me.SetupFrame14.Controls.Add(Me.lblSU36)
		Me.SetupFrame14.Controls.Add(Me.txtSU35)
		Me.SetupFrame14.Controls.Add(Me.lblSU35)
		Me.SetupFrame14.Controls.Add(Me.lblSU34)
		Me.SetupFrame14.Controls.Add(Me.txtSU34)
		Me.SetupFrame14.Controls.Add(Me.lblSU37)
		Me.SetupFrame14.Controls.Add(Me.txtSU37)
		Me.SetupFrame14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SetupFrame14.Location = New System.Drawing.Point(224, 200)
		Me.SetupFrame14.Name = "SetupFrame14"
		Me.SetupFrame14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame14.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame14.TabIndex = 123
		Me.SetupFrame14.TabStop = False
		Me.SetupFrame14.Text = "Manufacturing"
		'
		'txtSU36
		'
		Me.txtSU36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU36.Location = New System.Drawing.Point(44, 64)
		Me.txtSU36.Name = "txtSU36"
		Me.txtSU36.Size = New System.Drawing.Size(156, 20)
		Me.txtSU36.TabIndex = 24
		Me.txtSU36.Text = ""
		'
		'lblSU36
		'
		Me.lblSU36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU36.Location = New System.Drawing.Point(8, 44)
		Me.lblSU36.Name = "lblSU36"
		Me.lblSU36.Size = New System.Drawing.Size(124, 16)
		Me.lblSU36.TabIndex = 23
		Me.lblSU36.Text = "36"
		'
		'txtSU35
		'
		Me.txtSU35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU35.Location = New System.Drawing.Point(136, 16)
		Me.txtSU35.Name = "txtSU35"
		Me.txtSU35.Size = New System.Drawing.Size(64, 20)
		Me.txtSU35.TabIndex = 22
		Me.txtSU35.Text = ""
		'
		'lblSU35
		'
		Me.lblSU35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU35.Location = New System.Drawing.Point(8, 20)
		Me.lblSU35.Name = "lblSU35"
		Me.lblSU35.Size = New System.Drawing.Size(124, 16)
		Me.lblSU35.TabIndex = 21
		Me.lblSU35.Text = "35"
		'
		'lblSU34
		'
		Me.lblSU34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU34.Location = New System.Drawing.Point(8, 92)
		Me.lblSU34.Name = "lblSU34"
		Me.lblSU34.Size = New System.Drawing.Size(124, 16)
		Me.lblSU34.TabIndex = 21
		Me.lblSU34.Text = "34"
		'
		'txtSU34
		'
		Me.txtSU34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU34.Location = New System.Drawing.Point(136, 88)
		Me.txtSU34.Name = "txtSU34"
		Me.txtSU34.Size = New System.Drawing.Size(64, 20)
		Me.txtSU34.TabIndex = 22
		Me.txtSU34.Text = ""
		'
		'lblSU37
		'
		Me.lblSU37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU37.Location = New System.Drawing.Point(8, 116)
		Me.lblSU37.Name = "lblSU37"
		Me.lblSU37.Size = New System.Drawing.Size(124, 16)
		Me.lblSU37.TabIndex = 21
		Me.lblSU37.Text = "37"
		'
		'txtSU37
		'
		Me.txtSU37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU37.Location = New System.Drawing.Point(136, 112)
		Me.txtSU37.Name = "txtSU37"
		Me.txtSU37.Size = New System.Drawing.Size(64, 20)
		Me.txtSU37.TabIndex = 22
		Me.txtSU37.Text = ""
		'
		'SetupFrame15
		'
		Me.SetupFrame15.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SetupFrame15.Location = New System.Drawing.Point(440, 200)
		Me.SetupFrame15.Name = "SetupFrame15"
		Me.SetupFrame15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame15.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame15.TabIndex = 124
		Me.SetupFrame15.TabStop = False
		Me.SetupFrame15.Text = "Service Date"
		'
		'SetupFrame17
		'
		Me.SetupFrame17.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame17.Controls.Add(Me.txtSU39)
		Me.SetupFrame17.Controls.Add(Me.lblSU47)
		Me.SetupFrame17.Controls.Add(Me.Panel12)
		Me.SetupFrame17.Controls.Add(Me.lblSU48)
		Me.SetupFrame17.Controls.Add(Me.Panel11)
		Me.SetupFrame17.Controls.Add(Me.lblSU49)
		Me.SetupFrame17.Controls.Add(Me.Panel10)
		Me.SetupFrame17.Controls.Add(Me.lblSU50)
		Me.SetupFrame17.Controls.Add(Me.Panel9)
		Me.SetupFrame17.Controls.Add(Me.lblSU46)
		Me.SetupFrame17.Controls.Add(Me.Panel8)
		Me.SetupFrame17.Controls.Add(Me.lblSU45)
		Me.SetupFrame17.Controls.Add(Me.Panel7)
		Me.SetupFrame17.Controls.Add(Me.lblSU44)
		Me.SetupFrame17.Controls.Add(Me.Panel6)
		Me.SetupFrame17.Controls.Add(Me.lblSU43)
		Me.SetupFrame17.Controls.Add(Me.Panel5)
		Me.SetupFrame17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SetupFrame17.Location = New System.Drawing.Point(224, 352)
		Me.SetupFrame17.Name = "SetupFrame17"
		Me.SetupFrame17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame17.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame17.TabIndex = 125
		Me.SetupFrame17.TabStop = False
		Me.SetupFrame17.Text = "System"
		'
		'txtSU39
		'
		Me.txtSU39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU39.Location = New System.Drawing.Point(56, 4)
		Me.txtSU39.Name = "txtSU39"
		Me.txtSU39.Size = New System.Drawing.Size(64, 20)
		Me.txtSU39.TabIndex = 43
		Me.txtSU39.Text = "39"
		Me.txtSU39.Visible = False
		'
		'lblSU47
		'
		Me.lblSU47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU47.Location = New System.Drawing.Point(8, 80)
		Me.lblSU47.Name = "lblSU47"
		Me.lblSU47.Size = New System.Drawing.Size(104, 12)
		Me.lblSU47.TabIndex = 42
		Me.lblSU47.Text = "47"
		'
		'Panel12
		'
		Me.Panel12.Controls.Add(Me.RadSUOff47)
		Me.Panel12.Controls.Add(Me.RadSUOn47)
		Me.Panel12.Location = New System.Drawing.Point(116, 80)
		Me.Panel12.Name = "Panel12"
		Me.Panel12.Size = New System.Drawing.Size(88, 12)
		Me.Panel12.TabIndex = 41
		'
		'RadSUOff47
		'
		Me.RadSUOff47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff47.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff47.Name = "RadSUOff47"
		Me.RadSUOff47.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff47.TabIndex = 3
		Me.RadSUOff47.Text = "Off"
		'
		'RadSUOn47
		'
		Me.RadSUOn47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn47.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn47.Name = "RadSUOn47"
		Me.RadSUOn47.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn47.TabIndex = 2
		Me.RadSUOn47.Text = "On"
		'
		'lblSU48
		'
		Me.lblSU48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU48.Location = New System.Drawing.Point(8, 96)
		Me.lblSU48.Name = "lblSU48"
		Me.lblSU48.Size = New System.Drawing.Size(104, 12)
		Me.lblSU48.TabIndex = 40
		Me.lblSU48.Text = "48"
		'
		'Panel11
		'
		Me.Panel11.Controls.Add(Me.RadSUOff48)
		Me.Panel11.Controls.Add(Me.RadSUOn48)
		Me.Panel11.Location = New System.Drawing.Point(116, 96)
		Me.Panel11.Name = "Panel11"
		Me.Panel11.Size = New System.Drawing.Size(88, 12)
		Me.Panel11.TabIndex = 39
		'
		'RadSUOff48
		'
		Me.RadSUOff48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff48.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff48.Name = "RadSUOff48"
		Me.RadSUOff48.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff48.TabIndex = 3
		Me.RadSUOff48.Text = "Off"
		'
		'RadSUOn48
		'
		Me.RadSUOn48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn48.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn48.Name = "RadSUOn48"
		Me.RadSUOn48.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn48.TabIndex = 2
		Me.RadSUOn48.Text = "On"
		'
		'lblSU49
		'
		Me.lblSU49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU49.Location = New System.Drawing.Point(8, 112)
		Me.lblSU49.Name = "lblSU49"
		Me.lblSU49.Size = New System.Drawing.Size(104, 12)
		Me.lblSU49.TabIndex = 38
		Me.lblSU49.Text = "49"
		'
		'Panel10
		'
		Me.Panel10.Controls.Add(Me.RadSUOff49)
		Me.Panel10.Controls.Add(Me.RadSUOn49)
		Me.Panel10.Location = New System.Drawing.Point(116, 112)
		Me.Panel10.Name = "Panel10"
		Me.Panel10.Size = New System.Drawing.Size(88, 12)
		Me.Panel10.TabIndex = 37
		'
		'RadSUOff49
		'
		Me.RadSUOff49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff49.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff49.Name = "RadSUOff49"
		Me.RadSUOff49.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff49.TabIndex = 3
		Me.RadSUOff49.Text = "Off"
		'
		'RadSUOn49
		'
		Me.RadSUOn49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn49.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn49.Name = "RadSUOn49"
		Me.RadSUOn49.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn49.TabIndex = 2
		Me.RadSUOn49.Text = "On"
		'
		'lblSU50
		'
		Me.lblSU50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU50.Location = New System.Drawing.Point(8, 128)
		Me.lblSU50.Name = "lblSU50"
		Me.lblSU50.Size = New System.Drawing.Size(104, 12)
		Me.lblSU50.TabIndex = 36
		Me.lblSU50.Text = "50"
		Me.lblSU50.Visible = False
		'
		'Panel9
		'
		Me.Panel9.Controls.Add(Me.RadSUOff50)
		Me.Panel9.Controls.Add(Me.RadSUOn50)
		Me.Panel9.Location = New System.Drawing.Point(116, 128)
		Me.Panel9.Name = "Panel9"
		Me.Panel9.Size = New System.Drawing.Size(88, 12)
		Me.Panel9.TabIndex = 35
		'
		'RadSUOff50
		'
		Me.RadSUOff50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff50.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff50.Name = "RadSUOff50"
		Me.RadSUOff50.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff50.TabIndex = 3
		Me.RadSUOff50.Text = "Off"
		Me.RadSUOff50.Visible = False
		'
		'RadSUOn50
		'
		Me.RadSUOn50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn50.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn50.Name = "RadSUOn50"
		Me.RadSUOn50.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn50.TabIndex = 2
		Me.RadSUOn50.Text = "On"
		Me.RadSUOn50.Visible = False
		'
		'lblSU46
		'
		Me.lblSU46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU46.Location = New System.Drawing.Point(8, 64)
		Me.lblSU46.Name = "lblSU46"
		Me.lblSU46.Size = New System.Drawing.Size(104, 12)
		Me.lblSU46.TabIndex = 34
		Me.lblSU46.Text = "46"
		'
		'Panel8
		'
		Me.Panel8.Controls.Add(Me.RadSUOff46)
		Me.Panel8.Controls.Add(Me.RadSUOn46)
		Me.Panel8.Location = New System.Drawing.Point(116, 64)
		Me.Panel8.Name = "Panel8"
		Me.Panel8.Size = New System.Drawing.Size(88, 12)
		Me.Panel8.TabIndex = 33
		'
		'RadSUOff46
		'
		Me.RadSUOff46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff46.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff46.Name = "RadSUOff46"
		Me.RadSUOff46.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff46.TabIndex = 3
		Me.RadSUOff46.Text = "Off"
		'
		'RadSUOn46
		'
		Me.RadSUOn46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn46.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn46.Name = "RadSUOn46"
		Me.RadSUOn46.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn46.TabIndex = 2
		Me.RadSUOn46.Text = "On"
		'
		'lblSU45
		'
		Me.lblSU45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU45.Location = New System.Drawing.Point(8, 48)
		Me.lblSU45.Name = "lblSU45"
		Me.lblSU45.Size = New System.Drawing.Size(104, 12)
		Me.lblSU45.TabIndex = 32
		Me.lblSU45.Text = "45"
		'
		'Panel7
		'
		Me.Panel7.Controls.Add(Me.RadSUOff45)
		Me.Panel7.Controls.Add(Me.RadSUOn45)
		Me.Panel7.Location = New System.Drawing.Point(116, 48)
		Me.Panel7.Name = "Panel7"
		Me.Panel7.Size = New System.Drawing.Size(88, 12)
		Me.Panel7.TabIndex = 31
		'
		'RadSUOff45
		'
		Me.RadSUOff45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff45.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff45.Name = "RadSUOff45"
		Me.RadSUOff45.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff45.TabIndex = 3
		Me.RadSUOff45.Text = "Off"
		'
		'RadSUOn45
		'
		Me.RadSUOn45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn45.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn45.Name = "RadSUOn45"
		Me.RadSUOn45.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn45.TabIndex = 2
		Me.RadSUOn45.Text = "On"
		'
		'lblSU44
		'
		Me.lblSU44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU44.Location = New System.Drawing.Point(8, 32)
		Me.lblSU44.Name = "lblSU44"
		Me.lblSU44.Size = New System.Drawing.Size(104, 12)
		Me.lblSU44.TabIndex = 30
		Me.lblSU44.Text = "44"
		'
		'Panel6
		'
		Me.Panel6.Controls.Add(Me.RadSUOff44)
		Me.Panel6.Controls.Add(Me.RadSUOn44)
		Me.Panel6.Location = New System.Drawing.Point(116, 32)
		Me.Panel6.Name = "Panel6"
		Me.Panel6.Size = New System.Drawing.Size(88, 12)
		Me.Panel6.TabIndex = 29
		'
		'RadSUOff44
		'
		Me.RadSUOff44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff44.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff44.Name = "RadSUOff44"
		Me.RadSUOff44.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff44.TabIndex = 3
		Me.RadSUOff44.Text = "Off"
		'
		'RadSUOn44
		'
		Me.RadSUOn44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn44.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn44.Name = "RadSUOn44"
		Me.RadSUOn44.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn44.TabIndex = 2
		Me.RadSUOn44.Text = "On"
		'
		'lblSU43
		'
		Me.lblSU43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU43.Location = New System.Drawing.Point(8, 16)
		Me.lblSU43.Name = "lblSU43"
		Me.lblSU43.Size = New System.Drawing.Size(104, 12)
		Me.lblSU43.TabIndex = 28
		Me.lblSU43.Text = "43"
		'
		'Panel5
		'
		Me.Panel5.Controls.Add(Me.RadSUOff43)
		Me.Panel5.Controls.Add(Me.RadSUOn43)
		Me.Panel5.Location = New System.Drawing.Point(116, 16)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(88, 12)
		Me.Panel5.TabIndex = 27
		'
		'RadSUOff43
		'
		Me.RadSUOff43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOff43.Location = New System.Drawing.Point(48, 0)
		Me.RadSUOff43.Name = "RadSUOff43"
		Me.RadSUOff43.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff43.TabIndex = 3
		Me.RadSUOff43.Text = "Off"
		'
		'RadSUOn43
		'
		Me.RadSUOn43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadSUOn43.Location = New System.Drawing.Point(0, 0)
		Me.RadSUOn43.Name = "RadSUOn43"
		Me.RadSUOn43.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn43.TabIndex = 2
		Me.RadSUOn43.Text = "On"
		'
		'SetupFrame8
		'
		Me.SetupFrame8.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame8.Controls.Add(Me.txtSU52)
		Me.SetupFrame8.Controls.Add(Me.lblSU52)
		Me.SetupFrame8.Controls.Add(Me.txtSU51)
		Me.SetupFrame8.Controls.Add(Me.lblSU51)
		Me.SetupFrame8.Controls.Add(Me.txtSU19)
		Me.SetupFrame8.Controls.Add(Me.txtSU18)
		Me.SetupFrame8.Controls.Add(Me.lblSU19)
		Me.SetupFrame8.Controls.Add(Me.lblSU18)
		Me.SetupFrame8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame_Setup.SetIndex(Me.SetupFrame8, CType(7, Short))
		Me.SetupFrame8.Location = New System.Drawing.Point(224, 352)
		Me.SetupFrame8.Name = "SetupFrame8"
		Me.SetupFrame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame8.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame8.TabIndex = 113
		Me.SetupFrame8.TabStop = False
		Me.SetupFrame8.Text = "Initial Drift"
		'
		'txtSU52
		'
		Me.txtSU52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU52.Location = New System.Drawing.Point(136, 112)
		Me.txtSU52.Name = "txtSU52"
		Me.txtSU52.Size = New System.Drawing.Size(64, 20)
		Me.txtSU52.TabIndex = 21
		Me.txtSU52.Text = ""
		'
		'lblSU52
		'
		Me.lblSU52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU52.Location = New System.Drawing.Point(8, 116)
		Me.lblSU52.Name = "lblSU52"
		Me.lblSU52.Size = New System.Drawing.Size(124, 16)
		Me.lblSU52.TabIndex = 20
		Me.lblSU52.Text = "52"
		'
		'txtSU51
		'
		Me.txtSU51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU51.Location = New System.Drawing.Point(136, 88)
		Me.txtSU51.Name = "txtSU51"
		Me.txtSU51.Size = New System.Drawing.Size(64, 20)
		Me.txtSU51.TabIndex = 19
		Me.txtSU51.Text = ""
		'
		'lblSU51
		'
		Me.lblSU51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU51.Location = New System.Drawing.Point(8, 92)
		Me.lblSU51.Name = "lblSU51"
		Me.lblSU51.Size = New System.Drawing.Size(124, 16)
		Me.lblSU51.TabIndex = 18
		Me.lblSU51.Text = "51"
		'
		'txtSU19
		'
		Me.txtSU19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU19.Location = New System.Drawing.Point(136, 64)
		Me.txtSU19.Name = "txtSU19"
		Me.txtSU19.Size = New System.Drawing.Size(64, 20)
		Me.txtSU19.TabIndex = 17
		Me.txtSU19.Text = ""
		'
		'txtSU18
		'
		Me.txtSU18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU18.Location = New System.Drawing.Point(136, 40)
		Me.txtSU18.Name = "txtSU18"
		Me.txtSU18.Size = New System.Drawing.Size(64, 20)
		Me.txtSU18.TabIndex = 16
		Me.txtSU18.Text = ""
		'
		'lblSU19
		'
		Me.lblSU19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU19.Location = New System.Drawing.Point(8, 68)
		Me.lblSU19.Name = "lblSU19"
		Me.lblSU19.Size = New System.Drawing.Size(124, 16)
		Me.lblSU19.TabIndex = 15
		Me.lblSU19.Text = "19"
		'
		'lblSU18
		'
		Me.lblSU18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU18.Location = New System.Drawing.Point(8, 44)
		Me.lblSU18.Name = "lblSU18"
		Me.lblSU18.Size = New System.Drawing.Size(124, 16)
		Me.lblSU18.TabIndex = 14
		Me.lblSU18.Text = "18"
		'
		'SetupFrame7
		'
		Me.SetupFrame7.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SetupFrame7.Location = New System.Drawing.Point(8, 352)
		Me.SetupFrame7.Name = "SetupFrame7"
		Me.SetupFrame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame7.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame7.TabIndex = 126
		Me.SetupFrame7.TabStop = False
		Me.SetupFrame7.Text = "Mass Limit"
		'
		'SetupFrame18
		'
		Me.SetupFrame18.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame18.Controls.Add(Me.txtSU53)
		Me.SetupFrame18.Controls.Add(Me.lblSU53)
		Me.SetupFrame18.Controls.Add(Me.Panel34)
		Me.SetupFrame18.Controls.Add(Me.lblSU55)
		Me.SetupFrame18.Controls.Add(Me.Panel36)
		Me.SetupFrame18.Controls.Add(Me.lblSU54)
		Me.SetupFrame18.Controls.Add(Me.Panel37)
		Me.SetupFrame18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SetupFrame18.Location = New System.Drawing.Point(440, 352)
		Me.SetupFrame18.Name = "SetupFrame18"
		Me.SetupFrame18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame18.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame18.TabIndex = 129
		Me.SetupFrame18.TabStop = False
		Me.SetupFrame18.Text = "SPARE - Not Used"
		'
		'txtSU53
		'
		Me.txtSU53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU53.Location = New System.Drawing.Point(92, 24)
		Me.txtSU53.Name = "txtSU53"
		Me.txtSU53.Size = New System.Drawing.Size(64, 20)
		Me.txtSU53.TabIndex = 38
		Me.txtSU53.Text = "53"
		Me.txtSU53.Visible = False
		'
		'lblSU53
		'
		Me.lblSU53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU53.Location = New System.Drawing.Point(6, 50)
		Me.lblSU53.Name = "lblSU53"
		Me.lblSU53.Size = New System.Drawing.Size(104, 16)
		Me.lblSU53.TabIndex = 37
		Me.lblSU53.Text = "53"
		'
		'Panel34
		'
		Me.Panel34.Controls.Add(Me.RadSUOn53)
		Me.Panel34.Controls.Add(Me.RadSUOff53)
		Me.Panel34.Location = New System.Drawing.Point(114, 46)
		Me.Panel34.Name = "Panel34"
		Me.Panel34.Size = New System.Drawing.Size(88, 20)
		Me.Panel34.TabIndex = 36
		'
		'RadSUOn53
		'
		Me.RadSUOn53.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn53.Name = "RadSUOn53"
		Me.RadSUOn53.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn53.TabIndex = 2
		Me.RadSUOn53.Text = "On"
		'
		'RadSUOff53
		'
		Me.RadSUOff53.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff53.Name = "RadSUOff53"
		Me.RadSUOff53.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff53.TabIndex = 3
		Me.RadSUOff53.Text = "Off"
		'
		'lblSU55
		'
		Me.lblSU55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU55.Location = New System.Drawing.Point(6, 98)
		Me.lblSU55.Name = "lblSU55"
		Me.lblSU55.Size = New System.Drawing.Size(104, 16)
		Me.lblSU55.TabIndex = 35
		Me.lblSU55.Text = "55"
		'
		'Panel36
		'
		Me.Panel36.Controls.Add(Me.RadSUOff55)
		Me.Panel36.Controls.Add(Me.RadSUOn55)
		Me.Panel36.Location = New System.Drawing.Point(114, 94)
		Me.Panel36.Name = "Panel36"
		Me.Panel36.Size = New System.Drawing.Size(88, 20)
		Me.Panel36.TabIndex = 34
		'
		'RadSUOff55
		'
		Me.RadSUOff55.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff55.Name = "RadSUOff55"
		Me.RadSUOff55.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff55.TabIndex = 3
		Me.RadSUOff55.Text = "Off"
		'
		'RadSUOn55
		'
		Me.RadSUOn55.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn55.Name = "RadSUOn55"
		Me.RadSUOn55.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn55.TabIndex = 2
		Me.RadSUOn55.Text = "On"
		'
		'lblSU54
		'
		Me.lblSU54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU54.Location = New System.Drawing.Point(6, 74)
		Me.lblSU54.Name = "lblSU54"
		Me.lblSU54.Size = New System.Drawing.Size(104, 16)
		Me.lblSU54.TabIndex = 33
		Me.lblSU54.Text = "54"
		'
		'Panel37
		'
		Me.Panel37.Controls.Add(Me.RadSUOff54)
		Me.Panel37.Controls.Add(Me.RadSUOn54)
		Me.Panel37.Location = New System.Drawing.Point(114, 70)
		Me.Panel37.Name = "Panel37"
		Me.Panel37.Size = New System.Drawing.Size(88, 20)
		Me.Panel37.TabIndex = 32
		'
		'RadSUOff54
		'
		Me.RadSUOff54.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff54.Name = "RadSUOff54"
		Me.RadSUOff54.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff54.TabIndex = 3
		Me.RadSUOff54.Text = "Off"
		'
		'RadSUOn54
		'
		Me.RadSUOn54.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn54.Name = "RadSUOn54"
		Me.RadSUOn54.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn54.TabIndex = 2
		Me.RadSUOn54.Text = "On"
		'
		'SetupFrame16
		'
		Me.SetupFrame16.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame16.Controls.Add(Me.txtSU38)
		Me.SetupFrame16.Controls.Add(Me.lblSU38)
		Me.SetupFrame16.Controls.Add(Me.Panel13)
		Me.SetupFrame16.Controls.Add(Me.lblSU41)
		Me.SetupFrame16.Controls.Add(Me.Panel4)
		Me.SetupFrame16.Controls.Add(Me.lblSU42)
		Me.SetupFrame16.Controls.Add(Me.Panel3)
		Me.SetupFrame16.Controls.Add(Me.lblSU40)
		Me.SetupFrame16.Controls.Add(Me.Panel2)
		Me.SetupFrame16.Controls.Add(Me.lblSU39)
		Me.SetupFrame16.Controls.Add(Me.Panel1)
		Me.SetupFrame16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SetupFrame16.Location = New System.Drawing.Point(8, 352)
		Me.SetupFrame16.Name = "SetupFrame16"
		Me.SetupFrame16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame16.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame16.TabIndex = 127
		Me.SetupFrame16.TabStop = False
		Me.SetupFrame16.Text = "Parameters"
		'
		'txtSU38
		'
		Me.txtSU38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU38.Location = New System.Drawing.Point(104, 4)
		Me.txtSU38.Name = "txtSU38"
		Me.txtSU38.Size = New System.Drawing.Size(64, 20)
		Me.txtSU38.TabIndex = 31
		Me.txtSU38.Text = "38"
		Me.txtSU38.Visible = False
		'
		'lblSU38
		'
		Me.lblSU38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU38.Location = New System.Drawing.Point(8, 24)
		Me.lblSU38.Name = "lblSU38"
		Me.lblSU38.Size = New System.Drawing.Size(104, 16)
		Me.lblSU38.TabIndex = 30
		Me.lblSU38.Text = "38"
		'
		'Panel13
		'
		Me.Panel13.Controls.Add(Me.RadSUOn38)
		Me.Panel13.Controls.Add(Me.RadSUOff38)
		Me.Panel13.Location = New System.Drawing.Point(116, 20)
		Me.Panel13.Name = "Panel13"
		Me.Panel13.Size = New System.Drawing.Size(88, 20)
		Me.Panel13.TabIndex = 29
		'
		'RadSUOn38
		'
		Me.RadSUOn38.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn38.Name = "RadSUOn38"
		Me.RadSUOn38.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn38.TabIndex = 2
		Me.RadSUOn38.Text = "On"
		'
		'RadSUOff38
		'
		Me.RadSUOff38.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff38.Name = "RadSUOff38"
		Me.RadSUOff38.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff38.TabIndex = 3
		Me.RadSUOff38.Text = "Off"
		'
		'lblSU41
		'
		Me.lblSU41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU41.Location = New System.Drawing.Point(8, 96)
		Me.lblSU41.Name = "lblSU41"
		Me.lblSU41.Size = New System.Drawing.Size(104, 16)
		Me.lblSU41.TabIndex = 28
		Me.lblSU41.Text = "41"
		'
		'Panel4
		'
		Me.Panel4.Controls.Add(Me.RadSUOff41)
		Me.Panel4.Controls.Add(Me.RadSUOn41)
		Me.Panel4.Location = New System.Drawing.Point(116, 92)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(88, 20)
		Me.Panel4.TabIndex = 27
		'
		'RadSUOff41
		'
		Me.RadSUOff41.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff41.Name = "RadSUOff41"
		Me.RadSUOff41.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff41.TabIndex = 3
		Me.RadSUOff41.Text = "Off"
		'
		'RadSUOn41
		'
		Me.RadSUOn41.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn41.Name = "RadSUOn41"
		Me.RadSUOn41.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn41.TabIndex = 2
		Me.RadSUOn41.Text = "On"
		'
		'lblSU42
		'
		Me.lblSU42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU42.Location = New System.Drawing.Point(8, 120)
		Me.lblSU42.Name = "lblSU42"
		Me.lblSU42.Size = New System.Drawing.Size(104, 16)
		Me.lblSU42.TabIndex = 26
		Me.lblSU42.Text = "42"
		'
		'Panel3
		'
		Me.Panel3.Controls.Add(Me.RadSUOff42)
		Me.Panel3.Controls.Add(Me.RadSUOn42)
		Me.Panel3.Location = New System.Drawing.Point(116, 116)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(88, 20)
		Me.Panel3.TabIndex = 25
		'
		'RadSUOff42
		'
		Me.RadSUOff42.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff42.Name = "RadSUOff42"
		Me.RadSUOff42.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff42.TabIndex = 3
		Me.RadSUOff42.Text = "Off"
		'
		'RadSUOn42
		'
		Me.RadSUOn42.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn42.Name = "RadSUOn42"
		Me.RadSUOn42.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn42.TabIndex = 2
		Me.RadSUOn42.Text = "On"
		'
		'lblSU40
		'
		Me.lblSU40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU40.Location = New System.Drawing.Point(8, 72)
		Me.lblSU40.Name = "lblSU40"
		Me.lblSU40.Size = New System.Drawing.Size(104, 16)
		Me.lblSU40.TabIndex = 24
		Me.lblSU40.Text = "40"
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.RadSUOff40)
		Me.Panel2.Controls.Add(Me.RadSUOn40)
		Me.Panel2.Location = New System.Drawing.Point(116, 68)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(88, 20)
		Me.Panel2.TabIndex = 23
		'
		'RadSUOff40
		'
		Me.RadSUOff40.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff40.Name = "RadSUOff40"
		Me.RadSUOff40.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff40.TabIndex = 3
		Me.RadSUOff40.Text = "Off"
		'
		'RadSUOn40
		'
		Me.RadSUOn40.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn40.Name = "RadSUOn40"
		Me.RadSUOn40.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn40.TabIndex = 2
		Me.RadSUOn40.Text = "On"
		'
		'lblSU39
		'
		Me.lblSU39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU39.Location = New System.Drawing.Point(8, 48)
		Me.lblSU39.Name = "lblSU39"
		Me.lblSU39.Size = New System.Drawing.Size(104, 16)
		Me.lblSU39.TabIndex = 22
		Me.lblSU39.Text = "39"
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.RadSUOff39)
		Me.Panel1.Controls.Add(Me.RadSUOn39)
		Me.Panel1.Location = New System.Drawing.Point(116, 44)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(88, 20)
		Me.Panel1.TabIndex = 1
		'
		'RadSUOff39
		'
		Me.RadSUOff39.Location = New System.Drawing.Point(48, 4)
		Me.RadSUOff39.Name = "RadSUOff39"
		Me.RadSUOff39.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOff39.TabIndex = 3
		Me.RadSUOff39.Text = "Off"
		'
		'RadSUOn39
		'
		Me.RadSUOn39.Location = New System.Drawing.Point(4, 4)
		Me.RadSUOn39.Name = "RadSUOn39"
		Me.RadSUOn39.Size = New System.Drawing.Size(40, 12)
		Me.RadSUOn39.TabIndex = 2
		Me.RadSUOn39.Text = "On"
		'
		'SetupFrame1
		'
		Me.SetupFrame1.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame1.Controls.Add(Me.txtSU9)
		Me.SetupFrame1.Controls.Add(Me.txtSU8)
		Me.SetupFrame1.Controls.Add(Me.lblSU9)
		Me.SetupFrame1.Controls.Add(Me.lblSU8)
		Me.SetupFrame1.Controls.Add(Me.txtSU2)
		Me.SetupFrame1.Controls.Add(Me.txtSU1)
		Me.SetupFrame1.Controls.Add(Me.lblSU2)
		Me.SetupFrame1.Controls.Add(Me.lblSU1)
		Me.SetupFrame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame_Setup.SetIndex(Me.SetupFrame1, CType(0, Short))
		Me.SetupFrame1.Location = New System.Drawing.Point(8, 48)
		Me.SetupFrame1.Name = "SetupFrame1"
		Me.SetupFrame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame1.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame1.TabIndex = 106
		Me.SetupFrame1.TabStop = False
		Me.SetupFrame1.Text = "Calibration"
		'
		'txtSU9
		'
		Me.txtSU9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU9.Location = New System.Drawing.Point(136, 92)
		Me.txtSU9.Name = "txtSU9"
		Me.txtSU9.Size = New System.Drawing.Size(64, 20)
		Me.txtSU9.TabIndex = 25
		Me.txtSU9.Text = ""
		'
		'txtSU8
		'
		Me.txtSU8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU8.Location = New System.Drawing.Point(136, 68)
		Me.txtSU8.Name = "txtSU8"
		Me.txtSU8.Size = New System.Drawing.Size(64, 20)
		Me.txtSU8.TabIndex = 24
		Me.txtSU8.Text = ""
		'
		'lblSU9
		'
		Me.lblSU9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU9.Location = New System.Drawing.Point(8, 96)
		Me.lblSU9.Name = "lblSU9"
		Me.lblSU9.Size = New System.Drawing.Size(124, 16)
		Me.lblSU9.TabIndex = 23
		Me.lblSU9.Text = "9"
		'
		'lblSU8
		'
		Me.lblSU8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU8.Location = New System.Drawing.Point(8, 72)
		Me.lblSU8.Name = "lblSU8"
		Me.lblSU8.Size = New System.Drawing.Size(124, 16)
		Me.lblSU8.TabIndex = 22
		Me.lblSU8.Text = "8"
		'
		'txtSU2
		'
		Me.txtSU2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU2.Location = New System.Drawing.Point(136, 44)
		Me.txtSU2.Name = "txtSU2"
		Me.txtSU2.Size = New System.Drawing.Size(64, 20)
		Me.txtSU2.TabIndex = 21
		Me.txtSU2.Text = ""
		'
		'txtSU1
		'
		Me.txtSU1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU1.Location = New System.Drawing.Point(136, 20)
		Me.txtSU1.Name = "txtSU1"
		Me.txtSU1.Size = New System.Drawing.Size(64, 20)
		Me.txtSU1.TabIndex = 20
		Me.txtSU1.Text = ""
		'
		'lblSU2
		'
		Me.lblSU2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU2.Location = New System.Drawing.Point(8, 48)
		Me.lblSU2.Name = "lblSU2"
		Me.lblSU2.Size = New System.Drawing.Size(124, 16)
		Me.lblSU2.TabIndex = 19
		Me.lblSU2.Text = "2"
		'
		'lblSU1
		'
		Me.lblSU1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU1.Location = New System.Drawing.Point(8, 24)
		Me.lblSU1.Name = "lblSU1"
		Me.lblSU1.Size = New System.Drawing.Size(124, 16)
		Me.lblSU1.TabIndex = 18
		Me.lblSU1.Text = "1"
		'
		'SetupFrame2
		'
		Me.SetupFrame2.BackColor = System.Drawing.SystemColors.Window
		Me.SetupFrame2.Controls.Add(Me.txtSU7)
		Me.SetupFrame2.Controls.Add(Me.lblSU7)
		Me.SetupFrame2.Controls.Add(Me.txtSU6)
		Me.SetupFrame2.Controls.Add(Me.txtSU5)
		Me.SetupFrame2.Controls.Add(Me.lblSU6)
		Me.SetupFrame2.Controls.Add(Me.lblSU5)
		Me.SetupFrame2.Controls.Add(Me.txtSU4)
		Me.SetupFrame2.Controls.Add(Me.txtSU3)
		Me.SetupFrame2.Controls.Add(Me.lblSU4)
		Me.SetupFrame2.Controls.Add(Me.lblSU3)
		Me.SetupFrame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetupFrame2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame_Setup.SetIndex(Me.SetupFrame2, CType(1, Short))
		Me.SetupFrame2.Location = New System.Drawing.Point(224, 48)
		Me.SetupFrame2.Name = "SetupFrame2"
		Me.SetupFrame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetupFrame2.Size = New System.Drawing.Size(209, 145)
		Me.SetupFrame2.TabIndex = 107
		Me.SetupFrame2.TabStop = False
		Me.SetupFrame2.Text = "Drift"
		'
		'txtSU7
		'
		Me.txtSU7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU7.Location = New System.Drawing.Point(136, 116)
		Me.txtSU7.Name = "txtSU7"
		Me.txtSU7.Size = New System.Drawing.Size(64, 20)
		Me.txtSU7.TabIndex = 27
		Me.txtSU7.Text = ""
		'
		'lblSU7
		'
		Me.lblSU7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSU7.Location = New System.Drawing.Point(8, 120)
		Me.lblSU7.Name = "lblSU7"
		Me.lblSU7.Size = New System.Drawing.Size(124, 16)
		Me.lblSU7.TabIndex = 26
		Me.lblSU7.Text = "7"
		'
		'txtSU6
		'
		Me.txtSU6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU6.Location = New System.Drawing.Point(136, 92)
		Me.txtSU6.Name = "txtSU6"
		Me.txtSU6.Size = New System.Drawing.Size(64, 20)
		Me.txtSU6.TabIndex = 25
		Me.txtSU6.Text = ""
		'
		'txtSU5
		'
		Me.txtSU5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSU5.Location = New System.Drawing.Point(136, 68)
		Me.txtSU5.Name = "txtSU5"
		Me.txtSU5.Size = New System.Drawing.Size(64, 20)
		Me.txtSU5.TabIndex = 24
		Me.txtSU5.Text = ""
	End Sub
#End Region
End Class
