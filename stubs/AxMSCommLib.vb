' Stand-in for AxMSCommLib.AxMSComm, the MSComm serial port ActiveX control, which cannot be had
' here. It does the real serial work on the device itself: CommPort n opens the device named by
' the environment variable COMn (for example COM1=$PWD/cal2k-pc, one end of a socat pair), else
' /dev/ttyS(n-1), set to 9600 baud raw with stty, as a FileStream. A reader thread hands each
' chunk it receives to the thread that opened the port and raises OnComm there; RThreshold 0
' raises none, and what arrives while the port is closed is dropped. Input returns what has
' arrived and empties it; Output writes a string. Characters map to bytes as the Visual Basic
' runtime's Chr and Asc map them. A port that cannot be opened raises error 8002 (invalid port
' number), as the control does. A device once opened stays open underneath, so that a blocked
' read never takes bytes meant for a later opening of the same device. Reading and writing go
' through two streams, as one stream's buffer is not shared safely between two threads.
Namespace Global.AxMSCommLib

    Public Class AxMSComm
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Public Event OnComm As EventHandler

        Private Shared ReadOnly Devices As New Collections.Generic.Dictionary(Of String, IO.FileStream())
        Private Shared ReadOnly Owners As New Collections.Generic.Dictionary(Of IO.FileStream, AxMSComm)
        Private Port As IO.FileStream
        Private Context As Threading.SynchronizationContext
        Private ReadOnly Received As New Text.StringBuilder
        Private ReadOnly ByteChar(255) As Char

        Public Property ContainingControl As ContainerControl
        Public Property OcxState As AxHost.State
        Public Property CommPort As Short
        Public Property RThreshold As Short

        Public Property PortOpen As Boolean
            Get
                Return Port IsNot Nothing
            End Get
            Set(ByVal value As Boolean)
                If value = PortOpen Then Return
                If Not value Then
                    Port = Nothing
                    Return
                End If
                Dim Device As String = Environ("COM" & CommPort)
                If Device = "" Then Device = "/dev/ttyS" & (CommPort - 1)
                For b As Integer = 0 To 255
                    ByteChar(b) = Strings.Chr(b)
                Next
                Context = If(Threading.SynchronizationContext.Current, New WindowsFormsSynchronizationContext())
                SyncLock Devices
                    If Not Devices.ContainsKey(Device) Then
                        Try
                            Dim Stty As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("stty", "-F " & Device & " 9600 raw -echo") With {.UseShellExecute = False, .RedirectStandardError = True})
                            Stty.WaitForExit()
                            Devices(Device) = {New IO.FileStream(Device, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1),
                                               New IO.FileStream(Device, IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite, 1)}
                        Catch ex As Exception
                            Err.Raise(8002, "AxMSComm", "Invalid Port Number")
                        End Try
                        Dim Pair() As IO.FileStream = Devices(Device)
                        Dim Reader As New Threading.Thread(Sub() ReadLoop(Pair(0), Pair(1)))
                        Reader.IsBackground = True
                        Reader.Start()
                    End If
                    Port = Devices(Device)(1)
                    Owners(Devices(Device)(0)) = Me
                End SyncLock
            End Set
        End Property

        Public Property Output As Object
            Get
                Return Nothing
            End Get
            Set(ByVal value As Object)
                Dim Data As String = CStr(value)
                Dim Bytes(Data.Length - 1) As Byte
                For i As Integer = 0 To Data.Length - 1
                    Bytes(i) = CByte(Strings.Asc(Data(i)) And 255)
                Next
                Port.Write(Bytes, 0, Bytes.Length)
                Port.Flush()
            End Set
        End Property

        Public ReadOnly Property Input As Object
            Get
                SyncLock Received
                    Dim Data As String = Received.ToString()
                    Received.Length = 0
                    Return Data
                End SyncLock
            End Get
        End Property

        Private Shared Sub ReadLoop(ByVal Stream As IO.FileStream, ByVal Writer As IO.FileStream)
            Dim Buffer(255) As Byte
            Do
                Dim n As Integer
                Try
                    n = Stream.Read(Buffer, 0, Buffer.Length)
                Catch ex As Exception
                    Exit Do
                End Try
                If n <= 0 Then Exit Do
                Dim Owner As AxMSComm
                SyncLock Devices
                    Owner = Owners(Stream)
                End SyncLock
                If Owner.Port IsNot Writer Then Continue Do
                SyncLock Owner.Received
                    For i As Integer = 0 To n - 1
                        Owner.Received.Append(Owner.ByteChar(Buffer(i)))
                    Next
                End SyncLock
                Owner.Context.Post(AddressOf Owner.Arrived, Nothing)
            Loop
        End Sub

        Private Sub Arrived(ByVal State As Object)
            If RThreshold > 0 AndAlso Received.Length > 0 Then RaiseEvent OnComm(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
