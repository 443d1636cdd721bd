' Converts four-byte floating-point values between the serial device's byte layout and the PC's
' Single layout, and assembles serial input into complete reply frames. The conversion helpers use
' CP2000FP.FP under GetPath() as a scratch buffer through file number 15, so a Single's raw bytes
' can be written and read back as a string. The OnComm handler appends each chunk to rxQue,
' restarts Comm_Wait_RX, and passes a finished frame to CommDo through rx. If the timer fires
' first, the tick handler uses COCmd to decide whether silence means success, a skip to the next
' unit, or a resend.
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub Show_Calo_info()

    End Sub


    '----------------------------FLOATING POINT CLASS-----------------------------

    Sub Write_FP(ByRef fp As String)
        ' Each scratch-file helper uses file number 15 and closes it before returning, so calls to
        ' them must not overlap.
        FileOpen(15, GetPath() & "\CP2000FP.FP", OpenMode.Binary)
        FilePut(15, fp, 1)
        FileClose(15)
    End Sub

    ''' <summary>
    ''' Pos is a 1-based byte offset, and FileGet reads four bytes there as a Single.
    ''' </summary>
    Function Read_FP(ByRef Pos As Short) As Single

        Dim Temp As Single ' used as an intermediate step
        ' Read the field value

        FileOpen(15, GetPath() & "\CP2000FP.FP", OpenMode.Binary)
        FileGet(15, Temp, Pos)
        FileClose(15)
        Read_FP = Temp ' Set Value of Function
    End Function

    Function FP_to_INT(ByRef fpNum As String) As Single

        Dim temp As Single 'used for final results
        Dim b1, b2, b3 As Single 'used as intermediate steps in conversion
        Dim sign As Short

        ' Byte 1 is an exponent where 127 means a scale of one. Byte 2 holds the sign in its top
        ' bit and the high mantissa bits below it.
        b1 = Asc(Mid(fpNum, 1, 1))
        b2 = Asc(Mid(fpNum, 2, 1))

        If b2 > 127 Then 'determine sign
            sign = 1
        Else
            sign = 0
        End If
        ' Or 128 restores the implied leading one, so the mantissa lies in [1,2). For example,
        ' bytes 129, &H20, 0, 0 give 160/128 = 1.25, and two doublings return 5.
        b3 = CShort(b2 Or 128) / 128
        b3 = b3 + (Asc(Mid(fpNum, 3, 1)) / 128) / 256
        b3 = b3 + (Asc(Mid(fpNum, 4, 1)) / 128) / 256 / 256
        If sign = 1 Then b3 = -b3
        ' Each pass moves the exponent one step toward 127 by halving or doubling the value, and
        ' only reaching 127 leaves the loop.
        Do 'Normalize
            If b1 = 127 Then
                FP_to_INT = b3
                Exit Function
            ElseIf b1 < 127 Then
                b3 = b3 / 2
                b1 = b1 + 1
            ElseIf b1 > 127 Then
                b3 = b3 * 2
                b1 = b1 - 1
            Else
                Exit Do
            End If
        Loop Until False


        End


    End Function

    ''' <summary>
    ''' Writes the Single and reads the same four bytes back, which yields its raw bytes as a
    ''' string. This overwrites the file's first four bytes.
    ''' </summary>
    Function INT_to_FP(ByRef Var As Single) As String

        Dim FPVal As String

        FileOpen(15, GetPath() & "\CP2000FP.FP", OpenMode.Binary)
        FilePut(15, Var, 1)
        FileClose(15)

        FileOpen(15, GetPath() & "\CP2000FP.FP", OpenMode.Binary)
        ' Space(4) sizes the string so FileGet reads exactly four bytes.
        FPVal = Space(4)
        FileGet(15, FPVal, 1)
        FileClose(15)

        INT_to_FP = FPVal
    End Function

    ''' <summary>
    ''' Reorders the device layout into PC byte order. For example, bytes 129, &amp;H20, 0, 0 become
    ''' 0, 0, &amp;HA0, &amp;H40, which are the PC bytes of 5.0.
    ''' </summary>
    Function FPMic_to_PC(ByRef MicFP As String) As String

        Dim c2Txt As String

        c2Txt = Mid(MicFP, 4, 1)
        c2Txt = c2Txt + Mid(MicFP, 3, 1)
        ' The third output byte always gets its top bit set.
        If Asc(Mid(MicFP, 2, 1)) > 127 Then
            c2Txt = c2Txt + Mid(MicFP, 2, 1)
        Else
            c2Txt = c2Txt + Chr(Asc(Mid(MicFP, 2, 1)) + 128)
        End If
        ' A zero exponent gives a zero top byte, which drops the sign.
        If Asc(Mid(MicFP, 1, 1)) = 0 Then
            c2Txt = c2Txt + Chr(0)
        Else
            ' The top byte is the exponent halved, plus the sign bit from byte 2. The exponent's
            ' low bit is lost here and recorded in FPeven.
            c2Txt = c2Txt + Chr(CInt(Fix(Asc(Mid(MicFP, 1, 1)) / 2)) Or (Asc(Mid(MicFP, 2, 1)) And 128))
        End If
        ' FPeven is a shared field set as a side effect: 1 means the exponent was even.
        If (Asc(Mid(MicFP, 1, 1)) And 1) = 0 Then
            FPeven = 1
        Else
            FPeven = 0
        End If

        FPMic_to_PC = c2Txt


    End Function 'Function to change C2 format floating point to PC format

    ''' <summary>
    ''' Reverses the four bytes, lowering the first input byte by 2 before placing it last. A first
    ''' byte below 2 makes Chr fail.
    ''' </summary>
    Function FPPC_to_Mic(ByRef PCFP As String) As String

        Dim c2Txt As String

        c2Txt = c2Txt + Mid(PCFP, 4, 1)
        c2Txt = c2Txt + Mid(PCFP, 3, 1)
        c2Txt = c2Txt + Mid(PCFP, 2, 1)
        c2Txt = c2Txt + Chr(Asc(Mid(PCFP, 1, 1)) - 2)

        FPPC_to_Mic = c2Txt

    End Function

    ''' <summary>
    ''' The timer is switched off first so that each timeout is handled once. COCmd values outside
    ''' both cases do nothing further.
    ''' </summary>
    Private Sub Comm_Wait_RX_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comm_Wait_RX.Tick

        Comm_Wait_RX.Enabled = False 'Disable time command.

        Select Case COCmd
            Case 1, 3, 10, 21 To 24
                'Some CO commands have no response if the function is carried out.
                rxQueStarted = False
                ' During automatic results, the AutoResults_DO timer resumes the sequence.
                If Flag.AutoResults_BUSY Then
                    PrintLine(11, "Clear CMD Executed, no reply but OK. Going to the next CALO")
                    AutoResults_DO.Enabled = True
                Else
                    PrintLine(11, "Comm_Wait_RX Timer - No Reply, but OK. Cmd=" & COCmd)
                    CommDo()
                End If


            Case 13 To 14, 17, 19, 29 To 30
                'Some commands respond by returning the Data requested.
                If COCmd = 14 Then
                    ' An unanswered command 14 skips this unit: busy state is cleared and SendData
                    ' is called again with CommCounter.
                    PrintLine(11, "Comm_Wait_RX Timer - No Reply, Move to next Cal2k unit. Cmd=" & COCmd)
                    PBusy = 0
                    Comm_Busy_Timer.Enabled = False
                    rxQueStarted = False ' <---- End this section, going to the next command 
                    SendData(CommCounter)
                ElseIf CheckForVessel Then
                    IsThereAVessel = False
                    ProgressValue = ProgressMax
                    MessageBox.Show(MsgBoxFields(6), MsgBoxFields(2), MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                Else
                    PrintLine(11, "Comm_Wait_RX Timer - No Reply, BAD. Sending request again. Cmd=" & COCmd)
                    CommSendPing("Ping-Problem with message, try send again")

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Runs for each chunk of serial input. A frame is complete when byte 3 is 1-32 or 99 and byte
    ''' length+8 is a carriage return, where length is byte 6. For example, a length of 4 needs byte
    ''' 12 to equal 13.
    ''' </summary>
    Private Sub Comm1_OnComm_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comm1.OnComm

        Dim tstr1, tstr2 As String
        Dim DataLocation, DataLenght, Checksum As Integer

        Comm_Wait_RX.Enabled = False 'disable time command.
        ' Re-enabling the timer after each chunk restarts the count, so the timeout measures
        ' silence since the last chunk.
        Comm_Wait_RX.Interval = 80

        Select Case Not rxQueStarted
            Case True
                'nothing has been recieved yet.
                rxQueStarted = True
                rxQue = ""
                rxQue = Comm1.Input
                Comm_Wait_RX.Enabled = True ' Timer started 
                rxQueChecked = 0
                Select Case Len(rxQue)
                    ' A single byte counts as a full reply when it is above 128 and its low four
                    ' bits equal 7.
                    Case 1
                        If Asc(Mid(rxQue, 1, 1)) > 128 And (Asc(Mid(rxQue, 1, 1)) And 15) = 7 Then
                            rx = rxQue ' put output into rx 
                            Comm_Wait_RX.Enabled = False ' Call for transmission finished
                            rxQueStarted = False ' a message is all packed
                            rxQueChecked = 3
                            Call CommDo()
                        End If
                    Case Is > 6
                        ' During automatic results, a command 22 reply whose first byte is above
                        ' 128 is accepted without frame checks.
                        If Asc(Mid(rxQue, 1, 1)) > 128 And Flag.AutoResults_BUSY And COCmd = 22 Then
                            PrintLine(11, "Reply from the CLEAR MEM CMD")
                            rx = rxQue
                            Comm_Wait_RX.Enabled = False ' stop communication time
                            rxQueStarted = False ' a message is already packed
                            rxQueChecked = 3
                            Call CommDo()
                        Else
                            DataLocation = Asc(Mid(rxQue, 3, 1))
                            DataLenght = Asc(Mid(rxQue, 6, 1))
                            Select Case DataLocation
                                Case 1 To 32, 99
                                    rxQueChecked = 2
                            End Select
                            ' A first chunk that is short or fails the check is not resent here;
                            ' the next chunk or the timeout decides.
                            If Len(rxQue) > DataLenght + 7 Then
                                If Asc(Mid(rxQue, DataLenght + 8, 1)) = 13 And rxQueChecked = 2 Then
                                    rx = rxQue
                                    rxQueStarted = False
                                    rxQueChecked = 3
                                    Comm_Wait_RX.Enabled = False
                                    Call CommDo()
                                End If
                            End If
                        End If
                End Select
            Case False
                'We have already started to store data.
                tstr1 = rxQue
                rxQue = rxQue & Comm1.Input
                Comm_Wait_RX.Enabled = True
                ' Below seven bytes the header cannot be read, so the handler waits for more
                ' input.
                If Len(rxQue) > 6 Then
                    DataLocation = Asc(Mid(rxQue, 3, 1))
                    DataLenght = Asc(Mid(rxQue, 6, 1))
                    Select Case DataLocation
                        Case 1 To 32, 99
                            rxQueChecked = 2
                    End Select
                    If Len(rxQue) > DataLenght + 7 Then
                        If Asc(Mid(rxQue, DataLenght + 8, 1)) = 13 And rxQueChecked = 2 Then
                            rx = rxQue
                            rxQueStarted = False
                            rxQueChecked = 3
                            Comm_Wait_RX.Enabled = False
                            Call CommDo()
                        Else
                            ' Once the full length has arrived without a valid end byte or
                            ' location, the partial frame is dropped and the command resent.
                            rxQueStarted = False
                            Comm_Wait_RX.Enabled = False
                            Call CommSendPing("Ping-Cal2k did not respond correctly, sending it again")
                        End If
                    End If
                End If
        End Select
    End Sub

End Class
