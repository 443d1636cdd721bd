Option Strict Off
Option Explicit On
Public Class frmLoadTLogg
    ''' <summary>
    ''' Up to four saved runs can be played back, one to each slot of TDPlayBack; frmGraphMan's
    ''' Timer1 shows them once TDPB_Files(0, 1) is "2".
    ''' </summary>
    Private Const MaxFiles As Integer = 4

    ''' <summary>
    ''' Column order must match the sub-items List_Temp_Files adds: file name, then the header
    ''' values in Tags order.
    ''' </summary>
    Private Sub frmLoadTLogg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CFG.Product_Name & " - Load Temperature Curves   by " & CFG.Comp_ID
        ListView1.Columns.Add("File Name", 110, HorizontalAlignment.Left)
        ListView1.Columns.Add("Date", 150, HorizontalAlignment.Left)
        ListView1.Columns.Add("Cal No", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("Ves No", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("Description", 190, HorizontalAlignment.Left)
        List_Temp_Files()
    End Sub

    ''' <summary>
    ''' Lists each Cal2k_Temp.NNN that Save_TD wrote, with the tags of its header.
    ''' </summary>
    Public Sub List_Temp_Files()
        ' Tag order sets the column each value lands in. A header line that starts with a tag
        ' gives the rest of the line, so "Cal2kNum:12" gives "12". A missing tag leaves an empty
        ' cell, and a repeated tag keeps its last value.
        Dim Tags() As String = {"Date:", "Cal2kNum:", "VesselNum:", "Description:"}
        ListView1.Items.Clear()
        ' Dir with a pattern returns the first match, Dir() returns the next, and "" ends the
        ' loop.
        chk_file = Dir(App.Path & "\Cal2k_Temp.*")
        Do While chk_file <> ""
            Dim Item As New ListViewItem(chk_file)
            Dim Values(UBound(Tags)) As String
            TDLoggPort = FreeFile()
            FileOpen(TDLoggPort, App.Path & "\" & chk_file, OpenMode.Input)
            Do While Not EOF(TDLoggPort)
                Dim Line_Input As String = LineInput(TDLoggPort)
                ' Only the header is scanned. Reading stops at the "Data:" line, so data rows are
                ' never matched against tags.
                If InStr(Line_Input, "Data:") = 1 Then Exit Do
                For i As Integer = 0 To UBound(Tags)
                    If InStr(Line_Input, Tags(i)) = 1 Then Values(i) = Mid(Line_Input, Len(Tags(i)) + 1)
                Next i
            Loop
            FileClose(TDLoggPort)
            Item.SubItems.AddRange(Values)
            ListView1.Items.Add(Item)
            chk_file = Dir()
        Loop
    End Sub

    Private Sub ListView1_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ListView1.ItemCheck
        ' ItemCheck fires before the new state applies, so the count excludes this item. With four
        ' already ticked, a fifth tick is turned back.
        If e.NewValue = CheckState.Checked And ListView1.CheckedItems.Count >= MaxFiles Then e.NewValue = CheckState.Unchecked
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Dim Files As Integer
        ' Slots are numbered 1 to 4 in list order. Row 0 holds the count in column 0, and column 1
        ' is set to "2" only after every slot is loaded.
        For Each Item As ListViewItem In ListView1.CheckedItems
            Files = Files + 1
            Load_TempData(App.Path & "\" & Item.Text, Files)
            TDPB_Files(Files, 1) = Item.Text
        Next
        TDPB_Files(0, 0) = CStr(Files)
        TDPB_Files(0, 1) = "2"
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
