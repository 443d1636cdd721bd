' Plots temperature, drift or energy traces onto the GDrawFrame surface of C2General_old and
' writes one log record per update. DrawMaster drives each refresh: it colours the legend labels
' to match the pens, clears the frame, then calls DrawPoint for the live trace and PBMaster for
' stored playbacks in an order that decides which lands on top, and finally advances the shared
' TDrawPos cursor. DrawPoint and PBPoints both turn values into pixels with the same TDrawCal
' scale and hand every segment to DrawPen, which picks colour and width. The state they share
' lives in form-level fields such as TDrawWhat, TDrawJump, the min/max pairs and the TDraw and
' TDPlayBack arrays.
Option Strict Off
Option Explicit On
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form
#Region "T-Drawing  Mode Subs"
    ''' <summary>
    ''' Redraws the live trace up to slot pos and logs the current reading. Slots 1 to 20 hold the
    ''' history before firing and slots from 21 on the readings after it; slot n sits at x = n *
    ''' TDrawJump, and each segment joins slot n-1 to slot n.
    ''' </summary>
    Public Sub DrawPoint(ByVal pos As Integer)
        Dim ush As Integer
        Dim hrs As Integer
        Dim nrg As Single
        Dim nrg1 As Single
        Dim hgt As Integer
        Dim lft As Integer

        'Set Range
        hgt = 324
        lft = 560
        ' TDrawCal is pixels per unit for the quantity chosen by TDrawWhat (1 = the average and
        ' eight traces, 2 = drift, 3 = energy). A value equal to the minimum plots at y = 324 and
        ' one equal to the maximum at 324 - 312 = 12. For example a span of 3 gives 104 px per
        ' unit, so a value 1.5 above the minimum lands at y = 168.
        Select Case TDrawWhat
            Case 1
                TDrawCal = (hgt - 12) / (TDrawMax - TDrawMin)
            Case 2
                TDrawCal = (hgt - 12) / (TDriftMax - TDriftMin)
            Case 3
                TDrawCal = (hgt - 12) / (TDEnergyMax - TDEnergyMin)
        End Select

        ush = 16
        ' File number 16 must already be open for output. Each DrawPoint call writes exactly one
        ' comma-separated record, so calling it twice for one reading logs that reading twice.
        ' Before the firing the newest reading and its drift sit in slot 20.
        PrintLine(ush, T0 & Comma_Sep() & TDrift(If(pos < 21, 20, pos)) & Comma_Sep() & T1 & Comma_Sep() & T2 & Comma_Sep() & T3 & Comma_Sep() & T4 & Comma_Sep() & T5 & Comma_Sep() & T6 & Comma_Sep() & T7 & Comma_Sep() & T8 & Comma_Sep() & T9 & Comma_Sep() & T10 & Comma_Sep() & T11 & Comma_Sep() & TCalibration_Num & Comma_Sep() & TAmbient_Temp)
        ' Before firing (pos below 21) the pos newest pre-fire slots are shown; from then on the
        ' pre-fire part is fixed at TDrawFirePos slots.
        If pos < 21 Then
            hrs = pos
        Else : hrs = TDrawFirePos
        End If
        ' The pre-fire window always ends at slot 20; for example hrs = 5 gives il = 16 to 20.
        For il As Integer = 21 - hrs To 20
            ' The first slot has no predecessor, so it is drawn as a flat stub from x =
            ' (il-1)*TDrawJump to il*TDrawJump at its own height instead of reading slot il-1.
            If il = 21 - hrs Then
                Select Case TDrawWhat
                    Case 1
                        ' Pen 0 (red, 2 px) is the average trace and pens 1 to 8 the eight single
                        ' traces, the same colours DrawMaster gives the legend labels.
                        If C2General_old.chkTAve.Checked Then
                            nrg1 = hgt - (TDraw0(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw0(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 0, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                        End If
                        If C2General_old.chkTAll.Checked Then
                            nrg1 = hgt - (TDraw1(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw1(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 1, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw2(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw2(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 2, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw3(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw3(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 3, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw4(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw4(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 4, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw5(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw5(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 5, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw6(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw6(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 6, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw7(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw7(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 7, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw8(il) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw8(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 8, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                        End If
                    Case 2
                        nrg1 = hgt - (TDrift(il) - TDriftMin) * TDrawCal
                        nrg = hgt - (TDrift(il) - TDriftMin) * TDrawCal
                        DrawPen(0, 0, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                    Case 3
                        nrg1 = hgt - (Btu_to_Other(TDraw9(il)) - TDEnergyMin) * TDrawCal
                        nrg = hgt - (Btu_to_Other(TDraw9(il)) - TDEnergyMin) * TDrawCal
                        ' Energy points below the scale would fall past y = 321; they are pinned
                        ' to y = 322 so the line stays inside the frame. For example a value 1
                        ' under TDEnergyMin with TDrawCal 10 gives y = 334, which becomes 322.
                        If nrg1 > (hgt - 3) Then nrg1 = hgt - 2
                        If nrg > (hgt - 3) Then nrg = hgt - 2
                        DrawPen(0, 0, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                End Select
            End If
            ' From the second slot on, each segment runs from the previous slot's value to this
            ' one's.
            If il > 21 - hrs Then
                Select Case TDrawWhat
                    Case 1
                        If C2General_old.chkTAve.Checked Then
                            nrg1 = hgt - (TDraw0(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw0(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 0, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            ' The label shows the step between the last two average readings to
                            ' five decimals; it is overwritten on each pass, so what remains is
                            ' the step of the last slot drawn.
                            C2General_old.lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDraw0(il) - TDraw0(il - 1), 5))
                        End If
                        If C2General_old.chkTAll.Checked Then
                            nrg1 = hgt - (TDraw1(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw1(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 1, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw2(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw2(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 2, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw3(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw3(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 3, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw4(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw4(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 4, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw5(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw5(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 5, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw6(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw6(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 6, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw7(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw7(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 7, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw8(il - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw8(il) - TDrawMin) * TDrawCal
                            DrawPen(0, 8, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                        End If
                    Case 2
                        nrg1 = hgt - (TDrift(il - 1) - TDriftMin) * TDrawCal
                        nrg = hgt - (TDrift(il) - TDriftMin) * TDrawCal
                        DrawPen(0, 0, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                        ' In drift mode the label shows the drift value itself, not a difference.
                        C2General_old.lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDrift(il), 5))
                    Case 3
                        nrg1 = hgt - (Btu_to_Other(TDraw9(il - 1)) - TDEnergyMin) * TDrawCal
                        nrg = hgt - (Btu_to_Other(TDraw9(il)) - TDEnergyMin) * TDrawCal
                        If nrg1 > (hgt - 3) Then nrg1 = hgt - 2
                        If nrg > (hgt - 3) Then nrg = hgt - 2
                        DrawPen(0, 0, (il - 1) * TDrawJump, nrg1, il * TDrawJump, nrg)
                End Select
            End If
        Next
        ' After firing the trace carries on right of slot 20 up to pos, joining the pre-fire part
        ' drawn above.
        If pos >= 21 Then
            For i As Integer = 21 To pos
                ' This runs on the last pass, so the drift label is shown whenever pos is 21 or
                ' more.
                If i = pos Then C2General_old.lblTDrift.Visible = True
                Select Case TDrawWhat
                    Case 1
                        If C2General_old.chkTAve.Checked Then
                            nrg1 = hgt - (TDraw0(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw0(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 0, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            C2General_old.lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDraw0(i) - TDraw0(i - 1), 5))
                        End If
                        If C2General_old.chkTAll.Checked Then
                            nrg1 = hgt - (TDraw1(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw1(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 1, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw2(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw2(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 2, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw3(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw3(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 3, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw4(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw4(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 4, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw5(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw5(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 5, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw6(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw6(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 6, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw7(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw7(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 7, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                            nrg1 = hgt - (TDraw8(i - 1) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDraw8(i) - TDrawMin) * TDrawCal
                            DrawPen(0, 8, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                        End If
                    Case 2
                        nrg1 = hgt - (TDrift(i - 1) - TDriftMin) * TDrawCal
                        nrg = hgt - (TDrift(i) - TDriftMin) * TDrawCal
                        DrawPen(0, 0, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                        C2General_old.lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDrift(i), 5))
                    Case 3
                        ' Energy is stored in Btu and converted with Btu_to_Other before scaling,
                        ' then pinned the same way as in the pre-fire loop.
                        nrg1 = hgt - (Btu_to_Other(TDraw9(i - 1)) - TDEnergyMin) * TDrawCal
                        nrg = hgt - (Btu_to_Other(TDraw9(i)) - TDEnergyMin) * TDrawCal
                        If nrg1 > (hgt - 3) Then nrg1 = hgt - 2
                        If nrg > (hgt - 3) Then nrg = hgt - 2
                        DrawPen(0, 0, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                End Select
            Next
        End If
    End Sub
    ''' <summary>
    ''' Full repaint of the trace frame, followed by advancing TDrawPos by at most one slot.
    ''' </summary>
    Public Sub DrawMaster()
        Dim pos As Integer
        ' Label 9 pairs with pen 0 (red) and labels 1 to 8 with pens 1 to 8 in DrawPen, so the
        ' legend matches the lines.
        C2General_old.lblTSV(9).ForeColor = Color.Red
        C2General_old.lblTSV(1).ForeColor = Color.Plum
        C2General_old.lblTSV(2).ForeColor = Color.RoyalBlue
        C2General_old.lblTSV(3).ForeColor = Color.BlueViolet
        C2General_old.lblTSV(4).ForeColor = Color.Black
        C2General_old.lblTSV(5).ForeColor = Color.Chocolate
        C2General_old.lblTSV(6).ForeColor = Color.DarkGreen
        C2General_old.lblTSV(7).ForeColor = Color.Orange
        C2General_old.lblTSV(8).ForeColor = Color.Olive
        ' When TDNew_Instring_Len is False, channel 11 is switched off: its button and labels are
        ' disabled and T11 is forced to 255, which is then the value DrawPoint writes in the T11
        ' column of the log.
        If TDNew_Instring_Len = False Then C2General_old.btnT(3).Enabled = False : T11 = 255 : C2General_old.lblTSV(11).Enabled = False : C2General_old.lblTS(11).Enabled = False
        On Error GoTo ErrorCode
        ' These run before DrawPoint and PBPoints build their pixel scale from the min/max fields.
        DrawStatus()
        DrawMinMax()
        ' The / operator gives a floating result, which is rounded, not truncated, on assignment
        ' to the Integer pos. For example TDrawPos 52 with TDrawJump 8 gives 6.5, which rounds
        ' half to even to 6.
        pos = TDrawPos / TDrawJump
        ' Everything drawn so far is wiped; lines drawn through CreateGraphics are not kept by the
        ' control, so every trace has to be drawn again after this.
        Dim gClr As Graphics = C2General_old.GDrawFrame.CreateGraphics()
        gClr.Clear(Color.White)
        gClr.Dispose()
        C2General_old.GDrawFrame.Refresh()
        DrawStoreData(pos)
        ' The trace drawn second covers the first where lines cross: with button 0 checked the
        ' live trace goes over the playbacks, otherwise the playbacks go over it.
        If C2General_old.radTDPlayB(0).Checked Then
            PBMaster() 'Put in the the one that is on top first
            DrawPoint(pos)
        Else
            DrawPoint(pos)
            PBMaster() 'Put in the one that is on top first
        End If
        ' pos is read again after drawing, and the advance below is based on this value.
        pos = TDrawPos / TDrawJump 'Put in correct position
        ' From 0 the cursor jumps to the first slot. Before status 4 it steps one slot at a time
        ' until slot 20. From status 4 on, TDrawPos is raised to at least 160 and steps further
        ' only while TDrawEndPos is below 20. Example: TDrawStatus 2, TDrawJump 8 and TDrawPos 40
        ' give pos 5, so TDrawPos becomes 48.
        If pos = 0 Then
            TDrawPos = TDrawJump
        ElseIf TDrawStatus < 4 Then
            If pos < 20 Then TDrawPos = TDrawPos + TDrawJump
        ElseIf TDrawPos < 160 Then
            TDrawPos = 160
            If TDrawEndPos < 20 Then TDrawPos = TDrawPos + TDrawJump
        ElseIf TDrawEndPos < 20 Then : TDrawPos = TDrawPos + TDrawJump
        End If
        Exit Sub
ErrorCode:
        ' Error 91 (object variable not set) skips the statement that failed. Any other error
        ' ends the sub with the rest of the drawing and the position step skipped. Errors in the
        ' label-colour lines above the handler are not caught here.
        If Err.Number = 91 Then Resume Next
    End Sub
    ''' <summary>
    ''' Draws the stored playback files, holding back the checked one so it is drawn last and lies
    ''' over the others.
    ''' </summary>
    Public Sub PBMaster() 'Plybk master subroutine
        Dim i, j, ii As Integer
        If C2General_old.radTDPlayB(0).Visible Then   'Only do this if drawing Play backs
            ' TDPB_Files(0, 0) is the number of playback files looped over, numbered from 1.
            j = TDPB_Files(0, 0)
            For i = 1 To j  'This will draw all graphs that are not selected
                If C2General_old.radTDPlayB(i).Checked Then ii = i Else PBPoints(i)
            Next i
            ' ii starts at 0, so if none of files 1 to j is checked the test falls to button 0,
            ' and PBPoints(0) runs when that one is checked.
            If C2General_old.radTDPlayB(ii).Checked Then PBPoints(ii) 'Sets selected file on top
        End If
    End Sub

    ''' <summary>
    ''' Draws one playback file from TDPlayBack with the same scale and segment rules as DrawPoint.
    ''' Row 0 holds the first and last sample numbers in columns 0 and 1. Sample rows use column 0
    ''' for the average, 1 for drift, 2 to 9 for the eight traces and 10 for energy in Btu.
    ''' </summary>
    Public Sub PBPoints(ByVal PBNum As Integer) 'This will draw the play back points
        Dim i, j, a, b As Integer
        Dim nrg As Single
        Dim nrg1 As Single
        Dim hgt As Integer
        Dim lft As Integer

        'Set Range
        hgt = 324
        lft = 560
        Select Case TDrawWhat
            Case 1
                TDrawCal = (hgt - 12) / (TDrawMax - TDrawMin)
            Case 2
                TDrawCal = (hgt - 12) / (TDriftMax - TDriftMin)
            Case 3
                TDrawCal = (hgt - 12) / (TDEnergyMax - TDEnergyMin)
        End Select
        a = TDPlayBack(PBNum, 0, 0)
        b = TDPlayBack(PBNum, 0, 1)
        ' Each sample keeps its index as its slot, so x = i * TDrawJump as in the live plot and
        ' both traces line up.
        For i = a To b
            Select Case TDrawWhat
                Case 1
                    If C2General_old.chkTAve.Checked Then
                        ' The first sample draws a flat stub, as in DrawPoint.
                        If i = TDPlayBack(PBNum, 0, 0) Then
                            nrg1 = hgt - (TDPlayBack(PBNum, i, 0) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDPlayBack(PBNum, i, 0) - TDrawMin) * TDrawCal
                        Else
                            nrg1 = hgt - (TDPlayBack(PBNum, i - 1, 0) - TDrawMin) * TDrawCal
                            nrg = hgt - (TDPlayBack(PBNum, i, 0) - TDrawMin) * TDrawCal
                        End If
                        DrawPen(PBNum, 0, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                    End If
                    If C2General_old.chkTAll.Checked Then
                        ' Columns 2 to 9 map to pens 1 to 8 through j - 1.
                        For j = 2 To 9
                            If i = TDPlayBack(PBNum, 0, 0) Then
                                nrg1 = hgt - (TDPlayBack(PBNum, i, j) - TDrawMin) * TDrawCal
                                nrg = hgt - (TDPlayBack(PBNum, i, j) - TDrawMin) * TDrawCal
                            Else
                                nrg1 = hgt - (TDPlayBack(PBNum, i - 1, j) - TDrawMin) * TDrawCal
                                nrg = hgt - (TDPlayBack(PBNum, i, j) - TDrawMin) * TDrawCal
                            End If
                            DrawPen(PBNum, j - 1, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                        Next j
                    End If
                Case 2
                    ' Drift comes from column 1 of each sample row.
                    If i = TDPlayBack(PBNum, 0, 0) Then
                        nrg1 = hgt - (TDPlayBack(PBNum, i, 1) - TDriftMin) * TDrawCal
                        nrg = hgt - (TDPlayBack(PBNum, i, 1) - TDriftMin) * TDrawCal
                    Else
                        nrg1 = hgt - (TDPlayBack(PBNum, i - 1, 1) - TDriftMin) * TDrawCal
                        nrg = hgt - (TDPlayBack(PBNum, i, 1) - TDriftMin) * TDrawCal
                    End If
                    DrawPen(PBNum, 0, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
                Case 3
                    If i = TDPlayBack(PBNum, 0, 0) Then
                        nrg1 = hgt - (Btu_to_Other(TDPlayBack(PBNum, i, 10)) - TDEnergyMin) * TDrawCal
                        nrg = hgt - (Btu_to_Other(TDPlayBack(PBNum, i, 10)) - TDEnergyMin) * TDrawCal
                    Else
                        nrg1 = hgt - (Btu_to_Other(TDPlayBack(PBNum, i - 1, 10)) - TDEnergyMin) * TDrawCal
                        nrg = hgt - (Btu_to_Other(TDPlayBack(PBNum, i, 10)) - TDEnergyMin) * TDrawCal
                    End If
                    ' The same bottom pin at y = 322 as in the live energy plot.
                    If nrg1 > (hgt - 3) Then nrg1 = hgt - 2
                    If nrg > (hgt - 3) Then nrg = hgt - 2
                    DrawPen(PBNum, 0, (i - 1) * TDrawJump, nrg1, i * TDrawJump, nrg)
            End Select
        Next i
    End Sub

    ''' <summary>
    ''' Draws one segment on GDrawFrame. PBGraph 0 is the live trace and 1 upwards the playback
    ''' files. A graph gets its own colours when its playback button is checked or the buttons are
    ''' hidden, and light salmon otherwise, so unselected data shows faded.
    ''' </summary>
    Public Sub DrawPen(ByVal PBGraph As Integer, ByVal PenNum As Integer, ByVal Pos1 As Single, ByVal Val1 As Single, ByVal Pos2 As Single, ByVal Val2 As Single)
        ' A new Graphics is made for every segment and disposed at the end, so each call stands
        ' alone and keeps nothing between calls.
        Dim g As Graphics = C2General_old.GDrawFrame.CreateGraphics()
        ' Or evaluates both sides, so radTDPlayB must have an entry at index PBGraph even when the
        ' first test is already True.
        If C2General_old.radTDPlayB(PBGraph).Checked = True Or C2General_old.radTDPlayB(PBGraph).Visible = False Then
            ' PenNum values outside 0 to 8 draw nothing in this branch.
            Select Case PenNum
                Case 0
                    Dim myPenRed As New Pen(Color.Red, 2)
                    g.DrawLine(myPenRed, Pos1, Val1, Pos2, Val2)
                    myPenRed.Dispose()    ' Releases the resources used by the Pen
                Case 1
                    Dim myPenPLUM As New Pen(Color.Plum, 1)
                    g.DrawLine(myPenPLUM, Pos1, Val1, Pos2, Val2)
                    myPenPLUM.Dispose()    ' Releases the resources used by the Pen
                Case 2
                    Dim myPenRD As New Pen(Color.RoyalBlue, 1)
                    g.DrawLine(myPenRD, Pos1, Val1, Pos2, Val2)
                    myPenRD.Dispose()    ' Releases the resources used by the Pen
                Case 3
                    Dim myPenBV As New Pen(Color.BlueViolet, 1)
                    g.DrawLine(myPenBV, Pos1, Val1, Pos2, Val2)
                    myPenBV.Dispose()    ' Releases the resources used by the Pen
                Case 4
                    Dim myPenBlk As New Pen(Color.Black, 1)
                    g.DrawLine(myPenBlk, Pos1, Val1, Pos2, Val2)
                    myPenBlk.Dispose()    ' Releases the resources used by the Pen
                Case 5
                    Dim myPenCH As New Pen(Color.Chocolate, 1)
                    g.DrawLine(myPenCH, Pos1, Val1, Pos2, Val2)
                    myPenCH.Dispose()    ' Releases the resources used by the Pen
                Case 6
                    Dim myPenDG As New Pen(Color.DarkGreen, 1)
                    g.DrawLine(myPenDG, Pos1, Val1, Pos2, Val2)
                    myPenDG.Dispose()    ' Releases the resources used by the Pen
                Case 7
                    Dim myPenOr As New Pen(Color.Orange, 1)
                    g.DrawLine(myPenOr, Pos1, Val1, Pos2, Val2)
                    myPenOr.Dispose()    ' Releases the resources used by the Pen
                Case 8
                    Dim myPenOl As New Pen(Color.Olive, 1)
                    g.DrawLine(myPenOl, Pos1, Val1, Pos2, Val2)
                    myPenOl.Dispose()    ' Releases the resources used by the Pen
            End Select
        Else
            ' Faded graphs keep only the width difference: pen 0 at 2 px, every other pen at 1 px.
            Select Case PenNum
                Case 0
                    Dim myPenRed As New Pen(Color.LightSalmon, 2)
                    g.DrawLine(myPenRed, Pos1, Val1, Pos2, Val2)
                    myPenRed.Dispose()    ' Releases the resources used by the Pen
                Case Else
                    Dim myPenRed As New Pen(Color.LightSalmon, 1)
                    g.DrawLine(myPenRed, Pos1, Val1, Pos2, Val2)
                    myPenRed.Dispose()    ' Releases the resources used by the Pen
            End Select
        End If
        g.Dispose()

    End Sub
#End Region
#Region "Form Handling Subs"
    ''' <summary>
    ''' Only passes the click on; all of the setup screen's layout happens in Arrange_Setup_Screen.
    ''' </summary>
    Private Sub _cmdSelect_2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Arrange_Setup_Screen()
    End Sub
#End Region
End Class
