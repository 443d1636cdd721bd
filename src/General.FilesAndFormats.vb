Option Strict Off
Option Explicit On

Imports ADODB
Imports CAL2k_Main.C2General_old
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

Partial Module General

    Public Sub Load_Vessel_SetupFile()
        Dim Temp As String
        Dim Line_File_Txt As String
        Dim B_Temp As Boolean
        Dim SB_1 As Integer
        Dim SB_10 As Integer
        Dim SB_11 As Integer
        Dim SB_12 As Integer
        Dim SB_13 As Integer
        Dim SB_7 As Integer
        Dim SB_3 As Integer
        Dim SB_4 As Integer
        Dim SB_5 As Integer
        Dim SB_8 As Integer
        Dim SB_2 As Integer
        Dim SB_6 As Integer
        Dim SB_9 As Integer
        Dim SB_At As Short
        Dim ProgressBarForm As New frmProgress

        ProgressBarForm.Visible = True

        ' The caller's ProgressTxt is shown unchanged, and ProgressFields(5) is only the fallback
        ' when it is empty.
        If ProgressTxt = "" Then ProgressTxt = ProgressFields(5)
        ProgressBarForm.lblProgress.Text = ProgressTxt
        ProgressValue = 0
        ProgressBarForm.ProgressBar1.Value = ProgressValue
        ProgressMax = 4
        ProgressBarForm.ProgressBar1.Maximum = ProgressMax

        ProgressBarForm.Progress_Timer.Enabled = True


        ' Load_Calo_SetupFile also uses file number 8, so the two must not run at the same time.
        ' Finally closes the file even when a parse step throws.
        FileOpen(8, FileList(0, 1), OpenMode.Input)
        Try
        Do Until EOF(8)
            Line_File_Txt = LineInput(8)
            ' The marker is found here, but B_Temp becomes True only at the bottom of the loop, so
            ' the marker line itself is never parsed as a setting.
            SB_At = InStr(Line_File_Txt, "@Bomb:")
            If InStr(Line_File_Txt, "End of BOMB setup") > 0 Then
                Exit Do
            End If
            If B_Temp Then
                ' Each label is 25 characters wide with the colon last. For a label at column 1,
                ' Mid starts at column 26, just after the colon, and Len - 25 takes the rest of
                ' the line. Positions are recomputed on every line, so a match never carries over
                ' from an earlier line.
                SB_1 = InStr(1, Line_File_Txt, "Filter byte             :")
                SB_7 = InStr(1, Line_File_Txt, "Sensor map              :")
                SB_3 = InStr(1, Line_File_Txt, "Maximum firings x 256   :")
                SB_4 = InStr(1, Line_File_Txt, "Near max. firings x 256 :")
                SB_5 = InStr(1, Line_File_Txt, "Max temperature         :")
                SB_8 = InStr(1, Line_File_Txt, "Bomb serial number (8)  :")
                SB_2 = InStr(1, Line_File_Txt, "Status                  :")
                SB_6 = InStr(1, Line_File_Txt, "Firing count (max 9999) :")
                SB_9 = InStr(1, Line_File_Txt, "Manufacturing info (16) :")
                SB_10 = InStr(1, Line_File_Txt, "Reconditioning info #1  :")
                SB_11 = InStr(1, Line_File_Txt, "Reconditioning info #2  :")
                SB_12 = InStr(1, Line_File_Txt, "Customer info (32)      :")
                SB_13 = InStr(1, Line_File_Txt, "Bomb number (1-255)     :")
                ' The filter byte is stored as a number through Val. Bits 1, 2, 4 up to 128 set On
                ' for pairs 1 to 8, and each clear bit sets Off. For example, 130 (128 + 2) turns
                ' on 2 and 8 and turns off the other six. Text that Val cannot read gives 0, which
                ' turns all eight off.
                If SB_1 > 0 Then
                    SUBlock20T(1).Text = Val(Trim(Mid(Line_File_Txt, SB_1 + 25, Len(Line_File_Txt) - 25)))
                    If Val(SUBlock20T(1).Text) And 1 Then
                        SUBlock20ROn(1).Checked = True
                    Else
                        SUBlock20ROff(1).Checked = True
                    End If
                    If Val(SUBlock20T(1).Text) And 2 Then
                        SUBlock20ROn(2).Checked = True
                    Else
                        SUBlock20ROff(2).Checked = True
                    End If
                    If Val(SUBlock20T(1).Text) And 4 Then
                        SUBlock20ROn(3).Checked = True
                    Else
                        SUBlock20ROff(3).Checked = True
                    End If
                    If Val(SUBlock20T(1).Text) And 8 Then
                        SUBlock20ROn(4).Checked = True
                    Else
                        SUBlock20ROff(4).Checked = True
                    End If
                    If Val(SUBlock20T(1).Text) And 16 Then
                        SUBlock20ROn(5).Checked = True
                    Else
                        SUBlock20ROff(5).Checked = True
                    End If
                    If Val(SUBlock20T(1).Text) And 32 Then
                        SUBlock20ROn(6).Checked = True
                    Else
                        SUBlock20ROff(6).Checked = True
                    End If
                    If Val(SUBlock20T(1).Text) And 64 Then
                        SUBlock20ROn(7).Checked = True
                    Else
                        SUBlock20ROff(7).Checked = True
                    End If
                    If Val(SUBlock20T(1).Text) And 128 Then
                        SUBlock20ROn(8).Checked = True
                    Else
                        SUBlock20ROff(8).Checked = True
                    End If
                End If
                ' Uses the same eight-bit layout as the filter byte, but the trimmed text is kept
                ' in the box, and Val reads the number again for each test.
                If SB_7 > 0 Then
                    SUBlock21T(1).Text = Trim(Mid(Line_File_Txt, SB_7 + 25, Len(Line_File_Txt) - 25))
                    If Val(SUBlock21T(1).Text) And 1 Then
                        SUBlock21ROn(1).Checked = True
                    Else
                        SUBlock21ROff(1).Checked = True
                    End If
                    If Val(SUBlock21T(1).Text) And 2 Then
                        SUBlock21ROn(2).Checked = True
                    Else
                        SUBlock21ROff(2).Checked = True
                    End If
                    If Val(SUBlock21T(1).Text) And 4 Then
                        SUBlock21ROn(3).Checked = True
                    Else
                        SUBlock21ROff(3).Checked = True
                    End If
                    If Val(SUBlock21T(1).Text) And 8 Then
                        SUBlock21ROn(4).Checked = True
                    Else
                        SUBlock21ROff(4).Checked = True
                    End If
                    If Val(SUBlock21T(1).Text) And 16 Then
                        SUBlock21ROn(5).Checked = True
                    Else
                        SUBlock21ROff(5).Checked = True
                    End If
                    If Val(SUBlock21T(1).Text) And 32 Then
                        SUBlock21ROn(6).Checked = True
                    Else
                        SUBlock21ROff(6).Checked = True
                    End If
                    If Val(SUBlock21T(1).Text) And 64 Then
                        SUBlock21ROn(7).Checked = True
                    Else
                        SUBlock21ROff(7).Checked = True
                    End If
                    If Val(SUBlock21T(1).Text) And 128 Then
                        SUBlock21ROn(8).Checked = True
                    Else
                        SUBlock21ROff(8).Checked = True
                    End If
                End If
                ' The two firing limits are stored divided by 256 and multiplied back here, so a
                ' file value of 3 shows as 768. Unreadable text gives 0.
                If SB_3 > 0 Then SUBlock22T(1).Text = Period_CommaVal(Val(Trim(Mid(Line_File_Txt, SB_3 + 25, Len(Line_File_Txt) - 25))) * 256)
                If SB_4 > 0 Then SUBlock22T(2).Text = Period_CommaVal(Val(Trim(Mid(Line_File_Txt, SB_4 + 25, Len(Line_File_Txt) - 25))) * 256)
                If SB_5 > 0 Then SUBlock22T(3).Text = Period_CommaVal(Trim(Mid(Line_File_Txt, SB_5 + 25, Len(Line_File_Txt) - 25)))
                If SB_8 > 0 Then SUBlock23T(1).Text = Period_CommaVal(Trim(Mid(Line_File_Txt, SB_8 + 25, Len(Line_File_Txt) - 25)))
                If SB_2 > 0 Then SUBlock24T(1).Text = Period_CommaVal(Trim(Mid(Line_File_Txt, SB_2 + 25, Len(Line_File_Txt) - 25)))
                If SB_6 > 0 Then SUBlock24T(2).Text = Period_CommaVal(Trim(Mid(Line_File_Txt, SB_6 + 25, Len(Line_File_Txt) - 25)))
                ' These five fields are copied as trimmed text with no numeric conversion, so any
                ' characters in them are kept.
                If SB_9 > 0 Then SUBlock23T(2).Text = Trim(Mid(Line_File_Txt, SB_9 + 25, Len(Line_File_Txt) - 25))
                If SB_10 > 0 Then SUBlock25T(1).Text = Trim(Mid(Line_File_Txt, SB_10 + 25, Len(Line_File_Txt) - 25))
                If SB_11 > 0 Then SUBlock25T(2).Text = Trim(Mid(Line_File_Txt, SB_11 + 25, Len(Line_File_Txt) - 25))
                If SB_12 > 0 Then SUBlock26T(1).Text = Trim(Mid(Line_File_Txt, SB_12 + 25, Len(Line_File_Txt) - 25))
                If SB_13 > 0 Then SUBlock27T(1).Text = Trim(Mid(Line_File_Txt, SB_13 + 25, Len(Line_File_Txt) - 25))
            End If
            ' Set after this line has been handled, so settings are read starting from the line
            ' after the marker.
            If SB_At > 0 Then B_Temp = True
        Loop
        Finally
            FileClose(8)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds User from CP-Reus.c2k in the application folder with BinaryFormatter. Any error
    ''' jumps to Err_Out and returns False. If Deserialize throws, the assignment never runs, so
    ''' User keeps its earlier value. Stream is checked for Nothing because the FileStream
    ''' constructor itself can fail.
    ''' </summary>
    Public Function LoadUser() As Boolean
        Dim SerializeFile As BinaryFormatter
        Dim Stream As FileStream
        SerializeFile = New BinaryFormatter
        On Error GoTo Err_Out
        Stream = New FileStream(App.Path & "\CP-Reus.c2k", FileMode.Open)
        User = CType(SerializeFile.Deserialize(Stream), S_User)
        Stream.Close()
        Return True
Err_Out:
        If Stream IsNot Nothing Then Stream.Close()
        Return False
    End Function
    ''' <summary>
    ''' Rebuilds CFG from Zafm.scd and returns the result of the security-code check on it. CFG is
    ''' assigned before the check, so when the check returns False, CFG already holds the loaded
    ''' data.
    ''' </summary>
    Public Function LoadZAFM() As Boolean
        Dim SerializeFile As BinaryFormatter
        Dim Stream As FileStream
        SerializeFile = New BinaryFormatter
        On Error GoTo Err_Out
        Stream = New FileStream(App.Path & "\Zafm.scd", FileMode.Open)
        CFG = CType(SerializeFile.Deserialize(Stream), S_CFG)
        Stream.Close()
        Return CheckCreate_SecCode(1, False)
Err_Out:
        Return False
    End Function
    ''' <summary>
    ''' Writes User through the temporary file CP-NEWReus.c2k. The existing file is first copied to
    ''' that name, but FileMode.Create truncates it, so the temporary file holds only the new data.
    ''' The original is deleted only after serializing finishes, then the temporary file is copied
    ''' into its place and removed.
    ''' </summary>
    Public Function SaveUser()
        Dim SerializeFile As BinaryFormatter
        Dim chk_file As String
        Dim Ff As String
        Dim Ffn As String
        Ff = "CP-Reus.c2k"
        Ffn = "CP-NEWReus.c2k"

        chk_file = Dir(App.Path & "\" & Ff)
        Dim Stream As FileStream
        If chk_file <> "" Then FileCopy(App.Path & "\" & Ff, App.Path & "\" & Ffn)
        SerializeFile = New BinaryFormatter
        Stream = New FileStream(App.Path & "\" & Ffn, FileMode.Create)
        SerializeFile.Serialize(Stream, User)
        Stream.Close()
        If chk_file <> "" Then Kill(App.Path & "\" & Ff)
        FileCopy(App.Path & "\" & Ffn, App.Path & "\" & Ff)
        Kill(App.Path & "\" & Ffn)
    End Function
    ''' <summary>
    ''' Uses the same temporary-file sequence as SaveUser, with Zafm_new.scd.
    ''' </summary>
    Public Sub SaveZAFM()
        chk_file = Dir(App.Path & "\Zafm.scd")
        If chk_file <> "" Then FileCopy(App.Path & "\Zafm.scd", App.Path & "\Zafm_new.scd")
        Dim SerializeFile As New BinaryFormatter
        Dim Stream As New FileStream(App.Path & "\Zafm_new.scd", FileMode.Create)
        ' Must run before Serialize, so that the saved SecCode matches the fields being saved.
        ' LoadZAFM recomputes the code and returns False when they differ.
        CheckCreate_SecCode(1, True)
        SerializeFile.Serialize(Stream, CFG)
        Stream.Close()
        If chk_file <> "" Then Kill(App.Path & "\Zafm.scd")
        FileCopy(App.Path & "\Zafm_new.scd", App.Path & "\Zafm.scd")
        Kill(App.Path & "\Zafm_new.scd")
    End Sub
    ''' <summary>
    ''' Joins eleven CFG text fields in a fixed order. With Create True it stores Cal_SecCode of the
    ''' result in CFG.SecCode, and otherwise it compares the two. Changing which fields are used, or
    ''' their order, makes every saved code fail. Only TType 1 has a case, and any other value
    ''' returns the default False.
    ''' </summary>
    Public Function CheckCreate_SecCode(ByVal TType As Integer, ByVal Create As Boolean) As Boolean
        Dim SecCode As String
        Select Case TType
            Case 1
                SecCode = CFG.Comp_ID
                SecCode = SecCode & CFG.Contact_Person
                SecCode = SecCode & CFG.Phy_Address
                SecCode = SecCode & CFG.Post_Address
                SecCode = SecCode & CFG.Phone
                SecCode = SecCode & CFG.Fax
                SecCode = SecCode & CFG.Email
                SecCode = SecCode & CFG.Web
                SecCode = SecCode & CFG.Product_Name
                SecCode = SecCode & CFG.Version
                SecCode = SecCode & CFG.Release_Date
                If Create = True Then
                    CFG.SecCode = Cal_SecCode(SecCode)
                    Return True
                Else
                    If Cal_SecCode(SecCode) = CFG.SecCode Then
                        Return True
                    Else
                        Return False
                    End If
                End If
        End Select
    End Function
    ''' <summary>
    ''' Turns a string into an 18-digit code. The bits of each character code are fed in, most
    ''' significant bit first, into a 48-bit register made of six bytes with CR6 lowest. After each
    ''' bit, when the top bit of CR1 is clear, all six bytes are XORed with fixed constants. The
    ''' same input always gives the same code.
    ''' </summary>
    Public Function Cal_SecCode(ByVal TotalIn As String) As String
        Dim Ss As Integer
        Dim CR1 As Integer
        Dim CR2 As Integer
        Dim CR3 As Integer
        Dim CR4 As Integer
        Dim CR5 As Integer
        Dim CR6 As Integer
        Dim TCode As String
        Dim T As Integer
        Dim S As Integer
        Dim Ln As Integer
        Dim P As Integer

        Ln = Len(TotalIn)
        For S = 1 To Ln Step 1
            Ss = Asc(Mid(TotalIn, S, 1))
            For P = 1 To 8
                ' Doubling pushes the character's top bit out. A result above 255 means that bit
                ' was 1, and subtracting 256 keeps the remaining bits. For "A" (65, 01000001) the
                ' carries come out as 0, 1, 0, 0, 0, 0, 0, 1.
                Ss = Ss * 2
                T = 0
                If Ss > 255 Then
                    Ss = Ss - 256
                    T = 1
                End If
                ' Doubling and adding T shifts the byte left and brings in the carry. And 255
                ' keeps one byte, and the bit it drops becomes the carry into the next byte up.
                ' The bit that leaves CR1 is discarded.
                CR6 = CR6 + CR6 + T
                T = 0
                If CR6 > 255 Then
                    CR6 = CR6 And 255
                    T = 1
                End If
                CR5 = CR5 + CR5 + T
                T = 0
                If CR5 > 255 Then
                    CR5 = CR5 And 255
                    T = 1
                End If
                CR4 = CR4 + CR4 + T
                T = 0
                If CR4 > 255 Then
                    CR4 = CR4 And 255
                    T = 1
                End If
                CR3 = CR3 + CR3 + T
                T = 0
                If CR3 > 255 Then
                    CR3 = CR3 And 255
                    T = 1
                End If
                CR2 = CR2 + CR2 + T
                T = 0
                If CR2 > 255 Then
                    CR2 = CR2 And 255
                    T = 1
                End If
                CR1 = CR1 + CR1 + T
                T = 0
                If CR1 > 255 Then
                    CR1 = CR1 And 255
                End If
                ' The Then branch is empty, so the XOR step runs only when bit 7 of CR1 is 0.
                If CR1 And 128 Then
                Else
                    CR1 = CR1 Xor 150
                    CR2 = CR2 Xor 60
                    CR3 = CR3 Xor 85
                    CR4 = CR4 Xor 27
                    CR5 = CR5 Xor 100
                    CR6 = CR6 Xor 222
                End If
            Next P
        Next S
        ' Each byte (0 to 255) is written as exactly three digits with leading zeros, so 7 becomes
        ' "007" and 45 becomes "045". The result is always 18 digits, in order CR1 to CR6.
        If Len(CStr(CR1)) = 3 Then TCode = CStr(CR1)
        If Len(CStr(CR1)) = 2 Then TCode = "0" & CStr(CR1)
        If Len(CStr(CR1)) = 1 Then TCode = "00" & CStr(CR1)

        If Len(CStr(CR2)) = 3 Then TCode = TCode & CStr(CR2)
        If Len(CStr(CR2)) = 2 Then TCode = TCode & "0" & CStr(CR2)
        If Len(CStr(CR2)) = 1 Then TCode = TCode & "00" & CStr(CR2)

        If Len(CStr(CR3)) = 3 Then TCode = TCode & CStr(CR3)
        If Len(CStr(CR3)) = 2 Then TCode = TCode & "0" & CStr(CR3)
        If Len(CStr(CR3)) = 1 Then TCode = TCode & "00" & CStr(CR3)

        If Len(CStr(CR4)) = 3 Then TCode = TCode & CStr(CR4)
        If Len(CStr(CR4)) = 2 Then TCode = TCode & "0" & CStr(CR4)
        If Len(CStr(CR4)) = 1 Then TCode = TCode & "00" & CStr(CR4)

        If Len(CStr(CR5)) = 3 Then TCode = TCode & CStr(CR5)
        If Len(CStr(CR5)) = 2 Then TCode = TCode & "0" & CStr(CR5)
        If Len(CStr(CR5)) = 1 Then TCode = TCode & "00" & CStr(CR5)

        If Len(CStr(CR6)) = 3 Then TCode = TCode & CStr(CR6)
        If Len(CStr(CR6)) = 2 Then TCode = TCode & "0" & CStr(CR6)
        If Len(CStr(CR6)) = 1 Then TCode = TCode & "00" & CStr(CR6)

        Return TCode
    End Function

    ''' <summary>
    ''' Clamps Num to LimitV and returns it as text. Pos True uses LimitV as an upper bound and
    ''' False as a lower bound. LimitVal(12, 10, True) gives "10", and LimitVal(12, 10, False) gives
    ''' "12".
    ''' </summary>
    Public Function LimitVal(ByVal Num As Single, ByVal LimitV As Single, ByVal Pos As Boolean) As String
        LimitVal = CStr(Num)
        If Pos = True Then
            If Num > LimitV Then LimitVal = CStr(LimitV)
        Else
            If Num < LimitV Then LimitVal = CStr(LimitV)
        End If
    End Function

    Public Sub SaveCFG()

    End Sub

    Public Sub DecFloat(ByVal dnum As Single)
        ' Convert to special "c2k" format. c2k numbers are floats
        ' with an eight bit exponent, and a sign-magnitude mantissa
        ' of up to 24 bits precision (assumes normalization of
        ' mantissa, and does not store the "1" to the left of the binary
        ' point). This gives us a format with roughly the the precision
        ' of a single-precision float, and the same range as a double
        ' precision float.
        ' No valid c2k numbers have a byte representation of zero, so
        ' a bye representation of zero is treated as a special case of
        ' value zero.
        dnum = Val(Replace(CStr(dnum), ",", "."))
        Dim DN1 As Integer
        Dim DN2 As Integer
        Dim DN3 As Integer
        Dim DN4 As Integer
        Dim DS As Integer
        If dnum = 0 Then ' Value zero: byte representation is zero
            DN1 = 0
            DN2 = 0
            DN3 = 0
            DN4 = 0
        Else
            DN1 = 126
            If dnum < 0 Then ' Remember sign
                dnum = -dnum
                DS = 1
            Else
                DS = 0
            End If
WhileLoop2Start: ' Normalize mantissa
            If dnum = 0 Then GoTo WhileLoop2Exit
            If (Fix(dnum) = 0) And (dnum > 0.5) Then GoTo WhileLoop2Exit
            If Fix(dnum) > 0 Then ' Normalize a large mantissa
                dnum = dnum / 2
                DN1 = DN1 + 1
            ElseIf (Fix(dnum) = 0) And (dnum < 0.5) Then ' Normalize a small mantissa
                dnum = dnum * 2
                DN1 = DN1 - 1
            Else
                GoTo WhileLoop2Exit
            End If
            GoTo WhileLoop2Start
WhileLoop2Exit:

            ' Each mantissa byte is the integer part after multiplying by 256. For 3, 0.75 * 256
            ' gives 192, and masking makes it 64, so the bytes are 128, 64, 0, 0. For -3 the top
            ' bit is kept, giving 128, 192, 0, 0, so the sign sits in the bit that the positive
            ' case clears.
            dnum = dnum * 256
            DN2 = Fix(dnum)
            dnum = (dnum - DN2) * 256
            If DS = 0 Then DN2 = DN2 And 127 ' If not negative remove leading binary digit
            DN3 = Fix(dnum) ' (implicit in exponent field; it's not stored)
            dnum = (dnum - DN3) * 256
            DN4 = Fix(dnum)

        End If
        ' When Dual_Stat is 3, the four bytes are written as separate lines to file number 5,
        ' which must already be open. Otherwise they go into TQue at the index held in TQue(0),
        ' and each call advances that index by four.
        If Dual_Stat = 3 Then
            PrintLine(5, DN1)
            PrintLine(5, DN2)
            PrintLine(5, DN3)
            PrintLine(5, DN4)
        Else
            TQue(TQue(0)) = DN1
            TQue(0) = TQue(0) + 1
            TQue(TQue(0)) = DN2
            TQue(0) = TQue(0) + 1
            TQue(TQue(0)) = DN3
            TQue(0) = TQue(0) + 1
            TQue(TQue(0)) = DN4
            TQue(0) = TQue(0) + 1
        End If
    End Sub


    ''' <summary>
    ''' Decodes the four characters DecFloat produces: the exponent first, then the sign bit with
    ''' the high mantissa bits, then the two lower mantissa bytes. The string needs at least four
    ''' characters, because GetChar throws on a shorter one. When the first two characters are both
    ''' zero, the result is 0.
    ''' </summary>
    Public Function FloatDec(ByVal [float] As String) As Single
        Dim I(4) As Integer
        Dim S As Integer
        I(1) = Asc(GetChar([float], 1))
        I(2) = Asc(GetChar([float], 2))
        If I(1) = 0 And I(2) = 0 Then
            FloatDec = 0
        Else
            If I(2) > 127 Then
                S = 1
            Else
                S = 0
            End If
            ' Or 128 restores the leading bit that is not stored, and dividing by 2^7 puts the
            ' mantissa in [1, 2). For the bytes 128, 64, 0, 0 this gives (64 Or 128) / 128 = 1.5.
            FloatDec = (I(2) Or 128) / (2 ^ 7)
            FloatDec = FloatDec + (Asc(GetChar([float], 3)) / (2 ^ 7) / (2 ^ 8))
            FloatDec = FloatDec + (Asc(GetChar([float], 4)) / (2 ^ 7) / (2 ^ 8) / (2 ^ 8))
            ' this should have added the implicit first bit of mantissa
            If S = 1 Then FloatDec = -FloatDec
' An exponent of 127 means a scale of 1. Each step above 127 doubles the value and each step below
' halves it, so exponent 128 turns 1.5 into 3, the value DecFloat encoded.
WhileLoop1Start:
            If I(1) = 127 Then
                GoTo WhileLoop1Exit
            ElseIf I(1) < 127 Then
                FloatDec = FloatDec / 2
                I(1) = I(1) + 1
                GoTo WhileLoop1Start
            ElseIf I(1) > 127 Then
                FloatDec = FloatDec * 2
                I(1) = I(1) - 1
                GoTo WhileLoop1Start
            Else
                GoTo WhileLoop1Exit
            End If
WhileLoop1Exit:
            ' Format rounds to at most five decimals, and the string is converted back to Single
            ' because Option Strict is Off.
            FloatDec = Format(FloatDec, "####0.0####")
        End If
    End Function
    ''' <summary>
    ''' Returns "," as the group separator when CFG.DecPeriod is set, and " " otherwise, so the
    ''' separator never equals the decimal mark.
    ''' </summary>
    Public Function Comma_Sep() As String
        If CFG.DecPeriod Then
            Comma_Sep = ","
        Else
            Comma_Sep = " "
        End If
    End Function
    ''' <summary>
    ''' ValS is a Single, so a string argument is converted on the call using the current culture.
    ''' When DecPeriod is False, every period in the result becomes a comma, so 1.5 becomes "1,5".
    ''' </summary>
    Public Function Period_CommaVal(ByVal ValS As Single) As String
        If Not CFG.DecPeriod Then
            Period_CommaVal = Replace(CStr(ValS), ".", ",")
        Else
            Period_CommaVal = CStr(ValS)
        End If
    End Function
    ''' <summary>
    ''' Val accepts only a period as the decimal mark and stops at the first character it cannot
    ''' read, so commas are turned into periods first. "1,5" therefore gives 1.5, while Val alone
    ''' would give 1.
    ''' </summary>
    Public Function Comma_PeriodVal(ByVal ValS As String) As Single
        If Not CFG.DecPeriod Then
            Comma_PeriodVal = Val(Replace(ValS, ",", "."))
            Comma_PeriodVal = Val(Comma_PeriodVal)
        Else
            Comma_PeriodVal = Val(ValS)
        End If
    End Function

End Module
