''' <summary>
''' Checks the results path from a simulated unit through Upload into the Access tables, then out to
''' the result list, its date filters, the printed report, CSV export, clearing, the column layout
''' editor and timed automatic collection. Most tests start with EmptyDatabase and WriteUnit, so
''' each one sees only the records it wrote; Scan and Upload then walk the same buttons a user
''' presses. Query reads the tables directly so stored rows can be checked apart from what the forms
''' show. Tests that change shared settings, the layout file or the lock state put them back in
''' Finally blocks.
''' </summary>
<Collection("Program")>
Public Class ResultsTests

    ''' <summary>
    ''' Dates relative to the day the test runs keep the date filter tests valid on any day.
    ''' Example: Day(-1) gives yesterday as yyyy-MM-dd.
    ''' </summary>
    Private Shared Function Day(ByVal Offset As Integer) As String
        Return Today.AddDays(Offset).ToString("yyyy-MM-dd")
    End Function

    ' The upload page, then Start Upload, as a user does it.
    Private Shared Sub Upload()
        Main.btnSelect1.PerformClick()
        Idle()
        Main.btnUpload.PerformClick()
        ' Upload is finished only when the download label starts with DONE; the wait allows up to
        ' 60.
        WaitFor(Function() Main.lbldownload.Text.StartsWith("DONE"), 60, "the upload")
        Idle()
    End Sub

    Private Shared Sub EmptyDatabase()
        ' With no database file yet there is nothing to empty; otherwise rows of all three record
        ' tables are deleted, leaving the tables themselves in place.
        If Not File.Exists(Path.Combine(Work, "CAL2K.mdb")) Then Return
        Query("DELETE FROM [Result History]")
        Query("DELETE FROM [Parameter Change]")
        Query("DELETE FROM [Errors]")
    End Sub

    <Fact>
    Public Sub Upload_stores_each_kind_of_record_in_its_table_and_counts_duplicates()
        OnUi(Sub()
                 Scan()
                 EmptyDatabase()
                 WriteUnit("RESULT 2025-03-14 09:05 vessel=2 result=10000 mass=1.05 sid=COAL1234 gid=GID00001 user=3 cal=1",
                           "PARAMETER 2025-03-14 10:00 version=23 setup=1 calid=2 calvalue=10000 user=3",
                           "ERROR 2025-03-14 11:00 status=200 code=7",
                           "RESULT 2025-03-14 09:45 vessel=2 result=11000 mass=1.10 sid=COAL1235 gid=GID00001 user=3 cal=1")
                 Upload()
                 ' UplNum is indexed by record kind: 2 counts results, 3 parameter changes, 4
                 ' errors, so the four records written give 2, 1 and 1.
                 Assert.Equal("2", UplNum(2).Text)
                 Assert.Equal("1", UplNum(3).Text)
                 Assert.Equal("1", UplNum(4).Text)
                 ' Ordering by Time puts the 09:05 record, COAL1234, in row 0.
                 Dim Results As DataTable = Query("SELECT * FROM [Result History] ORDER BY [Time]")
                 Assert.Equal(2, Results.Rows.Count)
                 Assert.Equal("COAL1234", Results.Rows(0)("Sample ID"))
                 Assert.Equal(10000.0, CDbl(Results.Rows(0)("Result")), 3)
                 Assert.Equal(1.05, CDbl(Results.Rows(0)("Mass")), 3)
                 Assert.Equal("GID00001", Results.Rows(0)("GID"))
                 Assert.Equal(New Date(2025, 3, 14), CDate(Results.Rows(0)("Date")).Date)
                 Assert.Equal("23", Query("SELECT * FROM [Parameter Change]").Rows(0)("Version"))
                 ' The Errors row joins the record's status and code, 200 and 7, at the start of
                 ' its text.
                 Assert.StartsWith("200 7 ", CStr(Query("SELECT * FROM [Errors]").Rows(0)("Error")))

                 ' The same four records uploaded again land in DupNum, 2 results and 1 parameter
                 ' change, and the result table still holds just two rows.
                 Upload()
                 Assert.Equal("2", DupNum(2).Text)
                 Assert.Equal("1", DupNum(3).Text)
                 Assert.Equal(2, Query("SELECT * FROM [Result History]").Rows.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub A_record_with_a_wrong_checksum_is_asked_for_again_and_stored_once()
        OnUi(Sub()
                 EmptyDatabase()
                 WriteUnit("RESULT 2025-03-15 08:00 vessel=1 result=9000 mass=1.0 sid=COAL0042 user=4 badsum=1")
                 ClearUnitLog()
                 Upload()
                 ' badsum=1 makes the unit send record 0 with a wrong checksum, so the program
                 ' asks for it twice; it is still counted and stored once.
                 Assert.Equal(2, UnitLog.Where(Function(l) l = "CMD13 record 0").Count())
                 Assert.Equal("1", UplNum(2).Text)
                 Assert.Equal(1, Query("SELECT * FROM [Result History]").Rows.Count)
             End Sub)
    End Sub

    ' The end-to-end check of the results: from the unit through the database to the list.
    <Fact>
    Public Sub Uploaded_results_are_listed_in_the_columns_of_the_layout_file()
        OnUi(Sub()
                 EmptyDatabase()
                 WriteUnit("RESULT 2025-03-14 09:05 vessel=2 result=10000 mass=1.05 sid=COAL1234 gid=GID00001 user=3",
                           "RESULT 2025-03-14 09:45 vessel=2 result=11000 mass=1.10 sid=COAL1235 gid=GID00001 user=3",
                           "PARAMETER 2025-03-14 10:00 version=23 setup=1 calid=2 calvalue=10000 user=3")
                 Scan()
                 Upload()
                 Main.btnDisplay.PerformClick()
                 Dim List As ListView = frmResultH.DefInstance.ListView1
                 ' The column titles and their order come from the layout file; Sample ID is the
                 ' fifth column, which is why SubItems(4) is read.
                 Assert.Equal({"Date", "Time", "Cal2k", "Vessel", "Sample ID", "Mass", "Result", "Group ID", "Status"},
                              List.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text).ToArray())
                 Assert.Equal(2, List.Items.Count)
                 ' Sorted first, because only the set of sample IDs is checked, not the order the
                 ' list shows them in.
                 Assert.Equal({"COAL1234", "COAL1235"}, List.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(4).Text).OrderBy(Function(t) t).ToArray())
                 frmResultH.DefInstance.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub The_date_filters_the_report_and_the_export_follow_the_query()
        OnUi(Sub()
                 EmptyDatabase()
                 ' Records today, 1, 5 and 30 days back; with no filter all four show.
                 WriteUnit("RESULT " & Day(0) & " 09:00 result=1 mass=1 sid=TODA0001 user=1",
                           "RESULT " & Day(-1) & " 09:00 result=2 mass=1 sid=YEST0002 user=1",
                           "RESULT " & Day(-5) & " 09:00 result=3 mass=1 sid=FIVE0003 user=1",
                           "RESULT " & Day(-30) & " 09:00 result=4 mass=1 sid=MONT0004 user=1")
                 Scan()
                 Upload()
                 Main.btnDisplay.PerformClick()
                 Dim Form As frmResultH = frmResultH.DefInstance
                 Assert.Equal(4, Form.ListView1.Items.Count)
                 ' radbtnDate2 keeps only today, radbtnDate3 only yesterday, and radbtnDate4 a
                 ' span that takes in the 5-day record but leaves out the 30-day one, giving 3.
                 Form.radbtnDate2.Checked = True
                 Assert.Equal("TODA0001", Form.ListView1.Items.Cast(Of ListViewItem)().Single().SubItems(4).Text)
                 Form.radbtnDate3.Checked = True
                 Assert.Equal("YEST0002", Form.ListView1.Items.Cast(Of ListViewItem)().Single().SubItems(4).Text)
                 Form.radbtnDate4.Checked = True
                 Assert.Equal(3, Form.ListView1.Items.Count)
                 Dim Report() As String = File.ReadAllLines(Path.Combine(Work, "Cal2k_Printer.Out"))
                 Assert.Equal("CAL2K Result History data", Report(0))
                 ' Each data line of the report holds a sample ID with 000 and a time with a
                 ' colon, so three such lines mean the report follows the current filter.
                 Assert.Equal(3, Report.Count(Function(l) l.Contains("000") AndAlso l.Contains(":")))

                 ' Dialogs.FileName is the path handed back to the save dialog, and the file is
                 ' read back from it.
                 Dialogs.Clear()
                 Dialogs.FileName = Path.Combine(Work, "export.csv")
                 Form.btnExport.PerformClick()
                 Dim Export() As String = File.ReadAllLines(Dialogs.FileName)
                 Assert.Equal("Date,Time,Cal2k,Vessel,Sample ID,Mass,Result,Group ID,Status", Export(0))
                 ' The export follows the same filter: a header of the layout's columns, the three
                 ' filtered records, and a closing marker line.
                 Assert.Equal(3, Export.Count(Function(l) l.Contains("FIVE0003") Or l.Contains("YEST0002") Or l.Contains("TODA0001")))
                 Assert.Equal("End of Cal2k Export Data", Export.Last())
                 Form.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Print_sends_the_report_through_the_print_document_page_by_page()
        OnUi(Sub()
                 EmptyDatabase()
                 Dim Lines As New List(Of String)
                 For i As Integer = 0 To 79
                     ' Eighty records one minute apart from 08:00. Example: i = 65 gives hour 65 \
                     ' 60 + 8 = 9 and minute 5, so 09:05 with sample ID PRNT0065.
                     Lines.Add("RESULT 2025-03-16 " & (i \ 60 + 8).ToString("00") & ":" & (i Mod 60).ToString("00") & " result=1 mass=1 sid=PRNT" & i.ToString("0000") & " user=1")
                 Next
                 WriteUnit(Lines.ToArray())
                 Scan()
                 Upload()
                 Main.btnDisplay.PerformClick()
                 Dialogs.Clear()
                 frmResultH.DefInstance.btnPrint.PerformClick()
                 Assert.IsType(Of TextFilePrintDocument)(Dialogs.Printed)
                 ' The captured document prints through a PreviewPrintController, so its pages can
                 ' be counted without a printer; 80 rows fill two pages.
                 Dim Pages() As Drawing.Printing.PreviewPageInfo = CType(Dialogs.Printed.PrintController, Drawing.Printing.PreviewPrintController).GetPreviewPageInfo()
                 Assert.Equal(2, Pages.Length)
                 frmResultH.DefInstance.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Clear_empties_both_tables_only_after_yes()
        OnUi(Sub()
                 EmptyDatabase()
                 WriteUnit("RESULT 2025-03-17 09:00 result=1 mass=1 sid=CLRA0001 user=1",
                           "PARAMETER 2025-03-17 10:00 version=23 user=1")
                 Scan()
                 Upload()
                 Main.btnDisplay.PerformClick()
                 Dialogs.Clear()
                 ' Answering No to the confirmation must leave the stored result untouched; only
                 ' Yes empties both tables and the list.
                 Dialogs.Answer = DialogResult.No
                 frmResultH.DefInstance.btnClear.PerformClick()
                 Assert.Equal(1, Query("SELECT * FROM [Result History]").Rows.Count)
                 Dialogs.Answer = DialogResult.Yes
                 frmResultH.DefInstance.btnClear.PerformClick()
                 Assert.Equal(0, Query("SELECT * FROM [Result History]").Rows.Count)
                 Assert.Equal(0, Query("SELECT * FROM [Parameter Change]").Rows.Count)
                 Assert.Equal(0, frmResultH.DefInstance.ListView1.Items.Count)
                 frmResultH.DefInstance.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub The_layout_editor_saves_titles_and_positions_and_the_list_follows()
        OnUi(Sub()
                 ' The layout file is saved first and written back in Finally, followed by
                 ' Load_RHDisplay, so later tests see the original columns even if an assertion
                 ' fails.
                 Dim Saved As String = File.ReadAllText(Path.Combine(Work, "CP-RHDisplay.c2k"))
                 Try
                     Main.btnSelect1.PerformClick()
                     Idle()
                     Main.btnDisplay.PerformClick()
                     frmResultH.DefInstance.btnSetup.PerformClick()
                     Dim Editor As frmSetup = frmSetup.DefInstance
                     ' Position 10 is set in the combo and title Yr in the text box; with position
                     ' 10, the column shows at zero-based index 9 of the list.
                     Editor._comBG_1.SelectedItem = "10"
                     Editor._txtH_1.Text = "Yr"
                     Assert.True(Editor.btnApply.Enabled)
                     Editor.btnOK.PerformClick()
                     Assert.Equal("Yr", frmResultH.DefInstance.ListView1.Columns(9).Text)
                     ' Reloading the file proves OK wrote the change: row 1 of RHDis now holds
                     ' title Yr and position 10.
                     Load_RHDisplay()
                     Assert.Equal("Yr", RHDis(1, 3))
                     Assert.Equal("10", RHDis(1, 4))
                 Finally
                     File.WriteAllText(Path.Combine(Work, "CP-RHDisplay.c2k"), Saved)
                     Load_RHDisplay()
                     frmResultH.DefInstance.Close()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub Automatic_collection_downloads_the_ticked_unit_into_the_csv_file_and_clears_it()
        OnUi(Sub()
                 EmptyDatabase()
                 WriteUnit("RESULT 2025-03-18 09:00 result=12000 mass=1.2 sid=AUTO0001 user=2",
                           "RESULT 2025-03-18 09:30 result=12500 mass=1.3 sid=AUTO0002 user=2")
                 ' The user settings tick unit 1 for collection, give the login that unlocks the
                 ' form later, and send the CSV to Work as auto.CSV with deletion from the unit
                 ' turned on.
                 User.info(0, 0) = 1
                 User.info(1, 3) = "operator"
                 User.info(1, 4) = "secret"
                 User.Calo_to_check(1) = True
                 User.AutoDelete = True
                 User.File_DIR = Work
                 User.File_Name = "auto"
                 User.ResultsCheckTime = 30
                 ' As frmMain_Load starts it when the user settings say so.
                 Main.AutoResults_timer.Interval = User.ResultsCheckTime * 1000
                 Main.AutoResults_timer.Enabled = True
                 Try
                     ' The program is locked before the timer tick, so collection runs while the
                     ' main window is locked.
                     Main.btnLock.PerformClick()
                     Idle()
                     Tick(Main.AutoResults_timer)
                     ' The pass is over once the unit has seen CMD22 and AutoResults_BUSY is clear
                     ' again.
                     WaitFor(Function() UnitSaid("CMD22") AndAlso Not Flag.AutoResults_BUSY, 60, "an automatic pass")
                     Dim Csv() As String = File.ReadAllLines(Path.Combine(Work, "auto.CSV"))
                     Assert.Equal("Cal2k Automated Export File", Csv(0))
                     Assert.Equal(1, Csv.Where(Function(l) l.Contains("AUTO0001")).Count())
                     Assert.Equal(1, Csv.Where(Function(l) l.Contains("AUTO0002")).Count())
                     ' AutoDelete empties the unit's record file once both records are in the CSV
                     ' and the database.
                     Assert.Empty(File.ReadAllLines(UnitFile))
                     Assert.Equal(2, Query("SELECT * FROM [Result History]").Rows.Count)
                 Finally
                     ' The timer is stopped and the window unlocked with the login set above;
                     ' AutoDelete is reset so later uploads keep the unit's records.
                     Main.AutoResults_timer.Enabled = False
                     Main.txtUserName.Text = "operator"
                     Main.txtPassword.Text = "secret"
                     Main.cmdOK.PerformClick()
                     User.AutoDelete = False
                     Idle()
                 End Try
             End Sub)
    End Sub

End Class
