' Resizes the User and Rx_FW arrays, loads calibration and temperature files into shared arrays,
' and writes result rows. Load_Cali and Load_TempData follow one pattern: lines after a "Data:"
' marker are parsed until a line containing "END", and neither marker line is stored. Load_Cali
' fills TQue, then sets the command fields and sends a ping. Load_TempData fills one slice of
' TDPlayBack. Export_Columns and Export_Results walk RHDis in the same order into file number 7,
' so calling them in turn gives a header line whose columns match each result line.
Option Strict Off
Option Explicit On
Partial Module General
	
	
	
	
	Public Sub Set_Defaults()
		
		' ReDim without Preserve discards earlier contents, so calling this again empties the user
		' info, access list and outgoing queue.
		ReDim User.info(25, 4)
		ReDim User.access(25)
		ReDim User.Calo_to_check(7)
		ReDim Rx_FW.CommOutQue(600)
		' 1 shows a setup or vessel frame that holds fields (and locks the vessel fields once read).
		For Each Frame As Integer In New Integer() {1, 2, 3, 4, 8, 11, 12, 14, 16, 17, 18, 20, 21, 22, 23, 24, 25, 26, 27}
			' Only column 1 of the listed frames is set here; UserAccess is not resized, so its
			' other entries keep their values.
			UserAccess(Frame, 1) = 1
		Next
		
	End Sub
	
	
	Public Sub Load_Cali(ByVal FN As String, ByVal pos As Integer)
		
		Dim Reading_Data As Boolean
		Dim StartData As Integer
		Dim StartSplit As Integer
		Dim TLine As String
		
		TDLoggPort = FreeFile
		
		FileOpen(TDLoggPort, FN, OpenMode.Input)
		
		' TQue(0) holds the next free slot, so values start at index 1; e.g. lines "Data:",
		' "12.5", "13", "END" give TQue(1)=12.5, TQue(2)=13 and TQue(0)=3.
		TQue(0) = 1
		While Not (EOF(TDLoggPort))
			TLine = LineInput(TDLoggPort)
			If InStr(TLine, "Data:") > 0 Then
				StartData = 1
			End If
			' END is tested before the storing step, so the END line is never stored as a value.
			If InStr(TLine, "END") > 0 Then
				Reading_Data = False
				StartData = 0
			End If
			If Reading_Data Then
				TQue(TQue(0)) = Val(TLine)
				TQue(0) = TQue(0) + 1
			End If
			' Reading switches on only after this line's storing step, which is why the "Data:"
			' line itself is skipped.
			If StartData > 0 Then
				Reading_Data = 1
			End If
			
		End While
		
		' Close File
		FileClose(TDLoggPort)
		
		' These fields are set only after TQue is complete, and the ping goes last; COAdr1 is pos
		' plus one, e.g. pos 0 gives 1. Writing to file number 11 needs that file to be open
		' already.
		PState = 13
		COCmd = 24
		COAdr1 = pos + 1
		PrintLine(11, "3 --- COAdr2 has been zeroed")
		COAdr2 = 0
		frmMain.DefInstance.CommSendPing("Ping-Download calibration data")
		
		
	End Sub
	
	Public Sub Load_TempData(ByVal FN As String, ByVal Num As Integer)
		
		Dim Reading_Data As Boolean
		Dim L1 As Integer
		Dim L2 As Integer
		Dim Zahl_der_Kommas As Integer
		Dim CAL2k_temp As Integer
		Dim StartData As Integer
		Dim TLine As String
		
		TDLoggPort = FreeFile
		
		FileOpen(TDLoggPort, FN, OpenMode.Input)
		
		' Finally closes the file even if parsing throws, e.g. when a row index lies outside
		' TDPlayBack's bounds.
		Try
		While Not (EOF(TDLoggPort))
			TLine = LineInput(TDLoggPort)
			If InStr(TLine, "Data:") > 0 Then
				StartData = 1
			End If
			If InStr(TLine, "END") > 0 Then
				' At END, CAL2k_temp still holds the last row's index, so (Num,0,0) keeps the
				' first index and (Num,0,1) the last; zero counts as unset there.
				If TDPlayBack(Num, 0, 1) = 0 Then TDPlayBack(Num, 0, 1) = CAL2k_temp
				Reading_Data = False
				StartData = 0
			End If
			' Inside the data block, lines without a comma are skipped; the first field is the row
			' index and the fields after it go to columns 0, 1, 2 and so on.
			If Reading_Data And InStr(TLine, ",") > 0 Then
				Zahl_der_Kommas = 0
				L1 = InStr(TLine, ",")
				L2 = InStr(L1 + 1, TLine, ",")
				' Val returns a Double that is stored in an Integer, so a fractional index is
				' rounded.
				CAL2k_temp = Val(Trim(Microsoft.VisualBasic.Left(TLine, L1 - 1)))
				If TDPlayBack(Num, 0, 0) = 0 Then TDPlayBack(Num, 0, 0) = CAL2k_temp
				' For "5, 1.2, 3.4, 7": L1=2 and L2=7, so column 0 gets "1.2"; the loop stores
				' "3.4" in column 1 and the final step stores "7" in column 2. With a single
				' comma, L2 lies past the end and only column 0 is written.
				If L2 = 0 Then L2 = Len(TLine) + 1
				TDPlayBack(Num, CAL2k_temp, Zahl_der_Kommas) = Trim(Mid(TLine, L1 + 1, L2 - L1 - 1))
				If L2 <= Len(TLine) Then
				L1 = L2
				L2 = InStr(L1 + 1, TLine, ",")
				
				Do While L2 > 0
					Zahl_der_Kommas = Zahl_der_Kommas + 1
					TDPlayBack(Num, CAL2k_temp, Zahl_der_Kommas) = Trim(Mid(TLine, L1 + 1, L2 - L1 - 1))
					L1 = L2
					L2 = InStr(L1 + 1, TLine, ",")
				Loop 
				Zahl_der_Kommas = Zahl_der_Kommas + 1
				TDPlayBack(Num, CAL2k_temp, Zahl_der_Kommas) = Trim(Mid(TLine, L1 + 1, Len(TLine) - L1))
				End If
			End If
			If StartData > 0 Then
				Reading_Data = True
			End If
			
		End While
		
		Finally
		' Close File
		FileClose(TDLoggPort)
		End Try
		
	End Sub
	
	
	Public Sub Export_Columns()
		Dim Q, ZQ As Short
		
		Print(7, Comma_Sep())
		'print all column descriptions
		For Q = 1 To RHDis(0, 0)
			' For each position Q, every row is scanned for column 6 equal to Q, so headers come
			' out in position order; rows sharing a position print in row order, and position 0 is
			' never exported.
			For ZQ = 0 To RHDis(0, 0)
				If Val(RHDis(ZQ, 6)) = Val(Q) And Val(RHDis(ZQ, 6)) <> 0 Then
					' Padding with spaces and then taking 14 characters gives a fixed width:
					' "Temp" gets 10 trailing spaces, and longer text is cut.
					Print(7, Microsoft.VisualBasic.Left(RHDis(ZQ, 3) & "              ", 14) & Comma_Sep())
				End If
			Next 
		Next 
		PrintLine(7, "")
	End Sub
	
	
	Public Sub Export_Results()
		
		Dim Q, ZQ As Short
		Dim It As System.Windows.Forms.ListViewItem
		Dim Zzzz As Short
		
		Try
			Print(7, Comma_Sep())
			'print the results....
			
			Zzzz = 0
			' This is the same nested scan as in Export_Columns, so each value lands under its
			' header.
			For Q = 1 To RHDis(0, 0)
				For ZQ = 0 To RHDis(0, 0)
					If Val(RHDis(ZQ, 6)) = Val(Q) And Val(RHDis(ZQ, 6)) <> 0 Then
						' Column 1 of the row picks the md13 value; a code outside 0 to 25 writes
						' nothing, which shifts later values left of their headers.
						Select Case RHDis(ZQ, 1)
							Case 0
								Print(7, Microsoft.VisualBasic.Left(md13Date & "              ", 14) & Comma_Sep())
							Case 1
								Print(7, Microsoft.VisualBasic.Left(CStr(md13Year) & "              ", 14) & Comma_Sep())
							Case 2
								Print(7, Microsoft.VisualBasic.Left(CStr(md13Month) & "              ", 14) & Comma_Sep())
							Case 3
								Print(7, Microsoft.VisualBasic.Left(CStr(md13Day) & "              ", 14) & Comma_Sep())
							Case 4
								Print(7, Microsoft.VisualBasic.Left(md13Time & "              ", 14) & Comma_Sep())
							Case 5
								Print(7, Microsoft.VisualBasic.Left(CStr(md13Hour) & "              ", 14) & Comma_Sep())
							Case 6
								Print(7, Microsoft.VisualBasic.Left(CStr(md13Minute) & "              ", 14) & Comma_Sep())
							Case 7
								Print(7, Microsoft.VisualBasic.Left(CStr(md13BombNum) & "              ", 14) & Comma_Sep())
							Case 8
								' The status is looked up in Dis_RHRS by its numeric value, while
								' cases 9, 10 and 13 pass through Btu_to_Other before printing.
								Print(7, Microsoft.VisualBasic.Left(Dis_RHRS(Val(md13ResultStatus)) & "              ", 14) & Comma_Sep())
							Case 9
								Print(7, Microsoft.VisualBasic.Left(CStr(Btu_to_Other(md13Corr1)) & "              ", 14) & Comma_Sep())
							Case 10
								Print(7, Microsoft.VisualBasic.Left(CStr(Btu_to_Other(md13Corr2)) & "              ", 14) & Comma_Sep())
							Case 11
								Print(7, Microsoft.VisualBasic.Left(md13TempRise & "              ", 14) & Comma_Sep())
							Case 12
								Print(7, Microsoft.VisualBasic.Left(md13SampleID & "              ", 14) & Comma_Sep())
							Case 13
								Print(7, Microsoft.VisualBasic.Left(CStr(Btu_to_Other(md13Result)) & "              ", 14) & Comma_Sep())
							Case 14
								Print(7, Microsoft.VisualBasic.Left(md13Mass & "              ", 14) & Comma_Sep())
							Case 15
								Print(7, Microsoft.VisualBasic.Left(md13GID & "              ", 14) & Comma_Sep())
							Case 16
								Print(7, Microsoft.VisualBasic.Left(md13InitialDrift & "              ", 14) & Comma_Sep())
							Case 17
								Print(7, Microsoft.VisualBasic.Left(md13FiringTemp & "              ", 14) & Comma_Sep())
							Case 18
								Print(7, Microsoft.VisualBasic.Left(md13AmbientTemp & "              ", 14) & Comma_Sep())
							Case 19
								Print(7, Microsoft.VisualBasic.Left(md13Diviation & "              ", 14) & Comma_Sep())
							Case 20
								Print(7, Microsoft.VisualBasic.Left(md13InitialTime & "              ", 14) & Comma_Sep())
							Case 21
								Print(7, Microsoft.VisualBasic.Left(md13FinalTime & "              ", 14) & Comma_Sep())
							Case 22
								Print(7, Microsoft.VisualBasic.Left(md13FinalCalF & "              ", 14) & Comma_Sep())
							Case 23
								Print(7, Microsoft.VisualBasic.Left(md13User_id & "              ", 14) & Comma_Sep())
							Case 24
								Print(7, Microsoft.VisualBasic.Left(md13CalCurve & "              ", 14) & Comma_Sep())
							Case 25
								Print(7, Microsoft.VisualBasic.Left(CStr(md13CaloNum) & "              ", 14) & Comma_Sep())
						End Select
						
					End If
				Next 
			Next 
			PrintLine(7, "")
			
		Catch ex As Exception
			' The error is shown to the user and not raised, so the caller cannot tell that the
			' row was left incomplete.
			MsgBox(ex.Message)
		End Try
	End Sub
	
End Module
