' What the tests share: one thread with a message loop on which every window of the program lives,
' the program started behind its key check the way frmSplash starts it, a simulated unit on a
' socat pair, and an answerer for the program's message boxes and input boxes.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Every test class belongs to this collection, whose end stops the unit and socat.</summary>
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

Public Class ProgramFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopAll()
    End Sub
End Class

Friend Module Harness

    Public Work As String
    Public UnitFile As String
    Public ReadOnly UnitLog As New List(Of String)
    Private UiThread As Thread
    Private ReadOnly Jobs As New Concurrent.BlockingCollection(Of Action)
    Private Socat, UnitProcess As Process
    Private Started As Boolean

    ' ---------------- the UI thread ----------------

    ''' <summary>Runs the work on the program's thread and waits for it; its failure is the test's.</summary>
    Public Sub OnUi(ByVal Job As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(AddressOf UiLoop)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim()
        Jobs.Add(Sub()
                     Try
                         If Not Started Then StartProgram()
                         Job()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         ' The program's SaveZAFM (run by the main window's settings) writes the
                         ' key file into the test folder; no test leaves one behind.
                         If Work IsNot Nothing Then File.Delete(Path.Combine(Work, "Zafm.scd"))
                         Done.Set()
                     End Try
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Private Stopping As Boolean

    Private Sub UiLoop()
        Do Until Stopping
            Dim Job As Action = Nothing
            If Jobs.TryTake(Job, 10) Then Job() Else Application.DoEvents()
        Loop
    End Sub

    ''' <summary>Lets the program run until the condition holds; fails after the given seconds.</summary>
    Public Sub WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Double = 15, Optional ByVal What As String = "the condition")
        Dim Deadline As DateTime = Now.AddSeconds(Seconds)
        Do Until Condition()
            If Now > Deadline Then Throw New TimeoutException("Waited " & Seconds & " s for " & What)
            Application.DoEvents()
            Thread.Sleep(2)
        Loop
    End Sub

    Public Sub Pause(ByVal Seconds As Double)
        Dim Deadline As DateTime = Now.AddSeconds(Seconds)
        Do While Now < Deadline
            Application.DoEvents()
            Thread.Sleep(2)
        Loop
    End Sub

    ' ---------------- the program ----------------

    ' What frmSplash does before and after its key check, then the main window.
    Private Sub StartProgram()
        Started = True
        Set_App()
        Work = Path.Combine(Path.GetTempPath(), "cal2k-tests-" & Process.GetCurrentProcess().Id)
        If Directory.Exists(Work) Then Directory.Delete(Work, True)
        Directory.CreateDirectory(Work)
        ' A file dialog whose folder is missing opens at the desktop, which Mono's dialog needs to exist.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        For Each Name As String In {"cal2k_Lang.c2k", "CP-RHDisplay.c2k", "CAL2K.sql"}
            File.Copy(Path.Combine(App.Path, Name), Path.Combine(Work, Name))
        Next
        App.Path = Work
        ' The browser stand-in goes where Process.Start finds it: the working folder.
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(Harness).Assembly.Location), "Iexplore.exe"), Path.Combine(Work, "Iexplore.exe"))
        Directory.SetCurrentDirectory(Work)
        StartUnit()
        Set_Defaults()
        CFG.Comp_ID = "Example Instruments Ltd"
        CFG.Product_Name = "CAL2K"
        CFG.Version = "3.0"
        CFG.Port = 1
        CFG.Display = 1
        CFG.DecPeriod = True
        If C_Dist = 0 Then C_Dist = 4687500
        Load_Lang()
        Dialogs.Start()
        frmMain.DefInstance.Visible = True
        WaitFor(Function() StatCal(1).Visible, 30, "the first scan")
    End Sub

    ' socat joins the program's COM1 to the simulated unit 1, whose memory is UnitFile.
    Private Sub StartUnit()
        UnitFile = Path.Combine(Work, "unit1.txt")
        File.WriteAllText(UnitFile, "")
        Dim Pc As String = Path.Combine(Work, "cal2k-pc"), UnitEnd As String = Path.Combine(Work, "cal2k-unit")
        Socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Pc & " pty,raw,echo=0,link=" & UnitEnd) With {.UseShellExecute = False})
        Dim Deadline As DateTime = Now.AddSeconds(10)
        Do Until File.Exists(Pc) AndAlso File.Exists(UnitEnd)
            If Now > Deadline Then Throw New Exception("socat made no pty pair")
            Thread.Sleep(50)
        Loop
        Environment.SetEnvironmentVariable("COM1", Pc)
        Dim Exe As String = Path.Combine(Path.GetDirectoryName(GetType(Harness).Assembly.Location), "Cal2kUnit.exe")
        UnitProcess = Process.Start(New ProcessStartInfo("mono", """" & Exe & """ " & UnitEnd & " 1 " & UnitFile) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler UnitProcess.OutputDataReceived, Sub(s, e)
                                                        If e.Data IsNot Nothing Then SyncLock UnitLog : UnitLog.Add(e.Data) : End SyncLock
                                                    End Sub
        UnitProcess.BeginOutputReadLine()
        WaitFor(Function() UnitSaid("ready"), 20, "the unit")
    End Sub

    Public Function UnitSaid(ByVal Text As String) As Boolean
        SyncLock UnitLog
            Return UnitLog.Any(Function(Line) Line.Contains(Text))
        End SyncLock
    End Function

    Public Sub ClearUnitLog()
        SyncLock UnitLog
            UnitLog.Clear()
        End SyncLock
    End Sub

    Public Sub StopAll()
        Stopping = True
        If UiThread IsNot Nothing Then UiThread.Join(5000)
        For Each p As Process In {UnitProcess, Socat}
            Try
                If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill()
            Catch
            End Try
        Next
        Try
            Directory.Delete(Work, True)
        Catch
        End Try
    End Sub

    ' ---------------- the main window's jobs ----------------

    Public ReadOnly Property Main As frmMain
        Get
            Return frmMain.DefInstance
        End Get
    End Property

    ''' <summary>Scans the units again from the status page and waits for the panels.</summary>
    Public Sub Scan()
        Main.btnStatus.PerformClick()
        Idle()
        Pause(0.3)
    End Sub

    Public Sub WriteUnit(ByVal ParamArray Lines() As String)
        File.WriteAllLines(UnitFile, Lines)
    End Sub

    ''' <summary>Rows of the program's database, read straight from its file.</summary>
    Public Function Query(ByVal Sql As String) As DataTable
        Using Connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Work, "CAL2K.mdb"))
            Connection.Open()
            Dim Table As New DataTable
            Using Adapter As New Mono.Data.Sqlite.SqliteDataAdapter(Sql, Connection)
                Adapter.Fill(Table)
            End Using
            Return Table
        End Using
    End Function

    ''' <summary>Waits until no exchange with the unit is under way.</summary>
    Public Sub Idle()
        WaitFor(Function() PState = 0 AndAlso PBusy = 0 AndAlso Not frmMain.DefInstance.Comm_Wait_RX.Enabled, 30, "the line to be quiet")
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

End Module

''' <summary>
''' Answers the program's message boxes and input boxes as they open, keeping what they said.
''' </summary>
Friend Module Dialogs

    Public ReadOnly Seen As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Public Wait As Double
    Public InputText As String = ""
    Public FileName As String = ""
    Public Printed As Drawing.Printing.PrintDocument
    Private ReadOnly Answered As New Dictionary(Of Form, Date)
    Private ReadOnly Clicked As New HashSet(Of Form)
    Private WithEvents Ticker As System.Windows.Forms.Timer

    Public Sub Start()
        Ticker = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
    End Sub

    Public Sub Clear()
        Seen.Clear()
        Answer = DialogResult.OK
        InputText = ""
        FileName = ""
        Wait = 0
        Printed = Nothing
    End Sub

    Public Function Said(ByVal Text As String) As Boolean
        Return Seen.Any(Function(s) s.Contains(Text))
    End Function

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not Box.Modal OrElse Not Box.Visible Then Continue For
            If Box.GetType().Name = "MessageBoxForm" Then
                If Not Answered.ContainsKey(Box) Then Answered(Box) = Now
                If (Now - Answered(Box)).TotalSeconds < Wait Then Continue For
                Dim Message As String = CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box))
                Seen.Add(Box.Text & ": " & Message)
                Box.DialogResult = Answer
            ElseIf Box.GetType().Name = "DialogForm" Then
                Dim Owner As Object = Box.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)
                If Not Answered.ContainsKey(Box) Then Seen.Add(Box.Text)
                If TypeOf Owner Is FileDialog Then
                    ' Given time to settle, then typed into the file name box and confirmed, as a
                    ' user does; the click runs after this tick, so that a message box it opens is
                    ' answered in turn. Still open long after the click, the name was refused.
                    If Not Answered.ContainsKey(Box) Then Answered(Box) = Now
                    Dim Age As Double = (Now - Answered(Box)).TotalSeconds
                    If Age > 4 Then Box.DialogResult = DialogResult.Cancel
                    If Age < 0.5 OrElse Clicked.Contains(Box) Then Continue For
                    Clicked.Add(Box)
                    GetType(FileDialog).GetField("fileNameComboBox", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Owner).Text = FileName
                    Dim Confirm As Button = CType(GetType(FileDialog).GetField("openSaveButton", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Owner), Button)
                    Box.BeginInvoke(New Action(AddressOf Confirm.PerformClick))
                ElseIf TypeOf Owner Is PrintDialog Then
                    ' There is no printer here: the pages go to a preview instead.
                    Printed = CType(Owner, PrintDialog).Document
                    Printed.PrintController = New Drawing.Printing.PreviewPrintController()
                    Box.DialogResult = Answer
                ElseIf TypeOf Owner Is FolderBrowserDialog Then
                    CType(Owner, FolderBrowserDialog).SelectedPath = FileName
                    Box.DialogResult = Answer
                End If
            ElseIf Box.GetType() Is GetType(Form) AndAlso Box.Controls.OfType(Of TextBox)().Any() Then
                Seen.Add(Box.Text & ": " & String.Join(" ", Box.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                Box.Controls.OfType(Of TextBox)().First().Text = InputText
                Box.DialogResult = Answer
            End If
        Next
    End Sub

End Module

Friend Module Clicks

    ''' <summary>Raises an event of a control or timer through its protected On... method, as the user or the clock does.</summary>
    Public Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    ''' <summary>A key typed into a control.</summary>
    Public Sub PressKey(ByVal Target As Control, ByVal Key As Char)
        Raise(Target, "OnKeyPress", New KeyPressEventArgs(Key))
    End Sub

    ''' <summary>Raises a timer's Tick now instead of waiting for its interval.</summary>
    Public Sub Tick(ByVal Timer As System.Windows.Forms.Timer)
        Raise(Timer, "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>A link label has no PerformClick: this raises its LinkClicked as a click does.</summary>
    Public Sub ClickLink(ByVal Link As LinkLabel)
        Raise(Link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0)))
    End Sub

End Module
