''' <summary>
''' Turns an integer of status bits into six three-character fields, showing a label for each set
''' bit and "--" for each clear one.
''' </summary>
Module CPDis
    'Displays bit settings from RHR files as a text string
    Public Function Dis_RHRS(ByRef Str_Renamed As Integer) As String
        Dim TmpL As String

        If (Str_Renamed And &H1S) <> 0 Then
            TmpL = "OK "
        Else : TmpL = "-- "
        End If

        ' Bits are tested in the order 1, 8, &H10, 2, 4, &H20, so field order differs from bit
        ' order.
        If (Str_Renamed And &H8S) <> 0 Then
            TmpL = TmpL & "SP "
        Else : TmpL = TmpL & "-- "
        End If

        If (Str_Renamed And &H10S) <> 0 Then
            TmpL = TmpL & "CA "
        Else : TmpL = TmpL & "-- "
        End If

        If (Str_Renamed And &H2S) <> 0 Then
            TmpL = TmpL & "MF "
        Else : TmpL = TmpL & "-- "
        End If

        If (Str_Renamed And &H4S) <> 0 Then
            TmpL = TmpL & "AB "
        Else : TmpL = TmpL & "-- "
        End If

        If (Str_Renamed And &H20S) <> 0 Then
            TmpL = TmpL & "US "
        Else : TmpL = TmpL & "-- "
        End If

        ' For example, 9 gives "OK SP -- -- -- -- " with a trailing space. Bits above &H20 are
        ' ignored.
        Dis_RHRS = TmpL
    End Function

End Module
