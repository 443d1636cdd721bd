' Lays out and fills three tabs of the main form: the upload counters, a list of heap entries, and
' a calibration grid of ten readings by eight fields with statistics over the ticked readings. The
' Arrange_ routines build the control arrays and must run before the routines that fill them,
' since HeapList and Cali_Load_Screen index btnHeap, lblHeap and the Cali arrays created there.
' Cali_Load_Screen loads each grid row from CaliInfo and CaliCurve and clears every tick.
' CaliOption_Changed then counts the ticked CaliOpt flags into CaliOpt_Cnt and runs the four
' statistics, which share that count and each write one CaliAns label.
Imports System.DateTime

Imports System.Math
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.Win32


Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

	
    Sub Arrange_Upload_Screen()

		'*******************************************************************************************
		'   Name: Arrange_Upload_Screen
		'
		'   Description:  Draws the upload tab of the screen
		'*******************************************************************************************
		
		'Set up the number of files to be uploaded on first tab
		UplNum(1).Text = WhoisOnline(DestID, 3)
		' All five counters start at zero on every call, so the labels below always show 0 and
		' only the file count in UplNum(1) carries a value.
		cntRH = 0
		cntPA = 0
		cntEr = 0
		cntDRH = 0
		cntDPA = 0
		UplNum(2).Text = CStr(cntRH)
		UplNum(3).Text = CStr(cntPA)
		UplNum(4).Text = CStr(cntEr)
		DupNum(2).Text = CStr(cntDRH)
		DupNum(3).Text = CStr(cntDPA)
		DupNum(4).Text = CStr(0)
        ' The first two fresh buttons are replaced at once by the form's btnUpload and btnDisplay,
        ' so only UplBtn(3) keeps a new, unplaced button.
        UplBtn(1) = New System.Windows.Forms.Button
        UplBtn(2) = New System.Windows.Forms.Button
        UplBtn(3) = New System.Windows.Forms.Button
        UplBtn(1) = btnUpload
        UplBtn(2) = btnDisplay

        UplBtn(1).Text = UplFields(6)
        UplBtn(2).Text = UplFields(5)
		
	End Sub

    Sub HeapMakeColumns()
        'Makes the three column headings
        ListView1.Columns.Clear()
        ' The three columns match the three entries HeapList fills per row: status text, then
        ' HeapData columns 2 and 3.
        ListView1.Columns.Add("Status", 80 * 1, HorizontalAlignment.Left)
        ListView1.Columns.Add("SID", 110, HorizontalAlignment.Left)
        ListView1.Columns.Add("Mass", 90 * 1, HorizontalAlignment.Left)
		' Nothing is ticked in a freshly built list, so the delete button starts disabled.
		btnHeap(2).Enabled = False
		
	End Sub

    Sub HeapList()

        ' With Resume Next, a failing statement is skipped and the loop goes on with the next one,
        ' so one bad row does not stop the others from being listed.
        On Error GoTo OuttaHere


        ListView1.Items.Clear()

        ' Rows 1 to 46 are listed; row 0 is not an entry and only supplies the GID shown in
        ' lblHeap(1).
        For n As Short = 46 To 1 Step -1
            Dim UseE As String
            ' The list shows no ticks after a read, so no entry stays marked for deletion.
            HeapData(n, 0) = 0
            ' Only the codes "170" and "171" make a row visible; any other value, blank included,
            ' counts as Empty and adds no item.
            Select Case HeapData(n, 1)
                Case "170"
                    UseE = "New"
                Case "171"
                    UseE = "In Use"
                Case Else
                    UseE = "Empty"
            End Select

            'begin by loading the row items
            If UseE <> "Empty" Then
                LItems(n) = New System.Windows.Forms.ListViewItem(UseE) ' Insert the status
                LItems(n).Tag = n ' the HeapData row, as the sorted list does not keep row order
                LItems(n).SubItems.Add(HeapData(n, 2)) ' Insert the SID
                LItems(n).SubItems.Add(HeapData(n, 3)) ' Insert the mass
                'then add them to the Items property of the ListView control
                ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {LItems(n)})
            End If

            ' The label gets the same text on every pass, so it shows even when no row is listed.
            lblHeap(1).Text = "Present GID = " & HeapData(0, 1)
            lblHeap(1).Visible = True

        Next n
        'gets here when n=0
		
        btnHeap(2).Enabled = False

        Exit Sub
OuttaHere:
        Resume Next
    End Sub


    ''' <summary>
    ''' Counting always runs over all ten flags, so CaliOpt_Cnt is between 0 and 10 and is the
    ''' divisor every statistic below uses.
    ''' </summary>
    Sub CaliOption_Changed()
        '1. if no options are checked then nothing can be saved or generated
        '
        '2. if one option is checked then the single curve saving options are enabled
        'and the calculated data is shown

        '3. if more than one option is checked then the calculated data should be
        'shown

        CaliOpt_Cnt = 0
        For n As Short = 0 To 9
            If CaliOpt(n) = True Then
                CaliOpt_Cnt = CaliOpt_Cnt + 1
            End If
        Next

        '=0
        If CaliOpt_Cnt = 0 Then
            ' With nothing ticked the statistics are not run, which keeps their divisions by
            ' CaliOpt_Cnt from being reached with zero.
            For n As Short = 1 To 4
                CaliSaveOpt(n).Enabled = False
                CaliGen(n).Enabled = False
                CaliAns(n).Text = ""
            Next

            CaliSaveOpt(5).Enabled = False

            '=1
        ElseIf CaliOpt_Cnt = 1 Then
            CaliSaveOpt(1).Enabled = False
            CaliSaveOpt(2).Enabled = False
            CaliSaveOpt(3).Enabled = True
            CaliSaveOpt(4).Enabled = True
            CaliSaveOpt(5).Enabled = True
            ' A single reading turns on options 3 to 5 and defaults to 3; two or more turn on
            ' options 1 and 2 and default to 1.
            CaliSaveOpt(3).Checked = True

            CaliGen(1).Enabled = True
            CaliGen(2).Enabled = True
            CaliGen(3).Enabled = True
            CaliGen(4).Enabled = True

            ' The order matters: CaliSTDDeviation reads the average back from CaliAns(2), so
            ' CaliAverage must run before it.
            Call CaliDeviations()
            Call CaliAverage()
            Call CaliSTDDeviation()
            Call CaliMean()

        Else
            For n As Short = 1 To 4
                CaliSaveOpt(n).Enabled = True
                CaliGen(n).Enabled = True
            Next
            CaliSaveOpt(1).Checked = True
            CaliSaveOpt(1).Enabled = True
            CaliSaveOpt(2).Enabled = True
            CaliSaveOpt(3).Enabled = False
            CaliSaveOpt(4).Enabled = False
            CaliSaveOpt(5).Enabled = False

            Call CaliDeviations()
            Call CaliAverage()
            Call CaliSTDDeviation()
            Call CaliMean()
        End If
		
	End Sub

    ''' <summary>
    ''' Root mean square of the ticked readings. Example: readings 3 and 4 give (9 + 16) / 2 = 12.5,
    ''' and its square root, about 3.536, goes to CaliAns(4).
    ''' </summary>
    Sub CaliMean()
        Dim Cali_Mean As Double

        For n As Short = 0 To 9
            'Sum of the values squared
            If CaliOpt(n) Then Cali_Mean = Cali_Mean + Comma_PeriodVal(CaliData(n).Text) ^ 2
        Next
        Cali_Mean = Cali_Mean / CaliOpt_Cnt
        CaliAns(4).Text = CStr(Sqrt(Cali_Mean))
    End Sub

    ''' <summary>
    ''' Sample standard deviation with n - 1 in the divisor. Row 10 of CaliDevi holds the totals:
    ''' column 1 the sum of deviations, column 2 the sum of their squares.
    ''' </summary>
    Sub CaliSTDDeviation()
        'standard deviation squared = variance

        CaliDevi(10, 1) = 0
        CaliDevi(10, 2) = 0
        For n As Short = 0 To 9
            If CaliOpt(n) Then
                ' The average is taken from the text of CaliAns(2), not recomputed, so it must
                ' already hold the current result of CaliAverage.
                CaliDevi(n, 1) = Comma_PeriodVal(CaliData(n).Text) - Val(CaliAns(2).Text) 'Difference from Average
                CaliDevi(10, 1) = CaliDevi(10, 1) + CaliDevi(n, 1) 'Σ Dev
                CaliDevi(n, 2) = CaliDevi(n, 1) ^ 2 'Deviation squared
                CaliDevi(10, 2) = CaliDevi(10, 2) + CaliDevi(n, 2) 'Σ Dev^2
            End If
        Next

        ' In exact arithmetic the deviations sum to zero, so this term only takes up the rounding
        ' left by reading the average back from text. Example: readings 2, 4 and 6 with average 4
        ' give deviations -2, 0 and 2, a squared sum of 8, and 8 / 2 = 4, so CaliAns(3) shows 2.
        CaliDevi(10, 1) = CaliDevi(10, 1) ^ 2 / CaliOpt_Cnt ' ((Σ Dev)^2)/n
        Dim Cali_StndDev As Double
        Cali_StndDev = (CaliDevi(10, 2) - CaliDevi(10, 1)) / (CaliOpt_Cnt - 1) '(n-1)^-1 * (Σ (Dev)^2 - (Σ Dev)^2/n)
        CaliAns(3).Text = CStr(Sqrt(Cali_StndDev))

    End Sub

    ''' <summary>
    ''' Arithmetic mean of the ticked readings, written to CaliAns(2) where CaliSTDDeviation picks
    ''' it up.
    ''' </summary>
    Sub CaliAverage()
        'Averages the selected values
        Dim Cali_Average As Double
        For n As Short = 0 To 9
            If CaliOpt(n) Then Cali_Average = Cali_Average + Comma_PeriodVal(CaliData(n).Text)
        Next
        CaliAns(2).Text = CStr(Cali_Average / CaliOpt_Cnt)
    End Sub

    ''' <summary>
    ''' Range of the ticked readings, max minus min. Example: readings 5, 2 and 8 give low 2 and
    ''' high 8, so CaliAns(1) shows 6; with nothing ticked both bounds stay 0 and it shows 0.
    ''' </summary>
    Sub CaliDeviations()

        'Computes the difference between the Min and The Max

        Dim Cali_Low, Cali_High As Double
        Dim Cali_Seeded As Boolean
        For n As Short = 0 To 9
            If CaliOpt(n) Then
                Dim Reading As Double = Comma_PeriodVal(CaliData(n).Text)
                ' Both bounds are seeded from the first ticked reading. After that they only move
                ' outward.
                If Not Cali_Seeded Or Cali_Low > Reading Then Cali_Low = Reading
                If Not Cali_Seeded Or Cali_High < Reading Then Cali_High = Reading
                Cali_Seeded = True
            End If
        Next
        CaliAns(1).Text = CStr(Cali_High - Cali_Low)

    End Sub

    Sub Cali_Load_Screen()
        ' The flag stays True for the whole rebuild and is set back to False only at the end of
        ' this routine.
        BuildInProgress = True
		
        'Blanks out Calibration Screen
        For n As Short = 0 To 9
            CaliStat(n).Text = ""
            CaliCN(n).Text = ""
            CaliDate(n).Text = ""
            CaliTime(n).Text = ""
            CaliSID(n).Text = ""
            CaliCV(n).Text = ""
            CaliFactor(n).Text = ""
            CaliData(n).Text = ""
            CaliChk(n).Enabled = True
            CaliStat(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliCN(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliDate(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliTime(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliSID(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliCV(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliFactor(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliData(n).BackColor = System.Drawing.SystemColors.HighlightText
        Next n
		
        ' CaliBloc holds one panel per cell, 10 rows by 8 fields, at indexes 1 to 80.
        For n As Short = 1 To 80
            CaliBloc(n).BackColor = System.Drawing.SystemColors.HighlightText
        Next n
		
        'Grays out the entire row when the cell is empty

        Dim Row As Integer
        For n As Short = 0 To 9
            ' The low four bits of CaliInfo(n, 1) tell whether the row is filled: 10 to 15 grey
            ' the row out and lock its tick box, 0 to 9 fill it in.
            If Val(CaliInfo(n, 1) And &HF&) > 9 Then
                For x As Short = 1 To 8
                    ' The panel for row n and field x is n + 1 + (x - 1) * 10. Example: row 2,
                    ' field 3 gives 2 + 1 + 20 = 23.
                    CaliBloc(n + 1 + (x - 1) * 10).BackColor = System.Drawing.SystemColors.ControlLight
                Next x

                CaliChk(n).Enabled = False
                CaliStat(n).BackColor = System.Drawing.SystemColors.ControlLight
                CaliCN(n).BackColor = System.Drawing.SystemColors.ControlLight
                CaliDate(n).BackColor = System.Drawing.SystemColors.ControlLight
                CaliTime(n).BackColor = System.Drawing.SystemColors.ControlLight
                CaliSID(n).BackColor = System.Drawing.SystemColors.ControlLight
                CaliCV(n).BackColor = System.Drawing.SystemColors.ControlLight
                CaliFactor(n).BackColor = System.Drawing.SystemColors.ControlLight
                CaliData(n).BackColor = System.Drawing.SystemColors.ControlLight
            End If

            If Val(CaliInfo(n, 1) And &HF&) < 10 Then
                ' The high bits pick the status text. Example: a value of 35 has low bits 3, so
                ' the row is shown, and Fix(35 / 16) = 2 selects CaliFields(21); a Row above 5
                ' leaves the status blank from the clearing above.
                Row = Fix(CaliInfo(n, 1) / 16)
                If Row = 0 Then CaliStat(n).Text = CaliFields(19) 'ReUsE
                If Row = 1 Then CaliStat(n).Text = CaliFields(20) 'Edited
                If Row = 2 Then CaliStat(n).Text = CaliFields(21) 'Selected
                If Row = 3 Then CaliStat(n).Text = CaliFields(24) 'Red
                If Row = 4 Then CaliStat(n).Text = CaliFields(25) 'Yello
                If Row = 5 Then CaliStat(n).Text = CaliFields(26) 'Greed
				
                CaliCN(n).Text = CaliInfo(n, 2)
                CaliDate(n).Text = CaliInfo(n, 3)
                CaliTime(n).Text = CaliInfo(n, 4)
                CaliSID(n).Text = CaliInfo(n, 5)
                CaliCV(n).Text = CaliInfo(n, 6)
                CaliFactor(n).Text = CaliInfo(n, 7)
                ' The reading shown is the curve value at the position of the Trackminutes
                ' control, so moving it changes which CaliCurve column fills the grid.
                CaliData(n).Text = CaliCurve(n, Trackminutes.Value)
            End If
        Next n

        ' All ticks are cleared and the count reset, so after a reload no statistic is shown until
        ' CaliOption_Changed runs again.
        CaliOpt_Cnt = 0
        For n As Short = 0 To 9
            CaliOpt(n) = False
            CaliChk(n).Checked = False
            CaliSaveTo(n).Checked = False
        Next n


        For n As Short = 1 To 4
            CaliSaveOpt(n).Enabled = False
            CaliGen(n).Enabled = False
            CaliSaveOpt(n).Checked = False
        Next
        CaliSaveOpt(5).Enabled = False
        CaliSaveOpt(5).Checked = False


        ' Loading data is what makes CaliBtn(3) usable; Arrange_Cali_Screen leaves it disabled.
        CaliBtn(3).Enabled = True

        BuildInProgress = False
		
	End Sub

    ''' <summary>
    ''' Creates every calibration control before anything is positioned or labelled;
    ''' Cali_Load_Screen relies on these arrays being filled.
    ''' </summary>
    Sub Arrange_Cali_Screen()
        For n As Short = 0 To 9
            CaliStat(n) = New System.Windows.Forms.Label
            CaliCN(n) = New System.Windows.Forms.Label
            CaliDate(n) = New System.Windows.Forms.Label
            CaliTime(n) = New System.Windows.Forms.Label
            CaliSID(n) = New System.Windows.Forms.Label
            CaliCV(n) = New System.Windows.Forms.Label
            CaliFactor(n) = New System.Windows.Forms.Label
            CaliData(n) = New System.Windows.Forms.Label
            CaliChk(n) = New System.Windows.Forms.CheckBox
            CaliHead(n) = New System.Windows.Forms.Label
            CaliGen(n) = New System.Windows.Forms.Label
            CaliSaveTo(n) = New System.Windows.Forms.RadioButton
        Next n

        For n As Short = 1 To 6
            CaliBtn(n) = New System.Windows.Forms.Button
            CaliSaveOpt(n) = New System.Windows.Forms.RadioButton
            CaliAns(n) = New System.Windows.Forms.Label
        Next n

        CaliSave = New System.Windows.Forms.GroupBox
        CaliFiddle = New System.Windows.Forms.TextBox

        For x As Short = 1 To 80
            CaliBloc(x) = New System.Windows.Forms.Panel
        Next x

        Call Assign_Cali_Objects()

        Dim Cali_Column, Cali_Row As Short
        Dim Cali_Column_Spacing As Integer
        ' Cali_Column walks the ten screen rows and sets the y position; Cali_Row walks the eight
        ' fields and sets the x position. Example: Cali_Column 3 and Cali_Row 5 place panel 3 + 40
        ' = 43 at x 280, y 144.
        For Cali_Column = 1 To 10
            For Cali_Row = 1 To 8
                Select Case Cali_Row
                    Case Is = 1
                        Cali_Column_Spacing = 56
                        'Couple of Lines to remove uglies from the edit form
                        CaliStat(Cali_Column - 1).Text = ""
                        ' The tick box sits 4 pixels below its row's panels, at 84 + 32 per row.
                        CaliChk(Cali_Column - 1).Location = New System.Drawing.Point(16, ((Cali_Column - 1) * 32) + 84)
                        CaliStat(Cali_Column - 1).Tag = "Calibration_Curves_"
                        CaliChk(Cali_Column - 1).Tag = "Calibration_Curves_"
                    Case Is = 2
                        Cali_Column_Spacing = 104
                        CaliCN(Cali_Column - 1).Text = ""
                        CaliCN(Cali_Column - 1).Tag = "Calibration_Curves_"
                    Case Is = 3
                        Cali_Column_Spacing = 152
                        CaliDate(Cali_Column - 1).Text = ""
                        CaliDate(Cali_Column - 1).Tag = "Calibration_Curves_"
                    Case Is = 4
                        Cali_Column_Spacing = 224
                        CaliTime(Cali_Column - 1).Text = ""
                        CaliTime(Cali_Column - 1).Tag = "Calibration_Curves_"
                    Case Is = 5
                        Cali_Column_Spacing = 280
                        CaliSID(Cali_Column - 1).Text = ""
                        CaliSID(Cali_Column - 1).Tag = "Calibration_Curves_"
                    Case Is = 6
                        Cali_Column_Spacing = 352
                        CaliCV(Cali_Column - 1).Text = ""
                        CaliCV(Cali_Column - 1).Tag = "Calibration_Curves_"
                    Case Is = 7
                        Cali_Column_Spacing = 408
                        CaliFactor(Cali_Column - 1).Text = ""
                        CaliFactor(Cali_Column - 1).Tag = "Calibration_Curves_"
                    Case Is = 8
                        Cali_Column_Spacing = 492
                        CaliData(Cali_Column - 1).Text = ""
                        CaliData(Cali_Column - 1).Tag = "Calibration_Curves_"
                End Select
                CaliBloc(Cali_Column + ((Cali_Row - 1) * 10)).Location = New System.Drawing.Point(Cali_Column_Spacing, ((Cali_Column - 1) * 32) + 80)
                CaliBloc(Cali_Column + ((Cali_Row - 1) * 10)).Tag = "Calibration_Curves_"
            Next Cali_Row
        Next Cali_Column


        For n As Short = 0 To 9
            CaliStat(n).Text = ""
            CaliCN(n).Text = ""
            CaliDate(n).Text = ""
            CaliTime(n).Text = ""
            CaliSID(n).Text = ""
            CaliCV(n).Text = ""
            CaliFactor(n).Text = ""
            CaliData(n).Text = ""
            CaliChk(n).Enabled = True
            CaliStat(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliCN(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliDate(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliTime(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliSID(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliCV(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliFactor(n).BackColor = System.Drawing.SystemColors.HighlightText
            CaliData(n).BackColor = System.Drawing.SystemColors.HighlightText
        Next n
		
        For n As Short = 1 To 80
            CaliBloc(n).BackColor = System.Drawing.SystemColors.HighlightText
        Next n

        'To revise the specifics of the screen lay out
        CaliHead(1).Text = CaliFields(1)
        CaliHead(2).Text = CaliFields(2)
        CaliHead(3).Text = CaliFields(3)
        CaliHead(4).Text = CaliFields(4)
        CaliHead(5).Text = CaliFields(5)
        CaliHead(6).Text = CaliFields(6)
        CaliHead(7).Text = CaliFields(7)
        ' The heading carries the time in minutes as Trackminutes.Value divided by 10. Example: a
        ' value of 25 shows 2.5min.
        CaliHead(8).Text = CaliFields(8) & " " & CStr(Trackminutes.Value / 10) & "min"

        CaliBtn(1).Text = CaliFields(9)
        CaliBtn(2).Text = CaliFields(10)
        ' Buttons 2 and 3 start disabled; only Cali_Load_Screen enables button 3.
        CaliBtn(2).Enabled = False
        CaliBtn(3).Text = CaliFields(29)
        CaliBtn(3).Enabled = False

        CaliBtn(1).Tag = "Calibration_Curves_"
        CaliBtn(2).Tag = "Calibration_Curves_"
        CaliBtn(3).Tag = "Calibration_Curves_"

        CaliSaveOpt(1).Text = CaliFields(13)
        CaliSaveOpt(2).Text = CaliFields(11)
        CaliSaveOpt(3).Text = CaliFields(15)
        CaliSaveOpt(4).Text = CaliFields(16)
        CaliSaveOpt(5).Text = CaliFields(28)

        CaliSaveOpt(1).Tag = "Calibration_Curves_"
        CaliSaveOpt(2).Tag = "Calibration_Curves_"
        CaliSaveOpt(3).Tag = "Calibration_Curves_"
        CaliSaveOpt(4).Tag = "Calibration_Curves_"
        CaliSaveOpt(5).Tag = "Calibration_Curves_"

        CaliGen(1).Text = CaliFields(12)
        CaliGen(2).Text = CaliFields(13)
        CaliGen(3).Text = CaliFields(14)
        CaliGen(4).Text = CaliFields(11)
        CaliGen(5).Text = CaliFields(18)
        CaliGen(6).Text = CaliFields(22)
        CaliGen(7).Text = CaliFields(23)
        CaliGen(8).Text = CaliFields(27)
        ' CaliGen(8) and CaliFiddle are created and labelled but start hidden.
        CaliGen(8).Visible = False
        CaliFiddle.Visible = False

        CaliAns(1).Text = ""
        CaliAns(2).Text = ""
        CaliAns(3).Text = ""
        CaliAns(4).Text = ""

        CaliSave.Text = CaliFields(17) 'Saving Options

        For n As Short = 0 To 9
            CaliChk(n).Checked = False
            CaliSaveTo(n).Checked = False
        Next n


        ' The save options and generate labels start disabled to match the no-tick state that
        ' CaliOption_Changed handles.
        For n As Short = 1 To 4
            CaliSaveOpt(n).Enabled = False
            CaliGen(n).Enabled = False
            CaliAns(n).Text = ""
        Next
		
	End Sub

    Sub Arrange_Heap_Screen()
        For n As Short = 1 To 5
            btnHeap(n) = New System.Windows.Forms.Button

        Next n

        ' The fresh buttons at 1 and 2 are replaced by the form's btnHeapUpload and btnHeapDelete;
        ' 3 to 5 stay new and unplaced.
        btnHeap(1) = btnHeapUpload
        btnHeap(1).Text = HeapFields(1)
        ' Width grows with the caption: 6 pixels per character plus 35. Example: a 6-character
        ' caption gives a 71-pixel button.
        btnHeap(1).Size = New System.Drawing.Size((Len(btnHeap(1).Text) * 6) + 35, 24)

        btnHeap(2) = btnHeapDelete
        btnHeap(2).Text = HeapFields(2)
        btnHeap(2).Size = New System.Drawing.Size((Len(btnHeap(2).Text) * 6) + 35, 24)
        btnHeap(2).Enabled = False


        For n As Short = 1 To 5
            lblHeap(n) = New System.Windows.Forms.Label
        Next
        lblHeap(1).Visible = False
        lblHeap(1).Text = ""
        HeapMakeColumns()
        ListView1.View = View.Details
        ListView1.LabelEdit = False
        ListView1.AllowColumnReorder = True
        ' Check boxes are what the delete button is meant to act on, and HeapMakeColumns and
        ' HeapList both leave it disabled until something changes that.
        ListView1.CheckBoxes = True
        ListView1.FullRowSelect = True
        ListView1.GridLines = True

        ' Sorting is why each item keeps its HeapData row in its Tag: positions in the list no
        ' longer match row numbers.
        ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
		
	End Sub
End Class
