Imports VB = Microsoft.VisualBasic
Public Class frmSecMan
    Inherits System.Windows.Forms.Form
    Private Load_Data As Boolean

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmSecMan
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Lazily builds the shared form on first read, or again after the previous one was disposed,
    ''' so other forms reach this screen without holding a reference. The Set lets a caller replace
    ''' the shared instance directly.
    ''' </summary>
    Public Shared Property DefInstance() As frmSecMan
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is true only while the constructor runs for the shared instance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmSecMan()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmSecMan)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 

    ''' <summary>
    ''' Fills both lists, then greys out every auto-results control before loading the stored
    ''' settings. The order matters: assigning chkAutoResults.Checked below raises
    ''' chkAutoResults_CheckedChanged when the value changes, which re-enables the same controls if
    ''' auto-results is on.
    ''' </summary>
    Private Sub frmUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fill_user_List()
        Fill_Cal2k_list()

        radAutoLock.Enabled = False
        radLockOption.Enabled = False
        chkDelete.Enabled = False
        txtTimer.Enabled = False
        chkLCal2k.Enabled = False
        txtDir.Enabled = False
        btnBrowse.Enabled = False
        txtFileName.Enabled = False
        Label1.Enabled = False
        Label2.Enabled = False
        Label3.Enabled = False
        Label5.Enabled = False
        Label6.Enabled = False
        Label7.Enabled = False
        Label8.Enabled = False
        Label9.Enabled = False


        chkAutoResults.Checked = User.AutoResults
        ' AutoLock decides which of the two lock radio buttons starts checked, and exactly one is
        ' set either way.
        If User.AutoLock = True Then
            radAutoLock.Checked = True
            radLockOption.Checked = False
        Else
            radAutoLock.Checked = False
            radLockOption.Checked = True
        End If
        chkDelete.Checked = User.AutoDelete
        txtTimer.Text = User.ResultsCheckTime
        txtDir.Text = User.Last_Dir_Used
        txtFileName.Text = User.File_Name
        txtDir.Text = User.File_DIR
        ' Keeps the form above other windows; FileFormat_Click and the Closing handler turn this
        ' off again.
        TopMost = True
    End Sub

    ''' <summary>
    ''' User.info is read as a table. Cell (0, 0) holds the user count, and rows 1 to that count
    ''' hold first name, surname, user name and password in columns 1 to 4. Combo position i - 1
    ''' shows row i, so with 3 users the combo holds rows 1, 2 and 3 at positions 0, 1 and 2. Other
    ''' handlers rely on this offset of one.
    ''' </summary>
    Public Sub Fill_user_List()
        Dim i As Integer

        ComboSelect.Items.Clear()
        ComboSelect.BeginUpdate()

        ' A count of zero leaves the combo empty because the loop body never runs.
        For i = 1 To User.info(0, 0)
            ComboSelect.Items.Add(User.info(i, 1) & " " & User.info(i, 2))  '"Field Added to Combo
        Next i

        ComboSelect.EndUpdate()

        ' THIS CONTROLS WETHER YOU GET THE RADIO BUTTON BLACK OR GREY


        If Flag.Admin_User = True Then
            ' THUS CAN ONLY ALLOW THEM TO CREATE A NEW USER IF THEY ARE
            ' IN THE ADMIN GROUP
            radEdit.Enabled = True
            ' Non-admins get all three mode buttons disabled, so they can't add, change or remove
            ' users from this form.
            radCreate.Enabled = True
            radDelete.Enabled = True
        Else
            radEdit.Enabled = False
            radCreate.Enabled = False
            radDelete.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Shows seven fixed entries whose check states mirror User.Calo_to_check(1) to (7). List
    ''' position i - 1 maps to array index i, the same offset both chkLCal2k handlers use when
    ''' writing back.
    ''' </summary>
    Public Sub Fill_Cal2k_list()
        Dim i As Integer

        chkLCal2k.BeginUpdate()
        chkLCal2k.Items.Clear()

        For i = 1 To 7
            If User.Calo_to_check(i) Then ' this index can be as long as needed
                chkLCal2k.Items.Add("Cal2K No." & i, True)
            Else
                chkLCal2k.Items.Add("Cal2K No." & i, False)
            End If
        Next i

        chkLCal2k.EndUpdate()

    End Sub

    ''' <summary>
    ''' Saves the current user settings, shows the setup form and refreshes the results list.
    ''' TopMost is dropped before BringToFront so the setup form can actually come in front of this
    ''' one.
    ''' </summary>
    Private Sub FileFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileFormat.Click
        SaveUser()
        Load_RHDisplay()
        frmSetup.DefInstance.Visible = True
        frmResultH.DefInstance.List_Results()
        TopMost = False
        frmSetup.DefInstance.BringToFront()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim Open_file As New OpenFileDialog
        Dim ret As Integer

        ' The start folder falls back to App.DataFiles_Admin when no admin folder has been
        ' remembered. The second check repeats that fallback if the start path is still empty.
        If User.Last_Dir_Used_Admin = "" Then
            FolderBrowserDialog1.SelectedPath = App.DataFiles_Admin
        Else
            FolderBrowserDialog1.SelectedPath = User.Last_Dir_Used_Admin
        End If

        If (FolderBrowserDialog1.SelectedPath = "") Then
            FolderBrowserDialog1.SelectedPath = App.DataFiles_Admin
        End If

        FolderBrowserDialog1.ShowNewFolderButton = True
        FolderBrowserDialog1.Description = "Select where the Result data Files are to be stored"
        ' The dialog result is held as an Integer and compared with DialogResult.OK. On cancel,
        ' neither the remembered folder nor txtDir changes.
        ret = FolderBrowserDialog1.ShowDialog
        If ret = DialogResult.OK Then
            ' The chosen folder goes straight into User.Last_Dir_Used_Admin, not just the text
            ' box, so the next browse starts there.
            User.Last_Dir_Used_Admin = FolderBrowserDialog1.SelectedPath
            txtDir.Text = User.Last_Dir_Used_Admin
        End If
    End Sub

    ''' <summary>
    ''' Handles both btnUserUpdate and btnSave. Create and edit are tested in turn against the radio
    ''' buttons, each with the same password checks in the same order: blank, mismatch, then shorter
    ''' than four characters. Any failure exits before anything is written, while the file and timer
    ''' settings below are applied in every mode.
    ''' </summary>
    Private Sub btnUserUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserUpdate.Click, btnSave.Click

        ' Adds details
        With Me

            If .radCreate.Checked = True Then
                ' Creates a line to be saved with information in it

                ' checks that the data is correctly entered and
                ' that the password entered are the same

                If .txtPass1.Text = "" Or .txtPass2.Text = "" Then
                    MsgBox("The passwords can not be BLANK!! Please enter a valid password of 4 characters or more.", MsgBoxStyle.Exclamation, "Incorrect Password")
                    Exit Sub
                End If

                If .txtPass1.Text <> .txtPass2.Text Then
                    MsgBox("Both Password fields need to have the identical password!! Please enter two identical passwords.", MsgBoxStyle.Exclamation, "Incorrect Password")
                    Exit Sub
                End If

                If .txtPass1.Text.Length < 4 Then
                    MsgBox("The password entered is to short!! Please enter a valid password of 4 characters or more.", MsgBoxStyle.Exclamation, "Incorrect Password")
                    Exit Sub
                End If

                ' All information entered correctly put new data into array and lists

                ' Gets the last line number plus one.
                User.info(0, 0) = User.info(0, 0) + 1

                ' The count is raised first so it doubles as the new row's index: with 3 users the
                ' count becomes 4 and the new user fills row 4. Fill_user_List then shows that
                ' user at combo position 3.
                User.info(User.info(0, 0), 1) = .txtName.Text
                User.info(User.info(0, 0), 2) = .txtSurname.Text
                User.info(User.info(0, 0), 3) = .txtUser.Text
                User.info(User.info(0, 0), 4) = .txtPass1.Text
                User.access(User.info(0, 0)) = .chkAllow.Checked
                Fill_user_List()
                ' Once you create a new user set so that you can not
                ' go in and re add infomation.
                .radNone.Checked = True
            End If

            If .radEdit.Checked = True Then

                If .txtPass1.Text = "" Or .txtPass2.Text = "" Then
                    MsgBox("The passwords can not be BLANK!! Please enter a valid password of 4 characters or more.", MsgBoxStyle.Exclamation, "Incorrect Password")
                    Exit Sub
                End If

                If .txtPass1.Text <> .txtPass2.Text Then
                    MsgBox("Both Password fields need to have the identical password!! Please enter two identical passwords.", MsgBoxStyle.Exclamation, "Incorrect Password")
                    Exit Sub
                End If

                If .txtPass1.Text.Length < 4 Then
                    MsgBox("The password entered is to short!! Please enter a valid password of 4 characters or more.", MsgBoxStyle.Exclamation, "Incorrect Password")
                    Exit Sub
                End If


                ' All information entered correctly put new data into array and lists

                If .ComboSelect.SelectedIndex < 0 Then
                    ' The password checks run before this selection check, so a bad password is
                    ' reported even when no user is chosen.
                    MsgBox("Please select the user to edit from the list.", MsgBoxStyle.Exclamation, "No User Selected")
                    Exit Sub
                End If

                ' ComboSelect_SelectedIndexChanged set Last_Selected_User to the combo position
                ' plus one, so it names the User.info row being overwritten.
                User.info(User.Last_Selected_User, 1) = .txtName.Text
                User.info(User.Last_Selected_User, 2) = .txtSurname.Text
                User.info(User.Last_Selected_User, 3) = .txtUser.Text
                User.info(User.Last_Selected_User, 4) = .txtPass1.Text
                User.access(User.Last_Selected_User) = .chkAllow.Checked
                Fill_user_List()
                ' Once you create a new user set so that you can not
                ' go in and re add infomation.
                .radNone.Checked = True
            End If

            ' SET ALL THE 4 FILE REQUIREMENS
            User.File_Name = .txtFileName.Text
            ' These fields are copied into User before the timer check. They stay changed in
            ' memory even when the timer is rejected and SaveUser is skipped.
            User.File_DIR = .txtDir.Text
            User.AutoResults = chkAutoResults.Checked
            User.AutoDelete = chkDelete.Checked
            If .radAutoLock.Checked = True Then
                User.AutoLock = True
            Else
                User.AutoLock = False
            End If

            ' Val turns non-numeric text into 0, so text such as "abc" is rejected as under 30.
            ' For example, "29" is rejected, "45" is stored and saved, and anything above 86400
            ' (24 hours in seconds) is rejected. SaveUser is called only from the final branch.
            If Val(txtTimer.Text) < 30 Then
                MsgBox("The collection timer of results should be greater than 30 seconds!", MsgBoxStyle.Information, "Collection Timer incorrect!")
                txtTimer.SelectAll()
            ElseIf Val(txtTimer.Text) > 86400 Then
                MsgBox("The collection timer of results should not exceed 86 400 seconds(24Hours)!", MsgBoxStyle.Information, "Collection Timer incorrect!")
                txtTimer.SelectAll()
            Else
                User.ResultsCheckTime = txtTimer.Text
                SaveUser()
            End If

        End With
    End Sub

    ''' <summary>
    ''' When the main screen is already open, this form closes. Otherwise the main form is shown and
    ''' this one is only hidden, so its shared instance stays undisposed for DefInstance.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If Flag.MainScreen_Open Then
            Close()
        Else
            frmMain.DefInstance.Visible = True
            Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change of radCreate, both when it becomes checked and when it is cleared,
    ''' because Checked is never tested. Either way the fields are cleared and enabled and the user
    ''' combo is disabled.
    ''' </summary>
    Private Sub radCreate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCreate.CheckedChanged
        With Me
            .panSelect.Enabled = False
            ' Clear Fields
            .txtName.Text = ""
            .txtSurname.Text = ""
            .txtUser.Text = ""
            .txtPass1.Text = ""
            .txtPass2.Text = ""

            ' The access checkbox is offered only to admins; for everyone else it is unchecked and
            ' hidden.
            If Flag.Admin_User = True Then
                .chkAllow.Enabled = True
                .chkAllow.Visible = True
                .chkAllow.Checked = False
            Else
                .chkAllow.Enabled = False
                .chkAllow.Checked = False
                .chkAllow.Visible = False
            End If

            .txtName.Enabled = True
            .txtSurname.Enabled = True
            .txtUser.Enabled = True
            .txtPass1.Enabled = True
            .txtPass2.Enabled = True

        End With
    End Sub

    ''' <summary>
    ''' Enables the user combo so a row can be picked; ComboSelect_SelectedIndexChanged fills the
    ''' fields, not this handler. For non-admins, chkAllow keeps whatever state it had.
    ''' </summary>
    Private Sub radEdit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEdit.CheckedChanged
        With Me
            .panSelect.Enabled = True

            If Flag.Admin_User = True Then
                .chkAllow.Enabled = True
                .chkAllow.Visible = True
            End If

            .txtName.Enabled = True
            .txtSurname.Enabled = True
            .txtUser.Enabled = True
            .txtPass1.Enabled = True
            .txtPass2.Enabled = True

        End With
    End Sub

    ''' <summary>
    ''' Only the combo stays usable here. Picking a user while this mode is checked triggers the
    ''' delete prompt in ComboSelect_SelectedIndexChanged.
    ''' </summary>
    Private Sub radDelete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDelete.CheckedChanged
        With Me
            .panSelect.Enabled = True
            .txtName.Enabled = False
            .txtSurname.Enabled = False
            .txtUser.Enabled = False
            .txtPass1.Enabled = False
            .txtPass2.Enabled = False
            .chkAllow.Enabled = False
        End With
    End Sub


    ''' <summary>
    ''' Resets the form to its idle state. The save and delete paths check this button to clear the
    ''' fields once they finish.
    ''' </summary>
    Private Sub radNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNone.CheckedChanged
        With Me
            .chkAllow.Visible = False
            .chkAllow.Checked = False
            .panSelect.Enabled = False

            .txtName.Text = ""
            .txtSurname.Text = ""
            .txtUser.Text = ""
            .txtPass1.Text = ""
            .txtPass2.Text = ""

            .txtName.Enabled = False
            .txtSurname.Enabled = False
            .txtUser.Enabled = False
            .txtPass1.Enabled = False
            .txtPass2.Enabled = False
            .chkAllow.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' sender is cast to ComboBox, so this handler assumes it is wired only to a combo.
    ''' </summary>
    Private Sub ComboSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSelect.SelectedIndexChanged
        Dim Choice As Object
        Dim Select_grp As ComboBox

        ' Fills data depending on the selection .editg "SelectedItems"
        Select_grp = sender

        ' SelectedIndex is -1 when nothing is selected, which makes the sum 0 and skips
        ' everything.
        If (Select_grp.SelectedIndex + 1) = 0 Then
            ' do nothing
        Else
            ' Combo position plus one gives the User.info row, matching the layout built by
            ' Fill_user_List.
            User.Last_Selected_User = (Select_grp.SelectedIndex + 1) 'Get the Selected user index in the Array

            txtName.Enabled = True
            txtSurname.Enabled = True
            txtUser.Enabled = True
            txtPass1.Enabled = True
            txtPass2.Enabled = True

            txtName.Text = User.info(User.Last_Selected_User, 1)
            txtSurname.Text = User.info(User.Last_Selected_User, 2)
            txtUser.Text = User.info(User.Last_Selected_User, 3)
            ' The stored password goes into the first box while the second stays empty. An edit
            ' must therefore retype it before the match check in btnUserUpdate_Click passes.
            txtPass1.Text = User.info(User.Last_Selected_User, 4)
            txtPass2.Text = ""
            chkAllow.Checked = User.access(User.Last_Selected_User)

            If radDelete.Checked Then
                ' Ask for confirmation
                Choice = MsgBox("You are about to Delete " & User.info(User.Last_Selected_User, 1) & " " & User.info(User.Last_Selected_User, 2) & " from the system!! Are you sure that you want to continue?", MsgBoxStyle.YesNo, "Delete a User from the System?")

                ' 6 is the value MsgBox returns for Yes.
                If Choice = 6 Then ' If YES is pressed
                    Dim i As Integer
                    ' Delete data

                    For i = User.Last_Selected_User To (User.info(0, 0))
                        ' Rows after the deleted one move up by one. With 4 users and row 2
                        ' deleted, row 3 goes to 2 and row 4 goes to 3, and i = 4 is skipped
                        ' because row 5 is past the count. The count then drops to 3, leaving the
                        ' old row 4 outside the range.
                        If ((i + 1) > User.info(0, 0)) Then
                        Else
                            User.info(i, 1) = User.info(i + 1, 1)
                            User.info(i, 2) = User.info(i + 1, 2)
                            User.info(i, 3) = User.info(i + 1, 3)
                            User.info(i, 4) = User.info(i + 1, 4)
                            User.access(i) = User.access(i + 1)
                        End If
                    Next i
                    ' Redefine the number of users at the end

                    User.info(0, 0) = User.info(0, 0) - 1

                    ' Nothing here calls SaveUser, so the removal is held only in User until the
                    ' save path in btnUserUpdate_Click runs.
                    Fill_user_List()
                    radNone.Checked = True
                End If
            End If
        End If

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Copies all seven check states back into User.Calo_to_check, offset by one. It assumes the
    ''' list holds the seven items added by Fill_Cal2k_list.
    ''' </summary>
    Private Sub chkLCal2k_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLCal2k.SelectedIndexChanged

        Dim Clist As CheckedListBox
        Dim i As Integer
        Clist = sender
        For i = 1 To 7
            User.Calo_to_check(i) = Clist.GetItemChecked(i - 1)
        Next i
    End Sub

    ''' <summary>
    ''' ItemCheck fires before the item's state changes, so the new state is read from e.NewValue
    ''' instead of from the list.
    ''' </summary>
    Private Sub chkLCal2k_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles chkLCal2k.ItemCheck
        User.Calo_to_check(e.Index + 1) = (e.NewValue = CheckState.Checked)
    End Sub

    ''' <summary>
    ''' Clears TopMost so the window is not left pinned above others as it closes.
    ''' </summary>
    Private Sub frmSecMan_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        TopMost = False
    End Sub

    ''' <summary>
    ''' Enables or disables the same controls that frmUser_Load greys out, so the auto-results
    ''' settings can be edited only while auto-results is on.
    ''' </summary>
    Private Sub chkAutoResults_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoResults.CheckedChanged
        If chkAutoResults.Checked = True Then
            ' SHOW TIMER AND MACHINE SELECTION VISIBLE
            radAutoLock.Enabled = True
            radLockOption.Enabled = True
            chkDelete.Enabled = True
            txtTimer.Enabled = True
            chkLCal2k.Enabled = True
            txtDir.Enabled = True
            btnBrowse.Enabled = True
            txtFileName.Enabled = True
            Label1.Enabled = True
            Label2.Enabled = True
            Label3.Enabled = True
            Label5.Enabled = True
            Label6.Enabled = True
            Label7.Enabled = True
            Label8.Enabled = True
            Label9.Enabled = True
        Else
            ' HIDE TIMER AND MACHINE SELECTION
            radAutoLock.Enabled = False
            radLockOption.Enabled = False
            chkDelete.Enabled = False
            txtTimer.Enabled = False
            chkLCal2k.Enabled = False
            txtDir.Enabled = False
            btnBrowse.Enabled = False
            txtFileName.Enabled = False
            Label1.Enabled = False
            Label2.Enabled = False
            Label3.Enabled = False
            Label5.Enabled = False
            Label6.Enabled = False
            Label7.Enabled = False
            Label8.Enabled = False
            Label9.Enabled = False
        End If
    End Sub
End Class
