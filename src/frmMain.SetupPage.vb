' Builds the setup page of the main form and responds to its controls. Arrange_Setup_Screen packs
' the setup group boxes the user may see into the shared slot array SF. It records the slot order
' and count in Setup_Calo_Secure and places the boxes on a three-by-three grid. The Next and
' Previous handlers then page through those same slots using that stored count. Setup_Status must
' be set before Arrange_Setup_Screen runs, as the btnSelect2 and btnSelect3 handlers do, because
' it chooses between frames 1 to 18 and frames 20 to 27. ReCalCheck turns radio button states into
' bit values in two text boxes, and every CheckedChanged handler here routes to it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each call repacks the permitted frames from the start. A frame's slot therefore depends on
    ''' how many permitted frames come before it, not on its own number.
    ''' </summary>
    Public Sub Arrange_Setup_Screen()
        Dim I, J, ua, ub As Integer

        ' Slots 2 to 18 first get fresh group boxes that are not placed on the form. Any slot not
        ' taken by a permitted frame then still holds an object, so the later Visible loops over
        ' slots 1 to 18 have something to set.
        For I = 2 To 18
            SF(I) = New System.Windows.Forms.GroupBox
        Next I

        ' False lays out frames 1 to 18 in slots from 1 upward, with paging when there are more
        ' than nine. True lays out frames 20 to 27 in slots from 20 upward.
        If Setup_Status = False Then
            I = 0
            If UserAccess(1, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame1
                SF(I).Text = SUBlockNames(1)
            Else
                ' A frame without access is hidden and gets no slot, so the frames after it move
                ' up one slot.
                SetupFrame1.Visible = False
            End If

            If UserAccess(2, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame2
                SF(I).Text = SUBlockNames(2)
            Else
                SetupFrame2.Visible = False
            End If

            If UserAccess(3, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame3
                SF(I).Text = SUBlockNames(3)
            Else
                SetupFrame3.Visible = False
            End If

            If UserAccess(4, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame4
                SF(I).Text = SUBlockNames(4)
            Else
                SetupFrame4.Visible = False
            End If

            If UserAccess(5, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame5
                SF(I).Text = SUBlockNames(5)
            Else
                SetupFrame5.Visible = False
            End If

            If UserAccess(6, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame6
                SF(I).Text = SUBlockNames(6)
            Else
                SetupFrame6.Visible = False
            End If

            If UserAccess(7, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame7
                SF(I).Text = SUBlockNames(7)
            Else
                SetupFrame7.Visible = False
            End If

            If UserAccess(8, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame8
                SF(I).Text = SUBlockNames(8)
            Else
                SetupFrame8.Visible = False
            End If

            If UserAccess(9, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame9
                SF(I).Text = SUBlockNames(9)
            Else
                SetupFrame9.Visible = False
            End If

            If UserAccess(10, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame10
                SF(I).Text = SUBlockNames(10)
            Else
                SetupFrame10.Visible = False
            End If


            If UserAccess(11, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame11
                SF(I).Text = SUBlockNames(11)
            Else
                SetupFrame11.Visible = False
            End If


            If UserAccess(12, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame12
                SF(I).Text = SUBlockNames(12)
            Else
                SetupFrame12.Visible = False
            End If


            If UserAccess(13, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame13
                SF(I).Text = SUBlockNames(13)
            Else
                SetupFrame13.Visible = False
            End If


            If UserAccess(14, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame14
                SF(I).Text = SUBlockNames(14)
            Else
                SetupFrame14.Visible = False
            End If

            If UserAccess(15, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame15
                SF(I).Text = SUBlockNames(15)
            Else
                SetupFrame15.Visible = False
            End If

            If UserAccess(16, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame16
                SF(I).Text = SUBlockNames(16)
            Else
                SetupFrame16.Visible = False
            End If

            If UserAccess(17, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame17
                SF(I).Text = SUBlockNames(17)
            Else
                SetupFrame17.Visible = False
            End If

            If UserAccess(18, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame18
                SF(I).Text = SUBlockNames(18)
            Else
                SetupFrame18.Visible = False
            End If

            ' Element 0 holds the number of filled slots, and the paging handlers use it as their
            ' upper bound.
            Setup_Calo_Secure(0) = I
            For J = 1 To Setup_Calo_Secure(0)
                ' Each entry maps a display position to the slot of the same number. The paging
                ' handlers read the slots through this map.
                Setup_Calo_Secure(J) = J
                Select Case J
                    Case 1
                        ' The slots form a grid with columns at x 8, 224 and 440 and rows at y 48,
                        ' 200 and 352, so cells are 216 apart across and 152 apart down. Slots 10
                        ' to 18 reuse the same nine positions because they are shown as a second
                        ' page in place of the first.
                        SF(1).Location = New System.Drawing.Point(8, 48)
                    Case 2
                        SF(2).Location = New System.Drawing.Point(224, 48)
                    Case 3
                        SF(3).Location = New System.Drawing.Point(440, 48)
                    Case 4
                        SF(4).Location = New System.Drawing.Point(8, 200)
                    Case 5
                        SF(5).Location = New System.Drawing.Point(224, 200)
                    Case 6
                        SF(6).Location = New System.Drawing.Point(440, 200)
                    Case 7
                        SF(7).Location = New System.Drawing.Point(8, 352)
                    Case 8
                        SF(8).Location = New System.Drawing.Point(224, 352)
                    Case 9
                        SF(9).Location = New System.Drawing.Point(440, 352)
                    Case 10
                        SF(10).Location = New System.Drawing.Point(8, 48)
                    Case 11
                        SF(11).Location = New System.Drawing.Point(224, 48)
                    Case 12
                        SF(12).Location = New System.Drawing.Point(440, 48)
                    Case 13
                        SF(13).Location = New System.Drawing.Point(8, 200)
                    Case 14
                        SF(14).Location = New System.Drawing.Point(224, 200)
                    Case 15
                        SF(15).Location = New System.Drawing.Point(440, 200)
                    Case 16
                        SF(16).Location = New System.Drawing.Point(8, 352)
                    Case 17
                        SF(17).Location = New System.Drawing.Point(224, 352)
                    Case 18
                        SF(18).Location = New System.Drawing.Point(440, 352)
                End Select
            Next J
            ' Every slot is hidden first, placeholders included, so only the page chosen below
            ' becomes visible.
            For I = 1 To 18
                SF(I).Visible = False
            Next I


            ' More than nine filled slots means two pages. For example, with 11, slots 1 to 9 are
            ' shown now, slots 10 and 11 wait for Next, and Previous stays disabled on the first
            ' page.
            If (Setup_Calo_Secure(0) > 9) Then
                btnSetupPrev.Visible = True
                btnSetupNext.Visible = True
                btnSetupNext.Enabled = True
                btnSetupPrev.Enabled = False

                For I = 1 To 9
                    SF(Setup_Calo_Secure(I)).Visible = True
                Next I

                For I = 10 To Setup_Calo_Secure(0)
                    SF(Setup_Calo_Secure(I)).Visible = False
                Next I

            Else

                ' Nine or fewer slots fit on one page, so all are shown and both paging buttons
                ' are hidden and disabled.
                For I = 1 To Setup_Calo_Secure(0)
                    SF(Setup_Calo_Secure(I)).Visible = True
                Next I
                btnSetupPrev.Visible = False
                btnSetupNext.Visible = False
                btnSetupNext.Enabled = False
                btnSetupPrev.Enabled = False
            End If

        Else

            ' Starting at 19 makes the first permitted frame in this group land in slot 20.
            I = 19

            If UserAccess(20, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame20
                SF(I).Text = SUBlockNames(20)
            Else
                SetupFrame20.Visible = False
            End If

            If UserAccess(21, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame21
                SF(I).Text = SUBlockNames(21)
            Else
                SetupFrame21.Visible = False
            End If

            If UserAccess(22, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame22
                SF(I).Text = SUBlockNames(22)
            Else
                SetupFrame22.Visible = False
            End If

            If UserAccess(23, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame23
                SF(I).Text = SUBlockNames(23)
            Else
                SetupFrame23.Visible = False
            End If

            If UserAccess(24, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame24
                SF(I).Text = SUBlockNames(24)
            Else
                SetupFrame24.Visible = False
            End If

            If UserAccess(25, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame25
                SF(I).Text = SUBlockNames(25)
            Else
                SetupFrame25.Visible = False
            End If

            If UserAccess(26, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame26
                SF(I).Text = SUBlockNames(26)
            Else
                SetupFrame26.Visible = False
            End If

            If UserAccess(27, 1) > 0 Then
                I = I + 1
                SF(I) = SetupFrame27
                SF(I).Text = SUBlockNames(27)
            Else
                SetupFrame27.Visible = False
            End If

            ' Here element 0 holds the last used slot number, not a count. For example, three
            ' permitted frames give 22, and none gives 19, in which case the loop below does not
            ' run.
            Setup_Calo_Secure(0) = I
            ' At most eight frames exist in this group, so they fit on one page. This branch sets
            ' no visibility for permitted frames and leaves the paging buttons as they are.
            For J = 20 To Setup_Calo_Secure(0)
                Setup_Calo_Secure(J) = J
                Select Case J
                    Case 20
                        SF(20).Location = New System.Drawing.Point(8, 48)
                    Case 21
                        SF(21).Location = New System.Drawing.Point(224, 48)
                    Case 22
                        SF(22).Location = New System.Drawing.Point(440, 48)
                    Case 23
                        SF(23).Location = New System.Drawing.Point(8, 200)
                    Case 24
                        SF(24).Location = New System.Drawing.Point(224, 200)
                    Case 25
                        SF(25).Location = New System.Drawing.Point(440, 200)
                    Case 26
                        SF(26).Location = New System.Drawing.Point(8, 352)
                    Case 27
                        SF(27).Location = New System.Drawing.Point(224, 352)
                End Select
            Next J
        End If

    End Sub

    ''' <summary>
    ''' Moves from the first page to the second. Slots 1 to 9 are hidden by number, which matches
    ''' the map because the map is the identity. Afterwards only Previous is enabled, since there
    ''' are at most two pages.
    ''' </summary>
    Private Sub btnSetupNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupNext.Click
        'Setup Next Button For screens with more then 9 windows
        Dim I As Integer
        For I = 1 To 9
            SF(I).Visible = False
        Next
        For I = 10 To Setup_Calo_Secure(0)
            SF(Setup_Calo_Secure(I)).Visible = True
        Next
        btnSetupNext.Enabled = False
        btnSetupPrev.Enabled = True
    End Sub

    ''' <summary>
    ''' Reverses btnSetupNext_Click. It hides the second page, shows slots 1 to 9 through the map,
    ''' and leaves only Next enabled.
    ''' </summary>
    Private Sub btnSetupPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupPrev.Click
        'Setup Previous Button For screens with more then 9 windows
        Dim I As Integer
        For I = 10 To Setup_Calo_Secure(0)
            SF(Setup_Calo_Secure(I)).Visible = False
        Next
        For I = 1 To 9
            SF(Setup_Calo_Secure(I)).Visible = True
        Next
        btnSetupNext.Enabled = True
        btnSetupPrev.Enabled = False
    End Sub

    Private Sub btnSelect1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect1.Click
        ' OnlineStatus(14) is called before the main frame switches to 2 and the upload screen is
        ' arranged.
        OnlineStatus((14))
        Frame_Main_Active(2)
        Arrange_Upload_Screen()
    End Sub

    Private Sub btnSelect2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect2.Click
        Frame_Main_Active(3)
        ' The flag must be set before Arrange_Setup_Screen, because it selects frames 1 to 18.
        Setup_Status = False
        Arrange_Setup_Screen()
    End Sub

    Private Sub btnSelect3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect3.Click
        Frame_Main_Active(4)
        ' True makes Arrange_Setup_Screen lay out frames 20 to 27 instead.
        Setup_Status = True
        Arrange_Setup_Screen()
    End Sub



    Private Sub btnSelect4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect4.Click
        ' A new form instance is created and shown without blocking on each click, so repeated
        ' clicks open more windows.
        Dim frmGraphMan As New frmGraphMan
        frmGraphMan.Visible = True
    End Sub

    Private Sub btnSelect5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect5.Click
        Frame_Main_Active(5)
        Arrange_Heap_Screen()
    End Sub

    Private Sub btnSelect6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect6.Click
        Frame_Main_Active(6)
        Arrange_Cali_Screen()
    End Sub

    Private Sub btnSelect7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect7.Click
        ' As with btnSelect4, each click opens a separate non-blocking instance.
        Dim frmSecMan As New frmSecMan
        frmSecMan.Visible = True
    End Sub

    Private Sub StatRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatRefresh.Click
        WhoisThere()
    End Sub

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        OnlineStatus((14))
        ' All upload and duplicate counters are reset to zero, and their labels are refreshed,
        ' before DL_Data runs. This way the display starts from zero instead of the previous run's
        ' totals.
        lbldownload.Text = ""
        lblDLDis.Visible = True
        lblDLCNT.Visible = True
        lblDLCNT.Text = ""
        cntRH = 0
        cntPA = 0
        cntEr = 0
        cntDRH = 0
        cntDPA = 0
        cntPass = 0

        UplNum(2).Text = CStr(cntRH)
        UplNum(3).Text = CStr(cntPA)
        UplNum(4).Text = CStr(cntEr)
        DupNum(2).Text = CStr(cntDRH)
        DupNum(3).Text = CStr(cntDPA)
        ' DupNum(4) is set to a literal 0. cntPass is reset above but not shown here.
        DupNum(4).Text = CStr(0)

        DL_Data()

    End Sub

    Private Sub MenuItem16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Setup_Status = False
        Dim frmLoadSetup As New frmLoadSetup
        frmLoadSetup.Visible = True
    End Sub

    Private Sub MenuItem17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim SaveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        With SaveFileDialog1
            ' The dialog opens in the application folder with a default name. Only the .prg
            ' extension is offered in the filter.
            .InitialDirectory = App.Path
            .Title = "Save CAL2K Setup"
            .Filter = "CAL2K Setup Filess (*.prg)|*.prg"
            .FileName = "CAL2KSet.prg"

            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' The chosen path goes into the shared FileName field, not a parameter, and is set
                ' before Save_SetupFile is called.
                FileName = .FileName

                Save_SetupFile()
            Else
                ' Cancelling returns without calling Save_SetupFile.
                Exit Sub
            End If
        End With
    End Sub


    Public Sub ReCalCheck(ByVal q As Integer)

        Dim ua As Integer

        ' While BuildInProgress is True nothing is changed. Radio changes made while that flag is
        ' set leave the text boxes as they are.
        If BuildInProgress = True Then Exit Sub

        Select Case q

            Case 16

                ' SUBlock16T(1) holds a bit mask as text. Val reads it, giving 0 for empty or
                ' non-numeric text, and CLng rounds any fraction. Each checked On button k sets
                ' bit k-1, so buttons 1 to 6 set bits worth 1 to 32.
                If SUBlock16ROn(1).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) Or 1)
                If SUBlock16ROn(2).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) Or 2)
                If SUBlock16ROn(3).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) Or 4)
                If SUBlock16ROn(4).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) Or 8)
                If SUBlock16ROn(5).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) Or 16)
                If SUBlock16ROn(6).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) Or 32)
                ' The Off buttons are applied after all On buttons, so if On k and Off k were both
                ' checked, the bit ends cleared. Each mask is 255 minus the bit, which also drops
                ' any bits above the low eight. Example: text 5 with On 2 and Off 3 checked gives
                ' 5 Or 2 = 7, then 7 And 251 = 3.
                If SUBlock16ROff(1).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) And 254)
                If SUBlock16ROff(2).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) And 253)
                If SUBlock16ROff(3).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) And 251)
                If SUBlock16ROff(4).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) And 247)
                If SUBlock16ROff(5).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) And 239)
                If SUBlock16ROff(6).Checked = True Then SUBlock16T(1).Text = CStr(CLng(Val(SUBlock16T(1).Text)) And 223)

            Case 17

                ' Bits 0 to 5 of SUBlock17T(1) follow the same rules as case 16.
                If SUBlock17ROn(1).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) Or 1)
                If SUBlock17ROn(2).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) Or 2)
                If SUBlock17ROn(3).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) Or 4)
                If SUBlock17ROn(4).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) Or 8)
                If SUBlock17ROn(5).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) Or 16)
                If SUBlock17ROn(6).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) Or 32)
                ' Button 7 does not set a bit. It writes the whole value 255 into the second text
                ' box.
                If SUBlock17ROn(7).Checked = True Then SUBlock17T(2).Text = CStr(255)
                If SUBlock17ROff(1).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) And 254)
                If SUBlock17ROff(2).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) And 253)
                If SUBlock17ROff(3).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) And 251)
                If SUBlock17ROff(4).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) And 247)
                If SUBlock17ROff(5).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) And 239)
                If SUBlock17ROff(6).Checked = True Then SUBlock17T(1).Text = CStr(CLng(Val(SUBlock17T(1).Text)) And 223)
                ' This runs after On 7, so if both were checked, 253 is the value left in
                ' SUBlock17T(2).
                If SUBlock17ROff(7).Checked = True Then SUBlock17T(2).Text = CStr(253)

        End Select
    End Sub

    Private Sub RadSUOn10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn10.CheckedChanged
        ' All the handlers from here to RadSUOff42 call ReCalCheck(16). The result depends only on
        ' the current checked states and text, and ORing then ANDing with the same masks again
        ' changes nothing. So when several CheckedChanged events fire for one click, the later
        ' calls give the same text.
        ReCalCheck(16)
    End Sub

    Private Sub RadSUOff10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff10.CheckedChanged
        ReCalCheck(16)
    End Sub

    Private Sub RadSUOn38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn38.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOn39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn39.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOn40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn40.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOn41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn41.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOn42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn42.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOff38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff38.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOff39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff39.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOff40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff40.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOff41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff41.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOff42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff42.CheckedChanged
        ReCalCheck(16)
    End Sub


    Private Sub RadSUOn43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn43.CheckedChanged
        ' From here to the end, the handlers route to ReCalCheck(17), which handles both
        ' SUBlock17T text boxes.
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOn44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn44.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOn45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn45.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOn46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn46.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOn47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn47.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOn48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn48.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOn49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn49.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOn50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOn50.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOff43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff43.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOff44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff44.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOff45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff45.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOff46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff46.CheckedChanged
        ReCalCheck(17)
    End Sub


    Private Sub RadSUOff47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSUOff47.CheckedChanged
        ReCalCheck(17)
    End Sub

End Class
