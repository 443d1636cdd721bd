' Reads a calorimeter setup text file and copies its labelled values into the setup screen's text
' boxes and on/off radio buttons. Load_Calo_SetupFile opens the path in FileList(0, 1) as file
' number 8. It reads lines until one containing "@Setup:" has passed, then checks each following
' line against fixed 24-character labels and writes the text after a matching label into its
' SUBlock control. Reading stops at a line containing "End of CAL2K setup" or at end of file, and
' the file is closed either way. A progress form is shown first, labelled with ProgressTxt or,
' when that is empty, with ProgressFields(5).
Partial Module General

    Sub Load_Calo_SetupFile()

        Dim FileString As String
        Dim BlockStarted As Boolean
        ' Each BnPos holds the 1-based position InStr finds for one label on the current line, or
        ' 0 when that label is absent, and every position is recomputed for every line.
        Dim B1Pos As Integer, B2Pos As Integer, B3Pos As Integer, B4Pos As Integer, B5Pos As Integer
        Dim B6Pos As Integer, B7Pos As Integer, B8Pos As Integer, B9Pos As Integer, B10Pos As Integer
        Dim B11Pos As Integer, B12Pos As Integer, B13Pos As Integer, B14Pos As Integer, B15Pos As Integer
        Dim B16Pos As Integer
        Dim B17Pos As Integer, B18Pos As Integer, B19Pos As Integer, B20Pos As Integer, B21Pos As Integer
        Dim B22Pos As Integer
        Dim B23Pos As Integer, B24Pos As Integer, B25Pos As Integer, B26Pos As Integer
        Dim B27Pos As Long
        Dim B28Pos As Integer, B29Pos As Integer, B30Pos As Integer, B31Pos As Integer
        Dim B32Pos As Integer, B33Pos As Integer, B34Pos As Integer, B35Pos As Integer
        Dim B36Pos As Integer, B37Pos As Integer, B38Pos As Integer

        Dim Test As String
        Dim Pos As Short

        Dim TDate As String
        Dim LocalProg As New frmProgress
        LocalProg.Visible = True
        If ProgressTxt = "" Then ProgressTxt = ProgressFields(5)
        LocalProg.lblProgress.Text = ProgressTxt
        ' ProgressValue is set only here, to 0, against a maximum of 4; after that this method
        ' only enables the form's timer.
        ProgressValue = 0
        LocalProg.ProgressBar1.Value = ProgressValue
        ProgressMax = 4
        LocalProg.ProgressBar1.Maximum = ProgressMax
        LocalProg.Progress_Timer.Enabled = True

        ' The file is opened before the Try, so the Finally runs only once number 8 is really
        ' open. It then closes the file whether the loop ends at the end marker, at end of file,
        ' or through an exception.
        FileOpen(8, FileList(0, 1), OpenMode.Input)
        Try
        Do While Not EOF(8) ' Check for end of file.
            FileString = LineInput(8) ' Read line into variable.
            ' Pos is taken before the block test but used only at the bottom of the loop, so the
            ' "@Setup:" line itself is never parsed and parsing begins with the line after it.
            Pos = InStr(FileString, "@Setup:")
            ' The end marker is checked before any parsing, so that line is not scanned for labels
            ' and any lines after it are ignored.
            If InStr(FileString, "End of CAL2K setup") > 0 Then Exit Do
            If BlockStarted Then

                ' Every label is 24 characters including its colon, so a value starts at label
                ' position + 25, one character past the colon; a label at column 1 puts the value
                ' at column 26. Mid stops at the end of the line when fewer than Len - 25
                ' characters remain.
                B1Pos = InStr(1, FileString, "Setup byte             :")
                B2Pos = InStr(1, FileString, "Calorimeter id         :")
                B3Pos = InStr(1, FileString, "Calibration BTU        :")
                B4Pos = InStr(1, FileString, "Calorimeter diviation  :")
                B5Pos = InStr(1, FileString, "Initial drift (C)      :")
                B6Pos = InStr(1, FileString, "Initial minutes        :")
                B7Pos = InStr(1, FileString, "Final drift (C)        :")
                B8Pos = InStr(1, FileString, "Final cal drift(Btu)   :")
                B9Pos = InStr(1, FileString, "Final minutes          :")

                B10Pos = InStr(1, FileString, "Correction #1          :")
                B11Pos = InStr(1, FileString, "Correction #2          :")
                B12Pos = InStr(1, FileString, "Spike value (Btu)      :")
                B13Pos = InStr(1, FileString, "Spike mass             :")
                B14Pos = InStr(1, FileString, "User number            :")
                B15Pos = InStr(1, FileString, "Firing voltage         :")
                B16Pos = InStr(1, FileString, "Start sample ID        :")

                B17Pos = InStr(1, FileString, "Disallowed bomb #1     :")
                B18Pos = InStr(1, FileString, "Disallowed bomb #2     :")
                B19Pos = InStr(1, FileString, "Disallowed bomb #3     :")
                B20Pos = InStr(1, FileString, "Disallowed bomb #4     :")
                B21Pos = InStr(1, FileString, "Disallowed bomb #5     :")
                B22Pos = InStr(1, FileString, "Disallowed bomb #6     :")
                B23Pos = InStr(1, FileString, "Disallowed bomb #7     :")
                B24Pos = InStr(1, FileString, "Disallowed bomb #8     :")
                B25Pos = InStr(1, FileString, "High mass limit        :")
                B26Pos = InStr(1, FileString, "Low mass limit         :")

                B27Pos = InStr(1, FileString, "Group ID               :")
                B28Pos = InStr(1, FileString, "Initial drift scale    :")

                B29Pos = InStr(1, FileString, "Unlinear Compensation  :")
                B30Pos = InStr(1, FileString, "IP address             :")
                B32Pos = InStr(1, FileString, "Temp. offset (final)   :")
                B33Pos = InStr(1, FileString, "Ambient Temp. offset   :")

                B34Pos = InStr(1, FileString, "Start record number    :")
                B35Pos = InStr(1, FileString, "Serial number          :")
                B36Pos = InStr(1, FileString, "Service date           :")
                B37Pos = InStr(1, FileString, "Manufacturing info     :")
                B38Pos = InStr(1, FileString, "System configuration   :")
                B31Pos = InStr(1, FileString, "System Spare Config    :")

                ' BuildInProgress is True only while the values of this one line are written, and
                ' is set back to False before the next line is read; a line that matches no label
                ' still sets and clears it.
                BuildInProgress = True
                If B1Pos Then
                    SUBlock16T(1).Text = Val(Trim(Mid(FileString, B2Pos + 25, Len(FileString) - 24)))
                    ' The number is decoded as a bit mask: bits 1, 2, 4, 8, 16 and 32 each check
                    ' the On or Off button of pairs 1 to 6. For example 5 sets On for pairs 1 and
                    ' 3 and Off for pairs 2, 4, 5 and 6.
                    If (Val(SUBlock16T(1).Text) And 1) Then SUBlock16ROn(1).Checked = True Else SUBlock16ROff(1).Checked = True
                    If (Val(SUBlock16T(1).Text) And 2) Then SUBlock16ROn(2).Checked = True Else SUBlock16ROff(2).Checked = True
                    If (Val(SUBlock16T(1).Text) And 4) Then SUBlock16ROn(3).Checked = True Else SUBlock16ROff(3).Checked = True
                    If (Val(SUBlock16T(1).Text) And 8) Then SUBlock16ROn(4).Checked = True Else SUBlock16ROff(4).Checked = True
                    If (Val(SUBlock16T(1).Text) And 16) Then SUBlock16ROn(5).Checked = True Else SUBlock16ROff(5).Checked = True
                    If (Val(SUBlock16T(1).Text) And 32) Then SUBlock16ROn(6).Checked = True Else SUBlock16ROff(6).Checked = True
                End If

                If B2Pos Then SUBlock3T(4).Text = Period_CommaVal(Trim(Mid(FileString, B2Pos + 25, Len(FileString) - 25)))

                ' Fields given in Btu (calibration, final calibration drift, both corrections and
                ' spike value) pass through Btu_to_Other before Period_CommaVal; the other numeric
                ' fields go to Period_CommaVal directly.
                If B3Pos Then SUBlock1T(1).Text = Period_CommaVal(Btu_to_Other(Trim(Mid(FileString, B3Pos + 25, Len(FileString) - 25))))
                If B4Pos Then SUBlock1T(2).Text = Period_CommaVal(Trim(Mid(FileString, B4Pos + 25, Len(FileString) - 25)))


                If B5Pos Then SUBlock2T(1).Text = Period_CommaVal(Trim(Mid(FileString, B5Pos + 25, Len(FileString) - 25)))
                If B6Pos Then SUBlock2T(2).Text = Period_CommaVal(Trim(Mid(FileString, B6Pos + 25, Len(FileString) - 25)))
                If B7Pos Then SUBlock2T(3).Text = Period_CommaVal(Trim(Mid(FileString, B7Pos + 25, Len(FileString) - 25)))
                If B8Pos Then SUBlock2T(4).Text = Period_CommaVal(Btu_to_Other(Trim(Mid(FileString, B8Pos + 25, Len(FileString) - 25))))
                If B9Pos Then SUBlock2T(5).Text = Period_CommaVal(Trim(Mid(FileString, B9Pos + 25, Len(FileString) - 25)))

                If B10Pos Then SUBlock1T(3).Text = Period_CommaVal(Btu_to_Other(Trim(Mid(FileString, B10Pos + 25, Len(FileString) - 25))))
                If B11Pos Then SUBlock1T(4).Text = Period_CommaVal(Btu_to_Other(Trim(Mid(FileString, B11Pos + 25, Len(FileString) - 25))))
                If B12Pos Then SUBlock4T(2).Text = Period_CommaVal(Btu_to_Other(Trim(Mid(FileString, B12Pos + 25, Len(FileString) - 25))))
                If B13Pos Then SUBlock4T(3).Text = Period_CommaVal(Trim(Mid(FileString, B13Pos + 25, Len(FileString) - 25)))
                If B14Pos Then SUBlock3T(1).Text = Period_CommaVal(Trim(Mid(FileString, B14Pos + 25, Len(FileString) - 25)))
                If B15Pos Then SUBlock4T(6).Text = Period_CommaVal(Trim(Mid(FileString, B15Pos + 25, Len(FileString) - 25)))


                If B16Pos Then
                    ' Start sample ID, like Group ID further down, is copied as trimmed text
                    ' without Period_CommaVal.
                    Test = Trim(Mid(FileString, B16Pos + 25, Len(FileString) - 25))
                    SUBlock3T(2).Text = Test

                End If

                If B17Pos Then
                    Test = Trim(Mid(FileString, B17Pos + 25, Len(FileString) - 25))
                    ' A blank value becomes 0 for bomb #1, while bombs #2 to #8 use &HFF. Assigned
                    ' to the String Test, these become "0" and "255" before Period_CommaVal
                    ' receives them.
                    If Test = "" Then Test = 0
                    SUBlock11T(1).Text = Period_CommaVal(Test)
                End If
                If B18Pos Then
                    Test = Trim(Mid(FileString, B18Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = &HFF
                    SUBlock11T(2).Text = Period_CommaVal(Test)
                End If
                If B19Pos Then
                    Test = Trim(Mid(FileString, B19Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = &HFF
                    SUBlock11T(3).Text = Period_CommaVal(Test)
                End If
                If B20Pos Then
                    Test = Trim(Mid(FileString, B20Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = &HFF
                    SUBlock11T(4).Text = Period_CommaVal(Test)
                End If
                If B21Pos Then
                    Test = Trim(Mid(FileString, B21Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = &HFF
                    SUBlock11T(5).Text = Period_CommaVal(Test)
                End If
                If B22Pos Then
                    Test = Trim(Mid(FileString, B22Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = &HFF
                    SUBlock11T(6).Text = Period_CommaVal(Test)
                End If
                If B23Pos Then
                    Test = Trim(Mid(FileString, B23Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = &HFF
                    SUBlock11T(7).Text = Period_CommaVal(Test)
                End If
                If B24Pos Then
                    Test = Trim(Mid(FileString, B24Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = &HFF
                    SUBlock11T(8).Text = Period_CommaVal(Test)
                End If
                If B25Pos Then
                    Test = Trim(Mid(FileString, B25Pos + 25, Len(FileString) - 25))
                    ' Both mass limits, the initial drift scale and the unlinear compensation fall
                    ' back to "0" when the file leaves them blank.
                    If Test = "" Then Test = 0
                    SUBlock4T(4).Text = Period_CommaVal(Test)
                End If
                If B26Pos Then
                    Test = Trim(Mid(FileString, B26Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = 0
                    SUBlock4T(5).Text = Period_CommaVal(Test)
                End If
                If B27Pos Then
                    Test = Trim(Mid(FileString, B27Pos + 25, Len(FileString) - 25))
                    SUBlock3T(3).Text = Test
                End If
                If B28Pos Then
                    Test = Trim(Mid(FileString, B28Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = 0
                    SUBlock8T(1).Text = Period_CommaVal(Test)
                End If
                If B29Pos Then
                    Test = Trim(Mid(FileString, B29Pos + 25, Len(FileString) - 25))
                    If Test = "" Then Test = 0
                    SUBlock8T(2).Text = Period_CommaVal(Test)
                End If

                If B30Pos Then
                    Dim IPIndex As Integer
                    Dim IP As String
                    ' The address text is cut at its first three dots into four boxes. InStr finds
                    ' a dot, Left keeps the characters before it, and Right keeps only what
                    ' follows it, so the fourth box gets the text after the third dot. With fewer
                    ' than three dots, IPIndex is 0 and Left is given a length of -1, which raises
                    ' an ArgumentException that leaves through the Finally.
                    IP = Trim(Mid(FileString, B30Pos + 25, Len(FileString) - 25))
                    IPIndex = InStr(IP, ".")
                    SUBlock12T(1).Text = Left(IP, IPIndex - 1)
                    IP = Right(IP, Len(IP) - IPIndex)
                    IPIndex = InStr(IP, ".")
                    SUBlock12T(2).Text = Left(IP, IPIndex - 1)
                    IP = Right(IP, Len(IP) - IPIndex)
                    IPIndex = InStr(IP, ".")
                    SUBlock12T(3).Text = Left(IP, IPIndex - 1)
                    IP = Right(IP, Len(IP) - IPIndex)
                    SUBlock12T(4).Text = IP
                End If
                ' The two temperature offsets go through Period_CommaVal, while the four
                ' unit-information fields below are copied as plain trimmed text.
                If B32Pos Then SUBlock8T(3).Text = Period_CommaVal(Trim(Mid(FileString, B32Pos + 25, Len(FileString) - 25)))
                If B33Pos Then SUBlock8T(4).Text = Period_CommaVal(Trim(Mid(FileString, B33Pos + 25, Len(FileString) - 25)))

                ' The SUBlock14 boxes are filled in the order the labels are tested: start record
                ' goes to box 3, serial number to 1, service date to 4 and manufacturing info to
                ' 2.
                If B34Pos Then SUBlock14T(3).Text = Trim(Mid(FileString, B34Pos + 25, Len(FileString) - 25))
                If B35Pos Then SUBlock14T(1).Text = Trim(Mid(FileString, B35Pos + 25, Len(FileString) - 25))
                If B36Pos Then SUBlock14T(4).Text = Trim(Mid(FileString, B36Pos + 25, Len(FileString) - 25))
                If B37Pos Then SUBlock14T(2).Text = Trim(Mid(FileString, B37Pos + 25, Len(FileString) - 25))
                If B38Pos Then   'System Configuration
                    SUBlock17T(1).Text = Trim(Mid(FileString, B38Pos + 25, Len(FileString) - 25))
                    ' This uses the same bit decoding as the setup byte, here for SUBlock17 pairs
                    ' 1 to 6. For example 48 sets On for pairs 5 and 6 and Off for pairs 1 to 4.
                    If (Val(SUBlock17T(1).Text) And 1) Then SUBlock17ROn(1).Checked = True Else SUBlock17ROff(1).Checked = True
                    If (Val(SUBlock17T(1).Text) And 2) Then SUBlock17ROn(2).Checked = True Else SUBlock17ROff(2).Checked = True
                    If (Val(SUBlock17T(1).Text) And 4) Then SUBlock17ROn(3).Checked = True Else SUBlock17ROff(3).Checked = True
                    If (Val(SUBlock17T(1).Text) And 8) Then SUBlock17ROn(4).Checked = True Else SUBlock17ROff(4).Checked = True
                    If (Val(SUBlock17T(1).Text) And 16) Then SUBlock17ROn(5).Checked = True Else SUBlock17ROff(5).Checked = True
                    If (Val(SUBlock17T(1).Text) And 32) Then SUBlock17ROn(6).Checked = True Else SUBlock17ROff(6).Checked = True

                End If
                If B31Pos Then
                    SUBlock17T(2).Text = Trim(Mid(FileString, B31Pos + 25, Len(FileString) - 25))
                    ' Only the exact value 253 selects Off for pair 7. Any other number selects
                    ' On, including a blank or non-numeric entry that Val reads as 0.
                    If Val(SUBlock17T(2).Text) = 253 Then
                        SUBlock17ROff(7).Checked = True ' Sub Block 17 byte 6, 1=Disable Local, 0=enable
                    Else
                        SUBlock17ROn(7).Checked = True
                    End If
                End If

                BuildInProgress = False

            End If
            ' BlockStarted is never cleared, so once the marker line has been read, every later
            ' line up to the end marker is parsed.
            If Pos > 0 Then BlockStarted = True
        Loop
        Finally
            FileClose(8)   ' Close File.
        End Try
    End Sub


End Module
