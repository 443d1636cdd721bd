' Loads the screen texts for the program from the language file cal2k_Lang.c2k into the text
' arrays held on C2General_old, with one array per screen or field group. Load_Lang reads the file
' once, line by line, and tracks two levels of state: an outer section and, only inside "Main
' Screen:", an inner sub-section. A section opens with a header such as "Login Screen:" or "Status
' Fields:" and closes with a line containing "END Login Screen" or "END Status Fields". Inside an
' open section each line is split at its first two commas: the number before the first comma is
' the array index, and everything after the second comma is the stored text. The read flags are
' raised only at the bottom of each pass, so a header line is skipped, not parsed, when it starts
' the file or follows an END line. Option Strict Off lets the Double from Val be assigned to the
' Short index without a cast.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module General

    ''' <summary>
    ''' Reads every line of the language file once, in file order. When a section and id appear
    ''' twice, the later line's text overwrites the earlier one in the same array. Nothing is
    ''' returned; the results are the C2General_old arrays. Any exception raised while reading ends
    ''' the load part way and goes to the caller after the file is closed, for example an id outside
    ''' an array's bounds or a malformed data line. Arrays filled before that point keep their new
    ''' values.
    ''' </summary>
    Public Sub Load_Lang()

        ' Holds the current raw line. Every line is scanned for header and END markers, data lines
        ' included. A translated text that contains a marker such as "Login Screen:" therefore
        ' changes strLangType and leaves the current section.
        Dim strLang As String
        Dim strLangFile As String
        ' True while lines belong to an open outer section. It is set only at the bottom of the
        ' loop from iLineNumGlobal, so it becomes True one line after the header.
        Dim blnReadLangGlobal As Boolean
        ' Used only as a 0/1 flag. A recognised outer header sets it to 1, and the matching END
        ' line resets it to 0.
        Dim iLineNumGlobal As Short
        ' These are the inner counterparts of the two flags above, for the sub-sections of "Main
        ' Screen:". Only an inner END line clears them; the outer "END Main Screen" line leaves
        ' them as they are.
        Dim blnReadLangMainScreen As Boolean
        Dim iLineNumMainScreen As Short
        ' These hold the 1-based positions from InStr of the first and second comma on the line,
        ' or 0 when there is none. Being Short, they hold positions up to 32767.
        Dim iCommaOne As Short
        Dim iCommaTwo As Short
        ' This is the index into the target array, from Val of the text before the first comma.
        ' Val stops at the first non-numeric character and gives 0 when the text does not start
        ' with a number, so "12a" is read as 12 and "abc" as 0.
        Dim iFieldID As Short
        Dim iLineNum As Short
        ' Holds the outer section name including its trailing colon, for example "Login Screen:",
        ' or "" when no section is open. The Select Case below compares it exactly against the
        ' literal names.
        Dim strLangType As String
        ' Holds the inner sub-section name in the same form. It is only consulted while
        ' strLangType is "Main Screen:".
        Dim strFieldType As String

        ' The file name is fixed, and the folder comes from C2General_old.App.Path.
        strLangFile = C2General_old.App.Path & "\cal2k_Lang.c2k"

        ' File number 2 is fixed, so FileOpen raises an error if file number 2 is already open
        ' elsewhere. A missing file also makes FileOpen raise. Because the open happens before the
        ' Try, a failed open never reaches FileClose in the Finally block.
        FileOpen(2, strLangFile, OpenMode.Input)
        Try

        ' EOF is tested before each read, so an empty file leaves every array untouched.
        Do While Not EOF(2)
            ' LineInput returns the next line without its line terminator.
            strLang = LineInput(2)
            ' Header detection runs on every line, even inside an open section. Whichever marker
            ' matches, strLangType becomes the trimmed text up to the first colon of the line, so
            ' "  Login Screen:  " gives "Login Screen:". The marker must be the first text on its
            ' line and contain the line's first colon. Otherwise strLangType matches no Case
            ' below, and that section's lines are ignored.
            If InStr(strLang, "Global Settings:") > 0 Then
                ' Only the line flag is set here. The read flag follows at the bottom of the loop,
                ' so reading starts on the next line, and a header arriving while no section is
                ' open is not parsed as data.
                iLineNumGlobal = 1
                strLangType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
            End If

            If InStr(strLang, "Login Screen:") > 0 Then
                iLineNumGlobal = 1
                strLangType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
            End If

            If InStr(strLang, "Progress Screen:") > 0 Then
                iLineNumGlobal = 1
                strLangType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
            End If

            ' This is the only outer section with sub-sections. Its lines are routed through the
            ' nested header, END and parse logic under Case "Main Screen:".
            If InStr(strLang, "Main Screen:") > 0 Then
                iLineNumGlobal = 1
                strLangType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
            End If

            If InStr(strLang, "Main MsgBox:") > 0 Then
                iLineNumGlobal = 1
                strLangType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
            End If

            ' The second condition keeps Len(strLangType) - 1 in the inner If from going to -1,
            ' which would make Left raise. The inner If is nested, so Left only runs when both
            ' conditions are true, even though VB's And evaluates both operands.
            If InStr(strLang, "END") > 0 And strLangType <> "" Then
                ' The trailing colon is dropped from the section name, so "Global Settings:"
                ' closes on any line that contains "END Global Settings". The match is a substring
                ' search, so other text on that line does not matter.
                If InStr(strLang, "END " & Microsoft.VisualBasic.Left(strLangType, Len(strLangType) - 1)) > 0 Then
                    ' The reset comes before the parse step below, so a matching END line sees
                    ' False there and is not stored as data.
                    blnReadLangGlobal = False
                    iLineNumGlobal = 0
                    strLangType = ""
                End If
            End If

            ' On each line this decides whether the line is data for the current section. It uses
            ' the flag value left by the previous pass, which is why header lines are passed over.
            If blnReadLangGlobal = True Then
                Select Case strLangType
                    Case "Global Settings:"
                        ' A data line has the form id, second field, text. For example, "5, lbl,
                        ' Hello, World" gives iCommaOne = 2, iCommaTwo = 7 and iFieldID = 5. Mid
                        ' from position 8 for 13 characters gives " Hello, World", trimmed to
                        ' "Hello, World". The middle field is never read, and commas inside the
                        ' text are kept.
                        iCommaOne = InStr(strLang, ",")
                        ' The search starts at iCommaOne + 1 to skip the first comma. On a line
                        ' with only one comma it returns 0, so Mid starts at position 1 and stores
                        ' the whole trimmed line, id included. For example, "5, Hello" is stored
                        ' as "5, Hello".
                        iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                        ' A line with no comma, including a blank line inside a section, gives
                        ' iCommaOne = 0. Left then receives a length of -1, which raises an
                        ' ArgumentException and ends the load. The Double from Val is converted to
                        ' Short implicitly: a fractional id is rounded, and an id above 32767
                        ' raises an overflow.
                        iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                        ' The length Len(strLang) - iCommaTwo takes Mid exactly to the end of the
                        ' line.
                        C2General_old.GlobalFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                    ' This is the same three-field parse as above. Only the target array differs
                    ' between the outer sections.
                    Case "Login Screen:"
                        iCommaOne = InStr(strLang, ",")
                        iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                        iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                        C2General_old.LoginFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                    Case "Progress Screen:"
                        iCommaOne = InStr(strLang, ",")
                        iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                        iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                        C2General_old.ProgressFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                    Case "Main MsgBox:"
                        iCommaOne = InStr(strLang, ",")
                        iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                        iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                        C2General_old.MsgBoxFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                    ' A Main Screen line goes through the same steps as the outer level, one level
                    ' down. It is checked for a sub-section header, then for the inner END, and
                    ' then parsed.
                    Case "Main Screen:"
                        ' As at the outer level, strFieldType is the trimmed text up to the line's
                        ' first colon, whichever marker matched.
                        If InStr(strLang, "Main Global:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Status Fields:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Upload Fields:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Help Fields:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block Names:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        ' The colon in each marker keeps the numbered blocks apart. "Setup Block
                        ' 10:" does not contain "Setup Block 1:", because the 1 there is followed
                        ' by 0, not by a colon. The same holds for blocks 11 to 18.
                        If InStr(strLang, "Setup Block 1:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 2:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 3:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 4:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 5:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 6:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 7:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 8:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 9:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 10:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 11:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 12:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 13:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 14:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 15:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 16:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 17:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 18:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 20:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 21:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 22:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 23:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 24:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 25:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 26:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Setup Block 27:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Temperature Fields:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Heap Fields:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Calibration Fields:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        If InStr(strLang, "Security Fields:") > 0 Then
                            iLineNumMainScreen = 1
                            strFieldType = Trim(Microsoft.VisualBasic.Left(strLang, InStr(strLang, ":")))
                        End If

                        ' This has the same shape and guard as the outer closing check. The outer
                        ' check runs first, so on an "END Main Screen" line the read flag is
                        ' already False and this code is not reached.
                        If InStr(strLang, "END") > 0 And strFieldType <> "" Then
                            ' For example, a sub-section named "Setup Block 7:" closes on a line
                            ' containing "END Setup Block 7".
                            If InStr(strLang, "END " & Microsoft.VisualBasic.Left(strFieldType, Len(strFieldType) - 1)) > 0 Then
                                ' Only the inner state is cleared. strLangType stays "Main
                                ' Screen:", so the following lines are still checked for the next
                                ' sub-section header.
                                blnReadLangMainScreen = False
                                iLineNumMainScreen = 0
                                strFieldType = ""
                            End If
                        End If

                        ' This uses the inner read flag as left by the previous pass, so it
                        ' becomes True one line after the sub-section header, as the outer flag
                        ' does.
                        If blnReadLangMainScreen = True Then
                            ' Each Case fills one array with the same parse as the outer sections.
                            ' The same rules on commas, ids and bounds apply here.
                            Select Case strFieldType
                                Case "Main Global:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.MGlobal(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Status Fields:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.StatFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Upload Fields:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.UplFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Help Fields:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.HelpFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block Names:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlockNames(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                ' Each numbered "Setup Block N:" sub-section fills its own
                                ' SUBlockNText array. The block names themselves come from "Setup
                                ' Block Names:" above.
                                Case "Setup Block 1:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock1Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 2:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock2Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 3:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock3Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 4:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock4Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 5:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock5Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 6:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock6Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 7:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock7Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 8:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock8Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 9:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock9Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 10:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock10Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 11:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock11Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 12:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock12Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 13:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock13Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 14:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock14Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 15:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock15Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 16:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock16Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 17:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock17Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 18:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock18Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 20:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock20Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 21:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock21Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 22:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock22Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 23:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock23Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 24:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock24Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 25:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock25Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 26:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock26Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Setup Block 27:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.SUBlock27Text(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Temperature Fields:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.TempFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Heap Fields:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.HeapFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Calibration Fields:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    C2General_old.CaliFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                                Case "Security Fields:"
                                    iCommaOne = InStr(strLang, ",")
                                    iCommaTwo = InStr((iCommaOne + 1), strLang, ",")
                                    iFieldID = Val(Trim(Microsoft.VisualBasic.Left(strLang, iCommaOne - 1)))
                                    ' This is the last sub-section Case. A strFieldType that
                                    ' matches no Case, such as "" after an inner END, stores
                                    ' nothing for the line.
                                    C2General_old.SecFields(iFieldID) = Trim(Microsoft.VisualBasic.Mid(strLang, iCommaTwo + 1, Len(strLang) - iCommaTwo))
                            End Select
                        End If

                        ' This runs after the parse, so the sub-section header seen on this pass
                        ' is skipped and storing starts with the next line.
                        If iLineNumMainScreen > 0 Then
                            blnReadLangMainScreen = True
                        End If
                End Select
            End If

            ' This is the outer counterpart of the step above. It sits last in the loop body so
            ' that every check on this line has already used the previous value of
            ' blnReadLangGlobal.
            If iLineNumGlobal > 0 Then
                blnReadLangGlobal = True
            End If
        Loop
        Finally
        ' This is reached whether or not an exception was raised while reading, so file number 2
        ' is always closed.
        FileClose(2)
        End Try
    End Sub

End Module
