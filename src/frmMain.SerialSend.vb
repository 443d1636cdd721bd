#Region "OPTION STATEMENTS"
Option Strict Off
Option Explicit On
#End Region
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	Private Sub Comm_Busy_Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Comm_Busy_Timer.Tick
		'End of BUSY Time - Reset BUSY Time and Let the next command get sent and maybe free boards
		Comm_Busy_Timer.Enabled = False

		' PBusy is only cleared here. The tick leaves any value other than 1 unchanged.
		If PBusy = 1 Then
			PBusy = 0
		End If
	End Sub

	Public Sub CommSendPing(ByVal Message As String)
		Dim Data As String
		Data = "x"
		CommSend(Data, HostID, Message)

	End Sub
	''' <summary>
	''' The transmit indicator is lit before the busy check, so it also lights when a send is
	''' dropped because PBusy is 1.
	''' </summary>
	Public Sub CommSend(ByVal Data As String, ByVal C_Num As Integer, ByVal Message As String)
		On Error GoTo L0 'Incase of error - Resume at L0

		lblCommTx.BackColor = System.Drawing.Color.LawnGreen
		TimerTx.Enabled = True

		'SEReset the Received Que ... This allows for the State Machine to know when the entire Received Que has been collected.


		If PBusy = 1 Then Exit Sub
		'Start Comm Delay Timer for Received Que 2 Character Stall
		'Allows for the calculation of the wait time
		Comm_Wait_RX.Enabled = False
		' The timer is disabled first so that setting a new interval restarts the countdown.
		' CommWait never returns less than 30, so the interval is never zero.
		Comm_Wait_RX.Interval = CommWait(Data)
		Comm_Wait_RX.Enabled = True
		rxQueStarted = False
		rxQueChecked = 0 'This resets the rxQue checking pointer

		' A threshold of 1 raises OnComm for every single received character, so the reply queue
		' is collected as it arrives.
		Comm1.RThreshold = 1

		'The Sending Out of the Data is Done by just setting the OutPut Port
		'So Basically - SET the OutPutPort and the Data will be sent
		Comm1.Output = Data

		'The PBusy variable (Port Busy) is used to lock out the sending of any Tx data
		' during the DELAY TIME calculated in "CommWait. This Delay Time is based on testing
		' of how long it takes each get a response. This is so the Port is not INUNDATED with
		' a receive buffers immediately following the Transmit

		'PBusy locks out the sending of any other commands until the Delay Time created in
		'"CommWait" has finished. There is a 1/2 second timer that times out this Delay Lockout of PBusy.
		PBusy = 1
		' The busy timer restarts on every send. Its first tick drops PBusy and disables the
		' timer, making it a one-shot lockout.
		Comm_Busy_Timer.Enabled = True

		Dim MOut As String
		MOut = "" : Dim j As Integer
		' This logs each byte as position=code. Sending "x" is logged as " 1=120".
		For j = 1 To Len(Data)
			MOut = MOut & " " & j & "=" & Asc(Mid(Data, j, 1))
		Next j
		' File number 11 must already be open for output. frmMain_Closed closes it.
		PrintLine(11, "CommSEND Time=" & TimeOfDay & " Message >" & Message & "< ")
		PrintLine(11, "CommSEND Len(Data) = " & Len(Data) & " Comm_Wait_RX.Interval=" & Comm_Wait_RX.Interval & " CommOutput=" & MOut)

		'At this point (Pbusy=1) the Delay Timer (Comm_Wait_Rx) has been started and will continue until the
		'enough time has gone by to assume that all the Received Que has been collected.
		'The collection of the Received Que is done by using RThreshold=1 
		'RThreshold N causes the OnComm event to occur whenever nN characters are received in the receive buffer. 
		'For example, when RThreshold = 1 the OnComm event will occur whenever even one character is 
		'received in the receive buffer.
		'This is sort of kool - opposite to most collection queues. Any character that comes in automatically
		'creates a communication event.
		'When the RX Threshold has been met a "Communication Event" is posted back to the Host which in turn
		'causes the collected Received Que to be Parsed by "CommParse" - Boom Boom

		'If Pbusy stays = 1 then the State Machine has no where to go until the RX Equ is collected
		' - Good Deal!!!!!!
		'Once the RX Que is collected, the Delay timer is set to go inactive. THIS IS IMPORTANT to wait until
		'the timer TIMES OUT - ENABLED = FALSE

		'Once the Delay Timer is inactive (ENABLED = FALSE) then the State Machine can issue the next command
		'not before.
		'Errors or failure to Receive a Received Que are handled back in the State Machine.

		Exit Sub
L0: 'This is the error catch incase something goes outside the Comm CAL2k nest of errors
		' On any error the port stays marked busy and execution continues with the next statement,
		' so the remaining steps still run. Only the busy timer tick clears PBusy again.
		PBusy = 1
		Resume Next
	End Sub

	Public Function CommWait(ByVal data As String) As Integer
		'This function is quasi related to the function "EstDataTime" Timeout value.
		'Usually the EstDataTime is the Maximum value of the time you are willing
		'to allow the Computer to wait while looking for the RX Que from the hardware.
		'The value calculated here is less, however this is an educated guess.
		'This value CommWait is used to wait to Free the CommFlag and allow the next
		'command in the State Machine to go to CommSend
		'So EstDataTime will be the limit of how long the computer and the code
		'will hang waiting for the Allotted Time to get all the data in the RX QUE
		'After the RX Que has been parsed and checked, the CommWait is set back =0
		'at the end of CommParse

		'All Chars in BAUD RATE   = 1 sec
		'Byte Time       6 Msec
		'Bit Time        1 Msec

		'Through trial and error, app experiments, HPAC based time, testing, I have found
		'these as limits for the the time required for "Worst Case" times
		'for transmitting and receiving at 9600 bits and boards in Q1 per second.
		'Added together these total time delays is 200 msec ~ 1/5th of a second


		Dim Data4, Data2 As Integer
		' A one-character message is the ID request from CommSendPing ("x"), so it always waits 90
		' ms and COCmd is never consulted.
		If Len(data) = 1 Then 'Just asking for the ID Number
			CommWait = 90
			Exit Function
		End If

		Select Case COCmd
			Case 1, 2, 3
				Data2 = 10
				Data4 = 30
			Case 4, 8
				Data2 = 5
				Data4 = 15
			Case 9
				Data2 = 5
				Data4 = 15
			Case 10, 16, 17, 18, 19, 22
				' COData / 2 is a Double that is rounded into an Integer. With COData = 20, Data2
				' = 10 and Data4 = 30, so the wait is 40 ms local or 90 ms remote.
				Data2 = COData / 2
				Data4 = COData / 2 + COData
			Case 11, 13
				' With COData = 40, Data2 = 20 + 70 = 90 and Data4 = 20 + 40 + 60 = 120.
				Data2 = COData / 2 + 10 + 60
				Data4 = COData / 2 + COData + 60
			Case 12
				Data2 = 5
				Data4 = 15
			Case 14, 23
				Data2 = 60
				Data4 = 80
			' Data2 and Data4 stay 0 here, so the wait comes only from the fixed 30 or 60 ms added
			' below.
			Case 15
			Case 21
				Data2 = 30
				Data4 = 40
			Case 24, 25, 26, 27, 28, 29, 30, 31
				' With COData = 40, Data2 = 20 + 40 + 100 = 160 and Data4 = 20 + 80 + 100 = 200,
				' so a remote wait is 260 ms.
				Data2 = COData / 2 + COData + 100
				Data4 = COData / 2 + COData * 2 + 100
			Case 99
				Data2 = 5
				Data4 = 15
			Case Else
				Data2 = 30
				Data4 = 40
				'All Queck Commands that require a stop bit ACK back
				'The time required for that delay is <1/2 second for 7 chars
		End Select

		' A reply from another unit (DestID or CommCounter differing from HostID) takes the longer
		' Data4 + 60 ms. A local reply takes Data2 + 30 ms. For case 1 that gives 90 ms or 40 ms.
		If HostID <> DestID Or CommCounter <> HostID Then
			CommWait = Data4 + 60
		Else
			CommWait = Data2 + 30
		End If

	End Function

	Private Sub cmdListView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		frmResultH.DefInstance.Visible = True

	End Sub

	Public Sub Frame_Main_Active(ByVal index As Integer)
		Dim i As Short
		' FrameMain is used for indexes 1 to 7. An index outside that range hides all seven
		' frames.
		For i = 1 To 7
			If index = i Then
				FrameMain(i).Visible = True
				FrameMain(i).BringToFront()
			Else
				FrameMain(i).Visible = False
			End If
		Next i
	End Sub

	Private Sub cmdSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelect.Click
	End Sub

	Private Sub Command1_Click()
		WhoisThere()
	End Sub

	Private Sub cmdWhoIsThere_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWhoIsThere.Click
		WhoisThere()
	End Sub

	Private Sub frmMain_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		' The log file is closed before exit so that buffered traffic lines are written.
		FileClose(11)

		Application.Exit()
	End Sub

	Private Sub Ping_Timer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

	End Sub
	''' <summary>
	''' This resets every md13 field that Record_to_DB writes, so the next record does not carry
	''' values over from the last one.
	''' </summary>
	Public Sub Clear_DB_Fields()

		md13Year = 0 'Integer
		md13Month = 0 'Integer
		md13Day = 0 'Integer
		md13Date = 0
		md13Hour = 0 'Integer
		md13Minute = 0 'Integer
		md13Time = ""
		md13BombNum = 0 'Integer
		md13CaloNum = 0 'Short
		md13ResultStatus = 0 ' Integer
		md13Corr1 = 0 '5 chars  4 - xx.y >0v <0.v
		md13Corr2 = 0 ' See YSP
		md13TempRise = 0 'See YSP
		md13SampleID = "" 'See YSP
		md13Result = 0 'See YSP
		md13Mass = 0 'See YSP
		md13GID = "" 'See YSP
		md13InitialDrift = 0 'See YSP
		md13FiringTemp = 0 'See YSP
		md13AmbientTemp = 0 'See YSP
		md13Diviation = 0 'See YSP
		md13InitialTime = 0 'See YSP
		md13FinalTime = 0 'See YSP
		md13FinalCalF = 0 'See YSP
	End Sub

	Function Record_to_DB(ByVal Type As String) As Boolean

		Dim conn As New System.Data.OleDb.OleDbConnection
		Dim cmd As New System.Data.OleDb.OleDbCommand
		Dim da As New System.Data.OleDb.OleDbDataAdapter
		Dim dt As New DataTable
		Dim dr As DataRow
		Dim myConnectionString As String
		myConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Password=''; User ID=Admin; " & " Data Source=" & App.Path & "\CAL2K.mdb; " & " Mode=Share Deny None; " & " Extended Properties=''; " & " Jet OLEDB:System database='';" & " Jet OLEDB:Registry Path='';" & " Jet OLEDB:Database Password='';" & " Jet OLEDB:Engine Type=5;" & " Jet OLEDB:Database Locking Mode=1;" & " Jet OLEDB:Global Partial Bulk Ops=2;" & " Jet OLEDB:Global Bulk Transactions=1;" & " Jet OLEDB:New Database Password='';" & " Jet OLEDB:Create System Database=False;" & " Jet OLEDB:Encrypt Database=False;" & " Jet OLEDB:Don't Copy Locale on Compact=False;" & " Jet OLEDB:Compact Without Replica Repair=False;" & " Jet OLEDB:SFP=False"
		conn.ConnectionString = myConnectionString

		' The connection is opened outside the Try blocks, so a failure to open reaches the caller
		' instead of returning False.
		conn.Open()

		cmd.Connection = conn

		Dim Sql, SqlPA, SqlER As String
		Dim Err13, Err14, Err15 As Exception
		' A Type other than RH, PA or ER does nothing and returns False.
		Select Case Type
			'Result History Data Base
			Case "RH"
				Try
					' A row with the same Date, Time and UserID counts as a duplicate. It raises
					' the duplicate counter and is not inserted.
					SqlPA = "Select * from [Result History] WHERE ([Result History].[Date]=#" & md13Date & "#)AND ([Result History].[Time]=#" & md13Time & "#)AND ([Result History].[UserID]=?)"
					cmd.CommandText = SqlPA
					' The same command object serves both the select and the insert, so its
					' parameters are cleared before each use.
					cmd.Parameters.Clear()
					' OleDb binds parameters by position, not by name. The AddWithValue calls must
					' follow the order of the ? marks in the SQL text.
					cmd.Parameters.AddWithValue("@UserID", If(md13User_id, ""))
					da.SelectCommand = cmd
					da.Fill(dt)
					If dt.Rows.Count > 0 Then
						cntDRH += 1
						DupNum(2).Text = CStr(cntDRH)
					Else

						Sql = "Insert into [Result History]([Date],[Year],[Month],[Day],[Time],[Hours],[Minutes],[Bomb Number],[Cal2k Number],[Result Status],[Correction 1],[Correction 2],[Spike],[Sample ID],[Result],[Mass],[GID],[Initial Drift],[Firing Temp],[Ambient Temp],[Diviation],[Initial Time],[Final Time],[Final Cal Fact],[UserID],[Calibration Curve]) Values ('" & md13Date & "','" & md13Year & "','" & md13Month & "','" & md13Day & "','" & md13Time & "','" & md13Hour & "','" & md13Minute & "','" & md13BombNum & "','" & md13CaloNum & "','" & md13ResultStatus & "','" & md13Corr1 & "','" & md13Corr2 & "','" & md13TempRise & "',?,'" & md13Result & "','" & md13Mass & "',?,'" & md13InitialDrift & "','" & md13FiringTemp & "','" & md13AmbientTemp & "','" & md13Diviation & "','" & md13InitialTime & "','" & md13FinalTime & "','" & md13FinalCalF & "',?,?)"
						cmd.CommandText = Sql
						cmd.Parameters.Clear()
						' These four values fill the ? marks in order: Sample ID, GID, UserID,
						' then Calibration Curve. A Nothing string is stored as an empty string.
						cmd.Parameters.AddWithValue("@SampleID", If(md13SampleID, ""))
						cmd.Parameters.AddWithValue("@GID", If(md13GID, ""))
						cmd.Parameters.AddWithValue("@UserID", If(md13User_id, ""))
						cmd.Parameters.AddWithValue("@CalCurve", If(md13CalCurve, ""))
						cmd.ExecuteNonQuery()
						conn.Close()
						cntRH += 1
						UplNum(2).Text = CStr(cntRH)

					End If
					' True is returned both for an inserted row and for a skipped duplicate. Only
					' an exception gives False.
					Record_to_DB = True
				Catch Err13
					Record_to_DB = False
				End Try

				'Parameter Change Data Base
			Case "PA"
				Try
					SqlPA = "Select * from [Parameter Change] WHERE ([Parameter Change].[Date]=#" & md13Date & "#)AND ([Parameter Change].[Time]=#" & md13Time & "#)AND ([Parameter Change].[UserID]=?)"
					cmd.CommandText = SqlPA
					cmd.Parameters.Clear()
					cmd.Parameters.AddWithValue("@UserID", If(md13PUserID, ""))
					da.SelectCommand = cmd
					da.Fill(dt)
					If dt.Rows.Count > 0 Then
						cntDPA += 1
						DupNum(3).Text = CStr(cntDPA)
					Else
						Sql = "Insert into [Parameter Change]([Date],[Year],[Month],[Day],[Time],[Hours],[Minutes],[Bomb Number],[Cal2k Number],[Result Status],[Version],[Setup],[Calibration ID],[Calibration Value],[Calibration Div],[Initial Drift],[Initial Time],[Final Drift],[Final Cal],[Final Time],[Correction 1],[Correction 2],[Spike Value],[Spike Mass],[UserID],[Fire Volt],[High Mass],[Low Mass]) Values ('" & md13Date & "'," & md13Year & "," & md13Month & "," & md13Day & ",'" & md13Time & "'," & md13Hour & "," & md13Minute & "," & md13BombNum & "," & md13CaloNum & "," & md13ResultStatus & ",?,?,?," & md13PCalValue & "," & md13PCalDiv & "," & md13PInitialDrift & ",'" & md13PIntialTime & "'," & md13PFinalDrift & "," & md13PFinalCal & ",'" & md13PFinalTime & "'," & md13PCorr1 & "," & md13PCorr2 & "," & md13PSpikeV & "," & md13PSpikeMass & ",?,?," & md13PHighMass & "," & md13PLowMass & ")"
						cmd.CommandText = Sql
						cmd.Parameters.Clear()
						' These values fill the ? marks in order: Version, Setup, Calibration ID,
						' UserID, Fire Volt.
						cmd.Parameters.AddWithValue("@Version", If(md13PVersion, ""))
						cmd.Parameters.AddWithValue("@Setup", If(md13PSetup, ""))
						cmd.Parameters.AddWithValue("@CalID", If(md13PCalID, ""))
						cmd.Parameters.AddWithValue("@UserID", If(md13PUserID, ""))
						cmd.Parameters.AddWithValue("@FireVolt", If(md13PFireVolt, ""))
						cmd.ExecuteNonQuery()
						conn.Close()
						cntPA += 1
						UplNum(3).Text = CStr(cntPA)
					End If
					Record_to_DB = True
				Catch Err14
					Record_to_DB = False
				End Try

				'Record to Error Data Base
			Case "ER"
				Try
					' Error rows have no duplicate check, so every call inserts a new row.
					Sql = "Insert into [Errors]([Date],[Year],[Month],[Day],[Time],[Hours],[Minutes],[Error]) Values ('" & md13Date & "'," & md13Year & "," & md13Month & "," & md13Day & ",'" & md13Time & "'," & md13Hour & "," & md13Minute & ",?)"
					cmd.CommandText = Sql
					cmd.Parameters.Clear()
					cmd.Parameters.AddWithValue("@Error", If(md13Error, ""))
					cmd.ExecuteNonQuery()
					conn.Close()
					PrintLine(11, Sql)
					Record_to_DB = True
				Catch Err15
					Record_to_DB = False
				End Try
		End Select
		conn.Close()
	End Function


	Private Sub SerialPortOn()
		On Error GoTo L0
		'Incase of error - Resume at L0
		If Comm1.PortOpen = True Then Comm1.PortOpen = False
		' CommPort is assigned after the port is closed, and the port is reopened with the new
		' number at the end.
		Comm1.CommPort = CFG.Port
		Select Case CFG.Port 'Set the menu for the user's chosen COMM Port Number
			Case 1
				radComm1.Checked = True
				radComm2.Checked = False
				radComm3.Checked = False
				radComm4.Checked = False
			Case 2
				radComm1.Checked = False
				radComm2.Checked = True
				radComm3.Checked = False
				radComm4.Checked = False
			Case 3
				radComm1.Checked = False
				radComm2.Checked = False
				radComm3.Checked = True
				radComm4.Checked = False
			Case 4
				radComm1.Checked = False
				radComm2.Checked = False
				radComm3.Checked = False
				radComm4.Checked = True
			' For a port number outside 1 to 4 the Comm 1 button is checked. CommPort is still set
			' to CFG.Port.
			Case Else
				radComm1.Checked = True
				radComm2.Checked = False
				radComm3.Checked = False
				radComm4.Checked = False
		End Select
		Comm1.PortOpen = True
		Exit Sub
L0: 'This is the error catch incase the Port is not available
		' Errors 8001 to 8021 show a message and set comm_stop to 99. Any other error resumes at
		' the statement after the one that raised it.
		If Err.Number > 8000 And Err.Number < 8022 Then
			Dim Reply As Short
			Select Case Err.Number 'This determins which com error message will be displayed
				Case 8002
					Reply = MsgBox("The Communication Port selected (Comm Port " & CFG.Port & ") is an INVALID PORT NUMBER. Use the Communication Menu on the task bar to change the Communication Port Number." & Chr(13) & Chr(13) & "The program will continue, however there will be no communication to the CAL2K Unit", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "No communication to CAL2K Unit !!")
					Comm1.RThreshold = False
					comm_stop = 99 'Final Answer
				Case 8005
					Reply = MsgBox("The Communication Port selected (Comm Port " & CFG.Port & ") is ALREADY OPEN by another application. Use the Communication Menu on the task bar to change the Communication Port Number." & Chr(13) & Chr(13) & "The program will continue, however there will be no communication to the CAL2K Unit", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "No communication to CAL2K Unit !!")
					Comm1.RThreshold = False
					comm_stop = 99 'Final Answer
				Case 8018
					Reply = MsgBox("The Communication Port selected (Comm Port " & CFG.Port & ") has experienced an illegal operation. Use the Communication Menu on the task bar to change the Communication Port Number." & Chr(13) & Chr(13) & "The program will continue, however there will be no communication to the CAL2K Unit", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "No communication to CAL2K Unit !!")
					Comm1.RThreshold = False
					comm_stop = 99 'Final Answer
				Case 8010
					Reply = MsgBox("The Communications Ports (Comm Port " & CFG.Port & ") HARDWARE IS NOT AVAILABLE. Use the Communication Menu on the task bar to change the Communication Port Number." & Chr(13) & Chr(13) & "The program will continue, however there will be no communication to the CAL2K Unit", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "No communication to CAL2K Unit !!")
					Comm1.RThreshold = False
					comm_stop = 99 'Final Answer
				Case 8012
					' Error 8012 continues at the statement after the one that failed.
					Resume Next
					CommFlag = 2
				Case Else
					Reply = MsgBox("The Communication Port (Comm Port " & CFG.Port & ") has an unexpected problem. Use the Communication Menu on the task bar to change the Communication Port Number." & Chr(13) & Chr(13) & "The program will continue, however there will be no communication to the CAL2K Unit", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "No communication to CAL2K Unit !!")
					Comm1.RThreshold = False
					comm_stop = 99 'Final Answer
			End Select
		Else
			Resume Next 'Resume at the statement after the one that raised the error.
		End If
	End Sub
End Class 'CAL2K_MAIN_FORM
