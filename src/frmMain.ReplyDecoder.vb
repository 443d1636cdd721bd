' Decodes one received reply frame held in C2General_old.rx and applies it to shared state and to
' the form's controls. After logging the frame byte by byte, a one-byte frame is treated as a host
' announcement and answered through SendData. Longer frames are dispatched on their third byte,
' the command. Each branch reads fixed byte positions, converts 4-byte fields with FloatDec and
' formats them with Period_CommaVal, then fills setup boxes or updates the Op record, temperature
' readings, heap or calibration tables. Many branches then set the poll fields (PState, COCmd,
' COAdr1/2, COLen, COData) and ping or send again, so PState set by one reply decides how the next
' command 14 reply is read.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs once per received frame and expects rx to hold the whole frame. Any runtime error jumps
	''' to DebugMessage and ends the sub with no message. Reading past the end of a short frame
	''' makes Mid return an empty string and Asc fail, so processing stops partway through a branch
	''' and keeps whatever was already assigned.
	''' </summary>
	Public Sub CommDo()
        On Error GoTo DebugMessage
        Dim DdTemp As Short
        lblCommRx.BackColor = System.Drawing.Color.Red
        TimerRx.Enabled = True
        Dim sRi As String
        Dim sDeType As String
        Dim md13CalSerial As Object
		Dim shCalStat As Short
		Dim strTemp As String = ""
		Dim k As Integer = 1
		Dim shNum0 As Short
		Dim frmLoadCali1 As frmLoadCali
		Dim moFuel As Boolean
		Dim k00 As Boolean
		Dim md18PID4 As Integer
		Dim bStarted As Boolean
        Dim s As Short
		Dim sngStat As Single
		Dim sngMass As Single

        ' Builds a log string of "index=code" pairs. For example, bytes 65, 66, 14 give " 1=65
        ' 2=66 3=14", and the next step prefixes "CMD=14 ". A frame of two bytes or fewer is
        ' labelled PING instead.
        s = Len(C2General_old.rx)
        For shNum0 = k To s
            strTemp = strTemp & " " & shNum0 & "=" & Asc(Mid(C2General_old.rx, shNum0, 1))
        Next shNum0

        If Len(C2General_old.rx) > 2 Then
            strTemp = "CMD=" & Asc(Mid(C2General_old.rx, 3, 1)) & " " & strTemp

        Else
            strTemp = "PING " & strTemp
        End If
        ' Writes to file number 11, which must already be open, or the error handler ends the sub
        ' here.
        PrintLine(11, "CommDo Len(rx$) = " & Len(C2General_old.rx) & " Comm1_RTH=" & Comm1.RThreshold & " CommData=" & strTemp)

        ' The busy flag and its timer are cleared before any decoding, so a reply ends the busy
        ' state even if decoding later fails.
        C2General_old.PBusy = 0
        Comm_Busy_Timer.Enabled = False
        ' For a single byte, a value above 128 whose low nibble is 7 carries a host id in bits 4
        ' to 6. For example, 167 passes both tests, Fix(167/16)=10, and 10 And 7 = 2, so HostID is
        ' 2. For 135 the id works out to 0 and is forced to 1. Any other single byte is ignored,
        ' and both cases exit here.
        If Len(C2General_old.rx) = 1 Then
            'If rx comes back with something other than PING or 141 then send a 141
            DdTemp = Asc(C2General_old.rx)
            If DdTemp > 128 And (DdTemp And 15) = 7 Then
                C2General_old.HostID = Fix(DdTemp / 16) And 7
                If C2General_old.HostID = 0 Then C2General_old.HostID = 1
                SendData(C2General_old.HostID)
            End If
            Exit Sub
        End If
        ' Byte 3 is the command. A two-byte frame makes Asc fail here and ends the sub through the
        ' error handler.
        C2General_old.cmd = Asc(Mid(C2General_old.rx, 3, 1))
        If C2General_old.cmd = 99 And Comm1.RThreshold < 71 Then
        Else
        End If
        Select Case C2General_old.cmd
            ' Command 14 replies are read according to PState, the request that is in progress.
            Case 14
                Select Case C2General_old.PState
                    ' PState 1 is a station scan, and CommCounter is the station just polled.
                    ' WhoisOnline(0,0) counts the responders, and column 1 of rows 1 and up lists
                    ' them in answer order. Row CommCounter holds the id in column 2 and three
                    ' fields from bytes 13 to 16.
                    Case 1
                        If Len(C2General_old.rx) > 16 Then
                            C2General_old.WhoisOnline(0, 0) = C2General_old.WhoisOnline(0, 0) + 1
                            C2General_old.WhoisOnline(C2General_old.WhoisOnline(0, 0), 1) = C2General_old.CommCounter
                            C2General_old.WhoisOnline(C2General_old.CommCounter, 2) = C2General_old.CommCounter
                            ' Bytes 13 and 14 form a big-endian number that is masked to its low
                            ' 11 bits. For example, 10 and 5 give 2565, and 2565 And 2047 = 517.
                            C2General_old.WhoisOnline(C2General_old.CommCounter, 3) = ((Asc(Mid(C2General_old.rx, 13, 1)) * 256 + Asc(Mid(C2General_old.rx, 14, 1))) And 2047)
                            C2General_old.WhoisOnline(C2General_old.CommCounter, 4) = Asc(Mid(C2General_old.rx, 16, 1))
                            C2General_old.WhoisOnline(C2General_old.CommCounter, 5) = Asc(Mid(C2General_old.rx, 15, 1))
                            If C2General_old.CommCounter = C2General_old.DestID Then C2General_old.CheckDestId = True
                            ' Once station 7 has answered, a nonzero DestID that never matched a
                            ' responder falls back to HostID.
                            If C2General_old.CommCounter = 7 And C2General_old.CheckDestId = False And C2General_old.DestID <> 0 Then
                                C2General_old.DestID = C2General_old.HostID
                                C2General_old.CheckDestId = False
                            End If
                            SendData(C2General_old.CommCounter)
                            'add to display
                            C2General_old.UplNum(1).Text = C2General_old.WhoisOnline(C2General_old.DestID, 3)
                        Else
                            ' A reply of 16 bytes or fewer rebuilds the log string, lowers
                            ' CommCounter by one, and passes the lowered value to SendData.
                            strTemp = ""
                            For shNum0 = 1 To Len(C2General_old.rx)
                                strTemp = strTemp & " " & shNum0 & "=" & Asc(Mid(C2General_old.rx, shNum0, 1))
                            Next shNum0

                            strTemp = "CMD=" & Asc(Mid(C2General_old.rx, 3, 1)) & " " & strTemp
                            C2General_old.CommCounter = C2General_old.CommCounter - 1
                            SendData(C2General_old.CommCounter)

                        End If
                    ' PState 14 refreshes only the DestID row. It then clears PState and the
                    ' origin, destination, try and count fields, which returns the poll to idle.
                    Case 14
                        If Len(C2General_old.rx) > 16 Then
                            C2General_old.WhoisOnline(C2General_old.DestID, 3) = ((Asc(Mid(C2General_old.rx, 13, 1)) * 256 + Asc(Mid(C2General_old.rx, 14, 1))) And 2047)
                            C2General_old.WhoisOnline(C2General_old.DestID, 4) = Asc(Mid(C2General_old.rx, 16, 1))
                            C2General_old.WhoisOnline(C2General_old.DestID, 5) = Asc(Mid(C2General_old.rx, 15, 1))
                            C2General_old.PState = 0
                            C2General_old.COOrg = 0
                            C2General_old.CODest = 0
                            C2General_old.PTry = 0
                            C2General_old.PTimes = 0
                        End If
                    ' PState 8 updates columns 3 and 4 of the DestID row. Bit 16 of byte 16 starts
                    ' saving the temperature curve, as the prompt text below states.
                    Case 8
                        If Len(C2General_old.rx) > 16 Then
                            C2General_old.WhoisOnline(C2General_old.DestID, 3) = ((Asc(Mid(C2General_old.rx, 13, 1)) * 256 + Asc(Mid(C2General_old.rx, 14, 1))) And 2047)
                            C2General_old.WhoisOnline(C2General_old.DestID, 4) = Asc(Mid(C2General_old.rx, 16, 1))
                            If (C2General_old.WhoisOnline(C2General_old.DestID, 4) And 16) Then
                                ' The status label gains StatFields(10). If the label already has
                                ' text, the new text is joined with " + ", so repeated replies
                                ' keep adding to it.
                                C2General_old.TDrawStatus = &H10
                                If C2General_old.lblTCal2kStat.Text = "" Then
                                    C2General_old.lblTCal2kStat.Text = C2General_old.StatFields(10)
                                Else
                                    C2General_old.lblTCal2kStat.Text = C2General_old.lblTCal2kStat.Text & " + " & C2General_old.StatFields(10)
                                End If

                                ' BusySaving is set to 1 here and never cleared in this sub, so
                                ' the save dialog runs at most once until other code resets it.
                                ' TDrawEndPos is the draw position scaled down by TDrawJump; for
                                ' example, 600 / 5 gives 120.
                                If C2General_old.BusySaving = 0 Then
                                    C2General_old.btnT(5).Enabled = True
                                    C2General_old.BusySaving = 1
                                    C2General_old.TDrawEndPos = C2General_old.TDrawPos / C2General_old.TDrawJump
                                    Dim msg As String
                                    Dim _title As String
                                    Dim _default As String
                                    msg = "Saving the Temperature curve of the just completed determination." & " Please enter a description of this temperature curve."
                                    _title = "Temperature Curve needs a Description"
                                    _default = "Sample ID Number"
                                    ' Display message, title, and default value.
                                    md13CalSerial = VB.InputBox(msg, _title, _default)
                                    If md13CalSerial <> "" Then
                                        C2General_old.TDSaveDesc = md13CalSerial
                                    End If
                                    Save_TD()
                                    ' The first row written is 21 - TDrawFirePos, moved one later
                                    ' when TDraw0 at 20 - TDrawFirePos is 0. For example, with
                                    ' TDrawFirePos 5, TDraw0(15) is checked; if it is 0 the loop
                                    ' starts at 17, otherwise at 16. The loop runs to TDrawEndPos
                                    ' - 1.
                                    If C2General_old.TDraw0(20 - C2General_old.TDrawFirePos) = 0 Then
                                        C2General_old.TDrawFirePos = C2General_old.TDrawFirePos - 1
                                    End If
                                    For s = 21 - C2General_old.TDrawFirePos To C2General_old.TDrawEndPos - 1
                                        ' Each row goes to file number 5 as the index, TDraw0,
                                        ' TDrift, TDraw1 to TDraw8 and TDraw9_Org, separated by
                                        ' commas.
                                        PrintLine(5, s & ", " & C2General_old.TDraw0(s) & ", " & C2General_old.TDrift(s) & ", " & C2General_old.TDraw1(s) & ", " & C2General_old.TDraw2(s) & ", " & C2General_old.TDraw3(s) & ", " & C2General_old.TDraw4(s) & ", " & C2General_old.TDraw5(s) & ", " & C2General_old.TDraw6(s) & ", " & C2General_old.TDraw7(s) & ", " & C2General_old.TDraw8(s) & ", " & C2General_old.TDraw9_Org(s))
                                    Next s
                                    ' Save_TD runs both before and after the rows are written.
                                    ' DrawPoint then redraws at the end position, and PBMaster
                                    ' follows.
                                    Save_TD()
                                    Call DrawPoint(C2General_old.TDrawEndPos)
                                    PBMaster()
                                End If
                            End If
                            ' Any reply over 16 bytes returns the poll to idle here, whether or
                            ' not the save bit was set.
                            C2General_old.PState = 0
                            C2General_old.COOrg = 0
                            C2General_old.CODest = 0
                            C2General_old.PTry = 0
                            C2General_old.PTimes = 0
                        End If
                End Select
            ' Command 13 appends each byte to lblDownLoad as two hex digits and a space; for
            ' example, 60 becomes "3C ". The loop count is the length And 127, so a frame of 130
            ' bytes shows only 2 bytes. cntPass counts these frames and is passed to
            ' Result_Download before the next ping.
            Case 13
                For shNum0 = 1 To (Len(C2General_old.rx) And 127)
                    lblDownLoad.Text = lblDownLoad.Text & Hex(Fix(Asc(Mid(C2General_old.rx, shNum0, 1)) / 16))
                    lblDownLoad.Text = lblDownLoad.Text & Hex((Asc(Mid(C2General_old.rx, shNum0, 1))) And 15)
                    lblDownLoad.Text = lblDownLoad.Text & " "
                Next shNum0

                C2General_old.cntPass = C2General_old.cntPass + 1

                Result_Download(C2General_old.cntPass)

                CommSendPing("Ping-Upload of memeory")
            ' When Dual_Stat is set, only byte 15 (24 - 9) is read, into CaliVesselNum. A value of
            ' 1 opens a new frmLoadCali and 2 runs CaliSaveFileDo. Dual_Stat is then reset to 0,
            ' so the next command 29 frame fills the setup blocks instead.
            Case 29
                If C2General_old.Dual_Stat > 0 Then
                    C2General_old.CaliVesselNum = Asc(Mid(C2General_old.rx, 24 - 9, 1))

                    If C2General_old.Dual_Stat = 1 Then
                        frmLoadCali1 = New frmLoadCali()
                        frmLoadCali1.Visible = True
                    End If

                    If C2General_old.Dual_Stat = 2 Then
                        CaliSaveFileDo()
                    End If
                    C2General_old.Dual_Stat = 0
                Else
                    'copy down SUBlock 23
                    C2General_old.SUBlock23t(1).Text = CStr(Mid(C2General_old.rx, 7, 8))
                    ' Block 23 takes bytes 7 to 14 and 18 to 33 as text. For this and blocks 24 to
                    ' 27, UserAccess(n,1) = 1 disables the block's boxes after they are filled.
                    C2General_old.SUBlock23t(2).Text = CStr(Mid(C2General_old.rx, 18, 16))
                    If C2General_old.UserAccess(23, 1) = 1 Then
                        C2General_old.SUBlock23t(1).Enabled = False

                        C2General_old.SUBlock23t(2).Enabled = False

                    End If

                    ' Bytes 16 and 17 form a big-endian number; for example, 1 and 44 give 300.
                    C2General_old.SUBlock24t(2).Text = CStr(Asc(Mid(C2General_old.rx, 16, 1)) * 256 + Asc(Mid(C2General_old.rx, 17, 1)))
                    If C2General_old.UserAccess(24, 1) = 1 Then

                        C2General_old.SUBlock24t(1).Enabled = False

                        C2General_old.SUBlock24t(2).Enabled = False

                    End If

                    C2General_old.SUBlock24t(1).Text = ""
                    ' Byte 15 is tested bit by bit, so a byte with two flags set, such as 3, shows
                    ' both. Any flag other than 1 is added with a leading "
                    ' - ".
                    If (Asc(Mid(C2General_old.rx, 15, 1)) And 1) = 1 Then C2General_old.SUBlock24t(1).Text = "CAL"
                    If (Asc(Mid(C2General_old.rx, 15, 1)) And 2) = 2 Then C2General_old.SUBlock24t(1).Text = C2General_old.SUBlock24t(1).Text & " - FLT"
                    If (Asc(Mid(C2General_old.rx, 15, 1)) And 4) = 4 Then C2General_old.SUBlock24t(1).Text = C2General_old.SUBlock24t(1).Text & " - NRE"
                    If (Asc(Mid(C2General_old.rx, 15, 1)) And 8) = 8 Then C2General_old.SUBlock24t(1).Text = C2General_old.SUBlock24t(1).Text & " - REC"
                    If (Asc(Mid(C2General_old.rx, 15, 1)) And 16) = 16 Then C2General_old.SUBlock24t(1).Text = C2General_old.SUBlock24t(1).Text & " - MAS"
                    If (Asc(Mid(C2General_old.rx, 15, 1)) And 32) = 32 Then C2General_old.SUBlock24t(1).Text = C2General_old.SUBlock24t(1).Text & " - EXP"



                    ' Block 25 takes bytes 34 to 49 and 50 to 65, and block 26 takes bytes 66 to
                    ' 97, all as raw text.
                    C2General_old.SUBlock25t(1).Text = Mid(C2General_old.rx, 34, 16)
                    C2General_old.SUBlock25t(2).Text = Mid(C2General_old.rx, 50, 16)

                    If C2General_old.UserAccess(25, 1) = 1 Then
                        C2General_old.SUBlock25t(1).Enabled = False
                        C2General_old.SUBlock25t(2).Enabled = False

                    End If
                    C2General_old.SUBlock26t(1).Text = Mid(C2General_old.rx, 66, 32)
                    If C2General_old.UserAccess(26, 1) = 1 Then C2General_old.SUBlock26t(1).Enabled = False

                    ' Block 27 shows byte 98 as a number, and the 4-byte float at bytes 99 to 102.
                    C2General_old.SUBlock27t(1).Text = Asc(Mid(C2General_old.rx, 98, 1))

                    C2General_old.SUBlock27t(2).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 100 - 1, 4))))

                    If C2General_old.UserAccess(27, 1) = 1 Then
                        C2General_old.SUBlock27t(1).Enabled = False

                        C2General_old.SUBlock27t(2).Enabled = False

                    End If


                End If
            ' Command 17 loads the setup screen. Unlike command 13, the hex dump here covers the
            ' full frame length.
            Case 17
                For shNum0 = 1 To Len(C2General_old.rx)
                    lblDownLoad.Text = lblDownLoad.Text & Hex(Fix(Asc(Mid(C2General_old.rx, shNum0, 1)) / 16))
                    lblDownLoad.Text = lblDownLoad.Text & Hex((Asc(Mid(C2General_old.rx, shNum0, 1))) And 15)
                    lblDownLoad.Text = lblDownLoad.Text & " "
                Next shNum0
                ' Byte 7 is written to the text box and read back with Val. Bits 1, 2, 4, 8, 16
                ' and 32 then set the six on/off pairs, which must not rebuild the byte meanwhile.
                BuildInProgress = True
                C2General_old.SUBlock16t(1).Text = Asc(Mid(C2General_old.rx, 7, 1))
                ' A nonzero And result counts as True. For example, byte 7 = 5 checks On for pairs
                ' 1 and 3 and Off for pairs 2, 4, 5 and 6.
                If Val(C2General_old.SUBlock16t(1).Text) And 1 Then
                    C2General_old.SUBlock16rOn(1).Checked = True
                Else
                    C2General_old.SUBlock16rOff(1).Checked = True
                End If
                If Val(C2General_old.SUBlock16t(1).Text) And 2 Then
                    C2General_old.SUBlock16rOn(2).Checked = True
                Else
                    C2General_old.SUBlock16rOff(2).Checked = True
                End If
                If Val(C2General_old.SUBlock16t(1).Text) And 4 Then
                    C2General_old.SUBlock16rOn(3).Checked = True
                Else
                    C2General_old.SUBlock16rOff(3).Checked = True
                End If
                If Val(C2General_old.SUBlock16t(1).Text) And 8 Then
                    C2General_old.SUBlock16rOn(4).Checked = True
                Else
                    C2General_old.SUBlock16rOff(4).Checked = True
                End If
                If Val(C2General_old.SUBlock16t(1).Text) And 16 Then
                    C2General_old.SUBlock16rOn(5).Checked = True
                Else
                    C2General_old.SUBlock16rOff(5).Checked = True
                End If
                If Val(C2General_old.SUBlock16t(1).Text) And 32 Then
                    C2General_old.SUBlock16rOn(6).Checked = True
                Else
                    C2General_old.SUBlock16rOff(6).Checked = True
                End If

                ' Each label gets its stored base text plus the BTU_Display suffix before the
                ' values are filled.
                C2General_old.SUBlock1(1).Text = C2General_old.SUBlock1Text(1) & BTU_Display()
                C2General_old.SUBlock2(4).Text = C2General_old.SUBlock2Text(4) & BTU_Display()
                C2General_old.SUBlock1(3).Text = C2General_old.SUBlock1Text(3) & BTU_Display()
                C2General_old.SUBlock1(4).Text = C2General_old.SUBlock1Text(4) & BTU_Display()
                C2General_old.SUBlock4(2).Text = C2General_old.SUBlock4Text(2) & BTU_Display()

                '1.1a
                C2General_old.SUBlock3t(4).Text = Asc(Mid(C2General_old.rx, 8, 1))
                ' Positions written as n - 1 read from byte n - 1. Byte 8 goes to SUBlock3t(4),
                ' bytes 9 to 12 are a heat value passed through Btu_to_Other, and bytes 13 to 16
                ' are a plain float.
                C2General_old.SUBlock1t(1).Text = Period_CommaVal(Btu_to_Other(FloatDec(CStr(Mid(C2General_old.rx, 10 - 1, 4)))))
                C2General_old.SUBlock1t(2).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 14 - 1, 4))))

                '2.1a
                C2General_old.SUBlock2t(1).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 18 - 1, 4))))
                ' Single bytes at 21 and 30 are tenths; for example, 45 shows as 4.5. Bytes 17 to
                ' 20 and 22 to 25 are floats, and bytes 26 to 29 are converted through
                ' Btu_to_Other.
                C2General_old.SUBlock2t(2).Text = Period_CommaVal(DecimalFormat(Asc(Mid(C2General_old.rx, 22 - 1, 1)) / 10, 1))
                C2General_old.SUBlock2t(3).Text = Period_CommaVal(FloatDec(Mid(C2General_old.rx, 22, 4)))
                C2General_old.SUBlock2t(4).Text = Period_CommaVal(Btu_to_Other(FloatDec(Mid(C2General_old.rx, 26, 4))))
                C2General_old.SUBlock2t(5).Text = Period_CommaVal(DecimalFormat(Asc(Mid(C2General_old.rx, 30, 1)) / 10, 1))

                '1.2
                C2General_old.SUBlock1t(3).Text = Period_CommaVal(Btu_to_Other(FloatDec(CStr(Mid(C2General_old.rx, 31, 4)))))
                ' Bytes 31 to 34 and 35 to 38 are heat values, both converted through
                ' Btu_to_Other.
                C2General_old.SUBlock1t(4).Text = Period_CommaVal(Btu_to_Other(FloatDec(Mid(C2General_old.rx, 35, 4))))

                '4.2
                C2General_old.SUBlock4t(2).Text = Period_CommaVal(Btu_to_Other(FloatDec(CStr(Mid(C2General_old.rx, 39, 4)))))
                ' Bytes 39 to 42 are converted through Btu_to_Other and bytes 43 to 46 are not.
                ' Byte 47 goes to SUBlock3t(1) as a number.
                C2General_old.SUBlock4t(3).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 43, 4))))

                C2General_old.SUBlock3t(1).Text = Asc(Mid(C2General_old.rx, 47, 1))

                ' Byte 48 is divided by 6 and given 2 decimals; for example, 75 gives 12.5.
                C2General_old.SUBlock4t(6).Text = Period_CommaVal(DecimalFormat((Asc(Mid(C2General_old.rx, 48, 1)) / 6), 2))

                ' The sample number uses bytes 53 and 54 with the top bit of 53 dropped, padded to
                ' four digits. For example, 0 and 42 give "0042". Right keeps only the last four
                ' digits, so 12345 becomes "2345". The four text bytes 49 to 52 come in front.
                ' Commands 21, 19 and 30 use the same pattern.
                C2General_old.md13SampleID = ((Asc(Mid(C2General_old.rx, 53, 1)) And 127) * 256 + Asc(Mid(C2General_old.rx, 54, 1)))
                C2General_old.md13SampleID = VB.Right("0000" & C2General_old.md13SampleID, 4)
                C2General_old.SUBlock3t(2).Text = Mid(C2General_old.rx, 49, 4) & C2General_old.md13SampleID

                ' Bytes 55 to 62 fill SUBlock11t(1) to (8) as numbers.
                For s = 1 To 8
                    C2General_old.SUBlock11t(s).Text = Asc(Mid(C2General_old.rx, 54 + s, 1))
                Next s

                ' Bytes 63 to 66 and 67 to 70 are floats, and bytes 71 to 78 are raw text.
                C2General_old.SUBlock4t(4).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 64 - 1, 4))))
                C2General_old.SUBlock4t(5).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 68 - 1, 4))))
                C2General_old.SUBlock3t(3).Text = Mid(C2General_old.rx, 72 - 1, 8)

                ' Bytes 79 to 82 are a plain float, and bytes 83 to 86 are converted through
                ' Btu_to_Other.
                C2General_old.SUBlock8t(1).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 80 - 1, 4))))
                C2General_old.SUBlock8t(2).Text = Period_CommaVal(Btu_to_Other(FloatDec(CStr(Mid(C2General_old.rx, 84 - 1, 4)))))

                ' Str adds a leading space for non-negative values, so byte 87 = 7 shows as " 7".
                ' Bytes 87 to 90 fill the four boxes.
                C2General_old.SUBlock12t(1).Text = Str(Asc(Mid(C2General_old.rx, 88 - 1, 1)))
                C2General_old.SUBlock12t(2).Text = Str(Asc(Mid(C2General_old.rx, 89 - 1, 1)))
                C2General_old.SUBlock12t(3).Text = Str(Asc(Mid(C2General_old.rx, 90 - 1, 1)))
                C2General_old.SUBlock12t(4).Text = Str(Asc(Mid(C2General_old.rx, 91 - 1, 1)))

                ' Bytes 91 to 94 and 95 to 98 are plain floats.
                C2General_old.SUBlock8t(3).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 92 - 1, 4))))
                C2General_old.SUBlock8t(4).Text = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 96 - 1, 4))))

                ' Bytes 103 and 104 are a big-endian number. Bytes 105 to 112, 113 to 116 and 117
                ' to 132 are raw text.
                C2General_old.SUBlock14t(3).Text = Asc(Mid(C2General_old.rx, 104 - 1, 1)) * 256 + Asc(Mid(C2General_old.rx, 105 - 1, 1))
                C2General_old.SUBlock14t(1).Text = Mid(C2General_old.rx, 106 - 1, 8)
                C2General_old.SUBlock14t(4).Text = Mid(C2General_old.rx, 114 - 1, 4)
                C2General_old.SUBlock14t(2).Text = Mid(C2General_old.rx, 118 - 1, 16)

                ' Byte 133 drives SUBlock17 pairs 1 to 6 by bits 1 to 32, the same way byte 7
                ' drives the SUBlock16 pairs. The box is rewritten with the same byte before the
                ' bit 32 test, which gives the same result.
                C2General_old.SUBlock17t(1).Text = Asc(Mid(C2General_old.rx, 134 - 1, 1))
                If Val(C2General_old.SUBlock17t(1).Text) And 1 Then
                    C2General_old.SUBlock17rOn(1).Checked = True
                Else
                    C2General_old.SUBlock17rOff(1).Checked = True
                End If
                If Val(C2General_old.SUBlock17t(1).Text) And 2 Then
                    C2General_old.SUBlock17rOn(2).Checked = True
                Else
                    C2General_old.SUBlock17rOff(2).Checked = True
                End If
                If Val(C2General_old.SUBlock17t(1).Text) And 4 Then
                    C2General_old.SUBlock17rOn(3).Checked = True
                Else
                    C2General_old.SUBlock17rOff(3).Checked = True
                End If
                If Val(C2General_old.SUBlock17t(1).Text) And 8 Then
                    C2General_old.SUBlock17rOn(4).Checked = True
                Else
                    C2General_old.SUBlock17rOff(4).Checked = True
                End If
                If Val(C2General_old.SUBlock17t(1).Text) And 16 Then
                    C2General_old.SUBlock17rOn(5).Checked = True
                Else
                    C2General_old.SUBlock17rOff(5).Checked = True
                End If

                C2General_old.SUBlock17t(1).Text = Asc(Mid(C2General_old.rx, 134 - 1, 1))
                If Val(C2General_old.SUBlock17t(1).Text) And 32 Then
                    C2General_old.SUBlock17rOn(6).Checked = True
                Else
                    C2General_old.SUBlock17rOff(6).Checked = True
                End If

                ' For byte 134, only the value 253 selects Off for pair 7; any other value selects
                ' On.
                C2General_old.SUBlock17t(2).Text = Asc(Mid(C2General_old.rx, 135 - 1, 1))
                If Val(C2General_old.SUBlock17t(2).Text) = 253 Then
                    C2General_old.SUBlock17rOff(7).Checked = True
                Else
                    C2General_old.SUBlock17rOn(7).Checked = True
                End If
                ' BuildInProgress is cleared only after every on/off pair has been set.
                BuildInProgress = False

                CommSendPing("Ping-Download of setup memory")

            ' Command 21 fills the Op record and needs a nonzero DestID. Byte 1 must be 0 or 176 +
            ' DestID; for example, DestID 3 expects 179. Any other byte, or an inactive
            ' temperature unit, skips the update, but the log line below is still written.
            Case 21
                If C2General_old.DestID = 0 Then Exit Select
                C2General_old.CODest = 176 + C2General_old.DestID
                If (Asc(Mid(C2General_old.rx, 1, 1))) = 0 Then
                    moFuel = False
                    k00 = True
                Else
                    If C2General_old.CODest <> (Asc(Mid(C2General_old.rx, 1, 1))) Then
                        k00 = False
                        moFuel = True
                    Else
                        k00 = True
                    End If
                End If
                ' The temperature unit must be in active state so that Op data is ready to see
                If C2General_old.TDActive = False Then
                    k00 = False
                    moFuel = True
                End If
                If k00 = True Then
                    ' Bytes 7 to 10 are four status bytes, and bytes 11 to 14 are the mass float.
                    C2General_old.Op.Status1 = (Asc(Mid(C2General_old.rx, 7, 1)))
                    C2General_old.Op.Status2 = (Asc(Mid(C2General_old.rx, 8, 1)))
                    C2General_old.Op.Status3 = (Asc(Mid(C2General_old.rx, 9, 1)))
                    C2General_old.Op.Status4 = (Asc(Mid(C2General_old.rx, 10, 1)))
                    C2General_old.Op.Mass = FloatDec(CStr(Mid(C2General_old.rx, 11, 4)))

                    C2General_old.md13SampleID = ((Asc(Mid(C2General_old.rx, 19, 1)) And 127) * 256 + Asc(Mid(C2General_old.rx, 20, 1)))
                    C2General_old.md13SampleID = VB.Right("0000" & C2General_old.md13SampleID, 4)
                    ' The SID is text bytes 15 to 18 followed by the padded number from bytes 19
                    ' and 20.
                    C2General_old.Op.SID = Mid(C2General_old.rx, 15, 4) & C2General_old.md13SampleID

                    C2General_old.Op.GID = (Mid(C2General_old.rx, 21, 8))
                    C2General_old.Op.Temp = VB.Format(FloatDec(CStr(Mid(C2General_old.rx, 29, 4))), "#0.0###")
                    ' Asc reads only the first character, so only byte 33 is used. Its high nibble
                    ' chooses a CaliFields label and its low nibble becomes CaliNum. For example,
                    ' 35 gives high nibble 2, so the label is CaliFields(21) and CaliNum is "3".
                    ' High nibbles of 6 and above leave CaliDetails holding the raw byte value.
                    C2General_old.Op.CaliDetails = Asc(Mid(C2General_old.rx, 33, 6))

                    md18PID4 = Fix(C2General_old.Op.CaliDetails / 16)
                    C2General_old.Op.CaliNum = CStr(C2General_old.Op.CaliDetails And 15)
                    If md18PID4 = 0 Then
                        C2General_old.Op.CaliDetails = C2General_old.CaliFields(19)
                    End If
                    If md18PID4 = 1 Then
                        C2General_old.Op.CaliDetails = C2General_old.CaliFields(20)
                    End If
                    If md18PID4 = 2 Then
                        C2General_old.Op.CaliDetails = C2General_old.CaliFields(21)
                    End If
                    If md18PID4 = 3 Then
                        C2General_old.Op.CaliDetails = C2General_old.CaliFields(24)
                    End If
                    If md18PID4 = 4 Then
                        C2General_old.Op.CaliDetails = C2General_old.CaliFields(25)
                    End If
                    If md18PID4 = 5 Then
                        C2General_old.Op.CaliDetails = C2General_old.CaliFields(26)
                    End If
                    ' The year comes from byte 36, the month from 35 and the day from 34. The
                    ' value 15 gets a different base from every other year value. Minutes under 10
                    ' get a leading zero, so 9 and 5 give "9:05", but the hour is not padded.
                    C2General_old.md13Year = (Asc(Mid(C2General_old.rx, 36, 1)))
                    If C2General_old.md13Year = 15 Then
                        C2General_old.md13Year = C2General_old.md13Year + 2000
                    Else
                        C2General_old.md13Year = C2General_old.md13Year + 2016
                    End If
                    C2General_old.md13Month = (Asc(Mid(C2General_old.rx, 35, 1)))
                    C2General_old.md13Day = (Asc(Mid(C2General_old.rx, 34, 1)))
                    C2General_old.md13Date = CStr(C2General_old.md13Year & "/" & C2General_old.md13Month & "/" & C2General_old.md13Day)
                    C2General_old.md13Hour = (Asc(Mid(C2General_old.rx, 37, 1)))
                    C2General_old.md13Minute = (Asc(Mid(C2General_old.rx, 38, 1)))
                    If C2General_old.md13Minute < 10 Then
                        C2General_old.md13Time = CStr(C2General_old.md13Hour & ":0" & C2General_old.md13Minute)
                    Else
                        C2General_old.md13Time = CStr(C2General_old.md13Hour & ":" & C2General_old.md13Minute)
                    End If
                    C2General_old.Op.CaliDate = C2General_old.md13Date & " " & C2General_old.md13Time
                    ' Drift is read from bytes 39 to 42. The initial and final times are bytes 43
                    ' and 44 in tenths, and the firing temperature is bytes 45 to 48.
                    C2General_old.Op.Drift = VB.Format(FloatDec(CStr(Mid(C2General_old.rx, 39, 4))), "#0.0###")
                    C2General_old.Op.InitialTime = DecimalFormat(Asc(Mid(C2General_old.rx, 43, 1)) / 10, 1)
                    C2General_old.Op.FinalTime = DecimalFormat(Asc(Mid(C2General_old.rx, 44, 1)) / 10, 1)
                    C2General_old.Op.TempFire = VB.Format(FloatDec(CStr(Mid(C2General_old.rx, 45, 4))), "#0.0###")
                    ' The rise is Temp minus TempFire; for example, 25.1234 and 22.0 give 3.1234.
                    ' When TempFire is 0 the result equals Temp, and the rise is forced to 0.
                    C2General_old.Op.TempRise = VB.Format(C2General_old.Op.Temp - C2General_old.Op.TempFire, "#0.0###")
                    If C2General_old.Op.TempRise = C2General_old.Op.Temp Then C2General_old.Op.TempRise = 0

                    ' CV is bytes 49 to 52, converted through Btu_to_Other. Calibration is the Val
                    ' of the character at byte 53, so "1" gives 1 and a non-digit gives 0. The
                    ' drift limit is bytes 54 to 57 and BMass is bytes 58 to 61.
                    C2General_old.Op.CV = FloatDec(CStr(Mid(C2General_old.rx, 49, 4)))

                    C2General_old.Op.CV = VB.Format(Btu_to_Other(C2General_old.Op.CV), "####0.0###")
                    C2General_old.Op.Calibration = Val(Mid(C2General_old.rx, 53, 1))
                    C2General_old.Op.DriftLimit = VB.Format(FloatDec(CStr(Mid(C2General_old.rx, 54, 4))), "#0.0###")
                    C2General_old.Op.BMass = FloatDec(CStr(Mid(C2General_old.rx, 58, 4)))

                End If
                PrintLine(11, "The next Operation poll has arrived")
            ' Command 99 carries temperature readings and uses the same byte 1 test as command 21.
            ' A match or 0 shows the data. A different nonzero byte, or an inactive unit, sets
            ' PState 7 and COCmd 23 with zeroed addresses, stores the byte in WrongDestID, and
            ' pings.
            Case 99
                If C2General_old.DestID = 0 Then Exit Select
                C2General_old.CODest = 176 + C2General_old.DestID
                If (Asc(Mid(C2General_old.rx, 1, 1))) = 0 Then
                    k00 = False
                    bStarted = True
                Else
                    If C2General_old.CODest <> (Asc(Mid(C2General_old.rx, 1, 1))) Then
                        bStarted = False
                        k00 = True
                    Else
                        bStarted = True
                    End If
                End If
                ' The temperature unit must be in active state so that Op data is ready to see
                If C2General_old.TDActive = False Then
                    bStarted = False
                    k00 = True
                End If
                If k00 = True Then
                    C2General_old.PState = 7
                    C2General_old.COCmd = 23
                    C2General_old.COAdr1 = 0
                    PrintLine(11, "4 --- COAdr2 has been zeroed")
                    C2General_old.COAdr2 = 0
                    C2General_old.COLen = 0
                    C2General_old.COData = 0
                    C2General_old.WrongDestID = (Asc(Mid(C2General_old.rx, 1, 1)))
                    CommSendPing("Ping-Stop Temp Update")
                End If
                If bStarted = True Then
                    ' The readings are 8-character text fields spaced 9 bytes apart, starting at
                    ' byte 7, and parsed with Val, which stops at the first non-numeric character.
                    ' T0 goes to lblTSV(9), and T1 to T8 go to lblTSV(1) to (8).
                    C2General_old.T0 = Val(Mid(C2General_old.rx, 7, 8))
                    C2General_old.lblTSV(9).Text = Period_CommaVal(VB.Format(C2General_old.T0, "####0.0###"))
                    C2General_old.T1 = Val(Mid(C2General_old.rx, 16, 8))
                    C2General_old.lblTSV(1).Text = Period_CommaVal(VB.Format(C2General_old.T1, "####0.0###"))
                    C2General_old.T2 = Val(Mid(C2General_old.rx, 25, 8))
                    C2General_old.lblTSV(2).Text = Period_CommaVal(VB.Format(C2General_old.T2, "####0.0###"))
                    C2General_old.T3 = Val(Mid(C2General_old.rx, 34, 8))
                    C2General_old.lblTSV(3).Text = Period_CommaVal(VB.Format(C2General_old.T3, "####0.0###"))
                    C2General_old.T4 = Val(Mid(C2General_old.rx, 43, 8))
                    C2General_old.lblTSV(4).Text = Period_CommaVal(VB.Format(C2General_old.T4, "####0.0###"))
                    C2General_old.T5 = Val(Mid(C2General_old.rx, 52, 8))
                    C2General_old.lblTSV(5).Text = Period_CommaVal(VB.Format(C2General_old.T5, "####0.0###"))
                    C2General_old.T6 = Val(Mid(C2General_old.rx, 61, 8))
                    C2General_old.lblTSV(6).Text = Period_CommaVal(VB.Format(C2General_old.T6, "####0.0###"))
                    C2General_old.T7 = Val(Mid(C2General_old.rx, 70, 8))
                    C2General_old.lblTSV(7).Text = Period_CommaVal(VB.Format(C2General_old.T7, "####0.0###"))
                    C2General_old.T8 = Val(Mid(C2General_old.rx, 79, 8))
                    C2General_old.lblTSV(8).Text = Period_CommaVal(VB.Format(C2General_old.T8, "####0.0###"))

                    ' C2Gen 2.2.x
                    If Len(C2General_old.rx) > 88 Then
                        ' Frames over 88 bytes also carry T9 at byte 88, 3-character fields at 97
                        ' and 101, a 9-character field at 105 and a 6-character field at 115. Only
                        ' T9 is shown, after Btu_to_Other, and TDNew_Instring_Len marks that the
                        ' longer layout was seen.
                        C2General_old.T9 = Val(Mid(C2General_old.rx, 88, 8))
                        C2General_old.T10 = Val(Mid(C2General_old.rx, 97, 3)) ' C2Gen 2.3.beta
                        C2General_old.T11 = Val(Mid(C2General_old.rx, 101, 3))  ' C2Gen 2.3.beta
                        C2General_old.lblTSV(11).Text = Period_CommaVal(VB.Format(Btu_to_Other(C2General_old.T9), "####0.0###"))
                        C2General_old.TDNew_Instring_Len = True

                        C2General_old.TCalibration_Num = Val(Mid(C2General_old.rx, 105, 9))  ' C2Gen 2.3.beta
                        C2General_old.TAmbient_Temp = Val(Mid(C2General_old.rx, 115, 6))
                    End If
                    ' DrawMaster and OnlineStatus(8) run only after every reading has been stored.
                    DrawMaster()
                    OnlineStatus(8)
                    PrintLine(11, "Temp Data T0=" & C2General_old.T0 & " T1=" & C2General_old.T1 & " T2=" & C2General_old.T2 & " T3=" & C2General_old.T3 & " T4=" & C2General_old.T4 & " T5=" & C2General_old.T5 & " T6=" & C2General_old.T6 & " T7=" & C2General_old.T7 & " T8=" & C2General_old.T8 & " T9=" & C2General_old.T9)
                    PrintLine(11, "The next temp data has arrived")
                End If
            ' Command 19 reads heap entries, and HeapLoad counts the replies. HeapData(0,1) is the
            ' Val of the 8 characters at byte 7.
            Case 19
                C2General_old.HeapLoad = C2General_old.HeapLoad + 1
                C2General_old.HeapData(0, 1) = Val(Mid(C2General_old.rx, 7, 8))
                ' Entries are 11 bytes long, starting at byte 15: a status byte, a 4-byte SID
                ' prefix, 2 number bytes and a 4-byte mass. A 37-byte frame gives entries at 15
                ' and 26. HeapCounter stops at 60, so any further entries overwrite row 60.
                For DdTemp = 15 To (Len(C2General_old.rx) - 1) Step 11
                    C2General_old.HeapCounter = C2General_old.HeapCounter + 1
                    If C2General_old.HeapCounter > 60 Then C2General_old.HeapCounter = 60
                    C2General_old.HeapData(C2General_old.HeapCounter, 1) = Asc(Mid(C2General_old.rx, DdTemp, 1))
                    C2General_old.md13SampleID = ((Asc(Mid(C2General_old.rx, DdTemp + 5, 1)) And 127) * 256 + Asc(Mid(C2General_old.rx, DdTemp + 6, 1)))
                    C2General_old.md13SampleID = VB.Right("0000" & C2General_old.md13SampleID, 4)
                    C2General_old.HeapData(C2General_old.HeapCounter, 2) = Mid(C2General_old.rx, DdTemp + 1, 4)
                    C2General_old.HeapData(C2General_old.HeapCounter, 2) = C2General_old.HeapData(C2General_old.HeapCounter, 2) & C2General_old.md13SampleID
                    C2General_old.HeapData(C2General_old.HeapCounter, 3) = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, DdTemp + 7, 4))))

                    ' Column 4 keeps the prefix and the two raw number bytes, unlike the padded
                    ' digits in column 2.
                    C2General_old.HeapData(C2General_old.HeapCounter, 4) = Mid(C2General_old.rx, DdTemp + 1, 4)
                    C2General_old.HeapData(C2General_old.HeapCounter, 4) = C2General_old.HeapData(C2General_old.HeapCounter, 4) & Mid(C2General_old.rx, DdTemp + 5, 1)
                    C2General_old.HeapData(C2General_old.HeapCounter, 4) = C2General_old.HeapData(C2General_old.HeapCounter, 4) & Mid(C2General_old.rx, DdTemp + 6, 1)
                    sngStat = C2General_old.HeapData(C2General_old.HeapCounter, 1)
                    sngMass = C2General_old.HeapData(C2General_old.HeapCounter, 3)
                    If Len(C2General_old.HeapData(C2General_old.HeapCounter, 2)) = 0 Then
                        strTemp = "000"
                    Else
                        strTemp = C2General_old.HeapData(C2General_old.HeapCounter, 2)
                    End If
                    If sngStat <> 170 And sngStat <> 171 Then
                        strTemp = "Heap Data HeapCounter=" & C2General_old.HeapCounter
                    Else
                        strTemp = "Heap Data HeapCounter=" & C2General_old.HeapCounter & " Stat=" & sngStat & " SID=" & strTemp & " MASS=" & sngMass
                    End If
                Next DdTemp
                ' After the first reply, the next request uses COAdr2 22 and presets HeapCounter
                ' to 22, so its first entry lands in row 23. The second request uses 44. The third
                ' or any later reply returns the poll to idle and calls HeapList.
                Select Case C2General_old.HeapLoad
                    Case 1
                        C2General_old.PState = 8
                        C2General_old.COCmd = 19
                        C2General_old.COAdr1 = 1
                        C2General_old.COAdr2 = 22
                        C2General_old.COLen = 0
                        C2General_old.COData = 249
                        C2General_old.HeapCounter = 22
                        CommSendPing("Ping-Heap Management Case 1")
                    Case 2
                        C2General_old.PState = 8
                        C2General_old.COCmd = 19
                        C2General_old.COAdr1 = 1
                        C2General_old.COAdr2 = 44
                        C2General_old.COLen = 0
                        C2General_old.COData = 29
                        C2General_old.HeapCounter = 44
                        CommSendPing("Ping-Heap Management Case 2")
                    Case 3, Is > 3
                        C2General_old.PState = 0
                        C2General_old.COOrg = 0
                        C2General_old.CODest = 0
                        C2General_old.PTry = 0
                        C2General_old.PTimes = 0
                        HeapList()
                End Select


            ' Command 30 fills calibration slot CaliLoad. Byte 10 packs the year code in its low
            ' nibble and the month in its high nibble; for example, 53 gives month 3 and year code
            ' 5. The day is byte 9, the hour byte 11 and the minute byte 12.
            Case 30
                C2General_old.CaliInfo(C2General_old.CaliLoad, 1) = Asc(Mid(C2General_old.rx, 7, 1))
                C2General_old.CaliInfo(C2General_old.CaliLoad, 2) = Asc(Mid(C2General_old.rx, 8, 1))
                C2General_old.md13Year = (Asc(Mid(C2General_old.rx, 10, 1)) And 15)
                If C2General_old.md13Year = 15 Then
                    C2General_old.md13Year = C2General_old.md13Year + 2000
                Else
                    C2General_old.md13Year = C2General_old.md13Year + 2016
                End If
                C2General_old.md13Month = Fix(Asc(Mid(C2General_old.rx, 10, 1)) / 16)
                C2General_old.md13Day = Asc(Mid(C2General_old.rx, 9, 1))
                C2General_old.CaliInfo(C2General_old.CaliLoad, 3) = CStr(C2General_old.md13Year & "/" & C2General_old.md13Month & "/" & C2General_old.md13Day)
                C2General_old.md13Hour = Asc(Mid(C2General_old.rx, 11, 1))
                C2General_old.md13Minute = Asc(Mid(C2General_old.rx, 12, 1))
                If C2General_old.md13Minute < 10 Then
                    C2General_old.CaliInfo(C2General_old.CaliLoad, 4) = CStr(C2General_old.md13Hour & ":0" & C2General_old.md13Minute)
                Else
                    C2General_old.CaliInfo(C2General_old.CaliLoad, 4) = CStr(C2General_old.md13Hour & ":" & C2General_old.md13Minute)
                End If
                C2General_old.md13SampleID = ((Asc(Mid(C2General_old.rx, 17, 1)) And 127) * 256 + Asc(Mid(C2General_old.rx, 18, 1)))
                C2General_old.md13SampleID = VB.Right("0000" & C2General_old.md13SampleID, 4)
                ' The SID is bytes 13 to 16 plus bytes 17 and 18. Bytes 19 to 22 are converted
                ' through Btu_to_Other, and bytes 23 to 26 are not.
                C2General_old.CaliInfo(C2General_old.CaliLoad, 5) = Mid(C2General_old.rx, 13, 4) & C2General_old.md13SampleID
                C2General_old.CaliInfo(C2General_old.CaliLoad, 6) = Period_CommaVal(Btu_to_Other(FloatDec(CStr(Mid(C2General_old.rx, 19, 4)))))
                C2General_old.CaliInfo(C2General_old.CaliLoad, 7) = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, 23, 4))))
                ' The 50 curve points are 4-byte floats at shNum0 * 4 + 27, so the first is at
                ' byte 31 and the last at byte 227. The frame therefore needs at least 230 bytes.
                For shNum0 = 1 To 50
                    C2General_old.CaliCurve(C2General_old.CaliLoad, shNum0) = Period_CommaVal(FloatDec(CStr(Mid(C2General_old.rx, shNum0 * 4 + 27, 4))))
                Next shNum0

                ' Below slot 9, the next slot is requested with COAdr1 one above the new CaliLoad;
                ' for example, after slot 3, CaliLoad becomes 4 and COAdr1 becomes 5. At slot 9,
                ' CaliLoad resets to 0, the poll goes idle and Cali_Load_Screen runs.
                If C2General_old.CaliLoad < 9 Then
                    C2General_old.CaliLoad = C2General_old.CaliLoad + 1
                    C2General_old.PState = 12
                    C2General_old.COCmd = 30
                    C2General_old.COAdr1 = C2General_old.CaliLoad + 1
                    C2General_old.COAdr2 = 0
                    C2General_old.COLen = 0
                    C2General_old.COData = 231
                Else
                    C2General_old.PState = 0
                    C2General_old.COOrg = 0
                    C2General_old.CODest = 0
                    C2General_old.PTry = 0
                    C2General_old.PTimes = 0
                    C2General_old.CaliLoad = 0
                    Cali_Load_Screen()
                End If

                ' SendData gets CaliLoad in both cases, so it receives 0 after the last slot.
                SendData(C2General_old.CaliLoad)

            Case Else
                ' Unhandled commands print hex pairs for only length And 15 bytes; for example, a
                ' 20-byte frame prints 4.
                For shNum0 = 1 To (Len(C2General_old.rx) And 15)
                    Print(Hex(Fix(Asc(Mid(C2General_old.rx, shNum0, 1)) / 16)))
                    Print(Hex((Asc(Mid(C2General_old.rx, shNum0, 1))) And 15))
                    Print(" ")
                Next shNum0

        End Select
        ' The error path skips this reset, so after a failed decode cmd keeps the last command.
        C2General_old.cmd = 0
        Exit Sub
DebugMessage:
    End Sub
End Class
