' Drives a live operation screen for an instrument and edits its setup values. A poll timer sends
' command 21 on each tick and refreshes every field from the shared Op record. On a change of the
' status step reported by Ops_Status, it re-lays the screen through Arrange_Screen(Integer). Edits
' to mass, SID, GID, calibration run and lid state are posted through Op.COAdr2, Op.COData and the
' TQue byte queue, and the next tick sends them. Op.BusyDataQue blocks further edits until two
' ticks have passed. The group box bound in Arrange_Screen() shows the live trace or loaded
' playback files, drawn line by line through PBPen.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ADODB
Imports Microsoft.VisualBasic.Compatibility
Imports System.IO

Public Class frmOperation
	Inherits System.Windows.Forms.Form
	Dim Load_Data As Boolean
    ''' <summary>
    ''' Status step last applied to the layout; it starts at 0, so the first tick calls
    ''' Arrange_Screen for whatever step is current, and chkBMass ignores changes until then.
    ''' </summary>
    Dim Stepp As Integer
    ''' <summary>
    ''' Set when step 5 is reached with the calibration box ticked, cleared on step 1; while set in
    ''' step 5 each tick puts "CALIBRATION DONE" at the front of the message line.
    ''' </summary>
    Dim CaliDone As Boolean

    ''' <summary>
    ''' Sets which inputs are editable, enabled or highlighted for status steps 1 to 5; any other
    ''' value changes nothing, and step 3 only moves the bold step marker, leaving the rest as step
    ''' 2 set it.
    ''' </summary>
    Public Sub Arrange_Screen(ByVal Val As Integer)
        Select Case Val
            Case 1
                lblMassIn.Visible = False
                txtMassIn.Visible = True
                ' The text box and its read-only label swap into the same slot at x 176, so only
                ' one of the pair shows for mass, SID and GID.
                txtMassIn.Location = New Point(176, 84)
                lblSIDIn.Visible = False
                txtSIDIn.Visible = True
                txtSIDIn.Location = New Point(176, 112)
                lblGIDIn.Visible = False
                txtGIDIn.Visible = True
                txtGIDIn.Location = New Point(176, 140)
                lblBMassIn.Enabled = True
                chkBMass.Enabled = True
                lblBMass.Enabled = True

                lblDriftLim.Enabled = False
                lblDriftLimIn.Enabled = False
                lblDrift.Enabled = False
                lblDriftIn.Enabled = False
                lblInitialTime.Enabled = False
                lblInitialTimeIn.Enabled = False
                lblFinalTime.Enabled = False
                lblFinalTimeIn.Enabled = False
                lblFinalTimeIn.Text = ""
                lblTempRise.Enabled = False
                lblTempRiseIn.Enabled = False
                lblTempRiseIn.Text = "-"
                lblTempFire.Enabled = False
                lblTempFireIn.Enabled = False
                lblTempFireIn.Text = ""
                lblTemp.Enabled = True
                lblTempIn.Enabled = True
                lblCV.Enabled = False
                lblCVIn.Enabled = False
                lblCVDis.Enabled = False
                lblCalNum.Enabled = True
                lblCalUseIn.Enabled = True
                lblCalStatus.Enabled = True
                lblCalStatusIn.Enabled = True
                lblDate.Enabled = True
                lblDateIn.Enabled = True
                chkCaliRun.Enabled = True

                ' Exactly one step label is enabled and bold per case, marking the current step;
                ' the others are reset to regular weight.
                lblStep1.Enabled = True
                lblStep1.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                lblStep2.Enabled = False
                lblStep2.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep3.Enabled = False
                lblStep3.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep4.Enabled = False
                lblStep4.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep5.Enabled = False
                lblStep5.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' From step 2 on, mass, SID and GID become read-only labels, and the drift and
            ' initial-time readings are enabled.
            Case 2
                lblMassIn.Visible = True
                txtMassIn.Visible = False
                lblMassIn.Location = New Point(176, 84)
                lblSIDIn.Visible = True
                txtSIDIn.Visible = False
                lblSIDIn.Location = New Point(176, 112)
                lblGIDIn.Visible = True
                txtGIDIn.Visible = False
                lblGIDIn.Location = New Point(176, 140)
                lblBMassIn.Enabled = False
                chkBMass.Enabled = False
                lblBMass.Enabled = False

                lblDriftLim.Enabled = True
                lblDriftLimIn.Enabled = True
                lblDrift.Enabled = True
                lblDriftIn.Enabled = True
                lblInitialTime.Enabled = True
                lblInitialTimeIn.Enabled = True
                lblFinalTime.Enabled = False
                lblFinalTimeIn.Enabled = False
                lblTempRise.Enabled = False
                lblTempRiseIn.Enabled = False
                lblTempFire.Enabled = False
                lblTempFireIn.Enabled = False
                lblTemp.Enabled = True
                lblTempIn.Enabled = True
                lblCV.Enabled = False
                lblCVIn.Enabled = False
                lblCVDis.Enabled = False
                lblCalNum.Enabled = False
                lblCalUseIn.Enabled = False
                lblCalStatus.Enabled = False
                lblCalStatusIn.Enabled = False
                lblDate.Enabled = False
                lblDateIn.Enabled = False
                chkCaliRun.Enabled = False

                lblStep1.Enabled = False
                lblStep1.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep2.Enabled = True
                lblStep2.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                lblStep3.Enabled = False
                lblStep3.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep4.Enabled = False
                lblStep4.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep5.Enabled = False
                lblStep5.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 3
                lblStep1.Enabled = False
                lblStep1.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep2.Enabled = False
                lblStep2.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep3.Enabled = True
                lblStep3.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                lblStep4.Enabled = False
                lblStep4.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep5.Enabled = False
                lblStep5.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' Step 4 enables the final time, temperature rise, fire temperature and calorific
            ' value readings; drift and setup fields are disabled.
            Case 4
                lblMassIn.Visible = True
                txtMassIn.Visible = False
                lblMassIn.Location = New Point(176, 84)
                lblSIDIn.Visible = True
                txtSIDIn.Visible = False
                lblSIDIn.Location = New Point(176, 112)
                lblGIDIn.Visible = True
                txtGIDIn.Visible = False
                lblGIDIn.Location = New Point(176, 140)
                lblBMassIn.Enabled = False
                chkBMass.Enabled = False
                lblBMass.Enabled = False

                lblDriftLim.Enabled = False
                lblDriftLimIn.Enabled = False
                lblDrift.Enabled = False
                lblDriftIn.Enabled = False
                lblInitialTime.Enabled = False
                lblInitialTimeIn.Enabled = False
                lblFinalTime.Enabled = True
                lblFinalTimeIn.Enabled = True
                lblTempRise.Enabled = True
                lblTempRiseIn.Enabled = True
                lblTempFire.Enabled = True
                lblTempFireIn.Enabled = True
                lblTemp.Enabled = True
                lblTempIn.Enabled = True
                lblCV.Enabled = True
                lblCVIn.Enabled = True
                lblCVDis.Enabled = True
                lblCalNum.Enabled = False
                lblCalUseIn.Enabled = False
                lblCalStatus.Enabled = False
                lblCalStatusIn.Enabled = False
                lblDate.Enabled = False
                lblDateIn.Enabled = False
                chkCaliRun.Enabled = False

                lblStep1.Enabled = False
                lblStep1.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep2.Enabled = False
                lblStep2.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep3.Enabled = False
                lblStep3.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep4.Enabled = True
                lblStep4.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                lblStep5.Enabled = False
                lblStep5.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' Step 5 leaves only the calorific value readings enabled; the temperature reading is
            ' disabled too.
            Case 5
                lblMassIn.Visible = True
                txtMassIn.Visible = False
                lblMassIn.Location = New Point(176, 84)
                lblSIDIn.Visible = True
                txtSIDIn.Visible = False
                lblSIDIn.Location = New Point(176, 112)
                lblGIDIn.Visible = True
                txtGIDIn.Visible = False
                lblGIDIn.Location = New Point(176, 140)
                lblBMassIn.Enabled = False
                chkBMass.Enabled = False
                lblBMass.Enabled = False

                lblDriftLim.Enabled = False
                lblDriftLimIn.Enabled = False
                lblDrift.Enabled = False
                lblDriftIn.Enabled = False
                lblInitialTime.Enabled = False
                lblInitialTimeIn.Enabled = False
                lblFinalTime.Enabled = False
                lblFinalTimeIn.Enabled = False
                lblTempRise.Enabled = False
                lblTempRiseIn.Enabled = False
                lblTempFire.Enabled = False
                lblTempFireIn.Enabled = False
                lblTemp.Enabled = False
                lblTempIn.Enabled = False
                lblCV.Enabled = True
                lblCVIn.Enabled = True
                lblCVDis.Enabled = True
                lblCalNum.Enabled = False
                lblCalUseIn.Enabled = False
                lblCalStatus.Enabled = False
                lblCalStatusIn.Enabled = False
                lblDate.Enabled = False
                lblDateIn.Enabled = False
                chkCaliRun.Enabled = False

                lblStep1.Enabled = False
                lblStep1.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep2.Enabled = False
                lblStep2.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep3.Enabled = False
                lblStep3.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep4.Enabled = False
                lblStep4.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lblStep5.Enabled = True
                lblStep5.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        End Select
    End Sub
    ''' <summary>
    ''' Shows only FrameSec(index) and brings it to the front; an index outside 1 to 3 hides all
    ''' three frames.
    ''' </summary>
    Public Sub Frame_Sec_Active(ByVal index As Integer)
        Dim Ctr As Short

        For Ctr = 1 To 3
            If index = Ctr Then
                FrameSec(Ctr).Visible = True
                FrameSec(Ctr).BringToFront()
            Else : FrameSec(Ctr).Visible = False
            End If
        Next Ctr

    End Sub
    ''' <summary>
    ''' Switches the graph to the temperature trace and shows the checkboxes that pick average and
    ''' all-sensor lines. Unlike the other two selectors, it does not clear the frame before
    ''' redrawing.
    ''' </summary>
    Private Sub btnSelect1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TDrawWhat = 1
        GDrawFrame.Text = TempFields(17)
        chkTAll.Visible = True
        chkTAve.Visible = True
        ' Redraws up to the current sample: with TDrawPos 160 and TDrawJump 8, DrawPointAgain gets
        ' 20.
        DrawPointAgain(CInt(TDrawPos / TDrawJump))
    End Sub
    Private Sub btnSelect2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Lines drawn through CreateGraphics are not kept by the control, so clearing and
        ' refreshing wipes the previous trace before the drift trace is drawn.
        GDrawFrame.CreateGraphics.Clear(Color.White)
        GDrawFrame.Refresh()
        TDrawWhat = 2
        GDrawFrame.Text = TempFields(18)
        chkTAll.Visible = False
        chkTAve.Visible = False
        DrawPointAgain(CInt(TDrawPos / TDrawJump))
    End Sub
    Private Sub btnSelect3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GDrawFrame.CreateGraphics.Clear(Color.White)
        GDrawFrame.Refresh()
        TDrawWhat = 3
        ' The title suffix follows the display unit in CFG.Display; a value other than 1, 2 or 3
        ' leaves the title text as it was.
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
    ''' Fills entries 1 to 250 of ComboUserId with their own index.
    ''' </summary>
    Public Sub Clear_All_Functions()
        Dim Ctr As Short
        For Ctr = 1 To 250
            ComboUserId(Ctr) = Ctr
        Next Ctr
    End Sub
    ''' <summary>
    ''' Sends command 23 with zero address, length and data, and resets the draw position for the
    ''' next opening.
    ''' </summary>
    Private Sub frmOperation_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Marks the graph as inactive before the exit command is set up and sent through
        ' CommSendPing.
        TDActive = False
        PState = 7
        COCmd = 23
        COAdr1 = 0
        ' Writes a trace line to file number 11, so that file must already be open.
        PrintLine(11, "2 --- COAdr2 has been zeroed")
        COAdr2 = 0
        COLen = 0
        COData = 0
        frmMain.DefInstance.CommSendPing("Ping-Graph Screen exit")
        ' Zeroed so the next opening starts drawing at the left edge.
        TDrawPos = 0
    End Sub
    Private Sub frmGraphMan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Binds the graph label and frame references first, since the draw routines use them.
        Call Arrange_Screen()
        TDActive = True
        Me.Text = CFG.Product_Name & " - Operation Screen   by " & CFG.Comp_ID
        ' 900 ms is the idle poll rate; edit handlers drop it to 1 ms to send at once, and the
        ' tick after a send sets 800 ms.
        PollTimer.Interval = 900
        ' An empty queue, so that an edit before the first poll starts at slot 1.
        TQue(0) = 1
        PollTimer.Enabled = True

        ' Sends an initial ping on load, then resets the live graph to the temperature trace at
        ' position zero.
        frmMain.DefInstance.CommSendPing("Ping-Graph screen load")
        TDrawPos = 0
        TDrawWhat = 1
        GDrawFrame.Text = TempFields(17)
        TDrawComplete = False

    End Sub
    ''' <summary>
    ''' Runs the poll cycle: it advances the edit handshake, sends any queued edit or a plain poll,
    ''' copies Op into the screen, re-lays it on a step change, and rebuilds the message line.
    ''' </summary>
    Private Sub PollTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PollTimer.Tick
        ' Two-tick handshake: the first tick after an edit sets BusySending, and the second clears
        ' both flags and sets the rate back to 800 ms. Edit handlers refuse input until that
        ' second tick.
        If Op.BusyDataQue Then
            If Op.BusySending = False Then
                Op.BusySending = True
            Else
                Op.BusySending = False
                Op.BusyDataQue = False
                PollTimer.Enabled = False
                PollTimer.Interval = 800
                PollTimer.Enabled = True
            End If
        End If
        '    Gets formatted version of data from the cal2k and polls
        PState = 16
        COCmd = 21
        COAdr1 = 0
        ' A queued edit is sent once: the address and data are copied into the command fields and
        ' Op is zeroed, so the next tick falls back to polling.
        If Op.COAdr2 > 0 Then
            COAdr2 = CShort(Op.COAdr2)
            COData = CShort(Op.COData)
            COLen = 0
            ' Set when an edit is sent, so the plain poll below is skipped until the lid-closed
            ' branch further down clears it.
            CMD21SendMass = True
            frmMain.DefInstance.CommSendPing("Operation Sending Data")
            Op.COAdr2 = 0
            Op.COData = 0
        Else
            ' While CMD21SendMass is set and nothing is queued, nothing new is sent on this tick.
            If Not (CMD21SendMass) Then
                COAdr2 = 0
                COLen = 0
                COData = 1
                frmMain.DefInstance.CommSendPing("Ping-Operation Poll process")
            End If

        End If

        ' A box the user is editing (its Busy flag set by KeyPress) is not overwritten, so typing
        ' is not replaced by the polled value.
        If Not Op.BusyMass Then
            txtMassIn.Text = Period_CommaVal(Op.Mass)
        End If
        If Not Op.BusySID Then
            txtSIDIn.Text = Op.SID
        End If
        If Not Op.BusyGID Then
            txtGIDIn.Text = Op.GID
        End If


        ' Colours the mass box red when OP_MassOK rejects the current mass, and white otherwise.
        If Not OP_MassOK() Then
            txtMassIn.BackColor = Color.Red
        Else
            txtMassIn.BackColor = Color.White
        End If

        lblMassIn.Text = Period_CommaVal(Op.Mass)

        ' With a mass of 0 in Op.BMass, the bomb-mass controls are disabled and show "0";
        ' otherwise they show the value and can be used.
        If Op.BMass = 0 Then
            lblBMassIn.Enabled = False
            chkBMass.Enabled = False
            lblBMass.Enabled = False

            lblBMassIn.Text = "0"
        Else
            lblBMassIn.Enabled = True
            chkBMass.Enabled = True
            lblBMass.Enabled = True

            lblBMassIn.Text = Period_CommaVal(Op.BMass)
        End If

        ' The calibration details are enabled only while a calibration run is ticked.
        If chkCaliRun.Checked Then
            lblDateIn.Enabled = True
            lblCalStatusIn.Enabled = True
            lblCalUseIn.Enabled = True

        Else
            lblDateIn.Enabled = False
            lblCalStatusIn.Enabled = False
            lblCalUseIn.Enabled = False
        End If

        lblSIDIn.Text = Op.SID
        lblGIDIn.Text = Op.GID
        lblDriftLimIn.Text = Period_CommaVal(Op.DriftLimit)
        lblDateIn.Text = Op.CaliDate
        lblCalUseIn.Text = Op.CaliNum
        lblCalStatusIn.Text = Op.CaliDetails
        lblCVIn.Text = Period_CommaVal(Op.CV)
        lblTempIn.Text = Period_CommaVal(Op.Temp)

        ' In setup (step 1) drift and initial time are blanked, since they are only shown from
        ' step 2.
        If Ops_Status() = 1 Then
            lblDriftIn.Text = ""
            lblInitialTimeIn.Text = ""
        Else
            lblDriftIn.Text = Period_CommaVal(Op.Drift)
            lblInitialTimeIn.Text = Period_CommaVal(Op.InitialTime)
        End If

        ' Before step 3 the fire results show "-" and mass entry stays open. From step 3 the
        ' results are shown and mass entry is locked. This overrides Arrange_Screen on every tick
        ' except the one where the step changes.
        If Ops_Status() < 3 Then
            lblTempRiseIn.Text = "-"
            lblTempFireIn.Text = "-"
            lblFinalTimeIn.Text = "-"

            chkBMass.Enabled = True
            lblBMassIn.Enabled = True
            txtMassIn.Enabled = True
        Else
            lblTempRiseIn.Text = Period_CommaVal(Op.TempRise)
            lblTempFireIn.Text = Period_CommaVal(Op.TempFire)
            lblFinalTimeIn.Text = Period_CommaVal(Op.FinalTime)

            chkBMass.Enabled = False
            lblBMassIn.Enabled = False
            txtMassIn.Enabled = False
        End If

        ' The lid button text follows the reported lid state. It can be clicked only under PC
        ' control or in steps 1, 2 and 5, which the step Select below re-enables.
        If OP_Lid_closed() Then
            btnOpenClosed.Text = "Lid Closed"

        Else
            btnOpenClosed.Text = "Lid Open"
        End If
        If OP_PC_LidControl() Then
            btnUserPC.Text = "PC Controlled"
            btnOpenClosed.Enabled = True
            If OP_PC_LidClosed() Then
                btnOpenClosed.Text = "Lid Closed"
                ' The only place CMD21SendMass is cleared, which lets plain polls resume once the
                ' PC has closed the lid.
                CMD21SendMass = False
            End If
        Else
            btnUserPC.Text = "User Controlled"
            btnOpenClosed.Enabled = False
        End If
        lblCVDis.Text = Display_BTU_Word()

        ' Step 1 resets CaliDone and the value colour. Step 4 locks the lid button. Step 5 marks
        ' the result green.
        Select Case Ops_Status()
            Case 1
                lblTitle.Text = "Operation - Setup"
                btnOpenClosed.Enabled = True
                CaliDone = False
                lblCVIn.BackColor = Color.White
            Case 2
                lblTitle.Text = "Operation - Initial"
                btnOpenClosed.Enabled = True
            Case 3
                lblTitle.Text = "Operation - Fire"
            Case 4
                lblTitle.Text = "Operation - Main"
                btnOpenClosed.Enabled = False
            Case 5
                lblTitle.Text = "Operation - Determination Done"
                btnOpenClosed.Enabled = True
                ' Unticking the box here raises chkCaliRun_CheckedChanged. That queues a "0" to
                ' address 5, unless an edit is already in the queue.
                If chkCaliRun.Checked Then
                    chkCaliRun.Checked = False
                    lblMessageIn.Text = "CALIBRATION DONE"
                    CaliDone = True
                End If
                lblCVIn.BackColor = Color.LawnGreen
        End Select

        ' The layout is re-applied only when the step changes, so the tick's own Enabled settings
        ' above win on all later ticks of the same step.
        If Stepp <> Ops_Status() Then
            Stepp = Ops_Status()
            Arrange_Screen(Stepp)
        End If

        ' The message line is rebuilt from scratch every tick from the calibration-done state and
        ' the status flags below. Each flag appends its own text.
        lblMessageIn.Text = ""
        If CaliDone And Ops_Status() = 5 Then
            lblMessageIn.Text = "CALIBRATION DONE "
        End If

        ' Each flag adds its own phrase with a trailing space, so several messages show side by
        ' side in this fixed order.
        If OP_Bomb_Fault() Then
            lblMessageIn.Text = lblMessageIn.Text & "Vessel Missing "
        End If

        If OP_Bomb_Mass() Then
            lblMessageIn.Text = lblMessageIn.Text & "Vessel Mass "
        End If

        If OP_Upl_Repeat() Then
            lblMessageIn.Text = lblMessageIn.Text & "Upload Repeat "
        End If

        If OP_Forced_Cal() Then
            lblMessageIn.Text = lblMessageIn.Text & "Forced Calibration "
        End If


        If OP_Cal_ON() Then
            lblMessageIn.Text = lblMessageIn.Text & "Calibration ON "
        End If


        If OP_Bomb_Disabled() Then
            lblMessageIn.Text = lblMessageIn.Text & "Vessel Disabled "
        End If


        If OP_Fire_Volt() Then
            lblMessageIn.Text = lblMessageIn.Text & "Fire Voltage "
        End If


        If OP_Bomb_UnSave() Then
            lblMessageIn.Text = lblMessageIn.Text & "Vessel UnSave "
        End If

        If OP_Near_Recon() Then
            lblMessageIn.Text = lblMessageIn.Text & "Vessel near recon "
        End If
        If OP_No_Wire() Then
            lblMessageIn.Text = lblMessageIn.Text & "No Firing Wire "
        End If
        If OP_Temp_Warn() Then
            lblMessageIn.Text = lblMessageIn.Text & "Temp Warning "
        End If
        If OP_MissFire() Then
            lblMessageIn.Text = lblMessageIn.Text & "MISS FIRE - RESULT ABORTED "
        End If
        If OP_Bomb_IniFault() Then
            lblMessageIn.Text = lblMessageIn.Text & "Vessel Ini Fault "
        End If
        If OP_No_SID() Then
            lblMessageIn.Text = lblMessageIn.Text & "No SID "
        End If
        If OP_No_Mass() Then
            lblMessageIn.Text = lblMessageIn.Text & "No Mass"
        End If

    End Sub
    ''' <summary>
    ''' Binds the shared graph references to this form's designer controls and labels the time axis.
    ''' The New objects are replaced by the designer controls at once, except lblTFire, which keeps
    ''' its new label.
    ''' </summary>
    Public Sub Arrange_Screen()
        Dim Ctr As Integer

        GDrawFrame = New System.Windows.Forms.GroupBox
        GDrawFrame = FrameDraw
        lblTMin = New System.Windows.Forms.Label
        lblTMax = New System.Windows.Forms.Label
        lblTMin = lblTMini
        lblTMax = lblTMaxi

        lblTMax.AutoSize = True
        lblTMin.AutoSize = True

        lblTMin.BringToFront()
        lblTMax.BringToFront()

        lblTDrift = New System.Windows.Forms.Label
        lblTFire = New System.Windows.Forms.Label

        lblTDrift = lblShowDrift
        lblTDrift.BringToFront()
        ' A 2-pixel-wide, 312-high label placed at x 160, matching the 312-pixel plot height used
        ' in DrawPointAgain.
        lblTFire.Size = New System.Drawing.Size(2, 312)
        lblTFire.Location = New System.Drawing.Point(160, 10)

        ' Indexes 1 to 8 of lblTTime and lblTTimeL are filled here; index 0 is not set by this
        ' method.
        For Ctr = 1 To 8
            lblTTime(Ctr) = New System.Windows.Forms.Label
            lblTTimeL(Ctr) = New System.Windows.Forms.Label
        Next Ctr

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

        ' The axis reads 2 and 1 minutes before the middle label at index 3, then 1 to 5 minutes
        ' after it.
        lblTTime(1).Text = "2Min"
        lblTTime(2).Text = "1Min"
        lblTTime(3).Text = TempFields(16)
        lblTTime(4).Text = "1Min"
        lblTTime(5).Text = "2Min"
        lblTTime(6).Text = "3Min"
        lblTTime(7).Text = "4Min"
        lblTTime(8).Text = "5Min"

    End Sub
    ''' <summary>
    ''' Only flags a scale change; this method does not redraw.
    ''' </summary>
    Private Sub chkShowAll8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ScaleChange = True
    End Sub
    Private Sub chkShowJustAve_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ScaleChange = True
    End Sub
    ''' <summary>
    ''' Zeroes the start and end row indexes of playback slots 1 to 4, clears the frame and opens
    ''' the log-loading form.
    ''' </summary>
    Private Sub btnSelect4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Ctr As Integer
        Dim frm As frmLoadTLogg
        For Ctr = 1 To 4
            TDPlayBack(Ctr, 0, 1) = 0.0#
            TDPlayBack(Ctr, 0, 0) = 0.0#
        Next Ctr
        GDrawFrame.CreateGraphics.Clear(Color.White)
        GDrawFrame.Refresh()
        frm = New frmLoadTLogg
        frm.Visible = True
    End Sub
    ''' <summary>
    ''' Rescales, then draws every loaded playback file. The one whose radio button is checked is
    ''' drawn last, so its full-colour lines lie on top of the salmon ones.
    ''' </summary>
    Public Sub PBMaster()
        Dim Ctr, LastPB As Integer
        PBMinMax()
        ' The file count is kept as text in TDPB_Files(0, 0); with a count of 0 nothing is drawn
        ' in this loop.
        For Ctr = 1 To CInt(TDPB_Files(0, 0))
            If radTDPlayB(Ctr).Checked Then
                LastPB = Ctr
            Else
                PBPoints(Ctr)
            End If
        Next Ctr
        ' If none of files 1 to count is checked, LastPB stays 0, so radio button 0 decides
        ' whether PBPoints(0) is drawn.
        If radTDPlayB(LastPB).Checked Then
            PBPoints(LastPB)
        End If
    End Sub
    ''' <summary>
    ''' Widens the temperature and energy ranges to cover every playback row, then pads them and
    ''' falls back to defaults. The drift range is fixed instead.
    ''' </summary>
    Public Sub PBMinMax()
        Dim Ctr1, Ctr2, Ctr3 As Integer
        Dim Btu2Other1, Btu2Other2 As Single
        ' Both numbers are given in BTU and converted to the display unit. The first is the energy
        ' padding, the second the default energy maximum.
        Btu2Other1 = Btu_to_Other(43.0!)
        Btu2Other2 = Btu_to_Other(14187.0!)
        ' Positive bounds from a previous call have their padding removed. The scan below can only
        ' lower the minimum or raise the maximum, so the range widens but never narrows between
        ' calls.
        If TDEnergyMin <= 0 Or TDEnergyMax <= 0 Then
            TDEnergyMin = 0
            TDEnergyMax = Btu2Other2
        Else
            TDEnergyMin = TDEnergyMin + Btu2Other1
            TDEnergyMax = TDEnergyMax - Btu2Other1
        End If
        ' With no earlier range, the minimum starts at 30 and the maximum at 20. Any temperature
        ' below 30 then becomes the minimum and any above 20 the maximum.
        If TDrawMin <= 0 Or TDrawMax <= 0 Then
            TDrawMin = 30
            TDrawMax = 20
        Else
            TDrawMin = TDrawMin + 0.1
            TDrawMax = TDrawMax - 0.1
        End If
        ' Row 0 of each file holds its first and last row index; rows in that span are scanned.
        For Ctr1 = 1 To CInt(TDPB_Files(0, 0))
            For Ctr3 = CInt(TDPlayBack(Ctr1, 0, 0)) To CInt(TDPlayBack(Ctr1, 0, 1))
                For Ctr2 = 0 To 9
                    ' Column 1 is the drift column and is left out; columns 0 and 2 to 9 are
                    ' temperatures. Zeros are skipped for the minimum only.
                    If Ctr2 <> 1 Then
                        If TDrawMin > TDPlayBack(Ctr1, Ctr3, Ctr2) And TDPlayBack(Ctr1, Ctr3, Ctr2) <> 0.0# Then
                            TDrawMin = TDPlayBack(Ctr1, Ctr3, Ctr2)
                        End If
                        If TDrawMax < TDPlayBack(Ctr1, Ctr3, Ctr2) Then
                            TDrawMax = TDPlayBack(Ctr1, Ctr3, Ctr2)
                        End If
                    End If
                Next Ctr2
                ' Column 10 holds energy in BTU, converted before comparison.
                If TDEnergyMin > Btu_to_Other(TDPlayBack(Ctr1, Ctr3, 10)) Then
                    TDEnergyMin = Btu_to_Other(TDPlayBack(Ctr1, Ctr3, 10))
                End If
                If TDEnergyMax < Btu_to_Other(TDPlayBack(Ctr1, Ctr3, 10)) Then
                    TDEnergyMax = Btu_to_Other(TDPlayBack(Ctr1, Ctr3, 10))
                End If
            Next Ctr3
        Next Ctr1
        ' Pads the temperature range by 0.1 each side: a scanned 22.35 to 24.80 becomes 22.25 to
        ' 24.90. Negative, inverted or narrower-than-0.2 ranges fall back to 20 to 30.
        TDrawMin = TDrawMin - 0.1
        TDrawMax = TDrawMax + 0.1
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
        ' Energy is padded by the converted margin and reset to the default if it falls below
        ' minus the margin or is inverted. A slightly negative minimum is clamped to 0.
        TDEnergyMin = TDEnergyMin - Btu2Other1
        TDEnergyMax = TDEnergyMax + Btu2Other1
        If TDEnergyMin < -Btu2Other1 Then
            TDEnergyMin = 0
            TDEnergyMax = Btu2Other2
        End If
        If TDEnergyMax <= TDEnergyMin Then
            TDEnergyMin = 0
            TDEnergyMax = Btu2Other2
        End If
        If TDEnergyMin < 0 Then
            TDEnergyMin = 0
        End If
        ' The min and max labels show the range of the trace being viewed.
        Select Case TDrawWhat
            Case 1
                lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(DecimalFormat(TDrawMin, 2))
                lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(DecimalFormat(TDrawMax, 2))
            Case 2
                lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(DecimalFormat(TDriftMin, 2))
                lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(DecimalFormat(TDriftMax, 2))
            Case 3
                lblTMin.Text = TempFields(13) & " = " & Period_CommaVal(DecimalFormat(TDEnergyMin, 2))
                lblTMax.Text = TempFields(14) & " = " & Period_CommaVal(DecimalFormat(TDEnergyMax, 2))
        End Select
        ' These are set after the labels, so on a drift view the labels show the drift values held
        ' before this call.
        TDrawJump = 8
        TDriftMin = -0.2
        TDriftMax = 0.2

    End Sub
    ''' <summary>
    ''' Redraws the live trace from the shared TDraw0 to TDraw9 and TDrift arrays up to sample pos.
    ''' Each sample is TDrawJump pixels wide.
    ''' </summary>
    Public Sub DrawPointAgain(ByVal pos As Integer)
        Dim Leng, Leng2, Ctr As Integer
        Dim Bot As Integer = 324
        Dim Top, Cal As Single
        Dim LenJust2 As Integer = 560
        ' The backslash binds tighter, so the scale is 312 pixels over the range. For 20 to 30
        ' degrees that gives 31.2 px per degree, and 25 degrees plots at y = 324 - 5 × 31.2 = 168.
        Select Case TDrawWhat
            Case 1
                ' Temp display 
                TDrawCal = (Bot - 24 \ 2) / (TDrawMax - TDrawMin)
            Case 2
                ' Drift display
                TDrawCal = (Bot - 24 \ 2) / (TDriftMax - TDriftMin)
            Case 3
                ' Energy display
                TDrawCal = (Bot - 24 \ 2) / (TDEnergyMax - TDEnergyMin)
        End Select
        PrintLine(11, "T0=" & T0 & " T1=" & T1 & " T2=" & T2 & " T3=" & T3 & " T4=" & T4 & " T5=" & T5 & " T6=" & T6 & " T7=" & T7 & " T8=" & T8 & " T9=" & T9 & " TDrift=" & TDrift(pos) & " Pos=" & pos)
        ' Before sample 21 every sample is drawn. Later, only the TDrawFirePos samples before slot
        ' 21 are drawn from the history, so after the fire only the pre-fire part up to the fire
        ' position reappears.
        If pos < 21 Then
            Leng = pos
        Else : Leng = TDrawFirePos
        End If
        Leng2 = 21 - Leng
        ' Slots run 21 - Leng to 20. With pos 5 that is slots 16 to 20: slot 16 gets a flat stub,
        ' and 17 to 20 are joined to the previous slot.
        For Ctr = Leng2 To 20
            ' The first slot has no predecessor, so its segment uses the same y at both ends.
            If Ctr = (21 - Leng) Then
                Select Case TDrawWhat
                    Case 1
                        ' Temp display 
                        If chkTAve.Checked = True Then
                            Top = Bot - ((TDraw0(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw0(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                        End If
                        If chkTAll.Checked = True Then
                            Top = Bot - ((TDraw1(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw1(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 1, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw2(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw2(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 2, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw3(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw3(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 3, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw4(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw4(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 4, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw5(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw5(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 5, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw6(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw6(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 6, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw7(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw7(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 7, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw8(Ctr) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw8(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 8, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                        End If
                    Case 2
                        ' Drift Display
                        Top = Bot - ((TDrift(Ctr) - TDriftMin) * TDrawCal)
                        Cal = Bot - ((TDrift(Ctr) - TDriftMin) * TDrawCal)
                        Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                    Case 3
                        ' Energy Display
                        Top = Bot - ((TDraw9(Ctr) - TDEnergyMin) * TDrawCal)
                        Cal = Bot - ((TDraw9(Ctr) - TDEnergyMin) * TDrawCal)
                        ' Energy y values more than 3 px down are held at Bot - 2, so the line
                        ' stays visible above the bottom edge. A y of 323 becomes 322.
                        If Top > Bot - 3 Then
                            Top = Bot - 2
                        End If
                        If Cal > Bot - 3 Then
                            Cal = Bot - 2
                        End If
                        Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                End Select
            End If
            ' Later slots join the previous sample to this one, and the numeric readout shows the
            ' last step's change.
            If Ctr > 21 - Leng Then
                Select Case TDrawWhat
                    Case 1
                        ' Temp display 
                        If chkTAve.Checked = True Then
                            Top = Bot - ((TDraw0(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw0(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            ' Shows the change in average temperature between the last two drawn
                            ' samples to 5 decimals.
                            lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDraw0(Ctr) - TDraw0(Ctr - 1), 5))
                        End If
                        If chkTAll.Checked = True Then
                            Top = Bot - ((TDraw1(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw1(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 1, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw2(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw2(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 2, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw3(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw3(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 3, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw4(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw4(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 4, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw5(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw5(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 5, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw6(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw6(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 6, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw7(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw7(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 7, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw8(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw8(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 8, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                        End If
                    Case 2
                        ' Drift Display
                        Top = Bot - ((TDrift(Ctr - 1) - TDriftMin) * TDrawCal)
                        Cal = Bot - ((TDrift(Ctr) - TDriftMin) * TDrawCal)
                        Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                        lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDrift(Ctr), 5))
                    Case 3
                        ' Energy Display
                        Top = Bot - ((TDraw9(Ctr - 1) - TDEnergyMin) * TDrawCal)
                        Cal = Bot - ((TDraw9(Ctr) - TDEnergyMin) * TDrawCal)
                        If Top > Bot - 3 Then
                            Top = Bot - 2
                        End If
                        If Cal > Bot - 3 Then
                            Cal = Bot - 2
                        End If
                        Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                End Select
            End If
        Next Ctr
        ' From sample 21 the trace continues past the history window up to pos, with each step
        ' joined to the previous one.
        If pos >= 21 Then
            For Ctr = 21 To pos
                If Ctr = pos Then

                    ' The drift label appears once the loop reaches the newest sample.
                    lblTDrift.Visible = True
                End If
                Select Case TDrawWhat
                    Case 1
                        ' Temp display 
                        If chkTAve.Checked = True Then
                            Top = Bot - ((TDraw0(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw0(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDraw0(Ctr) - TDraw0(Ctr - 1), 5))
                        End If
                        If chkTAll.Checked = True Then
                            Top = Bot - ((TDraw1(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw1(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 1, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw2(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw2(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 2, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw3(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw3(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 3, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw4(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw4(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 4, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw5(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw5(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 5, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw6(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw6(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 6, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw7(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw7(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 7, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                            Top = Bot - ((TDraw8(Ctr - 1) - TDrawMin) * TDrawCal)
                            Cal = Bot - ((TDraw8(Ctr) - TDrawMin) * TDrawCal)
                            Call PBPen(0, 8, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                        End If
                    Case 2
                        ' Drift Display
                        Top = Bot - ((TDrift(Ctr - 1) - TDriftMin) * TDrawCal)
                        Cal = Bot - ((TDrift(Ctr) - TDriftMin) * TDrawCal)
                        Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                        lblTSV(10).Text = Period_CommaVal(DecimalFormat(TDrift(Ctr), 5))
                    Case 3
                        ' Energy Display
                        Top = Bot - ((TDraw9(Ctr - 1) - TDEnergyMin) * TDrawCal)
                        Cal = Bot - ((TDraw9(Ctr) - TDEnergyMin) * TDrawCal)
                        If Top > Bot - 3 Then
                            Top = Bot - 2
                        End If
                        If Cal > Bot - 3 Then
                            Cal = Bot - 2
                        End If
                        Call PBPen(0, 0, (Ctr - 1) * TDrawJump, Top, Ctr * TDrawJump, Cal)
                End Select
            Next Ctr
        End If
    End Sub
    ''' <summary>
    ''' Draws one playback file. Its rows run from the start to the end index in row 0, and x is
    ''' (row - 1) × TDrawJump.
    ''' </summary>
    Public Sub PBPoints(ByVal PBNum As Integer)
        Dim Ctr, Ctr1 As Integer
        Dim Bot As Integer = 324
        Dim Top, Cal As Single
        Dim LenJust2 As Integer = 560

        Select Case TDrawWhat
            Case 1
                ' Temp display 
                TDrawCal = (Bot - 24 \ 2) / (TDrawMax - TDrawMin)
            Case 2
                ' Drift display
                TDrawCal = (Bot - 24 \ 2) / (TDriftMax - TDriftMin)
            Case 3
                ' Energy display
                TDrawCal = (Bot - 24 \ 2) / (TDEnergyMax - TDEnergyMin)
        End Select
        PrintLine(11, "Redrawing the Graph")
        ' Here Cal is the y of the previous row and Top the y of this row; the first row draws a
        ' flat stub.
        For Ctr = CInt(TDPlayBack(PBNum, 0, 0)) To CInt(TDPlayBack(PBNum, 0, 1))
            Select Case TDrawWhat
                Case 1
                    If chkTAve.Checked = True Then
                        ' Temperature Average
                        If Ctr = TDPlayBack(PBNum, 0, 0) Then
                            Cal = Bot - ((TDPlayBack(PBNum, Ctr, 0) - TDrawMin) * TDrawCal)
                            Top = Bot - ((TDPlayBack(PBNum, Ctr, 0) - TDrawMin) * TDrawCal)
                        Else
                            Cal = Bot - ((TDPlayBack(PBNum, Ctr - 1, 0) - TDrawMin) * TDrawCal)
                            Top = Bot - ((TDPlayBack(PBNum, Ctr, 0) - TDrawMin) * TDrawCal)
                        End If
                        Call PBPen(PBNum, 0, (Ctr - 1) * TDrawJump, Cal, Ctr * TDrawJump, Top)
                    End If
                    ' Columns 2 to 9 are the eight sensor temperatures, drawn with pens 1 to 8
                    ' (column minus 1).
                    If chkTAll.Checked = True Then
                        ' Temperature all
                        For Ctr1 = 2 To 9
                            If Ctr = TDPlayBack(PBNum, 0, 0) Then
                                Cal = Bot - ((TDPlayBack(PBNum, Ctr, Ctr1) - TDrawMin) * TDrawCal)
                                Top = Bot - ((TDPlayBack(PBNum, Ctr, Ctr1) - TDrawMin) * TDrawCal)
                            Else
                                Cal = Bot - ((TDPlayBack(PBNum, Ctr - 1, Ctr1) - TDrawMin) * TDrawCal)
                                Top = Bot - ((TDPlayBack(PBNum, Ctr, Ctr1) - TDrawMin) * TDrawCal)
                            End If
                            Call PBPen(PBNum, Ctr1 - 1, (Ctr - 1) * TDrawJump, Cal, Ctr * TDrawJump, Top)
                        Next Ctr1
                    End If
                Case 2
                    ' Drift Graph
                    If Ctr = TDPlayBack(PBNum, 0, 0) Then
                        ' Column 1 holds the drift value, scaled against the fixed drift range.
                        Cal = Bot - ((TDPlayBack(PBNum, Ctr, 1) - TDriftMin) * TDrawCal)
                        Top = Bot - ((TDPlayBack(PBNum, Ctr, 1) - TDriftMin) * TDrawCal)
                    Else
                        Cal = Bot - ((TDPlayBack(PBNum, Ctr - 1, 1) - TDriftMin) * TDrawCal)
                        Top = Bot - ((TDPlayBack(PBNum, Ctr, 1) - TDriftMin) * TDrawCal)
                    End If
                    Call PBPen(PBNum, 0, (Ctr - 1) * TDrawJump, Cal, Ctr * TDrawJump, Top)
                Case 3
                    ' Energy Graph
                    If Ctr = TDPlayBack(PBNum, 0, 0) Then
                        ' Energy is stored in BTU and converted with Btu_to_Other before scaling,
                        ' matching PBMinMax.
                        Cal = Bot - ((Btu_to_Other(TDPlayBack(PBNum, Ctr, 10)) - TDEnergyMin) * TDrawCal)
                        Top = Bot - ((Btu_to_Other(TDPlayBack(PBNum, Ctr, 10)) - TDEnergyMin) * TDrawCal)
                    Else
                        Cal = Bot - ((Btu_to_Other(TDPlayBack(PBNum, Ctr - 1, 10)) - TDEnergyMin) * TDrawCal)
                        Top = Bot - ((Btu_to_Other(TDPlayBack(PBNum, Ctr, 10)) - TDEnergyMin) * TDrawCal)
                    End If
                    ' The same 2-pixel floor as the live energy trace.
                    If Cal > Bot - 3 Then
                        Cal = Bot - 2
                    End If
                    If Top > Bot - 3 Then
                        Top = Bot - 2
                    End If
                    Call PBPen(PBNum, 0, (Ctr - 1) * TDrawJump, Cal, Ctr * TDrawJump, Top)
            End Select
        Next Ctr
    End Sub
    ''' <summary>
    ''' Draws one segment onto the graph frame. PBGraph picks the radio button that decides the
    ''' colours: pens 0 to 8 get distinct colours when it is checked, and every pen is light salmon
    ''' when it is not.
    ''' </summary>
    Public Sub PBPen(ByVal PBGraph As Integer, ByVal PenNum As Integer, ByVal Pos1 As Single, ByVal Val1 As Single, ByVal Pos2 As Single, ByVal Val2 As Single)
        Dim penred As System.Drawing.Pen, penpurp, penblue, penviolet, penblack, penbrown, pendarkgreen, pengr As System.Drawing.Pen
        Dim penwhite, penred3 As System.Drawing.Pen
        ' A Graphics object is made and disposed on each call, and lines are not repainted by the
        ' control, so any refresh of the frame erases them.
        Dim g As System.Drawing.Graphics = GDrawFrame.CreateGraphics
        ' Live drawing passes PBGraph 0, so radio button 0 sets the live trace's colours. Pen
        ' numbers above 8 draw nothing when checked.
        If radTDPlayB(PBGraph).Checked Then
            Select Case PenNum
                Case 0
                    penred = New Pen(Color.Red, 2)
                    g.DrawLine(penred, Pos1, Val1, Pos2, Val2)
                    penred.Dispose()
                Case 1
                    penpurp = New Pen(Color.Plum, 1)
                    g.DrawLine(penpurp, Pos1, Val1, Pos2, Val2)
                    penpurp.Dispose()
                Case 2
                    penblue = New Pen(Color.RoyalBlue, 1)
                    g.DrawLine(penblue, Pos1, Val1, Pos2, Val2)
                    penblue.Dispose()
                Case 3
                    penviolet = New Pen(Color.BlueViolet, 1)
                    g.DrawLine(penviolet, Pos1, Val1, Pos2, Val2)
                    penviolet.Dispose()
                Case 4
                    penblack = New Pen(Color.Black, 1)
                    g.DrawLine(penblack, Pos1, Val1, Pos2, Val2)
                    penblack.Dispose()
                Case 5
                    penbrown = New Pen(Color.Chocolate, 1)
                    g.DrawLine(penbrown, Pos1, Val1, Pos2, Val2)
                    penbrown.Dispose()
                Case 6
                    pendarkgreen = New Pen(Color.DarkGreen, 1)
                    g.DrawLine(pendarkgreen, Pos1, Val1, Pos2, Val2)
                    pendarkgreen.Dispose()
                Case 7
                    pengr = New Pen(Color.Orange, 1)
                    g.DrawLine(pengr, Pos1, Val1, Pos2, Val2)
                    pengr.Dispose()
                Case 8
                    penwhite = New Pen(Color.Olive, 1)
                    g.DrawLine(penwhite, Pos1, Val1, Pos2, Val2)
                    penwhite.Dispose()
            End Select
        Else
            ' Unchecked files keep pen 0 at width 2 and draw every other pen at width 1.
            If PenNum = 0 Then
                penred3 = New Pen(Color.LightSalmon, 2)
                g.DrawLine(penred3, Pos1, Val1, Pos2, Val2)
                penred3.Dispose()
            Else
                penred3 = New Pen(Color.LightSalmon, 1)
                g.DrawLine(penred3, Pos1, Val1, Pos2, Val2)
                penred3.Dispose()
            End If

        End If
        g.Dispose()

    End Sub
    ''' <summary>
    ''' Turns the status bits reported by WhoisOnline into one step value, and fixes the fire
    ''' position for the trace.
    ''' </summary>
    Public Sub DrawStatus()
        ' The checks run from bit 1 up to bit 32, so the highest set bit wins: a status of 6 gives
        ' TDrawStatus 4. With no bits set, the earlier value is kept.
        Dim Status As Integer = WhoisOnline(DestID, 4)
        If (Status And 1) <> 0 Then
            TDrawStatus = 1
        End If
        If (Status And 2) <> 0 Then
            TDrawStatus = 2
        End If
        If (Status And 4) <> 0 Then
            TDrawStatus = 4
        End If
        If (Status And 8) <> 0 Then
            TDrawStatus = 8
        End If
        If (Status And 16) <> 0 Then
            TDrawStatus = 16
        End If
        If (Status And 32) <> 0 Then
            TDrawStatus = 32
        End If
        ' Below 4 the fire position is cleared. At 4 or more it is captured once, from the current
        ' draw position, and DrawPointAgain then uses it as its history length.
        If TDrawStatus < 4 Then
            TDrawFirePos = 0
        End If
        If TDrawStatus >= 4 Then
            If TDrawFirePos = 0 Then
                TDrawFirePos = CInt(TDrawPos / TDrawJump)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a fresh live graph: it resets position and trace type, clears the frame, hides the
    ''' five playback buttons and drops the loaded-file count to 0. It does nothing while
    ''' BusyCleared is 1.
    ''' </summary>
    Private Sub btnSelect5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelG5.Click
        If BusyCleared = 1 Then
            Exit Sub
        End If
        TDrawPos = 0
        TDrawWhat = 1
        GDrawFrame.Text = TempFields(17)
        GDrawFrame.CreateGraphics.Clear(Color.White)
        GDrawFrame.Refresh()
        Dim Ctr As Integer
        For Ctr = 0 To 4
            radTDPlayB(Ctr).Visible = False
        Next Ctr
        TDPB_Files(0, 0) = CStr(0)
        BusySaving = 0
        TDrawComplete = False

    End Sub
    ''' <summary>
    ''' Every control listed opens the help page at the anchor named in its Tag, and the event is
    ''' marked handled so the default help does not run.
    ''' </summary>
    Private Sub FormGraphMan_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested, Frame1.HelpRequested, Panel1.HelpRequested, lblSelect1.HelpRequested, ComboSelect.HelpRequested, lblTS2.HelpRequested, FrameDraw.HelpRequested, lblTMini.HelpRequested, lblTMaxi.HelpRequested, lblShowDrift.HelpRequested, lblTime1.HelpRequested, lblTime2.HelpRequested, lblTime3.HelpRequested, lblTime4.HelpRequested, lblTime5.HelpRequested, lblTime6.HelpRequested, lblTime7.HelpRequested, lblTime8.HelpRequested, lblTimeL1.HelpRequested, lblTimeL2.HelpRequested, lblTimeL3.HelpRequested, lblTimeL4.HelpRequested, lblTimeL5.HelpRequested, lblTimeL6.HelpRequested, lblTimeL7.HelpRequested, lblTimeL8.HelpRequested, btnSelG5.HelpRequested

        Dim ctl As Control = CType(sender, Control)
        HelpKey = CType(ctl.Tag, String)
        Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey)
        hlpevent.Handled = True


    End Sub

    ''' <summary>
    ''' Closing raises the Closed handler, which sends the exit command.
    ''' </summary>
    Private Sub btnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub



    ''' <summary>
    ''' Any key starts an edit: it blocks polling from overwriting the box and forces a tick at
    ''' once. The mass itself is queued only on Return, at address 1.
    ''' </summary>
    Private Sub txtMassIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMassIn.KeyPress
        If Op.BusyDataQue Then
            Exit Sub
        End If
        Op.BusyMass = True
        Op.BusyDataQue = True
        PollTimer.Enabled = False
        PollTimer.Interval = 1
        PollTimer.Enabled = True
        ' Commas become periods, and text that is not numeric or is negative becomes "0" before
        ' being passed to DecFloat.
        If e.KeyChar = Chr(System.Windows.Forms.Keys.Return) Then
            txtMassIn.Text = Replace(txtMassIn.Text, ",", ".")
            Op.COAdr2 = 1
            If Not (IsNumeric(txtMassIn.Text)) Then
                txtMassIn.Text = "0"
            End If
            If CSng(txtMassIn.Text) < 0 Then
                txtMassIn.Text = "0"
            End If
            DecFloat(Comma_PeriodVal(txtMassIn.Text))
        End If

    End Sub
    ''' <summary>
    ''' Leaving the box sends the mass the same way as Return, and clears BusyMass so the tick
    ''' refreshes the box again.
    ''' </summary>
    Private Sub txtMassIn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassIn.Leave
        If Op.BusyDataQue Then
            Exit Sub
        End If
        Op.BusyMass = False
        Op.BusyDataQue = True
        PollTimer.Enabled = False
        PollTimer.Interval = 1
        PollTimer.Enabled = True
        Op.COAdr2 = 1
        If Not (IsNumeric(txtMassIn.Text)) Then
            txtMassIn.Text = "0"
        End If
        If CSng(txtMassIn.Text) < 0 Then
            txtMassIn.Text = "0"
        End If
        DecFloat(Comma_PeriodVal(txtMassIn.Text))
    End Sub
    ''' <summary>
    ''' On Return, queues 6 SID bytes at address 2. It holds refresh of the box on any key, as the
    ''' mass box does.
    ''' </summary>
    Private Sub txtSIDIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSIDIn.KeyPress
        Dim str1 As String
        Dim str3, val2, Ctr As Integer
        If Op.BusyDataQue Then
            Exit Sub
        End If
        Op.BusySID = True
        If e.KeyChar = Chr(System.Windows.Forms.Keys.Return) Then
            Op.BusyDataQue = True
            PollTimer.Enabled = False
            PollTimer.Interval = 1
            PollTimer.Enabled = True
            Op.COAdr2 = 2
            ' The text is padded with "0000" and cut to 8 characters. "12" becomes "120000", and
            ' "AB121234" stays as it is.
            txtSIDIn.Text = txtSIDIn.Text & "0000"
            If Len(txtSIDIn.Text) > 8 Then
                txtSIDIn.Text = Mid(txtSIDIn.Text, 1, 8)
            End If
            ' The first four characters are queued as character codes: "AB12" gives 65, 66, 49 and
            ' 50.
            str1 = VB.Left(txtSIDIn.Text, 4)
            For Ctr = 1 To Len(str1)
                TQue(TQue(0)) = Asc(GetChar(str1, Ctr))
                TQue(0) = TQue(0) + 1
            Next Ctr
            str1 = VB.Right(txtSIDIn.Text, 4)
            ' The last four are read as a number and queued as a high byte then a low byte: 1234
            ' gives Fix(4.82) = 4 and 1234 - 1024 = 210.
            str3 = CInt(VB.Fix(Val(str1) / 256))
            val2 = CInt(Val(str1) - (str3 * 256))
            TQue(TQue(0)) = CInt(Val(str3))
            TQue(0) = TQue(0) + 1
            TQue(TQue(0)) = CInt(Val(val2))
            TQue(0) = TQue(0) + 1
        End If
    End Sub
    ''' <summary>
    ''' Sends the SID with the same 6-byte layout as Return, and releases the box for refresh.
    ''' </summary>
    Private Sub txtSIDIn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIDIn.Leave
        Dim str1 As String
        Dim str3, val2, Ctr As Integer
        If Op.BusyDataQue Then
            Exit Sub
        End If

        Op.BusySID = False
        Op.BusyDataQue = True
        PollTimer.Enabled = False
        PollTimer.Interval = 1
        PollTimer.Enabled = True
        Op.COAdr2 = 2
        txtSIDIn.Text = txtSIDIn.Text & "0000"
        If Len(txtSIDIn.Text) > 8 Then
            txtSIDIn.Text = Mid(txtSIDIn.Text, 1, 8)
        End If

        str1 = VB.Left(txtSIDIn.Text, 4)
        For Ctr = 1 To Len(str1)
            TQue(TQue(0)) = Asc(GetChar(str1, Ctr))
            TQue(0) = TQue(0) + 1
        Next Ctr
        str1 = VB.Right(txtSIDIn.Text, 4)
        str3 = CInt(VB.Fix(Val(str1) / 256))
        val2 = CInt(Val(str1) - (str3 * 256))
        TQue(TQue(0)) = CInt(Val(str3))
        TQue(0) = TQue(0) + 1
        TQue(TQue(0)) = CInt(Val(val2))
        TQue(0) = TQue(0) + 1

    End Sub
    ''' <summary>
    ''' On Return, queues the GID at address 3 as one character code per character, then pads with
    ''' spaces (32) up to 8 bytes.
    ''' </summary>
    Private Sub txtGIDIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGIDIn.KeyPress
        Dim Ctr As Integer
        If Op.BusyDataQue Then
            Exit Sub
        End If
        Op.BusyGID = True
        If e.KeyChar = Chr(System.Windows.Forms.Keys.Return) Then
            Op.COAdr2 = 3
            Op.BusyDataQue = True
            PollTimer.Enabled = False
            PollTimer.Interval = 1
            PollTimer.Enabled = True
            For Ctr = 1 To Len(txtGIDIn.Text)
                TQue(TQue(0)) = Asc(GetChar(txtGIDIn.Text, Ctr))
                TQue(0) = TQue(0) + 1
            Next Ctr
            ' After the first loop Ctr is the length plus 1, so "AB" gets 6 spaces. Text longer
            ' than 8 characters is queued in full with no padding.
            For Ctr = Ctr To 8
                TQue(TQue(0)) = 32
                TQue(0) = TQue(0) + 1
            Next Ctr
        End If
    End Sub
    ''' <summary>
    ''' Leaving sends the GID with the same padding as Return, and releases the box for refresh.
    ''' </summary>
    Private Sub txtGIDIn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGIDIn.Leave
        Dim Ctr As Integer
        If Op.BusyDataQue Then
            Exit Sub
        End If
        Op.BusyGID = False
        Op.BusyDataQue = True
        PollTimer.Enabled = False
        PollTimer.Interval = 1
        PollTimer.Enabled = True
        Op.COAdr2 = 3

        For Ctr = 1 To Len(txtGIDIn.Text)
            TQue(TQue(0)) = Asc(GetChar(txtGIDIn.Text, Ctr))
            TQue(0) = TQue(0) + 1
        Next Ctr
        For Ctr = Ctr To 8
            TQue(TQue(0)) = 32
            TQue(0) = TQue(0) + 1
        Next Ctr
    End Sub



    Private Sub frmLidPC_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub lblLidOpenClose_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Queues 1 or 0 at address 5 for the calibration-run flag. A change made while an edit is
    ''' queued, including the one from the tick, sends nothing.
    ''' </summary>
    Private Sub chkCaliRun_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCaliRun.CheckedChanged
        If Op.BusyDataQue Then
            Exit Sub
        End If

        If chkCaliRun.Checked Then
            lblDateIn.Enabled = True
        Else
            lblDateIn.Enabled = False
        End If

        Op.BusyDataQue = True
        PollTimer.Enabled = False
        PollTimer.Interval = 1
        PollTimer.Enabled = True
        Op.COAdr2 = 5

        If chkCaliRun.Checked Then
            TQue(TQue(0)) = 1
            TQue(0) = TQue(0) + 1
        Else
            TQue(TQue(0)) = 0
            TQue(0) = TQue(0) + 1
        End If

    End Sub

    Private Sub txtCaliRunIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


    End Sub

    Private Sub txtCaliRunIn_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub txtRecallCaliIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


    End Sub
    Private Sub txtRecallCaliIn_Leave(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Sends the displayed bomb mass to address 1 through the same path as a typed mass, then
    ''' unticks the box. Stepp &gt; 0 stops this before the first poll tick.
    ''' </summary>
    Private Sub chkBMass_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBMass.CheckedChanged
        If Op.BusyDataQue Then
            Exit Sub
        End If

        If Stepp > 0 Then


            Op.BusyDataQue = True
            PollTimer.Enabled = False
            PollTimer.Interval = 1
            PollTimer.Enabled = True
            Op.COAdr2 = 1
            If Not (IsNumeric(lblBMassIn.Text)) Then
                lblBMassIn.Text = "0"
            End If
            If CSng(lblBMassIn.Text) < 0 Then
                lblBMassIn.Text = "0"
            End If
            DecFloat(Comma_PeriodVal(lblBMassIn.Text))
            ' Unticking raises this handler again, but BusyDataQue is now set, so the nested call
            ' returns at once.
            chkBMass.Checked = False
        End If

    End Sub

    Private Sub lblLidOpenClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub txtSIDIn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIDIn.TextChanged

    End Sub
    Private Sub lblBMassIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBMassIn.Click

    End Sub
    Private Sub txtMassIn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassIn.TextChanged

    End Sub
    Private Sub frmLidPC_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Toggles between user and PC lid control through address 4. The data value is 2 for PC
    ''' control plus 1 if the lid is closed.
    ''' </summary>
    Private Sub btnUserPc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUserPC.Click
        Dim TData As Integer
        If Not (btnOpenClosed.Enabled) Then
            Exit Sub
        End If
        If Op.BusyDataQue Then
            Exit Sub
        End If
        Op.BusyDataQue = True
        PollTimer.Enabled = False
        PollTimer.Interval = 1
        PollTimer.Enabled = True
        Op.COAdr2 = 4
        ' Under PC control this sends 0 or 1, giving control back to the user. Otherwise it sends
        ' 2 or 3, taking control, and the lid bit is unchanged in both cases.
        If OP_PC_LidControl() Then
            TData = 0
            If OP_Lid_closed() Then
                TData = TData + 1
            End If
            Op.COData = TData
        Else
            TData = 2
            If OP_Lid_closed() Then
                TData = TData + 1
            End If
            Op.COData = TData
        End If
    End Sub


    ''' <summary>
    ''' Flips the lid bit while keeping the control bit. Under user control with the lid open this
    ''' sends 0 + 1 = 1, and under PC control with the lid closed it sends 2.
    ''' </summary>
    Private Sub btnOpenClosed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenClosed.Click
		Dim TData As Integer
        If Not (btnOpenClosed.Enabled) Then
            Exit Sub
        End If
        If Op.BusyDataQue Then
            Exit Sub
        End If
        Op.BusyDataQue = True
        PollTimer.Enabled = False
        PollTimer.Interval = 1
        PollTimer.Enabled = True
        Op.COAdr2 = 4
        If OP_Lid_closed() Then
            ' The caption is updated at once, and the next tick resets it from the reported lid
            ' state.
            btnOpenClosed.Text = "Lid Open"
            If OP_PC_LidControl() Then
                TData = 2
            Else
                TData = 0
            End If
            TData = TData + 0
            Op.COData = TData
        Else
            btnOpenClosed.Text = "Lid Closed"
            If OP_PC_LidControl() Then

                TData = 2
            Else
                TData = 0
            End If

            TData = TData + 1
            Op.COData = TData
        End If
    End Sub

End Class
