' Lists the saved calibration files in the application folder whose vessel number matches the
' current vessel, and lets the user load or delete one of them. On load, List_Temp_Files finds the
' matching files and filters each one through Check_file. For each file that passes, it reads the
' labelled header fields into a ListView row and records the disk name and SID in the shared
' FileList array. Selecting a row copies its text into FileList(0,1), and the ten radio buttons
' mark exactly one slot in CaliLoadRad. The handlers enable Load and Delete only when both a row
' and a slot are chosen, and both buttons act on FileList(0,1).
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Public Class frmLoadCali
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' OnePassOnly keeps SelectedIndexChanged from re-entering itself. SomethingIsOn records
    ''' whether the last selection pass found a selected row, and the radio handlers read it to set
    ''' the button state.
    ''' </summary>
    Public OnePassOnly, SomethingIsOn As Boolean
    ''' <summary>
    ''' Clearing first keeps repeated calls from adding duplicate columns. The column order must
    ''' match the order List_Temp_Files adds subitems: name, saved, created, cal no, vessel no, SID.
    ''' </summary>
    Private Sub MakeColumns()

        ListView1.Columns.Clear()
        ListView1.Columns.Add("File Name", 120, HorizontalAlignment.Left)
        ListView1.Columns.Add("Date Saved", 80, HorizontalAlignment.Left)
        ListView1.Columns.Add("Date Created", 80, HorizontalAlignment.Left)
        ListView1.Columns.Add("Cal No", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("Ves No", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("SID", 70, HorizontalAlignment.Left)
    End Sub
    ''' <summary>
    ''' Returns True only when the last VesselNum value read before the first "END of Calibration
    ''' Curve" line equals CaliVesselNum after Val conversion. A file with no end marker returns
    ''' False, and the file is closed on both exits.
    ''' </summary>
    Public Function Check_file(ByVal File_Name As String) As Boolean
        Dim Ves_num As String
        Dim E, S As Integer


        ' FreeFile picks an unused file number and stores it in the shared TDLoggPort.
        ' List_Temp_Files reuses that number after this function has closed the file.
        TDLoggPort = FreeFile()
        FileOpen(TDLoggPort, File_Name, OpenMode.Input)

        Dim IsThisVessel As Boolean = False

        Do While Not EOF(TDLoggPort)
            Dim Line_Input As String = LineInput(TDLoggPort)
            E = InStr(1, Line_Input, "END of Calibration Curve", CompareMethod.Binary)
            S = InStr(1, Line_Input, "VesselNum:", CompareMethod.Binary)
            ' Takes the text after the 10-character label. For "VesselNum: 12", S is 1, so Mid
            ' starts at 11, and Mid clamps the length at the end of the line. A later VesselNum
            ' line overwrites an earlier one.
            If S > 0 Then Ves_num = Mid(Line_Input, S + 10, Len(Line_Input) - 10)
            If E > 0 Then
                ' Val reads only the leading numeric part and skips spaces, so " 12" compares as
                ' 12.
                If Val(Ves_num) = CaliVesselNum Then
                    IsThisVessel = True
                Else
                    IsThisVessel = False

                End If
                FileClose(TDLoggPort)
                Return IsThisVessel
            End If
        Loop
        FileClose(TDLoggPort)
        Return IsThisVessel
    End Function
    ''' <summary>
    ''' Fills the ListView with one row per calibration file that passes Check_file. It also fills
    ''' FileList with the disk name and SID for each listed row.
    ''' </summary>
    Public Sub List_Temp_Files()
        Dim A, B, C, D, E, F, X As Integer
        Dim T1, T2, T3, T4, T5, T6 As String


        MakeColumns()

        ListView1.View = Windows.Forms.View.Details
        ListView1.LabelEdit = False
        ListView1.AllowColumnReorder = True
        ListView1.CheckBoxes = False
        ListView1.FullRowSelect = True
        ListView1.GridLines = True

        TDFileName_Logg = "Cal2k_Cali"

        ' Dir with a pattern starts the enumeration, and each Dir() call with no argument returns
        ' the next match, or "" when none remain.
        chk_file = Dir(App.Path & "\" & TDFileName_Logg & ".*")

        Do While chk_file <> ""
            If Check_file(chk_file) Then
                ' Resetting keeps a file that lacks a label from showing the previous file's value
                ' in that column.
                T1 = ""
                T2 = ""
                T3 = ""
                T4 = ""
                T5 = ""
                T6 = ""

                FileOpen(TDLoggPort, chk_file, OpenMode.Input)
                Do While Not EOF(TDLoggPort)
                    Dim Line_Input As String = LineInput(TDLoggPort)
                    ' Every line is tested for all six labels, so a label that appears more than
                    ' once keeps its last value.
                    A = InStr(TDLoggPort, Line_Input, "FileName:", CompareMethod.Binary)
                    B = InStr(TDLoggPort, Line_Input, "Cal2kNum:", CompareMethod.Binary)
                    C = InStr(TDLoggPort, Line_Input, "VesselNum:", CompareMethod.Binary)
                    D = InStr(TDLoggPort, Line_Input, "Date Created:", CompareMethod.Binary)
                    E = InStr(TDLoggPort, Line_Input, "Date Saved:", CompareMethod.Binary)
                    F = InStr(TDLoggPort, Line_Input, "SID:", CompareMethod.Binary)

                    If A > 0 Then T1 = Mid(Line_Input, A + 9, Len(Line_Input) - 9)
                    If B > 0 Then T2 = Mid(Line_Input, B + 9, Len(Line_Input) - 9)
                    If C > 0 Then T3 = Mid(Line_Input, C + 10, Len(Line_Input) - 10)
                    ' "Date Created:" is 13 characters, so D + 13 skips it. The value goes into T5
                    ' because the Date Saved column (T4) comes before it.
                    If D > 0 Then T5 = Mid(Line_Input, D + 13, Len(Line_Input) - 13)
                    If E > 0 Then T4 = Mid(Line_Input, E + 11, Len(Line_Input) - 11)
                    If F > 0 Then T6 = Mid(Line_Input, F + 4, Len(Line_Input) - 4)
            
                Loop
                FileClose(TDLoggPort)
                ' X starts at 0 and is incremented before use, so rows are stored from index 1.
                ' Row 0 of FileList is left for the count and the current selection.
                X = X + 1
                FileList(X, 1) = chk_file
                FileList(X, 2) = T6
                ' The row text is the value of the FileName field, not the disk name.
                ' SelectedIndexChanged later copies this text into FileList(0,1).
                LItems(X) = New ListViewItem(T1)
                LItems(X).SubItems.Add(T4)
                LItems(X).SubItems.Add(T5)
                LItems(X).SubItems.Add(T2)
                LItems(X).SubItems.Add(T3)
                LItems(X).SubItems.Add(T6)
                ListView1.Items.AddRange(New ListViewItem() {LItems(X)})
            End If
            chk_file = Dir()
        Loop
        ' FileList(0,0) holds the number of files listed; it is 0 when none match.
        FileList(0, 0) = X
    End Sub

    Private Sub frmLoadCali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The title is built from the shared CFG product name and Comp_ID before the list is
        ' filled.
        Me.Text = CFG.Product_Name & " - Load Calibration Curve   by " & CFG.Comp_ID

        List_Temp_Files()

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

        ' The guard stops any nested SelectedIndexChanged call from running this block while it is
        ' still running.
        If Not OnePassOnly Then
            OnePassOnly = True
            SomethingIsOn = False
            Dim intSelectedRowIndex As Integer
            Dim SelectedRowIndex As ListView.SelectedIndexCollection
            Dim X As Integer

            btnLoad.Enabled = True
            btnDelete.Enabled = True

            SelectedRowIndex = ListView1.SelectedIndices

            ' With several rows selected, the last one's text wins. With none selected,
            ' FileList(0,1) keeps its old value and SomethingIsOn stays False.
            For Each intSelectedRowIndex In SelectedRowIndex

                FileList(0, 1) = ListView1.Items.Item(intSelectedRowIndex).Text
                SomethingIsOn = True
            Next

            ' After this loop, the buttons are enabled only if some slot is set and a row is
            ' selected, overriding the enable above. For example, if slot 4 is set, X from 0 to 3
            ' disables them and X = 4 enables them and exits.
            For X = 0 To 9
                If CaliLoadRad(X) And SomethingIsOn Then
                    btnLoad.Enabled = True
                    btnDelete.Enabled = True
                    Exit For
                Else
                    btnLoad.Enabled = False
                    btnDelete.Enabled = False
                End If
            Next
            OnePassOnly = False

        End If


    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Dim temp, X As Integer
        Dim tmpfrmProgress As New frmProgress

        'Check each Radio Button


        tmpfrmProgress.Visible = True
        ' ProgressFields(9) is used only when no progress text has been set yet.
        If ProgressTxt = "" Then ProgressTxt = ProgressFields(9)
        tmpfrmProgress.lblProgress.Text = ProgressTxt
        ProgressValue = 0
        tmpfrmProgress.ProgressBar1.Value = ProgressValue
        ' The bar starts at 0 of a maximum of 10, and the progress form's timer is started before
        ' the load runs.
        ProgressMax = 10
        tmpfrmProgress.ProgressBar1.Maximum = ProgressMax
        tmpfrmProgress.Progress_Timer.Enabled = True

        ' Picks the first set slot. If no slot is set, temp stays 0.
        For X = 0 To 9
            If CaliLoadRad(X) Then
                temp = X
                Exit For
            End If
        Next

        ' Load_Cali receives the selected row's text from FileList(0,1) and the chosen slot index.
        Load_Cali(FileList(0, 1), temp)
        Me.Visible = False

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim answer As Integer

        answer = MsgBox("Are you sure you want to delete?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Continue Deleting?")
        ' 6 is the MsgBox result for Yes. The form hides whether or not the file was deleted, and
        ' the list is not rebuilt here.
        If answer = 6 Then
            ' Kill deletes the file named by FileList(0,1), the selected row's text.
            Kill(FileList(0, 1))

        End If

       Me.Visible = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Visible = False

    End Sub

 
    ''' <summary>
    ''' Each of the ten radio handlers sets its own slot and clears the other nine, so CaliLoadRad
    ''' has a single True entry. It then enables the buttons only if a row is selected. The handler
    ''' runs on every CheckedChanged and does not read the radio's Checked state.
    ''' </summary>
    Private Sub radCaliSave0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave0.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 0 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave1.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 1 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave2.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 2 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave3.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 3 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave4.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 4 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave5.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 5 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave6.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 6 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave7.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 7 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub radCaliSave8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave8.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 8 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' As with the other radio handlers, this one leaves only slot 9 set in CaliLoadRad, and that
    ''' index is the one btnLoad_Click passes to Load_Cali.
    ''' </summary>
    Private Sub radCaliSave9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radCaliSave9.CheckedChanged
        Dim temp As Integer
        For temp = 0 To 9
            If temp = 9 Then
                CaliLoadRad(temp) = True
            Else
                CaliLoadRad(temp) = False
            End If
        Next
        If SomethingIsOn Then
            btnLoad.Enabled = True
            btnDelete.Enabled = True
        Else
            btnLoad.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub FormLoadCali_HelpRequested(ByVal sender As Object, _
                             ByVal hlpevent As System.Windows.Forms.HelpEventArgs) _
                             Handles MyBase.HelpRequested, GroupBox1.HelpRequested, _
                             btnLoad.HelpRequested, GroupBox2.HelpRequested, btnDelete.HelpRequested, _
                             radCaliSave0.HelpRequested, radCaliSave1.HelpRequested, radCaliSave2.HelpRequested, _
                             radCaliSave3.HelpRequested, radCaliSave4.HelpRequested, _
                             radCaliSave5.HelpRequested, radCaliSave6.HelpRequested, radCaliSave7.HelpRequested, _
                             radCaliSave8.HelpRequested, radCaliSave9.HelpRequested, btnCancel.HelpRequested, _
                             ListView1.HelpRequested, Frame1.HelpRequested


        Dim ctl As Control
        ' The sender is assumed to be one of the controls listed in Handles, so the DirectCast
        ' succeeds.
        ctl = DirectCast(sender, System.Windows.Forms.Control)
        ' The control's Tag becomes the anchor in the help page, so each control jumps to its own
        ' section.
        HelpKey = ctl.Tag
        ' Starts Iexplore.exe on the contents page in the WebHelp folder under App.Path, with the
        ' anchor appended after "#".
        System.Diagnostics.Process.Start("Iexplore.exe", App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey)
        ' Marking the event handled stops the default help processing from also running.
        hlpevent.Handled = True
    End Sub
End Class
