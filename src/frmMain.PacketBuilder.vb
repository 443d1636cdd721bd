' Builds and sends one serial command frame per call, according to the pending-command state
' PState, to a CAL2K unit or vessel. Each frame is an origin byte (HostID + 144), a destination
' byte (usually DestID + 176, sometimes 160 or a fixed 176), the command and two address bytes, a
' length byte, then either one data byte or a queued payload from TQue, and a closing carriage
' return. States that finish in one frame reset PState and the CO fields to 0. States 1, 2, 8, 9,
' 10, 12 and 14 leave PState set, so repeated calls poll, page through records or resend. The
' frame goes out through CommSend at the end unless a branch returns first.
Option Strict Off
Option Explicit On

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' C_Num is passed straight to CommSend and is also used as the unit index for the record count
	''' shown when a download finishes.
	''' </summary>
	Public Sub SendData(ByRef C_Num As Short)
		
		' Description of the command being sent, handed to CommSend together with the frame.
		Dim Msg As String
		Dim Dummy As Integer
		' Loop index over TQue payload bytes, and in state 10 the index of the heap slot being
		' deleted.
		Dim CheckSumCounter As Integer
        ' Character position 1 to 6 within a heap item's name in state 10.
        Dim Cnt As Integer
		
		'Send a message to the mscomm1 control
		
		'This is to verify that the host and the destination unit has not changed
		
		If OldHostID = 0 Then
			' On the first call, or after a mismatch reset, the current IDs become the baseline
			' that later calls are checked against.
			OldHostID = HostID
			OldDestID = DestID
		ElseIf OldHostID <> HostID Then 
			' A host change is checked before a destination change, so only one warning is shown
			' per call.
			MsgBox(MsgBoxFields(1), MsgBoxStyle.Information, MsgBoxFields(2))
			' Zeroing all four IDs makes the next call record whatever IDs are set then, instead
			' of warning again. PState 0 drops the pending command, which would otherwise go out
			' with the zeroed IDs.
			OldHostID = 0
			HostID = 0
			OldDestID = 0
			DestID = 0
			PState = 0
		ElseIf OldDestID <> DestID Then 
			MsgBox(MsgBoxFields(3), MsgBoxStyle.Information, MsgBoxFields(2))
			OldHostID = 0
			HostID = 0
			OldDestID = 0
			DestID = 0
			PState = 0
		End If
		
		' After a mismatch reset, PState is 0 here, so nothing is sent.
		Select Case PState
			Case 0 ' State 0 is the node saved for Nothing to send
				Exit Sub
				
				' Included in the list sent to the CAL2K on request using the "Who is there?" button
			Case 1
				Msg = "Getting the status of all the ONLINE calorimters - CMD14"

                ' CommCounter walks unit numbers 1 to 7, one poll per call; CODest becomes 177 to
                ' 183.
                CommCounter = CommCounter + 1

                ' On the eighth call the poll round is complete, the counters are cleared and no
                ' frame is sent on any of the paths below.
                If CommCounter > 7 Then
                    PState = 0
                    CommCounter = 0
                    COOrg = 0
                    CODest = 0

                    ' If no destination is chosen, or WhoisOnline(0, 0) is 1, the host's own ID is
                    ' used as the destination and recorded as the baseline, so the ID check at the
                    ' top does not warn on the next call.
                    If (DestID = 0) Or (WhoisOnline(0, 0) = 1) Then
                        DestID = HostID
                        OldDestID = HostID

                        lblDestNumber.Text = CStr(DestID)
                    End If

                    ' Refreshed the list, as The Heap may have been changed by someone 
                    ' else since the last look.
                    If Flag.SecondRefresh = False Then
                        ' The first completed round only sets the flag and calls WhoisThere;
                        ' Arrange_Status_Screen runs on a later completed round, once the flag is
                        ' already set.
                        Flag.SecondRefresh = True
                        Call WhoisThere()
                        Exit Sub
                    End If

                    ' Parse the WhoisThere() return from the Slave units and act upon
                    ' the results. This is the procedure Arrange_Status_Screen().
                    Arrange_Status_Screen()

                    If (Flag.AutoResults_BUSY = True) Then
                        ' Automatic result handling resumes only after the status screen has been
                        ' arranged.
                        AutoResults_DO.Enabled = True
                    End If

                    Exit Sub
                Else
                    ' try sending the Status request again
                    COOrg = (HostID + 144)
                    CODest = (CommCounter + 176)

                    ' Eight characters: origin, destination, command, address high, address low,
                    ' length, data, CR. Example: HostID 1, CommCounter 3 gives bytes 145 and 179
                    ' first.
                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                    CommRTH = 1
                    ' A receive threshold of 1 makes the serial control raise its receive event on
                    ' every incoming character.
                    Comm1.RThreshold = CommRTH
                End If

            Case 2

                Msg = "Downloading that memory data from the unit - CMD13"

                ' COAdr1 and COAdr2 form a 16-bit record index (high * 256 + low). The download
                ' ends once the last index (count - 1) has been fetched, or when the unit reports
                ' no records.
                If (WhoisOnline(DestID, 3) = 0) Or (COOrg <> 0 And COAdr1 * 256 + COAdr2 = WhoisOnline(DestID, 3) - 1) Then
                    ' Example: 300 records end the download once the index 299 (COAdr1 1, COAdr2
                    ' 43) has been requested.
                    lbldownload.Text = "DONE uploading " & WhoisOnline(C_Num, 3) & " records"

                    PState = 0
                    COOrg = 0
                    CODest = 0
                    PTry = 0
                    PTimes = 0
                    lblDLCNT.Visible = False
                    lblDLDis.Visible = False
                    ' Writes a log line to file number 11.
                    PrintLine(11, "CMD13 All Downloaded for DestID=" & DestID)

                    ' If set, all data in this result is dumped after upload, 
                    ' which should clear space up on the CAL2K for new transfers
                    If (Flag.AutoResults_BUSY = True) And (Flag.AutoDo_Busy = True) Then
                        ' Memory is cleared only for a download started by the automatic results
                        ' run, and only if the user enabled AutoDelete.
                        Flag.AutoDo_Busy = False
                        If User.AutoDelete = True Then
                            ClearMem()
                        End If
                    End If

                    Exit Sub
                Else
                    ' COOrg and CODest are nonzero only after an earlier request in this download,
                    ' so the first request uses the starting index unchanged and each later call
                    ' advances it by one.
                    If (COOrg <> 0) And (CODest <> 0) Then
                        COAdr2 = COAdr2 + 1
                        ' Carry into the high byte: index 0/255 becomes 1/0, i.e. record 256.
                        If COAdr2 = 256 Then
                            COAdr2 = 0
                            COAdr1 = COAdr1 + 1
                        End If

                        ' Shown one-based: index 1/0 displays 257.
                        lblDLCNT.Text = CStr(COAdr1 * 256 + COAdr2 + 1)
                    End If

                    COOrg = HostID + 144
                    CODest = DestID + 176

                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)

                    CommRTH = 1
                    Comm1.RThreshold = CommRTH
                End If

            Case 3
                Msg = "Download the setup file to the unit - CMD10"

                COOrg = HostID + 144
                CODest = DestID + 176
                ' TQue(0) holds the payload byte count and TQue(1..n) the bytes; the length byte
                ' is one less, so 5 queued bytes give COLen 4.
                COLen = TQue(0) - 1

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen)
                For CheckSumCounter = 1 To TQue(0)
                    CommOutput = CommOutput & Chr(TQue(CheckSumCounter))
                Next CheckSumCounter
                CommOutput = CommOutput & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

                ' Emptying the queue keeps this payload from being reused by a later queued
                ' command.
                TQue(0) = 0
                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0

            Case 4
                Msg = "Upload setup info from the unit - CMD17"
                COOrg = HostID + 144
                CODest = DestID + 176

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0
                SentReq = 1
                ' The save button becomes usable once the setup upload has been requested.
                btnSetupCaloSave.Enabled = True

            Case 5
                Msg = "Clear the result memeory - CMD22&13"
                COOrg = HostID + 144
                CODest = DestID + 176

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH
                ' Logged to the same file number 11 as the download messages.
                PrintLine(11, "Clearing the Memory - DestID=" & DestID)
                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0
                SentReq = 1

            Case 6
                Msg = "Set the DATE and TIME on CAL2K - CMD1"

                COOrg = HostID + 144
                ' The destination is 176 itself, with no DestID added.
                CODest = 176
                ' Same payload layout as state 3: COLen is the byte count minus one.
                COLen = TQue(0) - 1

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen)
                For CheckSumCounter = 1 To TQue(0)
                    CommOutput = CommOutput & Chr(TQue(CheckSumCounter))
                Next CheckSumCounter
                CommOutput = CommOutput & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

                TQue(0) = 0
                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0

            Case 7
                If WrongDestID <> 0 Then ' Sending in to the incorrect destination
                    Msg = "Stop Temperature download from Wrong Destination - CMD23"
                    COOrg = HostID + 144
                    ' WrongDestID is used as the full destination byte, without adding 176, and is
                    ' cleared so the next state-7 frame goes to DestID.
                    CODest = WrongDestID

                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)

                    If COData = 0 Then ' Command for COMMCR 
                        CommRTH = 1
                    Else ' Command for COMMMC - Ready to send the next data
                        CommRTH = 1
                    End If

                    WrongDestID = 0
                    Comm1.RThreshold = CommRTH
                Else
                    Msg = "Start the Temperature download"
                    COOrg = HostID + 144
                    CODest = DestID + 176

                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)

                    If COData = 0 Then ' Command for COMMCR 
                        CommRTH = 1
                    Else ' Command for COMMMC - Ready to send the next data
                        CommRTH = 1
                    End If

                    Comm1.RThreshold = CommRTH
                End If
                ' Both branches are one-shot, so the reset is shared.
                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0
                SentReq = 1

            Case 8
                Msg = "This is the Status request after each temp reading - CMD14"

                COOrg = HostID + 144
                ' PState is not reset, so every call resends this status request until PState is
                ' changed.
                CODest = DestID + 176

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

            Case 9
                Msg = "Reading the HEAP info - CMD19"

                COOrg = HostID + 144
                ' Like state 6, this goes to the fixed destination 176 and PState stays 9.
                CODest = 176

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

            Case 10
                Msg = "Deleting heap items - CMD3"

                ' Finds the first heap slot from 1 to 46 whose flag (column 0) is 1.
                For CheckSumCounter = 1 To 46
                    If HeapData(CheckSumCounter, 0) = 1 Then Exit For
                Next CheckSumCounter

                ' When no slot is flagged the loop runs out and leaves the counter at 47.
                If CheckSumCounter <= 46 Then
                    COOrg = HostID + 144
                    CODest = 176

                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen)

                    ' A zero byte follows the length byte, ahead of the six name characters.
                    CommOutput = CommOutput + (Chr(0))

                    For Cnt = 1 To 6
                        ' GetChar is one-based and needs the string in column 4 to hold at least
                        ' six characters.
                        CommOutput = CommOutput & GetChar(HeapData(CheckSumCounter, 4), Cnt)
                    Next

                    CommOutput = CommOutput & Chr(13)
                    CommRTH = 1
                    Comm1.RThreshold = CommRTH


                    ' Clearing the flag lets the next call, still in state 10, delete the next
                    ' flagged item.
                    HeapData(CheckSumCounter, 0) = 0
                Else
                    Dim TmpProgress As frmProgress = New frmProgress
                    TmpProgress.Visible = True
                    'show the progress bar
                    If ProgressTxt = vbNullString Then ProgressTxt = ProgressFields(7)
                    TmpProgress.lblProgress.Text = ProgressTxt
                    ProgressValue = 0
                    TmpProgress.ProgressBar1.Value = ProgressValue
                    ' The progress bar runs from 0 to 6.
                    ProgressMax = 6
                    TmpProgress.ProgressBar1.Maximum = ProgressMax
                    TmpProgress.Progress_Timer.Enabled = True

                    CommCounter = 0
                    ' With PState 8, later calls rebuild a frame from the CO fields set below, so
                    ' command 19 keeps being resent until those fields or PState change.
                    PState = 8

                    HeapLoad = 0
                    HeapCounter = 0

                    ' Sets up the command-19 request to address 1/0 that follows the deletions.
                    COCmd = 19
                    COAdr1 = 1
                    COAdr2 = 0
                    COLen = 0
                    COData = 249 ' sent backwards so CAL2K obtiains it in forward

                    COOrg = HostID + 144
                    CODest = DestID + 176

                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                    CommRTH = 1
                    Comm1.RThreshold = CommRTH
                End If
            Case 11
                Msg = "Uploading data from CAL2K vessel to PC - CMD29"

                COOrg = HostID + 144
                ' Vessel commands 11 to 13 use base 160 for the destination instead of 176.
                CODest = DestID + 160

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0

            Case 12
                Msg = "Reading the Calibration Curves info - CMD30"

                COOrg = HostID + 144
                ' PState is left at 12, so each call resends this request.
                CODest = DestID + 160

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

            Case 13
                Msg = "Download the calibration curve to the vessel - CMD24"

                COOrg = HostID + 144
                CODest = DestID + 160
                ' Same payload layout as states 3 and 6.
                COLen = TQue(0) - 1

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen)
                For CheckSumCounter = 1 To TQue(0)
                    CommOutput = CommOutput & Chr(TQue(CheckSumCounter))
                Next CheckSumCounter
                CommOutput = CommOutput & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

                TQue(0) = 0
                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0

            Case 14
                Msg = "This is the Status request after each temp reading - CMD14"

                COOrg = HostID + 144
                ' Identical to state 8 and likewise left active.
                CODest = DestID + 176

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH

            Case 15
                Msg = "Resetting the Calorimeter XX"
                COOrg = HostID + 144
                CODest = DestID + 176

                CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                CommRTH = 1
                Comm1.RThreshold = CommRTH
                ' Logged to file number 11; the reset request is one-shot.
                PrintLine(11, "Resetting the Calorimeter")
                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0

            Case 16
                Msg = "PC Operation -> Set or Receive Data - CMD21"
                COOrg = HostID + 144
                CODest = DestID + 176
                ' A count of 0 or 1 means no operator data is queued, so a request frame with
                ' length 0 and the single data byte goes out.
                If (TQue(0) = 1) Or (TQue(0) = 0) Then ' Request data - null string
                    COLen = 0
                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen) & Chr(COData) & Chr(13)
                Else
                    ' Here the last queued slot is not sent: TQue(0) = 4 sends TQue(1..3) with
                    ' COLen 2.
                    COLen = TQue(0) - 2
                    CommOutput = Chr(COOrg) & Chr(CODest) & Chr(COCmd) & Chr(COAdr1) & Chr(COAdr2) & Chr(COLen)
                    For CheckSumCounter = 1 To TQue(0) - 1
                        CommOutput = CommOutput & Chr(TQue(CheckSumCounter))
                    Next CheckSumCounter
                    CommOutput = CommOutput & Chr(13)
                End If

                ' Once the operator's value is in a frame, polling goes on.
                CMD21SendMass = False

                CommRTH = 1
                Comm1.RThreshold = CommRTH

                ' The queue is left at 1 rather than 0; this state treats both as empty.
                TQue(0) = 1
                PState = 0
                COOrg = 0
                CODest = 0
                PTry = 0
                PTimes = 0

        End Select
        ' Reached by every state except 0 and the branches that return early.
        CommSend(CommOutput, C_Num, Msg)
    End Sub
End Class
