''' <summary>
''' Packs the vessel setup screen into TQue as a fixed positional byte layout with no tags or
''' lengths. Adding, dropping or reordering any write shifts every later field.
''' </summary>
Module C2CALB

    Sub Program_Vessel_Setup()

        'Build the returned data string
        C2General_old.TQue(0) = 1 'Set que pointer to first data position
        ' TQue(0) is the write pointer and must always hold the index of the next free slot, so
        ' every write is followed by an increment. Val gives 0 for empty or non-numeric text.
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock20T(1).Text) 'System number
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock21T(1).Text) 'Vessel number
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

        'CAL File version = 0 Dates Setting file created (calibration date)
        'SUBlock22T is a single line text labeled as version "0" = Date Cal was done
        '            but is a four line box
        C2General_old.TQue(C2General_old.TQue(0)) = (General.Comma_PeriodVal(C2General_old.SUBlock22T(1).Text)) / 256 'Cal File Version Number, high byte
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = (General.Comma_PeriodVal(C2General_old.SUBlock22T(2).Text)) / 256 'Cal File Version Number, low byte
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        General.DecFloat(General.Comma_PeriodVal(C2General_old.SUBlock22T(3).Text))  'Just to jump the File-save date value

        Dim Cntr As Integer
        ' Reserved block of exactly 24 bytes, each 255. Changing the count moves every field after
        ' it.
        For Cntr = 1 To 24 'Filler of 24 hex ff's reservd
            C2General_old.TQue(C2General_old.TQue(0)) = &HFFS
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        Dim TTmp As String
        ' Left caps the name at 8 characters, so it cannot run into the next field.
        TTmp = Left(C2General_old.SUBlock23T(1).Text, 8) 'User 1 name (8 byte field)
        For Cntr = 1 To Len(TTmp)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TTmp, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        ' The loop above leaves Cntr at Len+1, so this pads only the missing positions. Example:
        ' "ABC" writes 3 character codes then 5 spaces, and empty text writes 8 spaces.
        For Cntr = Cntr To 8 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Send data for 8 byte long field
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock24T(1).Text) 'User 1 ID (8 byte field)
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = Int((General.Comma_PeriodVal(C2General_old.SUBlock24T(2).Text)) / 256) 'User 1 Conc, high byte
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        ' The low byte is the value And 255. Example: 1000 gives 232 here.
        C2General_old.TQue(C2General_old.TQue(0)) = (General.Comma_PeriodVal(C2General_old.SUBlock24T(2).Text)) And 255 'User 1 Conc, low byte
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

        ' Same truncate-then-pad pattern, widened to 16 bytes. The pad loop limit must match the
        ' Left width.
        TTmp = Left(C2General_old.SUBlock23T(2).Text, 16) 'User 2 name (16 byte field)
        For Cntr = 1 To Len(TTmp)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TTmp, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 16 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Send data for 16 byte long field
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        TTmp = Left(C2General_old.SUBlock25T(1).Text, 16) 'Flow 1 name (16 byte field)
        For Cntr = 1 To Len(TTmp)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TTmp, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 16 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Send data for 16 byte long field
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        TTmp = Left(C2General_old.SUBlock25T(2).Text, 16) 'Flow 2 name (16 byte field)
        For Cntr = 1 To Len(TTmp)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TTmp, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 16 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Send data for 16 byte long field
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        ' 32-byte field. Left width and pad limit are both 32 and must change together.
        TTmp = Left(C2General_old.SUBlock26T(1).Text, 32) 'Type A name (32 byte field)
        For Cntr = 1 To Len(TTmp)
            C2General_old.TQue(C2General_old.TQue(0)) = Asc(GetChar(TTmp, Cntr))
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr
        For Cntr = Cntr To 32 'Fill out spacer spaces in Name box
            C2General_old.TQue(C2General_old.TQue(0)) = 32 'Send data for 32 byte long field
            C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        Next Cntr

        C2General_old.TQue(C2General_old.TQue(0)) = Val(C2General_old.SUBlock27T(1).Text) 'User typ A range
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        ' Four placeholder bytes of 255 close the record. Keep the count at four to hold the
        ' layout.
        C2General_old.TQue(C2General_old.TQue(0)) = 255 '255 places for 255 future output variable ranges
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = 255 '255 places for 255 future output variable ranges
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = 255 '255 places for 255 future output variable ranges
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1
        C2General_old.TQue(C2General_old.TQue(0)) = 255 '255 places for 255 future output variable ranges
        C2General_old.TQue(0) = C2General_old.TQue(0) + 1

    End Sub

End Module
