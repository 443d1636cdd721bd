''' <summary>
''' Checks the setup pages of the main form: which frames each page shows, how option radios rebuild
''' the setup bytes in their text boxes, and how a setup round-trips through the unit and through a
''' saved file. Fields reads seven setup values, SetFields gives them known values, and Scramble
''' clears them, so a test writes, scrambles, reloads and compares Fields with what it captured. The
''' vessel test reads the vessel page from the simulated unit, and then again with nothing there.
''' </summary>
<Collection("Program")>
Public Class SetupTests

    <Fact>
    Public Sub The_setup_pages_show_their_frames_and_page_through_them()
        OnUi(Sub()
                 Main.btnSelect2.PerformClick()
                 ' The first setup page shows these nine frames at once and keeps frame 17 for the
                 ' next page.
                 For Each Frame As GroupBox In {Main.SetupFrame1, Main.SetupFrame2, Main.SetupFrame3, Main.SetupFrame4, Main.SetupFrame8, Main.SetupFrame11, Main.SetupFrame12, Main.SetupFrame14, Main.SetupFrame16}
                     Assert.True(Frame.Visible, Frame.Name)
                 Next
                 Assert.False(Main.SetupFrame17.Visible)
                 ' Next brings in frames 17 and 18 and hides frame 1; Prev brings frame 1 back.
                 Main.btnSetupNext.PerformClick()
                 Assert.True(Main.SetupFrame17.Visible)
                 Assert.True(Main.SetupFrame18.Visible)
                 Assert.False(Main.SetupFrame1.Visible)
                 Main.btnSetupPrev.PerformClick()
                 Assert.True(Main.SetupFrame1.Visible)
                 Main.btnSelect3.PerformClick()
                 For Each Frame As GroupBox In {Main.SetupFrame20, Main.SetupFrame21, Main.SetupFrame22, Main.SetupFrame23, Main.SetupFrame24, Main.SetupFrame25, Main.SetupFrame26, Main.SetupFrame27}
                     Assert.True(Frame.Visible, Frame.Name)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub The_option_radios_rebuild_their_setup_bytes()
        OnUi(Sub()
                 Main.btnSelect2.PerformClick()
                 Main.txtSU38.Text = "0"
                 ' Each radio adds or removes its bit in the byte shown in txtSU38. Example: from
                 ' 0, On10 adds 1 and On40 adds 8, giving 9; Off10 takes the 1 away, leaving 8.
                 Main.RadSUOn10.Checked = True
                 Main.RadSUOn40.Checked = True
                 Assert.Equal("9", Main.txtSU38.Text)
                 Main.RadSUOff10.Checked = True
                 Assert.Equal("8", Main.txtSU38.Text)
                 Main.txtSU39.Text = "0"
                 Main.RadSUOn44.Checked = True
                 Assert.Equal("2", Main.txtSU39.Text)
                 Main.RadSUOn49.Checked = True
                 ' On49 sets the third box of SUBlock17T to 255 and Off49 clears the bit worth 2,
                 ' giving 253.
                 Assert.Equal("255", SUBlock17T(2).Text)
                 Main.RadSUOff49.Checked = True
                 Assert.Equal("253", SUBlock17T(2).Text)
                 ' The radios set on above are set off again before the test ends.
                 Main.RadSUOff40.Checked = True
                 Main.RadSUOff44.Checked = True
             End Sub)
    End Sub

    ''' <summary>
    ''' txtSU38 is included, so the bit the radio 39 pair sets in it is compared along with the
    ''' typed values.
    ''' </summary>
    Private Shared Function Fields() As String()
        Return {Main.txtSU1.Text, Main.txtSU13.Text, Main.txtSU14.Text, Main.txtSU15.Text, Main.txtSU38.Text, Main.txtSU52.Text, Main.txtSU35.Text}
    End Function

    Private Shared Sub SetFields()
        Main.txtSU1.Text = "10000"
        Main.txtSU13.Text = "5"
        Main.txtSU14.Text = "COAL0034"
        Main.txtSU15.Text = "GID00001"
        Main.txtSU52.Text = "1.5"
        Main.txtSU35.Text = "SN123456"
        ' Off39 first makes the later On39 a real change even if it was already checked, so the
        ' byte is rebuilt from 0 and holds only that bit, 4.
        Main.RadSUOff39.Checked = True
        Main.txtSU38.Text = "0"
        Main.RadSUOn39.Checked = True
    End Sub

    Private Shared Sub Scramble()
        For Each Box As TextBox In {Main.txtSU1, Main.txtSU13, Main.txtSU14, Main.txtSU15, Main.txtSU52, Main.txtSU35}
            Box.Text = ""
        Next
        ' Off39 is set here as well, so a reload must restore the radio, not only the text boxes.
        Main.RadSUOff39.Checked = True
    End Sub

    <Fact>
    Public Sub The_setup_written_to_the_unit_comes_back_when_read()
        OnUi(Sub()
                 Main.btnSelect2.PerformClick()
                 SetFields()
                 ' Written keeps the 8-character GID, so equality after the reload shows the
                 ' 9-character name went out cut to its field.
                 Dim Written() As String = Fields()
                 ' A name longer than its 8-byte field goes out cut, and the fields after it keep their place.
                 Main.txtSU15.Text = "GID000019"
                 ' Changing the GID leaves the option byte at 4.
                 Assert.Equal("4", Main.txtSU38.Text)
                 ClearUnitLog()
                 ' The setup goes to the unit twice, once normally and once to the default slot,
                 ' and each store shows in the unit's log as its own CMD10 line.
                 Main.btnSetupDownload.PerformClick()
                 WaitFor(Function() UnitSaid("CMD10 setup stored"), 10, "CMD10")
                 Idle()
                 Main.btnSetupDownloadDefault.PerformClick()
                 WaitFor(Function() UnitSaid("CMD10 setup stored as default"), 10, "CMD10 to the default slot")
                 Idle()
                 Scramble()
                 Main.btnSetupLoad.PerformClick()
                 ' The reload is done once txtSU1 has text again.
                 WaitFor(Function() Main.txtSU1.Text <> "", 10, "the setup")
                 Idle()
                 Assert.Equal(Written, Fields())
                 Assert.True(Main.RadSUOn39.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub A_setup_file_saved_loads_back_and_can_be_deleted()
        OnUi(Sub()
                 Main.btnSelect2.PerformClick()
                 SetFields()
                 Dim Written() As String = Fields()
                 ' The save button is enabled by hand because PerformClick does nothing on a
                 ' disabled button.
                 Main.btnSetupCaloSave.Enabled = True
                 Dialogs.Clear()
                 Dialogs.FileName = Path.Combine(Work, "unit1.prg")
                 Main.btnSetupCaloSave.PerformClick()
                 ' The saved file names itself in a File= line.
                 Assert.Contains("File=unit1.prg", File.ReadAllLines(Dialogs.FileName))
                 Scramble()
                 Main.btnSetupLoadFile.PerformClick()
                 Dim Picker As frmLoadSetup = OpenForm(Of frmLoadSetup)()
                 Picker.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "unit1.prg").Checked = True
                 Picker.btnLoad.PerformClick()
                 Assert.Equal(Written, Fields())
                 Assert.True(Main.RadSUOn39.Checked)

                 ' A file checked and unchecked again is neither loaded nor deleted.
                 Scramble()
                 Main.btnSetupLoadFile.PerformClick()
                 Picker = OpenForm(Of frmLoadSetup)()
                 Dim Item As ListViewItem = Picker.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "unit1.prg")
                 Item.Checked = True
                 Item.Checked = False
                 Picker.btnLoad.PerformClick()
                 ' The fields stay scrambled, so an unchecked entry is not loaded, and with Yes
                 ' already set, Delete still leaves the file in place.
                 Assert.NotEqual(Written, Fields())
                 Dialogs.Answer = DialogResult.Yes
                 Picker.btnDelete.PerformClick()
                 Assert.True(File.Exists(Dialogs.FileName))

                 ' Checked again, the same entry is deleted when Delete is pressed.
                 Item.Checked = True
                 Picker.btnDelete.PerformClick()
                 Assert.False(File.Exists(Dialogs.FileName))
             End Sub)
    End Sub

    <Fact>
    Public Sub The_vessel_data_is_read_into_the_vessel_page_and_a_silent_vessel_is_told()
        OnUi(Sub()
                 Dim Vessel As String = "VESSEL serial=VS000123 status=1 firings=300 manufacturing=MADE2020 customer=LAB number=3 value=1.5"
                 WriteUnit(Vessel)
                 Main.btnSelect3.PerformClick()
                 Main.btnSetupVesselLoad.PerformClick()
                 WaitFor(Function() Main.txtSU119.Text <> "", 10, "the vessel data")
                 Idle()
                 ' The vessel fields get their values from the VESSEL record, and the serial box
                 ' is disabled once it is filled.
                 Assert.Equal("VS000123", Main.txtSU119.Text)
                 Assert.Equal("CAL", Main.txtSU121.Text)
                 Assert.Equal("300", Main.txtSU122.Text)
                 Assert.Equal("3", Main.txtSU126.Text)
                 Assert.Equal("1.5", Main.txtSU127.Text)
                 Assert.False(Main.txtSU119.Enabled)

                 ' With no records written, the same load shows the sixth entry of MsgBoxFields
                 ' and leaves the serial box empty.
                 WriteUnit()
                 Dialogs.Clear()
                 Main.btnSetupVesselLoad.PerformClick()
                 WaitFor(Function() Dialogs.Said(MsgBoxFields(6)), 10, "the no vessel message")
                 Assert.Equal("", Main.txtSU119.Text)
                 PState = 0
                 Idle()
             End Sub)
    End Sub

End Class
