' Writes plain-text files through numbered file handles. Save_Cali and Save_TD are toggles that
' share handle 5 and TDLogg_Flg: one call creates a sequentially numbered log in the application
' folder and writes its header, and the next call to either of them closes whichever log is open.
' Save_SetupFile copies the setup form's fields into the file named by FileName. Save_UserInfo and
' Load_FileInfo use handle 8 and pass UserInfo to each other through a fixed marker layout.
Partial Module General
	' ========= Save Calibration table routine =========
	Public Sub Save_Cali()
		Dim Name, Ext, TDFileName As String
		Dim i, j As Integer
		' When the flag is 1, the file opened on handle 5 by an earlier call gets an end marker
		' and is closed. Otherwise a new file is created.
		If TDLogg_Flg = 1 Then
			PrintLine(5, "END of Calibration Curve")
			FileClose(5)
			TDLogg_Flg = 0
		Else
			TDFileName_Logg = "Cal2k_Cali"
			' Find Free File
			Name = Dir(App.Path & "\" & TDFileName_Logg & ".*")
			' Checks each file with this base name and keeps the largest numeric value of its last
			' three characters in j. For example, files ending in .004 and .011 give j = 11. A
			' non-numeric ending gives Val 0.
			Do Until Name = ""
				If j < Val(Mid(Name, Len(Name) - 2, 3)) Then j = Val(Mid(Name, Len(Name) - 2, 3))
				i = i + 1
				Name = Dir
			Loop
			' With j = 11, Fix turns " 12" into 12, so Ext becomes "00012" and keeping the last
			' three characters gives "012". With no existing files, the result is "001". Past 999
			' the three-character cut wraps, so 1000 becomes "000".
			Ext = "000" & Fix(Str(j + 1)) ' Pad out the beginning of the three digit Numeric string
			Ext = Mid(Ext, Len(Ext) - 2, 3) ' Remove excess characters
			TDFileName = TDFileName_Logg & "." & Ext
			' Output mode creates the file, or empties it if it already exists.
			FileOpen(5, App.Path & "\" & TDFileName, OpenMode.Output)
			PrintLine(5, "Example Instruments Ltd - CAL2K Calorimeter")
			PrintLine(5, "   Tel: 000 555 0100")
			PrintLine(5, "   Fax: 000 555 0101")
			PrintLine(5, "E-mail: info@calorimeter.example")
			PrintLine(5, "")
			PrintLine(5, "CAL2K Calibration Curve")
			PrintLine(5, "FileName:" & TDFileName)
			PrintLine(5, "VesselNum:" & CStr(CaliVesselNum))
			PrintLine(5, "Date Created:" & Today)
			PrintLine(5, "Date Saved:" & md13Date)
			PrintLine(5, "Cal2kNum:" & CStr(DestID))
			PrintLine(5, "SID:" & md13SampleID)
			PrintLine(5, "")
			PrintLine(5, "Data:")
			' The flag is set only after the header is written, so the next call to Save_Cali or
			' Save_TD closes this file.
			TDLogg_Flg = 1
		End If
	End Sub
	''' <summary>
	''' Each pattern shows at least one integer digit and up to Places decimals, dropping trailing
	''' zeros, so 3.10 with Places 2 gives "3.1". Places outside 0 to 5 matches no Case, and the
	''' untyped result stays Nothing.
	''' </summary>
	Public Function DecimalFormat(ByVal Num As Single, ByVal Places As Integer)
		Select Case Places
			Case 0 : DecimalFormat = Format(Num, "##0")
			Case 1 : DecimalFormat = Format(Num, "##0.#")
			Case 2 : DecimalFormat = Format(Num, "##0.##")
			Case 3 : DecimalFormat = Format(Num, "##0.###")
			Case 4 : DecimalFormat = Format(Num, "##0.####")
			Case 5 : DecimalFormat = Format(Num, "##0.#####")
		End Select
	End Function
	Public Sub Save_TD()
		Dim Name, Ext, TDFileName As String
		Dim i, j As Integer
		' Same toggle as Save_Cali on the same handle and flag. If a calibration log is open, this
		' call closes it with this end text.
		If TDLogg_Flg = 1 Then
			PrintLine(5, "END of Determination")
			FileClose(5)
			TDLogg_Flg = 0
		Else
			TDFileName_Logg = "Cal2k_Temp"
			' Find Free File
			Name = Dir(App.Path & "\" & TDFileName_Logg & ".*")
			Do Until Name = ""
				' Same numbering as Save_Cali, but counted only over Cal2k_Temp files, so the two
				' sequences are independent.
				If j < Val(Mid(Name, Len(Name) - 2, 3)) Then j = Val(Mid(Name, Len(Name) - 2, 3))
				i = i + 1
				Name = Dir
			Loop
			Ext = "000" & Fix(Str(j + 1)) ' Pad out the beginning of the three digit Numeric string
			Ext = Mid(Ext, Len(Ext) - 2, 3) ' Remove excess characters
			TDFileName = TDFileName_Logg & "." & Ext
			FileOpen(5, App.Path & "\" & TDFileName, OpenMode.Output)
			PrintLine(5, "Example Instruments Ltd - CAL2K Calorimeter")
			PrintLine(5, "   Tel: 000 555 0100")
			PrintLine(5, "   Fax: 000 555 0101")
			PrintLine(5, "E-mail: info@calorimeter.example")
			PrintLine(5, "")
			PrintLine(5, "CAL2K Temperature Recordings")
			PrintLine(5, "FileName:" & TDFileName)
			PrintLine(5, "VesselNum:" & CStr(T11))
			PrintLine(5, "Date:" & Today & " Time: " & TimeOfDay)
			PrintLine(5, "Cal2kNum:" & CStr(DestID))
			PrintLine(5, "Description:" & TDSaveDesc)
			PrintLine(5, "")
			PrintLine(5, "Counter , Ave Temperature , Drift , T Sensor 1 , T Sensor 2 , T Sensor 3 , T Sensor 4 , T Sensor 5 , T Sensor 6 , T Sensor 7 , T Sensor 8 , Result , Status")
			PrintLine(5, "Data:")
			TDLogg_Flg = 1
		End If
	End Sub
	' =============== Save SetupFile =================================
	Public Sub Save_SetupFile()
		Dim StrBuff As String
		Dim CreateTime As DateTime
		CreateTime = System.DateTime.Now
		Dim ProgressForm As New frmProgress
		ProgressForm.Visible = True
		' An empty ProgressTxt falls back to ProgressFields(4). The bar starts at 0 with a maximum
		' of 4.
		If ProgressTxt = "" Then ProgressTxt = ProgressFields(4)
		ProgressForm.lblProgress.Text = ProgressTxt
		ProgressValue = 0 : ProgressForm.ProgressBar1.Value = ProgressValue
		ProgressMax = 4 : ProgressForm.ProgressBar1.Maximum = ProgressMax
		ProgressForm.Progress_Timer.Enabled = True

		' FileName holds the full target path. Output mode overwrites any existing file.
		FileOpen(8, FileName, OpenMode.Output)
		PrintLine(8, "CAL2K setup file")
		StrBuff = FileName
		' Each pass removes text up to and including the first separator until none are left. For
		' example, "C:\data\a.c2k" becomes "data\a.c2k" and then "a.c2k".
		Do While Not InStr(StrBuff, System.IO.Path.DirectorySeparatorChar) = 0
			StrBuff = Right(StrBuff, Len(StrBuff) - InStr(StrBuff, System.IO.Path.DirectorySeparatorChar))
		Loop
		PrintLine(8, "File=" & StrBuff)
		PrintLine(8, "Create Date=" & CreateTime)
		PrintLine(8, "")
		PrintLine(8, "@Setup:")
		' Each line is a padded label followed by a value. Numeric boxes go through
		' Comma_PeriodVal, and some also go through Other_to_BTU before CStr. Text values are
		' written as typed.
		PrintLine(8, "Setup byte             :  " & SUBlock16T(1).Text)
		PrintLine(8, "Calorimeter id         :  " & CStr(Comma_PeriodVal(SUBlock3T(4).Text)))
		PrintLine(8, "Calibration BTU        :  " & CStr(Other_to_BTU(Comma_PeriodVal(SUBlock1T(1).Text))))
		PrintLine(8, "Calorimeter diviation  :  " & CStr(Comma_PeriodVal(SUBlock1T(2).Text)))
		PrintLine(8, "Initial drift (C)      :  " & CStr(Comma_PeriodVal(SUBlock2T(1).Text)))
		PrintLine(8, "Initial minutes        :  " & CStr(Comma_PeriodVal(SUBlock2T(2).Text)))
		PrintLine(8, "Final drift (C)        :  " & CStr(Comma_PeriodVal(SUBlock2T(3).Text)))
		PrintLine(8, "Final cal drift(Btu)   :  " & CStr(Other_to_BTU(Comma_PeriodVal(SUBlock2T(4).Text))))
		PrintLine(8, "Final minutes          :  " & CStr(Comma_PeriodVal(SUBlock2T(5).Text)))
		PrintLine(8, "Correction #1          :  " & CStr(Other_to_BTU(Comma_PeriodVal(SUBlock1T(3).Text))))
		PrintLine(8, "Correction #2          :  " & CStr(Other_to_BTU(Comma_PeriodVal(SUBlock1T(4).Text))))
		PrintLine(8, "Spike value (Btu)      :  " & CStr(Other_to_BTU(Comma_PeriodVal(SUBlock4T(2).Text))))
		PrintLine(8, "Spike mass             :  " & CStr(Comma_PeriodVal(SUBlock4T(3).Text)))
		PrintLine(8, "User number            :  " & CStr(Comma_PeriodVal(SUBlock3T(1).Text)))
		PrintLine(8, "Firing voltage         :  " & CStr(Comma_PeriodVal(SUBlock4T(6).Text)))
		PrintLine(8, "Start sample ID        :  " & SUBlock3T(2).Text)
		PrintLine(8, "Disallowed bomb #1     :  " & CStr(Comma_PeriodVal(SUBlock11T(1).Text)))
		PrintLine(8, "Disallowed bomb #2     :  " & CStr(Comma_PeriodVal(SUBlock11T(2).Text)))
		PrintLine(8, "Disallowed bomb #3     :  " & CStr(Comma_PeriodVal(SUBlock11T(3).Text)))
		PrintLine(8, "Disallowed bomb #4     :  " & CStr(Comma_PeriodVal(SUBlock11T(4).Text)))
		PrintLine(8, "Disallowed bomb #5     :  " & CStr(Comma_PeriodVal(SUBlock11T(5).Text)))
		PrintLine(8, "Disallowed bomb #6     :  " & CStr(Comma_PeriodVal(SUBlock11T(6).Text)))
		PrintLine(8, "Disallowed bomb #7     :  " & CStr(Comma_PeriodVal(SUBlock11T(7).Text)))
		PrintLine(8, "Disallowed bomb #8     :  " & CStr(Comma_PeriodVal(SUBlock11T(8).Text)))
		PrintLine(8, "High mass limit        :  " & CStr(Comma_PeriodVal(SUBlock4T(4).Text)))
		PrintLine(8, "Low mass limit         :  " & CStr(Comma_PeriodVal(SUBlock4T(5).Text)))
		PrintLine(8, "Group ID               :  " & SUBlock3T(3).Text)
		PrintLine(8, "Initial drift scale    :  " & CStr(Comma_PeriodVal(SUBlock8T(1).Text)))
		PrintLine(8, "Unlinear Compensation  :  " & CStr(Comma_PeriodVal(SUBlock8T(2).Text)))
		' The four address boxes are joined with dots in order.
		PrintLine(8, "IP address             :  " & SUBlock12T(1).Text & "." & SUBlock12T(2).Text & "." & SUBlock12T(3).Text & "." & SUBlock12T(4).Text)
		PrintLine(8, "Temp. offset (final)   :  " & CStr(Comma_PeriodVal(SUBlock8T(3).Text)))
		PrintLine(8, "Ambient Temp. offset   :  " & CStr(Comma_PeriodVal(SUBlock8T(4).Text)))
		PrintLine(8, "Start record number    :  " & CStr(Comma_PeriodVal(SUBlock14T(3).Text)))
		PrintLine(8, "Serial number          :  " & SUBlock14T(1).Text)
		PrintLine(8, "Service date           :  " & SUBlock14T(4).Text)
		PrintLine(8, "Manufacturing info     :  " & SUBlock14T(2).Text)
		PrintLine(8, "System configuration   :  " & CStr(Comma_PeriodVal(SUBlock17T(1).Text)))
		PrintLine(8, "System Spare Config    :  " & CStr(Comma_PeriodVal(SUBlock17T(2).Text)))

		PrintLine(8, "End of CAL2K setup")
		FileClose(8)
	End Sub
	' ========= UserInfo File =================
	' Shared by Save_UserInfo and Load_FileInfo: slot 0 holds the entry count, slots 1 on the entries.
	Public UserInfo(255) As Object
	Public Sub Save_UserInfo()
		Dim i As Short
		' The count is raised to at least 6, so slots 1 to 6 are always written, even when
		' Load_FileInfo found fewer entries.
		If Val(UserInfo(0)) < 6 Then UserInfo(0) = 6
		FileOpen(8, App.Path & "\DTOFileInfo.c2k", OpenMode.Output)
		PrintLine(8, "DTO File Information Details")
		PrintLine(8, "")
		PrintLine(8, "Display IN:")
		' The entries sit between the "Display IN:" and "END Info:" lines, which are the markers
		' Load_FileInfo looks for.
		For i = 1 To UserInfo(0)
			PrintLine(8, UserInfo(i))
		Next i
		PrintLine(8, "END Info:")
		FileClose(8)
	End Sub
	Public Sub Load_FileInfo()
		Dim Buffer As String
		Dim FindIN As Short
		Dim Records As Short
		Dim Found As Boolean
		FileOpen(8, App.Path & "\DTOFileInfo.c2k", OpenMode.Input)
		' Stops at the first line containing "END", so an entry containing that text also ends
		' loading early. Found is set only after the Found check, so the marker line itself is not
		' stored. Storage starts at slot 1, with each line trimmed.
		Do While Not EOF(8)
			Buffer = LineInput(8)
			FindIN = InStr(Buffer, "Display IN:")
			If InStr(Buffer, "END") > 0 Then Exit Do
			If Found Then
				Records = Records + 1
				UserInfo(Records) = Trim(Buffer)
			End If
			If FindIN > 0 Then Found = True
		Loop
		' Slot 0 holds the number of lines read, which Save_UserInfo later uses as its loop bound.
		' The array holds slots 0 to 255.
		UserInfo(0) = Records
		FileClose(8)
	End Sub
End Module
