''' <summary>
''' Tests the live temperature graph and the operation screen against the simulated unit. Opening
''' the graph starts the unit's run with CMD23 start, the run is saved to a numbered Cal2k_Temp file
''' once BusySaving is 1 and TDLogg_Flg 0, and closing the graph sends CMD23 stop; RunToTheEnd wraps
''' that opening and waiting for the playback test. The operation test sends each operator value
''' with CMD21 and waits until the unit's next status shows it back.
''' </summary>
<Collection("Program")>
Public Class GraphOperationTests

    ' Opens the graph and waits until the unit's run has ended and been saved.
    Private Shared Function RunToTheEnd(ByVal Description As String) As frmGraphMan
        Scan()
        Dialogs.Clear()
        ' The run asks for a description in an input box, which the dialog ticker fills with this
        ' text.
        Dialogs.InputText = Description
        ClearUnitLog()
        ' Set to 0 so the wait below needs this run's save and not an earlier one.
        BusySaving = 0
        Main.btnSelect4.PerformClick()
        WaitFor(Function() UnitSaid("CMD23 start"), 5, "CMD23 start")
        WaitFor(Function() BusySaving = 1 AndAlso TDLogg_Flg = 0, 30, "the run to be saved")
        Return OpenForm(Of frmGraphMan)()
    End Function

    <Fact>
    Public Sub The_graph_shows_the_run_switches_curves_saves_the_run_and_stops_the_stream()
        OnUi(Sub()
                 ' The count of Cal2k_Temp files plus one in three digits, so an empty folder
                 ' gives Cal2k_Temp.001; it is taken before this run writes its own.
                 Dim Name As String = "Cal2k_Temp." & (Directory.GetFiles(Work, "Cal2k_Temp.*").Length + 1).ToString("000")
                 Scan()
                 Dialogs.Clear()
                 Dialogs.InputText = "My run"
                 ClearUnitLog()
                 BusySaving = 0
                 Main.btnSelect4.PerformClick()
                 Dim Graph As frmGraphMan = OpenForm(Of frmGraphMan)()
                 WaitFor(Function() UnitSaid("CMD23 start"), 5, "CMD23 start")
                 ' The first temperatures arrive some time after CMD23 start, so they are waited
                 ' for before being read.
                 WaitFor(Function() lblTSV(9).Text <> "", 5, "the first temperatures")
                 Assert.StartsWith("22.0", lblTSV(9).Text)
                 Assert.StartsWith(StatFields(7), lblTCal2kStat.Text)
                 ' Each of the three curve buttons puts its own language field in the frame title.
                 Graph.btnSelG2.PerformClick()
                 Assert.Equal(TempFields(18), Graph.FrameDraw.Text)
                 Graph.btnSelG3.PerformClick()
                 Assert.StartsWith(TempFields(19), Graph.FrameDraw.Text)
                 Graph.btnSelG1.PerformClick()
                 Assert.Equal(TempFields(17), Graph.FrameDraw.Text)

                 WaitFor(Function() BusySaving = 1 AndAlso TDLogg_Flg = 0, 30, "the run to be saved")
                 ' The description prompt is shown before the run is saved, and its text is kept
                 ' by the ticker.
                 Assert.True(Dialogs.Said("Temperature Curve needs a Description"))
                 Assert.StartsWith(StatFields(10), lblTCal2kStat.Text)
                 Dim Saved() As String = File.ReadAllLines(Path.Combine(Work, Name))
                 Assert.Contains("Description:My run", Saved)
                 Dim Rows() As String = Saved.SkipWhile(Function(l) l <> "Data:").Skip(1).TakeWhile(Function(l) Not l.StartsWith("END")).ToArray()
                 ' The finished run holds 18 rows, each of 12 comma-separated fields.
                 Assert.Equal(18, Rows.Length)
                 Assert.True(Rows.All(Function(r) r.Split(","c).Length = 12))
                 Assert.Equal("END of Determination", Saved.Last())

                 Graph.Close()
                 WaitFor(Function() UnitSaid("CMD23 stop"), 5, "CMD23 stop")
                 Idle()
                 ' The raw log stays open on #16 until the next graph opens, so Mono lets no other
                 ' stream of this process read it: cat does.
                 Dim Cat As Process = Process.Start(New ProcessStartInfo("cat", Path.Combine(Work, "RawCal2kTemp." & Name.Substring(Name.Length - 3))) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                 ' The last three characters of Name, such as 001, name the raw log; lines are
                 ' split on either line ending.
                 Dim Raw() As String = Cat.StandardOutput.ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                 Assert.True(Raw.Where(Function(l) l.StartsWith("22.0")).Count() >= 5)
             End Sub)
    End Sub

    <Fact>
    Public Sub Saved_runs_are_loaded_for_playback_and_reset()
        OnUi(Sub()
                 Dim Lines As New List(Of String) From {"CAL2K Temperature Recordings", "FileName:Cal2k_Temp.090", "VesselNum:3", "Date:01/02/2025 Time: 10:00:00", "Cal2kNum:1", "Description:Old run", "", "Counter , Ave Temperature", "Data:"}
                 For s As Integer = 15 To 32
                     ' Each row holds counter s and an average of 22 + s / 100, so counter 20
                     ' holds 22.2, the value TDPlayBack(1, 20, 0) gives after loading.
                     Lines.Add(s & ", " & (22 + s / 100) & ", 0.01, 22, 22, 22, 22, 22, 22, 22, 22, 100")
                 Next
                 Lines.Add("END of Determination")
                 File.WriteAllLines(Path.Combine(Work, "Cal2k_Temp.090"), Lines)
                 Dim Graph As frmGraphMan = RunToTheEnd("Run")
                 Graph.btnSelG4.PerformClick()
                 Dim Picker As frmLoadTLogg = OpenForm(Of frmLoadTLogg)()
                 Dim Item As ListViewItem = Picker.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "Cal2k_Temp.090")
                 ' The fifth column of the list shows the Description line from the file's header.
                 Assert.Equal("Old run", Item.SubItems(4).Text)
                 Item.Checked = True
                 Picker.btnLoad.PerformClick()
                 ' Loading shows the playback buttons: index 1 carries the file name, index 0 a
                 ' language field.
                 WaitFor(Function() radTDPlayB(1).Visible, 5, "the playback buttons")
                 Assert.Equal("Cal2k_Temp.090", radTDPlayB(1).Text)
                 Assert.Equal(TempFields(21), radTDPlayB(0).Text)
                 Assert.Equal(22.2F, TDPlayBack(1, 20, 0))
                 ' btnSelG5 resets the playback: its buttons hide and the first file entry goes
                 ' back to 0.
                 Graph.btnSelG5.PerformClick()
                 Assert.False(radTDPlayB(1).Visible)
                 Assert.Equal("0", TDPB_Files(0, 0))
                 Graph.Close()
                 WaitFor(Function() UnitSaid("CMD23 stop"), 5, "CMD23 stop")
                 Idle()
             End Sub)
    End Sub

    <Fact>
    Public Sub The_operation_screen_sends_the_operators_values_and_shows_them_from_the_unit()
        OnUi(Sub()
                 Scan()
                 ClearUnitLog()
                 Main.btnOperation.PerformClick()
                 Dim Op As frmOperation = OpenForm(Of frmOperation)()
                 WaitFor(Function() Op.lblTitle.Text.EndsWith("Setup"), 10, "the first status")
                 ' Waits for a quiet line, sends a change, then waits for the unit's log line and
                 ' for the screen to show it, so each edit starts only after the previous status
                 ' has arrived.
                 Dim Edit = Sub(Send As Action, Said As String, Shown As Func(Of Boolean))
                                Idle()
                                Send()
                                WaitFor(Function() UnitSaid(Said), 10, Said)
                                WaitFor(Shown, 10, "the next status after " & Said)
                            End Sub
                 Edit(Sub()
                          Op.txtMassIn.Text = "1.0523"
                          ' Enter, character 13, is what makes the box send its value.
                          PressKey(Op.txtMassIn, ChrW(13))
                      End Sub, "CMD21 mass 1.0523", Function() Op.lblMassIn.Text = "1.0523")
                 Edit(Sub()
                          Op.txtSIDIn.Text = "COAL1234"
                          PressKey(Op.txtSIDIn, ChrW(13))
                      End Sub, "CMD21 sample ID COAL1234", Function() Op.lblSIDIn.Text = "COAL1234")
                 Edit(Sub()
                          Op.txtGIDIn.Text = "GRP1"
                          PressKey(Op.txtGIDIn, ChrW(13))
                      End Sub, "CMD21 group ID GRP1", Function() Op.lblGIDIn.Text.Trim() = "GRP1")
                 Edit(Sub() Op.chkCaliRun.Checked = True, "CMD21 calibration run 1", Function() Op.lblMessageIn.Text.Contains("Calibration ON"))
                 ' Each of these two buttons sends a new lid value to the unit, 3 and then 2, and
                 ' the unit's status shows back as the button's new text.
                 Edit(Sub() Op.btnUserPC.PerformClick(), "CMD21 lid 3", Function() Op.btnUserPC.Text = "PC Controlled")
                 Edit(Sub() Op.btnOpenClosed.PerformClick(), "CMD21 lid 2", Function() Op.btnOpenClosed.Text = "Lid Open")
                 Op.Close()
                 Idle()
             End Sub)
    End Sub

End Class
