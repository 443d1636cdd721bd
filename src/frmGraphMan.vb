' Shows a live or replayed temperature graph in a group box and logs each drawn sample to a
' numbered text file. Load calls Arrange_Screen to bind the designer controls into shared arrays
' and sends a ping. It then picks the next free RawCal2kTemp.NNN name and opens it as file 16,
' which DrawPointAgain and DrawStatus append to and Closed shuts. The view buttons set TDrawWhat
' to temperature, drift or energy and redraw through DrawPointAgain, which scales values against
' the limits PBMinMax leaves and passes each segment to PBPen. Playback starts at btnSelG4: Timer1
' waits until TDPB_Files(0, 1) is 2, fills the playback radio buttons, then PBMaster draws each
' set through PBPoints.
Option Strict Off
Option Explicit On
Public Class frmGraphMan
    Inherits System.Windows.Forms.Form
    Dim Load_Data As Boolean
    ''' <summary>
    ''' Shows only the FrameSec panel whose index matches and hides the other two, so one of panels
    ''' 1 to 3 is visible at a time. An index outside 1 to 3 hides all three.
    ''' </summary>
    Public Sub Frame_Sec_Active(ByVal index As Integer)
        Dim i As Short

        ' FrameSec is treated as 1-based here. Element 0 is never touched.
        For i = 1 To 3
            If index = i Then
                FrameSec(i).Visible = True
                ' BringToFront puts the chosen panel above the hidden ones in the z-order, so it
                ' is not covered if the panels overlap.
                FrameSec(i).BringToFront()
            Else
                FrameSec(i).Visible = False
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Switches the graph to the temperature view (TDrawWhat = 1) and redraws the samples held so
    ''' far. The two checkboxes are shown only in this view, because DrawPointAgain reads them only
    ''' for case 1.
    ''' </summary>
    Private Sub btnSelect1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelG1.Click
        ' The frame is wiped to white before TDrawWhat changes, so lines scaled for the previous
        ' view do not stay under the new ones.
        GDrawFrame.CreateGraphics.Clear(System.Drawing.Color.White)
        GDrawFrame.Refresh()

        TDrawWhat = 1
        GDrawFrame.Text = TempFields(17)

        chkTAll.Visible = True
        chkTAve.Visible = True
        ' TDrawPos / TDrawJump turns the stored position into a sample index. CInt rounds half to
        ' even, so 20 / 8 = 2.5 gives 2.
        DrawPointAgain(CInt(TDrawPos / TDrawJump))
    End Sub

    ''' <summary>
    ''' Switches to the drift view (TDrawWhat = 2). The temperature-only checkboxes are hidden
    ''' because the drift trace ignores them.
    ''' </summary>
    Private Sub btnSelect2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelG2.Click
        GDrawFrame.CreateGraphics.Clear(System.Drawing.Color.White)
        GDrawFrame.Refresh()

        TDrawWhat = 2
        GDrawFrame.Text = TempFields(18)

        chkTAll.Visible = False
        chkTAve.Visible = False
        DrawPointAgain(CInt(TDrawPos / TDrawJump))
    End Sub

    ''' <summary>
    ''' Switches to the energy view (TDrawWhat = 3) and adds a unit suffix to the frame title chosen
    ''' from CFG.Display.
    ''' </summary>
    Private Sub btnSelect3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelG3.Click

        GDrawFrame.CreateGraphics.Clear(System.Drawing.Color.White)
        GDrawFrame.Refresh()

        TDrawWhat = 3
        ' Only Display values 1, 2 and 3 are handled. Any other value leaves the frame title as it
        ' was before this click.
        Select Case CFG.Display
            Case 1
                GDrawFrame.Text = TempFields(19) & " in BTU"

            Case 2
                GDrawFrame.Text = TempFields(19) & " in MJ"

            Case 3
                GDrawFrame.Text = TempFields(19) & " in CAL"
        End Select


        chkTAll.Visible = False
        chkTAve.Visible = False
        DrawPointAgain(CInt(TDrawPos / TDrawJump))
    End Sub

    ''' <summary>
    ''' Fills ComboUserId(1) through ComboUserId(250) with their own index, so entry i holds i.
    ''' Element 0 is not written.
    ''' </summary>
    Sub Clear_All_Functions()
        Dim i As Short

        For i = 1 To 250
            ComboUserId(i) = i
        Next i
    End Sub

    ''' <summary>
    ''' Apart from COData, which is 0 here and 1 in Load, these values match the ones Load sends.
    ''' </summary>
    Private Sub frmGraphMan_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
        ' TDActive is cleared first, marking the graph screen as no longer active before the exit
        ' ping goes out.
        TDActive = False
        ' PState and the CO fields are set before CommSendPing, in the same order as in Load.
        PState = 7
        COCmd = 23
        COAdr1 = 0
        COAdr2 = 0
        COLen = 0
        COData = 0

        frmMain.DefInstance.CommSendPing("Ping-Graph Screen exit")
        ' Closes the log file that Load opened on file number 16. Later PrintLine calls on 16
        ' would fail until it is reopened.
        FileClose(16)

        ' Resets the drawing position so the next Load starts from sample 0.
        TDrawPos = 0
    End Sub

    ''' <summary>
    ''' Prepares the screen and the log. The controls are bound first, the load ping is sent, the
    ''' view is set to temperature, and a new numbered log file is opened with a fixed header block.
    ''' </summary>
    Private Sub frmGraphMan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        Dim File_Count As Integer
        Dim Last_Number As Integer
        Dim NewFileName As String
        Dim FileNumber As String
        Dim ExtNum As Integer
        ' Must run before GDrawFrame.Text is set below, because Arrange_Screen is where GDrawFrame
        ' is bound to FrameDraw.
        Arrange_Screen()

        TDActive = True
        Me.Text = CFG.Product_Name & " - Temperature Display Tool " & "  by " & CFG.Comp_ID
        PState = 7
        COCmd = 23
        COAdr1 = 0
        COAdr2 = 0
        COLen = 0
        ' COData is 1 here. Closed sends the same command with COData 0.
        COData = 1
        frmMain.DefInstance.CommSendPing("Ping-Graph screen load")

        TDrawPos = 0
        TDrawWhat = 1
        GDrawFrame.Text = TempFields(17)
        TDrawComplete = False
        TDFileName_Logg = "RawCal2kTemp"

        ' Dir with a wildcard returns the first match and then, through Dir() with no arguments,
        ' each following match. It returns an empty string when there are no more matches, which
        ' ends the loop.
        NewFileName = Dir(App.Path & "\" & TDFileName_Logg & ".*")
        Do While NewFileName <> ""
            ' Files matching RawCal2kTemp.* are expected to end in three digits. A name whose last
            ' three characters are not an integer, such as RawCal2kTemp.txt, is skipped. Only the
            ' highest number found is kept, so gaps in the sequence are never
            ' refilled.
            If Integer.TryParse(Mid(NewFileName, Len(NewFileName) - 2, 3), ExtNum) AndAlso Last_Number < ExtNum Then
                Last_Number = ExtNum
            End If
            ' File_Count counts every match, including names skipped by the number check above.
            File_Count = File_Count + 1
            NewFileName = Dir()
        Loop

        ' Str puts a leading space before positive numbers, and Fix turns the string back into a
        ' number before it is joined to "000". Worked example: Last_Number 7 gives "000" & 8 =
        ' "0008".
        FileNumber = "000" & Fix(Str(Last_Number + 1))
        ' Keeps the last three characters, so "0008" becomes "008". Past 999 only the last three
        ' digits remain: 1000 gives "0001000", which becomes "000".
        FileNumber = Mid(FileNumber, Len(FileNumber) - 2, 3)
        NewFileName = TDFileName_Logg & "." & FileNumber

        'File Writing
        FileClose(16)
        ' OpenMode.Output creates the file, or truncates it if it already exists.
        FileOpen(16, App.Path & "\" & NewFileName, OpenMode.Output)
        PrintLine(16, "Sample Instrument Co - CAL2K Calorimeter")
        PrintLine(16, "   Tel: 000 555 0100")
        PrintLine(16, "   Fax: 000 555 0101")
        PrintLine(16, "E-mail: info@instruments.example")
        PrintLine(16, "")
        PrintLine(16, "RAW CAL2K Temperature Recordings")
        PrintLine(16, "FileName:" & NewFileName)
        PrintLine(16, "Date:" & Today & " Time: " & TimeOfDay)
        PrintLine(16, "Cal2kNum:" & DestID)
        PrintLine(16, "")
        ' Column header for the comma-separated rows that DrawPointAgain appends, one row per
        ' call.
        PrintLine(16, "Ave Temperature , Drift , T Sensor 1 , T Sensor 2 , T Sensor 3 , T Sensor 4 , T Sensor 5 , T Sensor 6 , T Sensor 7 , T Sensor 8 , Result , Status, Vessel Number, Calibration Number, Ambient Temp")
        ' Marks the start of the recorded rows. DrawStatus later writes "Fired" lines into the
        ' same file.
        PrintLine(16, "Initial")
    End Sub
    ''' <summary>
    ''' Binds the designer controls into the shared index arrays (lblTS, lblTSV, lblTTime,
    ''' lblTTimeL, radTDPlayB, btnT) and the single references (GDrawFrame, lblTMin and so on) used
    ''' by the drawing methods. It also sets their captions from TempFields and lays out the time
    ''' grid and the view buttons.
    ''' </summary>
    Sub Arrange_Screen()
        Dim i As Integer
        For i = 1 To 10
            lblTS(i) = New Label
            lblTSV(i) = New Label
        Next i
        ' From here each slot points at a designer control, replacing the Label created in the
        ' loop above.
        lblTS(1) = lblTS1
        lblTSV(1) = lblTSV1
        lblTS(2) = lblTS2
        lblTSV(2) = lblTSV2
        lblTS(3) = lblTS3
        lblTSV(3) = lblTSV3
        lblTS(4) = lblTS4
        lblTSV(4) = lblTSV4
        lblTS(5) = lblTS5
        lblTSV(5) = lblTSV5
        lblTS(6) = lblTS6
        lblTSV(6) = lblTSV6
        lblTS(7) = lblTS7
        lblTSV(7) = lblTSV7
        lblTS(8) = lblTS8
        lblTSV(8) = lblTSV8
        lblTS(9) = lblTS9
        lblTSV(9) = lblTSV9
        lblTS(10) = lblTS10
        lblTSV(10) = lblTSV10
        lblTS(11) = lblTS11
        lblTSV(11) = lblTSV11



        ' Captions 1 to 9 come straight from TempFields(1) to TempFields(9). Slots 10 and 11 use
        ' TempFields(12) and TempFields(19).
        For i = 1 To 9
            lblTS(i).Text = TempFields(i)
        Next i

        lblTS(10).Text = TempFields(12)
        lblTS(11).Text = TempFields(19)

        GDrawFrame = New GroupBox
        ' GDrawFrame is the surface that every CreateGraphics call in this class draws on.
        GDrawFrame = FrameDraw

        lblTMin = New Label
        lblTMax = New Label

        lblTMin = lblTMini
        lblTMax = lblTMaxi

        lblTMax.AutoSize = True
        lblTMin.AutoSize = True

        lblTMin.BringToFront()
        lblTMax.BringToFront()

        lblTStatus = New Label
        lblTCal2kStat = New Label

        lblTStatus = lblTDStatlbl
        lblTCal2kStat = lblTDStatus

        lblTStatus.AutoSize = True
        lblTCal2kStat.AutoSize = True
        lblTStatus.Text = TempFields(22)
        lblTCal2kStat.Text = ""

        chkTAll = New CheckBox
        chkTAve = New CheckBox

        chkTAll = chkShowAll8
        chkTAve = chkShowJustAve

        chkTAve.Text = TempFields(11)
        chkTAll.Text = TempFields(10)

        lblTDrift = New Label
        lblTFire = New Label

        lblTDrift = lblShowDrift
        lblTDrift.BringToFront()

        ' Sized as a 2-pixel-wide, 312-pixel-high line at x = 160. That is 20 steps of 8 pixels,
        ' the right edge of the 20-sample window drawn by DrawPointAgain.
        lblTFire.Size = New System.Drawing.Size(2, 312)
        lblTFire.Location = New System.Drawing.Point(160, 10)

        For i = 1 To 8
            lblTTime(i) = New Label
            lblTTimeL(i) = New Label
        Next i
        lblTTime(1) = lblTime1
        lblTTimeL(1) = lblTimeL1
        lblTTime(2) = lblTime2
        lblTTimeL(2) = lblTimeL2
        lblTTime(3) = lblTime3
        lblTTimeL(3) = lblTimeL3
        lblTTime(4) = lblTime4
        lblTTimeL(4) = lblTimeL4
        lblTTime(5) = lblTime5
        lblTTimeL(5) = lblTimeL5
        lblTTime(6) = lblTime6
        lblTTimeL(6) = lblTimeL6
        lblTTime(7) = lblTime7
        lblTTimeL(7) = lblTimeL7
        lblTTime(8) = lblTime8
        lblTTimeL(8) = lblTimeL8

        ' Caption 3 sits at the graph's reference position. The captions on either side count
        ' minutes away from it.
        lblTTime(1).Text = "2Min"
        lblTTime(2).Text = "1Min"
        lblTTime(3).Text = TempFields(16)
        lblTTime(4).Text = "1Min"
        lblTTime(5).Text = "2Min"
        lblTTime(6).Text = "3Min"
        lblTTime(7).Text = "4Min"
        lblTTime(8).Text = "5Min"

        For i = 1 To 8
            lblTTimeL(i).Size = New System.Drawing.Size(1, 332)
            lblTTimeL(i).Text = ""
            lblTTimeL(i).Location = New System.Drawing.Point(144 + ((i - 1) * 80), 45)
            lblTTimeL(i).BackColor = System.Drawing.Color.LightGray
            lblTTime(i).Location = New System.Drawing.Point(116 + ((i - 1) * 80), 368)
        Next i

        lblTTimeL(3).Size = New System.Drawing.Size(2, 332)
        lblTTimeL(3).BackColor = System.Drawing.Color.Blue

        lblTTimeL(1).Location = New System.Drawing.Point(144, 362)
        lblTTimeL(1).Size = New System.Drawing.Size(1, 15)
        lblTTimeL(8).Location = New System.Drawing.Point(702, 362)
        lblTTimeL(8).Size = New System.Drawing.Size(1, 15)

        For i = 0 To 4
            radTDPlayB(i) = New RadioButton
        Next i

        radTDPlayB(0) = radTPlayB1
        radTDPlayB(1) = radTPlayB2
        radTDPlayB(2) = radTPlayB3
        radTDPlayB(3) = radTPlayB4
        radTDPlayB(4) = radTPlayB5

        ' Playback buttons stay hidden until Timer1_Tick finds loaded playback files and shows one
        ' per file.
        For i = 0 To 4
            radTDPlayB(i).Visible = False
        Next i

        For i = 1 To 5
            btnT(i) = New Button
        Next i

        btnT(1) = btnSelG1
        btnT(2) = btnSelG2
        btnT(3) = btnSelG3
        btnT(4) = btnSelG4
        btnT(5) = btnSelG5

        btnT(1).Text = TempFields(17)
        btnT(2).Text = TempFields(18)
        btnT(3).Text = TempFields(19)
        btnT(4).Text = TempFields(20)
        ' Button 5 takes its caption from GlobalFields rather than TempFields and is not resized
        ' or moved by the loop below.
        btnT(5).Text = GlobalFields(4)

        For i = 1 To 4
            ' All four buttons get the same width, taken from the length of TempFields(17): a
            ' 12-character caption gives 12 * 5 + 25 = 85 pixels.
            btnT(i).Size = New System.Drawing.Size(Len(TempFields(17)) * 5 + 25, 24)
            ' Button 1 is placed at x = 104. Each later button starts 8 pixels past the right edge
            ' of the one before it.
            If i = 1 Then btnT(i).Location = New System.Drawing.Point(104, 8) Else btnT(i).Location = New System.Drawing.Point(btnT(i - 1).Width + 8 + btnT(i - 1).Left, 8)
        Next i
    End Sub

    Private Sub chkShowAll8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkShowAll8.CheckedChanged
        ' Only sets ScaleChange. No redraw is done here.
        ScaleChange = True
    End Sub

    Private Sub chkShowJustAve_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkShowJustAve.CheckedChanged
        ScaleChange = True
    End Sub

    ''' <summary>
    ''' Starts a playback load. It enables Timer1 to poll for the result, zeroes the start and last
    ''' indices of playback sets 1 to 4, clears the graph and opens frmLoadTLogg.
    ''' </summary>
    Private Sub btnSelect4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelG4.Click
        Dim i As Integer
        Dim NewLogging As frmLoadTLogg

        Timer1.Enabled = True
        For i = 1 To 4
            ' Row 0 of each playback set holds its sample range: column 0 is the first index and
            ' column 1 the last, as PBMinMax and PBPoints read them.
            TDPlayBack(i, 0, 1) = 0
            TDPlayBack(i, 0, 0) = 0
        Next i

        GDrawFrame.CreateGraphics.Clear(System.Drawing.Color.White)
        GDrawFrame.Refresh()

        NewLogging = New frmLoadTLogg
        NewLogging.Visible = True

    End Sub

    ''' <summary>
    ''' Waits until TDPB_Files(0, 1) equals 2, then acts once. It clears that flag, stops the timer,
    ''' shows one playback button per loaded file and redraws through PBMaster.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim Files As Integer, i As Integer

        If TDPB_Files(0, 1) = 2 Then
            TDPB_Files(0, 1) = 0
            For i = 0 To 4
                radTDPlayB(i).Visible = False
            Next i
            ' TDPB_Files(0, 0) holds the file count and TDPB_Files(i, 1) the name for file i. Only
            ' buttons 1 to 4 exist for files, so the count must not exceed 4.
            Files = TDPB_Files(0, 0)
            For i = 1 To Files
                radTDPlayB(i).Text = TDPB_Files(i, 1)
                radTDPlayB(i).Visible = True
            Next i
            ' Button 0 is shown and checked only when at least one file was loaded. Its caption
            ' comes from TempFields(21).
            If Files > 0 Then
                radTDPlayB(0).Text = TempFields(21)
                radTDPlayB(0).Visible = True
                radTDPlayB(0).Checked = True
            End If
            Timer1.Enabled = False
            PBMaster()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the scale limits, then draws every playback set whose button is not checked. The
    ''' checked set is drawn last, so its coloured lines from PBPen end up on top of the LightSalmon
    ''' ones.
    ''' </summary>
    Sub PBMaster()
        PBMinMax()
        Dim graph As Integer
        Dim i As Integer
        For i = 1 To TDPB_Files(0, 0)
            If radTDPlayB(i).Checked = True Then
                graph = i
            Else
                PBPoints(i)
            End If
        Next i
        ' When button 0 is the checked one, graph keeps its default of 0 and set 0 is drawn here.
        If radTDPlayB(graph).Checked = True Then PBPoints(graph)
    End Sub

    ''' <summary>
    ''' Computes the vertical limits for the temperature and energy views from all loaded playback
    ''' data, adds a margin, falls back to defaults when the result is unusable, updates the min/max
    ''' labels and sets TDrawJump and the drift range.
    ''' </summary>
    Sub PBMinMax()
        Dim TempDrift As Single
        Dim TempEnergy As Single
        Dim Max As Single = 43
        Dim Min As Single = 14187
        ' TempDrift is the energy margin and TempEnergy the default energy ceiling, both converted
        ' from the BTU constants 43 and 14187 by Btu_to_Other.
        TempDrift = Btu_to_Other(Max)
        TempEnergy = Btu_to_Other(Min)
        If TDEnergyMin <= 0 Or TDEnergyMax <= 0 Then
            TDEnergyMin = 0

            TDEnergyMax = TempEnergy
        Else
            ' Limits left by an earlier call still include the margin added at the end of this
            ' method. Removing it here keeps the margin from growing with every call.
            TDEnergyMin = TDEnergyMin + TempDrift
            TDEnergyMax = TDEnergyMax - TempDrift

        End If

        If TDrawMin <= 0 Or TDrawMax <= 0 Then
            TDrawMin = 30
            TDrawMax = 20
        Else
            ' Takes off the 0.1 padding that the previous call added below and above.
            TDrawMin = TDrawMin + 0.1
            TDrawMax = TDrawMax - 0.1
        End If

        Dim PBNum As Integer
        Dim Start As Integer
        Dim Last As Integer
        Dim pos As Integer
        Dim i As Integer

        For PBNum = 1 To TDPB_Files(0, 0)
            Start = TDPlayBack(PBNum, 0, 0)
            Last = TDPlayBack(PBNum, 0, 1)
            For pos = Start To Last
                ' Temperature columns are 0 and 2 to 9. Column 1 is skipped because PBPoints uses
                ' it as the drift trace. Zero readings are not allowed to lower the minimum.
                For i = 0 To 9
                    If i <> 1 Then
                        If TDrawMin > TDPlayBack(PBNum, pos, i) And TDPlayBack(PBNum, pos, i) <> 0 Then TDrawMin = TDPlayBack(PBNum, pos, i)
                        If TDrawMax < TDPlayBack(PBNum, pos, i) Then TDrawMax = TDPlayBack(PBNum, pos, i)
                    End If
                Next i
                ' Column 10 holds energy in BTU and is converted before comparing, so the limits
                ' are in the display unit.
                If TDEnergyMin > Btu_to_Other(TDPlayBack(PBNum, pos, 10)) Then TDEnergyMin = Btu_to_Other(TDPlayBack(PBNum, pos, 10))
                If TDEnergyMax < Btu_to_Other(TDPlayBack(PBNum, pos, 10)) Then TDEnergyMax = Btu_to_Other(TDPlayBack(PBNum, pos, 10))
            Next pos
        Next PBNum

        ' Pads the temperature range by 0.1 on each side. A scan that found 24.3 to 24.35 becomes
        ' 24.2 to 24.45.
        TDrawMin = TDrawMin - 0.1
        TDrawMax = TDrawMax + 0.1

        ' Three checks reset the range to 20 to 30: a negative minimum, an inverted or empty
        ' range, or a span under 0.2. Each later check also runs on the result of the earlier
        ' ones.
        If TDrawMin < 0 Then
            TDrawMin = 20
            TDrawMax = 30
        End If

        If TDrawMax <= TDrawMin Then
            TDrawMin = 20
            TDrawMax = 30
        End If

        If TDrawMax - TDrawMin < 0.2 Then
            TDrawMin = 20
            TDrawMax = 30
        End If

        TDEnergyMin = TDEnergyMin - TempDrift
        TDEnergyMax = TDEnergyMax + TempDrift

        ' A minimum more than one margin below zero falls back to 0 to TempEnergy. A smaller
        ' negative minimum is clamped to 0 just below.
        If TDEnergyMin < -(TempDrift) Then
            TDEnergyMin = 0
            TDEnergyMax = TempEnergy
        End If

        If TDEnergyMax <= TDEnergyMin Then
            TDEnergyMin = 0
            TDEnergyMax = TempEnergy
        End If

        If TDEnergyMin < 0 Then TDEnergyMin = 0


        ' The labels show the limits of the current view to two decimals. Period_CommaVal formats
        ' the number for display.
        Select Case TDrawWhat
            Case 1
                lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(CSng(DecimalFormat(TDrawMin, 2)))
                lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(CSng(DecimalFormat(TDrawMax, 2)))
            Case 2
                lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(CSng(DecimalFormat(TDriftMin, 2)))
                lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(CSng(DecimalFormat(TDriftMax, 2)))
            Case 3
                lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(CSng(DecimalFormat(TDEnergyMin, 2)))
                lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(CSng(DecimalFormat(TDEnergyMax, 2)))

        End Select

        ' TDrawJump is the horizontal step in pixels between samples, used by every x coordinate
        ' passed to PBPen.
        TDrawJump = 8

        ' The drift view always uses a fixed range of -0.2 to 0.2.
        TDriftMin = -0.2
        TDriftMax = 0.2

    End Sub

    ''' <summary>
    ''' Draws the live trace for the current view up to sample pos and appends one comma-separated
    ''' row to log file 16 on every call. The graph shows a window ending at x = 20 steps; samples
    ''' from 21 onward are drawn to the right of it.
    ''' </summary>
    Sub DrawPointAgain(ByVal pos As Integer)
        Dim Start As Integer
        Dim pos2 As Integer
        Dim grpTop As Integer = 324
        Dim grpWide As Integer = 560
        Dim point1 As Single
        Dim point2 As Single

        Select Case TDrawWhat
            Case 1
                ' TDrawCal is pixels per unit. Range 20 to 30 gives 312 / 10 = 31.2, so a value of
                ' 25 plots at y = 324 - 5 * 31.2 = 168. Equal limits would divide by zero, which
                ' PBMinMax's fallbacks prevent.
                TDrawCal = (grpTop - 12) / (TDrawMax - TDrawMin)
            Case 2
                TDrawCal = (grpTop - 12) / (TDriftMax - TDriftMin)
            Case 3
                TDrawCal = (grpTop - 12) / (TDEnergyMax - TDEnergyMin)
        End Select

        ' Every call writes a log row, including the redraws triggered by the view buttons.
        PrintLine(16, T0 & Comma_Sep() & TDrift(pos) & Comma_Sep() & T1 & Comma_Sep() & T2 & Comma_Sep() & T3 & Comma_Sep() & T4 & Comma_Sep() & T5 & Comma_Sep() & T6 & Comma_Sep() & T7 & Comma_Sep() & T8 & Comma_Sep() & T9 & Comma_Sep() & T10 & Comma_Sep() & T11 & Comma_Sep() & TCalibration_Num & Comma_Sep() & TAmbient_Temp)


        ' Before sample 21 the window starts at pos. After that it starts at TDrawFirePos, which
        ' DrawStatus latches. With TDrawFirePos at 0 the window loop below does nothing.
        If pos < 21 Then Start = pos Else Start = TDrawFirePos
        ' Window indices run from 21 - Start to 20. Worked example: pos 5 gives indices 16 to 20,
        ' so segment x values run from 120 to 160 with TDrawJump of 8.
        For pos2 = 21 - Start To 20
            ' The first index has no earlier sample, so both ends use the same value and PBPen
            ' draws a flat stub.
            If pos2 = 21 - Start Then
                Select Case TDrawWhat
                    Case 1
                        If chkTAve.Checked = True Then
                            point1 = grpTop - ((TDraw0(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw0(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)
                        End If
                        If chkTAll.Checked = True Then
                            point1 = grpTop - ((TDraw1(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw1(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 1, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw2(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw2(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 2, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw3(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw3(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 3, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw4(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw4(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 4, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw5(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw5(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 5, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw6(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw6(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 6, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw7(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw7(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 7, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw8(pos2) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw8(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 8, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)
                        End If
                    Case 2
                        point1 = grpTop - ((TDrift(pos2) - TDriftMin) * TDrawCal)
                        point2 = grpTop - ((TDrift(pos2) - TDriftMin) * TDrawCal)
                        PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)
                    Case 3
                        point1 = grpTop - ((TDraw9(pos2) - TDEnergyMin) * TDrawCal)
                        point2 = grpTop - ((TDraw9(pos2) - TDEnergyMin) * TDrawCal)
                        ' Energy points below y = 321 are pinned to 322 so a value at or under the
                        ' minimum still shows above the frame's bottom edge. Only the lower edge
                        ' is clamped.
                        If point1 > grpTop - 3 Then point1 = grpTop - 2
                        If point2 > grpTop - 3 Then point2 = grpTop - 2

                        PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                End Select
            End If
            ' Later indices draw a segment from the previous sample to this one.
            If pos2 > 21 - Start Then
                Select Case TDrawWhat
                    Case 1
                        If chkTAve.Checked = True Then
                            point1 = grpTop - ((TDraw0(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw0(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)
                            ' In the average view the readout shows the change between the last
                            ' two average samples, to five decimals.
                            lblTSV(10).Text = Period_CommaVal(CSng(DecimalFormat(TDraw0(pos2) - TDraw0(pos2 - 1), 5)))
                        End If

                        If chkTAll.Checked = True Then
                            point1 = grpTop - ((TDraw1(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw1(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 1, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw2(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw2(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 2, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw3(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw3(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 3, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw4(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw4(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 4, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw5(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw5(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 5, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw6(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw6(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 6, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw7(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw7(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 7, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw8(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw8(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 8, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                        End If
                    Case 2
                        point1 = grpTop - ((TDrift(pos2 - 1) - TDriftMin) * TDrawCal)
                        point2 = grpTop - ((TDrift(pos2) - TDriftMin) * TDrawCal)
                        PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)
                        ' In the drift view the readout shows the drift value itself rather than a
                        ' difference.
                        lblTSV(10).Text = Period_CommaVal(CSng(DecimalFormat(TDrift(pos2), 5)))
                    Case 3
                        point1 = grpTop - ((TDraw9(pos2 - 1) - TDEnergyMin) * TDrawCal)
                        point2 = grpTop - ((TDraw9(pos2) - TDEnergyMin) * TDrawCal)
                        If point1 > grpTop - 3 Then point1 = grpTop - 2
                        If point2 > grpTop - 3 Then point2 = grpTop - 2

                        PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                End Select
            End If
        Next pos2

        ' Samples from 21 up to pos are drawn as segments continuing past x = 160.
        If pos >= 21 Then
            For pos2 = 21 To pos
                ' The drift label is made visible only on the last segment of this pass.
                If pos2 = pos Then lblTDrift.Visible = True
                Select Case TDrawWhat
                    Case 1
                        If chkTAve.Checked = True Then
                            point1 = grpTop - ((TDraw0(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw0(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)
                            lblTSV(10).Text = Period_CommaVal(CSng(DecimalFormat(TDraw0(pos2) - TDraw0(pos2 - 1), 5)))
                        End If

                        If chkTAll.Checked = True Then
                            point1 = grpTop - ((TDraw1(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw1(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 1, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw2(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw2(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 2, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw3(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw3(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 3, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw4(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw4(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 4, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw5(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw5(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 5, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw6(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw6(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 6, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw7(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw7(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 7, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                            point1 = grpTop - ((TDraw8(pos2 - 1) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDraw8(pos2) - TDrawMin) * TDrawCal)
                            PBPen(0, 8, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                        End If
                    Case 2
                        point1 = grpTop - ((TDrift(pos2 - 1) - TDriftMin) * TDrawCal)
                        point2 = grpTop - ((TDrift(pos2) - TDriftMin) * TDrawCal)
                        PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)
                        lblTSV(10).Text = Period_CommaVal(CSng(DecimalFormat(TDrift(pos2), 5)))
                    Case 3
                        point1 = grpTop - ((TDraw9(pos2 - 1) - TDEnergyMin) * TDrawCal)
                        point2 = grpTop - ((TDraw9(pos2) - TDEnergyMin) * TDrawCal)
                        If point1 > grpTop - 3 Then point1 = grpTop - 2
                        If point2 > grpTop - 3 Then point2 = grpTop - 2

                        PBPen(0, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                End Select
            Next pos2
        End If
    End Sub

    ''' <summary>
    ''' Draws one playback set from TDPlayBack over its stored sample range, using the same scaling
    ''' as DrawPointAgain. Pen colours follow whether this set's playback button is checked, as
    ''' decided in PBPen.
    ''' </summary>
    Sub PBPoints(ByVal PBNum As Integer)
        Dim Start As Integer
        Dim pos2 As Integer
        Dim grpTop As Integer = 324
        Dim grpWide As Integer = 560
        Dim point1 As Single
        Dim point2 As Single
        Dim ii As Integer


        Select Case TDrawWhat
            Case 1
                TDrawCal = (grpTop - 12) / (TDrawMax - TDrawMin)
            Case 2
                TDrawCal = (grpTop - 12) / (TDriftMax - TDriftMin)
            Case 3
                TDrawCal = (grpTop - 12) / (TDEnergyMax - TDEnergyMin)
        End Select
        ' Writes a line to file number 11, not to the graph log on 16.
        PrintLine(11, "Redrawing the Graph")

        Start = TDPlayBack(PBNum, 0, 0)
        Dim last As Integer = TDPlayBack(PBNum, 0, 1)

        For pos2 = Start To last
            Select Case TDrawWhat
                Case 1

                    If chkTAve.Checked = True Then


                        ' The first sample of the range has no predecessor, so it draws a flat
                        ' stub, as the window start does in DrawPointAgain.
                        If pos2 = TDPlayBack(PBNum, 0, 0) Then
                            point1 = grpTop - ((TDPlayBack(PBNum, pos2, 0) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDPlayBack(PBNum, pos2, 0) - TDrawMin) * TDrawCal)
                        Else
                            point1 = grpTop - ((TDPlayBack(PBNum, pos2 - 1, 0) - TDrawMin) * TDrawCal)
                            point2 = grpTop - ((TDPlayBack(PBNum, pos2, 0) - TDrawMin) * TDrawCal)
                        End If
                        PBPen(PBNum, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                    End If

                    If chkTAll.Checked = True Then
                        ' Columns 2 to 9 map to pens 1 to 8 through ii - 1. Column 0 is the
                        ' average on pen 0.
                        For ii = 2 To 9
                            If pos2 = TDPlayBack(PBNum, 0, 0) Then
                                point1 = grpTop - ((TDPlayBack(PBNum, pos2, ii) - TDrawMin) * TDrawCal)
                                point2 = grpTop - ((TDPlayBack(PBNum, pos2, ii) - TDrawMin) * TDrawCal)
                            Else
                                point1 = grpTop - ((TDPlayBack(PBNum, pos2 - 1, ii) - TDrawMin) * TDrawCal)
                                point2 = grpTop - ((TDPlayBack(PBNum, pos2, ii) - TDrawMin) * TDrawCal)
                            End If

                            PBPen(PBNum, ii - 1, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                        Next ii

                    End If


                Case 2
                    ' The drift view reads column 1 and scales it against the fixed drift range.
                    If pos2 = TDPlayBack(PBNum, 0, 0) Then
                        point1 = grpTop - ((TDPlayBack(PBNum, pos2, 1) - TDriftMin) * TDrawCal)
                        point2 = grpTop - ((TDPlayBack(PBNum, pos2, 1) - TDriftMin) * TDrawCal)
                    Else
                        point1 = grpTop - ((TDPlayBack(PBNum, pos2 - 1, 1) - TDriftMin) * TDrawCal)
                        point2 = grpTop - ((TDPlayBack(PBNum, pos2, 1) - TDriftMin) * TDrawCal)
                    End If
                    PBPen(PBNum, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

                Case 3
                    If pos2 = TDPlayBack(PBNum, 0, 0) Then
                        ' Energy is stored in BTU in column 10 and converted before scaling,
                        ' matching the conversion in PBMinMax.
                        point1 = grpTop - ((Btu_to_Other(TDPlayBack(PBNum, pos2, 10)) - TDEnergyMin) * TDrawCal)
                        point2 = grpTop - ((Btu_to_Other(TDPlayBack(PBNum, pos2, 10)) - TDEnergyMin) * TDrawCal)
                    Else
                        point1 = grpTop - ((Btu_to_Other(TDPlayBack(PBNum, pos2 - 1, 10)) - TDEnergyMin) * TDrawCal)
                        point2 = grpTop - ((Btu_to_Other(TDPlayBack(PBNum, pos2, 10)) - TDEnergyMin) * TDrawCal)
                    End If
                    If point1 > grpTop - 3 Then point1 = grpTop - 2
                    If point2 > grpTop - 3 Then point2 = grpTop - 2

                    PBPen(PBNum, 0, (pos2 - 1) * TDrawJump, point1, pos2 * TDrawJump, point2)

            End Select

        Next pos2
    End Sub

    ''' <summary>
    ''' Draws one line segment on GDrawFrame. When playback button PBGraph is checked, each pen
    ''' number 0 to 8 has its own colour; pen 0 is red and 2 pixels wide. Otherwise every line is
    ''' LightSalmon, 2 pixels for pen 0 and 1 for the others. Live drawing passes PBGraph 0.
    ''' </summary>
    Sub PBPen(ByVal PBGraph As Integer, ByVal PenNum As Integer, ByVal Pos1 As Single, ByVal Val1 As Single, ByVal Pos2 As Single, ByVal Val2 As Single)
        ' A fresh Graphics object is made on each call and disposed at the end, so nothing is kept
        ' between segments.
        Dim g As Graphics = GDrawFrame.CreateGraphics

        If radTDPlayB(PBGraph).Checked = True Then

            ' With the button checked, a pen number outside 0 to 8 matches no case and draws
            ' nothing.
            Select Case PenNum
                Case 0 ' <<====Average Graph
                    Dim myPen As New Pen(System.Drawing.Color.Red, 2)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 1
                    Dim myPen As New Pen(System.Drawing.Color.Plum, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 2
                    Dim myPen As New Pen(System.Drawing.Color.RoyalBlue, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 3
                    Dim myPen As New Pen(System.Drawing.Color.BlueViolet, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 4
                    Dim myPen As New Pen(System.Drawing.Color.Black, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 5
                    Dim myPen As New Pen(System.Drawing.Color.Chocolate, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 6
                    Dim myPen As New Pen(System.Drawing.Color.DarkGreen, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 7
                    Dim myPen As New Pen(System.Drawing.Color.Orange, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
                Case 8
                    Dim myPen As New Pen(System.Drawing.Color.Olive, 1)
                    g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)
                    myPen.Dispose()
            End Select


        Else

            If PenNum = 0 Then ' <<=====Average Graph
                Dim myPen As New Pen(System.Drawing.Color.LightSalmon, 2)
                g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)

                myPen.Dispose()
            Else
                Dim myPen As New Pen(System.Drawing.Color.LightSalmon, 1)
                g.DrawLine(myPen, Pos1, Val1, Pos2, Val2)

                myPen.Dispose()
            End If


        End If
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Reads the instrument's status bits and keeps the highest set bit from 1 to 32 in
    ''' TDrawStatus. Status 5 (bits 1 and 4) gives 4. With no bit set, TDrawStatus keeps its
    ''' previous value.
    ''' </summary>
    Sub DrawStatus()
        Dim Status As Integer
        Status = WhoisOnline(DestID, 4)
        If (Status And 0) Then TDrawStatus = 0
        If (Status And 1) Then TDrawStatus = 1
        If (Status And 2) Then TDrawStatus = 2
        If (Status And 4) Then TDrawStatus = 4
        If (Status And 8) Then TDrawStatus = 8
        If (Status And 16) Then TDrawStatus = 16
        If (Status And 32) Then TDrawStatus = 32

        ' Below status 4 the latched position is cleared, so the next time status 4 or higher
        ' appears it latches again.
        If TDrawStatus < 4 Then TDrawFirePos = 0
        If TDrawStatus >= 4 Then

            ' Latches the current sample index once, on the first call at status 4 or higher.
            ' "Fired" is logged on every such call, not just the first.
            If TDrawFirePos = 0 Then TDrawFirePos = CInt(TDrawPos / TDrawJump)
            PrintLine(16, "Fired")
        End If
    End Sub

    ''' <summary>
    ''' Resets the live graph to an empty temperature view and clears the playback state. Nothing
    ''' happens while BusyCleared is 1. Log file 16 stays open and keeps receiving rows.
    ''' </summary>
    Private Sub btnSelect5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSelG5.Click
        If BusyCleared = 1 Then Exit Sub
        TDrawPos = 0
        TDrawWhat = 1
        GDrawFrame.Text = TempFields(17)
        GDrawFrame.CreateGraphics.Clear(System.Drawing.Color.White)
        GDrawFrame.Refresh()

        Dim i As Integer
        For i = 0 To 4
            radTDPlayB(i).Visible = False
        Next i
        ' A file count of 0 makes the loops in PBMaster and PBMinMax draw and scan no playback
        ' sets.
        TDPB_Files(0, 0) = 0
        BusySaving = 0
        TDrawComplete = False

    End Sub

    ''' <summary>
    ''' Shared help handler for the form and its controls. The sender's Tag becomes the anchor in
    ''' the help contents page.
    ''' </summary>
    Private Sub FormGraphMan_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested, lblTMaxi.HelpRequested, lblTMini.HelpRequested, chkShowJustAve.HelpRequested, chkShowAll8.HelpRequested, lblShowDrift.HelpRequested, lblTime1.HelpRequested, lblTime2.HelpRequested, lblTime3.HelpRequested, lblTime4.HelpRequested, lblTime5.HelpRequested, lblTime6.HelpRequested, lblTime7.HelpRequested, lblTime8.HelpRequested, lblTimeL1.HelpRequested, lblTimeL2.HelpRequested, lblTimeL3.HelpRequested, lblTimeL4.HelpRequested, lblTimeL5.HelpRequested, lblTimeL6.HelpRequested, lblTimeL7.HelpRequested, lblTimeL8.HelpRequested, radTPlayB1.HelpRequested, panPlayBack.HelpRequested, radTPlayB3.HelpRequested, radTPlayB4.HelpRequested, radTPlayB5.HelpRequested, radTPlayB2.HelpRequested, Panel2.HelpRequested, lblTDStatus.HelpRequested, lblTDStatlbl.HelpRequested, lblTSV9.HelpRequested, lblTSV7.HelpRequested, lblTSV5.HelpRequested, lblTSV8.HelpRequested, lblTSV6.HelpRequested, lblTSV10.HelpRequested, lblTSV11.HelpRequested, btnSelG3.HelpRequested, btnSelG1.HelpRequested, btnSelG2.HelpRequested, btnSelG4.HelpRequested, btnSelG5.HelpRequested, Frame1.HelpRequested, FrameDraw.HelpRequested, lblSelect1.HelpRequested, lblTS10.HelpRequested, lblTS6.HelpRequested, lblTS5.HelpRequested, lblTS8.HelpRequested, lblTSV1.HelpRequested, lblTSV2.HelpRequested, lblTSV3.HelpRequested, lblTSV4.HelpRequested, Panel1.HelpRequested, lblTS1.HelpRequested, lblTS2.HelpRequested, lblTS3.HelpRequested, lblTS4.HelpRequested, lblTS9.HelpRequested, lblTS7.HelpRequested, ComboSelect.HelpRequested

        Dim ctl As Control = sender
        ' Option Strict Off lets the Object Tag be assigned to HelpKey without an explicit
        ' conversion.
        HelpKey = ctl.Tag

        ' Opens the help page in Internet Explorer with the control's key after the #.
        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey)

        ' Marking the event handled stops the form's default help handling from also running.
        hlpevent.Handled = True

    End Sub

End Class
