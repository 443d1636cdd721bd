' Decodes downloaded device records held in rx and loads a display layout table from a text file.
' Result_Download reads fixed byte positions in rx, chosen by the status byte. It then either
' writes the record to the database through frmMain, rewinds the shared COAdr1/COAdr2 read address
' after a checksum mismatch, or logs an error record. Load_RHDisplay fills the shared RHDis array
' from the lines that follow a "Display IN:" marker, and stores the last row index in RHDis(0, 0).
Partial Module General
    ''' <summary>
    ''' Every value is read from the module-level string rx, with 1-based positions. cntPass indexes
    ''' md13DBErr, so the database error box shows once per pass number.
    ''' </summary>
    Public Sub Result_Download(ByVal cntPass As Short)
        Dim i As Short
        Dim sum As Short
        Dim TT As Date
        Dim k As Short
        Try
            ' Byte 8 packs the year in its low nibble and the month in its high nibble. For
            ' example, 0x53 gives year nibble 3, so the year is 2019, and month 5.
            md13Year = Asc(Mid$(rx, 8, 1)) And 15
            If md13Year = 15 Then md13Year = md13Year + 2000 Else md13Year = md13Year + 2016
            md13Month = Fix(Asc(Mid$(rx, 8, 1)) / 16)
            md13Day = Asc(Mid$(rx, 7, 1))
            md13Date = CStr(md13Year) & "/" & CStr(md13Month) & "/" & CStr(md13Day)
            md13Hour = Asc(Mid$(rx, 9, 1))
            md13Minute = Asc(Mid$(rx, 10, 1))
            md13Time = Right$("0" & CStr(md13Hour), 2) & ":" & Right$("0" & CStr(md13Minute), 2)
            md13BombNum = Asc(Mid$(rx, 11, 1))
            md13CaloNum = DestID
            md13ResultStatus = Asc(Mid$(rx, 12, 1))

            ' A decoded hour or minute out of range is replaced by 13, and md13Time is rebuilt. In
            ' the hour case the hour is not zero-padded.
            If md13Hour < 0 Or md13Hour > 23 Then
                md13Hour = 13
                md13Time = CStr(md13Hour) & ":" & CStr(md13Minute)
            End If
            If md13Minute < 0 Or md13Minute > 59 Then
                md13Minute = 13
                md13Time = CStr(md13Hour) & ":" & Right$("0" & CStr(md13Minute), 2)
            End If
            ' If the date string is not a valid date, each bad part is replaced with today's part,
            ' then the string is checked again. If it is still invalid (for example 2019/2/30),
            ' the whole current date and time string is used.
            If Not IsDate(md13Date) Then
                TT = Now
                If md13Year < 1900 Or md13Year > 2020 Then md13Year = DatePart(DateInterval.Year, TT)
                If md13Month < 1 Or md13Month > 12 Then md13Month = DatePart(DateInterval.Month, TT)
                If md13Day < 1 Or md13Day > 31 Then md13Day = DatePart(DateInterval.Day, TT)
                md13Date = CStr(md13Year) & "/" & CStr(md13Month) & "/" & CStr(md13Day)
                If Not IsDate(md13Date) Then md13Date = CStr(Now)
            End If
            ' A status below 64 is a result record and 128 is a period record. Every other value,
            ' including 64 to 127, goes to the error branch.
            Select Case md13ResultStatus
                Case Is < 64
                    md13Corr1 = FloatDec(Mid$(rx, 13, 4))
                    md13Corr2 = FloatDec(Mid$(rx, 17, 4))
                    md13TempRise = FloatDec(Mid$(rx, 21, 4))
                    ' The low 15 bits of bytes 29 and 30 form a number that is zero-padded to four
                    ' digits. For example, bytes 1 and 2 give 258, so "0258". The four characters
                    ' at 25 to 28 go in front of it.
                    md13SampleID = (Asc(Mid$(rx, 29, 1)) And 127) * 256 + Asc(Mid$(rx, 30, 1))
                    md13SampleID = Right$("0000" & md13SampleID, 4)
                    md13SampleID = Mid$(rx, 25, 4) & md13SampleID
                    md13Result = FloatDec(Mid$(rx, 31, 4))
                    md13Mass = FloatDec(Mid$(rx, 35, 4))
                    md13GID = Mid$(rx, 39, 8)
                    md13InitialDrift = FloatDec(Mid$(rx, 47, 4))
                    md13FiringTemp = FloatDec(Mid$(rx, 51, 4))
                    md13AmbientTemp = Asc(Mid$(rx, 55, 1)) + Asc(Mid$(rx, 56, 1)) / 256
                    md13Diviation = FloatDec(Mid$(rx, 57, 4))
                    md13InitialTime = Asc(Mid$(rx, 61, 1)) / 10
                    md13FinalTime = Asc(Mid$(rx, 62, 1)) / 10
                    md13FinalCalF = FloatDec(Mid$(rx, 63, 4))
                    md13User_id = Asc(Mid$(rx, 67, 1))
                    md13CalCurve = Asc(Mid$(rx, 68, 1))
                    ' The checksum is bytes 69 and 70, high byte first. It must equal the plain
                    ' sum of bytes 7 through 68. That sum is at most 62 × 255 = 15810, so it fits
                    ' in a Short.
                    md13CheckSum = Asc(Mid$(rx, 69, 1)) * 256 + Asc(Mid$(rx, 70, 1))
                    sum = 0
                    For i = 7 To 68
                        sum = sum + Asc(Mid$(rx, i, 1))
                    Next
                    If sum <> md13CheckSum Then
                        ' On a checksum mismatch, step the read address back by one, wrapping
                        ' COAdr2 from 0 to 255 and borrowing from COAdr1.
                        COAdr2 = COAdr2 - 1
                        If COAdr2 < 0 Then
                            COAdr2 = 255
                            COAdr1 = COAdr1 - 1
                        End If
                    Else  'all is OK so record into DB
                        ' A failed database write shows the decoded fields once for this cntPass.
                        ' Export still runs after a failed write whenever auto-results mode is
                        ' busy.
                        If Not frmMain.DefInstance.Record_to_DB("RH") Then
                            If Not md13DBErr(cntPass) Then
                                md13DBErr(cntPass) = True
                                k = MsgBox("There is a problem with record " & cntPass & " format. See the data below:" & Chr(10) & Chr(13) & "Year=" & md13Year & ", Month=" & md13Month & ", Day=" & md13Day & ", Date=" & md13Date & ", Hour=" & md13Hour & ", Minute=" & md13Minute & ", Time=" & md13Time & ", Vessel Num=" & md13BombNum & ", ResultStat=" & md13ResultStatus & ", Corr1=" & md13Corr1 & ", Corr2=" & md13Corr2 & ", SampleID=" & md13SampleID & ", Result=" & md13Result & ", Mass=" & md13Mass & ", GID=" & md13GID & ", Initial Drift=" & md13InitialDrift & ",Result=" & md13Result & ", Mass=" & md13Mass & ", GID=" & md13GID & ", Initial Drift=" & md13InitialDrift & ", Firing Temp=" & md13FiringTemp & ", AmbientTemp=" & md13AmbientTemp & ", Diviation=" & md13Diviation & ", Initial Time=" & md13InitialTime & ", Final Time=" & md13FinalTime & ", Fianl Cal F=" & md13FinalCalF & ", User ID=" & md13User_id & ", Cal Curve=" & md13CalCurve & ", CheckSum=" & md13CheckSum)
                            End If
                        End If
                        If Flag.AutoResults_BUSY Then Export_Results()
                    End If
                Case 128  ' period answer - this is the last record
                    ' The period record reuses byte 11 as a version and starts its fields at byte
                    ' 13. Only bytes 69 and 70 and the checksum range match the result layout.
                    md13PVersion = Asc(Mid$(rx, 11, 1))
                    md13PSetup = Asc(Mid$(rx, 13, 1))
                    md13PCalID = Asc(Mid$(rx, 14, 1))
                    md13PCalValue = Period_CommaVal(FloatDec(Mid$(rx, 15, 4)))
                    md13PCalDiv = Period_CommaVal(FloatDec(Mid$(rx, 19, 4)))
                    md13PInitialDrift = Period_CommaVal(FloatDec(Mid$(rx, 23, 4)))
                    md13PIntialTime = Asc(Mid$(rx, 27, 1)) / 10
                    md13PFinalDrift = Period_CommaVal(FloatDec(Mid$(rx, 28, 4)))
                    md13PFinalCal = Period_CommaVal(FloatDec(Mid$(rx, 32, 4)))
                    md13PFinalTime = Asc(Mid$(rx, 36, 1)) / 10
                    md13PCorr1 = Period_CommaVal(FloatDec(Mid$(rx, 37, 4)))
                    md13PCorr2 = Period_CommaVal(FloatDec(Mid$(rx, 41, 4)))
                    md13PSpikeV = Period_CommaVal(FloatDec(Mid$(rx, 45, 4)))
                    md13PSpikeMass = Period_CommaVal(FloatDec(Mid$(rx, 49, 4)))
                    md13PUserID = Asc(Mid$(rx, 53, 1))
                    md13PFireVolt = Asc(Mid$(rx, 54, 1)) / 6
                    md13PHighMass = Period_CommaVal(FloatDec(Mid$(rx, 55, 4)))
                    md13PLowMass = Period_CommaVal(FloatDec(Mid$(rx, 59, 4)))
                    md13CheckSum = Asc(Mid$(rx, 69, 1)) * 256 + Asc(Mid$(rx, 70, 1))
                    sum = 0
                    For i = 7 To 68
                        sum = sum + Asc(Mid$(rx, i, 1))
                    Next
                    ' This is the same one-step rewind of COAdr1/COAdr2 as in the result branch.
                    ' Unlike that branch, a failed "PA" database write is neither checked nor
                    ' reported here.
                    If sum <> md13CheckSum Then
                        COAdr2 = COAdr2 - 1
                        If COAdr2 < 0 Then
                            COAdr2 = 255
                            COAdr1 = COAdr1 - 1
                        End If
                    Else  'all is OK so record into DB
                        frmMain.DefInstance.Record_to_DB("PA")
                    End If
                Case Else
                    ' The error count is shown in UplNum(4). The raw character codes from position
                    ' 12 to the end of rx are written, separated by spaces, to file 11 before an
                    ' "ER" record is stored.
                    cntEr = cntEr + 1
                    UplNum(4).Text = CStr(cntEr)
                    md13Error = ""
                    For i = 12 To Len(rx)
                        md13Error = md13Error & Asc(Mid$(rx, i, 1)) & " "
                    Next
                    PrintLine(11, "Error string= " & md13Error)
                    frmMain.DefInstance.Record_to_DB("ER")
            End Select

        Catch er As Exception
            ' An rx shorter than a position being read makes Mid$ return an empty string and Asc
            ' throw. The record is then only logged with the length of rx, and nothing is written
            ' to the database.
            PrintLine(11, "Record read error= " & er.Message & " Data length= " & Len(rx))
        End Try
    End Sub

    Public Sub Load_RHDisplay()
        Dim ch As String
        Dim Row As Short
        Dim sou1 As Boolean
        sou1 = False
        Row = 0
        Dim lB As Short
        Dim lE As Short
        Dim lS As Short
        Dim lSt As Short
        Dim lP As Short
        Dim lT As Short
        Dim lW As Short
        Dim lCI As Short
        Dim long1 As Short

        ' The file is opened before the Try, so if opening fails, Finally is not reached and there
        ' is no number 8 to close.
        FileOpen(8, App.Path & "\" & "CP-RHDisplay.c2k", OpenMode.Input)
        Try
        Do While Not EOF(8)
            ch = LineInput(8)
            ' The marker line itself is not parsed, because sou1 is set only after the parsing
            ' step below. Parsing starts on the next line.
            long1 = InStr(ch, "Display IN:")
            ' The "END" test runs before parsing, so a line containing END anywhere stops the load
            ' and is not stored.
            If InStr(ch, "END") > 0 Then
                Exit Do
            End If
            If sou1 Then
                ' The text before the first comma is skipped. The next eight commas bound fields 1
                ' to 8, and field 8 runs to the end of the line.
                lB = InStr(ch, ",")
                lE = InStr(lB + 1, ch, ",")
                lS = InStr(lE + 1, ch, ",")
                lSt = InStr(lS + 1, ch, ",")
                lP = InStr(lSt + 1, ch, ",")
                lT = InStr(lP + 1, ch, ",")
                lW = InStr(lT + 1, ch, ",")
                lCI = InStr(lW + 1, ch, ",")
                ' Columns 2 and 3 keep trimmed text, while the other columns take Val, so
                ' non-numeric text becomes 0.
                RHDis(Row, 1) = Val(Mid$(ch, lB + 1, lE - lB - 1))
                RHDis(Row, 2) = Trim$(Mid$(ch, lE + 1, lS - lE - 1))
                RHDis(Row, 3) = Trim$(Mid$(ch, lS + 1, lSt - lS - 1))
                RHDis(Row, 4) = Val(Mid$(ch, lSt + 1, lP - lSt - 1))
                RHDis(Row, 5) = Val(Mid$(ch, lP + 1, lT - lP - 1))
                RHDis(Row, 6) = Val(Mid$(ch, lT + 1, lW - lT - 1))
                RHDis(Row, 7) = Val(Mid$(ch, lW + 1, lCI - lW - 1))
                RHDis(Row, 8) = Val(Mid$(ch, lCI + 1, Len(ch) - lCI))
                'cut the text at a tab character
                If InStr(RHDis(Row, 2), vbTab) > 0 Then RHDis(Row, 2) = Left$(RHDis(Row, 2), InStr(RHDis(Row, 2), vbTab) - 1)
                If InStr(RHDis(Row, 3), vbTab) > 0 Then RHDis(Row, 3) = Left$(RHDis(Row, 3), InStr(RHDis(Row, 3), vbTab) - 1)
                Row = Row + 1
            End If
            If long1 > 0 Then sou1 = True
        Loop
        Finally
            FileClose(8)
        End Try
        ' RHDis(0, 0) holds the index of the last loaded row. Three data lines give 2, and no data
        ' lines give -1.
        RHDis(0, 0) = (Row - 1)
        Row = 0
    End Sub
End Module
