''' <summary>
''' End-to-end tests of frmMain's unit commands. WriteUnit seeds the simulated unit's memory file,
''' Scan polls the ports and fills the status arrays, and UnitLog and UnitSaid show which commands
''' the unit received. A test that expects nothing to be sent pauses a second and then checks that
''' the command is missing from the log. Shared state such as DestID, OldHostID and CFG.Port is set
''' up inside each test that depends on it.
''' </summary>
<Collection("Program")>
Public Class UnitJobsTests

    ' The end-to-end check: frmMain's own comm code against the simulated unit over socat.
    <Fact>
    Public Sub Scan_shows_the_unit_with_the_record_count_of_its_memory()
        OnUi(Sub()
                 WriteUnit("RESULT 2025-03-14 09:05 vessel=2 result=10000 mass=1.05 sid=COAL1234 gid=GID00001 user=3",
                           "RESULT 2025-03-14 09:45 vessel=2 result=11000 mass=1.10 sid=COAL1235 gid=GID00001 user=3",
                           "PARAMETER 2025-03-14 10:00 version=23 setup=1 calid=2 calvalue=10000 user=3")
                 ' The three lines (two RESULT records and one PARAMETER record) give a record
                 ' count of 3. The PARAMETER line's version=23 is what appears on the version
                 ' label.
                 Scan()
                 Assert.True(StatCal(1).Visible)
                 Assert.Equal("1", StatCNum(1).Text)
                 Assert.Equal("3", StatCRecords(1).Text)
                 Assert.Equal(StatFields(14) & " : 23", Stat3Ver(1).Text)
                 ' Only one unit answers, so the second status slot stays hidden.
                 Assert.False(StatCal(2).Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Talk_to_me_makes_the_unit_the_destination()
        OnUi(Sub()
                 Scan()
                 ' Both IDs are set to 2 so unit 1 is not the destination and its "talk to me"
                 ' button shows.
                 DestID = 2
                 OldDestID = 2
                 Main.Arrange_Status_Screen()
                 Assert.True(StatBtn(1).Visible)
                 Main.btnStat1.PerformClick()
                 Assert.Equal(1, CInt(DestID))
                 Assert.Equal("1", Main.lblDestNumber.Text)
                 Assert.False(StatBtn(1).Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub A_port_that_is_not_there_is_told_and_the_first_port_talks_again()
        OnUi(Sub()
                 Dialogs.Clear()
                 ' COM2 is pointed at a path that does not exist, so opening that port fails.
                 Environment.SetEnvironmentVariable("COM2", Path.Combine(Work, "no-such-port"))
                 Main.radComm2.PerformClick()
                 WaitFor(Function() Dialogs.Said("INVALID PORT NUMBER"), 5, "the port message")
                 ' The chosen port is still recorded as 2 after the failure.
                 Assert.Equal(2, CFG.Port)
                 Main.radComm1.PerformClick()
                 Assert.Equal(1, CFG.Port)
                 ' A one-record scan after switching back shows port 1 talks again.
                 WriteUnit("RESULT 2025-03-14 09:05 vessel=2 result=10000 mass=1.05 sid=COAL1234 user=3")
                 Scan()
                 Assert.Equal("1", StatCRecords(1).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Set_time_sets_the_unit_clock_to_now()
        OnUi(Sub()
                 ' A host other than the one recorded is told, and the command does not go out.
                 Dialogs.Clear()
                 ClearUnitLog()
                 ' Host ID 2 differs from the recorded host, so Set Time must stop at the message.
                 OldHostID = 2
                 ClickLink(Main.lblSetTime)
                 WaitFor(Function() Dialogs.Said(MsgBoxFields(1)), 5, "the host message")
                 Pause(1)
                 Assert.False(UnitSaid("CMD1"))
                 ' Scanning restores the host match that the second Set Time needs.
                 Scan()
                 ClearUnitLog()
                 ClickLink(Main.lblSetTime)
                 WaitFor(Function() UnitSaid("CMD1 clock"), 5, "CMD1")
                 Dim Line As String = UnitLog.First(Function(l) l.StartsWith("CMD1 clock"))
                 ' Skips the 11 characters of "CMD1 clock " and reads the timestamp that follows.
                 Dim Clock As Date = Date.ParseExact(Line.Substring(11), "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                 ' The unit's clock may be up to 1 s ahead of or 5 s behind the test's clock.
                 Assert.InRange((Now - Clock).TotalSeconds, -1, 5)
             End Sub)
    End Sub

    <Fact>
    Public Sub Clear_memory_empties_the_unit_results()
        OnUi(Sub()
                 WriteUnit("RESULT 2025-03-14 09:05 vessel=2 result=10000 mass=1.05 sid=COAL1234 user=3",
                           "HEAP sid=COAL0001 mass=1.0012 status=new")
                 ClickLink(Main.lblClearMem)
                 WaitFor(Function() UnitSaid("CMD22"), 5, "CMD22")
                 ' CMD22 removes only the RESULT record, and the HEAP line stays in the file.
                 Assert.Equal({"HEAP sid=COAL0001 mass=1.0012 status=new"}, File.ReadAllLines(UnitFile))
                 Scan()
                 Assert.Equal("0", StatCRecords(1).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Reset_is_sent_only_after_the_question_is_answered_yes()
        OnUi(Sub()
                 ClearUnitLog()
                 Dialogs.Clear()
                 Dialogs.Answer = DialogResult.No
                 ClickLink(Main.lblResetCalo)
                 Assert.True(Dialogs.Said(MsgBoxFields(4)))
                 ' The pause gives a wrongly sent CMD8 time to reach the log before the test
                 ' checks that it is absent.
                 Pause(1)
                 Assert.False(UnitSaid("CMD8"))
                 Dialogs.Answer = DialogResult.Yes
                 ClickLink(Main.lblResetCalo)
                 WaitFor(Function() UnitSaid("CMD8 reset"), 5, "CMD8")
             End Sub)
    End Sub

End Class
