Option Strict Off
Option Explicit On

Imports C2Classes
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub txtPassword_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword.KeyPress

        ' Chr(13) is the Enter key.
        If e.KeyChar = Chr(13) Then

            Call UnLock_Process()

        End If


    End Sub



    ''' <summary>
    ''' Runs only while automatic results are on. AutoResults_BUSY stays set until AutoResults_DO
    ''' finishes the pass or the safety net resets it, so ticks never overlap.
    ''' </summary>
    Private Sub AutoResults_Tick(sender As System.Object, e As System.EventArgs) Handles AutoResults_timer.Tick
        If Flag.AutoResults_Active = False Then Exit Sub
        If Flag.AutoResults_BUSY Then Exit Sub
        Flag.AutoResults_BUSY = True

        ' File number 7 may still be open from an earlier pass, and FileOpen on an open number
        ' would fail.
        FileClose(7) 'Close the file if it is already open
        ' If even the Append open fails, the error is swallowed and the progress display still
        ' starts.
        Try
            Try
                ' test for existence
                FileOpen(7, User.File_DIR & "\" & User.File_Name & ".CSV", OpenMode.Input)
                ' An existing but empty file still needs its title and column headers.
                If EOF(7) Then
                    FileClose(7)
                    ' There is a 0 length file so overwrite the column headers
                    FileOpen(7, User.File_DIR & "\" & User.File_Name & ".CSV", OpenMode.Append)
                    PrintLine(7, "Cal2k Automated Export File")
                    Call Export_Columns()
                Else
                    FileClose(7)
                    ' there is an existing file so just open it
                    FileOpen(7, User.File_DIR & "\" & User.File_Name & ".CSV", OpenMode.Append)
                End If
            Catch ex As Exception
                ' test failed to file doesn't exist so create new file with headers for leter
                FileOpen(7, User.File_DIR & "\" & User.File_Name & ".CSV", OpenMode.Append)
                'write to file The Column headers
                PrintLine(7, "Cal2k Automated Export File")
                Call Export_Columns()
            End Try
        Catch ex As Exception
        End Try

        Dim frmP As New frmProgress
        frmP.Visible = True
        If ProgressTxt = "" Then ProgressTxt = "Automatically Uploading Results"
        frmP.lblProgress.Text = ProgressTxt
        ProgressValue = 0
        frmP.ProgressBar1.Value = ProgressValue
        ProgressMax = 4
        frmP.ProgressBar1.Maximum = ProgressMax
        frmP.Progress_Timer.Enabled = True
        lblAutoInProgress.Visible = True

        WhoisThere()
    End Sub
	Private Sub btnTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

	End Sub

    Private Sub AutoResults_DO_Tick(sender As System.Object, e As System.EventArgs) Handles AutoResults_DO.Tick
        Dim x As Integer

        If Flag.AutoDo_Busy Then Exit Sub

        Flag.AutoDo_Busy = True

        ' end timer when ofinished
        If Flag.AutoDo_Cnt = 0 Then
            Flag.AutoDo_Cnt = 1
            ' Saved here so DestID can be put back once the pass ends or is abandoned.
            Flag.Store_Org_DestID = DestID
        End If
        If Flag.AutoDo_Cnt > WhoisOnline(0, 0) Then
            AutoResults_DO.Enabled = False
            AutoResults_SafetyNet.Enabled = False
            Flag.AutoDo_Busy = False
            Flag.AutoDo_Cnt = 0
            Flag.AutoResults_BUSY = False
            lblAutoInProgress.Visible = False
            DestID = Flag.Store_Org_DestID
            OldDestID = DestID
            FileClose(7)
            Exit Sub
        Else
            If User.AutoDelete = True And Flag.AutoDo_Cnt = WhoisOnline(0, 0) Then
                lblAutoInProgress.Visible = False
            End If


                AutoResults_SafetyNet.Enabled = False
                ' Safety interval is the auto interval less 20 s, held between 20 s and 90 s. For
                ' example, 60000 gives 40000, 300000 gives 90000 and 30000 gives 20000. Restarting
                ' it for each unit means it fires only when no unit has started for that long.
                AutoResults_SafetyNet.Interval = AutoResults_timer.Interval - 20000
                If AutoResults_SafetyNet.Interval > 90000 Then AutoResults_SafetyNet.Interval = 90000
                If AutoResults_SafetyNet.Interval < 20000 Then AutoResults_SafetyNet.Interval = 20000
                AutoResults_SafetyNet.Enabled = True
            PrintLine(11, "Auto Results Timer has come here again - DestID=" & CStr(DestID))
            'Autowho timer is enabled so check if results have been checked in Who's on line
            x = Flag.AutoDo_Cnt
            If User.Calo_to_check(WhoisOnline(x, 1)) Then
                'only the highlighted ones
                'OK we have the positional piece to look for!!
                'Change the Destination ID variable
                DestID = WhoisOnline(x, 1)
                OldDestID = DestID
                PrintLine(11, "Changed DestID. New DestID=" & CStr(DestID))

                'DL Data
                Flag.AutoDo_Cnt = x + 1 ' used to step through the Cal  2ks in the loop
                Try
                    Call OnlineStatus(14)

                    DL_Data()
                Catch ex As Exception
                    MsgBox("There was a problem ---> " & vbCr & ex.Message)
                End Try
            Else
                Flag.AutoDo_Cnt = x + 1 ' skip this one - not calibrater
                ' Only selected units are downloaded. Clearing the busy flag lets the next tick
                ' check the next row.
                Flag.AutoDo_Busy = False
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears the same state as the normal end of a pass, so a stalled download cannot block later
    ''' automatic runs.
    ''' </summary>
    Private Sub AutoResults_SafetyNet_Tick(sender As System.Object, e As System.EventArgs) Handles AutoResults_SafetyNet.Tick
        'turn the Autowho timer off and reset the flag variables
        AutoResults_DO.Enabled = False
        Flag.AutoDo_Busy = False
        Flag.AutoDo_Cnt = 0
        Flag.AutoResults_BUSY = False
        lblAutoInProgress.Visible = False
        DestID = Flag.Store_Org_DestID
        OldDestID = DestID
        FileClose(7)
        AutoResults_SafetyNet.Enabled = False
    End Sub

    Private Sub TimerTx_Tick(sender As System.Object, e As System.EventArgs) Handles TimerTx.Tick
        lblCommTx.BackColor = Color.FromArgb(255, 204, 51)
        TimerTx.Enabled = False
    End Sub

    Private Sub TimerRx_Tick(sender As System.Object, e As System.EventArgs) Handles TimerRx.Tick
        lblCommRx.BackColor = Color.FromArgb(255, 204, 51)
        TimerRx.Enabled = False
    End Sub


End Class
