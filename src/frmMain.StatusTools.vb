Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Builds one calibration record in TQue from the checked CaliChk slot. TQue(0) is the write
	''' cursor: each value goes to TQue(TQue(0)), and then the cursor moves on. The record holds a
	''' type byte, CaliInfo fields 2 to 7, four 255 bytes and the 50 CaliCurve points. Float values
	''' go through DecFloat, and the bytes that follow are written wherever the cursor then points.
	''' </summary>
	Public Sub CaliSaveCopy()
		
		Dim i As Integer
		Dim Source As Integer
		Dim YearStr As String
		Dim w1 As Integer
		Dim w2 As Integer
		
		' The first checked box wins. If no box is checked, Source keeps its default of 0 and slot
		' 0 is sent.
		For i = 0 To 9
			If CaliChk(i).Checked = True Then
				Source = i
				Exit For
			End If
		Next i
		
		' The loop leaves i at the index of the first selected save slot. If none is selected, i
		' ends at 10 after the loop, so the type byte becomes 74.
		For i = 0 To 9
			If CaliSaveRad(i) = True Then Exit For
		Next i
        ' Resetting the cursor to 1 starts a new record. Slot 0 holds the cursor, so data starts
        ' at index 1. The type byte is 64 plus the slot, so slot 3 gives 67.
        TQue(0) = 1
        TQue(TQue(0)) = Val(64 + i)
		TQue(0) = TQue(0) + 1
		TQue(TQue(0)) = Val(CaliInfo(Source, 2))
		TQue(0) = TQue(0) + 1
        ' Years after 2015 are stored as an offset from 2016, and earlier years as an offset from
        ' 2000. For example, 2018 gives 2 and 2012 gives 12.
        If VB.Year(CaliInfo(Source, 3)) > 2015 Then
            md13Year = VB.Year(CaliInfo(Source, 3)) - 2016
        Else
            md13Year = VB.Year(CaliInfo(Source, 3)) - 2000
        End If
        md13Month = VB.Month(CaliInfo(Source, 3))
        md13Day = VB.Day(CaliInfo(Source, 3))
        TQue(TQue(0)) = Val(md13Day)
		TQue(0) = TQue(0) + 1
        ' Month and year offset share one byte, with the month times 16 plus the offset. March
        ' 2018 gives 3*16+2 = 50. The offset stays apart from the month only while it is below 16.
        TQue(TQue(0)) = Val((md13Month * 16) + md13Year)
		TQue(0) = TQue(0) + 1
        ' Hour and minute come from the time held in CaliInfo field 4 and take one byte each.
        md13Hour = VB.Hour(CaliInfo(Source, 4))
        md13Minute = VB.Minute(CaliInfo(Source, 4))
        TQue(TQue(0)) = Val(md13Hour)
		TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(md13Minute)
		TQue(0) = TQue(0) + 1
        ' The first four characters of field 5 are sent as character codes, one byte each. A
        ' shorter field sends fewer bytes and moves every later value forward.
        YearStr = VB.Left(CaliInfo(Source, 5), 4)
        For i = 1 To Len(YearStr)
            TQue(TQue(0)) = Asc(GetChar(YearStr, i))
            TQue(0) = TQue(0) + 1
        Next i
        ' The last four characters of field 5 are read as a number and split into a high and a low
        ' byte. For example, "1234" gives w1 = Fix(1234/256) = 4 and w2 = 1234 - 1024 = 210. Text
        ' that is not numeric gives 0 and 0.
        YearStr = VB.Right(CaliInfo(Source, 5), 4)
        w1 = Fix(Val(YearStr) / 256)
        w2 = Val(YearStr) - (w1 * 256)
		TQue(TQue(0)) = Val(w1)
		TQue(0) = TQue(0) + 1
		TQue(TQue(0)) = Val(w2)
		TQue(0) = TQue(0) + 1
		' Field 6 goes through Other_to_BTU before encoding, so it is sent in BTU whatever the
		' display unit. Field 7 is encoded as entered.
		DecFloat(Other_to_BTU(Comma_PeriodVal(CaliInfo(Source, 6))))
        DecFloat(Comma_PeriodVal(CaliInfo(Source, 7)))
        
        ' Four 255 bytes sit between the header values and the curve.
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1

        ' The curve points are read from indices 1 to 50, and index 0 is never sent.
        For i = 1 To 50
			DecFloat(Comma_PeriodVal(CaliCurve(Source, i)))
		Next i
	End Sub
	
	''' <summary>
	''' Writes the same record layout as CaliSaveCopy, with two differences. The type byte is 80
	''' plus the selected save slot. Field 7 is multiplied by the value typed in CaliFiddle.
	''' </summary>
	Public Sub CaliSaveFiddle()
		
		Dim i As Integer
		Dim Source As Integer
		Dim YearStr As String
		Dim w1 As Integer
		Dim w2 As Integer
		
		For i = 0 To 9
			If CaliChk(i).Checked = True Then
				Source = i
				Exit For
			End If
		Next i
		
		' As in CaliSaveCopy, if no save slot is selected, i ends at 10 and the type byte becomes
		' 90.
		For i = 0 To 9
			If CaliSaveRad(i) = True Then Exit For
		Next i
		
		TQue(0) = 1
        TQue(TQue(0)) = Val(80 + i)
		TQue(0) = TQue(0) + 1
		TQue(TQue(0)) = Val(CaliInfo(Source, 2))
		TQue(0) = TQue(0) + 1
        If VB.Year(CaliInfo(Source, 3)) > 2015 Then
            md13Year = VB.Year(CaliInfo(Source, 3)) - 2016
        Else
            md13Year = VB.Year(CaliInfo(Source, 3)) - 2000
        End If

        md13Month = VB.Month(CaliInfo(Source, 3))
		md13Day = VB.Day(CaliInfo(Source, 3))
		TQue(TQue(0)) = Val(md13Day)
		TQue(0) = TQue(0) + 1
		TQue(TQue(0)) = Val((md13Month * 16) + md13Year)
		TQue(0) = TQue(0) + 1
        md13Hour = VB.Hour(CaliInfo(Source, 4))
        md13Minute = VB.Minute(CaliInfo(Source, 4))
        TQue(TQue(0)) = Val(md13Hour)
		TQue(0) = TQue(0) + 1
		TQue(TQue(0)) = Val(md13Minute)
		TQue(0) = TQue(0) + 1
        YearStr = VB.Left(CaliInfo(Source, 5), 4)
        For i = 1 To Len(YearStr)
            TQue(TQue(0)) = Asc(GetChar(YearStr, i))
            TQue(0) = TQue(0) + 1
        Next i
		YearStr = VB.Right(CaliInfo(Source, 5), 4)
		w1 = Fix(Val(YearStr) / 256)
		w2 = Val(YearStr) - (w1 * 256)
		TQue(TQue(0)) = Val(w1)
		TQue(0) = TQue(0) + 1
		TQue(TQue(0)) = Val(w2)
		TQue(0) = TQue(0) + 1
		DecFloat(Other_to_BTU(Comma_PeriodVal(CaliInfo(Source, 6))))
		' Field 7 is scaled by the CaliFiddle value. For example, field 7 = 2.5 with a multiplier
		' of 1.2 sends 3.0. The default text "1.0" set by radCali4 leaves the value unchanged.
		DecFloat(Comma_PeriodVal(CaliInfo(Source, 7)) * Comma_PeriodVal(CaliFiddle.Text))
		
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255
        TQue(0) = TQue(0) + 1

        For i = 1 To 50
            DecFloat(Comma_PeriodVal(CaliCurve(Source, i)))
        Next i
	End Sub
	
	''' <summary>
	''' Options 1, 2, 3 and 5 hide the multiplier box and its label CaliGen(8). Only option 4 shows
	''' them.
	''' </summary>
	Private Sub radCali1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCali1.CheckedChanged
		
		CaliGen(8).Visible = False
		CaliFiddle.Visible = False
	End Sub
	
	Private Sub radCali2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCali2.CheckedChanged
		
		CaliGen(8).Visible = False
		CaliFiddle.Visible = False
	End Sub
	
	Private Sub radCali3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCali3.CheckedChanged
		
		CaliGen(8).Visible = False
		CaliFiddle.Visible = False
	End Sub
	
	Private Sub radCali4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCali4.CheckedChanged
		
		' Showing the box also resets the multiplier to "1.0", so a value left from an earlier use
		' is not sent.
		CaliGen(8).Visible = True
		CaliFiddle.Visible = True
		CaliFiddle.Text = "1.0"
	End Sub
	
	Private Sub radCali5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCali5.CheckedChanged
		
		CaliGen(8).Visible = False
		CaliFiddle.Visible = False
		' Only option 5 also enables CaliBtn(2).
		CaliBtn(2).Enabled = True
		
	End Sub
	
	''' <summary>
	''' Sets the shared command fields for an upload (COCmd 29, PState 11) and then calls
	''' CommSendPing. The fields are filled first so they are set when the ping goes out.
	''' </summary>
	Private Sub btnCaliLoadF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCaliLoadF.Click
		
		Dual_Stat = 1
		PState = 11 'uploading setup
		COCmd = 29 'upload
		COAdr1 = 0 'set adr1 to the calo setup
		COAdr2 = 0 'set adr2 calo setup
		COLen = 0
		COData = 100
        CommSendPing("Ping-Upload setup data of the vessel")
		
	End Sub
	
	Private Sub MenuItem27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem27.Click
		
	End Sub
	
	''' <summary>
	''' HelpFiles is set before frmPDF is created, so the new form has the file name when it opens.
	''' </summary>
	Private Sub MenuItem24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem24.Click
		' help file has changed(new riso machine), put new(2.1 manual as a pdf and show it)
		HelpFiles = "CAL2K Handbook Manual Version 2.1.pdf"
        Dim fForm As New frmPDF
        fForm.Visible = True
    End Sub
	
	Private Sub MenuItem25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem25.Click
		
		HelpFiles = "CAL2k Operating Manual Version 2.2.pdf"
        Dim fForm As New frmPDF
        fForm.Visible = True
    End Sub
	
	Private Sub MenuItem26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem26.Click
		
        ' Opens the local help page under App.Path in Iexplore.exe.
        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Software_Help.htm")
        
    End Sub
	
	Private Sub MenuItem33_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
	End Sub
	
    ''' <summary>
    ''' The handler runs on Click, not CheckedChanged. It clears all four port buttons and then
    ''' checks this one, so exactly one port stays marked. The port is saved with SaveZAFM before
    ''' the counters are reset and the serial port is reopened.
    ''' </summary>
    Private Sub radComm1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radComm1.Click
        radComm1.Checked = False
        radComm2.Checked = False
        radComm3.Checked = False
        radComm4.Checked = False
        radComm1.Checked = True
        CFG.Port = 1
        SaveZAFM()
        CommCounter = 0
        uploaded = 0
        comm_stop = 0
        SerialPortOn()
    End Sub
	

    ''' <summary>
    ''' Same steps as port 1, with port number 2.
    ''' </summary>
    Private Sub radComm2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radComm2.Click
        radComm1.Checked = False
        radComm2.Checked = False
        radComm3.Checked = False
        radComm4.Checked = False
        radComm2.Checked = True
        CFG.Port = 2
        SaveZAFM()
        CommCounter = 0
        uploaded = 0
        comm_stop = 0
        SerialPortOn()
    End Sub

    ''' <summary>
    ''' Same steps as port 1, with port number 3.
    ''' </summary>
    Private Sub radComm3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radComm3.Click
        radComm1.Checked = False
        radComm2.Checked = False
        radComm3.Checked = False
        radComm4.Checked = False
        radComm3.Checked = True
        CFG.Port = 3
        SaveZAFM()
        CommCounter = 0
        uploaded = 0
        comm_stop = 0
        SerialPortOn()
    End Sub
	
	''' <summary>
	''' Same steps as port 1, with port number 4.
	''' </summary>
	Private Sub radComm4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radComm4.Click
		
		radComm1.Checked = False
		radComm2.Checked = False
		radComm3.Checked = False
		radComm4.Checked = False
		radComm4.Checked = True
		CFG.Port = 4
		SaveZAFM()
		CommCounter = 0
		uploaded = 0
		comm_stop = 0
		SerialPortOn()
	End Sub
	
	Private Sub MenuItem38_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Software_Help.htm#COMMUNICATION")
    End Sub
	
	Private Sub MenuItem42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#COMMUNICATION")

    End Sub
    ''' <summary>
    ''' Opens the contents page at the anchor held in HelpKey. HelpKey is the Tag of the last
    ''' control that raised a HelpRequested event.
    ''' </summary>
    Private Sub MenuItem36_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem36.Click

        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey)

    End Sub

    ''' <summary>
    ''' When help is requested on any listed button, its Tag is used as the help page anchor. The
    ''' Tag is also stored in HelpKey so the help menu item can reopen the same topic. Setting
    ''' Handled stops the event from bubbling up to the parent controls and the form.
    ''' </summary>
    Private Sub button_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles btnSetupPrev.HelpRequested, btnSetupNext.HelpRequested, btnSelect6.HelpRequested, btnSelect5.HelpRequested, btnSelect4.HelpRequested, btnSelect3.HelpRequested, btnSelect2.HelpRequested, btnSelect1.HelpRequested, btnUpload.HelpRequested, btnStat1.HelpRequested, btnStat7.HelpRequested, btnStat6.HelpRequested, btnStat5.HelpRequested, btnStat4.HelpRequested, btnStat3.HelpRequested, btnStat2.HelpRequested, btnSetupLoad.HelpRequested, btnSetupCaloSave.HelpRequested, btnDisplay.HelpRequested, btnSetupVesselLoad.HelpRequested, btnSelect7.HelpRequested, btnCaliSave.HelpRequested, btnCaliLoadF.HelpRequested, btnSetupLoadFile.HelpRequested, btnCaliLoad.HelpRequested, btnHeapUpload.HelpRequested, btnHeapDelete.HelpRequested

        Dim Btn As Control

        Btn = CType(sender, Control)

        HelpKey = CStr(Btn.Tag)

        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey)

        hlpevent.Handled = True

    End Sub

    ''' <summary>
    ''' Help asked on the form itself uses the form's own Tag as the anchor.
    ''' </summary>
    Private Sub frmMain_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Dim Frame As Control

        Frame = CType(sender, Control)

        HelpKey = CStr(Frame.Tag)

        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey)

        hlpevent.Handled = True
    End Sub

    ''' <summary>
    ''' Same as the button handler, but for the frames. Handled stops the request from reaching the
    ''' form-level handler as well.
    ''' </summary>
    Private Sub Frames_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles _Frame_Cal_6.HelpRequested, _Frame_Cal_5.HelpRequested, _Frame_Cal_4.HelpRequested, _Frame_Cal_3.HelpRequested, _Frame_Cal_2.HelpRequested, _Frame_Cal_1.HelpRequested, _Frame_Cal_0.HelpRequested, Frame_Setup.HelpRequested, SetupFrame9.HelpRequested, SetupFrame8.HelpRequested, SetupFrame7.HelpRequested, SetupFrame6.HelpRequested, SetupFrame5.HelpRequested, SetupFrame4.HelpRequested, SetupFrame3.HelpRequested, SetupFrame2.HelpRequested, SetupFrame16.HelpRequested, SetupFrame18.HelpRequested, SetupFrame17.HelpRequested, SetupFrame15.HelpRequested, SetupFrame14.HelpRequested, SetupFrame13.HelpRequested, SetupFrame12.HelpRequested, SetupFrame11.HelpRequested, SetupFrame10.HelpRequested, SetupFrame1.HelpRequested, Frame_M5.HelpRequested, Frame_M4.HelpRequested, Frame_M3.HelpRequested, Frame_M2.HelpRequested, Frame_M1.HelpRequested, Frame_M0.HelpRequested, Frame_Cal.HelpRequested, SetupFrame27.HelpRequested, SetupFrame26.HelpRequested, SetupFrame25.HelpRequested, SetupFrame24.HelpRequested, SetupFrame23.HelpRequested, SetupFrame22.HelpRequested, SetupFrame21.HelpRequested, SetupFrame20.HelpRequested, Frame1.HelpRequested

        Dim Frame As Control

        Frame = CType(sender, Control)

        HelpKey = CStr(Frame.Tag)

        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey)

        hlpevent.Handled = True

    End Sub
    ''' <summary>
    ''' Each energy option sets CFG.Display to 1, 2 or 3 and checks only its own button. The label
    ''' is refreshed from BTU_Display after CFG.Display changes, and the choice is then saved.
    ''' </summary>
    Private Sub radEng1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radEng1.Click
		
		radEng1.Checked = True
		radEng2.Checked = False
		radEng3.Checked = False
		CFG.Display = 1
		lblEnergyShow.Text = BTU_Display
        SaveZAFM()
    End Sub
	
    ''' <summary>
    ''' Same steps as energy option 1, with display 2.
    ''' </summary>
    Private Sub radEng2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radEng2.Click
		
		radEng1.Checked = False
		radEng2.Checked = True
		radEng3.Checked = False
		CFG.Display = 2
        lblEnergyShow.Text = BTU_Display
        SaveZAFM()
    End Sub
    ''' <summary>
    ''' Same steps as energy option 1, with display 3.
    ''' </summary>
    Private Sub radEng3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radEng3.Click

        radEng1.Checked = False
        radEng2.Checked = False
        radEng3.Checked = True
        CFG.Display = 3
        lblEnergyShow.Text = BTU_Display
        SaveZAFM()
    End Sub
    ''' <summary>
    ''' Queues six bytes at TQue(1) to TQue(6): day, month, year minus 2016, hour, minute and
    ''' second. The cursor ends at 7. The year is always offset from 2016 here, unlike the
    ''' calibration records. For example, 2019 is sent as 3.
    ''' </summary>
    Private Sub lblSetTime_LinkClicked(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSetTime.LinkClicked
        
        TQue(0) = 1
        TQue(TQue(0)) = VB.DateAndTime.Today.Day
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = VB.DateAndTime.Today.Month
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = VB.DateAndTime.Today.Year - 2016
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = VB.DateAndTime.TimeOfDay.Hour
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = VB.DateAndTime.TimeOfDay.Minute
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = VB.DateAndTime.TimeOfDay.Second
        TQue(0) = TQue(0) + 1

        ' The write command fields are set after the queue is filled and before the ping is sent.
        PState = 6 'setup time
        COCmd = 1 'Write command
        COAdr1 = 0 'set adr1 to the calo setup
        COAdr2 = 0 'set adr2 calo setup
        COLen = 5 ' len
        CommSendPing("Ping-Set the time")
    End Sub

    ''' <summary>
    ''' Public, so code outside the link handler can also start a memory clear. It sets Calo command
    ''' 22 at address 0/13 with data 255 and sends the ping.
    ''' </summary>
    Public Sub ClearMem()

        PState = 5 'clearmemory
        COCmd = 22 'Calo command
        COAdr1 = 0 'set adr1 to the calo setup
        COAdr2 = 13 'set adr2 calo setup
        COLen = 0 'set lenght to 0 program data
        COData = 255
        CommSendPing("Ping-Clear memory")

    End Sub
    Private Sub lblClearMem_LinkClicked(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblClearMem.LinkClicked

        ClearMem()

    End Sub

    ''' <summary>
    ''' Asks for confirmation before the reset command is sent.
    ''' </summary>
    Private Sub lblResetCalo_LinkClicked(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblResetCalo.LinkClicked
        Dim saverer As Integer
        
        saverer = VB.MsgBox(MsgBoxFields(4), MsgBoxStyle.YesNo, MsgBoxFields(5)) 'MsgBoxFiels(5)="Action needed!" MsgBoxFiels(4)="Are you sure?"
        ' MsgBox returns 7 for No. Only Yes goes on to send command 8 with data 170.
        If saverer = 7 Then Exit Sub

        PState = 15
        COCmd = 8
        COAdr1 = 0
        COAdr2 = 0
        COLen = 0
        COData = 170
        CommSendPing("Ping-Reset Calorimeter")
    End Sub
	
	''' <summary>
	''' Shows frame 1 and sets Status_ShowProgress before WhoisThere runs, so progress from the scan
	''' can be shown on the status screen.
	''' </summary>
	Private Sub btnStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStatus.Click

        Frame_Main_Active(1)

        Flag.Status_ShowProgress = True ' set flag to status so we can see progress from comm, and display something usefull

        ' call whoistherescanfor  software
        WhoisThere()
    End Sub


    Private Sub lblEnergy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblEnergy.Click


    End Sub

    ''' <summary>
    ''' Pressing on the energy label starts the ZAFM timer, and releasing stops it. The password
    ''' form opens only if the button is held until the timer ticks.
    ''' </summary>
    Private Sub lblEnergy_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblEnergy.MouseDown
        Try
            ZAFM.Enabled = True

        Catch
        End Try

    End Sub

    Private Sub lblEnergy_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblEnergy.MouseUp

        Try
            ZAFM.Enabled = False

        Catch
        End Try
    End Sub

    Private Sub ZAFM_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ZAFM.Tick
        ' The timer is stopped first so that holding longer opens only one frmZAFM.
        ZAFM.Enabled = False
        Dim fpassword As New frmZAFM
        fpassword.Visible = True
    End Sub

    ''' <summary>
    ''' Opens a progress form with a maximum of 10 and its own timer running. It then prepares the
    ''' setup data with Program_Calo_Setup and sends download command 10 for 127 bytes at address
    ''' 0/0. ProgressTxt falls back to ProgressFields(2) only when no text has been set.
    ''' </summary>
    Private Sub btnSetupDownload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSetupDownload.Click
        Dim frmProgress As New frmProgress
        frmProgress.Visible = True
        If ProgressTxt = "" Then
            ProgressTxt = ProgressFields(2)
        End If
        frmProgress.lblProgress.Text = ProgressTxt
        ProgressValue = 0
        frmProgress.ProgressBar1.Value = ProgressValue
        ProgressMax = 10
        frmProgress.ProgressBar1.Maximum = ProgressMax
        frmProgress.Progress_Timer.Enabled = True


        PState = 3 'downloading setup
        COCmd = 10 'Download
        COAdr1 = 0 'set adr1 to the calo setup
        COAdr2 = 0 'set adr2 calo setup
        COLen = 127 ' len
        Program_Calo_Setup()
        CommSendPing("Ping-Download the setup parameters")


    End Sub

    Private Sub btnOperation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOperation.Click
        Dim foperation As New frmOperation
        foperation.Visible = True

    End Sub
	
	''' <summary>
	''' Same download as btnSetupDownload, but COAdr2 is 128 instead of 0, so the same 127-byte
	''' setup goes to the second block.
	''' </summary>
	Private Sub btnSetupDownloadDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSetupDownloadDefault.Click
		Dim frmProgress As New frmProgress
		frmProgress.Visible = True
        If ProgressTxt = "" Then
            ProgressTxt = ProgressFields(2)
        End If
        frmProgress.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		frmProgress.ProgressBar1.Value = ProgressValue
		ProgressMax = 10
        frmProgress.ProgressBar1.Maximum = ProgressMax
		frmProgress.Progress_Timer.Enabled = True
		

        PState = 3 'downloading setup
        COCmd = 10 'Download
        COAdr1 = 0 'set adr1 to the calo setup
        COAdr2 = 128 'set adr2 calo setup
        COLen = 127 ' len
        Program_Calo_Setup()
        CommSendPing("Ping-Download the setup information to the default location")

    End Sub

    ''' <summary>
    ''' Both decimal buttons write CFG.DecPeriod, so switching fires both handlers. They agree on
    ''' the value and save twice.
    ''' </summary>
    Private Sub radDecPeriod_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radDecPeriod.CheckedChanged
        If radDecPeriod.Checked Then
            CFG.DecPeriod = True
        Else
            CFG.DecPeriod = False
        End If
        SaveZAFM()
    End Sub

    Private Sub radDecComma_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radDecComma.CheckedChanged
        If radDecComma.Checked Then
            CFG.DecPeriod = False
        Else
            CFG.DecPeriod = True
        End If
        SaveZAFM()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        UnLock_Process()
    End Sub
    ''' <summary>
    ''' Checks the typed name and password, first against the user table and then against the
    ''' built-in accounts, and sets the Admin_User or Normal_User flag. Both flags are cleared
    ''' first, so a failed check never keeps an earlier login.
    ''' </summary>
    Public Sub UnLock_Process()
        Dim i As Integer


        Flag.Admin_User = False ' Set the flags to false
        Flag.Normal_User = False ' then see if they are TRUE

        ' User.info(0, 0) holds the number of users. Column 3 holds the name, column 4 the
        ' password and User.access the admin right. If more than one row matches, the last match
        ' sets the flags.
        For i = 1 To User.info(0, 0) ' go though the database, find the username and Password before try at hard coded stuff
            If User.info(i, 4) = txtPassword.Text And User.info(i, 3) = txtUserName.Text Then
                If User.access(i) = True Then
                    Flag.Admin_User = True ' have Admin Access
                    Flag.Normal_User = False
                Else ' have Normal User Access
                    Flag.Admin_User = False
                    Flag.Normal_User = True ' have been here before

                End If
            End If


        Next i


        ' The built-in accounts are checked after the table, so a match here grants admin whatever
        ' the table set.
        If "<SERVICE_PASSWORD_1>" = txtPassword.Text And "ServiceUser" = txtUserName.Text Then
            Flag.Admin_User = True
            Flag.Normal_User = False

        End If

        If "<SERVICE_MASTER_KEY>" = txtUserName.Text Or "<SERVICE_MASTER_KEY>" = txtPassword.Text Then
            Flag.Admin_User = True
            Flag.Normal_User = False
        End If

        If "<SERVICE_PASSWORD_2>" = txtPassword.Text And "DealerUser" = txtUserName.Text Then
            Flag.Admin_User = True
            Flag.Normal_User = False
        End If

        If "<SERVICE_PASSWORD_2>" = txtPassword.Text And "LabUser" = txtUserName.Text Then
            Flag.Admin_User = True
            Flag.Normal_User = False
        End If

        ' On success, the handler shows the buttons, runs WhoisThere to fill the main screen and
        ' resets the lockout state. The lockout interval goes back to 2000 ms and the fail count
        ' to 0. Automatic results are turned off.
        If Flag.Admin_User = True Or Flag.Normal_User = True Then 'one of the users has been allowed
            Frame_Main_Active(1)
            'show the buttons
            btnStatus.Visible = True
            btnOperation.Visible = True

            ' need an initial results request, else mainscreen is blank
            WhoisThere() ' which intialized the screen, that then calls the poll result, so requires the same intial start!!!!


            'show lock
            btnLock.Visible = True

            'show admin
            btnAdmin.Visible = True


            BadPass_Timer.Interval = 2000

            Flag.Bad_PassCNT = 0
            txtPassword.Text = ""
            txtUserName.Text = ""
            chkAutoUp.Checked = False    ' this releases the automatic display of results, over and over
            Flag.AutoResults_Active = False ' this stops the actual display of results

        Else ' didnt make it yet (neither AU or NU)

            ' The first three failures only show a message. The fourth and each later failure
            ' disable the inputs and start BadPass_Timer, whose tick unlocks them.
            Flag.Bad_PassCNT += 1
            If Flag.Bad_PassCNT > 3 Then

                ' we come here once first, so lock everything out

                'lock everything down, show access
                BadPass_Timer.Enabled = True

                'reset and lose username and password
                txtPassword.Text = ""
                txtUserName.Text = ""
                ' lock the controls on passwords and buttons
                txtPassword.Enabled = False
                txtUserName.Enabled = False
                cmdOK.Enabled = False
            Else
                VB.MsgBox("The User Name and Password are incorrect! Please try again or call the Administrator." & Chr(13) & Chr(13) & "Remember that the User Name and Password as case sensitive!", MsgBoxStyle.Exclamation, "Wrong Password")
				txtPassword.Text = ""
            End If
        End If
    End Sub


    Private Sub BadPass_Timer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BadPass_Timer.Tick

        ' Stops the timer so the unlock runs once per lockout.
        BadPass_Timer.Enabled = False
        ' unlock the access buttons
        txtPassword.Enabled = True
        txtUserName.Enabled = True
        cmdOK.Enabled = True


        'let them know the login failed
        VB.MsgBox("The User Name and Password are incorrect! Please try again or call the Administrator." & Chr(13) & Chr(13) & "Remember that the User Name and Password as case sensitive!", MsgBoxStyle.Exclamation, "Wrong Password")

        'blank the password out
        txtPassword.Text = ""

        'increase the timeout timer, if they keep this up, making it harder for them
        Dim i As Integer = (Flag.Bad_PassCNT - 3) * 1000
        BadPass_Timer.Interval += i

    End Sub

    ''' <summary>
    ''' Hides the admin controls, shows frame 7 and turns automatic results on. WhoisThere then
    ''' starts the polling that keeps the locked screen updated.
    ''' </summary>
    Private Sub btnLock_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLock.Click

        Frame_Main_Active(7)

        ' new lock click,
        ' inactivates all the buttons on lock
        'turns on activity and results poll,
        ' basically gives status and results display

        'hide the buttons
        btnStatus.Visible = False
        btnOperation.Visible = False


        'hide lock
        btnLock.Visible = False

        'hide admin
        btnAdmin.Visible = False
        chkAutoUp.Checked = True
        Flag.AutoResults_Active = True

        ' need an initial results request, else mainscreen is blank
        WhoisThere() ' which intialized the screen, that then calls the poll result, so requires the same intial start!!!!


    End Sub


    ''' <summary>
    ''' Opens the user management form. The button is visible only after a successful login.
    ''' </summary>
    Private Sub btnAdmin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAdmin.Click

        Dim fSecMan As New frmSecMan
        fSecMan.Visible = True
    End Sub

    Private Sub txtPassword_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPassword.TextChanged


    End Sub
End Class
