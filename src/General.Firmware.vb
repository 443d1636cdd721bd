Partial Module General

    ''' <summary>
    ''' The state that frmProgress's own loop (Updater, Progress_Loop) and frmUpgrade share. Speed
    ''' is the step interval in milliseconds.
    ''' </summary>
    Public Structure S_Progress
        Dim Value As Integer
        Dim MaxValue As Integer
        Dim Title As String
        Dim Heading As String
        Dim Message As Boolean
        Dim Speed As Integer
    End Structure
    Public Progress As S_Progress

    ''' <summary>
    ''' The firmware frames that frmUpgrade queues for the unit. CommOutQue(0) holds the number of
    ''' queued frames as text, the frames follow from 1; Set_Defaults sizes it.
    ''' </summary>
    Public Structure S_RxFW
        Dim FWUpgrade As Boolean
        Dim CommOutQue() As String
    End Structure
    Public Rx_FW As S_RxFW
    Public UpgradeFlag As Boolean
    Public UpgradeGo As Boolean

    Public Structure S_MapInfo
        Dim Save_FileName As String
    End Structure
    Public MapInfo As S_MapInfo

    ''' <summary>
    ''' An .fdl file in App.Path\FW holds FWDataPram and then FWData, serialised one after the
    ''' other. Load_FWPram reads only the first.
    ''' </summary>
    Public Function Load_FWPram(ByVal File_Name As String) As Boolean
        Try
            Using Stream As New IO.FileStream(App.Path & "\FW\" & File_Name, IO.FileMode.Open)
                FWDataPram = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(Stream), S_FWDataPram)
            End Using
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads both parts and checks the blocks against the security code stored with them.
    ''' </summary>
    Public Function Load_FWPramData(ByVal File_Name As String) As Boolean
        Try
            Dim SerializeFile As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
            Using Stream As New IO.FileStream(App.Path & "\FW\" & File_Name, IO.FileMode.Open)
                FWDataPram = CType(SerializeFile.Deserialize(Stream), S_FWDataPram)
                FWData = CType(SerializeFile.Deserialize(Stream), S_FWData)
            End Using
            Return Cal_SecCode(FW_Blocks_Text()) = FWData.SecCode
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes FWDataPram and FWData as they are; FWData.SecCode is not made again.
    ''' </summary>
    Public Sub SaveFW_NoSecCode(ByVal File_Name As String)
        Dim SerializeFile As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Using Stream As New IO.FileStream(App.Path & "\FW\" & File_Name, IO.FileMode.Create)
            SerializeFile.Serialize(Stream, FWDataPram)
            SerializeFile.Serialize(Stream, FWData)
        End Using
    End Sub

    ''' <summary>
    ''' Blocks 0 to EndPointer as one string: the address and the 66 bytes of each block.
    ''' </summary>
    Private Function FW_Blocks_Text() As String
        Dim Text As New System.Text.StringBuilder
        For I As Integer = 0 To FWDataPram.EndPointer
            For II As Integer = 0 To 66
                Text.Append(CStr(FWData.FWD(I, II))).Append(",")
            Next II
        Next I
        Return Text.ToString()
    End Function

    ''' <summary>
    ''' Reads an Intel HEX file into FWData.FWD in blocks of 66 bytes, FWD(block, 0) holding the
    ''' address of the block's first byte and FWD(block, 1..66) its bytes (gaps are 255), and writes
    ''' App.Path\FW\name.fdl for frmUpgrade to list. The label tells how it went; the button is
    ''' disabled while it runs.
    ''' </summary>
    Public Sub GoFWConv_Hew_to_FDL(ByVal lblStatus As Label, ByVal btnClose As Button, ByVal File_Name As String)
        Dim Image As New Collections.Generic.SortedDictionary(Of Integer, Integer)
        Dim Upper As Integer
        Dim TLine As String
        Dim HexPort As Integer
        btnClose.Enabled = False
        Try
            lblStatus.Text = "Reading " & Dir(File_Name)
            Application.DoEvents()
            HexPort = FreeFile()
            FileOpen(HexPort, File_Name, OpenMode.Input)
            Do While Not EOF(HexPort)
                TLine = Trim(LineInput(HexPort))
                If Left(TLine, 1) <> ":" Then Continue Do
                Dim Count As Integer = CInt("&H" & Mid(TLine, 2, 2))
                Dim Address As Integer = CInt("&H" & Mid(TLine, 4, 4))
                Dim RecType As Integer = CInt("&H" & Mid(TLine, 8, 2))
                Dim Sum As Integer = 0
                For I As Integer = 0 To Count + 4
                    Sum += CInt("&H" & Mid(TLine, 2 + I * 2, 2))
                Next I
                If (Sum And 255) <> 0 Then Throw New Exception("Checksum error in line: " & TLine)
                Select Case RecType
                    Case 0
                        For I As Integer = 0 To Count - 1
                            Image(Upper + Address + I) = CInt("&H" & Mid(TLine, 10 + I * 2, 2))
                        Next I
                    Case 1
                        Exit Do
                    Case 2
                        Upper = CInt("&H" & Mid(TLine, 10, 4)) * 16
                    Case 4
                        Upper = CInt("&H" & Mid(TLine, 10, 4)) * 65536
                End Select
            Loop
            FileClose(HexPort)
            If Image.Count = 0 Then Throw New Exception("No data in " & File_Name)

            Dim First As Integer = Image.Keys.First()
            Dim Last As Integer = Image.Keys.Last()
            If Last > 65535 Then Throw New Exception("An address is beyond 64K")
            Dim Blocks As Integer = (Last - First) \ 66
            If Blocks > UBound(FWData.FWD, 1) Then Throw New Exception("The firmware is too long")
            For Block As Integer = 0 To Blocks
                FWData.FWD(Block, 0) = First + Block * 66
                For I As Integer = 1 To 66
                    Dim Value As Integer
                    If Not Image.TryGetValue(First + Block * 66 + I - 1, Value) Then Value = 255
                    FWData.FWD(Block, I) = Value
                Next I
            Next Block

            Dim BaseName As String = IO.Path.GetFileNameWithoutExtension(File_Name)
            FWDataPram.FileName = BaseName & ".fdl"
            FWDataPram.FileDesc = Dir(File_Name)
            FWDataPram.Version = BaseName
            FWDataPram.Release_Date = FileDateTime(File_Name)
            FWDataPram.EndPointer = Blocks
            FWDataPram.State = 0
            FWData.SecCode = Cal_SecCode(FW_Blocks_Text())
            FWDataPram.CheckSum = FWData.SecCode
            MkDir_FW()
            SaveFW_NoSecCode(FWDataPram.FileName)
            lblStatus.Text = FWDataPram.FileName & " written, " & CStr(Blocks + 1) & " blocks"
        Catch ex As Exception
            FileClose(HexPort)
            lblStatus.Text = ex.Message
        Finally
            btnClose.Enabled = True
        End Try
    End Sub

    Private Sub MkDir_FW()
        If Dir(App.Path & "\FW", FileAttribute.Directory) = "" Then MkDir(App.Path & "\FW")
    End Sub

End Module
