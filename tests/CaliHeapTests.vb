''' <summary>
''' Drives the calibration and heap pages of the main window against the simulated unit, each test
''' inside OnUi so every click runs on the program's thread. WriteCali lays curve files into the
''' work folder, FileToSlot sends each through the file picker to a vessel slot, and LoadCurves
''' reads all ten slots back, so after ThreeCurves the shown curves in slots 0 to 2 are what the
''' unit holds. The tests then tick curves, scroll the minute bar and save derived curves, checking
''' the statistics labels, the unit's log and the curve arrays. The heap test lists, ticks and
''' deletes entries read from the unit's memory file.
''' </summary>
<Collection("Program")>
Public Class CaliHeapTests

    ''' <summary>
    ''' Written by ThreeCurves as the unit's whole memory file before any curve is loaded.
    ''' </summary>
    Private Const Vessel As String = "VESSEL serial=VS000123 status=1 firings=300 number=3 customer=LAB"

    ' The unit's 4-byte float, as DecFloat writes it into a calibration file.
    Private Shared Function Bytes(ByVal x As Double) As Integer()
        ' Zero has no power of two to take, so it is written as four zero bytes.
        If x = 0 Then Return {0, 0, 0, 0}
        ' e is the power of two at or below |x|, and f the 23 fraction bits of |x| / 2^e with its
        ' leading 1 dropped; for 1000, e = 9 and f = (1000 / 512 - 1) * 8388608 = 7995392.
        Dim e As Integer = CInt(Math.Floor(Math.Log(Math.Abs(x), 2)))
        Dim f As Integer = CInt(Fix((Math.Abs(x) / 2 ^ e - 1) * 8388608))
        ' The first byte is e plus 127, the sign is the top bit of the second byte with f's high
        ' seven bits under it, then f's middle and low bytes, so 1000 gives {136, 122, 0, 0}.
        Return {e + 127, If(x < 0, 128, 0) Or (f >> 16), (f >> 8) And 255, f And 255}
    End Function

    ' A Cal2k_Cali file as Save_Cali writes one: header tags, Data:, 224 values, END line.
    Private Shared Sub WriteCali(ByVal Name As String, ByVal Sid As String, ByVal SidNum As Integer, ByVal CV As Double, ByVal Factor As Double, ByVal First As Double, Optional ByVal Vessel As Integer = 1)
        ' The header ends with an empty line and Data:, after which every line holds one byte
        ' value.
        Dim Lines As New List(Of String) From {"CAL2K Calibration Curve", "FileName:" & Name, "VesselNum:" & Vessel, "Date Created:01/01/2025", "Date Saved:2025/3/14", "Cal2kNum:1", "SID:" & Sid, "", "Data:"}
        ' With a four-letter SID, this fixed lead of six values, four SID codes, two SidNum bytes,
        ' two floats, four 255s and fifty points of four bytes come to 6 + 4 + 2 + 4 + 4 + 4 + 200
        ' = 224 values.
        Lines.AddRange({"3", "12", "14", CStr(3 * 16 + 9), "9", "5"})
        Lines.AddRange(Sid.Select(Function(c) CStr(AscW(c))))
        ' SidNum goes as high byte then low byte: 2 gives 0 and 2, and 300 gives 1 and 44.
        Lines.AddRange({CStr(SidNum \ 256), CStr(SidNum Mod 256)})
        Lines.AddRange(Bytes(CV).Select(Function(b) CStr(b)))
        Lines.AddRange(Bytes(Factor).Select(Function(b) CStr(b)))
        Lines.AddRange({"255", "255", "255", "255"})
        ' Point p is First + 10p, so with First 1000 point 10 is 1100 and point 20 is 1200, the
        ' values the first test reads.
        For p As Integer = 1 To 50
            Lines.AddRange(Bytes(First + 10 * p).Select(Function(b) CStr(b)))
        Next
        Lines.Add("END of Calibration Curve")
        File.WriteAllLines(Path.Combine(Work, Name), Lines)
    End Sub

    Private Shared Sub LoadCurves()
        Idle()
        ' Disabling the button first makes the wait pass only once the load has enabled it again;
        ' left enabled, the condition would hold before the load even began.
        CaliBtn(3).Enabled = False
        Main.btnCaliLoad.PerformClick()
        WaitFor(Function() CaliBtn(3).Enabled AndAlso PState = 0, 30, "the ten curves")
        Idle()
    End Sub

    Private Shared Function Picker() As frmLoadCali
        Idle()
        Main.btnCaliLoadF.PerformClick()
        ' The click only opens the picker, so its form is found only once it is visible.
        WaitFor(Function() OpenForm(Of frmLoadCali)() IsNot Nothing AndAlso OpenForm(Of frmLoadCali)().Visible, 10, "the file list")
        Return OpenForm(Of frmLoadCali)()
    End Function

    ' Load from File: the vessel is asked first, then the file goes to the chosen slot by CMD24.
    Private Shared Sub FileToSlot(ByVal Name As String, ByVal Slot As Integer)
        Dim Form As frmLoadCali = Picker()
        ' First throws when the file is not listed, which fails the test at once.
        Form.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = Name).Selected = True
        CType(Form.Controls.Find("radCaliSave" & Slot, True)(0), RadioButton).PerformClick()
        ClearUnitLog()
        Form.btnLoad.PerformClick()
        ' The unit counts its slots from 1, so slot 0 here is CMD24 slot 1 in its log; the log was
        ' cleared just before, so an older CMD24 cannot satisfy the wait.
        WaitFor(Function() UnitSaid("CMD24 slot " & (Slot + 1)), 10, "CMD24")
        Form.Close()
    End Sub

    ' Three curves from files in slots 0 to 2, then all ten loaded from the vessel.
    Private Shared Sub ThreeCurves()
        WriteUnit(Vessel)
        WriteCali("Cal2k_Cali.001", "BENZ", 1, 10000, 1.25, 1000)
        WriteCali("Cal2k_Cali.002", "BENZ", 2, 10000.5, 1.5, 1002)
        WriteCali("Cal2k_Cali.003", "BENZ", 3, 9999, 2, 1010.5)
        Main.btnSelect6.PerformClick()
        ' The first load fills the ten slots from the vessel before any file is sent; the second
        ' brings back what the unit holds after the three sends.
        LoadCurves()
        FileToSlot("Cal2k_Cali.001", 0)
        FileToSlot("Cal2k_Cali.002", 1)
        FileToSlot("Cal2k_Cali.003", 2)
        LoadCurves()
    End Sub

    Private Shared Sub Scroll(ByVal Value As Integer)
        ' Setting Value moves the bar without raising Scroll, which only the user's action raises,
        ' so OnScroll is raised by hand for the program to recompute.
        Main.Trackminutes.Value = Value
        Raise(Main.Trackminutes, "OnScroll", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub Curves_loaded_from_files_come_back_from_the_vessel_with_their_statistics()
        OnUi(Sub()
                 ThreeCurves()
                 ' The SID shows the letters followed by SidNum in four digits.
                 Assert.Equal({"BENZ0001", "BENZ0002", "BENZ0003"}, {CaliSID(0).Text, CaliSID(1).Text, CaliSID(2).Text})
                 Assert.Equal("10000.5", CaliCV(1).Text)
                 ' Slot 3 received no file, and its tick box stays disabled.
                 Assert.False(CaliChk(3).Enabled)
                 Scroll(10)
                 Main.chkCali0.Checked = True
                 Main.chkCali1.Checked = True
                 Main.chkCali2.Checked = True
                 ' The points at index 10: 1100, 1102 and 1110.5.
                 Assert.Equal(10.5, CDbl(Main.lblCaliResultAns1.Text), 4)
                 ' The mean of 1100, 1102 and 1110.5 is 3312.5 / 3 = 1104.1666667; Ans1 above is
                 ' the spread 1110.5 - 1100.
                 Assert.Equal(1104.1666667, CDbl(Main.lblCaliResultAns2.Text), 4)
                 ' This deviation divides by n - 1 = 2, while Ans4 below is the root mean square
                 ' over all three.
                 Assert.Equal(Math.Sqrt(((1100 - 1104.1666667) ^ 2 + (1102 - 1104.1666667) ^ 2 + (1110.5 - 1104.1666667) ^ 2) / 2), CDbl(Main.lblCaliResultAns3.Text), 3)
                 Assert.Equal(Math.Sqrt((1100 ^ 2 + 1102 ^ 2 + 1110.5 ^ 2) / 3), CDbl(Main.lblCaliResultAns4.Text), 3)
                 Scroll(20)
                 ' Point 20 of the first curve is 1000 + 200, and the mean moves up by 100 with
                 ' it.
                 Assert.Equal("1200", CaliData(0).Text)
                 Assert.Equal(1204.1666667, CDbl(Main.lblCaliResultAns2.Text), 4)
             End Sub)
    End Sub

    <Fact>
    Public Sub Derived_curves_are_written_to_their_slots()
        OnUi(Sub()
                 ThreeCurves()
                 ' Save with none of its options chosen sends nothing to the vessel.
                 For Each Opt As RadioButton In {Main.radCali1, Main.radCali2, Main.radCali3, Main.radCali4, Main.radCali5}
                     Opt.Checked = False
                 Next
                 Main.radCaliSave5.PerformClick()
                 Main.btnCaliSave.PerformClick()
                 ' PState still at 0 shows no exchange with the unit began.
                 Assert.Equal(0, CInt(PState))
                 Main.chkCali0.Checked = True
                 Main.chkCali2.Checked = True
                 ' Ticking two curves selects the first option without a click.
                 Assert.True(Main.radCali1.Checked)
                 Main.radCaliSave5.PerformClick()
                 Main.btnCaliSave.PerformClick()
                 ' Save option N goes to unit slot N + 1, so radCaliSave5 writes slot 6, read back
                 ' below as index 5.
                 WaitFor(Function() UnitSaid("CMD24 slot 6"), 10, "the average")
                 Idle()
                 Main.radCali2.PerformClick()
                 Main.radCaliSave6.PerformClick()
                 Main.btnCaliSave.PerformClick()
                 ' The second option's curve in slot 7 is checked below as the root mean square of
                 ' points 1010 and 1020.5.
                 WaitFor(Function() UnitSaid("CMD24 slot 7"), 10, "the mean")
                 Idle()
                 Main.chkCali2.Checked = False
                 Main.chkCali1.Checked = True
                 Main.chkCali0.Checked = False
                 ' With only curve 1 ticked the third option is selected, and its slot 8 is
                 ' checked below as a copy of curve 1, SID included.
                 Assert.True(Main.radCali3.Checked)
                 Main.radCaliSave7.PerformClick()
                 Main.btnCaliSave.PerformClick()
                 WaitFor(Function() UnitSaid("CMD24 slot 8"), 10, "the copy")
                 Idle()
                 Main.radCali4.PerformClick()
                 ' The fourth option takes its number from txtCaliFiddle, here 2.
                 Main.txtCaliFiddle.Text = "2"
                 Main.radCaliSave8.PerformClick()
                 Main.btnCaliSave.PerformClick()
                 WaitFor(Function() UnitSaid("CMD24 slot 9"), 10, "the multiplied curve")
                 LoadCurves()
                 ' Each derived slot's status text is the program's language field for its
                 ' operation.
                 Assert.Equal({CaliFields(21), CaliFields(24), CaliFields(25), CaliFields(26)}, {CaliStat(5).Text, CaliStat(6).Text, CaliStat(7).Text, CaliStat(8).Text})
                 ' Point 1 of curves 0 and 2 is 1010 and 1020.5, whose average is 1015.25.
                 Assert.Equal(1015.25, CDbl(CaliCurve(5, 1)), 3)
                 Assert.Equal(Math.Sqrt((1010 ^ 2 + 1020.5 ^ 2) / 2), CDbl(CaliCurve(6, 1)), 2)
                 Assert.Equal(CaliCurve(1, 50), CaliCurve(7, 50))
                 Assert.Equal("BENZ0002", CaliSID(7).Text)
                 Assert.Equal("3", CaliInfo(8, 7))
             End Sub)
    End Sub

    <Fact>
    Public Sub A_curve_saved_to_a_file_is_listed_and_can_be_deleted()
        OnUi(Sub()
                 ThreeCurves()
                 Main.chkCali1.Checked = True
                 ' The fifth option saves to a file instead of the vessel; beside the three files
                 ' already there it is written as Cal2k_Cali.004.
                 Main.radCali5.PerformClick()
                 Main.btnCaliSave.PerformClick()
                 Dim Saved As String = Path.Combine(Work, "Cal2k_Cali.004")
                 Assert.True(File.Exists(Saved))
                 Dim Lines() As String = File.ReadAllLines(Saved)
                 Assert.Contains("SID:BENZ0002", Lines)
                 Assert.Equal("END of Calibration Curve", Lines.Last())
                 ' A curve of another vessel is not offered.
                 WriteCali("Cal2k_Cali.005", "BENZ", 5, 10000, 1, 1000, 2)
                 Dim Form As frmLoadCali = Picker()
                 Assert.DoesNotContain("Cal2k_Cali.005", Form.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                 ' Removed at once so no later listing in this folder finds it.
                 File.Delete(Path.Combine(Work, "Cal2k_Cali.005"))
                 Form.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Cal2k_Cali.004").Selected = True
                 Form.radCaliSave9.PerformClick()
                 Dialogs.Clear()
                 ' The message box the delete opens is answered Yes, after which the file must be
                 ' gone.
                 Dialogs.Answer = DialogResult.Yes
                 Form.btnDelete.PerformClick()
                 Assert.False(File.Exists(Saved))
                 Form.Close()
                 Dialogs.Clear()
             End Sub)
    End Sub

    ' Read Heap, or Delete Selected, which reads the heap again when its deletes are sent.
    Private Shared Sub ReadHeap(ByVal Start As Button)
        Idle()
        ' Reset so the wait needs the program to count it up to 3 again; left at its old value,
        ' the wait would pass at once.
        HeapLoad = 0
        Start.PerformClick()
        WaitFor(Function() HeapLoad >= 3 AndAlso PState = 0, 15, "the heap")
        Idle()
    End Sub

    Private Shared Function HeapIDs() As String()
        ' Sorted by SID so the order the unit sends them in does not matter.
        Return Main.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub The_heap_is_listed_and_ticked_entries_are_deleted()
        OnUi(Sub()
                 WriteUnit("HEAP sid=COAL0001 mass=1.0012 status=new",
                           "HEAP sid=COAL0002 mass=2.5 status=new",
                           "HEAP sid=COAL0003 mass=3.25 status=inuse")
                 Main.btnSelect5.PerformClick()
                 ReadHeap(Main.btnHeapUpload)
                 Assert.Equal({"COAL0001", "COAL0002", "COAL0003"}, HeapIDs())
                 Dim Item As ListViewItem = Main.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = "COAL0003")
                 ' The unit's status inuse is shown as In Use, and the mass column keeps the value
                 ' as written.
                 Assert.Equal("In Use", Item.Text)
                 Assert.Equal("3.25", Item.SubItems(2).Text)
                 Item.Checked = True
                 ClearUnitLog()
                 ReadHeap(Main.btnHeapDelete)
                 ' The delete goes to the unit as CMD3, and the same button then reads the heap
                 ' again, which leaves two entries.
                 Assert.True(UnitSaid("CMD3 heap COAL3 deleted"))
                 Assert.Equal({"COAL0001", "COAL0002"}, HeapIDs())
             End Sub)
    End Sub

End Class
