' Runs the calibration tab of the main form. Check boxes toggle which stored curves count in
' CaliOpt, the track bar picks a time point to show for each curve and refreshes the statistics,
' and the radio buttons record a single target slot in CaliSaveRad. The save button picks one of
' five modes. The averaged and root-mean-square modes build a record in TQue, with a header and 50
' curve points, and then send a download command addressed to the chosen slot through
' CommSendPing. The file mode writes a similar record with PrintLine to file number 5. Every
' toggle handler returns early while BuildInProgress is set, so setting controls from code leaves
' the flags alone.
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Calibrations"
    ''' <summary>
    ''' Flips CaliOpt(2) instead of reading chkCali2.Checked, so the flag and the box stay in step
    ''' only if each real change raises one event. The BuildInProgress guard keeps programmatic
    ''' setup from flipping it. CaliOption_Changed then reacts to the new selection.
    ''' </summary>
    Private Sub chkCali2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali2.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(2) = False Then
            CaliOpt(2) = True
        Else
            CaliOpt(2) = False
        End If
        Call CaliOption_Changed()
    End Sub

    ''' <summary>
    ''' Same toggle-and-notify pattern as chkCali2, here for curve 3.
    ''' </summary>
    Private Sub chkCali3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali3.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(3) = False Then
            CaliOpt(3) = True
        Else
            CaliOpt(3) = False
        End If
        Call CaliOption_Changed()
    End Sub

    ''' <summary>
    ''' Same toggle pattern for curve 4.
    ''' </summary>
    Private Sub chkCali4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali4.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(4) = False Then
            CaliOpt(4) = True
        Else
            CaliOpt(4) = False
        End If
        Call CaliOption_Changed()
    End Sub

    ''' <summary>
    ''' Same toggle pattern for curve 5.
    ''' </summary>
    Private Sub chkCali5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali5.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(5) = False Then
            CaliOpt(5) = True
        Else
            CaliOpt(5) = False
        End If
        Call CaliOption_Changed()
    End Sub

    Private Sub chkCali6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali6.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(6) = False Then
            CaliOpt(6) = True
        Else
            CaliOpt(6) = False
        End If
        Call CaliOption_Changed()
    End Sub

    ''' <summary>
    ''' Same toggle pattern for curve 7.
    ''' </summary>
    Private Sub chkCali7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali7.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(7) = False Then
            CaliOpt(7) = True
        Else
            CaliOpt(7) = False
        End If
        Call CaliOption_Changed()
    End Sub

    Private Sub chkCali8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali8.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(8) = False Then
            CaliOpt(8) = True
        Else
            CaliOpt(8) = False
        End If
        Call CaliOption_Changed()
    End Sub

    ''' <summary>
    ''' Same toggle pattern for curve 9. Each handler touches only its own index.
    ''' </summary>
    Private Sub chkCali9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCali9.CheckedChanged
        If BuildInProgress Then Exit Sub
        If CaliOpt(9) = False Then
            CaliOpt(9) = True
        Else
            CaliOpt(9) = False
        End If
        Call CaliOption_Changed()
    End Sub


    ''' <summary>
    ''' Trackminutes.Value is used both as the CaliCurve column index and, divided by 10, as the
    ''' minutes shown in the header.
    ''' </summary>
    Private Sub Trackminutes_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trackminutes.Scroll
        Dim cnt As Integer
        ' For example, a track value of 25 gives a header of CaliFields(8) followed by " 2.5min".
        CaliHead(8).Text = CaliFields(8) & " " & CStr(Trackminutes.Value / 10) & "min"
        For cnt = 0 To 9
            ' Only rows with an enabled check box are refreshed. Disabled rows keep their previous
            ' text.
            If CaliChk(cnt).Enabled = True Then
                CaliData(cnt).Text = CaliCurve(cnt, Trackminutes.Value)
            End If
        Next
        ' The four statistics routines run after the row loop, in this fixed order, each time the
        ' track bar moves.
        Call CaliDeviations()
        Call CaliAverage()
        Call CaliSTDDeviation()
        Call CaliMean()
    End Sub

    ''' <summary>
    ''' Makes CaliSaveRad a one-hot record of the chosen target slot, slot 0 here, and enables
    ''' CaliBtn(2). radCaliSave1 to radCaliSave9 repeat this for their own index.
    ''' </summary>
    Private Sub radCaliSave0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave0.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 0 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    ''' <summary>
    ''' Same one-hot update for slot 1.
    ''' </summary>
    Private Sub radCaliSave1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave1.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 1 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    Private Sub radCaliSave2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave2.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 2 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    Private Sub radCaliSave3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave3.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 3 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    Private Sub radCaliSave4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave4.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 4 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    ''' <summary>
    ''' Same one-hot update for slot 5.
    ''' </summary>
    Private Sub radCaliSave5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave5.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 5 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    Private Sub radCaliSave6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave6.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 6 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    Private Sub radCaliSave7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave7.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 7 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    Private Sub radCaliSave8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave8.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 8 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    ''' <summary>
    ''' Same one-hot update for slot 9.
    ''' </summary>
    Private Sub radCaliSave9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCaliSave9.CheckedChanged
        Dim cnt As Integer
        If BuildInProgress Then Exit Sub
        For cnt = 0 To 9
            If cnt = 9 Then
                CaliSaveRad(cnt) = True
            Else
                CaliSaveRad(cnt) = False
            End If
        Next
        CaliBtn(2).Enabled = True
    End Sub

    ''' <summary>
    ''' Dispatches on the first ticked CaliSaveOpt(1..5): 1 average, 2 root mean square, 3
    ''' CaliSaveCopy, 4 CaliSaveFiddle, 5 file.
    ''' </summary>
    Private Sub btnCaliSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCaliSave.Click
        Dim cnt As Integer
        Dim befcal As Integer
        Dim f80 As frmProgress
        ' If no option is ticked, the loop leaves cnt at 6 and every later branch is skipped, so
        ' the click does nothing.
        For cnt = 1 To 5
            If CaliSaveOpt(cnt).Checked Then
                Exit For
            End If
        Next
        If cnt < 6 Then
            f80 = New frmProgress
            f80.Visible = True
            ' Modes 1 to 4 share the ProgressFields(9) caption and the file mode uses
            ' ProgressFields(4).
            If cnt = 1 Then ProgressTxt = ProgressFields(9)
            If cnt = 2 Then ProgressTxt = ProgressFields(9)
            If cnt = 3 Then ProgressTxt = ProgressFields(9)
            If cnt = 4 Then ProgressTxt = ProgressFields(9)
            If cnt = 5 Then ProgressTxt = ProgressFields(4)
            f80.lblProgress.Text = ProgressTxt
            ' The progress form starts at 0 of 10. Its own timer is enabled and advances it from
            ' there.
            ProgressValue = 0
            f80.ProgressBar1.Value = ProgressValue
            ProgressMax = 10
            f80.ProgressBar1.Maximum = ProgressMax
            f80.Progress_Timer.Enabled = True
        End If
        ' CaliSaveAve and CaliSaveMean fill TQue here, before the download ping further down is
        ' sent.
        If cnt = 1 Then Call CaliSaveAve()
        If cnt = 2 Then Call CaliSaveMean()
        If cnt = 3 Then Call CaliSaveCopy()
        If cnt = 4 Then Call CaliSaveFiddle()
        ' The file branch reuses cnt for its scan. Because this is If/ElseIf, the ElseIf test is
        ' not re-evaluated with the changed value.
        If cnt = 5 Then
            ' befcal is the first ticked curve, 0 when none is ticked.
            For cnt = 0 To 9
                If CaliChk(cnt).Checked = True Then
                    befcal = cnt
                    Exit For
                End If
            Next
            ' The date and sample ID of that curve's row are copied into md13Date and md13SampleID
            ' before CaliSaveFileDo runs.
            md13Date = CaliDate(befcal).Text
            md13SampleID = CaliSID(befcal).Text
            Call CaliSaveFileDo()
        ElseIf cnt < 6 Then
            ' Modes 1 to 4 take the first true CaliSaveRad as the target. If none is set, befcal
            ' stays 0 and the command addresses 1.
            For cnt = 0 To 9
                If CaliSaveRad(cnt) = True Then
                    befcal = cnt
                    Exit For
                End If
            Next
            ' The protocol fields must be set before CommSendPing. For example, target slot 4
            ' gives COAdr1 = 5, because the address is 1-based.
            PState = 13
            COCmd = 24
            COAdr1 = befcal + 1
            COAdr2 = 0
            Call CommSendPing("Ping-Download calibration data")
        End If
    End Sub



    ''' <summary>
    ''' Only prepares state and pings: Dual_Stat 2, PState 11, command 29 with COData 100 and zero
    ''' addresses and length. No file data is written here.
    ''' </summary>
    Public Sub CaliSaveFile()
        Dual_Stat = 2
        PState = 11
        COCmd = 29
        COAdr1 = 0
        COAdr2 = 0
        COLen = 0
        COData = 100
        Call CommSendPing("Ping-Upload setup data of the vessel")
    End Sub

    ''' <summary>
    ''' Writes one calibration record, taken from the first ticked curve, to file number 5, which
    ''' must already be open for PrintLine.
    ''' </summary>
    Public Sub CaliSaveFileDo()
        Dim fno, fno2, cnt, befcal As Integer
        Dim txt As String
        ' Save_Cali runs once here and again at the end, with Dual_Stat set to 3 for the writes in
        ' between and reset to 0 before the second call.
        Call Save_Cali()
        Dual_Stat = 3
        ' befcal becomes the first ticked curve, or 0 if none is ticked.
        For cnt = 0 To 9
            If CaliChk(cnt).Checked = True Then
                befcal = cnt
                Exit For
            End If
        Next
        For cnt = 0 To 9
            If CaliSaveRad(cnt) = True Then
                Exit For
            End If
        Next
        ' TQue(0) is reset to its starting index of 1, as in the TQue record builders.
        TQue(0) = 1
        ' Unlike the TQue records, this record starts with column number and product code in place
        ' of pack type and DestID.
        PrintLine(5, Val(CaliInfo(befcal, 1))) 'column number
        PrintLine(5, Val(CaliInfo(befcal, 2))) 'product code
        ' The year is stored as an offset. For example, 2023 gives 7 and 2012 gives 12.
        If Year(CaliInfo(befcal, 3)) > 2015 Then
            md13Year = Year(CaliInfo(befcal, 3)) - 2016
        Else
            md13Year = Year(CaliInfo(befcal, 3)) - 2000
        End If
        md13Month = Month(CaliInfo(befcal, 3))
        md13Day = Microsoft.VisualBasic.Day(CaliInfo(befcal, 3))
        PrintLine(5, Val(md13Day)) 'day
        ' The month goes in the high part and the year offset is added. For example, March 2023
        ' gives 3*16+7 = 55.
        PrintLine(5, Val(md13Month * 16 + md13Year)) 'month
        md13Hour = Hour(CaliInfo(befcal, 4))
        md13Minute = Minute(CaliInfo(befcal, 4))
        PrintLine(5, Val(md13Hour)) 'hour of the day
        PrintLine(5, Val(md13Minute)) 'minute of the hour
        ' Emits the ASCII code of each of the first up to four characters, so a shorter string
        ' gives fewer values.
        txt = Strings.Left(CaliInfo(befcal, 5), 4)
        For cnt = 1 To Len(txt)
            PrintLine(5, Asc(GetChar(txt, cnt)))
        Next
        ' The last four characters are read as a number and split into a high and a low byte. For
        ' example, "1290" gives fno2 = 5 and fno = 1290-1280 = 10.
        txt = Strings.Right(CaliInfo(befcal, 5), 4)
        fno2 = Fix(Val(txt) / 256)
        fno = Val(txt) - ((fno2) * 256)
        PrintLine(5, Val(fno2)) 'month last data
        PrintLine(5, Val(fno)) 'day last data
        ' Info field 6 is passed through Other_to_BTU before encoding. Field 7 is encoded as read.
        Call DecFloat(Other_to_BTU(Comma_PeriodVal(CaliInfo(befcal, 6))))
        Call DecFloat(Comma_PeriodVal(CaliInfo(befcal, 7)))
        ' Four 255 values fill the same positions that the TQue records mark as select, ablufzeit,
        ' anzeigetol and colltime.
        PrintLine(5, 255)
        PrintLine(5, 255)
        PrintLine(5, 255)
        PrintLine(5, 255)
        ' Writes curve points 1 to 50 of the source curve. Column 0 is not written.
        For cnt = 1 To 50
            Call DecFloat(Comma_PeriodVal(CaliCurve(befcal, cnt))) 'Calibration curve
        Next
        Dual_Stat = 0
        Call Save_Cali()
    End Sub

    ''' <summary>
    ''' Builds the averaged-curve record in TQue. The header values come from the first ticked
    ''' curve, and each point is averaged over all curves flagged in CaliOpt.
    ''' </summary>
    Public Sub CaliSaveAve()
        Dim befcal, cnt, ind As Integer
        Dim cnt2 As Double
        Dim txt As String
        ' befcal supplies only info fields 6 and 7. The curve points come from CaliOpt instead.
        For ind = 0 To 9
            If CaliChk(ind).Checked = True Then
                befcal = ind
                Exit For
            End If
        Next
        ' ind ends at the first true CaliSaveRad index, or at 10 if none is set.
        For ind = 0 To 9
            If CaliSaveRad(ind) = True Then
                Exit For
            End If
        Next
        ' TQue(0) is the write cursor. Each value goes to TQue(TQue(0)) and the cursor then
        ' advances, so the record starts at index 1.
        TQue(0) = 1
        ' For example, target slot 2 gives a pack type of 34, and no selected slot gives 42.
        TQue(TQue(0)) = Val(32 + ind) 'pack type
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(DestID)
        TQue(0) = TQue(0) + 1
        ' The timestamp is the current date and time, not the source curve's date.
        md13Day = Today.Day
        md13Month = Today.Month
        If Today.Year > 2015 Then
            md13Year = Today.Year - 2016
        Else
            md13Year = Today.Year - 2000
        End If
        TQue(TQue(0)) = Val(md13Day) 'day
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(md13Month * 16 + md13Year) 'month
        TQue(0) = TQue(0) + 1
        md13Hour = TimeOfDay.Hour
        md13Minute = TimeOfDay.Minute
        TQue(TQue(0)) = Val(md13Hour) 'hour of the day
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(md13Minute) 'minute of the hour
        TQue(0) = TQue(0) + 1
        ' The name is a fixed four characters, stored as their ASCII codes.
        txt = "Aver" 'calibration name
        For cnt = 1 To Len(txt)
            TQue(TQue(0)) = Asc(GetChar(txt, cnt))
            TQue(0) = TQue(0) + 1
        Next
        ' The custom gas id and the designation are both sent as 0.
        cnt = 0
        cnt2 = 0
        TQue(TQue(0)) = Val(cnt) 'custom gas id
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(cnt2) 'userproposed designation
        TQue(0) = TQue(0) + 1
        Call DecFloat(Other_to_BTU(Comma_PeriodVal(CaliInfo(befcal, 6))))
        Call DecFloat(Comma_PeriodVal(CaliInfo(befcal, 7)))
        TQue(TQue(0)) = 255 'select
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255 'ablufzeit
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255 'anzeigetol
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255 'colltime
        TQue(0) = TQue(0) + 1
        ' For example, three flagged curves holding 1.0, 1.2 and 1.4 at a point sum to 3.6.
        ' Dividing by a CaliOpt_CNT of 3 gives 1.2.
        For cnt = 1 To 50
            cnt2 = 0#
            For ind = 0 To 9
                If CaliOpt(ind) = True Then
                    cnt2 = cnt2 + Comma_PeriodVal(CaliCurve(ind, cnt))
                End If
            Next
            ' The result is only an average when CaliOpt_CNT equals the number of true CaliOpt
            ' entries. The value goes through CStr and Comma_PeriodVal before DecFloat, like the
            ' stored string values.
            Call DecFloat(Comma_PeriodVal(CStr(cnt2 / CaliOpt_CNT)))
        Next
    End Sub

    ''' <summary>
    ''' Same record layout as CaliSaveAve, but each point is the root mean square of the flagged
    ''' curves rather than their arithmetic mean.
    ''' </summary>
    Public Sub CaliSaveMean()
        Dim befcal, cnt, ind As Integer
        Dim cnt2 As Double
        Dim txt As String
        For ind = 0 To 9
            If CaliChk(ind).Checked = True Then
                befcal = ind
                Exit For
            End If
        Next
        For ind = 0 To 9
            If CaliSaveRad(ind) = True Then
                Exit For
            End If
        Next
        TQue(0) = 1
        ' The pack type base is 48 here, so target slot 2 gives 50. This is how the receiver can
        ' tell this record from the averaged one.
        TQue(TQue(0)) = Val(48 + ind) 'pack type
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(DestID)
        TQue(0) = TQue(0) + 1
        md13Day = Today.Day
        md13Month = Today.Month
        If Today.Year > 2015 Then
            md13Year = Today.Year - 2016
        Else
            md13Year = Today.Year - 2000
        End If
        TQue(TQue(0)) = Val(md13Day) 'day
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(md13Month * 16 + md13Year) 'month
        TQue(0) = TQue(0) + 1
        md13Hour = TimeOfDay.Hour
        md13Minute = TimeOfDay.Minute
        TQue(TQue(0)) = Val(md13Hour) 'hour of the day
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(md13Minute) 'minute of the hour
        TQue(0) = TQue(0) + 1
        ' The name is a fixed four characters, stored as their ASCII codes.
        txt = "Mean" 'calibration name
        For cnt = 1 To Len(txt)
            TQue(TQue(0)) = Asc(GetChar(txt, cnt))
            TQue(0) = TQue(0) + 1
        Next
        cnt = 0
        cnt2 = 0
        TQue(TQue(0)) = Val(cnt) 'custom gas id
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = Val(cnt2) 'userproposed designation
        TQue(0) = TQue(0) + 1
        Call DecFloat(Other_to_BTU(Comma_PeriodVal(CaliInfo(befcal, 6))))
        Call DecFloat(Comma_PeriodVal(CaliInfo(befcal, 7)))
        TQue(TQue(0)) = 255 'select
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255 'ablufzeit
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255 'anzeigetol
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = 255 'colltime
        TQue(0) = TQue(0) + 1
        ' For example, flagged values 1.0 and 3.0 give squares summing to 10. With a CaliOpt_CNT
        ' of 2 that is 5, and the square root is about 2.236.
        For cnt = 1 To 50
            cnt2 = 0#
            For ind = 0 To 9
                If CaliOpt(ind) = True Then
                    cnt2 = cnt2 + Comma_PeriodVal(CaliCurve(ind, cnt)) ^ 2
                End If
            Next
            ' The sum of squares is divided by CaliOpt_CNT before the square root is taken.
            cnt2 = cnt2 / CaliOpt_CNT
            Call DecFloat(Comma_PeriodVal(CStr(Math.Sqrt(cnt2))))
        Next
    End Sub


#End Region


End Class
