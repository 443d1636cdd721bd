' Drives the status page of the main form. On load it applies settings, opens the dump file as
' file number 11, and polls the serial link. DL_Data, OnlineStatus and WhoisThere each fill the
' shared command fields (PState, COCmd, COAdr1, COAdr2, COLen, COData) and then call CommSendPing,
' so those fields must all be set before the send. WhoisThere also clears the WhoisOnline table.
' Arrange_Status_Screen later reads that table, taking the tile count from WhoisOnline(0, 0), and
' lays out up to seven tiles in two columns. Status_Display turns the status bits into text from
' StatFields.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form
    Private WithEvents RS As ADODB.Recordset

    ''' <summary>
    ''' Creates the shared form only when none is cached or the cached one has been disposed, so a
    ''' closed form is rebuilt on next access. m_InitializingDefInstance is true only while the
    ''' constructor call runs. The setter replaces the cached reference without disposing the old
    ''' form.
    ''' </summary>
    Public Shared Property DefInstance() As frmMain
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmMain()
                m_InitializingDefInstance = False
            End If
            ' Assigning to the property name is what returns the cached instance from the getter.
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmMain)
            m_vb6FormDefInstance = Value
        End Set
    End Property


    ''' <summary>
    ''' The order matters here. The serial port is opened before WhoisThere sends its poll, and file
    ''' 11 is opened before DL_Data writes to it with PrintLine.
    ''' </summary>
    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The window title is built from the configured product name and company id, set through
        ' the shared instance.
        frmMain.DefInstance.Text = CFG.Product_Name & " - Management Tool   by " & CFG.Comp_ID

        ' Exactly one of the two radio buttons is checked to match the configured decimal
        ' separator.
        If CFG.DecPeriod = True Then
            radDecPeriod.Checked = True
        Else
            radDecComma.Checked = True
        End If

        SerialPortOn()
        Call Arrange_Screen()

        'Open Errors Summary file
        FileOpen(11, VB6.GetPath & "\dump_SQL.txt", OpenMode.Output)

        ' Frame 1 is activated first, and then the who-is-there poll is sent with its tile table
        ' cleared.
        Call Frame_Main_Active(1)
        Call Whoisthere()
        Call General.Load_RHDisplay()

        ' The energy label takes its text from General.BTU_Display.
        lblEnergyShow.Text = General.BTU_Display()

        Flag.MainScreen_Open = True

        'Automatically check for results if turned on
        If User.AutoResults = True Then
            ' ResultsCheckTime is in seconds and the timer interval is in milliseconds; for
            ' example, 30 becomes 30000.
            AutoResults_timer.Interval = User.ResultsCheckTime * 1000
            AutoResults_timer.Enabled = True
            chkAutoUp.Visible = True
        Else
            chkAutoUp.Visible = False
        End If

        'Lock down if AutoLock turned on
        If User.AutoLock = True Then
            ' AutoLock switches to frame 7 and hides the navigation and lock buttons. It then
            ' marks auto results active and polls a second time. This runs after the auto-results
            ' block, so both settings can apply together.
            Call Frame_Main_Active(7)
            btnStatus.Visible = False
            btnOperation.Visible = False
            btnLock.Visible = False
            btnAdmin.Visible = False
            Flag.AutoResults_Active = True
            Call Whoisthere()
        Else
            ' Without AutoLock, the lock button is shown and auto-update starts unchecked and
            ' inactive.
            btnLock.Visible = True
            chkAutoUp.Checked = False
            Flag.AutoResults_Active = False
        End If
    End Sub
    Public Function Convert(ByRef Val_Renamed As Single, ByRef Into As Short)


    End Function
    ''' <summary>
    ''' Requests a data download. CommCounter is reset, the state is set to 2, and command 13 is
    ''' sent with data byte 0x3F (63). File 11 must already be open from the load handler, or
    ''' PrintLine fails.
    ''' </summary>
    Public Sub DL_Data()
        CommCounter = 0
        PState = 2
        COCmd = 13
        COAdr1 = &H0S
        COAdr2 = &H0S
        COLen = &H0S
        COData = &H3FS '          63
        ' A blank line and a header mark where each download starts in the dump file.
        PrintLine(11, "")
        PrintLine(11, "DL DATA Starts Here")
        CommSendPing("Ping-Download data to access db")


    End Sub
    ''' <summary>
    ''' Sends the same command 14 with data 0x11 as WhoisThere, but the caller chooses PState. It
    ''' does not reset CommCounter and does not clear the WhoisOnline table.
    ''' </summary>
    Sub OnlineStatus(ByVal Num As Integer)


        PState = Num
        COCmd = &HES '14
        COAdr1 = &H0S
        COAdr2 = &H0S
        COLen = &H0S
        COData = &H11S


        CommSendPing("Ping-Update the status of our destination CAL2K")


    End Sub
    ''' <summary>
    ''' Shows an optional progress window, sends the who-is-there command, then hides every tile and
    ''' clears the table so the status screen has nothing to draw until new data arrives.
    ''' </summary>
    Public Sub WhoisThere()
        Dim i As Short

        ' The second-refresh progress window appears once and then sets SecondMessageSkip, so
        ' later calls skip it while that flag stays true. Because And evaluates both operands,
        ' both flags are always read.
        If Flag.SecondRefresh = True And Flag.SecondMessageSkip = False Then
            Dim frmProg As New frmProgress
            frmProg.Visible = True
            ' An empty ProgressTxt falls back to ProgressFields(3). The bar starts at 0 out of 10,
            ' and the window's own timer then runs it.
            If ProgressTxt = "" Then ProgressTxt = ProgressFields(3)
            frmProg.lblProgress.Text = ProgressTxt
            ProgressValue = 0
            frmProg.ProgressBar1.Value = ProgressValue
            ProgressMax = 10
            frmProg.ProgressBar1.Maximum = ProgressMax
            frmProg.Progress_Timer.Enabled = True
            Flag.SecondMessageSkip = True
        ElseIf Flag.Status_ShowProgress = True Then
            Dim frmProg As New frmProgress
            frmProg.Visible = True
            If ProgressTxt = "" Then ProgressTxt = ProgressFields(3)
            frmProg.lblProgress.Text = ProgressTxt
            ProgressValue = 0
            frmProg.ProgressBar1.Value = ProgressValue
            ProgressMax = 10
            frmProg.ProgressBar1.Maximum = ProgressMax
            frmProg.Progress_Timer.Enabled = True
            Flag.Status_ShowProgress = False
        End If


        ' CommCounter and PState 1 are set before the command fields, and all of them are in place
        ' before CommSendPing.
        CommCounter = 0
        PState = 1
        COCmd = 14
        COAdr1 = &H0S
        COAdr2 = &H0S
        COLen = &H0S
        COData = &H11S


        CommSendPing("Ping-Who Is There")


        ' Rows 1 to 7, columns 0 to 5, are zeroed and their tiles hidden. Setting WhoisOnline(0,
        ' 0) to 0 makes the layout loop in Arrange_Status_Screen run zero times until the count is
        ' filled again.
        For i = 1 To 7
            StatCal(i).Visible = False
            WhoisOnline(i, 0) = 0
            WhoisOnline(i, 1) = 0
            WhoisOnline(i, 2) = 0
            WhoisOnline(i, 3) = 0
            WhoisOnline(i, 4) = 0
            WhoisOnline(i, 5) = 0
        Next i
        WhoisOnline(0, 0) = 0
    End Sub
    Public Sub Arrange_Cal_Menu()
        Dim ua As Short

    End Sub
    ''' <summary>
    ''' Tests bits 1 through 32 in rising order, and each match overwrites the result, so the
    ''' highest set bit wins. For example, num = 6 sets bits 2 and 4 and yields StatFields(8). With
    ''' none of these six bits set, no assignment happens and the untyped result stays Nothing. Bit
    ''' 64 is ignored.
    ''' </summary>
    Public Function Status_Display(ByVal num As Integer)
        If (num And 1) Then Status_Display = StatFields(6)
        If (num And 2) Then Status_Display = StatFields(7)
        If (num And 4) Then Status_Display = StatFields(8)
        If (num And 8) Then Status_Display = StatFields(9)
        If (num And 16) Then Status_Display = StatFields(10)
        If (num And 32) Then Status_Display = StatFields(11)
    End Function
    ''' <summary>
    ''' Lays out one tile per entry counted in WhoisOnline(0, 0), filling left and right columns in
    ''' rows spaced 112 pixels apart. DoEvents before and after the loop lets pending window
    ''' messages, including painting, run.
    ''' </summary>
    Public Sub Arrange_Status_Screen()
        Dim ua As Short

        lblVersion.Text = "Version " & CFG.Version
        lblDate.Text = "Release Date " & CFG.Release_Date
        OffLine.Visible = False
        System.Windows.Forms.Application.DoEvents()
        ' A count of 0 draws nothing. Counts above 7 reach Case Else for the extra entries.
        For ua = 1 To WhoisOnline(0, 0)
            Select Case ua
                ' Column 1 of row ua holds a unit number, and that number is used as a row index
                ' again to read records (column 3), status bits (column 4) and version (column 5).
                ' For example, if WhoisOnline(1, 1) = 5, tile 1 shows WhoisOnline(5, 3) records.
                ' Unit numbers must therefore fall within the table's first dimension.
                Case 1 '--------------upper row--------------
                    StatCal(ua).Location = New System.Drawing.Point(8, 8)
                    StatCal(ua).Visible = True
                    StatCNum(ua).Text = WhoisOnline(ua, 1)
                    ' The host marker is shown only on the tile whose unit equals HostID. The
                    ' select button is hidden on the tile whose unit is the current DestID.
                    If HostID = WhoisOnline(ua, 1) Then StatCPCHost(ua).Visible = True Else StatCPCHost(ua).Visible = False
                    If DestID = WhoisOnline(ua, 1) Then StatBtn(ua).Visible = False Else StatBtn(ua).Visible = True
                    ' btnOperation is enabled only when DestID equals HostID. Every tile
                    ' recomputes the same result, so the last tile's pass leaves it unchanged.
                    If DestID <> HostID Then btnOperation.Enabled = False Else btnOperation.Enabled = True
                    StatCRecords(ua).Text = WhoisOnline(WhoisOnline(ua, 1), 3)
                    Stat3Ver(ua).Text = StatFields(14) & " : " & WhoisOnline(WhoisOnline(ua, 1), 5)
                    ' Bit 64 clear means the lid is open, which shows the taller open-lid picture.
                    ' Bit 64 set shows the text from Status_Display and the closed picture.
                    ' Image.FromFile reloads the file from the application folder on each call and
                    ' throws if the file is missing.
                    If (WhoisOnline(WhoisOnline(ua, 1), 4) And 64) = 0 Then
                        StatCStatus(ua).Text = "Lid Open"
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "CalorimeterOpen50.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(55, 96)
                        StatPic(ua).Location = New System.Drawing.Point(64, 12)
                    Else
                        StatCStatus(ua).Text = Status_Display(WhoisOnline(WhoisOnline(ua, 1), 4))
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "Calorimeter60.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(64, 56)
                        StatPic(ua).Location = New System.Drawing.Point(64, 32)
                    End If

                ' Right column, top row. The steps are the same as in case 1.
                Case 2
                    StatCal(ua).Location = New System.Drawing.Point(336, 8)
                    StatCal(ua).Visible = True
                    StatCNum(ua).Text = WhoisOnline(ua, 1)
                    If HostID = WhoisOnline(ua, 1) Then StatCPCHost(ua).Visible = True Else StatCPCHost(ua).Visible = False
                    If DestID = WhoisOnline(ua, 1) Then StatBtn(ua).Visible = False Else StatBtn(ua).Visible = True
                    If DestID <> HostID Then btnOperation.Enabled = False Else btnOperation.Enabled = True
                    StatCRecords(ua).Text = WhoisOnline(WhoisOnline(ua, 1), 3)
                    Stat3Ver(ua).Text = StatFields(14) & " : " & WhoisOnline(WhoisOnline(ua, 1), 5)
                    If (WhoisOnline(WhoisOnline(ua, 1), 4) And 64) = 0 Then
                        StatCStatus(ua).Text = "Lid Open"
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "CalorimeterOpen50.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(55, 96)
                        StatPic(ua).Location = New System.Drawing.Point(64, 12)
                    Else
                        StatCStatus(ua).Text = Status_Display(WhoisOnline(WhoisOnline(ua, 1), 4))
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "Calorimeter60.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(64, 56)
                        StatPic(ua).Location = New System.Drawing.Point(64, 32)
                    End If

                ' Left column, second row, at y = 8 + 112.
                Case 3
                    StatCal(ua).Location = New System.Drawing.Point(8, 120)
                    StatCal(ua).Visible = True
                    StatCNum(ua).Text = WhoisOnline(ua, 1)
                    If HostID = WhoisOnline(ua, 1) Then StatCPCHost(ua).Visible = True Else StatCPCHost(ua).Visible = False
                    If DestID = WhoisOnline(ua, 1) Then StatBtn(ua).Visible = False Else StatBtn(ua).Visible = True
                    If DestID <> HostID Then btnOperation.Enabled = False Else btnOperation.Enabled = True
                    StatCRecords(ua).Text = WhoisOnline(WhoisOnline(ua, 1), 3)
                    Stat3Ver(ua).Text = StatFields(14) & " : " & WhoisOnline(WhoisOnline(ua, 1), 5)
                    If (WhoisOnline(WhoisOnline(ua, 1), 4) And 64) = 0 Then
                        StatCStatus(ua).Text = "Lid Open"
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "CalorimeterOpen50.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(55, 96)
                        StatPic(ua).Location = New System.Drawing.Point(64, 12)
                    Else
                        StatCStatus(ua).Text = Status_Display(WhoisOnline(WhoisOnline(ua, 1), 4))
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "Calorimeter60.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(64, 56)
                        StatPic(ua).Location = New System.Drawing.Point(64, 32)
                    End If

                ' Right column, second row.
                Case 4
                    StatCal(ua).Location = New System.Drawing.Point(336, 120)
                    StatCal(ua).Visible = True
                    StatCNum(ua).Text = WhoisOnline(ua, 1)
                    If HostID = WhoisOnline(ua, 1) Then StatCPCHost(ua).Visible = True Else StatCPCHost(ua).Visible = False
                    If DestID = WhoisOnline(ua, 1) Then StatBtn(ua).Visible = False Else StatBtn(ua).Visible = True
                    If DestID <> HostID Then btnOperation.Enabled = False Else btnOperation.Enabled = True
                    StatCRecords(ua).Text = WhoisOnline(WhoisOnline(ua, 1), 3)
                    Stat3Ver(ua).Text = StatFields(14) & " : " & WhoisOnline(WhoisOnline(ua, 1), 5)
                    If (WhoisOnline(WhoisOnline(ua, 1), 4) And 64) = 0 Then
                        StatCStatus(ua).Text = "Lid Open"
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "CalorimeterOpen50.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(55, 96)
                        StatPic(ua).Location = New System.Drawing.Point(64, 12)
                    Else
                        StatCStatus(ua).Text = Status_Display(WhoisOnline(WhoisOnline(ua, 1), 4))
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "Calorimeter60.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(64, 56)
                        StatPic(ua).Location = New System.Drawing.Point(64, 32)
                    End If

                ' Left column, third row, at y = 232.
                Case 5
                    StatCal(ua).Location = New System.Drawing.Point(8, 232)
                    StatCal(ua).Visible = True
                    StatCNum(ua).Text = WhoisOnline(ua, 1)
                    If HostID = WhoisOnline(ua, 1) Then StatCPCHost(ua).Visible = True Else StatCPCHost(ua).Visible = False
                    If DestID = WhoisOnline(ua, 1) Then StatBtn(ua).Visible = False Else StatBtn(ua).Visible = True
                    If DestID <> HostID Then btnOperation.Enabled = False Else btnOperation.Enabled = True
                    StatCRecords(ua).Text = WhoisOnline(WhoisOnline(ua, 1), 3)
                    Stat3Ver(ua).Text = StatFields(14) & " : " & WhoisOnline(WhoisOnline(ua, 1), 5)
                    If (WhoisOnline(WhoisOnline(ua, 1), 4) And 64) = 0 Then
                        StatCStatus(ua).Text = "Lid Open"
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "CalorimeterOpen50.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(55, 96)
                        StatPic(ua).Location = New System.Drawing.Point(64, 12)
                    Else
                        StatCStatus(ua).Text = Status_Display(WhoisOnline(WhoisOnline(ua, 1), 4))
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "Calorimeter60.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(64, 56)
                        StatPic(ua).Location = New System.Drawing.Point(64, 32)
                    End If

                ' Right column, third row.
                Case 6
                    StatCal(ua).Location = New System.Drawing.Point(336, 232)
                    StatCal(ua).Visible = True
                    StatCNum(ua).Text = WhoisOnline(ua, 1)
                    If HostID = WhoisOnline(ua, 1) Then StatCPCHost(ua).Visible = True Else StatCPCHost(ua).Visible = False
                    If DestID = WhoisOnline(ua, 1) Then StatBtn(ua).Visible = False Else StatBtn(ua).Visible = True
                    If DestID <> HostID Then btnOperation.Enabled = False Else btnOperation.Enabled = True
                    StatCRecords(ua).Text = WhoisOnline(WhoisOnline(ua, 1), 3)
                    Stat3Ver(ua).Text = StatFields(14) & " : " & WhoisOnline(WhoisOnline(ua, 1), 5)
                    If (WhoisOnline(WhoisOnline(ua, 1), 4) And 64) = 0 Then
                        StatCStatus(ua).Text = "Lid Open"
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "CalorimeterOpen50.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(55, 96)
                        StatPic(ua).Location = New System.Drawing.Point(64, 12)
                    Else
                        StatCStatus(ua).Text = Status_Display(WhoisOnline(WhoisOnline(ua, 1), 4))
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "Calorimeter60.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(64, 56)
                        StatPic(ua).Location = New System.Drawing.Point(64, 32)
                    End If

                ' The seventh tile sits alone in the left column of the fourth row, at y = 344.
                Case 7
                    StatCal(ua).Location = New System.Drawing.Point(8, 344)
                    StatCal(ua).Visible = True
                    StatCNum(ua).Text = WhoisOnline(ua, 1)
                    If HostID = WhoisOnline(ua, 1) Then StatCPCHost(ua).Visible = True Else StatCPCHost(ua).Visible = False
                    If DestID = WhoisOnline(ua, 1) Then StatBtn(ua).Visible = False Else StatBtn(ua).Visible = True
                    If DestID <> HostID Then btnOperation.Enabled = False Else btnOperation.Enabled = True
                    StatCRecords(ua).Text = WhoisOnline(WhoisOnline(ua, 1), 3)
                    Stat3Ver(ua).Text = StatFields(14) & " : " & WhoisOnline(WhoisOnline(ua, 1), 5)
                    If (WhoisOnline(WhoisOnline(ua, 1), 4) And 64) = 0 Then
                        StatCStatus(ua).Text = "Lid Open"
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "CalorimeterOpen50.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(55, 96)
                        StatPic(ua).Location = New System.Drawing.Point(64, 12)
                    Else
                        StatCStatus(ua).Text = Status_Display(WhoisOnline(WhoisOnline(ua, 1), 4))
                        StatPic(ua).Image = Image.FromFile(IO.Path.Combine(VB6.GetPath(), "Calorimeter60.jpg"))
                        StatPic(ua).Size = New System.Drawing.Size(64, 56)
                        StatPic(ua).Location = New System.Drawing.Point(64, 32)
                    End If

                ' Entries beyond the seventh get no tile and are left undrawn.
                Case Else
            End Select
        Next ua
        System.Windows.Forms.Application.DoEvents()

    End Sub

End Class
