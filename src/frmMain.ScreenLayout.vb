' Binds the form's own frames, buttons, labels, text boxes, radio buttons and picture boxes into
' numbered slots of the shared arrays in C2General_old, so other code can reach them by index
' instead of by field name. In the same pass it copies caption strings from C2General_old's text
' tables onto those controls, sizes and lays out the top row of screen buttons from their caption
' lengths, and writes a screen key string into each control's Tag. Everything is copied at call
' time, so the text tables and CFG.Display must already hold their values and the form's control
' fields must already exist.
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs top to bottom; the only choices are the button-row Select Case and the display-unit
	''' radio choice. Each block first fills array slots with fresh controls, then overwrites the
	''' slots that have form counterparts, and only then sets Text and Tag through the array, so
	''' those writes land on the form's controls. Calling it again rebinds the same controls, resets
	''' every caption and blanks the View Vessel text boxes.
	''' </summary>
	Public Sub Arrange_Screen()
        ' Shared counter for every For loop below; each loop sets it afresh from its own start
        ' value.
        Dim A As Integer

        ' Puts a new GroupBox in slots 1 to 9 so no slot is Nothing. Slots 1 to 7 are replaced
        ' just below; slots 8 and 9 keep these boxes, which this method never adds to any
        ' container.
        For A = 1 To 9
            C2General_old.FrameMain(A) = New System.Windows.Forms.GroupBox
        Next A

        ' Slot n holds Frame_M(n-1): the array counts from 1 while the frame fields count from 0,
        ' so FrameMain(1) is Frame_M0 and FrameMain(7) is Frame_M6.
        C2General_old.FrameMain(1) = Frame_M0
        C2General_old.FrameMain(2) = Frame_M1
        C2General_old.FrameMain(3) = Frame_M2
        C2General_old.FrameMain(4) = Frame_M3
        C2General_old.FrameMain(5) = Frame_M4
        C2General_old.FrameMain(6) = Frame_M5
        C2General_old.FrameMain(7) = Frame_M6

        ' Frames 1 to 6 share one origin and one size, so they stack exactly on top of each other;
        ' which one is seen depends only on their Visible flags. The screen buttons run from y=8
        ' to y=32 (height 24), leaving an 8-pixel gap above these frames at y=40.
        C2General_old.FrameMain(1).Location = New Point(104, 40)
        C2General_old.FrameMain(2).Location = New Point(104, 40)
        C2General_old.FrameMain(3).Location = New Point(104, 40)
        C2General_old.FrameMain(4).Location = New Point(104, 40)
        C2General_old.FrameMain(5).Location = New Point(104, 40)
        C2General_old.FrameMain(6).Location = New Point(104, 40)
        ' Frame 7 starts 32 pixels higher, level with the button row, and is 32 pixels taller, so
        ' its bottom edge matches the others: 40 + 504 = 544 and 8 + 536 = 544. It therefore
        ' occupies the strip where the screen buttons sit.
        C2General_old.FrameMain(7).Location = New Point(104, 8)

        C2General_old.FrameMain(1).Size = New Size(656, 504)
        C2General_old.FrameMain(2).Size = New Size(656, 504)
        C2General_old.FrameMain(3).Size = New Size(656, 504)
        C2General_old.FrameMain(4).Size = New Size(656, 504)
        C2General_old.FrameMain(5).Size = New Size(656, 504)
        C2General_old.FrameMain(6).Size = New Size(656, 504)
        C2General_old.FrameMain(7).Size = New Size(656, 536)

        ' Only frame 1 is made visible here; frames 2 to 7 keep whatever Visible value they
        ' already had. Setting Text to an empty string removes the group box caption.
        C2General_old.FrameMain(1).Visible = True
        C2General_old.FrameMain(1).Text = ""


        ' Same pattern as the frames: seven new buttons fill the slots, and all seven are replaced
        ' at once by the form's buttons.
        For A = 1 To 7
            C2General_old.btnSelect(A) = New System.Windows.Forms.Button
        Next A
        C2General_old.btnSelect(1) = btnSelect1
        C2General_old.btnSelect(2) = btnSelect2
        C2General_old.btnSelect(3) = btnSelect3
        C2General_old.btnSelect(4) = btnSelect4
        C2General_old.btnSelect(5) = btnSelect5
        C2General_old.btnSelect(6) = btnSelect6
        C2General_old.btnSelect(7) = btnSelect7
        ' The seventh button is hidden; the caption loop below gives it no text or size, but still
        ' positions it after button 6.
        C2General_old.btnSelect(7).Visible = False

        ' Each frame gets a screen key in Tag. The button keys below reuse these strings, pairing
        ' button 1 with frame 2, button 2 with frame 3, button 3 with frame 4, button 5 with frame
        ' 5, and btnStatus with frame 1. Frame 6's key matches no button key in this method, and
        ' frame 7 gets no Tag here.
        C2General_old.FrameMain(1).Tag = "STATUS_(START_SCREEN)"
        C2General_old.FrameMain(2).Tag = "UPLOAD_DATA"
        C2General_old.FrameMain(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.FrameMain(4).Tag = "VIEW_VESSEL"
        C2General_old.FrameMain(5).Tag = "HEAP_MANAGEMENT"
        C2General_old.FrameMain(6).Tag = "Calibration_curves_"

        ' A button Tag equals its frame's Tag character for character, including the trailing
        ' underscore of SETUP_CALORIMETER_; renaming one side breaks the pairing. Button 4's
        ' TEMPERATURE_GRAPH matches none of the frame keys set above.
        C2General_old.btnSelect(1).Tag = "UPLOAD_DATA"
        C2General_old.btnSelect(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.btnSelect(3).Tag = "VIEW_VESSEL"
        C2General_old.btnSelect(4).Tag = "TEMPERATURE_GRAPH"
        C2General_old.btnSelect(5).Tag = "HEAP_MANAGEMENT"
        ' Button 6 gets an empty key, so it pairs with no frame key.
        C2General_old.btnSelect(6).Tag = ""

        ' Caption, width and position are set in one pass. Button A's position reads button A-1's
        ' final Width and Left, so the loop must run in ascending order, and A-1 must already be
        ' sized when A is placed.
        For A = 1 To 7
            ' The MGlobal indexes are not consecutive: buttons 1 to 4 read entries 2 to 5, buttons
            ' 5 and 6 read entries 24 and 25. Button 7 matches no Case and keeps its existing text
            ' and size.
            Select Case A
                Case 1
                    C2General_old.btnSelect(A).Text = C2General_old.MGlobal(2)
                    ' Width grows with caption length at 5 pixels per character plus 25 pixels of
                    ' padding, with height fixed at 24. A 10-character caption gives 10 × 5 + 25 =
                    ' 75 pixels; an empty or Nothing string gives Len 0 and a 25-pixel button.
                    C2General_old.btnSelect(A).Size = New Size(Len(C2General_old.MGlobal(2)) * 5 + 25, 24)
                Case 2
                    C2General_old.btnSelect(A).Text = C2General_old.MGlobal(3)
                    C2General_old.btnSelect(A).Size = New Size(Len(C2General_old.MGlobal(3)) * 5 + 25, 24)
                Case 3
                    C2General_old.btnSelect(A).Text = C2General_old.MGlobal(4)
                    C2General_old.btnSelect(A).Size = New Size(Len(C2General_old.MGlobal(4)) * 5 + 25, 24)
                Case 4
                    C2General_old.btnSelect(A).Text = C2General_old.MGlobal(5)
                    C2General_old.btnSelect(A).Size = New Size(Len(C2General_old.MGlobal(5)) * 5 + 25, 24)
                Case 5
                    C2General_old.btnSelect(A).Text = C2General_old.MGlobal(24)
                    C2General_old.btnSelect(A).Size = New Size(Len(C2General_old.MGlobal(24)) * 5 + 25, 24)
                Case 6
                    C2General_old.btnSelect(A).Text = C2General_old.MGlobal(25)
                    C2General_old.btnSelect(A).Size = New Size(Len(C2General_old.MGlobal(25)) * 5 + 25, 24)
            End Select
            ' Button 1 is anchored at x=104, the same left edge as the frames, on the row y=8
            ' above them.
            If A = 1 Then
                C2General_old.btnSelect(A).Location = New Point(104, 8)
            Else
                ' Each later button starts 8 pixels after the previous one's right edge. Example:
                ' button 1 at x=104 and 75 wide puts button 2 at 104 + 75 + 8 = 187; if button 2
                ' is also 75 wide, button 3 goes to 187 + 75 + 8 = 270. Hidden button 7 is placed
                ' the same way.
                C2General_old.btnSelect(A).Location = New Point(C2General_old.btnSelect(A - 1).Width + 8 + C2General_old.btnSelect(A - 1).Left, 8)
            End If

        Next A


        ' The status button uses MGlobal(1) and the same 5-per-character width rule, and its key
        ' equals frame 1's. Its Location is not set here, so it stays where it already was.
        btnStatus.Text = C2General_old.MGlobal(1)
        btnStatus.Size = New Size(Len(C2General_old.MGlobal(1)) * 5 + 25, 24)
        btnStatus.Tag = "STATUS_(START_SCREEN)"

        ' The setup buttons use a wider rule of 6 pixels per character plus 30, so a 10-character
        ' caption gives 90 pixels. Only Size changes; each button keeps its left edge and grows to
        ' the right.
        btnSetupLoad.Text = C2General_old.MGlobal(12)
        btnSetupLoad.Size = New Size(Len(C2General_old.MGlobal(12)) * 6 + 30, 24)

        btnSetupLoadFile.Text = C2General_old.MGlobal(10)
        btnSetupLoadFile.Size = New Size(Len(C2General_old.MGlobal(10)) * 6 + 30, 24)

        btnSetupDownload.Text = C2General_old.MGlobal(13)
        btnSetupDownload.Size = New Size(Len(C2General_old.MGlobal(13)) * 6 + 30, 24)

        ' This one uses the narrower 5-plus-25 rule, like the screen buttons.
        btnSetupCaloSave.Text = C2General_old.MGlobal(11)
        btnSetupCaloSave.Size = New Size(Len(C2General_old.MGlobal(11)) * 5 + 25, 24)

        ' Here the padding is 35: 10 characters give 10 × 6 + 35 = 95 pixels.
        btnSetupDownloadDefault.Text = C2General_old.MGlobal(14)
        btnSetupDownloadDefault.Size = New Size(Len(C2General_old.MGlobal(14)) * 6 + 35, 24)

        ' Captions only; these labels and radio buttons are not resized here, so their own size
        ' settings decide how longer text fits.
        lblSetTime.Text = C2General_old.MGlobal(19)
        lblDisplayIn.Text = C2General_old.MGlobal(20)
        radEng1.Text = C2General_old.MGlobal(21)
        radEng2.Text = C2General_old.MGlobal(22)
        radEng3.Text = C2General_old.MGlobal(23)

        lblClearMem.Text = C2General_old.MGlobal(29)

        lblResetCalo.Text = C2General_old.MGlobal(28)

        ' The two menu captions come from HelpFields rather than MGlobal.
        MenuItem24.Text = C2General_old.HelpFields(1)
        MenuItem25.Text = C2General_old.HelpFields(2)

        ' Checks one of the three unit radio buttons to match the stored display type, and writes
        ' False to the other two explicitly, so the result does not depend on how the buttons are
        ' grouped. If CFG.Display holds a value outside these three cases, none of the three is
        ' changed.
        Select Case C2General_old.CFG.Display
            Case C2Main.DisplayType.J_Per_g
                radEng1.Checked = True
                radEng2.Checked = False
                radEng3.Checked = False
            Case C2Main.DisplayType.Cal_Per_g
                radEng1.Checked = False
                radEng2.Checked = True
                radEng3.Checked = False
            Case C2Main.DisplayType.BTU_Per_pound
                radEng1.Checked = False
                radEng2.Checked = False
                radEng3.Checked = True
        End Select


        ' New controls for ten of the per-panel status arrays, slots 1 to 7; all are replaced
        ' below. StatBtn gets no new control here, so its slots are filled only by the assignments
        ' that follow.
        For A = 1 To 7
            C2General_old.StatCal(A) = New System.Windows.Forms.GroupBox
            C2General_old.StatCNum(A) = New System.Windows.Forms.Label
            C2General_old.StatCPCHost(A) = New System.Windows.Forms.Label
            C2General_old.StatCRecords(A) = New System.Windows.Forms.Label
            C2General_old.StatCStatus(A) = New System.Windows.Forms.Label
            C2General_old.StatCNumT(A) = New System.Windows.Forms.Label
            C2General_old.Stat1Text(A) = New System.Windows.Forms.Label
            C2General_old.Stat2Text(A) = New System.Windows.Forms.Label
            C2General_old.Stat3Ver(A) = New System.Windows.Forms.Label
            C2General_old.StatPic(A) = New System.Windows.Forms.PictureBox
        Next A


        ' Each of the seven status group boxes contributes one control to every Stat array at the
        ' same index, so index A across StatCal, StatCNum, StatCPCHost, StatCRecords, StatCStatus,
        ' StatCNumT, Stat1Text, Stat2Text, Stat3Ver, StatPic and StatBtn refers to one panel. Keep
        ' that alignment when adding or renumbering panels.
        C2General_old.StatCal(1) = StatCal1
        C2General_old.StatCNum(1) = lblStatCal1
        C2General_old.StatCPCHost(1) = lblStatPCHost1
        C2General_old.StatCRecords(1) = lblStatCRecords1
        C2General_old.StatCStatus(1) = lblStatCStatus1
        C2General_old.StatCNumT(1) = lblStatCalText1
        C2General_old.Stat1Text(1) = lblStat1Text1
        C2General_old.Stat2Text(1) = lblStat2Text1
        C2General_old.Stat3Ver(1) = lblStat3Ver1
        C2General_old.StatPic(1) = PicBoxStat1
        C2General_old.StatBtn(1) = btnStat1

        ' Second panel, bound in the same array order as the first; the control names end in the
        ' panel number.
        C2General_old.StatCal(2) = StatCal2
        C2General_old.StatCNum(2) = lblStatCal2
        C2General_old.StatCPCHost(2) = lblStatPCHost2
        C2General_old.StatCRecords(2) = lblStatCRecords2
        C2General_old.StatCStatus(2) = lblStatCStatus2
        C2General_old.StatCNumT(2) = lblStatCalText2
        C2General_old.Stat1Text(2) = lblStat1Text2
        C2General_old.Stat2Text(2) = lblStat2Text2
        C2General_old.Stat3Ver(2) = lblStat3Ver2
        C2General_old.StatPic(2) = PicBoxStat2
        C2General_old.StatBtn(2) = btnStat2

        C2General_old.StatCal(3) = StatCal3
        C2General_old.StatCNum(3) = lblStatCal3
        C2General_old.StatCPCHost(3) = lblStatPCHost3
        C2General_old.StatCRecords(3) = lblStatCRecords3
        C2General_old.StatCStatus(3) = lblStatCStatus3
        C2General_old.StatCNumT(3) = lblStatCalText3
        C2General_old.Stat1Text(3) = lblStat1Text3
        C2General_old.Stat2Text(3) = lblStat2Text3
        C2General_old.Stat3Ver(3) = lblStat3Ver3
        C2General_old.StatPic(3) = PicBoxStat3
        C2General_old.StatBtn(3) = btnStat3

        C2General_old.StatCal(4) = StatCal4
        C2General_old.StatCNum(4) = lblStatCal4
        C2General_old.StatCPCHost(4) = lblStatPCHost4
        C2General_old.StatCRecords(4) = lblStatCRecords4
        C2General_old.StatCStatus(4) = lblStatCStatus4
        C2General_old.StatCNumT(4) = lblStatCalText4
        C2General_old.Stat1Text(4) = lblStat1Text4
        C2General_old.Stat2Text(4) = lblStat2Text4
        C2General_old.Stat3Ver(4) = lblStat3Ver4
        C2General_old.StatPic(4) = PicBoxStat4
        C2General_old.StatBtn(4) = btnStat4

        C2General_old.StatCal(5) = StatCal5
        C2General_old.StatCNum(5) = lblStatCal5
        C2General_old.StatCPCHost(5) = lblStatPCHost5
        C2General_old.StatCRecords(5) = lblStatCRecords5
        C2General_old.StatCStatus(5) = lblStatCStatus5
        C2General_old.StatCNumT(5) = lblStatCalText5
        C2General_old.Stat1Text(5) = lblStat1Text5
        C2General_old.Stat2Text(5) = lblStat2Text5
        C2General_old.Stat3Ver(5) = lblStat3Ver5
        C2General_old.StatPic(5) = PicBoxStat5
        C2General_old.StatBtn(5) = btnStat5

        C2General_old.StatCal(6) = StatCal6
        C2General_old.StatCNum(6) = lblStatCal6
        C2General_old.StatCPCHost(6) = lblStatPCHost6
        C2General_old.StatCRecords(6) = lblStatCRecords6
        C2General_old.StatCStatus(6) = lblStatCStatus6
        C2General_old.StatCNumT(6) = lblStatCalText6
        C2General_old.Stat1Text(6) = lblStat1Text6
        C2General_old.Stat2Text(6) = lblStat2Text6
        C2General_old.Stat3Ver(6) = lblStat3Ver6
        C2General_old.StatPic(6) = PicBoxStat6
        C2General_old.StatBtn(6) = btnStat6

        ' Seventh and last panel; index 7 is the upper bound of the shared caption loop below.
        C2General_old.StatCal(7) = StatCal7
        C2General_old.StatCNum(7) = lblStatCal7
        C2General_old.StatCPCHost(7) = lblStatPCHost7
        C2General_old.StatCRecords(7) = lblStatCRecords7
        C2General_old.StatCStatus(7) = lblStatCStatus7
        C2General_old.StatCNumT(7) = lblStatCalText7
        C2General_old.Stat1Text(7) = lblStat1Text7
        C2General_old.Stat2Text(7) = lblStat2Text7
        C2General_old.Stat3Ver(7) = lblStat3Ver7
        C2General_old.StatPic(7) = PicBoxStat7
        C2General_old.StatBtn(7) = btnStat7

        ' Writes the same captions to all seven panels: StatFields(1) to (4) go to four caption
        ' labels and StatFields(5) to the panel button. Stat3Ver is blanked, while StatCNum,
        ' StatCRecords, StatCStatus and StatPic are left as they are.
        For A = 1 To 7
            C2General_old.StatCNumT(A).Text = C2General_old.StatFields(1)
            C2General_old.StatCPCHost(A).Text = C2General_old.StatFields(2)
            C2General_old.Stat1Text(A).Text = C2General_old.StatFields(3)
            C2General_old.Stat2Text(A).Text = C2General_old.StatFields(4)
            C2General_old.StatBtn(A).Text = C2General_old.StatFields(5)
            C2General_old.Stat3Ver(A).Text = ""
            ' Only Size is set, 312 × 112 for each panel; each panel's Location stays as it was.
            C2General_old.StatCal(A).Size = New Size(312, 112)
            ' Caption-type controls get the key Display, while the panel button gets
            ' General_Information, the same key StatRefresh gets below.
            C2General_old.StatCal(A).Tag = "Display"
            C2General_old.StatBtn(A).Tag = "General_Information"
            C2General_old.StatCNumT(A).Tag = "Display"
            C2General_old.StatCPCHost(A).Tag = "Display"
            C2General_old.Stat1Text(A).Tag = "Display"
            C2General_old.Stat2Text(A).Tag = "Display"
            C2General_old.Stat3Ver(A).Tag = "Display"

        Next A

        ' StatRefresh takes its caption from GlobalFields(4), and lblEnergy from MGlobal(26).
        StatRefresh.Text = C2General_old.GlobalFields(4)
        lblEnergy.Text = C2General_old.MGlobal(26)

        StatRefresh.Tag = "General_Information"

        ' Upload screen: three caption labels, four number controls and DupNum slots 2 to 4.
        ' DupNum(1) is not bound in this method, so the bound DupNum slots start at index 2.
        C2General_old.UplLbl(1) = Upllbl1
        C2General_old.UplLbl(2) = Upllbl2
        C2General_old.UplLbl(3) = Upllbl3

        C2General_old.UplNum(1) = UplNum1
        C2General_old.UplNum(2) = UplNum2
        C2General_old.UplNum(3) = UplNum3
        C2General_old.UplNum(4) = UplNum4

        C2General_old.DupNum(2) = DupNum2
        C2General_old.DupNum(3) = DupNum3
        C2General_old.DupNum(4) = DupNum4

        ' UplLbl(A) takes UplFields(A) one-to-one, and each label shares the Display_Uploaded_data
        ' key with btnDisplay.
        For A = 1 To 3
            C2General_old.UplLbl(A).Text = C2General_old.UplFields(A)
            C2General_old.UplLbl(A).Tag = "Display_Uploaded_data"
        Next A

        ' btnUpload has its own key, Start_Upload_, used by no other control in this method.
        btnUpload.Tag = "Start_Upload_"
        btnDisplay.Tag = "Display_Uploaded_data"

        ' Clears the captions of the upload and setup frames, as was done for frame 1; frame 4 is
        ' cleared further down, and frames 5 to 7 keep their captions.
        C2General_old.FrameMain(2).Text = ""
        C2General_old.FrameMain(3).Text = ""

        ' Setup-screen slots, three per block in this loop. Some arrays are bound past index 3
        ' below (SUBlock8 and SUBlock8T to 4, SUBlock11T to 8, SUBlock12T to 4), so those arrays
        ' must be declared at least that large. Slots made here but not rebound keep these new
        ' controls, which are not added to any container.
        For A = 1 To 3
            C2General_old.SUBlock8(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock11(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock12(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock18(A) = New System.Windows.Forms.Label

            ' SUBlock20 is allocated again for slots 1 to 9 in the View Vessel part, which
            ' replaces these three labels.
            C2General_old.SUBlock20(A) = New System.Windows.Forms.Label

            C2General_old.SUBlock7T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock8T(A) = New System.Windows.Forms.TextBox

            C2General_old.SUBlock10T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock11T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock12T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock16T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock17T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock18T(A) = New System.Windows.Forms.TextBox
        Next A

        For A = 1 To 4
            C2General_old.SUBlock3(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock3T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock1(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock1T(A) = New System.Windows.Forms.TextBox
        Next A

        ' Blocks 2 and 14 get five slots; block 14 binds only four of them below, leaving slot 5
        ' as this new label and text box.
        For A = 1 To 5
            C2General_old.SUBlock2(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock2T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock2T(A).Text = ""
            C2General_old.SUBlock14(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock14T(A) = New System.Windows.Forms.TextBox
        Next A

        ' Six slots each for SUBlock4, SUBlock4T and SUBlock16; SUBlock16 binds five below.
        For A = 1 To 6
            C2General_old.SUBlock4(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock4T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock16(A) = New System.Windows.Forms.Label

        Next A

        ' SUBlock17 gets nine slots; seven are bound to the form's labels below.
        For A = 1 To 9
            C2General_old.SUBlock17(A) = New System.Windows.Forms.Label
        Next A

        ' Array position does not follow the number in the control name: SUBlock1 slots 3 and 4
        ' are lblSU8 and lblSU9, while lblSU3 to lblSU7 belong to SUBlock2. Use the array index,
        ' not the control name, to tie a label to its text entry.
        C2General_old.SUBlock1(1) = lblSU1
        C2General_old.SUBlock1(2) = lblSU2
        C2General_old.SUBlock1(3) = lblSU8
        C2General_old.SUBlock1(4) = lblSU9

        ' The text boxes follow the same numbering as the labels, txtSUn with lblSUn, so each
        ' label and box share an array index.
        C2General_old.SUBlock1T(1) = txtSU1
        C2General_old.SUBlock1T(2) = txtSU2
        C2General_old.SUBlock1T(3) = txtSU8
        C2General_old.SUBlock1T(4) = txtSU9

        ' Labels 1, 3 and 4 get the unit suffix from General.BTU_Display() appended; label 2 does
        ' not. The suffix is joined once, so the label keeps it as fixed text until this method
        ' runs again.
        C2General_old.SUBlock1(1).Text = C2General_old.SUBlock1Text(1) + General.BTU_Display()
        C2General_old.SUBlock1(2).Text = C2General_old.SUBlock1Text(2)
        C2General_old.SUBlock1(3).Text = C2General_old.SUBlock1Text(3) + General.BTU_Display()
        C2General_old.SUBlock1(4).Text = C2General_old.SUBlock1Text(4) + General.BTU_Display()

        ' Every control of the setup screen carries the key SETUP_CALORIMETER_, the same string as
        ' frame 3 and button 2.
        C2General_old.SUBlock1T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock1T(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock1T(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock1T(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock1(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock1(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock1(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock1(4).Tag = "SETUP_CALORIMETER_"

        ' Block 2 binds slots 1 to 5 to lblSU3..lblSU7 and txtSU3..txtSU7 in order: slot n is
        ' lblSU(n+2).
        C2General_old.SUBlock2(1) = lblSU3
        C2General_old.SUBlock2(2) = lblSU4
        C2General_old.SUBlock2(3) = lblSU5
        C2General_old.SUBlock2(4) = lblSU6
        C2General_old.SUBlock2(5) = lblSU7

        C2General_old.SUBlock2T(1) = txtSU3
        C2General_old.SUBlock2T(2) = txtSU4
        C2General_old.SUBlock2T(3) = txtSU5
        C2General_old.SUBlock2T(4) = txtSU6
        C2General_old.SUBlock2T(5) = txtSU7

        C2General_old.SUBlock2(1).Text = C2General_old.SUBlock2Text(1)
        C2General_old.SUBlock2(2).Text = C2General_old.SUBlock2Text(2)
        C2General_old.SUBlock2(3).Text = C2General_old.SUBlock2Text(3)
        ' The fourth entry is the only one in this block with the unit suffix.
        C2General_old.SUBlock2(4).Text = C2General_old.SUBlock2Text(4) + General.BTU_Display()
        C2General_old.SUBlock2(5).Text = C2General_old.SUBlock2Text(5)

        C2General_old.SUBlock2(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2(5).Tag = "SETUP_CALORIMETER_"

        C2General_old.SUBlock2T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2T(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2T(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2T(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock2T(5).Tag = "SETUP_CALORIMETER_"

        ' Block 3's fourth slot jumps to lblSU20 and txtSU20; numbers 16 and 17 belong to block 4.
        C2General_old.SUBlock3(1) = lblSU13
        C2General_old.SUBlock3(2) = lblSU14
        C2General_old.SUBlock3(3) = lblSU15
        C2General_old.SUBlock3(4) = lblSU20

        C2General_old.SUBlock3T(1) = txtSU13
        C2General_old.SUBlock3T(2) = txtSU14
        C2General_old.SUBlock3T(3) = txtSU15
        C2General_old.SUBlock3T(4) = txtSU20

        C2General_old.SUBlock3(1).Text = C2General_old.SUBlock3Text(1)
        C2General_old.SUBlock3(2).Text = C2General_old.SUBlock3Text(2)
        C2General_old.SUBlock3(3).Text = C2General_old.SUBlock3Text(3)
        C2General_old.SUBlock3(4).Text = C2General_old.SUBlock3Text(4)

        C2General_old.SUBlock3(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock3(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock3(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock3(4).Tag = "SETUP_CALORIMETER_"

        C2General_old.SUBlock3T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock3T(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock3T(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock3T(4).Tag = "SETUP_CALORIMETER_"

        ' Block 4 binds six labels but text boxes only for slots 2 to 6; SUBlock4T(1) remains the
        ' TextBox created in the loop above, not a control on the form, and still receives a Tag
        ' below.
        C2General_old.SUBlock4(1) = lblSU10
        C2General_old.SUBlock4(2) = lblSU11
        C2General_old.SUBlock4(3) = lblSU12
        C2General_old.SUBlock4(4) = lblSU16
        C2General_old.SUBlock4(5) = lblSU17
        C2General_old.SUBlock4(6) = lblSU21

        C2General_old.SUBlock4T(2) = txtSU11
        C2General_old.SUBlock4T(3) = txtSU12
        C2General_old.SUBlock4T(4) = txtSU16
        C2General_old.SUBlock4T(5) = txtSU17
        C2General_old.SUBlock4T(6) = txtSU21

        C2General_old.SUBlock4(1).Text = C2General_old.SUBlock4Text(1)
        ' Slot 2 is the only label in this block with the unit suffix.
        C2General_old.SUBlock4(2).Text = C2General_old.SUBlock4Text(2) + General.BTU_Display()
        C2General_old.SUBlock4(3).Text = C2General_old.SUBlock4Text(3)
        C2General_old.SUBlock4(4).Text = C2General_old.SUBlock4Text(4)
        C2General_old.SUBlock4(5).Text = C2General_old.SUBlock4Text(5)
        C2General_old.SUBlock4(6).Text = C2General_old.SUBlock4Text(6)

        C2General_old.SUBlock4T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4T(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4T(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4T(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4T(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4T(6).Tag = "SETUP_CALORIMETER_"

        C2General_old.SUBlock4(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock4(6).Tag = "SETUP_CALORIMETER_"

        ' Block 8 binds four slots, although its loop created three; slots 3 and 4 take
        ' lblSU51/lblSU52 and txtSU51/txtSU52.
        C2General_old.SUBlock8(1) = lblSU18
        C2General_old.SUBlock8(2) = lblSU19
        C2General_old.SUBlock8(3) = lblSU51
        C2General_old.SUBlock8(4) = lblSU52

        C2General_old.SUBlock8T(1) = txtSU18
        C2General_old.SUBlock8T(2) = txtSU19
        C2General_old.SUBlock8T(3) = txtSU51
        C2General_old.SUBlock8T(4) = txtSU52

        C2General_old.SUBlock8(1).Text = C2General_old.SUBlock8Text(1)
        C2General_old.SUBlock8(2).Text = C2General_old.SUBlock8Text(2)
        C2General_old.SUBlock8(3).Text = C2General_old.SUBlock8Text(3)
        C2General_old.SUBlock8(4).Text = C2General_old.SUBlock8Text(4)

        C2General_old.SUBlock8T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock8T(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock8T(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock8T(4).Tag = "SETUP_CALORIMETER_"

        C2General_old.SUBlock8(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock8(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock8(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock8(4).Tag = "SETUP_CALORIMETER_"

        ' Block 11 has a single caption label and eight text boxes, txtSU22 to txtSU29 in slots 1
        ' to 8, so slot n is txtSU(n+21).
        C2General_old.SUBlock11(1) = lblSU22

        C2General_old.SUBlock11T(1) = txtSU22
        C2General_old.SUBlock11T(2) = txtSU23
        C2General_old.SUBlock11T(3) = txtSU24
        C2General_old.SUBlock11T(4) = txtSU25
        C2General_old.SUBlock11T(5) = txtSU26
        C2General_old.SUBlock11T(6) = txtSU27
        C2General_old.SUBlock11T(7) = txtSU28
        C2General_old.SUBlock11T(8) = txtSU29

        C2General_old.SUBlock11(1).Text = C2General_old.SUBlock11Text(1)
        C2General_old.SUBlock11(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(6).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(7).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock11T(8).Tag = "SETUP_CALORIMETER_"

        ' Block 12 has the same shape: one caption, and four text boxes txtSU30 to txtSU33 in
        ' slots 1 to 4.
        C2General_old.SUBlock12(1) = lblSU30
        C2General_old.SUBlock12T(1) = txtSU30
        C2General_old.SUBlock12T(2) = txtSU31
        C2General_old.SUBlock12T(3) = txtSU32
        C2General_old.SUBlock12T(4) = txtSU33

        C2General_old.SUBlock12(1).Text = C2General_old.SUBlock12Text(1)
        C2General_old.SUBlock12(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock12T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock12T(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock12T(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock12T(4).Tag = "SETUP_CALORIMETER_"

        ' Block 14 is bound out of name order: slot 1 is lblSU35, slot 2 lblSU36, slot 3 lblSU34
        ' and slot 4 lblSU37. The text boxes follow the same order, so SUBlock14Text(3) ends up on
        ' lblSU34.
        C2General_old.SUBlock14(1) = lblSU35
        C2General_old.SUBlock14(2) = lblSU36
        C2General_old.SUBlock14(3) = lblSU34
        C2General_old.SUBlock14(4) = lblSU37

        C2General_old.SUBlock14T(1) = txtSU35
        C2General_old.SUBlock14T(2) = txtSU36
        C2General_old.SUBlock14T(3) = txtSU34
        C2General_old.SUBlock14T(4) = txtSU37

        C2General_old.SUBlock14(1).Text = C2General_old.SUBlock14Text(1)
        C2General_old.SUBlock14(2).Text = C2General_old.SUBlock14Text(2)
        C2General_old.SUBlock14(3).Text = C2General_old.SUBlock14Text(3)
        C2General_old.SUBlock14(4).Text = C2General_old.SUBlock14Text(4)

        C2General_old.SUBlock14(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock14(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock14(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock14(4).Tag = "SETUP_CALORIMETER_"

        ' Block 16 has five labels, one text box (txtSU38) and six On/Off radio pairs. Label n is
        ' lblSU(37+n), while radio pair n+1 is RadSUOn(37+n)/RadSUOff(37+n), so label and pair
        ' with the same name number differ by one in index; pair 1 is the 10 pair.
        C2General_old.SUBlock16(1) = lblSU38
        C2General_old.SUBlock16(2) = lblSU39
        C2General_old.SUBlock16(3) = lblSU40
        C2General_old.SUBlock16(4) = lblSU41
        C2General_old.SUBlock16(5) = lblSU42

        C2General_old.SUBlock16T(1) = txtSU38

        C2General_old.SUBlock16(1).Text = C2General_old.SUBlock16Text(1)
        C2General_old.SUBlock16(2).Text = C2General_old.SUBlock16Text(2)
        C2General_old.SUBlock16(3).Text = C2General_old.SUBlock16Text(3)
        C2General_old.SUBlock16(4).Text = C2General_old.SUBlock16Text(4)
        C2General_old.SUBlock16(5).Text = C2General_old.SUBlock16Text(5)

        C2General_old.SUBlock16(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16(5).Tag = "SETUP_CALORIMETER_"

        ' On and Off buttons sit in two parallel arrays, so slot n of SUBlock16ROn and
        ' SUBlock16ROff is always the same-numbered pair.
        C2General_old.SUBlock16ROn(1) = RadSUOn10
        C2General_old.SUBlock16ROn(2) = RadSUOn38
        C2General_old.SUBlock16ROn(3) = RadSUOn39
        C2General_old.SUBlock16ROn(4) = RadSUOn40
        C2General_old.SUBlock16ROn(5) = RadSUOn41
        C2General_old.SUBlock16ROn(6) = RadSUOn42

        C2General_old.SUBlock16ROff(1) = RadSUOff10
        C2General_old.SUBlock16ROff(2) = RadSUOff38
        C2General_old.SUBlock16ROff(3) = RadSUOff39
        C2General_old.SUBlock16ROff(4) = RadSUOff40
        C2General_old.SUBlock16ROff(5) = RadSUOff41
        C2General_old.SUBlock16ROff(6) = RadSUOff42

        C2General_old.SUBlock16ROn(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROn(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROn(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROn(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROn(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROn(6).Tag = "SETUP_CALORIMETER_"

        C2General_old.SUBlock16ROff(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROff(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROff(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROff(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROff(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock16ROff(6).Tag = "SETUP_CALORIMETER_"

        ' Block 17: labels lblSU43..lblSU49 at slots 1 to 7, with radio pairs of the same numbers
        ' at the same indexes, so label and pair line up here. Slots 8 and 9 of SUBlock17 keep
        ' their loop-created labels.
        C2General_old.SUBlock17(1) = lblSU43
        C2General_old.SUBlock17(2) = lblSU44
        C2General_old.SUBlock17(3) = lblSU45
        C2General_old.SUBlock17(4) = lblSU46
        C2General_old.SUBlock17(5) = lblSU47
        C2General_old.SUBlock17(6) = lblSU48
        C2General_old.SUBlock17(7) = lblSU49

        ' The single text box of block 17 is txtSU39, whose number does not follow the label
        ' numbers.
        C2General_old.SUBlock17T(1) = txtSU39

        C2General_old.SUBlock17(1).Text = C2General_old.SUBlock17Text(1)
        C2General_old.SUBlock17(2).Text = C2General_old.SUBlock17Text(2)
        C2General_old.SUBlock17(3).Text = C2General_old.SUBlock17Text(3)
        C2General_old.SUBlock17(4).Text = C2General_old.SUBlock17Text(4)
        C2General_old.SUBlock17(5).Text = C2General_old.SUBlock17Text(5)
        C2General_old.SUBlock17(6).Text = C2General_old.SUBlock17Text(6)
        C2General_old.SUBlock17(7).Text = C2General_old.SUBlock17Text(7)

        C2General_old.SUBlock17(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17(6).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17(7).Tag = "SETUP_CALORIMETER_"


        C2General_old.SUBlock17ROn(1) = RadSUOn43
        C2General_old.SUBlock17ROn(2) = RadSUOn44
        C2General_old.SUBlock17ROn(3) = RadSUOn45
        C2General_old.SUBlock17ROn(4) = RadSUOn46
        C2General_old.SUBlock17ROn(5) = RadSUOn47
        C2General_old.SUBlock17ROn(6) = RadSUOn48
        C2General_old.SUBlock17ROn(7) = RadSUOn49

        C2General_old.SUBlock17ROff(1) = RadSUOff43
        C2General_old.SUBlock17ROff(2) = RadSUOff44
        C2General_old.SUBlock17ROff(3) = RadSUOff45
        C2General_old.SUBlock17ROff(4) = RadSUOff46
        C2General_old.SUBlock17ROff(5) = RadSUOff47
        C2General_old.SUBlock17ROff(6) = RadSUOff48
        C2General_old.SUBlock17ROff(7) = RadSUOff49

        C2General_old.SUBlock17ROn(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROn(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROn(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROn(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROn(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROn(6).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROn(7).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROff(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROff(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROff(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROff(4).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROff(5).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROff(6).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock17ROff(7).Tag = "SETUP_CALORIMETER_"

        ' Block 18 binds three labels, three radio pairs (all numbered 53 to 55) and txtSU53, but
        ' sets no Text on its labels, so they keep their own captions, unlike the other setup
        ' blocks.
        C2General_old.SUBlock18(1) = lblSU53
        C2General_old.SUBlock18(2) = lblSU54
        C2General_old.SUBlock18(3) = lblSU55

        C2General_old.SUBlock18T(1) = txtSU53

        C2General_old.SUBlock18T(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18(3).Tag = "SETUP_CALORIMETER_"

        C2General_old.SUBlock18ROn(1) = RadSUOn53
        C2General_old.SUBlock18ROn(2) = RadSUOn54
        C2General_old.SUBlock18ROn(3) = RadSUOn55

        C2General_old.SUBlock18ROff(1) = RadSUOff53
        C2General_old.SUBlock18ROff(2) = RadSUOff54
        C2General_old.SUBlock18ROff(3) = RadSUOff55

        C2General_old.SUBlock18ROn(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18ROn(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18ROn(3).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18ROff(1).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18ROff(2).Tag = "SETUP_CALORIMETER_"
        C2General_old.SUBlock18ROff(3).Tag = "SETUP_CALORIMETER_"

        ' The group boxes holding the setup blocks get the same key as their contents.
        SetupFrame1.Tag = "SETUP_CALORIMETER_"
        SetupFrame2.Tag = "SETUP_CALORIMETER_"
        SetupFrame3.Tag = "SETUP_CALORIMETER_"
        SetupFrame4.Tag = "SETUP_CALORIMETER_"
        SetupFrame5.Tag = "SETUP_CALORIMETER_"
        SetupFrame6.Tag = "SETUP_CALORIMETER_"
        SetupFrame7.Tag = "SETUP_CALORIMETER_"
        SetupFrame8.Tag = "SETUP_CALORIMETER_"
        SetupFrame9.Tag = "SETUP_CALORIMETER_"
        SetupFrame10.Tag = "SETUP_CALORIMETER_"
        SetupFrame11.Tag = "SETUP_CALORIMETER_"
        SetupFrame12.Tag = "SETUP_CALORIMETER_"
        SetupFrame13.Tag = "SETUP_CALORIMETER_"
        SetupFrame14.Tag = "SETUP_CALORIMETER_"
        SetupFrame15.Tag = "SETUP_CALORIMETER_"
        SetupFrame16.Tag = "SETUP_CALORIMETER_"
        SetupFrame17.Tag = "SETUP_CALORIMETER_"
        SetupFrame18.Tag = "SETUP_CALORIMETER_"

        ' The setup navigation and save buttons join the same key; btnSetupDownload and
        ' btnSetupDownloadDefault get captions above but no Tag in this method.
        btnSetupLoad.Tag = "SETUP_CALORIMETER_"
        btnSetupLoadFile.Tag = "SETUP_CALORIMETER_"
        btnSetupPrev.Tag = "SETUP_CALORIMETER_"
        btnSetupNext.Tag = "SETUP_CALORIMETER_"
        btnSetupCaloSave.Tag = "SETUP_CALORIMETER_"

        ' Start of the View Vessel screen, frame 4, whose caption is cleared. Its controls below
        ' use the key View_Vessel, which differs only in letter case from frame 4's VIEW_VESSEL,
        ' so a case-sensitive string comparison treats them as two different keys.
        C2General_old.FrameMain(4).Text = ""

        ' New controls for blocks 22 to 27, three slots each. Block 22 binds all three, blocks 23,
        ' 24, 25 and 27 bind two and block 26 one, so the other slots keep these new objects.
        For A = 1 To 3
            C2General_old.SUBlock22(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock23(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock24(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock25(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock26(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock27(A) = New System.Windows.Forms.Label

            C2General_old.SUBlock22T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock23T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock24T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock25T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock26T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock27T(A) = New System.Windows.Forms.TextBox
        Next A

        ' Blocks 20 and 21 get two text box slots each, but only slot 1 of each is bound to a form
        ' text box.
        For A = 1 To 2
            C2General_old.SUBlock20T(A) = New System.Windows.Forms.TextBox
            C2General_old.SUBlock21T(A) = New System.Windows.Forms.TextBox
        Next A

        ' Nine label slots for blocks 20 and 21; eight are bound below. This loop also replaces
        ' the three SUBlock20 labels made in the setup part.
        For A = 1 To 9
            C2General_old.SUBlock20(A) = New System.Windows.Forms.Label
            C2General_old.SUBlock21(A) = New System.Windows.Forms.Label
        Next A

        ' Block 20 binds lblSU100..lblSU107 to slots 1 to 8 in order, so slot n is lblSU(99+n).
        C2General_old.SUBlock20(1) = lblSU100
        C2General_old.SUBlock20(2) = lblSU101
        C2General_old.SUBlock20(3) = lblSU102
        C2General_old.SUBlock20(4) = lblSU103
        C2General_old.SUBlock20(5) = lblSU104
        C2General_old.SUBlock20(6) = lblSU105
        C2General_old.SUBlock20(7) = lblSU106
        C2General_old.SUBlock20(8) = lblSU107

        ' The block's single text box is txtSU100, in slot 1.
        C2General_old.SUBlock20T(1) = txtSU100

        C2General_old.SUBlock20(1).Text = C2General_old.SUBlock20Text(1)
        C2General_old.SUBlock20(2).Text = C2General_old.SUBlock20Text(2)
        C2General_old.SUBlock20(3).Text = C2General_old.SUBlock20Text(3)
        C2General_old.SUBlock20(4).Text = C2General_old.SUBlock20Text(4)
        C2General_old.SUBlock20(5).Text = C2General_old.SUBlock20Text(5)
        C2General_old.SUBlock20(6).Text = C2General_old.SUBlock20Text(6)
        C2General_old.SUBlock20(7).Text = C2General_old.SUBlock20Text(7)
        C2General_old.SUBlock20(8).Text = C2General_old.SUBlock20Text(8)


        ' From here on, every View Vessel control gets the mixed-case key View_Vessel.
        C2General_old.SUBlock20(1).Tag = "View_Vessel"
        C2General_old.SUBlock20(2).Tag = "View_Vessel"
        C2General_old.SUBlock20(3).Tag = "View_Vessel"
        C2General_old.SUBlock20(4).Tag = "View_Vessel"
        C2General_old.SUBlock20(5).Tag = "View_Vessel"
        C2General_old.SUBlock20(6).Tag = "View_Vessel"
        C2General_old.SUBlock20(7).Tag = "View_Vessel"
        C2General_old.SUBlock20(8).Tag = "View_Vessel"


        ' Radio pairs follow the label numbering: slot n is RadSUOn(99+n)/RadSUOff(99+n), matching
        ' lblSU(99+n).
        C2General_old.SUBlock20ROn(1) = RadSUOn100
        C2General_old.SUBlock20ROn(2) = RadSUOn101
        C2General_old.SUBlock20ROn(3) = RadSUOn102
        C2General_old.SUBlock20ROn(4) = RadSUOn103
        C2General_old.SUBlock20ROn(5) = RadSUOn104
        C2General_old.SUBlock20ROn(6) = RadSUOn105
        C2General_old.SUBlock20ROn(7) = RadSUOn106
        C2General_old.SUBlock20ROn(8) = RadSUOn107


        C2General_old.SUBlock20ROff(1) = RadSUOff100
        C2General_old.SUBlock20ROff(2) = RadSUOff101
        C2General_old.SUBlock20ROff(3) = RadSUOff102
        C2General_old.SUBlock20ROff(4) = RadSUOff103
        C2General_old.SUBlock20ROff(5) = RadSUOff104
        C2General_old.SUBlock20ROff(6) = RadSUOff105
        C2General_old.SUBlock20ROff(7) = RadSUOff106
        C2General_old.SUBlock20ROff(8) = RadSUOff107

        C2General_old.SUBlock20ROn(1).Tag = "View_Vessel"
        C2General_old.SUBlock20ROn(2).Tag = "View_Vessel"
        C2General_old.SUBlock20ROn(3).Tag = "View_Vessel"
        C2General_old.SUBlock20ROn(4).Tag = "View_Vessel"
        C2General_old.SUBlock20ROn(5).Tag = "View_Vessel"
        C2General_old.SUBlock20ROn(6).Tag = "View_Vessel"
        C2General_old.SUBlock20ROn(7).Tag = "View_Vessel"
        C2General_old.SUBlock20ROn(8).Tag = "View_Vessel"

        C2General_old.SUBlock20ROff(1).Tag = "View_Vessel"
        C2General_old.SUBlock20ROff(2).Tag = "View_Vessel"
        C2General_old.SUBlock20ROff(3).Tag = "View_Vessel"
        C2General_old.SUBlock20ROff(4).Tag = "View_Vessel"
        C2General_old.SUBlock20ROff(5).Tag = "View_Vessel"
        C2General_old.SUBlock20ROff(6).Tag = "View_Vessel"
        C2General_old.SUBlock20ROff(7).Tag = "View_Vessel"
        C2General_old.SUBlock20ROff(8).Tag = "View_Vessel"


        ' Block 21 continues the numbering with lblSU108..lblSU115, so slot n is lblSU(107+n), and
        ' its one text box is txtSU108.
        C2General_old.SUBlock21(1) = lblSU108
        C2General_old.SUBlock21(2) = lblSU109
        C2General_old.SUBlock21(3) = lblSU110
        C2General_old.SUBlock21(4) = lblSU111
        C2General_old.SUBlock21(5) = lblSU112
        C2General_old.SUBlock21(6) = lblSU113
        C2General_old.SUBlock21(7) = lblSU114
        C2General_old.SUBlock21(8) = lblSU115

        C2General_old.SUBlock21T(1) = txtSU108

        C2General_old.SUBlock21(1).Text = C2General_old.SUBlock21Text(1)
        C2General_old.SUBlock21(2).Text = C2General_old.SUBlock21Text(2)
        C2General_old.SUBlock21(3).Text = C2General_old.SUBlock21Text(3)
        C2General_old.SUBlock21(4).Text = C2General_old.SUBlock21Text(4)
        C2General_old.SUBlock21(5).Text = C2General_old.SUBlock21Text(5)
        C2General_old.SUBlock21(6).Text = C2General_old.SUBlock21Text(6)
        C2General_old.SUBlock21(7).Text = C2General_old.SUBlock21Text(7)
        C2General_old.SUBlock21(8).Text = C2General_old.SUBlock21Text(8)

        C2General_old.SUBlock21(1).Tag = "View_Vessel"
        C2General_old.SUBlock21(2).Tag = "View_Vessel"
        C2General_old.SUBlock21(3).Tag = "View_Vessel"
        C2General_old.SUBlock21(4).Tag = "View_Vessel"
        C2General_old.SUBlock21(5).Tag = "View_Vessel"
        C2General_old.SUBlock21(6).Tag = "View_Vessel"
        C2General_old.SUBlock21(7).Tag = "View_Vessel"
        C2General_old.SUBlock21(8).Tag = "View_Vessel"


        ' Block 21's pairs: slot n is RadSUOn(107+n)/RadSUOff(107+n), the same number as its
        ' label.
        C2General_old.SUBlock21ROn(1) = RadSUOn108
        C2General_old.SUBlock21ROn(2) = RadSUOn109
        C2General_old.SUBlock21ROn(3) = RadSUOn110
        C2General_old.SUBlock21ROn(4) = RadSUOn111
        C2General_old.SUBlock21ROn(5) = RadSUOn112
        C2General_old.SUBlock21ROn(6) = RadSUOn113
        C2General_old.SUBlock21ROn(7) = RadSUOn114
        C2General_old.SUBlock21ROn(8) = RadSUOn115

        C2General_old.SUBlock21ROff(1) = RadSUOff108
        C2General_old.SUBlock21ROff(2) = RadSUOff109
        C2General_old.SUBlock21ROff(3) = RadSUOff110
        C2General_old.SUBlock21ROff(4) = RadSUOff111
        C2General_old.SUBlock21ROff(5) = RadSUOff112
        C2General_old.SUBlock21ROff(6) = RadSUOff113
        C2General_old.SUBlock21ROff(7) = RadSUOff114
        C2General_old.SUBlock21ROff(8) = RadSUOff115


        C2General_old.SUBlock21ROn(1).Tag = "View_Vessel"
        C2General_old.SUBlock21ROn(2).Tag = "View_Vessel"
        C2General_old.SUBlock21ROn(3).Tag = "View_Vessel"
        C2General_old.SUBlock21ROn(4).Tag = "View_Vessel"
        C2General_old.SUBlock21ROn(5).Tag = "View_Vessel"
        C2General_old.SUBlock21ROn(6).Tag = "View_Vessel"
        C2General_old.SUBlock21ROn(7).Tag = "View_Vessel"
        C2General_old.SUBlock21ROn(8).Tag = "View_Vessel"

        C2General_old.SUBlock21ROff(1).Tag = "View_Vessel"
        C2General_old.SUBlock21ROff(2).Tag = "View_Vessel"
        C2General_old.SUBlock21ROff(3).Tag = "View_Vessel"
        C2General_old.SUBlock21ROff(4).Tag = "View_Vessel"
        C2General_old.SUBlock21ROff(5).Tag = "View_Vessel"
        C2General_old.SUBlock21ROff(6).Tag = "View_Vessel"
        C2General_old.SUBlock21ROff(7).Tag = "View_Vessel"
        C2General_old.SUBlock21ROff(8).Tag = "View_Vessel"


        ' Blocks 22 to 27 each pair a caption label with a text box of the same number (lblSU116
        ' with txtSU116 and so on). Every one of these text boxes is blanked, so each call of this
        ' method empties the values shown on this screen.
        C2General_old.SUBlock22(1) = lblSU116
        C2General_old.SUBlock22(2) = lblSU117
        C2General_old.SUBlock22(3) = lblSU118

        C2General_old.SUBlock22T(1) = txtSU116
        C2General_old.SUBlock22T(2) = txtSU117
        C2General_old.SUBlock22T(3) = txtSU118

        ' Caption and empty text are set in turn for each slot; the order does not matter, since
        ' each line touches a different control.
        C2General_old.SUBlock22(1).Text = C2General_old.SUBlock22Text(1)
        C2General_old.SUBlock22T(1).Text = ""
        C2General_old.SUBlock22(2).Text = C2General_old.SUBlock22Text(2)
        C2General_old.SUBlock22T(2).Text = ""
        C2General_old.SUBlock22(3).Text = C2General_old.SUBlock22Text(3)
        C2General_old.SUBlock22T(3).Text = ""

        C2General_old.SUBlock22(1).Tag = "View_Vessel"
        C2General_old.SUBlock22(2).Tag = "View_Vessel"
        C2General_old.SUBlock22(3).Tag = "View_Vessel"
        C2General_old.SUBlock22T(1).Tag = "View_Vessel"
        C2General_old.SUBlock22T(2).Tag = "View_Vessel"
        C2General_old.SUBlock22T(3).Tag = "View_Vessel"

        ' Block 23: two pairs, 119 and 120; each box is blanked as soon as it is bound.
        C2General_old.SUBlock23(1) = lblSU119
        C2General_old.SUBlock23(2) = lblSU120

        C2General_old.SUBlock23T(1) = txtSU119
        C2General_old.SUBlock23T(1).Text = ""

        C2General_old.SUBlock23T(2) = txtSU120
        C2General_old.SUBlock23T(2).Text = ""

        C2General_old.SUBlock23(1).Text = C2General_old.SUBlock23Text(1)
        C2General_old.SUBlock23(2).Text = C2General_old.SUBlock23Text(2)

        C2General_old.SUBlock23(1).Tag = "View_Vessel"
        C2General_old.SUBlock23(2).Tag = "View_Vessel"

        C2General_old.SUBlock23T(1).Tag = "View_Vessel"
        C2General_old.SUBlock23T(2).Tag = "View_Vessel"

        ' Block 24: pairs 121 and 122, handled the same way as block 23.
        C2General_old.SUBlock24(1) = lblSU121
        C2General_old.SUBlock24(2) = lblSU122

        C2General_old.SUBlock24T(1) = txtSU121
        C2General_old.SUBlock24T(1).Text = ""

        C2General_old.SUBlock24T(2) = txtSU122
        C2General_old.SUBlock24T(2).Text = ""


        C2General_old.SUBlock24(1).Text = C2General_old.SUBlock24Text(1)
        C2General_old.SUBlock24(2).Text = C2General_old.SUBlock24Text(2)

        C2General_old.SUBlock24(1).Tag = "View_Vessel"
        C2General_old.SUBlock24(2).Tag = "View_Vessel"

        C2General_old.SUBlock24T(1).Tag = "View_Vessel"
        C2General_old.SUBlock24T(2).Tag = "View_Vessel"


        ' Block 25: pairs 123 and 124, handled the same way.
        C2General_old.SUBlock25(1) = lblSU123
        C2General_old.SUBlock25(2) = lblSU124

        C2General_old.SUBlock25T(1) = txtSU123
        C2General_old.SUBlock25T(1).Text = ""

        C2General_old.SUBlock25T(2) = txtSU124
        C2General_old.SUBlock25T(2).Text = ""


        C2General_old.SUBlock25(1).Text = C2General_old.SUBlock25Text(1)
        C2General_old.SUBlock25(2).Text = C2General_old.SUBlock25Text(2)

        C2General_old.SUBlock25(1).Tag = "View_Vessel"
        C2General_old.SUBlock25(2).Tag = "View_Vessel"

        C2General_old.SUBlock25T(1).Tag = "View_Vessel"
        C2General_old.SUBlock25T(2).Tag = "View_Vessel"


        ' Block 26 has a single pair, 125.
        C2General_old.SUBlock26(1) = lblSU125
        C2General_old.SUBlock26T(1) = txtSU125
        C2General_old.SUBlock26T(1).Text = ""

        C2General_old.SUBlock26(1).Text = C2General_old.SUBlock26Text(1)

        C2General_old.SUBlock26(1).Tag = "View_Vessel"
        C2General_old.SUBlock26T(1).Tag = "View_Vessel"

        ' Block 27: pairs 126 and 127, the last numbered controls bound in this method.
        C2General_old.SUBlock27(1) = lblSU126
        C2General_old.SUBlock27(2) = lblSU127

        C2General_old.SUBlock27T(1) = txtSU126
        C2General_old.SUBlock27T(1).Text = ""
        C2General_old.SUBlock27T(2) = txtSU127
        C2General_old.SUBlock27T(2).Text = ""


        C2General_old.SUBlock27(1).Text = C2General_old.SUBlock27Text(1)
        C2General_old.SUBlock27(2).Text = C2General_old.SUBlock27Text(2)

        C2General_old.SUBlock27(1).Tag = "View_Vessel"
        C2General_old.SUBlock27(2).Tag = "View_Vessel"

        C2General_old.SUBlock27T(1).Tag = "View_Vessel"
        C2General_old.SUBlock27T(2).Tag = "View_Vessel"

        ' SetupFrame20 to SetupFrame27 and btnSetupVesselLoad take the View_Vessel key, although
        ' their names start with Setup; the key, not the name, ties them to this screen.
        SetupFrame20.Tag = "View_Vessel"
        SetupFrame21.Tag = "View_Vessel"
        SetupFrame22.Tag = "View_Vessel"
        SetupFrame23.Tag = "View_Vessel"
        SetupFrame24.Tag = "View_Vessel"
        SetupFrame25.Tag = "View_Vessel"
        SetupFrame26.Tag = "View_Vessel"
        SetupFrame27.Tag = "View_Vessel"
        btnSetupVesselLoad.Tag = "View_Vessel"

    End Sub
End Class
