' Manages the firmware upgrade files (*.fdl) in the FW folder under App.Path: it lists and checks
' them, and lets the user add, delete, or send one to the unit. Load counts the files and turns on
' Wait_Timer, whose Tick calls List_Upgrade_Files to fill ListView1 and the MapList/LItems arrays
' through Check_file. Selecting a row stores its file name in MapList(0, 1), which Delete and
' Start both read. Start calls DL_FWUpgrade, which queues a header line, one "YY" line per
' firmware record and a closing "XX" into Rx_FW.CommOutQue. It then sets the upgrade flags and
' closes the form.
#Region " Imports "
Imports VB = Microsoft.VisualBasic
#End Region
Public Class frmUpgrade
	Inherits System.Windows.Forms.Form
    Dim ProgressForm2 As New frmProgress
    ''' <summary>
    ''' Row 0 is bookkeeping rather than a file: MapList(0, 0) holds the entry count as a string,
    ''' and MapList(0, 1) holds the file name chosen for delete or download. Entries run from index
    ''' 1 to 500.
    ''' </summary>
    Public MapList(500, 4) As String '0=file name 1=ver num 2=date 3=check number 4=Status
    ''' <summary>
    ''' Parallel to MapList, so LItems(I) is the row built for MapList entry I.
    ''' </summary>
    Public LItems(500) As ListViewItem
    Public FWStatus As Boolean
    ''' <summary>
    ''' Re-entry guard for ListView1_SelectedIndexChanged.
    ''' </summary>
    Public OnePassOnly As Boolean
    ''' <summary>
    ''' Count of .fdl files found by the most recent directory scan.
    ''' </summary>
    Dim FDL_CNT As Integer

#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	Private Sub MakeColumns()

        '     Create columns for the ListView.
        ListView1.Columns.Clear()
        ListView1.Columns.Add("File Name", 120, System.Windows.Forms.HorizontalAlignment.Left)
        ListView1.Columns.Add("Ver Num", 100, System.Windows.Forms.HorizontalAlignment.Left)
        ListView1.Columns.Add("Date", 120, System.Windows.Forms.HorizontalAlignment.Left)
        ListView1.Columns.Add("Check Number", 140, System.Windows.Forms.HorizontalAlignment.Left)
        ListView1.Columns.Add("Status", 120, System.Windows.Forms.HorizontalAlignment.Left)
	End Sub
    ''' <summary>
    ''' Rebuilds the list from a fresh Dir scan of FW\*.fdl, numbering entries from 1 so that slot 0
    ''' stays free for the count.
    ''' </summary>
    Public Sub List_Upgrade_Files()
        Dim FName As String
        Dim I As Integer
        Dim DDD As String
        Dim CheckNumber1 As String
        Dim CheckNumber2 As String
        Dim CheckNumber3 As String
        Dim Status As String
        ListView1.Items.Clear()
        ListView1.View = System.Windows.Forms.View.Details
        ListView1.LabelEdit = False
        ListView1.AllowColumnReorder = True
        ListView1.CheckBoxes = False
        ListView1.FullRowSelect = True
        ListView1.GridLines = True
        ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending


        FName = Dir(App.Path & "\FW\*.fdl")  ' Retrieve the first entry.
        Do While FName <> ""    ' Start the loop.
            ' Check_file loads FWDataPram, and the fields read below come from that load.
            If Check_file(FName) = True Then
                System.Windows.Forms.Application.DoEvents()
                I = I + 1

                MapList(I, 1) = FName
                MapList(I, 2) = FWDataPram.Version
                If FWStatus = True Then
                    Status = "Good to GO"
                Else
                    Status = "Corrupt"
                End If
                'Format the Checksum
                CheckNumber1 = VB.Mid(FWDataPram.CheckSum, 1, 3)
                CheckNumber2 = VB.Mid(FWDataPram.CheckSum, 4, 3)
                CheckNumber3 = VB.Mid(FWDataPram.CheckSum, 7, 3)
                DDD = CheckNumber1 & "." & CheckNumber2 & "." & CheckNumber3

                LItems(I) = New ListViewItem(FWDataPram.FileName)
                LItems(I).SubItems.Add(FWDataPram.Version)
                LItems(I).SubItems.Add(FWDataPram.Release_Date)
                LItems(I).SubItems.Add(DDD)
                LItems(I).SubItems.Add(Status)

                ' Colours the Status column only, black for usable files and red for corrupt ones.
                If Status = "Good to GO" Then
                    LItems(I).SubItems(4).ForeColor = Color.Black
                Else
                    LItems(I).SubItems(4).ForeColor = Color.Red
                End If
                ListView1.Items.AddRange(New ListViewItem() {LItems(I)})
            Else
                I = I + 1
                Status = "Corrupt"
                LItems(I) = New ListViewItem("-")
                LItems(I).SubItems.Add("-")
                LItems(I).SubItems.Add("-")
                LItems(I).SubItems.Add("-")
                LItems(I).SubItems.Add(Status)
                LItems(I).SubItems(4).ForeColor = Color.Red
            End If
            FName = Dir() ' Get next entry.
            ' Advances the shared progress bar once per file. Past MaxValue it resets to 0 and
            ' hides the progress form.
            Progress.Value = Progress.Value + 1
            If Progress.Value > Progress.MaxValue Then
                Progress.Value = 0
                ProgressForm2.Hide()
            End If
        Loop
        ' Stored as a string so that btnDelete_Click can loop 1 To CInt(MapList(0, 0)).
        MapList(0, 0) = CStr(I)
        Progress.Value = 0
        ProgressForm2.Hide()
    End Sub

    ''' <summary>
    ''' Returns True when the parameter load succeeds and either the saved State is already 1 or the
    ''' full data load also succeeds. In the second case State is set to 1 and saved, so later
    ''' checks of that file take the quicker first path.
    ''' </summary>
    Function Check_file(ByVal File_Name As String) As Boolean
        Dim Result As Integer
        'Load False State
        If Load_FWPram(File_Name) = True Then
            Check_file = True
            If FWDataPram.State = 1 Then  ' Finished Data Collection
                FWStatus = True
                'Load True State
            ElseIf Load_FWPramData(File_Name) = True Then
                FWDataPram.State = 1
                SaveFW_NoSecCode(File_Name)
                FWStatus = True
            Else
                Check_file = False
            End If
        Else
            Check_file = False
        End If
    End Function

#End Region

	Private Sub frmUpgrade_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
            Const UpgradeCode As String = "UpgradeFW"
            ' The tag marks this form with the fixed code "UpgradeFW".
            Me.Tag = UpgradeCode
            MakeColumns()
            btnStart.Enabled = False
            btnDelete.Enabled = False
            Dim Name As String
            FDL_CNT = 0
            ' Counts the files only, to size the wait message. The real listing happens later in
            ' Wait_Timer_Tick.
            Name = Dir(App.Path & "\FW\*.fdl")  ' Retrieve the first entry.
            Do While Name <> ""    ' Start the loop.
                FDL_CNT = FDL_CNT + 1
                Name = Dir()
            Loop
            ' Warns only when there are more than 3 files. The stated time is FDL_CNT - 1 seconds,
            ' so 5 files gives "At least 4 seconds".
            If FDL_CNT > 3 Then
                Dim res As DialogResult
                res = MessageBox.Show("Please be patient. At least " & CStr(FDL_CNT - 1) & " seconds are required to load and check all Upgrade Files", "Please be patient", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                System.Windows.Forms.Application.DoEvents()
            End If
            ' Listing runs from the timer Tick after Load returns, instead of inside Load.
            Wait_Timer.Enabled = True
		Catch
		End Try

	End Sub

	Private Sub btnDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDelete.Click
        Dim Name As String
        Dim I As Integer
        Try
            Dim result As Integer
            ' A checked row overrides the name chosen through selection. If none is checked,
            ' MapList(0, 1) keeps the selected row's name.
            For I = 1 To CInt(MapList(0, 0))
                If LItems(I).Checked = True Then
                    MapList(0, 1) = MapList(I, 1)
                End If
            Next I

            Dim LoadResult As New DialogResult
            LoadResult = MessageBox.Show("Are you sure you want to delete?", "Continue Deleting?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If LoadResult = Windows.Forms.DialogResult.Yes Then

                ' Kill raises an error if the file cannot be removed, which sends control to the
                ' Catch message. PrintLine writes to file number 11.
                Kill(App.Path & "\FW\" & MapList(0, 1))
                PrintLine(11, "Upgrade-btnDelete The upgrade file" & MapList(0, 1) & ", has been DELETED!")

                FDL_CNT = 0

                Name = Dir(App.Path & "\FW\*.fdl")  ' Retrieve the first entry.
                Do While Name <> ""    ' Start the loop.
                    FDL_CNT = FDL_CNT + 1
                    Name = Dir()
                Loop

                ' Re-arms the timer so the list is built again on the next Tick.
                Wait_Timer.Enabled = True

            End If

        Catch
            MessageBox.Show("The upgrade file could not be deleted.", "Delete Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

        Finally
            ' Runs whether the delete succeeded, failed or was declined, so the list always
            ' reflects the folder afterwards.
            List_Upgrade_Files()

        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStart.Click
        Try
            If btnStart.Enabled = False Then Exit Sub
            DL_FWUpgrade()
            ' DL_FWUpgrade leaves State at 0 when the data fails to load. In that case the flags
            ' stay unset and the form stays open.
            If FWDataPram.State <> 1 Then Exit Sub
            UpgradeFlag = True
            Rx_FW.FWUpgrade = True
            UpgradeGo = True
            Me.Close()

        Catch
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Dim idx As Integer
        Try
            If Not OnePassOnly Then
                OnePassOnly = True
                ' Both buttons are enabled only while a row is selected. Start is then turned off
                ' again if any selected row reads "Corrupt".
                btnStart.Enabled = ListView1.SelectedIndices.Count > 0
                btnDelete.Enabled = ListView1.SelectedIndices.Count > 0
                For Each idx In ListView1.SelectedIndices
                    ' With several rows selected, the last one enumerated wins.
                    MapList(0, 1) = ListView1.Items(idx).Text
                    If ListView1.Items(idx).SubItems(4).Text = "Corrupt" Then
                        btnStart.Enabled = False
                    End If
                Next
                OnePassOnly = False
            End If
        Catch
        End Try
    End Sub

    Private Sub Wait_Timer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Wait_Timer.Tick
        Try
            ' Disabling the timer first makes the listing run once per arming rather than on every
            ' interval.
            Wait_Timer.Enabled = False
            System.Windows.Forms.Application.DoEvents()
            List_Upgrade_Files()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the full firmware data for MapList(0, 1) before queuing anything, so a file that
    ''' fails here is never sent.
    ''' </summary>
    Sub DL_FWUpgrade()
        'load the data base

        If Load_FWPramData(MapList(0, 1)) = True Then
            FWDataPram.State = 1
            SaveFW_NoSecCode(MapList(0, 1))
            FWStatus = True
        Else
            FWDataPram.State = 0
        End If
        If FWDataPram.State <> 1 Then
            Dim result As DialogResult
            result = MessageBox.Show("This upgrade file is corrupt and will not be downloaded to the unit.!", "File is corrupt - Upgrade Aborted", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            PrintLine(11, "DL_FWUpgrade This upgrade file is corrupt and will not be downloaded to the unit! Filename=" & MapList(0, 1))
            Cursor = System.Windows.Forms.Cursors.Arrow
            Exit Sub
        End If


        Rx_FW.FWUpgrade = True


        ' CommOutQue(0) holds the number of queued lines, and each new line goes at slot count + 1
        ' before the count is raised. This header line carries HostID and DestID in its first two
        ' characters, followed by fixed command bytes and a carriage return.
        Rx_FW.CommOutQue(CInt(Rx_FW.CommOutQue(0)) + 1) = Chr(144 + HostID) & Chr(176 + DestID) & Chr(21) & Chr(170) & "U" & vbNullChar & Chr(153) & vbCr
        PrintLine(11, "Que=" & Rx_FW.CommOutQue(0) & " Data=" & Rx_FW.CommOutQue(CInt(Rx_FW.CommOutQue(0)) + 1))
        Rx_FW.CommOutQue(0) = Rx_FW.CommOutQue(0) + 1

        Dim Data As String
        Dim ADR1, ADR2 As Integer
        Dim DOut As String
        Dim I As Integer
        Dim II As Integer
        Dim Str As String
        ' The bounds are inclusive, so EndPointer + 1 records are queued, each as one line.
        For I = 0 To FWDataPram.EndPointer
            Data = ""
            DOut = ""
            'Print out all 66 bytes linearly
            For II = 1 To 66
                ' Data holds the raw characters that are sent. DOut holds the same bytes in hex
                ' for the log, and Hex gives no leading zero, so values below 16 appear as one
                ' digit.
                Data = Data & Chr(FWData.FWD(I, II))
                DOut = DOut & Hex(FWData.FWD(I, II))
            Next II
            'Get memory location hi byte
            ADR1 = Fix(FWData.FWD(I, 0) / 256)
            'Get memory location lo byte
            ADR2 = FWData.FWD(I, 0) And 255
            ' Line layout: "YY", address high byte, address low byte, 66 data bytes, CR. For
            ' example, address 4660 gives ADR1 = Fix(4660 / 256) = 18 and ADR2 = 4660 And 255 =
            ' 52.
            Rx_FW.CommOutQue(CInt(Rx_FW.CommOutQue(0)) + 1) = "YY" & Chr(ADR1) & Chr(ADR2) & Data & vbCr
            PrintLine(11, "Que=" & Rx_FW.CommOutQue(0) & " Adr1=" & ADR1 & " Adr2=" & ADR2 & " Data=" & DOut)
            Rx_FW.CommOutQue(0) = Rx_FW.CommOutQue(0) + 1
        Next I

        'End of Block
        Rx_FW.CommOutQue(CInt(Rx_FW.CommOutQue(0)) + 1) = "XX"
        PrintLine(11, "Que=" & Rx_FW.CommOutQue(0) & " Data=" & Rx_FW.CommOutQue(CInt(Rx_FW.CommOutQue(0)) + 1))
        Rx_FW.CommOutQue(0) = Rx_FW.CommOutQue(0) + 1
        Progress.Value = 0
        ProgressForm2.Hide()
    End Sub

    ''' <summary>
    ''' Copies a user-chosen .fdl file into the FW folder under its own file name, then re-arms the
    ''' timer so the list is rebuilt. A cancelled dialog leaves FileName empty and nothing happens.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLoadFile.Click
        Dim II As Integer
        Dim DestFileName As String
        Dim I As Integer
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = App.Path
        OpenFileDialog1.Filter = CFG.Product_Name & " Files (*.FDL)|*.FDL"
        OpenFileDialog1.DefaultExt = ".FDL"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.ShowDialog()
        MapInfo.Save_FileName = OpenFileDialog1.FileName
        If MapInfo.Save_FileName = "" Then Exit Sub

        DestFileName = MapInfo.Save_FileName
        ' Finds the last backslash. For "C:\a\b.fdl", II ends at 5, and Mid(s, 6, 10 - 5) gives
        ' "b.fdl".
        Do While InStr(II + 1, MapInfo.Save_FileName, "\") <> 0
            II = InStr(II + 1, MapInfo.Save_FileName, "\")
        Loop
        MapInfo.Save_FileName = Mid(MapInfo.Save_FileName, II + 1, Len(MapInfo.Save_FileName) - II)
        ' DestFileName is the source path despite its name. The destination is the FW folder.
        FileCopy(DestFileName, App.Path & "\FW\" & MapInfo.Save_FileName)

        FDL_CNT = 0
        Dim Name As String
        Name = Dir(App.Path & "\FW\*.fdl")  ' Retrieve the first entry.
        Do While Name <> ""    ' Start the loop.
            FDL_CNT = FDL_CNT + 1
            Name = Dir()
        Loop

        Wait_Timer.Enabled = True
    End Sub

End Class
