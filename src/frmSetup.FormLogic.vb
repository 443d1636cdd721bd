' Provides a setup form for editing the display table held in C2General_old.RHDis, where
' RHDis(0,0) gives the last row index N and rows 0 to N each describe one display row. On load,
' Arrange_Screen binds the numbered designer controls into arrays, arrange_display shows N rows
' and shrinks the layout, Set_Values copies the table into the controls and marks the numbers
' already in use, and Load_All_Combo fills the three combo columns. Each combo column draws on its
' own pool (AvaiFuncS, AvaiFuncP, AvaiFuncEx), and a number is offered to only one row at a time;
' OldCombo remembers each row's current pick. Edits are written straight into RHDis by TextSelect
' and ComboSelect and enable Apply, and Apply or OK then write the table to a fixed-width file
' through Save_Values.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmSetup
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lazily creates the shared instance and creates a new one once the previous form has been
    ''' disposed, so code that reaches the form through DefInstance after it was closed gets a fresh
    ''' form.
    ''' </summary>
    Public Shared Property DefInstance() As frmSetup
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is raised only while the constructor runs and is lowered straight
                ' after, so the instance under construction can be told apart from later use.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmSetup()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmSetup)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Binds the 26 numbered designer controls of each kind into indexable arrays, so later code
    ''' can reach row k as lblname(k), txtH(k), txtFS(k), comS(k), comP(k) and comEx(k); it must run
    ''' before any other routine that uses these arrays.
    ''' </summary>
    Sub Arrange_Screen()
        Dim i As Integer

        lblname(0) = _lblName_0
        lblname(1) = _lblName_1
        lblname(2) = _lblName_2
        lblname(3) = _lblName_3
        lblname(4) = _lblName_4
        lblname(5) = _lblName_5
        lblname(6) = _lblName_6
        lblname(7) = _lblName_7
        lblname(8) = _lblName_8
        lblname(9) = _lblName_9
        lblname(10) = _lblName_10
        lblname(11) = _lblName_11
        lblname(12) = _lblName_12
        lblname(13) = _lblName_13
        lblname(14) = _lblName_14
        lblname(15) = _lblName_15
        lblname(16) = _lblName_16
        lblname(17) = _lblName_17
        lblname(18) = _lblName_18
        lblname(19) = _lblName_19
        lblname(20) = _lblName_20
        lblname(21) = _lblName_21
        lblname(22) = _lblName_22
        lblname(23) = _lblName_23
        lblname(24) = _lblName_24
        lblname(25) = _lblName_25
        txtH(0) = _txtH_0
        txtH(1) = _txtH_1
        txtH(2) = _txtH_2
        txtH(3) = _txtH_3
        txtH(4) = _txtH_4
        txtH(5) = _txtH_5
        txtH(6) = _txtH_6
        txtH(7) = _txtH_7
        txtH(8) = _txtH_8
        txtH(9) = _txtH_9
        txtH(10) = _txtH_10
        txtH(11) = _txtH_11
        txtH(12) = _txtH_12
        txtH(13) = _txtH_13
        txtH(14) = _txtH_14
        txtH(15) = _txtH_15
        txtH(16) = _txtH_16
        txtH(17) = _txtH_17
        txtH(18) = _txtH_18
        txtH(19) = _txtH_19
        txtH(20) = _txtH_20
        txtH(21) = _txtH_21
        txtH(22) = _txtH_22
        txtH(23) = _txtH_23
        txtH(24) = _txtH_24
        txtH(25) = _txtH_25
        txtFS(0) = _txtFS_0
        txtFS(1) = _txtFS_1
        txtFS(2) = _txtFS_2
        txtFS(3) = _txtFS_3
        txtFS(4) = _txtFS_4
        txtFS(5) = _txtFS_5
        txtFS(6) = _txtFS_6
        txtFS(7) = _txtFS_7
        txtFS(8) = _txtFS_8
        txtFS(9) = _txtFS_9
        txtFS(10) = _txtFS_10
        txtFS(11) = _txtFS_11
        txtFS(12) = _txtFS_12
        txtFS(13) = _txtFS_13
        txtFS(14) = _txtFS_14
        txtFS(15) = _txtFS_15
        txtFS(16) = _txtFS_16
        txtFS(17) = _txtFS_17
        txtFS(18) = _txtFS_18
        txtFS(19) = _txtFS_19
        txtFS(20) = _txtFS_20
        txtFS(21) = _txtFS_21
        txtFS(22) = _txtFS_22
        txtFS(23) = _txtFS_23
        txtFS(24) = _txtFS_24
        txtFS(25) = _txtFS_25
        ' The first combo column comes from the _comBG_ controls, and the matching change handlers
        ' further down pass column number 1 to ComboSelect.
        comS(0) = _comBG_0
        comP(0) = _comP_0
        comEx(0) = _comEx_0
        comS(1) = _comBG_1
        comP(1) = _comP_1
        comEx(1) = _comEx_1
        comS(2) = _comBG_2
        comP(2) = _comP_2
        comEx(2) = _comEx_2
        comS(3) = _comBG_3
        comP(3) = _comP_3
        comEx(3) = _comEx_3
        comS(4) = _comBG_4
        comP(4) = _comP_4
        comEx(4) = _comEx_4
        comS(5) = _comBG_5
        comP(5) = _comP_5
        comEx(5) = _comEx_5
        comS(6) = _comBG_6
        comP(6) = _comP_6
        comEx(6) = _comEx_6
        comS(7) = _comBG_7
        comP(7) = _comP_7
        comEx(7) = _comEx_7
        comS(8) = _comBG_8
        comP(8) = _comP_8
        comEx(8) = _comEx_8
        comS(9) = _comBG_9
        comP(9) = _comP_9
        comEx(9) = _comEx_9
        comS(10) = _comBG_10
        comP(10) = _comP_10
        comEx(10) = _comEx_10
        comS(11) = _comBG_11
        comP(11) = _comP_11
        comEx(11) = _comEx_11
        comS(12) = _comBG_12
        comP(12) = _comP_12
        comEx(12) = _comEx_12
        comS(13) = _comBG_13
        comP(13) = _comP_13
        comEx(13) = _comEx_13
        comS(14) = _comBG_14
        comP(14) = _comP_14
        comEx(14) = _comEx_14
        comS(15) = _comBG_15
        comP(15) = _comP_15
        comEx(15) = _comEx_15
        comS(16) = _comBG_16
        comP(16) = _comP_16
        comEx(16) = _comEx_16
        comS(17) = _comBG_17
        comP(17) = _comP_17
        comEx(17) = _comEx_17
        comS(18) = _comBG_18
        comP(18) = _comP_18
        comEx(18) = _comEx_18
        comS(19) = _comBG_19
        comP(19) = _comP_19
        comEx(19) = _comEx_19
        comS(20) = _comBG_20
        comP(20) = _comP_20
        comEx(20) = _comEx_20
        comS(21) = _comBG_21
        comP(21) = _comP_21
        comEx(21) = _comEx_21
        comS(22) = _comBG_22
        comP(22) = _comP_22
        comEx(22) = _comEx_22
        comS(23) = _comBG_23
        comP(23) = _comP_23
        comEx(23) = _comEx_23
        comS(24) = _comBG_24
        comP(24) = _comP_24
        comEx(24) = _comEx_24
        comS(25) = _comBG_25
        comP(25) = _comP_25
        comEx(25) = _comEx_25

        ' Starts every combo at 0, the value the rest of the form uses for a column with no number
        ' assigned.
        For i = 0 To 25
            comS(i).Text = 0
            comP(i).Text = 0
            comEx(i).Text = 0
        Next i

    End Sub

    ''' <summary>
    ''' Rewrites the whole configuration file from RHDis and then refreshes the result list on
    ''' frmResultH so it picks up the new layout.
    ''' </summary>
    Sub Save_Values()

        Dim CurrData As Date
        Dim i As Short

        CurrData = Today

        ' OpenMode.Output truncates any existing file, so a failure partway through leaves a
        ' partial file; file number 8 stays open until the FileClose below.
        FileOpen(8, C2General_old.App.Path & "\CP-RHDisplay.c2k", OpenMode.Output)

        PrintLine(8, "CAL2K Configuration file for the setup of the Result History display screen")
        PrintLine(8)
        PrintLine(8, "Last time this file was changed :" & CurrData)
        PrintLine(8)
        PrintLine(8, "The ID number is the key to the TYPE of data for the row. EG ID=0 is DATE")
        PrintLine(8, ",ID    ,Display Name      ,Column Name ,Screen Loc  ,Print Loc   ,Export Loc  ,Screen Size ,Print Size")
        PrintLine(8, "Display IN:")
        ' Writes rows 0 through N inclusive, so RHDis(0,0) = "3" produces four data lines; column
        ' 0 of each row is not written.
        For i = 0 To Val(C2General_old.RHDis(0, 0))
            ' Left(value & spaces, width) pads short values and cuts long ones, so each field is
            ' exactly its width: for example "Date" becomes "Date  " in the 6-wide ID field, and a
            ' 20-character name is cut to 18.
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 1) & "       ", 6))
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 2) & "                        ", 18))
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 3) & "                  ", 12))
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 4) & "                  ", 12))
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 5) & "                  ", 12))
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 6) & "                  ", 12))
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 7) & "                  ", 12))
            Print(8, Comma_Sep & Microsoft.VisualBasic.Left(C2General_old.RHDis(i, 8) & "                  ", 12))
            PrintLine(8, "")
        Next i
        PrintLine(8, "END Display:")

        FileClose(8)

        ' Runs after FileClose, so the refresh sees the file fully written.
        frmResultH.DefInstance.List_Results()

    End Sub

    ''' <summary>
    ''' Order matters here: the control arrays must exist before arrange_display uses them, and
    ''' Set_Values must fill OldCombo and the availability pools before Load_All_Combo builds the
    ''' lists from them.
    ''' </summary>
    Private Sub frmSetup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Each pool covers numbers 0 to 25, one per possible row.
        CntComS = 25
        CntComP = 25
        CntComEx = 25

        Me.Text = C2General_old.CFG.Product_Name & " - Result Display Setup   by " & C2General_old.CFG.Comp_ID
        Arrange_Screen()
        ' Config_ON is held False while the rows are built and filled, and set back to True only
        ' after Load_All_Combo has finished.
        C2General_old.Config_ON = False
        arrange_display()
        Set_Values()
        Load_All_Combo()
        C2General_old.Config_ON = True
        LoadCombo = 1
        Load_Pass = False
        ' Apply starts disabled and is enabled only by TextSelect or ComboSelect, and btnOK uses
        ' it to decide whether there is anything to save.
        btnApply.Enabled = False
    End Sub

    ''' <summary>
    ''' Marks number w as taken in the first column's pool; the loop only matches when w lies
    ''' between 0 and CntComS, so an out-of-range w changes nothing instead of failing.
    ''' </summary>
    Sub Set_FuncS(ByRef w As Short)

        Dim c As Integer

        For c = 0 To CntComS
            If Val(CStr(w)) = c Then
                AvaiFuncS(c) = 0
            End If

        Next c

    End Sub

    ''' <summary>
    ''' Same as Set_FuncS, for the second column's pool.
    ''' </summary>
    Sub Set_FuncP(ByRef w As Short)

        Dim c As Integer

        For c = 0 To CntComP
            If Val(CStr(w)) = c Then
                AvaiFuncP(c) = 0
            End If

        Next c

    End Sub

    ''' <summary>
    ''' Same as Set_FuncS, for the third column's pool.
    ''' </summary>
    Sub Set_FuncEx(ByRef w As Short)

        Dim c As Integer

        For c = 0 To CntComEx
            If Val(CStr(w)) = c Then
                AvaiFuncEx(c) = 0
            End If

        Next c

    End Sub

    ''' <summary>
    ''' Shows only the rows present in RHDis and shrinks the form to fit; row 0 is never hidden, so
    ''' N+1 rows end up visible.
    ''' </summary>
    Sub arrange_display()

        Dim i As Short

        For i = 1 To 25
            lblname(i).Visible = False
            comS(i).Visible = False
            comP(i).Visible = False
            comEx(i).Visible = False
            txtH(i).Visible = False
            txtFS(i).Visible = False
        Next i
        VarSelect.Visible = False

        ' Rows 1 to N are shown again, with N read from RHDis(0,0); with N = 25 nothing is shrunk
        ' below.
        For i = 1 To CInt(C2General_old.RHDis(0, 0)) ' Nsofars
            lblname(i).Visible = True
            comS(i).Visible = True
            comP(i).Visible = True
            comEx(i).Visible = True
            txtH(i).Visible = True
            txtFS(i).Visible = True
        Next i

        'Move variable select
        VarSelect.Visible = True
        ' 720 twips is converted to pixels for the current screen before placing the variable
        ' selector.
        VarSelect.Top = VB6.TwipsToPixelsY(720)

        'Move all of the real key buttons to reflect the number of variables

        Frame2.Size = New System.Drawing.Size(Frame2.Width, Frame2.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        ' As with Frame2 just above, each frame, the three buttons and the form itself lose 22
        ' pixels for every unused row: with N = 10 that is (25 - 10) * 22 = 330 pixels.
        Frame8.Size = New System.Drawing.Size(Frame8.Width, Frame8.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        Frame3.Size = New System.Drawing.Size(Frame3.Width, Frame3.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        Frame6.Size = New System.Drawing.Size(Frame6.Width, Frame6.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        Frame9.Size = New System.Drawing.Size(Frame9.Width, Frame9.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        Frame5.Size = New System.Drawing.Size(Frame5.Width, Frame5.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        Frame4.Size = New System.Drawing.Size(Frame4.Width, Frame4.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        Frame7.Size = New System.Drawing.Size(Frame7.Width, Frame7.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        Frame10.Size = New System.Drawing.Size(Frame10.Width, Frame10.Height - (25 - C2General_old.RHDis(0, 0)) * 22)
        btnOK.Location = New System.Drawing.Point(btnOK.Left, btnOK.Top - (25 - C2General_old.RHDis(0, 0)) * 22)
        btnCancel.Location = New System.Drawing.Point(btnCancel.Left, btnCancel.Top - (25 - C2General_old.RHDis(0, 0)) * 22)
        btnApply.Location = New System.Drawing.Point(btnApply.Left, btnApply.Top - (25 - C2General_old.RHDis(0, 0)) * 22)
        DefInstance.Size = New System.Drawing.Size(DefInstance.Width, DefInstance.Height - (25 - C2General_old.RHDis(0, 0)) * 22)


    End Sub

    ''' <summary>
    ''' Copies each table row into its controls and rebuilds the pools and OldCombo from the numbers
    ''' the rows already use; skipped entirely when C2General_old.No_Tune is 1.
    ''' </summary>
    Sub Set_Values()

        Dim J, i As Integer

        If C2General_old.No_Tune = 1 Then Exit Sub

        ' The pools must be refilled before the loop, because the loop only removes numbers from
        ' them.
        Clear_All_Functions()
        For i = 0 To C2General_old.RHDis(0, 0)
            ' J starts at 0 and rises with i, so row i of the table always fills control row i.
            lblname(J).Text = C2General_old.RHDis(i, 2)
            txtH(J).Text = C2General_old.RHDis(i, 3)
            txtFS(J).Text = C2General_old.RHDis(i, 7)
            ' Table columns 4, 5 and 6 hold the picks for combo columns 1, 2 and 3; a value of 0
            ' or less counts as none and is stored in OldCombo as 0 without touching the pool.
            If Val(C2General_old.RHDis(i, 4)) > 0 Then
                Set_FuncS(CShort(C2General_old.RHDis(i, 4)))
                OldCombo(1, J) = C2General_old.RHDis(i, 4)
                ' These counters are reset to 0 at the start of Load_All_Combo, which runs right
                ' after this during load.
                cntP = cntP + 1
            Else
                OldCombo(1, J) = 0
            End If
            If Val(C2General_old.RHDis(i, 5)) > 0 Then
                OldCombo(2, J) = C2General_old.RHDis(i, 5)
                Set_FuncP(CShort(C2General_old.RHDis(i, 5)))
                cntT = cntT + 1
            Else
                OldCombo(2, J) = 0
            End If
            If Val(C2General_old.RHDis(i, 6)) > 0 Then
                OldCombo(3, J) = C2General_old.RHDis(i, 6)
                Set_FuncEx(CShort(C2General_old.RHDis(i, 6)))
                cntEx = cntEx + 1
            Else
                OldCombo(3, J) = 0
            End If
            J = J + 1
        Next i

    End Sub

    ''' <summary>
    ''' Puts every number from 1 up to the column's count back into each pool, storing the number
    ''' itself as the value so a positive entry means free; index 0 is not touched.
    ''' </summary>
    Sub Clear_All_Functions()
        Dim i As Short

        For i = 1 To CntComS
            AvaiFuncS(CInt(i)) = CShort(i)
        Next i
        For i = 1 To CntComP
            AvaiFuncP(CInt(i)) = CShort(i)
        Next i
        For i = 1 To CntComEx
            AvaiFuncEx(CInt(i)) = CShort(i)
        Next i

    End Sub

    ''' <summary>
    ''' Rebuilds the item list of every visible combo, using Load_Data to keep the change handlers
    ''' from firing while items and selections change.
    ''' </summary>
    Sub Load_All_Combo()

        Dim H, i As Integer

        cntP = 0
        cntT = 0
        cntEx = 0
        For H = 0 To C2General_old.RHDis(0, 0)

            'Should load its own variable at the top of the array
            '1st Load strong
            For i = 0 To CntComS
                If i = 0 Then
                    Load_Data = True
                    comS(H).Items.Clear()
                    ' The row's own current pick always goes first and is selected, so the list
                    ' shows it even though the pool marks it as taken.
                    comS(H).Items.Add(CStr(OldCombo(1, H)))
                    comS(H).SelectedIndex = 0
                    If OldCombo(1, H) <> 0 Then
                        ' A row that holds a number also gets 0 as a choice, so its pick can be
                        ' cleared and the number given back to the pool.
                        comS(H).Items.Add(i)
                    End If
                    Load_Data = False
                End If

                ' Only free numbers are listed after that: if row 0 holds 3 and another row holds
                ' 5, row 0 lists 3, 0, 1, 2, 4, 6 and so on up to 25, and the other rows never see
                ' 3.
                If AvaiFuncS(i) > 0 Then
                    comS(H).Items.Add(CStr(AvaiFuncS(i)))
                End If
            Next i
            ' Same list building for the second combo column, using OldCombo(2, H) and the second
            ' pool.
            For i = 0 To CntComP
                If i = 0 Then
                    Load_Data = True
                    comP(H).Items.Clear()
                    comP(H).Items.Add(CStr(OldCombo(2, H)))
                    comP(H).SelectedIndex = 0
                    If OldCombo(2, H) <> 0 Then
                        comP(H).Items.Add(i)
                    End If
                    Load_Data = False
                End If

                If AvaiFuncP(i) > 0 Then
                    comP(H).Items.Add(CStr(AvaiFuncP(i)))
                End If
            Next i

            ' Same list building for the third combo column, using OldCombo(3, H) and the third
            ' pool.
            For i = 0 To CntComEx
                If i = 0 Then
                    Load_Data = True
                    comEx(H).Items.Clear()
                    comEx(H).Items.Add(CStr(OldCombo(3, H)))
                    comEx(H).SelectedIndex = 0
                    If OldCombo(3, H) <> 0 Then
                        comEx(H).Items.Add(i)
                    End If
                    Load_Data = False
                End If

                If AvaiFuncEx(i) > 0 Then
                    comEx(H).Items.Add(CStr(AvaiFuncEx(i)))
                End If
            Next i

        Next H

    End Sub


    ''' <summary>
    ''' Saving makes the file match RHDis, so Apply is disabled until the next edit.
    ''' </summary>
    Private Sub btnApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnApply.Click
        Call Save_Values()
        btnApply.Enabled = False
    End Sub

    ''' <summary>
    ''' Closes without writing the file; edits already copied into RHDis by TextSelect and
    ''' ComboSelect stay in memory.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        DefInstance.Visible = False
        DefInstance.Close()
    End Sub

    Private Sub btnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOK.Click
        ' An enabled Apply means RHDis has changed since the last save, so only then is the file
        ' rewritten.
        If btnApply.Enabled = True Then
            Call Save_Values()
        End If
        frmResultH.DefInstance.List_Results()
        DefInstance.Visible = False
        DefInstance.Close()
    End Sub


    ''' <summary>
    ''' Copies an edited text box back into RHDis: Num 1 sends txtFS to column 7, Num 2 sends txtH
    ''' to column 3, and any other Num does nothing.
    ''' </summary>
    Sub TextSelect(ByVal Index As Integer, ByVal Num As Integer)

        Select Case Num
            Case 1
                ' The untrimmed text is compared but the trimmed text is stored, so text with
                ' padding counts as a change even when the trimmed value is the same.
                If C2General_old.RHDis(Index, 7) <> txtFS(Index).Text Then
                    C2General_old.RHDis(Index, 7) = Trim(txtFS(Index).Text)
                    btnApply.Enabled = True
                End If
            Case 2
                If C2General_old.RHDis(Index, 3) <> txtH(Index).Text Then 'old name 3
                    C2General_old.RHDis(Index, 3) = Trim(txtH(Index).Text)
                    btnApply.Enabled = True
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Moves a row's pick in combo column Num (1, 2 or 3) to the newly selected number, keeping
    ''' each number held by at most one row, and writes the pick into RHDis column 3 + Num.
    ''' </summary>
    Sub ComboSelect(ByVal Index As Integer, ByVal Num As Integer)

        Select Case Num
            Case 1
                ' CInt fails on text that is not a number.
                If OldCombo(Num, Index) <> CInt(comS(Index).Text) Then


                    ' The previous number is given back to the pool first; for example, moving row
                    ' 2 from 3 to 5 frees 3 here and takes 5 on the next line.
                    If OldCombo(Num, Index) <> 0 Then
                        AvaiFuncS(OldCombo(Num, Index)) = OldCombo(Num, Index)
                    End If

                    ' Choosing 0 sets pool entry 0 to 0, which keeps 0 out of the free numbers
                    ' Load_All_Combo lists.
                    AvaiFuncS(Val(comS(Index).Text)) = 0

                    OldCombo(Num, Index) = Val(comS(Index).Text)
                    btnApply.Enabled = True
                    ' 3 + Num maps combo columns 1, 2 and 3 to table columns 4, 5 and 6, the same
                    ' columns Set_Values reads.
                    C2General_old.RHDis(Index, 3 + Num) = OldCombo(Num, Index)

                    ' Every row is rebuilt so the freed number shows up again in the other rows
                    ' and the new one disappears from them.
                    Load_All_Combo()

                End If
            Case 2
                ' Same steps for the second combo column and its pool.
                If OldCombo(Num, Index) <> CInt(comP(Index).Text) Then


                    If OldCombo(Num, Index) <> 0 Then
                        AvaiFuncP(OldCombo(Num, Index)) = OldCombo(Num, Index)
                    End If
                    AvaiFuncP(Val(comP(Index).Text)) = 0
                    OldCombo(Num, Index) = Val(comP(Index).Text)

                    btnApply.Enabled = True
                    C2General_old.RHDis(Index, 3 + Num) = OldCombo(Num, Index) 'old name 3
                    Load_All_Combo()

                End If
            Case 3
                ' Same steps for the third combo column and its pool.
                If OldCombo(Num, Index) <> CInt(comEx(Index).Text) Then


                    If OldCombo(Num, Index) <> 0 Then
                        AvaiFuncEx(OldCombo(Num, Index)) = OldCombo(Num, Index)
                    End If
                    AvaiFuncEx(Val(comEx(Index).Text)) = 0
                    OldCombo(Num, Index) = Val(comEx(Index).Text)

                    btnApply.Enabled = True
                    C2General_old.RHDis(Index, 3 + Num) = OldCombo(Num, Index)

                    Load_All_Combo()

                End If
        End Select

    End Sub
	
	''' <summary>
	''' Each handler passes its own row number and column 1 to ComboSelect, and does nothing while
	''' Load_All_Combo sets Load_Data during list rebuilding, which also stops the rebuild inside
	''' ComboSelect from calling itself again.
	''' </summary>
	Private Sub _comBG_0_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_0.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(0, 1)
		End If
	End Sub
	Private Sub _comBG_1_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_1.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(1, 1)
		End If
	End Sub
	Private Sub _comBG_2_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_2.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(2, 1)
		End If
	End Sub
	Private Sub _comBG_3_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_3.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(3, 1)
		End If
	End Sub
	Private Sub _comBG_4_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_4.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(4, 1)
		End If
	End Sub
	Private Sub _comBG_5_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_5.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(5, 1)
		End If
	End Sub
	Private Sub _comBG_6_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_6.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(6, 1)
		End If
	End Sub
	Private Sub _comBG_7_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_7.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(7, 1)
		End If
	End Sub
	Private Sub _comBG_8_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_8.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(8, 1)
		End If
	End Sub
	Private Sub _comBG_9_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_9.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(9, 1)
		End If
	End Sub
	Private Sub _comBG_10_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_10.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(10, 1)
		End If
	End Sub
	Private Sub _comBG_11_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_11.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(11, 1)
		End If
	End Sub
	Private Sub _comBG_12_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_12.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(12, 1)
		End If
	End Sub
	Private Sub _comBG_13_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_13.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(13, 1)
		End If
	End Sub
	Private Sub _comBG_14_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_14.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(14, 1)
		End If
	End Sub
	''' <summary>
	''' Same as the handlers above, for row 15.
	''' </summary>
	Private Sub _comBG_15_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _comBG_15.SelectedValueChanged
		If Not Load_Data Then 
			Call ComboSelect(15, 1)
		End If
	End Sub
End Class
