Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	Private Sub RadSUOff48_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadSUOff48.CheckedChanged
		' All three options pass the same value, 17, to ReCalCheck.
		ReCalCheck(17)
	End Sub
	
	Private Sub RadSUOff49_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadSUOff49.CheckedChanged
		ReCalCheck(17)
	End Sub
	
	Private Sub RadSUOff50_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadSUOff50.CheckedChanged
		ReCalCheck(17)
	End Sub
	
	Private Sub MenuItem20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		
		'set the progress changes
		If ProgressTxt = "" Then
			ProgressTxt = ProgressFields(2)
		End If
		
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		ProgressForm.ProgressBar1.Value = ProgressValue
		' The bar range depends on the operation: 10 for setup transfers, 8 for heap upload and
		' vessel load, 45 for calibration loading.
		ProgressMax = 10
		ProgressForm.ProgressBar1.Maximum = ProgressMax
		' The timer is started only after the bar's value and range are set.
		ProgressForm.Progress_Timer.Enabled = True
		
		'set the PState to upload the setup to calibrator form of the CAL2k
		PState = 3
		
		'add the command information for the calibrator form of the CAL2k
		COCmd = 10
		COAdr1 = 0
		COAdr2 = 0
		COLen = 127
		
		'open up the setup upload
		Program_Calo_Setup()
		
		'Send out the ping
		CommSendPing("Ping-Download the setup parameters")
		
	End Sub
	
	Private Sub MenuItem18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		
		'set the progress changes
		If ProgressTxt = "" Then
			ProgressTxt = ProgressFields(1)
		End If
		
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		ProgressForm.ProgressBar1.Value = ProgressValue
		ProgressMax = 10
		ProgressForm.ProgressBar1.Maximum = ProgressMax
		ProgressForm.Progress_Timer.Enabled = True
		
		'set the PState to upload the setup to calibrator form of the CAL2k
		PState = 4
		
		'add the command information for the calibrator form of the CAL2k
		COCmd = 17
		COAdr1 = 1
		COAdr2 = 0
		COLen = 0
		COData = 127
		
		'Send out the ping
		CommSendPing("Ping-Upload the setup parameters")
		
	End Sub
	
	Private Sub btnStat1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStat1.Click
		' CShort throws if the label is empty, not numeric, or above 32767. OldDestID is set to
		' the same value, so the two start equal.
		DestID = CShort(lblStatCal1.Text)
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub btnStat2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStat2.Click
		DestID = CShort(lblStatCal2.Text)
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub btnStat3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStat3.Click
		DestID = CShort(lblStatCal3.Text)
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub btnStat4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStat4.Click
		DestID = CShort(lblStatCal4.Text)
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
		
	End Sub
	
	Private Sub btnStat5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStat5.Click
		DestID = CShort(lblStatCal5.Text)
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub btnStat6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStat6.Click
		DestID = CShort(lblStatCal6.Text)
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
		
	End Sub
	
	Private Sub btnStat7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStat7.Click
		DestID = CShort(lblStatCal7.Text)
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub MenuItem2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' The menu items 2 to 8 select fixed destinations 1 to 7.
		DestID = 1
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub MenuItem3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DestID = 2
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub MenuItem4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DestID = 3
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub MenuItem5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DestID = 4
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub MenuItem6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DestID = 5
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub MenuItem7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DestID = 6
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub MenuItem8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DestID = 7
		OldDestID = DestID
		lblDestNumber.Text = CStr(DestID)
		Arrange_Status_Screen()
	End Sub
	
	Private Sub btnSetupLoadFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSetupLoadFile.Click
		'make sure that I know that I am not working from the vessel at this point
		Setup_Status = False
		
		Dim GetFileName As New frmLoadSetup
		GetFileName.Visible = True
	End Sub
	
	Private Sub btnSetupLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSetupLoad.Click
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		
		'set the progress changes
		If ProgressTxt = "" Then
			ProgressTxt = ProgressFields(1)
		End If
		
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		ProgressForm.ProgressBar1.Value = ProgressValue
		ProgressMax = 10
		ProgressForm.ProgressBar1.Maximum = ProgressMax
		ProgressForm.Progress_Timer.Enabled = True
		
		'set the PState to upload the setup to calibrator form of the CAL2k
		PState = 4
		
		'add the command information for the calibrator form of the CAL2k
		COCmd = 17
		COAdr1 = 1
		COAdr2 = 0
		COLen = 0
		COData = 127
		
		'Send out the ping
		CommSendPing("Ping-Upload from destination CAL2K")
	End Sub
	
	Private Sub btnSetupCaloSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSetupCaloSave.Click
		
		Dim SaveFileDialog1 As New SaveFileDialog
		SaveFileDialog1.InitialDirectory = App.Path
		SaveFileDialog1.Title = "Save CAL2K Setup"
		SaveFileDialog1.Filter = "CAL2K Setup Files (*.prg)|*.prg"
		SaveFileDialog1.FileName = "CAL2KCalo.prg"
		
		
		' FileName is assigned and the file saved only on OK. A cancel leaves FileName as it was.
		If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
			FileName = SaveFileDialog1.FileName
			Call Save_SetupFile()
		Else
			Exit Sub
		End If
	End Sub
	
	Private Sub MenuItem21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		
		'set the progress changes
		If ProgressTxt = "" Then
			ProgressTxt = ProgressFields(2)
		End If
		
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		ProgressForm.ProgressBar1.Value = ProgressValue
		ProgressMax = 10
		ProgressForm.ProgressBar1.Maximum = ProgressMax
		ProgressForm.Progress_Timer.Enabled = True
		
		'set the PState to upload the setup to calibrator form of the CAL2k
		PState = 3
		
		'add the command information for the calibrator form of the CAL2k
		COCmd = 10
		COAdr1 = 0
		COAdr2 = 128
		COLen = 127
		
		'open up the setup upload
		Program_Calo_Setup()
		
		'Send out the ping
		CommSendPing("Ping-Download the setup information to the default location")
		
	End Sub
	
	Private Sub btnDisplay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDisplay.Click
		' The shared instance, so that the layout editor's refresh reaches the list on screen.
		frmResultH.DefInstance.Visible = True
	End Sub
	
	Private Sub MenuItem30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		'   set index in the config unit for the kind of display
		CFG.Display = 1
		lblEnergyShow.Text = BTU_Display()
		'   Save unit value in ZAFM.dat
		Call SaveZAFM()
	End Sub
	
	Private Sub MenuItem31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		'   set index in the config unit for the kind of display
		CFG.Display = 2
		lblEnergyShow.Text = BTU_Display()
		'   Save unit value in ZAFM.dat
		Call SaveZAFM()
	End Sub
	
	Private Sub MenuItem32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		'   set index in the config unit for the kind of display
		CFG.Display = 3
		lblEnergyShow.Text = BTU_Display()
		'   Save unit value in ZAFM.dat
		Call SaveZAFM()
	End Sub
	
	Private Sub MenuItem13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim GraphForm As New frmGraphMan
		GraphForm.Visible = True
	End Sub
	
	Private Sub MenuItem15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' The frame is activated before its screen is arranged. The same order is used for the
		' upload screen and the setup screen.
		Call Frame_Main_Active(5)
		Call Arrange_Heap_Screen()
	End Sub
	
	Private Sub MenuItem10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Call Frame_Main_Active(2)
		Call Arrange_Upload_Screen()
	End Sub
	
	Private Sub MenuItem33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim SecForm As New frmSecMan
		SecForm.Visible = True
	End Sub
	
	Private Sub btnHeapUpload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnHeapUpload.Click
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		
		'set the progress changes
		If ProgressTxt = "" Then
			ProgressTxt = ProgressFields(7)
		End If
		
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		ProgressForm.ProgressBar1.Value = ProgressValue
		ProgressMax = 8
		ProgressForm.ProgressBar1.Maximum = ProgressMax
		ProgressForm.Progress_Timer.Enabled = True
		
		' The heap counters are reset on every start, so an interrupted earlier upload does not
		' carry its count into this one.
		CommCounter = 0
		PState = 8
		'set the PState to upload the setup to calibrator form of the CAL2k
		HeapLoad = 0
		
		HeapCounter = 0
		'add the command information for the calibrator form of the CAL2k
		COCmd = 19
		COAdr1 = 1
		COAdr2 = 0
		COLen = 0
		COData = 249
		
		'Send out the ping
		CommSendPing("Ping-Heap upload process")
	End Sub
	
	Private Sub btnHeapDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnHeapDelete.Click
		Dim i As Integer
		Dim Result As Integer = 0
		Dim Answer As Integer
		Dim Text As String
		
		' Only heap rows 1 to 46 are counted, and only a flag equal to 1 counts as selected.
		For i = 1 To 46
			If HeapData(i, 0) = 1 Then
				Result = Result + 1
			End If
		Next i
		
		' With nothing selected the handler returns without a prompt and without sending anything.
		' The text reads "1 item" for one and, for example, "3 items" for three.
		If Result > 0 Then
			If Result = 1 Then
				Text = "1 item"
			Else
				Text = CStr(Result) & " items"
			End If
			
			Answer = MsgBox("You are about to Delete " & Text & " from the heap. Are you sure you wish to continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Are you sure you wish to Delete?")
			
			' Only a No answer aborts. The delete command is built only after the user confirms.
			If Answer = MsgBoxResult.No Then
				Exit Sub
			Else
			End If
			
			'set the PState to delete the few heap items selected
			PState = 10
			COCmd = 3
			COAdr1 = 0
			COAdr2 = 0
			COLen = 6
			
			'Send out the ping
			CommSendPing("Ping-Deleteing of a couple of the heap items")
		End If
		
	End Sub
	
	''' <summary>
	''' Each list item carries its HeapData row in its Tag, as the sorted list does not keep row
	''' order. Column 0 is the selection flag that btnHeapDelete_Click counts. The flag
	''' is toggled rather than read from eventArgs.NewValue, so it stays in step with the ticks only
	''' while ItemCheck fires once for each change.
	''' </summary>
	Private Sub ListView1_ItemCheck(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ItemCheckEventArgs) Handles ListView1.ItemCheck
		Dim I, U As Integer
		I = ListView1.Items(eventArgs.Index).Tag
		
		If HeapData(I, 0) = 0 Then
			HeapData(I, 0) = 1
		Else
			HeapData(I, 0) = 0
		End If
		' Any tick change enables this button, even when the change clears the last selected item.
		btnHeap(2).Enabled = True
		
	End Sub
	
	Private Sub btnSetupVesselLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSetupVesselLoad.Click
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		
		'set the progress changes
		If ProgressTxt = "" Then
			ProgressTxt = ProgressFields(1)
		End If
		
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		ProgressForm.ProgressBar1.Value = ProgressValue
		ProgressMax = 8
		ProgressForm.ProgressBar1.Maximum = ProgressMax
		ProgressForm.Progress_Timer.Enabled = True
		
		'   blank block 23-29
		SUBlock23T(1).Text = ""
		SUBlock23T(2).Text = ""
		SUBlock24T(1).Text = ""
		SUBlock24T(2).Text = ""
		SUBlock25T(1).Text = ""
		SUBlock25T(2).Text = ""
		SUBlock26T(1).Text = ""
		SUBlock27T(1).Text = ""
		SUBlock27T(2).Text = ""
		
		'Identify there is an operation, and the operation is going forward
		'now we want to always be check for the vessel
		CheckForVessel = True
		'also the status for vessel is no, until we can check for it
		IsThereAVessel = False
		
		'set the PState to upload the setup to calibrator form of the CAL2k
		PState = 11
		
		'add the command information for the calibrator form of the CAL2k
		COCmd = 29
		COAdr1 = 0
		COAdr2 = 0
		COLen = 0
		COData = 100
		
		'Send out the ping
		CommSendPing("Ping-Upload from destination VESSEL")
	End Sub
	
	Private Sub MenuItem12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Call Frame_Main_Active(4)
		Setup_Status = True
		Call Arrange_Setup_Screen()
	End Sub
	
	Private Sub MenuItem22_Calibrations(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
	End Sub
	
	''' <summary>
	''' This fills the control arrays used by the calibration screen. Until it runs, the array slots
	''' hold Nothing. Index ranges differ by array: CaliBtn 1 to 3, CaliSaveOpt 1 to 5, CaliGen 1 to
	''' 8, CaliAns 1 to 4 and CaliHead 1 to 8, while the per-curve arrays CaliSaveTo, CaliStat,
	''' CaliCN, CaliDate, CaliTime, CaliSID, CaliCV, CaliFactor, CaliData and CaliChk run 0 to 9.
	''' CaliBloc runs 1 to 80.
	''' </summary>
	Public Sub Assign_Cali_Objects()
		
		'assign the buttons
		CaliBtn(1) = btnCaliLoad
		CaliBtn(2) = btnCaliSave
		CaliBtn(3) = btnCaliLoadF
		
		'assign the radios
		CaliSaveOpt(1) = radCali1
		CaliSaveOpt(2) = radCali2
		CaliSaveOpt(3) = radCali3
		CaliSaveOpt(4) = radCali4
		CaliSaveOpt(5) = radCali5
		
		'assign the labels
		CaliGen(1) = lblCaliResultText1
		CaliGen(2) = lblCaliResultText2
		CaliGen(3) = lblCaliResultText3
		CaliGen(4) = lblCaliResultText4
		CaliGen(5) = lblCaliSaveOpt
		CaliGen(6) = lblCaliFinalTime
		CaliGen(7) = lblCaliInMin
		CaliGen(8) = lblCaliFiddle
		
		'assign the fiddle text
		CaliFiddle = txtCaliFiddle
		
		
		'assign the panels
		CaliSave = panCaliSaveOpt
		
		'assign the save to radios
		CaliSaveTo(0) = radCaliSave0
		CaliSaveTo(1) = radCaliSave1
		CaliSaveTo(2) = radCaliSave2
		CaliSaveTo(3) = radCaliSave3
		CaliSaveTo(4) = radCaliSave4
		CaliSaveTo(5) = radCaliSave5
		CaliSaveTo(6) = radCaliSave6
		CaliSaveTo(7) = radCaliSave7
		CaliSaveTo(8) = radCaliSave8
		CaliSaveTo(9) = radCaliSave9
		
		'assign the Results for each curve
		CaliAns(1) = lblCaliResultAns1
		CaliAns(2) = lblCaliResultAns2
		CaliAns(3) = lblCaliResultAns3
		CaliAns(4) = lblCaliResultAns4
		
		'assign the status of each curve
		CaliStat(0) = lblCaliST0
		CaliStat(1) = lblCaliST1
		CaliStat(2) = lblCaliST2
		CaliStat(3) = lblCaliST3
		CaliStat(4) = lblCaliST4
		CaliStat(5) = lblCaliST5
		CaliStat(6) = lblCaliST6
		CaliStat(7) = lblCaliST7
		CaliStat(8) = lblCaliST8
		CaliStat(9) = lblCaliST9
		
		'assign the Cali numbers for each curve
		CaliCN(0) = lblCaliCN0
		CaliCN(1) = lblCaliCN1
		CaliCN(2) = lblCaliCN2
		CaliCN(3) = lblCaliCN3
		CaliCN(4) = lblCaliCN4
		CaliCN(5) = lblCaliCN5
		CaliCN(6) = lblCaliCN6
		CaliCN(7) = lblCaliCN7
		CaliCN(8) = lblCaliCN8
		CaliCN(9) = lblCaliCN9
		
		'assign the Cali dates for each curve
		CaliDate(0) = lblCaliDate0
		CaliDate(1) = lblCaliDate1
		CaliDate(2) = lblCaliDate2
		CaliDate(3) = lblCaliDate3
		CaliDate(4) = lblCaliDate4
		CaliDate(5) = lblCaliDate5
		CaliDate(6) = lblCaliDate6
		CaliDate(7) = lblCaliDate7
		CaliDate(8) = lblCaliDate8
		CaliDate(9) = lblCaliDate9
		
		'assign the Cali times for each curve
		CaliTime(0) = lblCaliTime0
		CaliTime(1) = lblCaliTime1
		CaliTime(2) = lblCaliTime2
		CaliTime(3) = lblCaliTime3
		CaliTime(4) = lblCaliTime4
		CaliTime(5) = lblCaliTime5
		CaliTime(6) = lblCaliTime6
		CaliTime(7) = lblCaliTime7
		CaliTime(8) = lblCaliTime8
		CaliTime(9) = lblCaliTime9
		
		'assign the Cali sensor ID for each curve
		CaliSID(0) = lblCaliSID0
		CaliSID(1) = lblCaliSID1
		CaliSID(2) = lblCaliSID2
		CaliSID(3) = lblCaliSID3
		CaliSID(4) = lblCaliSID4
		CaliSID(5) = lblCaliSID5
		CaliSID(6) = lblCaliSID6
		CaliSID(7) = lblCaliSID7
		CaliSID(8) = lblCaliSID8
		CaliSID(9) = lblCaliSID9
		
		'assign the Cali CV for each curve
		CaliCV(0) = lblCaliCV0
		CaliCV(1) = lblCaliCV1
		CaliCV(2) = lblCaliCV2
		CaliCV(3) = lblCaliCV3
		CaliCV(4) = lblCaliCV4
		CaliCV(5) = lblCaliCV5
		CaliCV(6) = lblCaliCV6
		CaliCV(7) = lblCaliCV7
		CaliCV(8) = lblCaliCV8
		CaliCV(9) = lblCaliCV9
		
		'assign the Cali CF for each curve
		CaliFactor(0) = lblCaliFactor0
		CaliFactor(1) = lblCaliFactor1
		CaliFactor(2) = lblCaliFactor2
		CaliFactor(3) = lblCaliFactor3
		CaliFactor(4) = lblCaliFactor4
		CaliFactor(5) = lblCaliFactor5
		CaliFactor(6) = lblCaliFactor6
		CaliFactor(7) = lblCaliFactor7
		CaliFactor(8) = lblCaliFactor8
		CaliFactor(9) = lblCaliFactor9
		
		'assign the Cali number for each curve
		CaliData(0) = lblCaliData0
		CaliData(1) = lblCaliData1
		CaliData(2) = lblCaliData2
		CaliData(3) = lblCaliData3
		CaliData(4) = lblCaliData4
		CaliData(5) = lblCaliData5
		CaliData(6) = lblCaliData6
		CaliData(7) = lblCaliData7
		CaliData(8) = lblCaliData8
		CaliData(9) = lblCaliData9
		
		'   radio boxes
		CaliChk(0) = chkCali0
		CaliChk(1) = chkCali1
		CaliChk(2) = chkCali2
		CaliChk(3) = chkCali3
		CaliChk(4) = chkCali4
		CaliChk(5) = chkCali5
		CaliChk(6) = chkCali6
		CaliChk(7) = chkCali7
		CaliChk(8) = chkCali8
		CaliChk(9) = chkCali9
		
		'assign the cali heads
		CaliHead(1) = lblCaliHead1
		CaliHead(2) = lblCaliHead2
		CaliHead(3) = lblCaliHead3
		CaliHead(4) = lblCaliHead4
		CaliHead(5) = lblCaliHead5
		CaliHead(6) = lblCaliHead6
		CaliHead(7) = lblCaliHead7
		CaliHead(8) = lblCaliHead8
		
		CaliHead(1) = lblCaliHead1
		CaliHead(2) = lblCaliHead2
		CaliHead(3) = lblCaliHead3
		CaliHead(4) = lblCaliHead4
		CaliHead(5) = lblCaliHead5
		CaliHead(6) = lblCaliHead6
		CaliHead(7) = lblCaliHead7
		CaliHead(8) = lblCaliHead8
		
		'assign the cali panels
		CaliBloc(1) = panCali1
		CaliBloc(2) = panCali2
		CaliBloc(3) = panCali3
		CaliBloc(4) = panCali4
		CaliBloc(5) = panCali5
		CaliBloc(6) = panCali6
		CaliBloc(7) = panCali7
		CaliBloc(8) = panCali8
		CaliBloc(9) = panCali9
		CaliBloc(10) = panCali10
		CaliBloc(11) = panCali11
		CaliBloc(12) = panCali12
		CaliBloc(13) = panCali13
		CaliBloc(14) = panCali14
		CaliBloc(15) = panCali15
		CaliBloc(16) = panCali16
		CaliBloc(17) = panCali17
		CaliBloc(18) = panCali18
		CaliBloc(19) = panCali19
		CaliBloc(20) = panCali20
		CaliBloc(21) = panCali21
		CaliBloc(22) = panCali22
		CaliBloc(23) = panCali23
		CaliBloc(24) = panCali24
		CaliBloc(25) = panCali25
		CaliBloc(26) = panCali26
		CaliBloc(27) = panCali27
		CaliBloc(28) = panCali28
		CaliBloc(29) = panCali29
		CaliBloc(30) = panCali30
		CaliBloc(31) = panCali31
		CaliBloc(32) = panCali32
		CaliBloc(33) = panCali33
		CaliBloc(34) = panCali34
		CaliBloc(35) = panCali35
		CaliBloc(36) = panCali36
		CaliBloc(37) = panCali37
		CaliBloc(38) = panCali38
		CaliBloc(39) = panCali39
		CaliBloc(40) = panCali40
		CaliBloc(41) = panCali41
		CaliBloc(42) = panCali42
		CaliBloc(43) = panCali43
		CaliBloc(44) = panCali44
		CaliBloc(45) = panCali45
		CaliBloc(46) = panCali46
		CaliBloc(47) = panCali47
		CaliBloc(48) = panCali48
		CaliBloc(49) = panCali49
		CaliBloc(50) = panCali50
		CaliBloc(51) = panCali51
		CaliBloc(52) = panCali52
		CaliBloc(53) = panCali53
		CaliBloc(54) = panCali54
		CaliBloc(55) = panCali55
		CaliBloc(56) = panCali56
		CaliBloc(57) = panCali57
		CaliBloc(58) = panCali58
		CaliBloc(59) = panCali59
		CaliBloc(60) = panCali60
		CaliBloc(61) = panCali61
		CaliBloc(62) = panCali62
		CaliBloc(63) = panCali63
		CaliBloc(64) = panCali64
		CaliBloc(65) = panCali65
		CaliBloc(66) = panCali66
		CaliBloc(67) = panCali67
		CaliBloc(68) = panCali68
		CaliBloc(69) = panCali69
		CaliBloc(70) = panCali70
		CaliBloc(71) = panCali71
		CaliBloc(72) = panCali72
		CaliBloc(73) = panCali73
		CaliBloc(74) = panCali74
		CaliBloc(75) = panCali75
		CaliBloc(76) = panCali76
		CaliBloc(77) = panCali77
		CaliBloc(78) = panCali78
		CaliBloc(79) = panCali79
		CaliBloc(80) = panCali80
		
	End Sub
	
	Private Sub btnCaliLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCaliLoad.Click
		
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		
		'set the progress changes
		If ProgressTxt = "" Then
			ProgressTxt = ProgressFields(8)
		End If
		
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0
		ProgressForm.ProgressBar1.Value = ProgressValue
		ProgressMax = 45
		ProgressForm.ProgressBar1.Maximum = ProgressMax
		ProgressForm.Progress_Timer.Enabled = True
		
		' The calibration counters are reset on every start, so an interrupted earlier load does
		' not carry over.
		CommCounter = 0
		PState = 12
		'set the PState to upload the setup to calibrator form of the CAL2k
		CaliLoad = 0
		CaliCounter = 0
		CheckForVessel = True
		IsThereAVessel = False
		
		'add the command information for the calibrator form of the CAL2k
		COCmd = 30
		COAdr1 = 1
		COAdr2 = 0
		COLen = 0
		COData = 231
		
		'Send out the ping
		CommSendPing("Ping-Loading of the calibration curves from the vessel")
		
	End Sub
	
	Private Sub chkCali0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCali0.CheckedChanged
		' While BuildInProgress is True, check changes made by code are ignored, so CaliOpt is not
		' flipped by the screen being built.
		If BuildInProgress = True Then Exit Sub
		
		' CaliOpt is toggled rather than copied from Checked, so it matches the box only if the
		' two started equal and every change reaches this handler.
		If CaliOpt(0) = False Then
			'set the button as true
			CaliOpt(0) = True
		Else
			'set the button as false
			CaliOpt(0) = False
		End If
		Call CaliOption_Changed()
		
	End Sub
	
	Private Sub chkCali1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCali1.CheckedChanged
		If BuildInProgress = True Then Exit Sub
		
		If CaliOpt(1) = False Then
			'set the button as true
			CaliOpt(1) = True
		Else
			'set the button as false
			CaliOpt(1) = False
		End If
		Call CaliOption_Changed()
	End Sub
	
End Class
