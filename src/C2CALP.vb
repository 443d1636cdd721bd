''' <summary>
''' Packs the calibration setup screen into TQue in a fixed positional order. Nothing marks field
''' boundaries, so any added, removed or reordered write shifts everything after it.
''' </summary>
Module C2CALP

    Sub Program_Calo_Setup()

        ' Cntr is shared by all loops. Each padding loop depends on the value the loop before it
        ' leaves behind.
        Dim Cntr, Tmp As Integer

        'Build the returned data string
        C2General_old.TQue(0) = 1 'Set que pointer to first data position
        ' The write pointer restarts at 1, so each call overwrites the queue from the first data
        ' slot.
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock16T(1).Text) 'System number
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock3T(4).Text) 'Unit number
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

        '############ Flow 1 data entries ############
        DecFloat(Other_to_BTU(General.Comma_PeriodVal(C2General_old.SUBlock1T(1).Text))) '(//) Just to jump the Base Delta T value
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock1T(2).Text)) '(%/100 = %)
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock2T(1).Text)) '(%/100 = %)
        ' The entry is scaled by ten before LimitVal. Example: 5.5 becomes 55.
        C2General_old.TQue(C2General_old.TQue(0)) = LimitVal(((General.Comma_PeriodVal(C2General_old.SUBlock2T(2).Text)) * 10), 99, True) '(%/100 *10 = %)
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock2T(3).Text)) '(%/100 = %)
        DecFloat(Other_to_BTU(General.Comma_PeriodVal(C2General_old.SUBlock2T(4).Text))) 'Temp format
        C2General_old.TQue(C2General_old.TQue(0)) = LimitVal(((General.Comma_PeriodVal(C2General_old.SUBlock2T(5).Text)) * 10), 99, True) '(%/100 *10 = %)
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

        '############ Delta T data entries ############
        DecFloat(Other_to_BTU(General.Comma_PeriodVal(C2General_old.SUBlock1T(3).Text))) '(Degrees @ Temp Factor / &FF00) * 256)
        DecFloat(Other_to_BTU(General.Comma_PeriodVal(C2General_old.SUBlock1T(4).Text))) 'No Valve DT hold. PSIG @ Temp factor
        DecFloat(Other_to_BTU(General.Comma_PeriodVal(C2General_old.SUBlock4T(2).Text))) 'Low flow DT Cutoff. Temp factor
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock4T(3).Text)) '(IT IS Multiplied by 8160 in the M/CPU) WHY?
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock3T(1).Text) 'DeltaT Time Constant (seconds/8 between samples)
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        ' The entered sample size is multiplied by 6 before queueing. Example: 4 becomes 24.
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock4T(6).Text) * 6 'Delta T Live Sample Size
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

        '############ DeltaT text label entries ############
        Dim TmpN As String
        ' The first 4 characters of this box are the label. Characters 5 to 8 of the same box hold
        ' the batch size read below.
        TmpN = Left(C2General_old.SUBlock3T(2).Text, 4)
        For Cntr = 1 To Len(TmpN)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TmpN, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 4 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Spaces in text field
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        ' Mid$ returns an empty string when the text has 4 characters or fewer, and Val of that is
        ' 0, so the batch size then goes out as two zero bytes.
        Tmp = Val(Mid$(C2General_old.SUBlock3T(2).Text, 5, 4))
        ' Fix keeps the high byte whole. Example: 1000 gives high 3 and low 232, and 3*256+232 =
        ' 1000.
        C2General_old.TQue(C2General_old.TQue(0)) = Fix((Tmp) / 256) 'Batch size high byte
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = Tmp And 255 'Batch size low byte
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

        ' One byte per tube temperature box, boxes 1 to 8 in order.
        For Cntr = 1 To 8 'Tube temp 1 - 8
            C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock11T(Cntr).Text)
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock4T(4).Text)) 'CP 1
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock4T(5).Text)) 'CP 2

        For Cntr = 1 To Len(Left(C2General_old.SUBlock3T(3).Text, 8)) 'Place string characters/values
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(C2General_old.SUBlock3T(3).Text, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        ' Starts from Len+1, so no padding is written when the text already has 8 or more
        ' characters.
        For Cntr = Cntr To 8 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Spaces in text field
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        '############ Calo Flow rate values SUBlock-8 ############
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock8T(1).Text))
        DecFloat(Other_to_BTU(General.Comma_PeriodVal(C2General_old.SUBlock8T(2).Text)))

        ' One byte per box, boxes 1 to 4 in order.
        For Cntr = 1 To 4 'Calo legth values and formats 1 - 4
            C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock12T(Cntr).Text)
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        '############ 5-5 Block ############
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock8T(3).Text)) ' 2a. Base Flow Flow Compensaion
        DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock8T(4).Text)) ' 2b. Base Flow CTU flow ratio counter

        ' Four 255 placeholders, one per flow.
        For Cntr = 1 To 4 'SUBlock 4a&b Application Limits for each of 4 flows.
            C2General_old.TQue(C2General_old.TQue(0)) = 255
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        ' High byte of the VRL factor. Its low byte is written next.
        C2General_old.TQue(C2General_old.TQue(0)) = Fix((General.Comma_PeriodVal(C2General_old.SUBlock14T(3).Text)) / 256)
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = (Val(C2General_old.SUBlock14T(3).Text) And 255) 'VRLfactor low byte 1 - 255
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

        ' Three name fields follow with widths 8, 4 and 16. Each Left width must match its pad
        ' limit.
        TmpN = Left(C2General_old.SUBlock14T(1).Text, 8)
        For Cntr = 1 To Len(TmpN)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TmpN, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 8 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Spaces in text field 8 bytes
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        TmpN = Left(C2General_old.SUBlock14T(4).Text, 4)
        For Cntr = 1 To Len(TmpN)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TmpN, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 4 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Spaces in text field 4 bytes
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        TmpN = Left(C2General_old.SUBlock14T(2).Text, 16)
        For Cntr = 1 To Len(TmpN)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TmpN, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 16 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Spaces in text field 16 bytes
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        ' Last two bytes of the record.
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock17T(1).Text) 'User typ A range
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock17T(2).Text) 'User typ A range
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

    End Sub

End Module
