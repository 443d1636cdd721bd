' Converts heat values between the stored BTU basis and the unit chosen by CFG.Display, supplies
' the matching unit label from MGlobal, and decodes the packed status bytes Op.Status1 to
' Op.Status4 into named flags. Every flag reader passes a bit position and one status byte to
' Dis_GBit. Ops_Status reads the same low six bits of Status1 as OPS_Setup through OPS_End, but
' reduces them to one step number.
Option Strict Off
Option Explicit On

Partial Module General

    ''' <summary>
    ''' The value is rounded through Format to at most four decimals and converted back to Single
    ''' under Option Strict Off. A CFG.Display value other than 1, 2 or 3 leaves the result at 0.
    ''' </summary>
    Function Btu_to_Other(ByVal num As Single) As Single
        Select Case CFG.Display
            Case 1
                Btu_to_Other = Format(num, "####0.0###")
            Case 2
                ' Example: 859.8451 / 429.92255 gives 2.0.
                Btu_to_Other = Format(num / 429.92255, "#0.0###")
            Case 3
                Btu_to_Other = Format(num / 1.8, "####0.0###")
        End Select
    End Function

    ''' <summary>
    ''' Does the reverse of Btu_to_Other without rounding, so 2 with Display 2 gives 859.8451. Any
    ''' other Display value returns 0.
    ''' </summary>
    Function Other_to_BTU(ByVal num As Single) As Single
        Select Case CFG.Display
            Case 1
                Other_to_BTU = num
            Case 2
                Other_to_BTU = num * 429.92255
            Case 3
                Other_to_BTU = num * 1.8
        End Select
    End Function

    ''' <summary>
    ''' Picks MGlobal entry 21, 22 or 23 to match the unit used by Btu_to_Other. Any other Display
    ''' value returns Nothing.
    ''' </summary>
    Function BTU_Display() As String
        Select Case CFG.Display
            Case 1
                BTU_Display = " in " & MGlobal(21)
            Case 2
                BTU_Display = " in " & MGlobal(22)
            Case 3
                BTU_Display = " in " & MGlobal(23)
        End Select
    End Function

    ''' <summary>
    ''' Same lookup as BTU_Display but without the " in " prefix.
    ''' </summary>
    Function Display_BTU_Word() As String
        Select Case CFG.Display
            Case 1
                Display_BTU_Word = MGlobal(21)
            Case 2
                Display_BTU_Word = MGlobal(22)
            Case 3
                Display_BTU_Word = MGlobal(23)
        End Select
    End Function


    ''' <summary>
    ''' Each test can overwrite the one before it, so the highest set bit among the low six decides
    ''' the result. Example: Status1 = 5 has bits 1 and 4 set, so the result is 3. Bits 64 and 128
    ''' are ignored.
    ''' </summary>
    Function Ops_Status() As Integer
        'Sub States
        If Op.Status1 And 1 Then
            Ops_Status = 1
        End If
        If Op.Status1 And 2 Then
            Ops_Status = 2
        End If
        If Op.Status1 And 4 Then
            Ops_Status = 3
        End If
        If Op.Status1 And 8 Then
            Ops_Status = 4
        End If
        If Op.Status1 And 16 Then
            Ops_Status = 5
        End If
        If Op.Status1 And 32 Then
            Ops_Status = 6
        End If
        ' With none of the six bits set, the step defaults to 1, the same value bit 1 gives.
        If Ops_Status = 0 Then
            Ops_Status = 1
        End If
    End Function

    ''' <summary>
    ''' Positions 1 to 6 are the same Status1 bits that Ops_Status ranks. Each function reports its
    ''' own bit, so more than one can be True at once.
    ''' </summary>
    Function OPS_Setup() As Boolean
        OPS_Setup = Dis_GBit(1, Op.Status1)
    End Function
    Function OPS_Initial() As Boolean
        OPS_Initial = Dis_GBit(2, Op.Status1)
    End Function

    Function OPS_Fire() As Boolean
        OPS_Fire = Dis_GBit(3, Op.Status1)
    End Function
    Function OPS_Final() As Boolean
        OPS_Final = Dis_GBit(4, Op.Status1)
    End Function

    Function OPS_Done() As Boolean
        OPS_Done = Dis_GBit(5, Op.Status1)
    End Function
    Function OPS_End() As Boolean
        OPS_End = Dis_GBit(6, Op.Status1)
    End Function

    ''' <summary>
    ''' Positions 7 and 8 are the top two bits of Status1, which Ops_Status does not read.
    ''' </summary>
    Function OP_Lid_closed() As Boolean
        OP_Lid_closed = Dis_GBit(7, Op.Status1)
    End Function
    Function OP_Error() As Boolean
        OP_Error = Dis_GBit(8, Op.Status1)
    End Function


    ''' <summary>
    ''' Positions 1 to 8 cover every bit of the low byte of Status2.
    ''' </summary>
    Function OP_No_Mass() As Boolean
        OP_No_Mass = Dis_GBit(1, Op.Status2)
    End Function

    Function OP_No_SID() As Boolean
        OP_No_SID = Dis_GBit(2, Op.Status2)
    End Function

    Function OP_Bomb_Fault() As Boolean
        OP_Bomb_Fault = Dis_GBit(3, Op.Status2)
    End Function

    Function OP_Bomb_Mass() As Boolean
        OP_Bomb_Mass = Dis_GBit(4, Op.Status2)
    End Function

    Function OP_BombMass_Info() As Boolean
        OP_BombMass_Info = Dis_GBit(5, Op.Status2)
    End Function

    Function OP_Upl_Repeat() As Boolean
        OP_Upl_Repeat = Dis_GBit(6, Op.Status2)
    End Function

    Function OP_Forced_Cal() As Boolean
        OP_Forced_Cal = Dis_GBit(7, Op.Status2)
    End Function
    Function OP_Cal_ON() As Boolean
        OP_Cal_ON = Dis_GBit(8, Op.Status2)
    End Function

    ''' <summary>
    ''' Positions 1 to 8 cover every bit of the low byte of Status3.
    ''' </summary>
    Function OP_Bomb_Disabled() As Boolean
        OP_Bomb_Disabled = Dis_GBit(1, Op.Status3)
    End Function

    Function OP_Fire_Volt() As Boolean
        OP_Fire_Volt = Dis_GBit(2, Op.Status3)
    End Function

    Function OP_Bomb_UnSave() As Boolean
        OP_Bomb_UnSave = Dis_GBit(3, Op.Status3)
    End Function

    Function OP_Near_Recon() As Boolean
        OP_Near_Recon = Dis_GBit(4, Op.Status3)
    End Function

    Function OP_No_Wire() As Boolean
        OP_No_Wire = Dis_GBit(5, Op.Status3)
    End Function

    Function OP_Temp_Warn() As Boolean
        OP_Temp_Warn = Dis_GBit(6, Op.Status3)
    End Function

    Function OP_MissFire() As Boolean
        OP_MissFire = Dis_GBit(7, Op.Status3)
    End Function
    Function OP_MassOK() As Boolean
        OP_MassOK = Dis_GBit(8, Op.Status3)
    End Function


    ''' <summary>
    ''' Only positions 1 to 3 of Status4 are read here.
    ''' </summary>
    Function OP_Bomb_IniFault() As Boolean
        OP_Bomb_IniFault = Dis_GBit(1, Op.Status4)
    End Function

    Function OP_PC_LidClosed() As Boolean
        OP_PC_LidClosed = Dis_GBit(2, Op.Status4)
    End Function
    Function OP_PC_LidControl() As Boolean
        OP_PC_LidControl = Dis_GBit(3, Op.Status4)
    End Function
    ''' <summary>
    ''' Pos 1 to 8 selects mask 2^(Pos-1), and the result is True when Bit_Val And mask is nonzero.
    ''' Example: Pos 3 with Bit_Val 6 gives 6 And 4 = 4, so True. A Pos outside 1 to 8 returns
    ''' False.
    ''' </summary>
    Function Dis_GBit(ByVal Pos As Integer, ByVal Bit_Val As Integer) As Boolean
        Select Case Pos
            Case 1 'Position 0
                If Bit_Val And 1 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
            Case 2 'Position 1
                If Bit_Val And 2 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
            Case 3 'Position 2
                If Bit_Val And 4 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
            Case 4 'Position 3
                If Bit_Val And 8 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
            Case 5 'Position 4
                If Bit_Val And 16 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
            Case 6 'Position 5
                If Bit_Val And 32 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
            Case 7 'Position 6
                If Bit_Val And 64 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
            Case 8 'Position 7
                If Bit_Val And 128 Then
                    Dis_GBit = True
                Else
                    Dis_GBit = False
                End If
        End Select
    End Function

End Module
