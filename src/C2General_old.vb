' Holds the program's shared state as public module fields and structure instances, plus a few
' helpers that read and write that state. Set_App fills App with the executable's version, folder
' and data folders. Load_Splash_Mode and Save_Splash_Mode use App.Path to read and rewrite
' SMT6Mode.c2k, which keeps Program_mode, Type_ID and Program_application between runs, so Set_App
' has to run before either of them. Save_File writes the five b0–b4 map tables and the CFG contact
' details to a fixed-width text file named by FileName. CommaOUT and CommaIN swap quotes and
' commas for ] and } and back. Every routine here works through the same module-level fields, so
' any caller sees and changes the same values.
Imports Microsoft.VisualBasic.Compatibility

Module C2General_old


#Region "Global variables / constants"
    'Type ID list variables;
    Public Type_Desc(20) As String
    Public FuelInj_mode, Beep_cnt, rpm_value, System_modes, DL_inj, DL_glb, DL_ign, CFG_OK As Short
    ''' <summary>
    ''' Object rather than a numeric type, so it can hold a value of any type.
    ''' </summary>
    Public DL_fuel As Object
    Public CFGListBR, CFGListNT As Short
    Public logg_flg As Short
    Public FileName_Logg As String
    Public mapChange As Short
    Public mapidA_adr, mapidB_adr, MapId_upd As Short
    Public Test_NoTune As Short
    Public new_store, old_store As Short 'ECU store variable used to inidcae store change
    Public rxQue As String
    Public rxQueStarted As Boolean
    Public rxQueChecked As Integer
    Public TQue(600) As Integer
    Public rxNext(140) As String
    Public rx As String 'Temp string value used to record incoming serial string date
    Public Newrx As String 'Temp string value used to record new incoming serial string date
    Public CommOutput As String
    Public TimeSlowPass As Short  'Test for timing when to display slow time
    Public ComboList(255) As Integer
    Public ComboUserId(255) As Integer
    Public WrongDestID As Integer
    Public cntPass As Integer
    Public HelpFiles As String
    Public HelpKey As String
    Public Setup_Calo_Secure(30) As Integer
    Public Setup_Vessel_Secure(10) As Integer
    Public FrameSec(10) As GroupBox
    Public UserGroup(30) As Integer
    Public UserAccess(100, 1) As Integer
    Public FrameMain(10) As GroupBox
    Public btnSelect(10) As Button
    Public MGlobal(30) As String
    Public LoginFields(5) As String
    Public MsgBoxFields(10) As String
    Public ProgressFields(10) As String
    Public SUBlockNames(30) As String
    Public GlobalFields(10) As String
    Public StatFields(15) As String
    Public UplFields(10) As String
    Public HeapFields(10) As String
    Public CaliFields(29) As String
    Public SUBlock1Text(10) As String
    Public SUBlock2Text(10) As String
    Public SUBlock3Text(10) As String
    Public SUBlock4Text(10) As String
    Public SUBlock5Text(10) As String
    Public SUBlock6Text(10) As String
    Public SUBlock7Text(10) As String
    Public SUBlock8Text(10) As String
    Public SUBlock9Text(10) As String
    Public SUBlock10Text(10) As String
    Public SUBlock11Text(10) As String
    Public SUBlock12Text(10) As String
    Public SUBlock13Text(2) As String
    Public SUBlock14Text(10) As String
    Public SUBlock15Text(2) As String
    Public SUBlock16Text(6) As String
    Public SUBlock17Text(8) As String
    Public SUBlock18Text(4) As String
    Public SUBlock20Text(9) As String
    Public SUBlock21Text(9) As String
    Public SUBlock22Text(3) As String
    Public SUBlock23Text(3) As String
    Public SUBlock24Text(3) As String
    Public SUBlock25Text(3) As String
    Public SUBlock26Text(2) As String
    Public SUBlock27Text(2) As String
    Public SUBlock28Text(3) As String
    Public SecFields(10) As String
    Public TempFields(25) As String

    'Setup block controls
    Public SF(30) As GroupBox
    Public SUBlockTAll As TextBox
    ''' <summary>
    ''' One As clause at the end of a Dim list types every name in it, so all nine arrays here are
    ''' Label arrays with their own sizes; the next seven lines follow the same rule.
    ''' </summary>
    Public SUBlock1(5), SUBlock2(5), SUBlock3(5), SUBlock4(7), SUBlock5(3), SUBlock6(5), SUBlock7(3), SUBlock8(4), SUBlock9(3) As Label
    Public SUBlock1T(5), SUBlock2T(5), SUBlock3T(5), SUBlock4T(7), SUBlock5T(3), SUBlock6T(5), SUBlock7T(3), SUBlock8T(4), SUBlock9T(3) As TextBox
    Public SUBlock10(3), SUBlock11(3), SUBlock12(3), SUBlock13(3), SUBlock14(5), SUBlock15(3), SUBlock16(8), SUBlock17(9), SUBlock18(3) As Label
    Public SUBlock10T(3), SUBlock11T(9), SUBlock12T(5), SUBlock13T(3), SUBlock14T(5), SUBlock15T(3), SUBlock16T(8), SUBlock17T(3), SUBlock18T(3) As TextBox
    Public SUBlock4ROn(2), SUBlock4ROff(2), SUBlock16ROn(9), SUBlock16ROff(9), SUBlock17ROn(9), SUBlock17ROff(9), SUBlock18ROn(4), SUBlock18ROff(4) As RadioButton
    Public SUBlock20(9), SUBlock21(9), SUBlock22(4), SUBlock23(3), SUBlock24(5), SUBlock25(3), SUBlock26(3), SUBlock27(3), SUBlock28(3) As Label
    Public SUBlock20T(2), SUBlock21T(2), SUBlock22T(3), SUBlock23T(3), SUBlock24T(3), SUBlock25T(3), SUBlock26T(3), SUBlock27T(3) As TextBox
    Public SUBlock20ROn(9), SUBlock20ROff(9), SUBlock21ROn(9), SUBlock21ROff(9) As RadioButton

    'File lists
    Public FileList(100, 4) As String
    Public LItems(100) As ListViewItem
    Public ExpList(100, 9) As String

    'Progress display
    Public BuildInProgress As Boolean
    Public ProgressTxt As String
    Public ProgressMax As Integer
    Public ProgressValue As Integer

    'THe following general status variables are used throughout the splash modules and specific object locastions

    'General program variables
    Public User_ID As Integer
    Public S_Mode As Short 'Splash modue to shows mode change on second run
    Public CheckForVessel As Boolean 'Flag checks for vessel being connected
    Public IsThereAVessel As Boolean 'Flag set if vessel is connected
    Public passed_on_from_Enter As Short 'Flag used by entry routines to show condition of return
    Public Setup_Status As Boolean
    Public cmd As String 'Command used to send along serial port
    Public cmd_ALL As String 'This is the macro command containing all commands sent

    'Globals for SU module
    Public GDrawFrame As GroupBox
    Public lblTMin, lblTMax, lblTFire, lblTDrift As Label
    Public chkTAll, chkTAve As CheckBox
    Public lblTStatus As Label
    Public lblTCal2kStat As Label
    Public TDrawCal As Single
    Public TDrawPos, TDrawJump, TDrawStatus, TDrawFirePos, TDrawEndPos, TDrawWhat As Integer
    Public TDraw0(100), TDraw1(100), TDraw2(100), TDraw3(100), TDraw4(100), TDraw5(100), _
        TDraw6(100), TDraw7(100), TDraw8(100), TDraw9(100), TDrift(100), TDRes(100), TDraw9_Org(100) As Single
    Public TDPlayBack(4, 100, 15) As Single 'There are 5 files for playback and 16 lines item to read
    Public TDPB_Files(4, 1) As String 'To store the playback file name and time string
    Public TD1G0(100), TD1G1(100), TD1G2(100), TD1G3(100), TD1G4(100), TD1G5(100), _
     TD1G6(100), TD1G7(100), TD1G8(100), TD1G9(100), TD1G10(100), TD1G11(100) As Single
    Public TD2G0(100), TD2G1(100), TD2G2(100), TD2G3(100), TD2G4(100), TD2G5(100), _
   TD2G6(100), TD2G7(100), TD2G8(100), TD2G9(100), TD2G10(100), TD2G11(100) As Single
    Public TD3G0(100), TD3G1(100), TD3G2(100), TD3G3(100), TD3G4(100), TD3G5(100), _
    TD3G6(100), TD3G7(100), TD3G8(100), TD3G9(100), TD3G10(100), TD3G11(100) As Single
    Public TD4G0(100), TD4G1(100), TD4G2(100), TD4G3(100), TD4G4(100), TD4G5(100), _
    TD4G6(100), TD4G7(100), TD4G8(100), TD4G9(100), TD4G10(100), TD4G11(100) As Single
    Public TDrawMin, TDrawMax As Single
    Public ScaleChange, TDrawComplete As Boolean
    Public TDriftMin, TDriftMax, TDEnergyMin, TDEnergyMax As Single
    Public TDActive As Boolean
    Public TDLogg_Flg, TDLoggPort As Integer
    Public TDFileName_Logg, TDSaveDesc As String
    Public TDWhoisON As Integer
    Public TDNew_Instring_Len As Boolean
    Public CommStop As Short
    Public WhoisOnline(7, 5) As Integer

    'Globals for UpLoad module
    Public UplLbl(5), UplNum(5), DupNum(5) As Label
    Public UplBtn(4) As Button


    'Globals for help
    Public HelpFields(10) As String

    'Globals for display options in SU
    Public DOptions(5) As RadioButton

    'Globals for Heap and Cali
    Public btnHeap(5) As Button
    Public lblHeap(5) As Label
    Public HeapData(65, 4) As String
    Public HeapLoad, HeapCounter As Integer
    Public lblTS(11) As Label
    Public lblTSV(11) As Label
    Public lblTTime(8) As Label
    Public lblTTimeL(8) As Label
    Public btnT(5) As Button
    Public radTDPlayB(5) As RadioButton
    Public T7, T5, T3, T1, T0, T2, T4, T6, T8, T9, T10, T11, TCalibration_Num, TAmbient_Temp As Single
    Public BusySaving As Integer
    Public BusyCleared As Integer
    Public StatCal(7) As GroupBox
    Public StatCNum(7) As Label
    Public StatCPCHost(7) As Label
    Public StatCRecords(7) As Label
    Public StatCStatus(7) As Label
    Public Stat1Text(7) As Label
    Public StatCNumT(7) As Label
    Public Stat2Text(7) As Label
    Public Stat3Ver(7) As Label
    Public StatPic(7) As PictureBox
    Public StatBtn(7) As Button
    Public CaliStat(9) As Label
    Public CaliCN(9) As Label
    Public CaliDate(9) As Label
    Public CaliTime(9) As Label
    Public CaliSID(9) As Label
    Public CaliCV(9) As Label
    Public CaliFactor(9) As Label
    Public CaliData(9) As Label
    Public CaliHead(9) As Label
    Public CaliGen(9) As Label
    Public CaliBloc(100) As Panel
    Public CaliChk(9) As CheckBox
    Public CaliInfo(9, 8) As String
    Public CaliCurve(9, 50) As String
    Public CaliDevi(10, 2) As Double
    Public CaliBtn(6) As Button
    Public CaliSaveOpt(6) As RadioButton
    Public CaliSaveTo(9) As RadioButton
    Public CaliAns(6) As Label
    Public CaliOpt(9) As Boolean
    Public CaliSaveRad(9) As Boolean
    Public CaliOpt_CNT As Integer
    Public CaliCurve_Cal(1, 50) As String
    Public CaliSave As GroupBox
    Public CaliLoadRad(9) As Boolean
    Public CaliFiddle As TextBox
    Public CaliLoad, CaliCounter, CaliVesselNum As Integer

    'Result record (command 13) variables
    Public md13Hour, md13Month, md13Year, md13Day, md13Minute As Short
    Public md13Date, md13Time As String
    Public md13BombNum, md13ResultStatus As Short
    Public md13CaloNum As Integer
    Public md13SampleID, md13Corr2, md13Corr1, md13TempRise, md13Result, md13Mass, md13GID, md13InitialDrift As String
    Public md13FiringTemp, md13Diviation, md13AmbientTemp, md13InitialTime, md13FinalCalF, md13FinalTime As String
    Public md13CheckSum, md13User_id, md13CalCurve As String
    Public md13PVersion, md13PSetup, md13PCalID, md13PCalValue, md13PCalDiv, md13PInitialDrift, md13PIntialTime As String
    Public md13PFinalTime, md13PFinalDrift, md13PFinalCal, md13PCorr1, md13PCorr2, md13PSpikeV, md13PSpikeMass As String
    Public md13PUserID, md13PFireVolt, md13PHighMass, md13PLowMass, md13Error As String
    Public md13DBErr(2000) As Boolean

    'Display and configuration tables
    Public RHDis(28, 9) As String
    Public DisMaster(26, 3) As String
    Public IndConfig(26, 10) As String
    Public TimeRunCnt(1, 2) As Short
    Public cntsla(197) As Integer
    Public FuncName(35, 7) As String
    Public FuncOutput(17, 12) As String
    Public TIndex(8, 2) As Short
    Public Cursor(8, 1) As Short
    Public Store_3D(6, 8) As String

#End Region

#Region "Structures"
    Public Structure S_OpS
        Dim ops_setup As Boolean
        Dim ops_Initial, ops_Fire, ops_Final, ops_Done, ops_End, Lid_Closed As Boolean
        Dim ops_Error, No_Mass, No_SID, Bomb_Fault, Bomb_Mass, Bmass_Info, Upl_Repeat As Boolean
        Dim Forced_Cal, Cal_On, B_Disabled, Fire_Volt, B_Unsave, Near_Recon, No_Wire, Temp_Warn, Missfire, Ini_flt, pc_lidclose As Boolean
    End Structure

    Public Structure S_Op
        Dim BusyMass, BusySID, BusyGID, PcLidControl, LidClosed, BusyDataQue, BusySending, BusyRecallCali, BusyCaliNum As Boolean
        Dim Mass, BMass, Drift, DriftTime, CV, InitialTime, FinalTime, Status1, Status2, Status3, Status4 As Single
        Dim CaliDetails, SID, GID, CaliDate, CaliNum As String
        Dim Calibration, DriftLimit, Temp, TempRise, TempFire As Single
        Dim COAdr2, COData As Integer
    End Structure

    Public Structure S_Gen
        Dim Version As String
        Dim Release_Date As String
        Dim Title, Product As String
    End Structure

    Public Structure S_App
        Dim Version As String
        Dim Release_Date As String
        Dim Path As String
        Dim ProductName As String
        Dim Product_FileName As String
        Dim DataFiles As String
        Dim DataFiles_Admin As String
    End Structure
    ''' <summary>
    ''' Serializable lets .NET serialization write and read instances of S_CFG.
    ''' </summary>
    <Serializable()> _
  Public Structure S_CFG
        Dim Comp_ID As String
        Dim Contact_Person As String
        Dim Phy_Address As String
        Dim Post_Address As String
        Dim Phone As String
        Dim Fax As String
        Dim Email As String
        Dim Web As String
        Dim Product_Name As String
        Dim Version As String
        Dim Release_Date As String
        Dim SecCode As String
        Dim Port As Integer
        Dim Display As Short
        Dim FileName_Temp As String
        Dim DecPeriod As Boolean
    End Structure

    <Serializable()> _
    Public Structure S_User
        ''' <summary>
        ''' A Const inside a Structure belongs to the type, not to each instance, so Max_Users is
        ''' the same 25 everywhere.
        ''' </summary>
        Const Max_Users = 25
        Dim Show_login As Boolean
        Dim State_Locked As Boolean
        Dim Last_Selected_User As Integer
        Dim AutoResults As Boolean
        Dim AutoLock As Boolean
        Dim AutoDelete As Boolean
        Dim ResultsCheckTime As Integer
        ''' <summary>
        ''' The info, access and Calo_to_check arrays are declared without bounds, so they are
        ''' Nothing until some code allocates them with ReDim or New.
        ''' </summary>
        Dim info As String(,)
        Dim access As Boolean()
        Dim Calo_to_check As Boolean()
        Dim Last_Dir_Used As String
        Dim Last_Dir_Used_Admin As String
        Dim File_Name As String
        Dim File_DIR As String
    End Structure
    Public Structure S_Flag
        Dim Admin_User As Boolean
        Dim Normal_User As Boolean
        Dim Bad_PassCNT As Integer

        Dim MainScreen_Open As Boolean
        Dim AutoResults_BUSY As Boolean
        Dim AutoDo_Busy As Boolean
        Dim SecondRefresh As Boolean
        Dim Status_ShowProgress As Boolean
        Dim SecondMessageSkip As Boolean
        Dim AutoDo_Cnt As Integer
        Dim Store_Org_DestID As Integer
        Dim AutoResults_Active As Boolean

    End Structure
    <Serializable()> _
   Public Structure S_FWData
        ''' <summary>
        ''' Like the arrays in S_User, FWD stays Nothing until it is allocated.
        ''' </summary>
        Dim FWD(,) As Integer
        Dim SecCode As String
    End Structure
    <Serializable()> _
    Public Structure S_FWDataPram
        Dim FileName As String
        Dim FileDesc As String
        Dim Version As String
        Dim CheckSum As String
        Dim Release_Date As Date
        Dim EndPointer As Integer 'Pointer to the end of the array - added 100 for extra storage when updating
        Dim State As Integer
    End Structure
    ''' <summary>
    ''' These are the single shared instances. The structures are value types, so assigning one,
    ''' such as Op, to a local makes a copy, and changes to that copy do not reach the shared field.
    ''' </summary>
    Public Op As S_Op
    Public OpS As S_OpS
    Public Gen As S_Gen
    Public App As S_App
    Public CFG As S_CFG
    Public User As S_User
    Public Flag As S_Flag
    Public FWData As S_FWData
    Public FWDataPram As S_FWDataPram
#End Region


    ''' <summary>
    ''' Fills the App structure from the running assembly's file version resource and location, and
    ''' sets fixed data paths. Load_Splash_Mode and Save_Splash_Mode build their file path from
    ''' App.Path, so this must run first.
    ''' </summary>
    Public Sub Set_App()
        Dim i As Integer = 0
        'This function is called once at startup and sets the value of the 
        With App
            App.Version = CStr(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart) _
                & "." & CStr(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart) _
                & "." & CStr(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart)
            ' Release_Date is whatever text sits in the version resource's Comments field; nothing
            ' checks it as a date.
            App.Release_Date = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).Comments
            App.Path = System.Reflection.Assembly.GetExecutingAssembly.Location
            ' Finds the last path separator. For "C:\Prog\Cal2k.exe" the loop ends with i = 8.
            Do While InStr(i + 1, App.Path, System.IO.Path.DirectorySeparatorChar) <> 0
                i = InStr(i + 1, App.Path, System.IO.Path.DirectorySeparatorChar)
            Loop

            ' Drops the file name and the trailing separator, so the example above gives
            ' "C:\Prog". This needs at least one separator in the location; with none, i stays 0.
            App.Path = Left(App.Path, i - 1)

            ' The data folders are fixed absolute paths that do not depend on App.Path, and the
            ' user and admin folders are the same.
            App.DataFiles = "C:\Cal2K_Data"
            App.DataFiles_Admin = "C:\Cal2K_Data"

            App.ProductName = "CAL2K"
            App.Product_FileName = "Cal2K"
        End With
    End Sub




    ''' <summary>
    ''' Target path for Save_File; it has to be set before that call, and it is also printed in the
    ''' file header.
    ''' </summary>
    Public FileName As String
    ''' <summary>
    ''' Writes a text tune map: a contact header from CFG, the date, time and file name, a
    ''' description cut to a fixed width and Map_ID, then rows of the b1, b2, b3, b0 and b4 tables,
    ''' each row tagged with its row number and table number.
    ''' </summary>
    Public Sub Save_File()

        Dim par1, par2, x, y, j As Short
        Dim strPar1, strPar2 As String

        ' Uses the fixed file number 8 in Output mode, so an existing file is overwritten, and the
        ' call fails if number 8 is already open elsewhere.
        FileOpen(8, FileName, OpenMode.Output)
        Dim com_id, tel_no, fax_no, email_ad As String

        tel_no = CFG.Phone
        fax_no = CFG.Fax
        email_ad = CFG.Email

        PrintLine(8, CFG.Comp_ID) : PrintLine(8, "   Tel: " & tel_no) : PrintLine(8, "   Fax: " & fax_no)
        PrintLine(8, "E-mail: " & email_ad)
        PrintLine(8, "")
        PrintLine(8, "PTS: PRS TUNE MAP")
        ' Today and TimeOfDay are turned into text with the current culture's formats, so the
        ' layout of this line depends on the machine's settings.
        PrintLine(8, "Date: " & Today & "    " & "Time: " & TimeOfDay)
        PrintLine(8, "File name: " & FileName)
        ' Pads the shared Dscr with 64 spaces and keeps the left 64 characters, so the header
        ' always shows exactly 64 characters. For example, "Race" becomes "Race" followed by 60
        ' spaces. The shared variable itself keeps this padded value afterwards.
        Dscr = Dscr & Space(64) : Dscr = Left(Dscr, 64)

        '
        PrintLine(8, "Dscr: " & Dscr)
        PrintLine(8, "Mapid:" & Map_ID)
        PrintLine(8, "")
        PrintLine(8, "MAPS:")


        ' Table 1 takes 16 rows of 16 cells. Trim(y) turns the row number into text, so rows 0 to
        ' 9 use the " 0" format for a leading space: y = 3 gives " 3 1 " and y = 12 gives "12 1 ",
        ' which keeps each label two characters wide.
        For y = 0 To 15
            If Len(Trim(y)) = 1 Then
                Print(8, VB6.Format(y, " 0") & " 1 ")
            Else
                Print(8, VB6.Format(y, "00") & " 1 ")
            End If
            For x = 0 To 15
                Dim n1 As String
                ' The cell index is row-major with 16 columns, so y = 2 and x = 5 reads element
                ' 37. "##0" prints at least one digit with no leading zeros, and the padding below
                ' right-aligns it to three characters: 7 gives "  7", 45 gives " 45", and 200
                ' stays "200".
                n1 = VB6.Format(b1(x + y * 16), "##0")
                If Len(n1) = 2 Then n1 = " " & n1

                If Len(n1) = 1 Then n1 = "  " & n1

                Print(8, n1 & " ")
            Next x
            ' PrintLine with only the file number ends the row that the Print calls above have
            ' built up.
            PrintLine(8)
        Next y
        For y = 0 To 15
            If Len(Trim(y)) = 1 Then
                Print(8, VB6.Format(y, " 0") & " 2 ")
            Else
                Print(8, VB6.Format(y, "00") & " 2 ")
            End If
            For x = 0 To 15
                Dim n2 As String
                n2 = VB6.Format(b2(x + y * 16), "##0")
                If Len(n2) = 2 Then n2 = " " & n2

                If Len(n2) = 1 Then n2 = "  " & n2

                Print(8, n2 & " ")
            Next x
            PrintLine(8)
        Next y
        ' Table 3 writes only rows 0 to 13, so elements 0 to 223 of b3 reach the file and 224 to
        ' 255 do not.
        For y = 0 To 13
            If Len(Trim(y)) = 1 Then
                Print(8, VB6.Format(y, " 0") & " 3 ")
            Else
                Print(8, VB6.Format(y, "00") & " 3 ")
            End If
            For x = 0 To 15
                Dim n3 As String
                n3 = VB6.Format(b3(x + y * 16), "##0")
                If Len(n3) = 2 Then n3 = " " & n3

                If Len(n3) = 1 Then n3 = "  " & n3
                Print(8, n3 & " ")
            Next x
            PrintLine(8)
        Next y
        ' Table 0 starts at row 4, so only b0 elements 64 to 255 are written, each row tagged "
        ' 0".
        For y = 4 To 15
            If Len(Trim(y)) = 1 Then
                Print(8, VB6.Format(y, " 0") & " 0 ")
            Else
                Print(8, VB6.Format(y, "00") & " 0 ")
            End If
            For x = 0 To 15
                Dim n0 As String
                n0 = VB6.Format(b0(x + y * 16), "##0")
                If Len(n0) = 2 Then n0 = " " & n0

                If Len(n0) = 1 Then n0 = "  " & n0
                Print(8, n0 & " ")
            Next x
            PrintLine(8)
        Next y

        ' Table 4 is written in full, elements 0 to 255, like tables 1 and 2.
        For y = 0 To 15
            If Len(Trim(y)) = 1 Then
                Print(8, VB6.Format(y, " 0") & " 4 ")
            Else
                Print(8, VB6.Format(y, "00") & " 4 ")
            End If
            For x = 0 To 15

                Dim n4 As String
                n4 = VB6.Format(b4(x + y * 16), "##0")
                If Len(n4) = 2 Then n4 = " " & n4

                If Len(n4) = 1 Then n4 = "  " & n4
                Print(8, n4 & " ")
            Next x
            PrintLine(8)
        Next y

        ' The closing line takes the product name from Program_application, which Load_Splash_Mode
        ' sets.
        PrintLine(8, "End of " & Program_application & " Tune Map")

        FileClose(8)
    End Sub

    ''' <summary>
    ''' Reads SMT6Mode.c2k from the program folder and sets Program_mode from its "Mode:" text and,
    ''' for product 1, Program_application and Type_ID. If the file is missing, it is created with
    ''' default contents and read again.
    ''' </summary>
    Public Sub Load_Splash_Mode()
        On Error GoTo L0
        Dim ModeText As String
        Dim ModePos As Short
        Dim ModeFile As String = App.Path & "\SMT6Mode.c2k"
        FileOpen(2, ModeFile, OpenMode.Input)
        ModeText = ""
        Do While Not EOF(2)
            ' Reads one character at a time until end of file, so ModeText holds the whole file,
            ' line breaks included, and both keys can be searched in one string.
            ModeText = ModeText & InputString(2, 1)
        Loop
        ' InStr gives the position of the "M", and adding 5 points at the space after the colon.
        ' That space is why a 9-character slice is taken and then trimmed.
        ModePos = InStr(1, ModeText, "Mode: ") + 5
        Dim ProductPos As Short = InStr(1, ModeText, "Product: ") + 8
        If ModePos > 0 Then
            ' For "Mode: Offline" followed by padding, starting at position 1, ModePos is 6, and
            ' Mid returns " Offline " which trims to "Offline". Any other word, including an empty
            ' slice, selects Online.
            If Trim(Mid(ModeText, ModePos, 9)) = "Offline" Then
                Program_mode = "Offline"
            Else
                Program_mode = "Online"
            End If
        End If
        Dim ProductNum As Double
        If ProductPos > 0 Then
            If IsNumeric(Val(Trim(Mid(ModeText, ProductPos, 5)))) Then
                ' Val reads the leading number and ignores trailing spaces, so "1    " gives 1.
                ' Only the value 1 is acted on; any other number leaves Program_application and
                ' Type_ID as they were.
                ProductNum = Val(Trim(Mid(ModeText, ProductPos, 5)))
                If ProductNum = 1 Then
                    Program_application = "SMT6"
                    Type_ID = 1
                End If
            Else
                Program_application = "SMT6"
                Type_ID = 1
            End If
        End If
        FileClose(2)
        Exit Sub
' Error 53 is the VB file-not-found error. The handler writes default contents of Online mode and
' product 1, closes the file, and calls this routine again so that the new file is parsed by the
' normal path. Any other error ends the routine without setting anything.
L0:
        If Err.Number = 53 Then
            On Error GoTo L0
            ModeFile = App.Path & "\SMT6Mode.c2k"
            FileOpen(2, ModeFile, OpenMode.Output)
            ModeText = ""
            ' The trailing spaces make sure the fixed-length Mid slices taken on the next read
            ' stay inside text.
            ModeText = "Mode: Online                    "
            PrintLine(2, ModeText)
            ModeText = "Product: 1                    "
            PrintLine(2, ModeText)
            FileClose(2)
            Load_Splash_Mode()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites SMT6Mode.c2k from the current Program_mode and Type_ID in the same two-line format
    ''' that Load_Splash_Mode parses.
    ''' </summary>
    Public Sub Save_Splash_Mode()
        ' Kill raises an error when the file does not exist, and there is no handler here, so the
        ' file must already be present. Load_Splash_Mode creates it when it runs.
        Kill(App.Path & "\SMT6Mode.c2k")
        Dim ModeText As String
        Dim ModeFile As String = App.Path & "\SMT6Mode.c2k"
        FileOpen(2, ModeFile, OpenMode.Output)
        ModeText = ""
        ' The padding keeps enough characters after the value for the 9- and 5-character slices
        ' that Load_Splash_Mode reads.
        ModeText = "Mode: " & Program_mode & "                    "
        PrintLine(2, ModeText)
        ModeText = "Product: " & Type_ID & "                    "
        PrintLine(2, ModeText)
        FileClose(2)
    End Sub

    'Replaces quotes with ] and commas with } before storing text
    Public Function CommaOUT(ByRef X As String) As Object
        ' X is passed ByRef, so the caller's own variable is trimmed as well.
        X = Trim(X)
        Dim Pos As Short
        Dim Work, LeftPart As String
        If X = "" Then
            ' Empty or all-blank input returns a single space rather than an empty string.
            Return " "
        Else
            Work = X
            ' Each pass splits at the first quote, rebuilds the string with "]" in its place, and
            ' searches again from the start. The loop ends because every pass removes one quote.
            ' For example, "O'Neil, J" becomes "O]Neil, J" here and then "O]Neil} J" after the
            ' comma loop.
            Pos = InStr(Work, "'")
            Do While Pos <> 0
                LeftPart = Left(Work, Pos - 1)
                Work = Right(Work, Len(Work) - Pos)
                Work = LeftPart & "]" & Work
                Pos = InStr(Work, "'")
            Loop
            Pos = InStr(Work, ",")
            Do While Pos <> 0
                LeftPart = Left(Work, Pos - 1)
                Work = Right(Work, Len(Work) - Pos)
                Work = LeftPart & "}" & Work
                Pos = InStr(Work, ",")
            Loop
            Return Work
        End If
    End Function

    'Restores quotes and commas in stored text
    Public Function CommaIN(ByRef X As String) As Object
        ' Reverses CommaOUT, and also trims the caller's variable through ByRef. Any "]" or "}" in
        ' the stored text, even one that was there before CommaOUT, comes back as a quote or a
        ' comma.
        X = Trim(X)
        Dim Pos As Short
        Dim Work, LeftPart As String
        If X = "" Then
            ' A stored single space trims to empty and so returns " " again, matching what
            ' CommaOUT gives for empty input.
            Return " "
        Else
            Work = X
            ' Same split-and-rebuild loop as CommaOUT, turning "O]Neil} J" into "O'Neil, J" across
            ' the two loops.
            Pos = InStr(Work, "]")
            Do While Pos <> 0
                LeftPart = Left(Work, Pos - 1)
                Work = Right(Work, Len(Work) - Pos)
                Work = LeftPart & "'" & Work
                Pos = InStr(Work, "]")
            Loop
            Pos = InStr(Work, "}")
            Do While Pos <> 0
                LeftPart = Left(Work, Pos - 1)
                Work = Right(Work, Len(Work) - Pos)
                Work = LeftPart & "," & Work
                Pos = InStr(Work, "}")
            Loop
            Return Work
        End If
    End Function



    'Passing Variables

    'Comm variables
    Public CommStatus As Short
    Public OldHostID, OldDestID As Short
    Public Ping, PingOK As Short

    Public COLen As Short 'Length of command
    Public COAdr1 As Short 'First address of frame packet
    '
    Public CODevice As Short 'Used to identify commports in the frame packet
    Public COOrg As Short 'Origin of command
    Public CODest As Short 'Destination of command
    Public COCmd As Short 'Command
    Public COAdr2 As Short 'Second address - Sometimes user during macro
    Public COData As Short 'Data bytes
    '
    Public PState As Short 'Current state in the send request
    Public PBusy As Short 'Busy com
    Public PTry As Short 'Number of tries tried before timeout
    Public PTimes As Short 'Number of times it was called in commNew
    Public SentReq As Short 'Initial value as 0 - if ANY send_req has been done then it is 1
    '
    Public Dual_Stat As Integer
    Public CheckDestId As Boolean
    Public CMD21SendMass As Boolean
    Public Config_ON As Boolean

    'Counters and variables for use in fuel updating
    Public Export_File As Boolean
    Public ExHeader As String
    Public error_message As String

    Public temp_x, Temp_Y, Contact_Status As Short

    Public Save_Surname As String
    Public Save_Name As String
    Public Save_Email As String

    'Modes of various objets used for displaying on screen needed to order corrrectly in lib display

    Public cntInj, cntTXT, cntIgn, cntLIM As Short
    Public CntFPrs2, CntFPrs8, CntFPrs4, CntFPresent As Short
    Public Modes(10) As String
    Public Modes_Desc(10) As String
    Public Type_3D As String
    Public PG_Min(3) As Short, PG_Max(3) As Short, PG_Value(3) As Single, PB_Cal(3) As Single
    Public old_128_pos, T128Index As Short
    Public TAMPIndex As Short
    Public old_AMP_pos, old_map_pos As Short
    Public TAFRIndex As Short
    Public old_TxtAmp_pos, Work_Screen As Short
    Public old_AFR_pos, old_TxtTemp_pos, old_Temp_pos, old_cross_POS As Short
    Public BI_Place(7) As Short, BI_Min(7) As Short, BI_Max(7) As Short, BI_Value(7) As Single, BI_Cal(7) As Single
    Public TX_Value(10) As Short, TX_Place(10) As Short
    Public PG_Pointer, PG_W, PG_H, plot_cnt, Bar_cnt, BI_Pointer As Short
    ''' <summary>
    ''' One Dim line can mix types: each As clause covers the names since the previous one, so
    ''' Comm_out and MB are String arrays and p, b0p, ee and p1 are Short.
    ''' </summary>
    Public Comm_out(35) As String, MB(50, 7) As String, p, b0p, ee, p1 As Short
    ''' <summary>
    ''' The five map tables have 257 elements each, and Save_File reads indices 0 to 255 as 16 by 16
    ''' grids. They are Object arrays, so an element can hold any value that VB6.Format can format.
    ''' </summary>
    Public b0(256) As Object, b1(256) As Object, b2(256) As Object, b3(256) As Object, b4(256) As Object
    ''' <summary>
    ''' All names up to dzero are Single, and cnt_lam is a Single array of 257 elements.
    ''' </summary>
    Public b0v, aslope, adslope, adzero, azero, dslope, tslope, dpos, tzero, tdis, dzero As Single, cnt_lam(256) As Single
    Public dl As Short
    Public Glb_var(68), Fuel2(131) As Short
    ''' <summary>
    ''' Holds "Online" or "Offline" as read by Load_Splash_Mode, and Save_Splash_Mode writes it
    ''' back.
    ''' </summary>
    Public Program_mode As String
    ''' <summary>
    ''' Set to "SMT6" by Load_Splash_Mode when the stored product number is 1, and printed in the
    ''' last line of Save_File's output.
    ''' </summary>
    Public Program_application As String

    ''' <summary>
    ''' Written as the product number by Save_Splash_Mode, so it is the value that Load_Splash_Mode
    ''' checks on the next run.
    ''' </summary>
    Public Type_ID As Short
    Public Comm_Type_ID As Short
    Public ComIndex As Short
    Public FileName_raw As String
    ''' <summary>
    ''' Dscr and Map_ID go into the Save_File header, and Dscr is padded to 64 characters there.
    ''' </summary>
    Public Dscr, Map_ID, Map_Model, Map_Type, Map_Make, Map_Year, Map_Owner, Map_File, Map_OwnerEmail As String
    Public dx(17, 9) As Object, dy(17, 9) As Object, DefaultIN, DataIn As Boolean



    Public unit_version, no_tune_PRS As Short


    Public comm_cnt, No_Tune As Short
    Public CommTimeCNT As Short
    Public DataLoaded As Short

    Public LoggCnt As Short, TimeCNT As Short, status As Short, TimeCNTDO As Short
    Public smt_type, smt_version As String
    Public Comm_bad_cnt, fuel_uploaded, send_receive As Short, auth As Short, Lambda_V As Short
    ''' <summary>
    ''' The As clauses split this line into groups: ai_type to ai_airt are Short, ai_oxy is Object,
    ''' slowTime to Ignition are Single, and Ign and Inject are Short.
    ''' </summary>
    Public ai_type, ai_engt, ai_amp, ai_thr, ai_bat, ai_airt As Short, ai_oxy As Object, slowTime, TimeOLDSlow, TimeOLD, Ign_mod, Ignition As Single, Ign, Inject As Short
    Public dist_new_m, dist_new_l, dist_new_h As Short
    Public fuel_l, map_pos As Short
    Public Fuel_mod As Single
    Public D3RpmLBL(16), D3AnaLBL(8) As Object
    Public TitleText_ID As String
    ''' <summary>
    ''' grid and battery_smooth are both Object arrays, because the single As clause covers both
    ''' names.
    ''' </summary>
    Public grid(16, 8), battery_smooth(5) As Object
    Public ai_Out, ai_In, oxyIn, ai_Defl As Single

    'Unit status variables
    Public status0, engt_pos, amp_pos, rpm_pos, stat_flag, fairt_comp, status1, fengt_comp, store, bat_comp, oxy_comp, status2 As Short
    Public fuel As Single

    'Unit address variables
    Public a_buff, a_speed_Max, a_Global, a_mapidA, a_mapidB, a_speed_div, a_ana_zero, a_rpm_ulim, a_ana_ulim, a_dwell As Short
    Public a_ana_llim, a_engt_lim, a_cyl, a_defl_lim, a_amp_lim, a_opmode, a_teeth_rev As Short
    Public a_teeth_fire As Object
    Public a_dflstep, a_sysdef, a_advlim, a_retlim, a_sysdefx, a_tempstep, a_alp, a_thp, a_tlp, a_ampstep, a_cal As Short
    Public a_tlv, a_thv, a_alv, a_Max_rpmh, a_alvf, a_ahv, a_ahp, a_ahvf, a_rpm_llim, a_Max_rpml, a_spare As Short
    Public a_Max_amp, a_max_engt, a_rpmstep, a_ignmap, a_anamap, a_iamp, a_injmap, a_famp, a_fengt, a_notune As Short
    Public a_tdates, a_compid, a_dscr, a_wiring As Short

    Public TitleText, TitleProduct As String
    Public C_Dist As Single
    Public size_w, dev_left, dev_up, size_h, fuel_hight As Short
    Public Key_Pushed As Short

    Public DestID As Short, HostID As Short
    Public CommConnection As Short
    Public CommCounter, CommDO, CommRTH As Short
    Public best_y, frame_y, frame_x, best_x As Short
    Public pointer_on As Short, e_colg, s_colb, s_colr, s_colg, e_colr, e_colb, rpmimage, max_height As Short
    Public mult As Double, comm_stop As Short, FPeven, CommFlag As Short 'comm_stop stops comms sending when it is high
    Public cntRH, cntPA, cntEr, cntDRH, cntDPA As Integer
    Public SelMap_List, SelLib_list, SelWhich As Short

    Public new_rpm, rpm, Deflect, Max_Def, Min_Def, new_Deflect, option_apply As Short
    Public Max_RpmV As Integer
    Public Min_RpmV As Single
    'Used in Splash Analog Calibration
    Public ul(8) As Single 'Unit live values lul(8)
    Public Cursor_POS, uploaded As Short
    Public num_modes, battery_point, Old_Column, Sel_Column, NoScale, Lib_OK As Short
    Public test_date, eep_comp_id, uni_lib, wiring As String
    Public lib_Name, chk_file As String
    Public branding As Short
    Public Dist As Single
    Public MapList(150, 3) As String
    Public blk As Short
    '
    Public UpDated As Short

End Module
