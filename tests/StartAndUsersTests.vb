''' <summary>
''' Tests for the program's start-up and user handling, run through the real forms: the splash key
''' check, the login window, the lock screen, user administration and the status-page display
''' options. OneUser writes a single user to disk and reads it back, so each test starts from a
''' known user file. The tests share global state: App.Path, User, Flag, CFG and the Main form. Each
''' test restores whatever later tests in the "Program" collection depend on, and xUnit runs the
''' tests of one collection one at a time.
''' </summary>
<Collection("Program")>
Public Class StartAndUsersTests

    ' The program's start: without Zafm.scd the key check refuses, and the program ends.
    <Fact>
    Public Sub The_splash_refuses_to_go_on_without_the_security_key()
        OnUi(Sub()
                 ' Creating frmSplash moves App.Path to the assembly's folder, so the path and the
                 ' user are saved here and restored in Finally for the tests that follow.
                 Dim SavedPath As String = App.Path
                 Dim SavedUser As S_User = User
                 Dialogs.Clear()
                 Try
                     Dim Splash As New frmSplash()
                     Assert.Equal(Path.GetDirectoryName(GetType(frmSplash).Assembly.Location), App.Path)
                     ' The refusal depends on this precondition: the key file must be missing from
                     ' the test output folder.
                     Assert.False(File.Exists(Path.Combine(App.Path, "Zafm.scd")))
                     ' The message stays up longer than the splash's 3 s timer: no window may follow.
                     Dialogs.Wait = 4
                     Splash.Visible = True
                     ' Waits at most 10 s, well past the 4 s message and the 3 s timer, so a
                     ' splash that never closes fails instead of hanging.
                     WaitFor(Function() Splash.IsDisposed, 10, "the splash to close")
                     Assert.True(Dialogs.Said("Main Security Key is Corrupt"))
                     Assert.False(Application.OpenForms.OfType(Of frmLogin)().Any(Function(f) f.Visible))
                 Finally
                     App.Path = SavedPath
                     User = SavedUser
                 End Try
             End Sub)
    End Sub

    ' A user as CP-Reus.c2k holds one: written by SaveUser and read back by LoadUser, as at start.
    Private Shared Sub OneUser(ByVal Name As String, ByVal Password As String, ByVal Admin As Boolean)
        ' The first Set_Defaults gives a blank user table. The second one wipes the in-memory
        ' copy, so the assert below only passes if SaveUser wrote the file and LoadUser read it
        ' back.
        Set_Defaults()
        ' Cell (0,0) holds the user count, and the administration test checks it the same way; row
        ' 1 is the only user.
        User.info(0, 0) = 1
        User.info(1, 1) = "Ann"
        User.info(1, 2) = "Smith"
        User.info(1, 3) = Name
        User.info(1, 4) = Password
        User.access(1) = Admin
        SaveUser()
        Set_Defaults()
        LoadUser()
        Assert.Equal(Name, User.info(1, 3))
    End Sub

    <Fact>
    Public Sub The_login_window_lets_a_user_in_and_refuses_a_wrong_password()
        OnUi(Sub()
                 OneUser("ann", "pass1", False)
                 Dialogs.Clear()
                 ' The counter is zeroed so that one wrong password gives exactly 1, whatever
                 ' earlier tests left behind.
                 Flag.Bad_PassCNT = 0
                 Dim Login As frmLogin = frmLogin.DefInstance
                 ' Main is hidden so the test can see a successful login bring it back. Finally
                 ' shows it again because later tests click its buttons.
                 Main.Visible = False
                 Try
                     Login.Visible = True
                     Assert.Equal(LoginFields(2), Login.lblUserName.Text)
                     Login.txtUserName.Text = "ann"
                     Login.txtPassword.Text = "wrong"
                     Login.cmdOK.PerformClick()
                     Assert.True(Dialogs.Said("Wrong Password"))
                     Assert.Equal(1, Flag.Bad_PassCNT)
                     Assert.True(Login.Visible)
                     Login.txtPassword.Text = "pass1"
                     Login.cmdOK.PerformClick()
                     Assert.True(Flag.Normal_User)
                     Assert.False(Flag.Admin_User)
                     Assert.False(Login.Visible)
                     Assert.True(Main.Visible)
                 Finally
                     Main.Visible = True
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub The_locked_screen_locks_out_after_three_wrong_tries_and_opens_with_enter()
        OnUi(Sub()
                 OneUser("ann", "pass1", False)
                 Dialogs.Clear()
                 Main.btnLock.PerformClick()
                 Idle()
                 Assert.True(Main.Frame_M6.Visible)
                 Assert.False(Main.btnStatus.Visible)
                 ' Four wrong tries but only three messages: after the third, the password box is
                 ' disabled and BadPass_Timer runs, so the fourth click gets no message.
                 For Try_ As Integer = 1 To 4
                     Main.txtUserName.Text = "ann"
                     Main.txtPassword.Text = "bad"
                     Main.cmdOK.PerformClick()
                 Next
                 Assert.Equal(3, Dialogs.Seen.Count)
                 Assert.False(Main.txtPassword.Enabled)
                 Assert.True(Main.BadPass_Timer.Enabled)
                 ' One timer tick ends the lockout and enables the box again.
                 Tick(Main.BadPass_Timer)
                 Assert.True(Main.txtPassword.Enabled)
                 Main.txtUserName.Text = "ann"
                 Main.txtPassword.Text = "pass1"
                 ' Enter (character 13) in the password box submits like OK. It unlocks to
                 ' Frame_M0 and sets the bad-try counter back to 0.
                 PressKey(Main.txtPassword, ChrW(13))
                 Assert.True(Main.btnStatus.Visible)
                 Assert.True(Main.Frame_M0.Visible)
                 Assert.Equal(0, Flag.Bad_PassCNT)
                 Idle()
             End Sub)
    End Sub

    <Fact>
    Public Sub User_administration_creates_edits_and_deletes_users_and_saves_them()
        OnUi(Sub()
                 ' The admin "boss" is in slot 1 before the window opens, so the new user is added
                 ' as the second entry.
                 OneUser("boss", "pass1", True)
                 Flag.Admin_User = True
                 Dialogs.Clear()
                 Main.btnAdmin.PerformClick()
                 Dim Admin As frmSecMan = OpenForm(Of frmSecMan)()
                 Admin.radCreate.Checked = True
                 Admin.txtName.Text = "Bob"
                 Admin.txtSurname.Text = "Jones"
                 Admin.txtUser.Text = "bob"
                 Admin.txtPass1.Text = "abc"
                 Admin.txtPass2.Text = "abc"
                 Admin.btnSave.PerformClick()
                 ' A three-character password is refused, and the user count stays at 1.
                 Assert.True(Dialogs.Said("to short"))
                 Assert.Equal(1, CInt(User.info(0, 0)))
                 Admin.txtPass1.Text = "abcd"
                 Admin.txtPass2.Text = "abcd"
                 Admin.chkAutoResults.Checked = True
                 Admin.txtTimer.Text = "60"
                 Admin.txtFileName.Text = "results"
                 Admin.txtDir.Text = Work
                 Admin.btnSave.PerformClick()

                 Admin.radEdit.Checked = True
                 ' Index 1 is the user just created, because the combo lists "boss" first. The
                 ' confirmation box is filled again before saving the edit.
                 Admin.ComboSelect.SelectedIndex = 1
                 Admin.txtSurname.Text = "Brown"
                 Admin.txtPass2.Text = "abcd"
                 Admin.btnSave.PerformClick()

                 Admin.radDelete.Checked = True
                 Dialogs.Answer = DialogResult.Yes
                 ' Index 0 is "boss". The Yes answer confirms the deletion, so "bob" is left as
                 ' the only user.
                 Admin.ComboSelect.SelectedIndex = 0
                 Admin.btnSave.PerformClick()
                 Admin.btnClose.PerformClick()

                 ' The table is reloaded from disk, so these asserts check what was saved, not the
                 ' form's memory.
                 Set_Defaults()
                 LoadUser()
                 Assert.Equal(1, CInt(User.info(0, 0)))
                 Assert.Equal("bob", User.info(1, 3))
                 Assert.Equal("Brown", User.info(1, 2))
                 Assert.True(User.AutoResults)
                 Assert.Equal(60, User.ResultsCheckTime)
                 Assert.Equal(Work, User.File_DIR)
                 Flag.Admin_User = False
             End Sub)
    End Sub

    <Fact>
    Public Sub The_energy_unit_and_the_decimal_separator_are_chosen_on_the_status_page()
        OnUi(Sub()
                 Main.btnStatus.PerformClick()
                 Idle()
                 Try
                     Main.radEng2.PerformClick()
                     Assert.Equal(2, CInt(CFG.Display))
                     Assert.Equal(" in " & MGlobal(22), Main.lblEnergyShow.Text)
                     ' With display unit 2 chosen, the test expects 859.8451 to convert to 2.0.
                     Assert.Equal(2.0F, Btu_to_Other(859.8451F))
                     Main.radEng2.Checked = False
                     ' radEng2 is cleared by hand and Arrange_Screen ticks it again, which shows
                     ' the screen is rebuilt from CFG.Display.
                     Main.Arrange_Screen()
                     Assert.True(Main.radEng2.Checked)
                     Main.radDecComma.Checked = True
                     Assert.False(CFG.DecPeriod)
                     Assert.Equal("1,5", Period_CommaVal(1.5F))
                 Finally
                     ' Puts back unit 1 and the decimal period. The asserts after Finally confirm
                     ' the reset reached CFG.
                     Main.radEng1.PerformClick()
                     Main.radDecPeriod.Checked = True
                 End Try
                 Assert.True(CFG.DecPeriod)
                 Assert.Equal(1, CInt(CFG.Display))
             End Sub)
    End Sub

End Class
