Partial Class frmMain
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.lblSU6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU6.Location = New System.Drawing.Point(8, 96)
        Me.lblSU6.Name = "lblSU6"
        Me.lblSU6.Size = New System.Drawing.Size(124, 16)
        Me.lblSU6.TabIndex = 23
        Me.lblSU6.Text = "6"
        Me.lblSU5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU5.Location = New System.Drawing.Point(8, 72)
        Me.lblSU5.Name = "lblSU5"
        Me.lblSU5.Size = New System.Drawing.Size(124, 16)
        Me.lblSU5.TabIndex = 22
        Me.lblSU5.Text = "5"
        Me.txtSU4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU4.Location = New System.Drawing.Point(136, 44)
        Me.txtSU4.Name = "txtSU4"
        Me.txtSU4.Size = New System.Drawing.Size(64, 20)
        Me.txtSU4.TabIndex = 21
        Me.txtSU4.Text = ""
        Me.txtSU3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU3.Location = New System.Drawing.Point(136, 20)
        Me.txtSU3.Name = "txtSU3"
        Me.txtSU3.Size = New System.Drawing.Size(64, 20)
        Me.txtSU3.TabIndex = 20
        Me.txtSU3.Text = ""
        Me.lblSU4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU4.Location = New System.Drawing.Point(8, 48)
        Me.lblSU4.Name = "lblSU4"
        Me.lblSU4.Size = New System.Drawing.Size(124, 16)
        Me.lblSU4.TabIndex = 19
        Me.lblSU4.Text = "4"
        Me.lblSU3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU3.Location = New System.Drawing.Point(8, 24)
        Me.lblSU3.Name = "lblSU3"
        Me.lblSU3.Size = New System.Drawing.Size(124, 16)
        Me.lblSU3.TabIndex = 18
        Me.lblSU3.Text = "3"
        Me.SetupFrame3.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame3.Controls.Add(Me.lblSU15)
        Me.SetupFrame3.Controls.Add(Me.lblSU14)
        Me.SetupFrame3.Controls.Add(Me.txtSU20)
        Me.SetupFrame3.Controls.Add(Me.lblSU13)
        Me.SetupFrame3.Controls.Add(Me.txtSU13)
        Me.SetupFrame3.Controls.Add(Me.lblSU20)
        Me.SetupFrame3.Controls.Add(Me.txtSU15)
        Me.SetupFrame3.Controls.Add(Me.txtSU14)
        Me.SetupFrame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_Setup.SetIndex(Me.SetupFrame3, CType(2, Short))
        Me.SetupFrame3.Location = New System.Drawing.Point(440, 48)
        Me.SetupFrame3.Name = "SetupFrame3"
        Me.SetupFrame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame3.Size = New System.Drawing.Size(208, 145)
        Me.SetupFrame3.TabIndex = 108
        Me.SetupFrame3.TabStop = False
        Me.SetupFrame3.Text = "Correction"
        Me.lblSU15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU15.Location = New System.Drawing.Point(8, 72)
        Me.lblSU15.Name = "lblSU15"
        Me.lblSU15.Size = New System.Drawing.Size(124, 16)
        Me.lblSU15.TabIndex = 19
        Me.lblSU15.Text = "15"
        Me.lblSU14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU14.Location = New System.Drawing.Point(8, 48)
        Me.lblSU14.Name = "lblSU14"
        Me.lblSU14.Size = New System.Drawing.Size(124, 16)
        Me.lblSU14.TabIndex = 18
        Me.lblSU14.Text = "14"
        Me.txtSU20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU20.Location = New System.Drawing.Point(136, 92)
        Me.txtSU20.Name = "txtSU20"
        Me.txtSU20.Size = New System.Drawing.Size(64, 20)
        Me.txtSU20.TabIndex = 16
        Me.txtSU20.Text = ""
        Me.lblSU13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU13.Location = New System.Drawing.Point(8, 24)
        Me.lblSU13.Name = "lblSU13"
        Me.lblSU13.Size = New System.Drawing.Size(124, 16)
        Me.lblSU13.TabIndex = 18
        Me.lblSU13.Text = "13"
        Me.txtSU13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU13.Location = New System.Drawing.Point(136, 20)
        Me.txtSU13.Name = "txtSU13"
        Me.txtSU13.Size = New System.Drawing.Size(64, 20)
        Me.txtSU13.TabIndex = 20
        Me.txtSU13.Text = ""
        Me.lblSU20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU20.Location = New System.Drawing.Point(8, 96)
        Me.lblSU20.Name = "lblSU20"
        Me.lblSU20.Size = New System.Drawing.Size(124, 16)
        Me.lblSU20.TabIndex = 14
        Me.lblSU20.Text = "20"
        Me.txtSU15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU15.Location = New System.Drawing.Point(136, 68)
        Me.txtSU15.Name = "txtSU15"
        Me.txtSU15.Size = New System.Drawing.Size(64, 20)
        Me.txtSU15.TabIndex = 21
        Me.txtSU15.Text = ""
        Me.txtSU14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU14.Location = New System.Drawing.Point(136, 44)
        Me.txtSU14.Name = "txtSU14"
        Me.txtSU14.Size = New System.Drawing.Size(64, 20)
        Me.txtSU14.TabIndex = 20
        Me.txtSU14.Text = ""
        Me.SetupFrame4.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame4.Controls.Add(Me.lblSU10)
        Me.SetupFrame4.Controls.Add(Me.Panel14)
        Me.SetupFrame4.Controls.Add(Me.txtSU12)
        Me.SetupFrame4.Controls.Add(Me.txtSU11)
        Me.SetupFrame4.Controls.Add(Me.lblSU12)
        Me.SetupFrame4.Controls.Add(Me.lblSU11)
        Me.SetupFrame4.Controls.Add(Me.txtSU17)
        Me.SetupFrame4.Controls.Add(Me.txtSU16)
        Me.SetupFrame4.Controls.Add(Me.lblSU17)
        Me.SetupFrame4.Controls.Add(Me.lblSU16)
        Me.SetupFrame4.Controls.Add(Me.txtSU21)
        Me.SetupFrame4.Controls.Add(Me.lblSU21)
        Me.SetupFrame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_Setup.SetIndex(Me.SetupFrame4, CType(3, Short))
        Me.SetupFrame4.Location = New System.Drawing.Point(8, 200)
        Me.SetupFrame4.Name = "SetupFrame4"
        Me.SetupFrame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame4.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame4.TabIndex = 109
        Me.SetupFrame4.TabStop = False
        Me.SetupFrame4.Text = "Spike"
        Me.lblSU10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU10.Location = New System.Drawing.Point(8, 24)
        Me.lblSU10.Name = "lblSU10"
        Me.lblSU10.Size = New System.Drawing.Size(104, 16)
        Me.lblSU10.TabIndex = 24
        Me.lblSU10.Text = "10"
        Me.Panel14.Controls.Add(Me.RadSUOff10)
        Me.Panel14.Controls.Add(Me.RadSUOn10)
        Me.Panel14.Location = New System.Drawing.Point(116, 20)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(88, 20)
        Me.Panel14.TabIndex = 23
        Me.RadSUOff10.Location = New System.Drawing.Point(48, 4)
        Me.RadSUOff10.Name = "RadSUOff10"
        Me.RadSUOff10.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff10.TabIndex = 3
        Me.RadSUOff10.Text = "Off"
        Me.RadSUOn10.Location = New System.Drawing.Point(4, 4)
        Me.RadSUOn10.Name = "RadSUOn10"
        Me.RadSUOn10.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn10.TabIndex = 2
        Me.RadSUOn10.Text = "On"
        Me.txtSU12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU12.Location = New System.Drawing.Point(136, 60)
        Me.txtSU12.Name = "txtSU12"
        Me.txtSU12.Size = New System.Drawing.Size(64, 20)
        Me.txtSU12.TabIndex = 21
        Me.txtSU12.Text = ""
        Me.txtSU11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU11.Location = New System.Drawing.Point(136, 40)
        Me.txtSU11.Name = "txtSU11"
        Me.txtSU11.Size = New System.Drawing.Size(64, 20)
        Me.txtSU11.TabIndex = 20
        Me.txtSU11.Text = ""
        Me.lblSU12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU12.Location = New System.Drawing.Point(8, 64)
        Me.lblSU12.Name = "lblSU12"
        Me.lblSU12.Size = New System.Drawing.Size(124, 16)
        Me.lblSU12.TabIndex = 19
        Me.lblSU12.Text = "12"
        Me.lblSU11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU11.Location = New System.Drawing.Point(8, 44)
        Me.lblSU11.Name = "lblSU11"
        Me.lblSU11.Size = New System.Drawing.Size(124, 16)
        Me.lblSU11.TabIndex = 18
        Me.lblSU11.Text = "11"
        Me.txtSU17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU17.Location = New System.Drawing.Point(136, 100)
        Me.txtSU17.Name = "txtSU17"
        Me.txtSU17.Size = New System.Drawing.Size(64, 20)
        Me.txtSU17.TabIndex = 21
        Me.txtSU17.Text = ""
        Me.txtSU16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU16.Location = New System.Drawing.Point(136, 80)
        Me.txtSU16.Name = "txtSU16"
        Me.txtSU16.Size = New System.Drawing.Size(64, 20)
        Me.txtSU16.TabIndex = 20
        Me.txtSU16.Text = ""
        Me.lblSU17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU17.Location = New System.Drawing.Point(8, 104)
        Me.lblSU17.Name = "lblSU17"
        Me.lblSU17.Size = New System.Drawing.Size(124, 16)
        Me.lblSU17.TabIndex = 19
        Me.lblSU17.Text = "17"
        Me.lblSU16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU16.Location = New System.Drawing.Point(8, 84)
        Me.lblSU16.Name = "lblSU16"
        Me.lblSU16.Size = New System.Drawing.Size(124, 16)
        Me.lblSU16.TabIndex = 18
        Me.lblSU16.Text = "16"
        Me.txtSU21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU21.Location = New System.Drawing.Point(136, 120)
        Me.txtSU21.Name = "txtSU21"
        Me.txtSU21.Size = New System.Drawing.Size(64, 20)
        Me.txtSU21.TabIndex = 20
        Me.txtSU21.Text = ""
        Me.lblSU21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU21.Location = New System.Drawing.Point(8, 124)
        Me.lblSU21.Name = "lblSU21"
        Me.lblSU21.Size = New System.Drawing.Size(124, 16)
        Me.lblSU21.TabIndex = 18
        Me.lblSU21.Text = "21"
        Me.SetupFrame5.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_Setup.SetIndex(Me.SetupFrame5, CType(4, Short))
        Me.SetupFrame5.Location = New System.Drawing.Point(224, 200)
        Me.SetupFrame5.Name = "SetupFrame5"
        Me.SetupFrame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame5.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame5.TabIndex = 110
        Me.SetupFrame5.TabStop = False
        Me.SetupFrame5.Text = "User Number"
        Me.SetupFrame6.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_Setup.SetIndex(Me.SetupFrame6, CType(5, Short))
        Me.SetupFrame6.Location = New System.Drawing.Point(440, 200)
        Me.SetupFrame6.Name = "SetupFrame6"
        Me.SetupFrame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame6.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame6.TabIndex = 111
        Me.SetupFrame6.TabStop = False
        Me.SetupFrame6.Text = "Sample and Group ID"
        Me.SetupFrame9.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame9.Location = New System.Drawing.Point(440, 352)
        Me.SetupFrame9.Name = "SetupFrame9"
        Me.SetupFrame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame9.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame9.TabIndex = 128
        Me.SetupFrame9.TabStop = False
        Me.SetupFrame9.Text = "Calorimter Number"
        Me.SetupFrame10.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame10.Location = New System.Drawing.Point(8, 48)
        Me.SetupFrame10.Name = "SetupFrame10"
        Me.SetupFrame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame10.Size = New System.Drawing.Size(208, 145)
        Me.SetupFrame10.TabIndex = 119
        Me.SetupFrame10.TabStop = False
        Me.SetupFrame10.Text = "Fire Voltage"
        Me.SetupFrame11.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame11.Controls.Add(Me.txtSU29)
        Me.SetupFrame11.Controls.Add(Me.txtSU27)
        Me.SetupFrame11.Controls.Add(Me.txtSU28)
        Me.SetupFrame11.Controls.Add(Me.txtSU26)
        Me.SetupFrame11.Controls.Add(Me.txtSU24)
        Me.SetupFrame11.Controls.Add(Me.txtSU22)
        Me.SetupFrame11.Controls.Add(Me.txtSU25)
        Me.SetupFrame11.Controls.Add(Me.txtSU23)
        Me.SetupFrame11.Controls.Add(Me.lblSU22)
        Me.SetupFrame11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame11.Location = New System.Drawing.Point(224, 48)
        Me.SetupFrame11.Name = "SetupFrame11"
        Me.SetupFrame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame11.Size = New System.Drawing.Size(208, 145)
        Me.SetupFrame11.TabIndex = 120
        Me.SetupFrame11.TabStop = False
        Me.SetupFrame11.Text = "Disallowed Bombs"
        Me.txtSU29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU29.Location = New System.Drawing.Point(136, 116)
        Me.txtSU29.Name = "txtSU29"
        Me.txtSU29.Size = New System.Drawing.Size(64, 20)
        Me.txtSU29.TabIndex = 27
        Me.txtSU29.Text = ""
        Me.txtSU27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU27.Location = New System.Drawing.Point(136, 92)
        Me.txtSU27.Name = "txtSU27"
        Me.txtSU27.Size = New System.Drawing.Size(64, 20)
        Me.txtSU27.TabIndex = 26
        Me.txtSU27.Text = ""
        Me.txtSU28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU28.Location = New System.Drawing.Point(28, 116)
        Me.txtSU28.Name = "txtSU28"
        Me.txtSU28.Size = New System.Drawing.Size(64, 20)
        Me.txtSU28.TabIndex = 25
        Me.txtSU28.Text = ""
        Me.txtSU26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU26.Location = New System.Drawing.Point(28, 92)
        Me.txtSU26.Name = "txtSU26"
        Me.txtSU26.Size = New System.Drawing.Size(64, 20)
        Me.txtSU26.TabIndex = 24
        Me.txtSU26.Text = ""
        Me.txtSU24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU24.Location = New System.Drawing.Point(28, 68)
        Me.txtSU24.Name = "txtSU24"
        Me.txtSU24.Size = New System.Drawing.Size(64, 20)
        Me.txtSU24.TabIndex = 23
        Me.txtSU24.Text = ""
        Me.txtSU22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU22.Location = New System.Drawing.Point(28, 44)
        Me.txtSU22.Name = "txtSU22"
        Me.txtSU22.Size = New System.Drawing.Size(64, 20)
        Me.txtSU22.TabIndex = 22
        Me.txtSU22.Text = ""
        Me.txtSU25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU25.Location = New System.Drawing.Point(136, 68)
        Me.txtSU25.Name = "txtSU25"
        Me.txtSU25.Size = New System.Drawing.Size(64, 20)
        Me.txtSU25.TabIndex = 21
        Me.txtSU25.Text = ""
        Me.txtSU23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU23.Location = New System.Drawing.Point(136, 44)
        Me.txtSU23.Name = "txtSU23"
        Me.txtSU23.Size = New System.Drawing.Size(64, 20)
        Me.txtSU23.TabIndex = 20
        Me.txtSU23.Text = ""
        Me.lblSU22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU22.Location = New System.Drawing.Point(8, 20)
        Me.lblSU22.Name = "lblSU22"
        Me.lblSU22.Size = New System.Drawing.Size(124, 16)
        Me.lblSU22.TabIndex = 18
        Me.lblSU22.Text = "22"
        Me.SetupFrame12.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame12.Controls.Add(Me.Label25)
        Me.SetupFrame12.Controls.Add(Me.Label24)
        Me.SetupFrame12.Controls.Add(Me.txtSU33)
        Me.SetupFrame12.Controls.Add(Me.txtSU32)
        Me.SetupFrame12.Controls.Add(Me.Label13)
        Me.SetupFrame12.Controls.Add(Me.txtSU31)
        Me.SetupFrame12.Controls.Add(Me.txtSU30)
        Me.SetupFrame12.Controls.Add(Me.lblSU30)
        Me.SetupFrame12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame12.Location = New System.Drawing.Point(440, 48)
        Me.SetupFrame12.Name = "SetupFrame12"
        Me.SetupFrame12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame12.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame12.TabIndex = 121
        Me.SetupFrame12.TabStop = False
        Me.SetupFrame12.Text = "IP Address"
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(104, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(8, 16)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "."
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(152, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 16)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "."
        Me.txtSU33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU33.Location = New System.Drawing.Point(164, 68)
        Me.txtSU33.Name = "txtSU33"
        Me.txtSU33.Size = New System.Drawing.Size(36, 20)
        Me.txtSU33.TabIndex = 24
        Me.txtSU33.Text = ""
        Me.txtSU32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU32.Location = New System.Drawing.Point(112, 68)
        Me.txtSU32.Name = "txtSU32"
        Me.txtSU32.Size = New System.Drawing.Size(36, 20)
        Me.txtSU32.TabIndex = 23
        Me.txtSU32.Text = ""
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(52, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 16)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "."
        Me.txtSU31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU31.Location = New System.Drawing.Point(64, 68)
        Me.txtSU31.Name = "txtSU31"
        Me.txtSU31.Size = New System.Drawing.Size(36, 20)
        Me.txtSU31.TabIndex = 21
        Me.txtSU31.Text = ""
        Me.txtSU30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU30.Location = New System.Drawing.Point(12, 68)
        Me.txtSU30.Name = "txtSU30"
        Me.txtSU30.Size = New System.Drawing.Size(36, 20)
        Me.txtSU30.TabIndex = 20
        Me.txtSU30.Text = ""
        Me.lblSU30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU30.Location = New System.Drawing.Point(8, 20)
        Me.lblSU30.Name = "lblSU30"
        Me.lblSU30.Size = New System.Drawing.Size(124, 16)
        Me.lblSU30.TabIndex = 18
        Me.lblSU30.Text = "30"
        Me._CP_Options_1.BackColor = System.Drawing.SystemColors.Control
        Me._CP_Options_1.Controls.Add(Me.cmdGetData)
        Me._CP_Options_1.Controls.Add(Me.lblDLCNT)
        Me._CP_Options_1.Controls.Add(Me.lblDLDis)
        Me._CP_Options_1.Controls.Add(Me.Label3)
        Me._CP_Options_1.Controls.Add(Me.lblMemCNT)
        Me._CP_Options_1.Controls.Add(Me.lbldownload)
        Me._CP_Options_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CP_Options_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CP_Options.SetIndex(Me._CP_Options_1, CType(1, Short))
        Me._CP_Options_1.Location = New System.Drawing.Point(8, 24)
        Me._CP_Options_1.Name = "_CP_Options_1"
        Me._CP_Options_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CP_Options_1.Size = New System.Drawing.Size(385, 425)
        Me._CP_Options_1.TabIndex = 21
        Me._CP_Options_1.TabStop = False
        Me._CP_Options_1.Text = "Calo X"
        Me.cmdGetData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetData.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetData.Location = New System.Drawing.Point(16, 40)
        Me.cmdGetData.Name = "cmdGetData"
        Me.cmdGetData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetData.Size = New System.Drawing.Size(97, 33)
        Me.cmdGetData.TabIndex = 22
        Me.cmdGetData.Text = "Download Data"
        Me.lblDLCNT.BackColor = System.Drawing.SystemColors.Control
        Me.lblDLCNT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDLCNT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDLCNT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDLCNT.Location = New System.Drawing.Point(248, 56)
        Me.lblDLCNT.Name = "lblDLCNT"
        Me.lblDLCNT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDLCNT.Size = New System.Drawing.Size(33, 17)
        Me.lblDLCNT.TabIndex = 27
        Me.lblDLCNT.Text = "Label4"
        Me.lblDLCNT.Visible = False
        Me.lblDLDis.BackColor = System.Drawing.SystemColors.Control
        Me.lblDLDis.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDLDis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDLDis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDLDis.Location = New System.Drawing.Point(136, 56)
        Me.lblDLDis.Name = "lblDLDis"
        Me.lblDLDis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDLDis.Size = New System.Drawing.Size(105, 17)
        Me.lblDLDis.TabIndex = 26
        Me.lblDLDis.Text = "Downloading Record"
        Me.lblDLDis.Visible = False
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(136, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(97, 17)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Records in Memory"
        Me.lblMemCNT.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemCNT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemCNT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemCNT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemCNT.Location = New System.Drawing.Point(232, 40)
        Me.lblMemCNT.Name = "lblMemCNT"
        Me.lblMemCNT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemCNT.Size = New System.Drawing.Size(41, 17)
        Me.lblMemCNT.TabIndex = 24
        Me.lbldownload.BackColor = System.Drawing.SystemColors.Window
        Me.lbldownload.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbldownload.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldownload.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbldownload.Location = New System.Drawing.Point(16, 88)
        Me.lbldownload.Name = "lbldownload"
        Me.lbldownload.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbldownload.Size = New System.Drawing.Size(193, 257)
        Me.lbldownload.TabIndex = 23
        Me.lbldownload.Text = "Label2"
        Me._Frame_Cal_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._Frame_Cal_6.Controls.Add(Me._PicCal_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblCalNum_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblTextCal_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblPCHost_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblText1_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblText2_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblText3_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblCalRecords_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblCalVesselNum_6)
        Me._Frame_Cal_6.Controls.Add(Me._lblCalStatus_6)
        Me._Frame_Cal_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame_Cal_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Cal.SetIndex(Me._Frame_Cal_6, CType(6, Short))
        Me._Frame_Cal_6.Location = New System.Drawing.Point(8, 224)
        Me._Frame_Cal_6.Name = "_Frame_Cal_6"
        Me._Frame_Cal_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_Cal_6.Size = New System.Drawing.Size(305, 67)
        Me._Frame_Cal_6.TabIndex = 95
        Me._Frame_Cal_6.TabStop = False
        Me._PicCal_6.BackColor = System.Drawing.SystemColors.Control
        Me._PicCal_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PicCal_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._PicCal_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PicCal_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PicCal_6.Image = CType(resources.GetObject("_PicCal_6.Image"), System.Drawing.Image)
        Me.PicCal.SetIndex(Me._PicCal_6, CType(6, Short))
        Me._PicCal_6.Location = New System.Drawing.Point(64, 8)
        Me._PicCal_6.Name = "_PicCal_6"
        Me._PicCal_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PicCal_6.Size = New System.Drawing.Size(60, 53)
        Me._PicCal_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._PicCal_6.TabIndex = 96
        Me._PicCal_6.TabStop = False
        Me._lblCalNum_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalNum_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalNum_6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalNum_6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblCalNum.SetIndex(Me._lblCalNum_6, CType(6, Short))
        Me._lblCalNum_6.Location = New System.Drawing.Point(40, 24)
        Me._lblCalNum_6.Name = "_lblCalNum_6"
        Me._lblCalNum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalNum_6.Size = New System.Drawing.Size(25, 25)
        Me._lblCalNum_6.TabIndex = 105
        Me._lblCalNum_6.Text = "3"
        Me._lblTextCal_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblTextCal_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTextCal_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblTextCal_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTextCal.SetIndex(Me._lblTextCal_6, CType(6, Short))
        Me._lblTextCal_6.Location = New System.Drawing.Point(8, 8)
        Me._lblTextCal_6.Name = "_lblTextCal_6"
        Me._lblTextCal_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTextCal_6.Size = New System.Drawing.Size(49, 17)
        Me._lblTextCal_6.TabIndex = 104
        Me._lblTextCal_6.Text = "CAL2K No."
        Me._lblPCHost_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblPCHost_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPCHost_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPCHost_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPCHost.SetIndex(Me._lblPCHost_6, CType(6, Short))
        Me._lblPCHost_6.Location = New System.Drawing.Point(8, 48)
        Me._lblPCHost_6.Name = "_lblPCHost_6"
        Me._lblPCHost_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPCHost_6.Size = New System.Drawing.Size(49, 17)
        Me._lblPCHost_6.TabIndex = 103
        Me._lblPCHost_6.Text = "PC Host"
        Me._lblPCHost_6.Visible = False
        Me._lblText1_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblText1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText1.SetIndex(Me._lblText1_6, CType(6, Short))
        Me._lblText1_6.Location = New System.Drawing.Point(136, 8)
        Me._lblText1_6.Name = "_lblText1_6"
        Me._lblText1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText1_6.Size = New System.Drawing.Size(97, 17)
        Me._lblText1_6.TabIndex = 102
        Me._lblText1_6.Text = "Number of Records:"
        Me._lblText2_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblText2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText2_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText2.SetIndex(Me._lblText2_6, CType(6, Short))
        Me._lblText2_6.Location = New System.Drawing.Point(136, 24)
        Me._lblText2_6.Name = "_lblText2_6"
        Me._lblText2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText2_6.Size = New System.Drawing.Size(113, 17)
        Me._lblText2_6.TabIndex = 101
        Me._lblText2_6.Text = "Vessel number in CAL2K:"
        Me._lblText3_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblText3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText3_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText3.SetIndex(Me._lblText3_6, CType(6, Short))
        Me._lblText3_6.Location = New System.Drawing.Point(136, 40)
        Me._lblText3_6.Name = "_lblText3_6"
        Me._lblText3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText3_6.Size = New System.Drawing.Size(81, 17)
        Me._lblText3_6.TabIndex = 100
        Me._lblText3_6.Text = "Status of CAL2K:"
        Me._lblCalRecords_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalRecords_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalRecords_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalRecords_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalRecords.SetIndex(Me._lblCalRecords_6, CType(6, Short))
        Me._lblCalRecords_6.Location = New System.Drawing.Point(232, 8)
        Me._lblCalRecords_6.Name = "_lblCalRecords_6"
        Me._lblCalRecords_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalRecords_6.Size = New System.Drawing.Size(49, 17)
        Me._lblCalRecords_6.TabIndex = 99
        Me._lblCalRecords_6.Text = "Label8"
        Me._lblCalVesselNum_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalVesselNum_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalVesselNum_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalVesselNum_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalVesselNum.SetIndex(Me._lblCalVesselNum_6, CType(6, Short))
        Me._lblCalVesselNum_6.Location = New System.Drawing.Point(256, 24)
        Me._lblCalVesselNum_6.Name = "_lblCalVesselNum_6"
        Me._lblCalVesselNum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalVesselNum_6.Size = New System.Drawing.Size(41, 17)
        Me._lblCalVesselNum_6.TabIndex = 98
        Me._lblCalVesselNum_6.Text = "Label8"
        Me._lblCalStatus_6.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalStatus_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalStatus_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalStatus_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalStatus.SetIndex(Me._lblCalStatus_6, CType(6, Short))
        Me._lblCalStatus_6.Location = New System.Drawing.Point(216, 40)
        Me._lblCalStatus_6.Name = "_lblCalStatus_6"
        Me._lblCalStatus_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalStatus_6.Size = New System.Drawing.Size(81, 17)
        Me._lblCalStatus_6.TabIndex = 97
        Me._lblCalStatus_6.Text = "Label8"
        Me._Frame_Cal_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._Frame_Cal_5.Controls.Add(Me._PicCal_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblCalNum_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblTextCal_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblPCHost_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblText1_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblText2_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblText3_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblCalRecords_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblCalVesselNum_5)
        Me._Frame_Cal_5.Controls.Add(Me._lblCalStatus_5)
        Me._Frame_Cal_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame_Cal_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Cal.SetIndex(Me._Frame_Cal_5, CType(5, Short))
        Me._Frame_Cal_5.Location = New System.Drawing.Point(336, 152)
        Me._Frame_Cal_5.Name = "_Frame_Cal_5"
        Me._Frame_Cal_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_Cal_5.Size = New System.Drawing.Size(305, 67)
        Me._Frame_Cal_5.TabIndex = 84
        Me._Frame_Cal_5.TabStop = False
        Me._PicCal_5.BackColor = System.Drawing.SystemColors.Control
        Me._PicCal_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PicCal_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._PicCal_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PicCal_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PicCal_5.Image = CType(resources.GetObject("_PicCal_5.Image"), System.Drawing.Image)
        Me.PicCal.SetIndex(Me._PicCal_5, CType(5, Short))
        Me._PicCal_5.Location = New System.Drawing.Point(64, 8)
        Me._PicCal_5.Name = "_PicCal_5"
        Me._PicCal_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PicCal_5.Size = New System.Drawing.Size(60, 53)
        Me._PicCal_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._PicCal_5.TabIndex = 85
        Me._PicCal_5.TabStop = False
        Me._lblCalNum_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalNum_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalNum_5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalNum_5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblCalNum.SetIndex(Me._lblCalNum_5, CType(5, Short))
        Me._lblCalNum_5.Location = New System.Drawing.Point(40, 24)
        Me._lblCalNum_5.Name = "_lblCalNum_5"
        Me._lblCalNum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalNum_5.Size = New System.Drawing.Size(25, 25)
        Me._lblCalNum_5.TabIndex = 94
        Me._lblCalNum_5.Text = "3"
        Me._lblTextCal_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblTextCal_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTextCal_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblTextCal_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTextCal.SetIndex(Me._lblTextCal_5, CType(5, Short))
        Me._lblTextCal_5.Location = New System.Drawing.Point(8, 8)
        Me._lblTextCal_5.Name = "_lblTextCal_5"
        Me._lblTextCal_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTextCal_5.Size = New System.Drawing.Size(49, 17)
        Me._lblTextCal_5.TabIndex = 93
        Me._lblTextCal_5.Text = "CAL2K No."
        Me._lblPCHost_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblPCHost_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPCHost_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPCHost_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPCHost.SetIndex(Me._lblPCHost_5, CType(5, Short))
        Me._lblPCHost_5.Location = New System.Drawing.Point(8, 48)
        Me._lblPCHost_5.Name = "_lblPCHost_5"
        Me._lblPCHost_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPCHost_5.Size = New System.Drawing.Size(49, 17)
        Me._lblPCHost_5.TabIndex = 92
        Me._lblPCHost_5.Text = "PC Host"
        Me._lblPCHost_5.Visible = False
        Me._lblText1_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblText1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText1.SetIndex(Me._lblText1_5, CType(5, Short))
        Me._lblText1_5.Location = New System.Drawing.Point(136, 8)
        Me._lblText1_5.Name = "_lblText1_5"
        Me._lblText1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText1_5.Size = New System.Drawing.Size(97, 17)
        Me._lblText1_5.TabIndex = 91
        Me._lblText1_5.Text = "Number of Records:"
        Me._lblText2_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblText2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText2_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText2.SetIndex(Me._lblText2_5, CType(5, Short))
        Me._lblText2_5.Location = New System.Drawing.Point(136, 24)
        Me._lblText2_5.Name = "_lblText2_5"
        Me._lblText2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText2_5.Size = New System.Drawing.Size(113, 17)
        Me._lblText2_5.TabIndex = 90
        Me._lblText2_5.Text = "Vessel number in CAL2K:"
        Me._lblText3_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblText3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText3_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText3.SetIndex(Me._lblText3_5, CType(5, Short))
        Me._lblText3_5.Location = New System.Drawing.Point(136, 40)
        Me._lblText3_5.Name = "_lblText3_5"
        Me._lblText3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText3_5.Size = New System.Drawing.Size(81, 17)
        Me._lblText3_5.TabIndex = 89
        Me._lblText3_5.Text = "Status of CAL2K:"
        Me._lblCalRecords_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalRecords_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalRecords_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalRecords_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalRecords.SetIndex(Me._lblCalRecords_5, CType(5, Short))
        Me._lblCalRecords_5.Location = New System.Drawing.Point(232, 8)
        Me._lblCalRecords_5.Name = "_lblCalRecords_5"
        Me._lblCalRecords_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalRecords_5.Size = New System.Drawing.Size(49, 17)
        Me._lblCalRecords_5.TabIndex = 88
        Me._lblCalRecords_5.Text = "Label8"
        Me._lblCalVesselNum_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalVesselNum_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalVesselNum_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalVesselNum_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalVesselNum.SetIndex(Me._lblCalVesselNum_5, CType(5, Short))
        Me._lblCalVesselNum_5.Location = New System.Drawing.Point(256, 24)
        Me._lblCalVesselNum_5.Name = "_lblCalVesselNum_5"
        Me._lblCalVesselNum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalVesselNum_5.Size = New System.Drawing.Size(41, 17)
        Me._lblCalVesselNum_5.TabIndex = 87
        Me._lblCalVesselNum_5.Text = "Label8"
        Me._lblCalStatus_5.BackColor = System.Drawing.SystemColors.HighlightText
        Me._lblCalStatus_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCalStatus_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCalStatus_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalStatus.SetIndex(Me._lblCalStatus_5, CType(5, Short))
        Me._lblCalStatus_5.Location = New System.Drawing.Point(216, 40)
        Me._lblCalStatus_5.Name = "_lblCalStatus_5"
        Me._lblCalStatus_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCalStatus_5.Size = New System.Drawing.Size(81, 17)
        Me._lblCalStatus_5.TabIndex = 86
        Me._lblCalStatus_5.Text = "Label8"
        Me._Frame_Cal_4.BackColor = System.Drawing.SystemColors.HighlightText
        Me._Frame_Cal_4.Controls.Add(Me._PicCal_4)
        Me._Frame_Cal_4.Controls.Add(Me._lblCalNum_4)
        Me._Frame_Cal_4.Controls.Add(Me._lblTextCal_4)
        Me._Frame_Cal_4.Controls.Add(Me._lblPCHost_4)
        Me._Frame_Cal_4.Controls.Add(Me._lblText1_4)
        Me._Frame_Cal_4.Controls.Add(Me._lblText2_4)
        Me._Frame_Cal_4.Controls.Add(Me._lblText3_4)
        Me._Frame_Cal_4.Controls.Add(Me._lblCalRecords_4)
    End Sub
End Class
