' The simulated CAL2K unit: a stand-in for the calorimeter that the management program talks to
' over its serial port, for use where no unit is attached.
'
'   mono Cal2kUnit.exe DEVICE UNIT RESULTS-FILE
'
' DEVICE is the unit's end of the line (for example one end of a socat pty pair), UNIT its number
' 1 to 7. It answers the program's ping and commands as the unit does, pacing its bytes like a
' 9600-baud line. RESULTS-FILE is the unit's memory, a text file of one entry a line, read again
' for every request:
'   RESULT    2025-03-14 09:05 vessel=2 status=1 result=10000 mass=1.0523 sid=COAL1234 gid=GID00001 user=3 cal=1
'   PARAMETER 2025-03-14 10:00 version=23 setup=1 calid=2 calvalue=10000 user=3
'   ERROR     2025-03-14 11:00 status=200 code=7
'   HEAP      sid=COAL0001 mass=1.0012 status=new
'   VESSEL    serial=VS000123 status=1 firings=300 number=3 customer=LAB
' Fields left out are 0 (text: blank). badsum=N on a RESULT or PARAMETER line sends that record
' with a wrong checksum the first N times it is asked for. Clearing the memory (CMD22) removes
' the RESULT, PARAMETER and ERROR lines; deleting a heap entry (CMD3) removes its HEAP line.
' Without a VESSEL line no vessel answers. Setup, calibration slots, clock and the operation
' screen's values are held while it runs. After CMD23 start it streams CMD99 temperature frames
' of a warming curve, every half second while the line is quiet, until CMD23 stop. Each command
' it takes is written to standard output, one line each.
Module Cal2kUnit

    Private Port As FileStream
    Private ReadOnly Incoming As New Concurrent.BlockingCollection(Of Integer)
    Private Unit As Integer
    Private ResultsFile As String
    Private ReadOnly Setup(1)() As Byte
    Private ReadOnly Slots(9)() As Byte
    Private ReadOnly BadSent As New Dictionary(Of String, Integer)
    Private ClockOffset As TimeSpan
    Private Mass As Double
    Private SampleID(5) As Byte
    Private GroupID(7) As Byte
    Private Lid As Integer = 1
    Private CalRun As Integer
    Private Streaming As Boolean
    Private StreamStep As Integer
    Private LastFrame, LastRx As DateTime

    Private Const Version As Integer = 23
    Private Const FireStep As Integer = 6
    Private Const EndStep As Integer = 18
    Private ReadOnly Invariant As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    Sub Main(ByVal args() As String)
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: mono Cal2kUnit.exe DEVICE UNIT RESULTS-FILE")
            Environment.Exit(2)
        End If
        Unit = CInt(args(1))
        ResultsFile = args(2)
        Setup(0) = DefaultSetup()
        Setup(1) = DefaultSetup()
        For i As Integer = 0 To 9
            Slots(i) = New Byte(223) {}
            Slots(i)(0) = 15
        Next
        For i As Integer = 0 To 7
            GroupID(i) = 32
            If i < 4 Then SampleID(i) = 32
        Next
        ' Two streams: one stream's buffer is not shared safely between the reader and the writer.
        Port = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim Line As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Dim Reader As New Threading.Thread(Sub()
                                               Dim b As Integer = Line.ReadByte()
                                               Do While b >= 0
                                                   Incoming.Add(b)
                                                   b = Line.ReadByte()
                                               Loop
                                               Incoming.CompleteAdding()
                                           End Sub)
        Reader.IsBackground = True
        Reader.Start()
        Log("unit " & Unit & " ready on " & args(0))
        Do
            Dim b As Integer
            If Not Incoming.TryTake(b, 50) Then
                If Incoming.IsCompleted Then Exit Do
                Idle()
                Continue Do
            End If
            LastRx = Now
            If b = &H78 Then
                Send({CByte(&H87 Or (Unit << 4))})
            ElseIf b > &H80 Then
                Frame(CByte(b))
            End If
        Loop
    End Sub

    Private Sub Log(ByVal Text As String)
        Console.WriteLine(Text)
        Console.Out.Flush()
    End Sub

    ' ---------------- the line ----------------

    ' A frame's bytes, each within half a second of the one before.
    Private Function ReadBytes(ByVal Buffer() As Byte, ByVal Offset As Integer, ByVal Count As Integer) As Boolean
        For i As Integer = Offset To Offset + Count - 1
            Dim b As Integer
            If Not Incoming.TryTake(b, 500) Then Return False
            Buffer(i) = CByte(b)
        Next
        Return True
    End Function

    ' The first two bytes go alone, so that no frame arrives in one read; the rest follow at
    ' about the pace of 9600 baud.
    Private Sub Send(ByVal Bytes() As Byte)
        Port.Write(Bytes, 0, Math.Min(2, Bytes.Length))
        Port.Flush()
        If Bytes.Length = 1 Then Return
        Threading.Thread.Sleep(20)
        For i As Integer = 2 To Bytes.Length - 1 Step 8
            Port.Write(Bytes, i, Math.Min(8, Bytes.Length - i))
            Port.Flush()
            Threading.Thread.Sleep(8)
        Next
    End Sub

    Private Sub Reply(ByVal Org As Byte, ByVal Cmd As Integer, ByVal Adr1 As Integer, ByVal Adr2 As Integer, ByVal Data() As Byte)
        Dim Bytes As New List(Of Byte) From {CByte(&HB0 + Unit), Org, CByte(Cmd), CByte(Adr1), CByte(Adr2), CByte(Data.Length - 1)}
        Bytes.AddRange(Data)
        Bytes.Add(13)
        Send(Bytes.ToArray())
    End Sub

    ' A frame: origin, destination, command, two address bytes, length (data bytes - 1), data, CR.
    Private Sub Frame(ByVal First As Byte)
        Dim Head(5) As Byte
        Head(0) = First
        If Not ReadBytes(Head, 1, 5) Then Return
        Dim Data(Head(5)) As Byte
        Dim CR(0) As Byte
        If Not ReadBytes(Data, 0, Data.Length) OrElse Not ReadBytes(CR, 0, 1) OrElse CR(0) <> 13 Then Return
        LastRx = Now
        Dim Org As Byte = Head(0), Dest As Integer = Head(1), Cmd As Integer = Head(2), Adr1 As Integer = Head(3), Adr2 As Integer = Head(4)
        Dim ToUnit As Boolean = Dest = &HB0 + Unit
        Dim ToAll As Boolean = ToUnit OrElse Dest = &HB0
        Dim ToVessel As Boolean = Dest = &HA0 + Unit AndAlso Vessel() IsNot Nothing
        Select Case Cmd
            Case 14
                If ToUnit Then Reply(Org, 14, Adr1, Adr2, StatusData())
            Case 13
                If ToUnit Then
                    Dim Records As List(Of String) = Lines(AddressOf IsRecord)
                    Dim Index As Integer = Adr1 * 256 + Adr2
                    If Index < Records.Count Then
                        Log("CMD13 record " & Index)
                        Reply(Org, 13, Adr1, Adr2, RecordData(Records(Index)))
                    End If
                End If
            Case 22
                If ToUnit Then
                    Keep(Function(Line) Not IsRecord(Line))
                    Log("CMD22 memory cleared")
                End If
            Case 1
                If ToAll Then
                    Dim Clock As New DateTime(2016 + Data(2), Data(1), Data(0), Data(3), Data(4), Data(5))
                    ClockOffset = Clock - Now
                    Log("CMD1 clock " & Clock.ToString("yyyy-MM-dd HH:mm:ss"))
                End If
            Case 8
                If ToUnit Then
                    Streaming = False
                    StreamStep = 0
                    Log("CMD8 reset")
                End If
            Case 10
                If ToUnit Then
                    Array.Copy(Data, Setup(If(Adr2 = 128, 1, 0)), 128)
                    Log("CMD10 setup stored" & If(Adr2 = 128, " as default", ""))
                End If
            Case 17
                If ToUnit Then Reply(Org, 17, Adr1, Adr2, Setup(0))
            Case 19
                If ToUnit Then Reply(Org, 19, Adr1, Adr2, HeapData(Adr2, (Data(0) - 7) \ 11))
            Case 3
                If ToAll Then
                    Dim Key As String = Heap_Key(Text(Data, 1, 4), Data(5) * 256 + Data(6))
                    Keep(Function(Line) Not (Kind(Line) = "HEAP" AndAlso Heap_Key(Line) = Key))
                    Log("CMD3 heap " & Key & " deleted")
                End If
            Case 29
                If ToVessel Then Reply(Org, 29, Adr1, Adr2, VesselData(Vessel()))
            Case 30
                If ToVessel Then
                    Dim Slot As New List(Of Byte)(Slots(Adr1 - 1))
                    Slot.AddRange(New Byte(7) {})
                    Reply(Org, 30, Adr1, Adr2, Slot.ToArray())
                End If
            Case 24
                If ToVessel Then
                    Array.Copy(Data, Slots(Adr1 - 1), 224)
                    Log("CMD24 slot " & Adr1 & " stored")
                End If
            Case 23
                If ToUnit Then
                    Streaming = Data(0) = 1
                    StreamStep = 0
                    Log("CMD23 " & If(Streaming, "start", "stop"))
                End If
            Case 21
                If ToUnit Then Operation(Org, Adr2, Data)
        End Select
    End Sub

    ' ---------------- the memory file ----------------

    Private Function AllLines() As List(Of String)
        If Not File.Exists(ResultsFile) Then Return New List(Of String)
        Return File.ReadAllLines(ResultsFile).ToList()
    End Function

    Private Function Lines(ByVal Wanted As Func(Of String, Boolean)) As List(Of String)
        Return AllLines().Where(Wanted).ToList()
    End Function

    Private Sub Keep(ByVal Wanted As Func(Of String, Boolean))
        File.WriteAllLines(ResultsFile, AllLines().Where(Wanted).ToArray())
    End Sub

    Private Function Words(ByVal Line As String) As String()
        Return Line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Function Kind(ByVal Line As String) As String
        Dim w() As String = Words(Line)
        Return If(w.Length = 0, "", w(0).ToUpperInvariant())
    End Function

    Private Function IsRecord(ByVal Line As String) As Boolean
        Return Kind(Line) = "RESULT" OrElse Kind(Line) = "PARAMETER" OrElse Kind(Line) = "ERROR"
    End Function

    Private Function Fields(ByVal Line As String) As Dictionary(Of String, String)
        Dim f As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each w As String In Words(Line).Skip(1)
            Dim i As Integer = w.IndexOf("="c)
            If i > 0 Then f(w.Substring(0, i)) = w.Substring(i + 1)
        Next
        Return f
    End Function

    Private Function Number(ByVal f As Dictionary(Of String, String), ByVal Name As String, Optional ByVal Preset As Double = 0) As Double
        Return If(f.ContainsKey(Name), Double.Parse(f(Name), Invariant), Preset)
    End Function

    Private Function Vessel() As Dictionary(Of String, String)
        Dim v As String = AllLines().FirstOrDefault(Function(Line) Kind(Line) = "VESSEL")
        Return If(v Is Nothing, Nothing, Fields(v))
    End Function

    ' ---------------- bytes ----------------

    ' The unit's 4-byte float: exponent + 127, then sign and the 23-bit fraction of 1.f.
    Private Sub PutFloat(ByVal d() As Byte, ByVal At As Integer, ByVal x As Double)
        If x = 0 Then Return
        Dim e As Integer = CInt(Math.Floor(Math.Log(Math.Abs(x), 2)))
        Dim m As Double = Math.Abs(x) / 2 ^ e
        If m >= 2 Then
            m /= 2
            e += 1
        ElseIf m < 1 Then
            m *= 2
            e -= 1
        End If
        Dim f As Integer = CInt(Fix((m - 1) * 8388608))
        d(At) = CByte(e + 127)
        d(At + 1) = CByte(If(x < 0, 128, 0) Or (f >> 16))
        d(At + 2) = CByte((f >> 8) And 255)
        d(At + 3) = CByte(f And 255)
    End Sub

    Private Function GetFloat(ByVal d() As Byte, ByVal At As Integer) As Double
        If d(At) = 0 AndAlso d(At + 1) = 0 Then Return 0
        Dim v As Double = (1 + ((d(At + 1) And 127) * 65536 + d(At + 2) * 256 + d(At + 3)) / 8388608) * 2 ^ (d(At) - 127)
        Return If(d(At + 1) > 127, -v, v)
    End Function

    Private Sub PutText(ByVal d() As Byte, ByVal At As Integer, ByVal Value As String, ByVal Length As Integer)
        Value = Value.PadRight(Length)
        For i As Integer = 0 To Length - 1
            d(At + i) = CByte(AscW(Value(i)) And 255)
        Next
    End Sub

    Private Function Text(ByVal d() As Byte, ByVal At As Integer, ByVal Length As Integer) As String
        Return New String(d.Skip(At).Take(Length).Select(Function(b) ChrW(b)).ToArray())
    End Function

    ' A sample ID is 4 characters and a number, sent as the characters and two bytes.
    Private Sub PutSampleID(ByVal d() As Byte, ByVal At As Integer, ByVal SID As String)
        SID = SID.PadRight(4)
        PutText(d, At, SID.Substring(0, 4), 4)
        Dim Num As Integer = CInt(Val(SID.Substring(4)))
        d(At + 4) = CByte((Num >> 8) And 127)
        d(At + 5) = CByte(Num And 255)
    End Sub

    Private Function YearCode(ByVal Year As Integer) As Integer
        Return If(Year = 2015, 15, Year - 2016)
    End Function

    ' ---------------- replies ----------------

    Private Function Phase() As Integer
        If StreamStep = 0 Then Return 1
        If StreamStep < FireStep Then Return 2
        If StreamStep = FireStep Then Return 4
        If StreamStep < EndStep Then Return 8
        Return 16
    End Function

    Private Function Status() As Integer
        Return Phase() Or If((Lid And 1) = 1, 64, 0)
    End Function

    Private Function StatusData() As Byte()
        Dim d(17) As Byte
        Dim Count As Integer = Lines(AddressOf IsRecord).Count
        d(6) = CByte(Count >> 8)
        d(7) = CByte(Count And 255)
        d(8) = Version
        d(9) = CByte(Status())
        Return d
    End Function

    Private Function RecordData(ByVal Line As String) As Byte()
        Dim d(63) As Byte
        Dim w() As String = Words(Line)
        Dim f As Dictionary(Of String, String) = Fields(Line)
        Dim Stamp As DateTime = DateTime.ParseExact(w(1) & " " & w(2), "yyyy-MM-dd HH:mm", Invariant)
        d(0) = CByte(Stamp.Day)
        d(1) = CByte(Stamp.Month * 16 + YearCode(Stamp.Year))
        d(2) = CByte(Stamp.Hour)
        d(3) = CByte(Stamp.Minute)
        Select Case Kind(Line)
            Case "RESULT"
                d(4) = CByte(Number(f, "vessel"))
                d(5) = CByte(Number(f, "status", 1))
                PutFloat(d, 6, Number(f, "corr1"))
                PutFloat(d, 10, Number(f, "corr2"))
                PutFloat(d, 14, Number(f, "rise"))
                PutSampleID(d, 18, If(f.ContainsKey("sid"), f("sid"), ""))
                PutFloat(d, 24, Number(f, "result"))
                PutFloat(d, 28, Number(f, "mass"))
                PutText(d, 32, If(f.ContainsKey("gid"), f("gid"), ""), 8)
                PutFloat(d, 40, Number(f, "drift"))
                PutFloat(d, 44, Number(f, "fire"))
                d(48) = CByte(Fix(Number(f, "ambient")))
                d(49) = CByte(Fix((Number(f, "ambient") - d(48)) * 256))
                PutFloat(d, 50, Number(f, "deviation"))
                d(54) = CByte(Number(f, "itime") * 10)
                d(55) = CByte(Number(f, "ftime") * 10)
                PutFloat(d, 56, Number(f, "calfactor"))
                d(60) = CByte(Number(f, "user"))
                d(61) = CByte(Number(f, "cal"))
            Case "PARAMETER"
                d(4) = CByte(Number(f, "version"))
                d(5) = 128
                d(6) = CByte(Number(f, "setup"))
                d(7) = CByte(Number(f, "calid"))
                PutFloat(d, 8, Number(f, "calvalue"))
                PutFloat(d, 12, Number(f, "caldiv"))
                PutFloat(d, 16, Number(f, "drift"))
                d(20) = CByte(Number(f, "itime") * 10)
                PutFloat(d, 21, Number(f, "fdrift"))
                PutFloat(d, 25, Number(f, "fcal"))
                d(29) = CByte(Number(f, "ftime") * 10)
                PutFloat(d, 30, Number(f, "corr1"))
                PutFloat(d, 34, Number(f, "corr2"))
                PutFloat(d, 38, Number(f, "spike"))
                PutFloat(d, 42, Number(f, "spikemass"))
                d(46) = CByte(Number(f, "user"))
                d(47) = CByte(Number(f, "volt") * 6)
                PutFloat(d, 48, Number(f, "highmass"))
                PutFloat(d, 52, Number(f, "lowmass"))
            Case "ERROR"
                d(5) = CByte(Number(f, "status", 200))
                d(6) = CByte(Number(f, "code"))
                Return d
        End Select
        Dim Sum As Integer = d.Take(62).Sum(Function(b) CInt(b))
        Dim Sent As Integer = 0
        BadSent.TryGetValue(Line, Sent)
        If Sent < Number(f, "badsum") Then
            BadSent(Line) = Sent + 1
            Sum += 1
        End If
        d(62) = CByte(Sum >> 8)
        d(63) = CByte(Sum And 255)
        Return d
    End Function

    Private Function DefaultSetup() As Byte()
        Dim d(127) As Byte
        d(1) = CByte(Unit)
        PutText(d, 42, "", 4)
        PutText(d, 64, "", 8)
        PutText(d, 98, "", 28)
        d(127) = 253
        Return d
    End Function

    Private Function Heap_Key(ByVal Prefix As String, ByVal Num As Integer) As String
        Return Prefix & CStr(Num And 32767)
    End Function

    Private Function Heap_Key(ByVal Line As String) As String
        Dim d(5) As Byte
        Dim f As Dictionary(Of String, String) = Fields(Line)
        PutSampleID(d, 0, If(f.ContainsKey("sid"), f("sid"), ""))
        Return Heap_Key(Text(d, 0, 4), d(4) * 256 + d(5))
    End Function

    ' The group ID of the setup, then Count heap slots of 11 bytes from slot First.
    Private Function HeapData(ByVal First As Integer, ByVal Count As Integer) As Byte()
        Dim Heap As List(Of String) = Lines(Function(Line) Kind(Line) = "HEAP")
        Dim d(7 + Count * 11) As Byte
        Array.Copy(Setup(0), 64, d, 0, 8)
        For i As Integer = 0 To Count - 1
            If First + i >= Heap.Count Then Exit For
            Dim f As Dictionary(Of String, String) = Fields(Heap(First + i))
            Dim At As Integer = 8 + i * 11
            d(At) = CByte(If(f.ContainsKey("status") AndAlso f("status").ToLowerInvariant() = "inuse", 171, 170))
            PutSampleID(d, At + 1, If(f.ContainsKey("sid"), f("sid"), ""))
            PutFloat(d, At + 7, Number(f, "mass"))
        Next
        Return d
    End Function

    Private Function VesselData(ByVal f As Dictionary(Of String, String)) As Byte()
        Dim d(95) As Byte
        Dim Get_Text As Func(Of String, String) = Function(Name) If(f.ContainsKey(Name), f(Name), "")
        PutText(d, 0, Get_Text("serial"), 8)
        d(8) = CByte(Number(f, "status"))
        d(9) = CByte(CInt(Number(f, "firings")) >> 8)
        d(10) = CByte(CInt(Number(f, "firings")) And 255)
        PutText(d, 11, Get_Text("manufacturing"), 16)
        PutText(d, 27, Get_Text("recon1"), 16)
        PutText(d, 43, Get_Text("recon2"), 16)
        PutText(d, 59, Get_Text("customer"), 32)
        d(91) = CByte(Number(f, "number"))
        PutFloat(d, 92, Number(f, "value"))
        Return d
    End Function

    ' ---------------- temperatures and the operation screen ----------------

    ' A level start with a slow drift, the firing, then a rise of 2.5 degrees that levels off.
    Private Function Temperature() As Double
        If StreamStep <= FireStep Then Return Temperature_At_Fire()
        Return Temperature_At_Fire() + 2.5 * (1 - Math.Exp(-(Math.Min(StreamStep, EndStep) - FireStep) / 3))
    End Function

    ' The drifting level, which stays where it was at the firing.
    Private Function Temperature_At_Fire() As Double
        Return 22.0 + 0.002 * Math.Min(StreamStep, FireStep)
    End Function

    Private Sub Idle()
        If Not Streaming OrElse (Now - LastRx).TotalMilliseconds < 150 OrElse (Now - LastFrame).TotalMilliseconds < 500 Then Return
        StreamStep += 1
        LastFrame = Now
        Dim T As Double = Temperature()
        Dim Values As New List(Of String)
        For i As Integer = 0 To 8
            Values.Add(If(i = 0, T, T + (i - 4.5) * 0.001).ToString("0.00000", Invariant).PadLeft(8))
        Next
        Values.Add(((T - Temperature_At_Fire()) * 4000).ToString("0.00", Invariant).PadLeft(8))
        Values.Add(CStr(Status()).PadLeft(3))
        Dim v As Dictionary(Of String, String) = Vessel()
        Values.Add(CStr(If(v Is Nothing, 0, CInt(Number(v, "number")))).PadLeft(3))
        Values.Add("1".PadLeft(9))
        Values.Add("21.50".PadLeft(6))
        Dim d(113) As Byte
        PutText(d, 0, String.Join(" ", Values), 114)
        Reply(0, 99, 0, 0, d)
    End Sub

    ' CMD21 with address 0 is the poll; addresses 1 to 5 carry the operator's mass, sample ID,
    ' group ID, lid and calibration run. A field frame too short for its field is ignored.
    Private Sub Operation(ByVal Org As Byte, ByVal Field As Integer, ByVal Data() As Byte)
        If Data.Length < {1, 4, 6, 8, 1, 1}(Math.Min(Field, 5)) Then
            Log("CMD21 field " & Field & " too short, ignored")
            Return
        End If
        Select Case Field
            Case 0
                Dim d(54) As Byte
                Dim SIDSet As Boolean = SampleID.Any(Function(b) b <> 0 AndAlso b <> 32)
                Dim Clock As DateTime = Now + ClockOffset
                d(0) = CByte(Status())
                d(1) = CByte(If(Mass = 0, 1, 0) Or If(SIDSet, 0, 2) Or If(CalRun = 1, 128, 0))
                d(2) = CByte(If(Mass > 0, 128, 0))
                d(3) = CByte(If((Lid And 1) = 1, 2, 0) Or If((Lid And 2) = 2, 4, 0))
                PutFloat(d, 4, Mass)
                Array.Copy(SampleID, 0, d, 8, 6)
                Array.Copy(GroupID, 0, d, 14, 8)
                PutFloat(d, 22, Temperature())
                d(26) = 1
                d(27) = CByte(Clock.Day)
                d(28) = CByte(Clock.Month)
                d(29) = CByte(YearCode(Clock.Year))
                d(30) = CByte(Clock.Hour)
                d(31) = CByte(Clock.Minute)
                PutFloat(d, 32, 0.002)
                d(36) = 50
                d(37) = 100
                PutFloat(d, 38, Temperature_At_Fire())
                PutFloat(d, 42, (Temperature() - Temperature_At_Fire()) * 4000)
                d(46) = CByte(AscW(CStr(CalRun)))
                PutFloat(d, 47, 0.01)
                PutFloat(d, 51, Mass)
                Reply(Org, 21, 0, 0, d)
            Case 1
                Mass = GetFloat(Data, 0)
                Log("CMD21 mass " & Mass.ToString("0.0000", Invariant))
            Case 2
                Array.Copy(Data, SampleID, 6)
                Log("CMD21 sample ID " & Text(Data, 0, 4) & (((Data(4) And 127) * 256) + Data(5)))
            Case 3
                Array.Copy(Data, GroupID, 8)
                Log("CMD21 group ID " & Text(Data, 0, 8).Trim())
            Case 4
                Lid = Data(0)
                Log("CMD21 lid " & Lid)
            Case 5
                CalRun = Data(0)
                Log("CMD21 calibration run " & CalRun)
        End Select
    End Sub

End Module
