' Records the readings of a draw and scales and labels a plot of them on the main form. DrawStatus
' reads the status byte T10 into TDrawStatus and the status label. When status 2 first appears it
' clears the plot through Draw_ClearScreen, and when status reaches 4 it records the firing
' position. DrawStoreData writes T0–T8, the converted T9 and the T0 drift into the TDraw arrays.
' DrawMinMax fits the temperature and energy bounds around the current readings and shows the pair
' picked by TDrawWhat. TDrawPos is divided by TDrawJump to get a sample index, and DrawMinMax sets
' TDrawJump to 8.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Shows Num with at most Places decimals and drops trailing fractional zeros, so 3.14159 with
	''' 2 gives "3.14" and 2.5 with 2 gives "2.5". A Places value outside 0–5 matches no case and
	''' returns Nothing.
	''' </summary>
	Function DecimalFormat(ByVal Num As Single, ByVal Places As Integer) As Object
		Select Case Places
			Case 0
				DecimalFormat = VB.Format(Num, "##0")
			Case 1
				DecimalFormat = VB.Format(Num, "##0.#")
			Case 2
				DecimalFormat = VB.Format(Num, "##0.##")
			Case 3
				DecimalFormat = VB.Format(Num, "##0.###")
			Case 4
				DecimalFormat = VB.Format(Num, "##0.####")
			Case 5
				DecimalFormat = VB.Format(Num, "##0.#####")
		End Select
	End Function
	
	'Find the Min and Max values in the Temperature(s) for Draws
	Sub DrawMinMax()
        ' At position 0 the bounds start from the current readings only. Zero readings in T1–T8
        ' are skipped for the minimum, so an unused channel can't pull it to 0.
        If TDrawPos = 0 Then
            TDrawMin = T0 : TDrawMax = T0
            TDEnergyMin = Btu_to_Other(T9) : TDEnergyMax = Btu_to_Other(T9)
            lblTDrift.Text = ""

            If TDrawMin > T1 And T1 <> 0 Then TDrawMin = T1
            If TDrawMin > T2 And T2 <> 0 Then TDrawMin = T2
            If TDrawMin > T3 And T3 <> 0 Then TDrawMin = T3
            If TDrawMin > T4 And T4 <> 0 Then TDrawMin = T4
            If TDrawMin > T5 And T5 <> 0 Then TDrawMin = T5
            If TDrawMin > T6 And T6 <> 0 Then TDrawMin = T6
            If TDrawMin > T7 And T7 <> 0 Then TDrawMin = T7
            If TDrawMin > T8 And T8 <> 0 Then TDrawMin = T8
            If TDEnergyMin > Btu_to_Other(T9) Then TDEnergyMin = Btu_to_Other(T9)

            If (TDrawMax < T1) Then TDrawMax = T1
            If (TDrawMax < T2) Then TDrawMax = T2
            If (TDrawMax < T3) Then TDrawMax = T3
            If (TDrawMax < T4) Then TDrawMax = T4
            If (TDrawMax < T5) Then TDrawMax = T5
            If (TDrawMax < T6) Then TDrawMax = T6
            If (TDrawMax < T7) Then TDrawMax = T7
            If (TDrawMax < T8) Then TDrawMax = T8
            If (TDEnergyMax < Btu_to_Other(T9)) Then TDEnergyMax = Btu_to_Other(T9)

            ' Pads each side by 0.1, so readings from 22.3 to 25.0 give 22.2 to 25.1. A minimum
            ' below 0, an inverted range or a span under 0.2 falls back to 20–30, and the
            ' single-line If sets both bounds.
            TDrawMin = TDrawMin - 0.1 : TDrawMax = TDrawMax + 0.1
            If (TDrawMin < 0) Then TDrawMin = 20 : TDrawMax = 30
            If (TDrawMax <= TDrawMin) Then TDrawMin = 20 : TDrawMax = 30
            If (TDrawMax - TDrawMin < 0.2) Then TDrawMin = 20 : TDrawMax = 30

            ' lmin is 43 convert to W and L
            Dim lmin, TDEnergy_shift As Single
            Dim lmax, f_lmax As Single
            ' The energy pad is Btu_to_Other(43) on each side, and the fallback range is 0 to
            ' Btu_to_Other(14187).
            lmin = 43
            lmax = 14187
            TDEnergy_shift = Btu_to_Other(lmin)
            f_lmax = Btu_to_Other(lmax)
            TDEnergyMin = TDEnergyMin - TDEnergy_shift
            TDEnergyMax = TDEnergyMax + TDEnergy_shift
            If (TDEnergyMin < -TDEnergy_shift) Then TDEnergyMin = 0 : TDEnergyMax = f_lmax
            If (TDEnergyMax <= TDEnergyMin) Then TDEnergyMin = 0 : TDEnergyMax = f_lmax
            If TDEnergyMin < 0 Then TDEnergyMin = 0
        Else
            ' Removes the padding that the previous call added before comparing new readings, so
            ' the padding does not build up over repeated calls. After this undo the bounds only
            ' widen, and any move sets ScaleChange.
            TDrawMin = TDrawMin + 0.1 : TDrawMax = TDrawMax - 0.1

            Dim lmin, TDEnergy_shift As Single
            Dim lmax, f_lmax As Single
            lmin = 43
            lmax = 14187
            TDEnergy_shift = Btu_to_Other(lmin)
            f_lmax = Btu_to_Other(lmax)
            TDEnergyMin = TDEnergyMin + TDEnergy_shift
            TDEnergyMax = TDEnergyMax - TDEnergy_shift
            If (TDrawMin > T1) And Not (T1 = 0) Then TDrawMin = T1 : ScaleChange = True
            If (TDrawMin > T2) And Not (T2 = 0) Then TDrawMin = T2 : ScaleChange = True
            If (TDrawMin > T3) And Not (T3 = 0) Then TDrawMin = T3 : ScaleChange = True
            If (TDrawMin > T4) And Not (T4 = 0) Then TDrawMin = T4 : ScaleChange = True
            If (TDrawMin > T5) And Not (T5 = 0) Then TDrawMin = T5 : ScaleChange = True
            If (TDrawMin > T6) And Not (T6 = 0) Then TDrawMin = T6 : ScaleChange = True
            If (TDrawMin > T7) And Not (T7 = 0) Then TDrawMin = T7 : ScaleChange = True
            If (TDrawMin > T8) And Not (T8 = 0) Then TDrawMin = T8 : ScaleChange = True
            ' Unlike T1–T8, T0 is compared even when it is zero.
            If (TDrawMin > T0) Then TDrawMin = T0 : ScaleChange = True
            If (TDEnergyMin > Btu_to_Other(T9)) Then
                TDEnergyMin = Btu_to_Other(T9) : ScaleChange = True
            End If

            If (TDrawMax < T1) Then TDrawMax = T1 : ScaleChange = True
            If (TDrawMax < T2) Then TDrawMax = T2 : ScaleChange = True
            If (TDrawMax < T3) Then TDrawMax = T3 : ScaleChange = True
            If (TDrawMax < T4) Then TDrawMax = T4 : ScaleChange = True
            If (TDrawMax < T5) Then TDrawMax = T5 : ScaleChange = True
            If (TDrawMax < T6) Then TDrawMax = T6 : ScaleChange = True
            If (TDrawMax < T7) Then TDrawMax = T7 : ScaleChange = True
            If (TDrawMax < T8) Then TDrawMax = T8 : ScaleChange = True
            If (TDrawMax < T0) Then TDrawMax = T0 : ScaleChange = True
            If (TDEnergyMax < Btu_to_Other(T9)) Then
                TDEnergyMax = Btu_to_Other(T9) : ScaleChange = True
            End If

            ' Pads again with the same rules as the first-sample branch.
            TDrawMin = TDrawMin - 0.1 : TDrawMax = TDrawMax + 0.1
            If (TDrawMin < 0) Then TDrawMin = 20 : TDrawMax = 30
            If (TDrawMax <= TDrawMin) Then TDrawMin = 20 : TDrawMax = 30
            If (TDrawMax - TDrawMin < 0.2) Then TDrawMin = 20 : TDrawMax = 30
            TDEnergyMin = TDEnergyMin - TDEnergy_shift
            TDEnergyMax = TDEnergyMax + TDEnergy_shift
            If (TDEnergyMin < -TDEnergy_shift) Then TDEnergyMin = 0 : TDEnergyMax = f_lmax
            If (TDEnergyMax <= TDEnergyMin) Then TDEnergyMin = 0 : TDEnergyMax = f_lmax
            If (TDEnergyMin < 0) Then TDEnergyMin = 0
        End If

        ' The drift range is fixed at ±0.2 and is not fitted to the data.
        TDriftMin = -0.2 : TDriftMax = 0.2
		' Only the pair selected by TDrawWhat reaches the labels. A value other than 1–3 leaves
		' them unchanged.
		Select Case TDrawWhat
			Case 1 ' Temperature
				lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(DecimalFormat(TDrawMin, 2))
				lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(DecimalFormat(TDrawMax, 2))
			Case 2 ' Drift
				lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(DecimalFormat(TDriftMin, 2))
				lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(DecimalFormat(TDriftMax, 2))
			Case 3  ' Energy
				lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(DecimalFormat(TDEnergyMin, 2))
				lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(DecimalFormat(TDEnergyMax, 2))
		End Select
		' TDrawJump is the divisor that turns TDrawPos into a sample index in DrawStatus and
		' DrawStoreData.
		TDrawJump = 8
	End Sub
	
	'Initialize the screen and make it ready for another graphing
	Sub Draw_ClearScreen()
		' Resets to the first position and the temperature view, so the next DrawMinMax takes its
		' first-sample branch.
		TDrawPos = 0
		TDrawWhat = 1
		GDrawFrame.Text = TempFields(17)
		' The Using block disposes the Graphics object once the frame is cleared.
		Using g As System.Drawing.Graphics = GDrawFrame.CreateGraphics
			g.Clear(System.Drawing.Color.White)
		End Using
		GDrawFrame.Refresh()
		
		Dim i As Integer
		For i = 0 To 4
			radTDPlayB(i).Visible = False
		Next 
		TDPB_Files(0, 0) = 0
		BusySaving = 0
	End Sub
	
	'Status report from Cal2k to the mainline software
	Sub DrawStatus()
		Dim MCStatus As Integer
		
		'Is there a change in the data?
		If T10 = 0 Or T10 = 255 Then
			' Both 0 and 255 in T10 are treated as no new value, so the stored status is kept. Any
			' other value that differs replaces it.
			MCStatus = WhoisOnline(DestID, 4)
		ElseIf T10 <> WhoisOnline(DestID, 4) Then 
			WhoisOnline(DestID, 4) = T10
			MCStatus = WhoisOnline(DestID, 4)
		Else
			MCStatus = WhoisOnline(DestID, 4)
		End If
		
		'No Change
		If MCStatus = 208 Then
			lblTCal2kStat.Text = ""
		End If
		' The label is rebuilt from scratch on each call.
		lblTCal2kStat.Text = ""
		
		'Minimum Draw Frequency was exceeded
		If (MCStatus And 1) Then
			TDrawStatus = 1
			If lblTCal2kStat.Text = "" Then
				lblTCal2kStat.Text = StatFields(6)
			Else
				lblTCal2kStat.Text = lblTCal2kStat.Text & " + " & StatFields(6)
			End If
		End If
		
		'Burner was fired successfully
		If (MCStatus And 2) Then
			TDrawStatus = 2
			If lblTCal2kStat.Text = "" Then
				lblTCal2kStat.Text = StatFields(7)
				
			Else
				lblTCal2kStat.Text = lblTCal2kStat.Text & " + " & StatFields(7)
			End If
		End If
		
		'Recirculation verified
		If (MCStatus And 4) Then
			TDrawStatus = 4
			If lblTCal2kStat.Text = "" Then
				lblTCal2kStat.Text = StatFields(8)
			Else
				lblTCal2kStat.Text = lblTCal2kStat.Text & " + " & StatFields(8)
			End If
		End If
		
		'Recirculation verified Manually
		If (MCStatus And 8) Then
			TDrawStatus = 8
			If lblTCal2kStat.Text = "" Then
				lblTCal2kStat.Text = StatFields(9)
			Else
				lblTCal2kStat.Text = lblTCal2kStat.Text & " + " & StatFields(9)
			End If
		End If
		
		'DHW Flow Detected
		If (MCStatus And 16) Then
			TDrawStatus = 16
			If lblTCal2kStat.Text = "" Then
				lblTCal2kStat.Text = StatFields(10)
			Else
				lblTCal2kStat.Text = lblTCal2kStat.Text & " + " & StatFields(10)
			End If
		End If
		
		'Draw Activation Temperature was exceeded
		If (MCStatus And 32) Then
			TDrawStatus = 32
			If lblTCal2kStat.Text = "" Then
				lblTCal2kStat.Text = StatFields(11)
			Else
				lblTCal2kStat.Text = lblTCal2kStat.Text & " + " & StatFields(11)
			End If
		End If
		
		'Poll Request is Active (but invisible)
		If (MCStatus And 64) Then
			'This request is not available to the installer
		Else
			If lblTCal2kStat.Text = "" Then
				lblTCal2kStat.Text = StatFields(13)
			Else
				lblTCal2kStat.Text = lblTCal2kStat.Text & " + " & StatFields(13)
			End If
		End If
		
		If TDrawStatus = 2 And BusyCleared = 0 Then
			Draw_ClearScreen()
			BusyCleared = 1
			btnT(5).Enabled = False
			TDrawComplete = False
			TDrawEndPos = 0
			lblTSV(11).Enabled = False
			lblTS(11).Enabled = False
		End If
		
		If TDrawStatus < 4 Then
			TDrawFirePos = 0
		End If
		If TDrawStatus >= 4 Then
			' Only the first call with status 4 or more records the sample index, for example
			' TDrawPos 96 gives 12.
			If TDrawFirePos = 0 Then TDrawFirePos = TDrawPos / TDrawJump
			BusyCleared = 0
			lblTSV(11).Enabled = True
			lblTS(11).Enabled = True
		End If
	End Sub

	Sub DrawStoreData(ByVal pos As Integer)
		Dim k As Integer
		
		' Before the burner reaches status 4, slots 0 to 20 form a sliding window with the newest
		' sample always at 20. Each older sample moves down one slot, and the last pos+1 samples
		' are kept. For pos = 3 the moves are 17←18, 18←19, 19←20, then 20 gets the new reading.
		' The firing reading, the first with status 4 or more, still goes to slot 20. Nothing is
		' stored when status is below 4 and pos is 21 or more.
		If pos < 21 Then
			' The destination index runs upward from 20-pos to 19, so each slot is read before it
			' is overwritten. For pos 0 the loop does not run.
			For k = pos - 1 To 0 Step -1
				TDraw0(20 - k - 1) = TDraw0(20 - k)
				TDraw1(20 - k - 1) = TDraw1(20 - k)
				TDraw2(20 - k - 1) = TDraw2(20 - k)
				TDraw3(20 - k - 1) = TDraw3(20 - k)
				TDraw4(20 - k - 1) = TDraw4(20 - k)
				TDraw5(20 - k - 1) = TDraw5(20 - k)
				TDraw6(20 - k - 1) = TDraw6(20 - k)
				TDraw7(20 - k - 1) = TDraw7(20 - k)
				TDraw8(20 - k - 1) = TDraw8(20 - k)
				TDraw9(20 - k - 1) = TDraw9(20 - k)
				TDraw9_Org(20 - k - 1) = TDraw9_Org(20 - k)
			Next 
			
			TDraw0(20) = T0
			TDraw1(20) = T1
			TDraw2(20) = T2
			TDraw3(20) = T3
			TDraw4(20) = T4
			TDraw5(20) = T5
			TDraw6(20) = T6
			TDraw7(20) = T7
			TDraw8(20) = T8
			TDraw9(20) = Btu_to_Other(T9)
			TDraw9_Org(20) = T9
			
			' Drift values shift in step with the readings so that they stay aligned.
			For k = pos - 1 To 0 Step -1
				TDrift(20 - k - 1) = TDrift(20 - k)
			Next 
			If pos = 0 Then
				TDraw0(19) = TDraw0(20)
				TDraw1(19) = TDraw1(20)
				TDraw2(19) = TDraw2(20)
				TDraw3(19) = TDraw3(20)
				TDraw4(19) = TDraw4(20)
				TDraw5(19) = TDraw5(20)
				TDraw6(19) = TDraw6(20)
				TDraw7(19) = TDraw7(20)
				TDraw8(19) = TDraw8(20)
				TDraw9(19) = TDraw9(20)
				TDraw9_Org(19) = TDraw9_Org(20)
				TDrawPos = TDrawPos + TDrawJump
				pos = TDrawPos / TDrawJump
			End If
			' Drift is the newest T0 minus the previous one, formatted with up to four decimals
			' before it is stored.
			TDrift(20) = VB.Format((TDraw0(20) - TDraw0(19)), "####0.0###")
		End If
		
		'This should happen when TDrawStatus = 4,  drift can go negative here!
		'drift is the difference between the latest two temperatures
		If (TDrawStatus >= 4 And pos >= 21) Then
			TDraw0(pos) = T0
			TDraw1(pos) = T1
			TDraw2(pos) = T2
			TDraw3(pos) = T3
			TDraw4(pos) = T4
			TDraw5(pos) = T5
			TDraw6(pos) = T6
			TDraw7(pos) = T7
			TDraw8(pos) = T8
			TDraw9(pos) = Btu_to_Other(T9)
			TDraw9_Org(pos) = T9
            TDrift(pos) = VB.Format((TDraw0(pos) - TDraw0(pos - 1)), "####0.0###")
        End If
	End Sub
End Class
