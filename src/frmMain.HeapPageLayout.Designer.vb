Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.RadSUOff113.Text = "Off"
        Me.RadSUOn113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn113.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn113.Name = "RadSUOn113"
        Me.RadSUOn113.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn113.TabIndex = 2
        Me.RadSUOn113.Text = "On"
        Me.lblSU114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU114.Location = New System.Drawing.Point(8, 112)
        Me.lblSU114.Name = "lblSU114"
        Me.lblSU114.Size = New System.Drawing.Size(104, 12)
        Me.lblSU114.TabIndex = 38
        Me.lblSU114.Text = "114"
        Me.Panel26.Controls.Add(Me.RadSUOff114)
        Me.Panel26.Controls.Add(Me.RadSUOn114)
        Me.Panel26.Location = New System.Drawing.Point(116, 112)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(88, 12)
        Me.Panel26.TabIndex = 37
        Me.RadSUOff114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff114.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff114.Name = "RadSUOff114"
        Me.RadSUOff114.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff114.TabIndex = 3
        Me.RadSUOff114.Text = "Off"
        Me.RadSUOn114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn114.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn114.Name = "RadSUOn114"
        Me.RadSUOn114.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn114.TabIndex = 2
        Me.RadSUOn114.Text = "On"
        Me.lblSU115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU115.Location = New System.Drawing.Point(8, 128)
        Me.lblSU115.Name = "lblSU115"
        Me.lblSU115.Size = New System.Drawing.Size(104, 12)
        Me.lblSU115.TabIndex = 36
        Me.lblSU115.Text = "115"
        Me.Panel27.Controls.Add(Me.RadSUOff115)
        Me.Panel27.Controls.Add(Me.RadSUOn115)
        Me.Panel27.Location = New System.Drawing.Point(116, 128)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(88, 12)
        Me.Panel27.TabIndex = 35
        Me.RadSUOff115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff115.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff115.Name = "RadSUOff115"
        Me.RadSUOff115.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff115.TabIndex = 3
        Me.RadSUOff115.Text = "Off"
        Me.RadSUOn115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn115.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn115.Name = "RadSUOn115"
        Me.RadSUOn115.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn115.TabIndex = 2
        Me.RadSUOn115.Text = "On"
        Me.lblSU111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU111.Location = New System.Drawing.Point(8, 64)
        Me.lblSU111.Name = "lblSU111"
        Me.lblSU111.Size = New System.Drawing.Size(104, 12)
        Me.lblSU111.TabIndex = 34
        Me.lblSU111.Text = "111"
        Me.Panel28.Controls.Add(Me.RadSUOff111)
        Me.Panel28.Controls.Add(Me.RadSUOn111)
        Me.Panel28.Location = New System.Drawing.Point(116, 64)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(88, 12)
        Me.Panel28.TabIndex = 33
        Me.RadSUOff111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff111.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff111.Name = "RadSUOff111"
        Me.RadSUOff111.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff111.TabIndex = 3
        Me.RadSUOff111.Text = "Off"
        Me.RadSUOn111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn111.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn111.Name = "RadSUOn111"
        Me.RadSUOn111.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn111.TabIndex = 2
        Me.RadSUOn111.Text = "On"
        Me.lblSU110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU110.Location = New System.Drawing.Point(8, 48)
        Me.lblSU110.Name = "lblSU110"
        Me.lblSU110.Size = New System.Drawing.Size(104, 12)
        Me.lblSU110.TabIndex = 32
        Me.lblSU110.Text = "110"
        Me.Panel29.Controls.Add(Me.RadSUOff110)
        Me.Panel29.Controls.Add(Me.RadSUOn110)
        Me.Panel29.Location = New System.Drawing.Point(116, 48)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(88, 12)
        Me.Panel29.TabIndex = 31
        Me.RadSUOff110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff110.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff110.Name = "RadSUOff110"
        Me.RadSUOff110.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff110.TabIndex = 3
        Me.RadSUOff110.Text = "Off"
        Me.RadSUOn110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn110.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn110.Name = "RadSUOn110"
        Me.RadSUOn110.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn110.TabIndex = 2
        Me.RadSUOn110.Text = "On"
        Me.lblSU109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU109.Location = New System.Drawing.Point(8, 32)
        Me.lblSU109.Name = "lblSU109"
        Me.lblSU109.Size = New System.Drawing.Size(104, 12)
        Me.lblSU109.TabIndex = 30
        Me.lblSU109.Text = "109"
        Me.Panel30.Controls.Add(Me.RadSUOff109)
        Me.Panel30.Controls.Add(Me.RadSUOn109)
        Me.Panel30.Location = New System.Drawing.Point(116, 32)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(88, 12)
        Me.Panel30.TabIndex = 29
        Me.RadSUOff109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff109.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff109.Name = "RadSUOff109"
        Me.RadSUOff109.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff109.TabIndex = 3
        Me.RadSUOff109.Text = "Off"
        Me.RadSUOn109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn109.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn109.Name = "RadSUOn109"
        Me.RadSUOn109.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn109.TabIndex = 2
        Me.RadSUOn109.Text = "On"
        Me.lblSU108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU108.Location = New System.Drawing.Point(8, 16)
        Me.lblSU108.Name = "lblSU108"
        Me.lblSU108.Size = New System.Drawing.Size(104, 12)
        Me.lblSU108.TabIndex = 28
        Me.lblSU108.Text = "108"
        Me.Panel31.Controls.Add(Me.RadSUOff108)
        Me.Panel31.Controls.Add(Me.RadSUOn108)
        Me.Panel31.Location = New System.Drawing.Point(116, 16)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(88, 12)
        Me.Panel31.TabIndex = 27
        Me.RadSUOff108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff108.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff108.Name = "RadSUOff108"
        Me.RadSUOff108.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff108.TabIndex = 3
        Me.RadSUOff108.Text = "Off"
        Me.RadSUOn108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn108.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn108.Name = "RadSUOn108"
        Me.RadSUOn108.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn108.TabIndex = 2
        Me.RadSUOn108.Text = "On"
        Me.SetupFrame24.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame24.Controls.Add(Me.txtSU122)
        Me.SetupFrame24.Controls.Add(Me.txtSU121)
        Me.SetupFrame24.Controls.Add(Me.lblSU122)
        Me.SetupFrame24.Controls.Add(Me.lblSU121)
        Me.SetupFrame24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame24.Location = New System.Drawing.Point(224, 200)
        Me.SetupFrame24.Name = "SetupFrame24"
        Me.SetupFrame24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame24.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame24.TabIndex = 111
        Me.SetupFrame24.TabStop = False
        Me.SetupFrame24.Text = "Status and Firing Count"
        Me.txtSU122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU122.Location = New System.Drawing.Point(136, 80)
        Me.txtSU122.Name = "txtSU122"
        Me.txtSU122.Size = New System.Drawing.Size(64, 20)
        Me.txtSU122.TabIndex = 21
        Me.txtSU122.Text = "122"
        Me.txtSU121.Enabled = False
        Me.txtSU121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU121.Location = New System.Drawing.Point(32, 52)
        Me.txtSU121.Name = "txtSU121"
        Me.txtSU121.Size = New System.Drawing.Size(164, 20)
        Me.txtSU121.TabIndex = 20
        Me.txtSU121.Text = "121"
        Me.lblSU122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU122.Location = New System.Drawing.Point(8, 84)
        Me.lblSU122.Name = "lblSU122"
        Me.lblSU122.Size = New System.Drawing.Size(124, 16)
        Me.lblSU122.TabIndex = 19
        Me.lblSU122.Text = "122"
        Me.lblSU121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU121.Location = New System.Drawing.Point(8, 28)
        Me.lblSU121.Name = "lblSU121"
        Me.lblSU121.Size = New System.Drawing.Size(124, 16)
        Me.lblSU121.TabIndex = 18
        Me.lblSU121.Text = "121"
        Me.SetupFrame23.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame23.Controls.Add(Me.txtSU120)
        Me.SetupFrame23.Controls.Add(Me.lblSU120)
        Me.SetupFrame23.Controls.Add(Me.txtSU119)
        Me.SetupFrame23.Controls.Add(Me.lblSU119)
        Me.SetupFrame23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame23.Location = New System.Drawing.Point(8, 200)
        Me.SetupFrame23.Name = "SetupFrame23"
        Me.SetupFrame23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame23.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame23.TabIndex = 123
        Me.SetupFrame23.TabStop = False
        Me.SetupFrame23.Text = "Manufacturing"
        Me.txtSU120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU120.Location = New System.Drawing.Point(44, 108)
        Me.txtSU120.Name = "txtSU120"
        Me.txtSU120.Size = New System.Drawing.Size(156, 20)
        Me.txtSU120.TabIndex = 24
        Me.txtSU120.Text = "120"
        Me.lblSU120.BackColor = System.Drawing.SystemColors.Window
        Me.lblSU120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSU120.Location = New System.Drawing.Point(8, 84)
        Me.lblSU120.Name = "lblSU120"
        Me.lblSU120.Size = New System.Drawing.Size(124, 16)
        Me.lblSU120.TabIndex = 23
        Me.lblSU120.Text = "120"
        Me.txtSU119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU119.Location = New System.Drawing.Point(44, 52)
        Me.txtSU119.Name = "txtSU119"
        Me.txtSU119.Size = New System.Drawing.Size(156, 20)
        Me.txtSU119.TabIndex = 22
        Me.txtSU119.Text = "119"
        Me.lblSU119.BackColor = System.Drawing.SystemColors.Window
        Me.lblSU119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSU119.Location = New System.Drawing.Point(8, 28)
        Me.lblSU119.Name = "lblSU119"
        Me.lblSU119.Size = New System.Drawing.Size(124, 16)
        Me.lblSU119.TabIndex = 21
        Me.lblSU119.Text = "119"
        Me.Frame_M4.BackColor = System.Drawing.SystemColors.Window
        Me.Frame_M4.Controls.Add(Me.GroupBox1)
        Me.Frame_M4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_M4.Location = New System.Drawing.Point(592, 272)
        Me.Frame_M4.Name = "Frame_M4"
        Me.Frame_M4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_M4.Size = New System.Drawing.Size(136, 32)
        Me.Frame_M4.TabIndex = 32
        Me.Frame_M4.TabStop = False
        Me.Frame_M4.Tag = "Heap_Management"
        Me.Frame_M4.Text = "Heap Management"
        Me.GroupBox1.Controls.Add(Me.btnHeapDelete)
        Me.GroupBox1.Controls.Add(Me.btnHeapUpload)
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 440)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "Heap_management"
        Me.btnHeapDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnHeapDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnHeapDelete.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHeapDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHeapDelete.Location = New System.Drawing.Point(328, 128)
        Me.btnHeapDelete.Name = "btnHeapDelete"
        Me.btnHeapDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnHeapDelete.Size = New System.Drawing.Size(168, 24)
        Me.btnHeapDelete.TabIndex = 35
        Me.btnHeapDelete.Tag = "Delete_Items_from_Heap"
        Me.btnHeapDelete.Text = "Delete items from the Heap"
        Me.btnHeapUpload.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnHeapUpload.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnHeapUpload.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHeapUpload.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHeapUpload.Location = New System.Drawing.Point(328, 32)
        Me.btnHeapUpload.Name = "btnHeapUpload"
        Me.btnHeapUpload.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnHeapUpload.Size = New System.Drawing.Size(168, 24)
        Me.btnHeapUpload.TabIndex = 33
        Me.btnHeapUpload.Tag = "Upload_Heap"
        Me.btnHeapUpload.Text = "Display Uploaded Data"
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(8, 16)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(296, 384)
        Me.ListView1.TabIndex = 31
        Me.ListView1.Tag = "Heap_management"
        Me.btnSelect7.AccessibleDescription = ""
        Me.btnSelect7.AccessibleName = ""
        Me.btnSelect7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSelect7.ContextMenu = Me.ContextHelp
        Me.btnSelect7.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSelect7.Location = New System.Drawing.Point(488, 8)
        Me.btnSelect7.Name = "btnSelect7"
        Me.btnSelect7.Size = New System.Drawing.Size(56, 24)
        Me.btnSelect7.TabIndex = 31
        Me.btnSelect7.Text = "Button1"
        Me.Comm_Wait_RX.Interval = 110
        Me.Frame_M5.Controls.Add(Me.btnCaliLoadF)
        Me.Frame_M5.Controls.Add(Me.lblCaliInMin)
        Me.Frame_M5.Controls.Add(Me.lblCaliFinalTime)
        Me.Frame_M5.Controls.Add(Me.panCaliSaveOpt)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultText4)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultAns4)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultText3)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultAns3)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultText2)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultAns2)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultText1)
        Me.Frame_M5.Controls.Add(Me.lblCaliResultAns1)
        Me.Frame_M5.Controls.Add(Me.Trackminutes)
        Me.Frame_M5.Controls.Add(Me.Panel35)
        Me.Frame_M5.Controls.Add(Me.btnCaliLoad)
        Me.Frame_M5.Controls.Add(Me.chkCali9)
        Me.Frame_M5.Controls.Add(Me.panCali80)
        Me.Frame_M5.Controls.Add(Me.panCali70)
        Me.Frame_M5.Controls.Add(Me.panCali60)
        Me.Frame_M5.Controls.Add(Me.panCali50)
        Me.Frame_M5.Controls.Add(Me.panCali40)
        Me.Frame_M5.Controls.Add(Me.panCali30)
        Me.Frame_M5.Controls.Add(Me.panCali20)
        Me.Frame_M5.Controls.Add(Me.panCali10)
        Me.Frame_M5.Controls.Add(Me.chkCali8)
        Me.Frame_M5.Controls.Add(Me.panCali79)
        Me.Frame_M5.Controls.Add(Me.panCali69)
        Me.Frame_M5.Controls.Add(Me.panCali59)
        Me.Frame_M5.Controls.Add(Me.panCali49)
        Me.Frame_M5.Controls.Add(Me.panCali39)
        Me.Frame_M5.Controls.Add(Me.panCali29)
        Me.Frame_M5.Controls.Add(Me.panCali19)
        Me.Frame_M5.Controls.Add(Me.panCali9)
        Me.Frame_M5.Controls.Add(Me.chkCali7)
        Me.Frame_M5.Controls.Add(Me.panCali78)
        Me.Frame_M5.Controls.Add(Me.panCali68)
        Me.Frame_M5.Controls.Add(Me.panCali58)
        Me.Frame_M5.Controls.Add(Me.panCali48)
        Me.Frame_M5.Controls.Add(Me.panCali38)
        Me.Frame_M5.Controls.Add(Me.panCali28)
        Me.Frame_M5.Controls.Add(Me.panCali18)
        Me.Frame_M5.Controls.Add(Me.panCali8)
        Me.Frame_M5.Controls.Add(Me.chkCali6)
        Me.Frame_M5.Controls.Add(Me.panCali77)
        Me.Frame_M5.Controls.Add(Me.panCali67)
        Me.Frame_M5.Controls.Add(Me.panCali57)
        Me.Frame_M5.Controls.Add(Me.panCali47)
        Me.Frame_M5.Controls.Add(Me.panCali37)
        Me.Frame_M5.Controls.Add(Me.panCali27)
        Me.Frame_M5.Controls.Add(Me.panCali17)
        Me.Frame_M5.Controls.Add(Me.panCali7)
        Me.Frame_M5.Controls.Add(Me.chkCali5)
        Me.Frame_M5.Controls.Add(Me.panCali76)
        Me.Frame_M5.Controls.Add(Me.panCali66)
        Me.Frame_M5.Controls.Add(Me.panCali56)
        Me.Frame_M5.Controls.Add(Me.panCali46)
        Me.Frame_M5.Controls.Add(Me.panCali36)
        Me.Frame_M5.Controls.Add(Me.panCali26)
        Me.Frame_M5.Controls.Add(Me.panCali16)
        Me.Frame_M5.Controls.Add(Me.panCali6)
        Me.Frame_M5.Controls.Add(Me.chkCali4)
        Me.Frame_M5.Controls.Add(Me.panCali75)
        Me.Frame_M5.Controls.Add(Me.panCali65)
        Me.Frame_M5.Controls.Add(Me.panCali55)
        Me.Frame_M5.Controls.Add(Me.panCali45)
        Me.Frame_M5.Controls.Add(Me.panCali35)
        Me.Frame_M5.Controls.Add(Me.panCali25)
        Me.Frame_M5.Controls.Add(Me.panCali15)
        Me.Frame_M5.Controls.Add(Me.panCali5)
        Me.Frame_M5.Controls.Add(Me.chkCali3)
        Me.Frame_M5.Controls.Add(Me.panCali74)
        Me.Frame_M5.Controls.Add(Me.panCali64)
        Me.Frame_M5.Controls.Add(Me.panCali54)
        Me.Frame_M5.Controls.Add(Me.panCali44)
        Me.Frame_M5.Controls.Add(Me.panCali34)
        Me.Frame_M5.Controls.Add(Me.panCali24)
        Me.Frame_M5.Controls.Add(Me.panCali14)
        Me.Frame_M5.Controls.Add(Me.panCali4)
        Me.Frame_M5.Controls.Add(Me.chkCali2)
        Me.Frame_M5.Controls.Add(Me.panCali73)
        Me.Frame_M5.Controls.Add(Me.panCali63)
        Me.Frame_M5.Controls.Add(Me.panCali53)
        Me.Frame_M5.Controls.Add(Me.panCali43)
        Me.Frame_M5.Controls.Add(Me.panCali33)
        Me.Frame_M5.Controls.Add(Me.panCali23)
        Me.Frame_M5.Controls.Add(Me.panCali13)
        Me.Frame_M5.Controls.Add(Me.panCali3)
        Me.Frame_M5.Controls.Add(Me.chkCali1)
        Me.Frame_M5.Controls.Add(Me.panCali72)
        Me.Frame_M5.Controls.Add(Me.panCali62)
        Me.Frame_M5.Controls.Add(Me.panCali52)
        Me.Frame_M5.Controls.Add(Me.panCali42)
        Me.Frame_M5.Controls.Add(Me.panCali32)
        Me.Frame_M5.Controls.Add(Me.panCali22)
        Me.Frame_M5.Controls.Add(Me.panCali12)
        Me.Frame_M5.Controls.Add(Me.panCali2)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead8)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead7)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead6)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead5)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead4)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead3)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead2)
        Me.Frame_M5.Controls.Add(Me.lblCaliHead1)
        Me.Frame_M5.Controls.Add(Me.chkCali0)
        Me.Frame_M5.Controls.Add(Me.panCali71)
        Me.Frame_M5.Controls.Add(Me.panCali61)
        Me.Frame_M5.Controls.Add(Me.panCali51)
        Me.Frame_M5.Controls.Add(Me.panCali41)
        Me.Frame_M5.Controls.Add(Me.panCali31)
        Me.Frame_M5.Controls.Add(Me.panCali21)
        Me.Frame_M5.Controls.Add(Me.panCali11)
        Me.Frame_M5.Controls.Add(Me.panCali1)
        Me.Frame_M5.Location = New System.Drawing.Point(616, 88)
        Me.Frame_M5.Name = "Frame_M5"
        Me.Frame_M5.Size = New System.Drawing.Size(152, 32)
        Me.Frame_M5.TabIndex = 33
        Me.Frame_M5.TabStop = False
        Me.Frame_M5.Text = "Calibration Curves"
        Me.btnCaliLoadF.AccessibleDescription = ""
        Me.btnCaliLoadF.AccessibleName = ""
        Me.btnCaliLoadF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCaliLoadF.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnCaliLoadF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCaliLoadF.Location = New System.Drawing.Point(224, 16)
        Me.btnCaliLoadF.Name = "btnCaliLoadF"
        Me.btnCaliLoadF.Size = New System.Drawing.Size(104, 24)
        Me.btnCaliLoadF.TabIndex = 137
        Me.btnCaliLoadF.Text = "Load from File"
        Me.lblCaliInMin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliInMin.Location = New System.Drawing.Point(568, 24)
        Me.lblCaliInMin.Name = "lblCaliInMin"
        Me.lblCaliInMin.Size = New System.Drawing.Size(80, 16)
        Me.lblCaliInMin.TabIndex = 136
        Me.lblCaliInMin.Text = "in minutes"
        Me.lblCaliFinalTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliFinalTime.Location = New System.Drawing.Point(344, 24)
        Me.lblCaliFinalTime.Name = "lblCaliFinalTime"
        Me.lblCaliFinalTime.Size = New System.Drawing.Size(104, 16)
        Me.lblCaliFinalTime.TabIndex = 135
        Me.lblCaliFinalTime.Text = "Final Time"
        Me.lblCaliFinalTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.panCaliSaveOpt.Controls.Add(Me.radCali5)
        Me.panCaliSaveOpt.Controls.Add(Me.lblCaliFiddle)
        Me.panCaliSaveOpt.Controls.Add(Me.txtCaliFiddle)
        Me.panCaliSaveOpt.Controls.Add(Me.radCali4)
        Me.panCaliSaveOpt.Controls.Add(Me.btnCaliSave)
        Me.panCaliSaveOpt.Controls.Add(Me.radCali3)
        Me.panCaliSaveOpt.Controls.Add(Me.radCali2)
        Me.panCaliSaveOpt.Controls.Add(Me.radCali1)
        Me.panCaliSaveOpt.Location = New System.Drawing.Point(16, 400)
        Me.panCaliSaveOpt.Name = "panCaliSaveOpt"
        Me.panCaliSaveOpt.Size = New System.Drawing.Size(272, 88)
        Me.panCaliSaveOpt.TabIndex = 134
        Me.panCaliSaveOpt.TabStop = False
        Me.panCaliSaveOpt.Text = "GroupBox2"
        Me.radCali5.Location = New System.Drawing.Point(152, 48)
        Me.radCali5.Name = "radCali5"
        Me.radCali5.Size = New System.Drawing.Size(104, 16)
        Me.radCali5.TabIndex = 133
        Me.radCali5.Text = "RadioButton3"
        Me.lblCaliFiddle.Location = New System.Drawing.Point(136, 64)
        Me.lblCaliFiddle.Name = "lblCaliFiddle"
        Me.lblCaliFiddle.Size = New System.Drawing.Size(80, 16)
        Me.lblCaliFiddle.TabIndex = 132
        Me.lblCaliFiddle.Text = "Multiple by"
        Me.lblCaliFiddle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtCaliFiddle.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCaliFiddle.Location = New System.Drawing.Point(216, 64)
        Me.txtCaliFiddle.MaxLength = 5
        Me.txtCaliFiddle.Name = "txtCaliFiddle"
        Me.txtCaliFiddle.Size = New System.Drawing.Size(48, 20)
        Me.txtCaliFiddle.TabIndex = 131
        Me.txtCaliFiddle.Text = "1.0"
        Me.txtCaliFiddle.WordWrap = False
        Me.radCali4.Location = New System.Drawing.Point(8, 64)
        Me.radCali4.Name = "radCali4"
        Me.radCali4.Size = New System.Drawing.Size(128, 16)
        Me.radCali4.TabIndex = 130
        Me.radCali4.Text = "RadioButton3"
        Me.btnCaliSave.AccessibleDescription = ""
        Me.btnCaliSave.AccessibleName = ""
        Me.btnCaliSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCaliSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnCaliSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCaliSave.Location = New System.Drawing.Point(200, 16)
        Me.btnCaliSave.Name = "btnCaliSave"
        Me.btnCaliSave.Size = New System.Drawing.Size(64, 24)
        Me.btnCaliSave.TabIndex = 129
        Me.btnCaliSave.Text = "Save"
        Me.radCali3.Location = New System.Drawing.Point(8, 48)
        Me.radCali3.Name = "radCali3"
        Me.radCali3.Size = New System.Drawing.Size(128, 16)
        Me.radCali3.TabIndex = 128
        Me.radCali3.Text = "RadioButton3"
        Me.radCali2.Location = New System.Drawing.Point(8, 32)
        Me.radCali2.Name = "radCali2"
        Me.radCali2.Size = New System.Drawing.Size(128, 16)
        Me.radCali2.TabIndex = 127
        Me.radCali2.Text = "RadioButton2"
        Me.radCali1.Location = New System.Drawing.Point(8, 16)
        Me.radCali1.Name = "radCali1"
        Me.radCali1.Size = New System.Drawing.Size(128, 16)
        Me.radCali1.TabIndex = 126
        Me.radCali1.Text = "RadioButton1"
        Me.lblCaliResultText4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultText4.Location = New System.Drawing.Point(296, 472)
        Me.lblCaliResultText4.Name = "lblCaliResultText4"
        Me.lblCaliResultText4.Size = New System.Drawing.Size(192, 16)
        Me.lblCaliResultText4.TabIndex = 133
        Me.lblCaliResultText4.Text = "Label2"
        Me.lblCaliResultText4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCaliResultAns4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultAns4.Location = New System.Drawing.Point(504, 472)
        Me.lblCaliResultAns4.Name = "lblCaliResultAns4"
        Me.lblCaliResultAns4.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliResultAns4.TabIndex = 132
        Me.lblCaliResultAns4.Text = "Answer"
        Me.lblCaliResultText3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultText3.Location = New System.Drawing.Point(296, 448)
        Me.lblCaliResultText3.Name = "lblCaliResultText3"
        Me.lblCaliResultText3.Size = New System.Drawing.Size(192, 16)
        Me.lblCaliResultText3.TabIndex = 131
        Me.lblCaliResultText3.Text = "Label2"
        Me.lblCaliResultText3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCaliResultAns3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultAns3.Location = New System.Drawing.Point(504, 448)
        Me.lblCaliResultAns3.Name = "lblCaliResultAns3"
        Me.lblCaliResultAns3.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliResultAns3.TabIndex = 130
        Me.lblCaliResultAns3.Text = "Answer"
        Me.lblCaliResultText2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultText2.Location = New System.Drawing.Point(296, 424)
        Me.lblCaliResultText2.Name = "lblCaliResultText2"
        Me.lblCaliResultText2.Size = New System.Drawing.Size(192, 16)
        Me.lblCaliResultText2.TabIndex = 129
        Me.lblCaliResultText2.Text = "Label2"
        Me.lblCaliResultText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCaliResultAns2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultAns2.Location = New System.Drawing.Point(504, 424)
        Me.lblCaliResultAns2.Name = "lblCaliResultAns2"
        Me.lblCaliResultAns2.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliResultAns2.TabIndex = 128
        Me.lblCaliResultAns2.Text = "Answer"
        Me.lblCaliResultText1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultText1.Location = New System.Drawing.Point(296, 400)
        Me.lblCaliResultText1.Name = "lblCaliResultText1"
        Me.lblCaliResultText1.Size = New System.Drawing.Size(192, 16)
        Me.lblCaliResultText1.TabIndex = 127
        Me.lblCaliResultText1.Text = "Label2"
        Me.lblCaliResultText1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCaliResultAns1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliResultAns1.Location = New System.Drawing.Point(504, 400)
        Me.lblCaliResultAns1.Name = "lblCaliResultAns1"
        Me.lblCaliResultAns1.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliResultAns1.TabIndex = 126
        Me.lblCaliResultAns1.Text = "Answer"
        Me.Trackminutes.AutoSize = False
        Me.Trackminutes.Location = New System.Drawing.Point(448, 24)
        Me.Trackminutes.Maximum = 50
        Me.Trackminutes.Minimum = 10
        Me.Trackminutes.Name = "Trackminutes"
        Me.Trackminutes.Size = New System.Drawing.Size(120, 42)
        Me.Trackminutes.TabIndex = 124
        Me.Trackminutes.TickFrequency = 5
        Me.Trackminutes.Value = 30
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel35.Controls.Add(Me.lblCaliSaveOpt)
        Me.Panel35.Controls.Add(Me.radCaliSave8)
        Me.Panel35.Controls.Add(Me.radCaliSave9)
        Me.Panel35.Controls.Add(Me.radCaliSave7)
        Me.Panel35.Controls.Add(Me.radCaliSave6)
        Me.Panel35.Controls.Add(Me.radCaliSave5)
        Me.Panel35.Controls.Add(Me.radCaliSave4)
        Me.Panel35.Controls.Add(Me.radCaliSave3)
        Me.Panel35.Controls.Add(Me.radCaliSave2)
        Me.Panel35.Controls.Add(Me.radCaliSave1)
        Me.Panel35.Controls.Add(Me.radCaliSave0)
        Me.Panel35.Location = New System.Drawing.Point(576, 56)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(64, 336)
        Me.Panel35.TabIndex = 123
        Me.lblCaliSaveOpt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaliSaveOpt.Location = New System.Drawing.Point(8, 8)
        Me.lblCaliSaveOpt.Name = "lblCaliSaveOpt"
        Me.lblCaliSaveOpt.Size = New System.Drawing.Size(56, 16)
        Me.lblCaliSaveOpt.TabIndex = 10
        Me.lblCaliSaveOpt.Text = "Save to"
        Me.radCaliSave8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave8.Location = New System.Drawing.Point(8, 280)
        Me.radCaliSave8.Name = "radCaliSave8"
        Me.radCaliSave8.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave8.TabIndex = 9
        Me.radCaliSave8.Text = "C8"
        Me.radCaliSave9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave9.Location = New System.Drawing.Point(8, 312)
        Me.radCaliSave9.Name = "radCaliSave9"
        Me.radCaliSave9.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave9.TabIndex = 8
        Me.radCaliSave9.Text = "C9"
        Me.radCaliSave7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave7.Location = New System.Drawing.Point(8, 248)
        Me.radCaliSave7.Name = "radCaliSave7"
        Me.radCaliSave7.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave7.TabIndex = 7
        Me.radCaliSave7.Text = "C7"
        Me.radCaliSave6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave6.Location = New System.Drawing.Point(8, 216)
        Me.radCaliSave6.Name = "radCaliSave6"
        Me.radCaliSave6.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave6.TabIndex = 6
        Me.radCaliSave6.Text = "C6"
        Me.radCaliSave5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave5.Location = New System.Drawing.Point(8, 184)
        Me.radCaliSave5.Name = "radCaliSave5"
        Me.radCaliSave5.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave5.TabIndex = 5
        Me.radCaliSave5.Text = "C5"
        Me.radCaliSave4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave4.Location = New System.Drawing.Point(8, 152)
        Me.radCaliSave4.Name = "radCaliSave4"
        Me.radCaliSave4.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave4.TabIndex = 4
        Me.radCaliSave4.Text = "C4"
        Me.radCaliSave3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave3.Location = New System.Drawing.Point(8, 120)
        Me.radCaliSave3.Name = "radCaliSave3"
        Me.radCaliSave3.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave3.TabIndex = 3
        Me.radCaliSave3.Text = "C3"
        Me.radCaliSave2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave2.Location = New System.Drawing.Point(8, 88)
        Me.radCaliSave2.Name = "radCaliSave2"
        Me.radCaliSave2.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave2.TabIndex = 2
        Me.radCaliSave2.Text = "C2"
        Me.radCaliSave1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave1.Location = New System.Drawing.Point(8, 56)
        Me.radCaliSave1.Name = "radCaliSave1"
        Me.radCaliSave1.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave1.TabIndex = 1
        Me.radCaliSave1.Text = "C1"
        Me.radCaliSave0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave0.Location = New System.Drawing.Point(8, 24)
        Me.radCaliSave0.Name = "radCaliSave0"
        Me.radCaliSave0.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave0.TabIndex = 0
        Me.radCaliSave0.Text = "C0"
        Me.btnCaliLoad.AccessibleDescription = ""
        Me.btnCaliLoad.AccessibleName = ""
        Me.btnCaliLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCaliLoad.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnCaliLoad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCaliLoad.Location = New System.Drawing.Point(16, 16)
        Me.btnCaliLoad.Name = "btnCaliLoad"
        Me.btnCaliLoad.Size = New System.Drawing.Size(160, 24)
        Me.btnCaliLoad.TabIndex = 117
        Me.btnCaliLoad.Text = "Load Curves"
        Me.chkCali9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCali9.Location = New System.Drawing.Point(16, 376)
        Me.chkCali9.Name = "chkCali9"
        Me.chkCali9.Size = New System.Drawing.Size(40, 16)
        Me.chkCali9.TabIndex = 97
        Me.chkCali9.Text = "C9"
        Me.panCali80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali80.Controls.Add(Me.lblCaliData9)
        Me.panCali80.Location = New System.Drawing.Point(512, 368)
        Me.panCali80.Name = "panCali80"
        Me.panCali80.Size = New System.Drawing.Size(54, 24)
        Me.panCali80.TabIndex = 96
        Me.lblCaliData9.Location = New System.Drawing.Point(0, 0)
        Me.lblCaliData9.Name = "lblCaliData9"
        Me.lblCaliData9.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliData9.TabIndex = 0
        Me.lblCaliData9.Text = "Label2"
        Me.panCali70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali70.Controls.Add(Me.lblCaliFactor9)
        Me.panCali70.Location = New System.Drawing.Point(432, 368)
        Me.panCali70.Name = "panCali70"
        Me.panCali70.Size = New System.Drawing.Size(56, 24)
        Me.panCali70.TabIndex = 95
        Me.lblCaliFactor9.Location = New System.Drawing.Point(0, 0)
        Me.lblCaliFactor9.Name = "lblCaliFactor9"
        Me.lblCaliFactor9.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliFactor9.TabIndex = 0
        Me.lblCaliFactor9.Text = "Label2"
        Me.panCali60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali60.Controls.Add(Me.lblCaliCV9)
        Me.panCali60.Location = New System.Drawing.Point(376, 368)
        Me.panCali60.Name = "panCali60"
        Me.panCali60.Size = New System.Drawing.Size(48, 24)
        Me.panCali60.TabIndex = 94
        Me.lblCaliCV9.Location = New System.Drawing.Point(0, 0)
        Me.lblCaliCV9.Name = "lblCaliCV9"
        Me.lblCaliCV9.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliCV9.TabIndex = 0
        Me.lblCaliCV9.Text = "Label2"
        Me.panCali50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali50.Controls.Add(Me.lblCaliSID9)
        Me.panCali50.Location = New System.Drawing.Point(304, 368)
        Me.panCali50.Name = "panCali50"
        Me.panCali50.Size = New System.Drawing.Size(64, 24)
        Me.panCali50.TabIndex = 93
        Me.lblCaliSID9.Location = New System.Drawing.Point(0, 0)
        Me.lblCaliSID9.Name = "lblCaliSID9"
        Me.lblCaliSID9.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliSID9.TabIndex = 0
        Me.lblCaliSID9.Text = "Label2"
        Me.panCali40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali40.Controls.Add(Me.lblCaliTime9)
        Me.panCali40.Location = New System.Drawing.Point(232, 368)
        Me.panCali40.Name = "panCali40"
        Me.panCali40.Size = New System.Drawing.Size(48, 24)
        Me.panCali40.TabIndex = 92
        Me.lblCaliTime9.Location = New System.Drawing.Point(0, 0)
        Me.lblCaliTime9.Name = "lblCaliTime9"
        Me.lblCaliTime9.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliTime9.TabIndex = 0
        Me.lblCaliTime9.Text = "Label2"
        Me.panCali30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali30.Controls.Add(Me.lblCaliDate9)
        Me.panCali30.Location = New System.Drawing.Point(160, 368)
        Me.panCali30.Name = "panCali30"
        Me.panCali30.Size = New System.Drawing.Size(64, 24)
        Me.panCali30.TabIndex = 91
        Me.lblCaliDate9.Location = New System.Drawing.Point(0, 0)
        Me.lblCaliDate9.Name = "lblCaliDate9"
        Me.lblCaliDate9.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliDate9.TabIndex = 0
        Me.lblCaliDate9.Text = "Label2"
        Me.panCali20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali20.Controls.Add(Me.lblCaliCN9)
        Me.panCali20.Location = New System.Drawing.Point(112, 368)
        Me.panCali20.Name = "panCali20"
        Me.panCali20.Size = New System.Drawing.Size(40, 24)
        Me.panCali20.TabIndex = 90
        Me.lblCaliCN9.Location = New System.Drawing.Point(0, 0)
        Me.lblCaliCN9.Name = "lblCaliCN9"
        Me.lblCaliCN9.Size = New System.Drawing.Size(64, 16)
        Me.lblCaliCN9.TabIndex = 0
        Me.lblCaliCN9.Text = "Label2"
        Me.panCali10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCali10.Controls.Add(Me.lblCaliST9)

    End Sub

End Class
