''' <summary>
''' Drives the program's help, service and firmware paths through its own controls, then checks what
''' they leave behind: lines in the browser log, forms that open, and files in the Work folder.
''' HexLine builds Intel HEX records so a known 160-byte image can go through the converter, be read
''' back by Load_FWPram and Load_FWPramData, and be listed by frmUpgrade. The Program collection
''' makes xUnit run these tests one at a time with the other classes that share the same main form
''' and folder.
''' </summary>
<Collection("Program")>
Public Class HelpServiceFirmwareTests

    <Fact>
    Public Sub Help_pages_go_to_the_browser_with_their_anchor_and_the_manuals_to_the_pdf_window()
        OnUi(Sub()
                 ' The log is deleted first so the awaited line counts start at zero: the F1
                 ' request must leave exactly one line and the menu item a second.
                 Dim Log As String = Path.Combine(Work, "Iexplore.log")
                 File.Delete(Log)
                 Main.btnSelect1.PerformClick()
                 Idle()
                 ' F1 on a button hands over the contents page at the button's tag.
                 Raise(Main.btnUpload, "OnHelpRequested", New HelpEventArgs(Drawing.Point.Empty))
                 WaitFor(Function() File.Exists(Log) AndAlso File.ReadAllLines(Log).Length = 1, 10, "the browser")
                 Assert.EndsWith("Cal2k_Contents.htm#Start_Upload_", File.ReadAllLines(Log).Single())
                 Main.MenuItem26.PerformClick()
                 WaitFor(Function() File.ReadAllLines(Log).Length = 2, 10, "the browser again")
                 Assert.EndsWith("Cal2k_Software_Help.htm", File.ReadAllLines(Log)(1))

                 ' MenuItem24 opens no browser: the handbook named by HelpFiles shows in a frmPDF
                 ' whose title ends with that name and whose viewer fills the form.
                 Main.MenuItem24.PerformClick()
                 Dim Manual As frmPDF = OpenForm(Of frmPDF)()
                 Assert.Equal("CAL2K Handbook Manual Version 2.1.pdf", HelpFiles)
                 Assert.EndsWith(HelpFiles, Manual.Text)
                 Assert.Equal(DockStyle.Fill, Manual.Browser.Dock)
                 Manual.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Holding_the_energy_label_opens_the_service_password_window()
        OnUi(Sub()
                 ' A left mouse-down only enables the ZAFM timer; the service form appears once a
                 ' tick of that timer is fired, so the test needs no real wait.
                 Raise(Main.lblEnergy, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                 Assert.True(Main.ZAFM.Enabled)
                 Tick(Main.ZAFM)
                 Dim Service As frmZAFM = OpenForm(Of frmZAFM)()
                 Assert.True(Service.Visible)
                 Service.Close()
             End Sub)
    End Sub

    ' An Intel HEX line: count, address, type, data, checksum.
    Private Shared Function HexLine(ByVal Address As Integer, ByVal Type As Integer, ByVal Data() As Byte) As String
        ' Data.Length must stay at or below 255 and Address within 0 to 65535, or CByte throws
        ' OverflowException.
        Dim Bytes As New List(Of Byte) From {CByte(Data.Length), CByte(Address >> 8), CByte(Address And 255), CByte(Type)}
        Bytes.AddRange(Data)
        ' Mod binds tighter than minus, so this is (256 - sum Mod 256) Mod 256, the two's
        ' complement of the byte sum; the outer Mod makes a multiple of 256 give 0, not 256.
        ' Example: HexLine(0, 1, {}) sums to 1, gets FF and returns :00000001FF.
        Bytes.Add(CByte((256 - Bytes.Sum(Function(b) CInt(b)) Mod 256) Mod 256))
        Return ":" & String.Concat(Bytes.Select(Function(b) b.ToString("X2")))
    End Function

    <Fact>
    Public Sub A_hex_file_converts_to_an_fdl_file_that_reads_back_and_is_listed_for_upgrade()
        OnUi(Sub()
                 Dim Image(159) As Byte
                 For i As Integer = 0 To 159
                     Image(i) = CByte((i * 7) Mod 256)
                 Next
                 Dim Lines As New List(Of String)
                 For i As Integer = 0 To 9
                     Lines.Add(HexLine(&H100 + i * 16, 0, Image.Skip(i * 16).Take(16).ToArray()))
                 Next
                 Lines.Add(HexLine(0, 1, {}))
                 Dim HexFile As String = Path.Combine(Work, "CAL2K_V23.HEX")
                 File.WriteAllLines(HexFile, Lines)

                 Dim Converter As New frmConvertHex_to_FDL()
                 Converter.Visible = True
                 Dialogs.Clear()
                 Dialogs.FileName = HexFile
                 Converter.cmdOpen.PerformClick()
                 ' 66 data bytes go into each block, so 160 bytes need 3; on failure the message
                 ' also lists every dialog the converter raised.
                 Assert.True(Converter.Label1.Text = "CAL2K_V23.fdl written, 3 blocks", Converter.Label1.Text & " / " & String.Join(" | ", Dialogs.Seen))
                 Converter.Close()

                 FWData = New S_FWData()
                 Assert.True(Load_FWPram("CAL2K_V23.fdl"))
                 Assert.True(Load_FWPramData("CAL2K_V23.fdl"))
                 ' EndPointer is the index of the last block, 2 for three blocks, and slot 0 of
                 ' each block holds its start address, &H100 + Block * 66.
                 Assert.Equal(2, FWDataPram.EndPointer)
                 For Block As Integer = 0 To 2
                     Assert.Equal(&H100 + Block * 66, FWData.FWD(Block, 0))
                     For i As Integer = 1 To 66
                         Dim At As Integer = Block * 66 + i - 1
                         ' Bytes past the image read as 255. Example: Block 2, i = 29 gives At =
                         ' 132 + 28 = 160, the first padded byte, so block 2 carries only 28 image
                         ' bytes.
                         Assert.Equal(If(At < 160, CInt(Image(At)), 255), FWData.FWD(Block, i))
                     Next
                 Next

                 Dim Upgrade As New frmUpgrade()
                 Upgrade.Visible = True
                 Tick(Upgrade.Wait_Timer)
                 Dim Item As ListViewItem = Upgrade.ListView1.Items.Cast(Of ListViewItem)().Single()
                 Assert.Equal("CAL2K_V23.fdl", Item.Text)
                 Assert.Equal("Good to GO", Item.SubItems(4).Text)
                 Upgrade.Close()
             End Sub)
    End Sub

End Class
