' Lists the .prg setup files whose text contains a marker, shows fields parsed from each file in a
' checkbox list, and loads or deletes the one file the user checks. Setup_Status chooses the mode:
' 0 means calorimeter setups marked "@Setup:", and any other value means vessel setups marked
' "@Bomb:". The Load handler fills the list once. FileList keeps the file name and date of each
' listed file in rows from 1 up, and LItems keeps the matching rows on screen. FileList(0, 0)
' holds the count and FileList(0, 1) receives the chosen file name before the load or delete step
' runs.
Imports Microsoft.VisualBasic.Compatibility

Public Class frmLoadSetup

    ''' <summary>
    ''' The columns added here must match, in order, the SubItems that List_Calo_Files (four
    ''' columns) or List_Vessel_Files (three columns) adds for each row.
    ''' </summary>
    Private Sub MakeColumns()
        ListView1.Columns.Clear()
        If Setup_Status = 0 Then
            ListView1.Columns.Add("File Name", 140, HorizontalAlignment.Left)
            ListView1.Columns.Add("Created Date", 150, HorizontalAlignment.Left)
            ListView1.Columns.Add("Calorimeter Number", 120, HorizontalAlignment.Left)
            ListView1.Columns.Add("User Number", 130, HorizontalAlignment.Left)
        Else
            ListView1.Columns.Add("File Name", 170, HorizontalAlignment.Left)
            ListView1.Columns.Add("Created Date", 220, HorizontalAlignment.Left)
            ListView1.Columns.Add("Vessel Number", 150, HorizontalAlignment.Left)
        End If
    End Sub

    ''' <summary>
    ''' Reads the file line by line on file number 8 and returns True at the first line holding the
    ''' mode's marker, or False when no line holds it, including for an empty file. The file is
    ''' closed on both paths so callers can reopen number 8.
    ''' </summary>
    Function Check_file(ByVal File_Name As String) As Boolean


        FileOpen(8, File_Name, OpenMode.Input)
        Check_file = False

        While Not EOF(8)

            Dim tmp As String = LineInput(8)
            Dim i As Integer

            If Setup_Status = 0 Then
                i = InStr(1, tmp, "@Setup:")
            Else
                i = InStr(1, tmp, "@Bomb:")
            End If
            If i > 0 Then
                Check_file = True
                FileClose(8)
                Exit Function
            End If

        End While
        FileClose(8)

    End Function

    Sub List_Calo_Files()
        Dim n As Integer


        '------------------------------------------------------------------------------
        MakeColumns()
        '------------------------------------------------------------------------------
        ListView1.View = View.Details
        ListView1.LabelEdit = False
        ListView1.AllowColumnReorder = True
        ListView1.CheckBoxes = True
        ListView1.FullRowSelect = True
        ListView1.GridLines = True
        ListView1.Sorting = SortOrder.Ascending
        '------------------------------------------------------------------------------

        chk_file = Dir(App.Path + "\*.prg", FileAttribute.Normal)

        '------------------------------------------------------------------------------

        Do Until chk_file = ""

            ' Files without the marker are skipped and take no row or FileList slot.
            If Check_file(chk_file) = True Then
                Dim File_Path As String = ""
                Dim Calo_id As String = ""
                Dim User_no As String = ""
                Dim Create_Date As String = ""

                FileOpen(8, chk_file, OpenMode.Input)

                While Not EOF(8)

                    Dim A_line As String = LineInput(8)
                    ' Each label is looked for on every line, so if a label occurs on several
                    ' lines, the value from the last one is kept.
                    Dim i As Integer = InStr(1, A_line, "File=")
                    Dim j As Integer = InStr(1, A_line, "Calorimeter id         :")
                    Dim K As Integer = InStr(1, A_line, "User number            :")
                    Dim m As Integer = InStr(1, A_line, "Create Date=")
                    If i > 0 Then
                        ' The start offset equals the label's length, so the value begins just
                        ' after the label. For example, "File=abc.prg" (12 characters) gives i = 1
                        ' and Mid(line, 6, 7) = "abc.prg". When the label is not at column 1 the
                        ' length runs past the end, and Mid stops at the end of the line.
                        File_Path = Mid(A_line, i + 5, Len(A_line) - 5)
                    End If

                    If j > 0 Then
                        ' "Calorimeter id         :" and "User number            :" are both 24
                        ' characters, so the text starts right after the colon, keeping any space
                        ' that follows it.
                        Calo_id = Mid(A_line, j + 24, Len(A_line) - 24)
                    End If
                    If K > 0 Then
                        User_no = Mid(A_line, K + 24, Len(A_line) - 24)
                    End If
                    If m > 0 Then
                        Create_Date = Mid(A_line, m + 12, Len(A_line) - 12)
                    End If
                End While
                FileClose(8)
                ' n counts only marker files and starts at 1, because row 0 of FileList holds the
                ' count and the selected name.
                n += 1
                FileList(n, 1) = chk_file
                FileList(n, 2) = Create_Date

                ' The row shows the File= value, not the name on disk, which is kept in
                ' FileList(n, 1). A file with no File= line gets an empty first column.
                LItems(n) = New ListViewItem(File_Path)
                LItems(n).SubItems.Add(Create_Date)
                LItems(n).SubItems.Add(Calo_id)
                LItems(n).SubItems.Add(User_no)
                ListView1.Items.AddRange(New ListViewItem() {LItems(n)})

            End If


            ' Dir with no argument continues the "*.prg" search begun above and returns an empty
            ' string when no files remain, which ends the loop.
            chk_file = Dir()

        Loop
        ' Later handlers loop from 1 to this count to find the checked row.
        FileList(0, 0) = n

    End Sub

    Sub List_Vessel_Files()
        Dim n As Integer


        '------------------------------------------------------------------------------
        MakeColumns()
        '------------------------------------------------------------------------------
        ListView1.View = View.Details
        ListView1.LabelEdit = False
        ListView1.AllowColumnReorder = True
        ListView1.CheckBoxes = True
        ListView1.FullRowSelect = True
        ListView1.GridLines = True
        ListView1.Sorting = SortOrder.Ascending
        '------------------------------------------------------------------------------

        chk_file = Dir(App.Path + "\*.prg", FileAttribute.Normal)

        '------------------------------------------------------------------------------

        Do Until chk_file = ""

            If Check_file(chk_file) = True Then
                Dim File_Path As String = ""
                Dim Bomb_Num As String = ""
                Dim Create_Date As String = ""

                FileOpen(8, chk_file, OpenMode.Input)

                While Not EOF(8)

                    Dim A_line As String = LineInput(8)
                    Dim i As Integer = InStr(1, A_line, "File=")
                    Dim j As Integer = InStr(1, A_line, "Bomb number (1-255)     :")
                    Dim K As Integer = InStr(1, A_line, "Create Date=")
                    If i > 0 Then
                        File_Path = Mid(A_line, i + 5, Len(A_line) - 5)
                    End If

                    If j > 0 Then
                        ' "Bomb number (1-255)     :" is 25 characters long, one more than the
                        ' calorimeter labels.
                        Bomb_Num = Mid(A_line, j + 25, Len(A_line) - 25)
                    End If
                    If K > 0 Then
                        Create_Date = Mid(A_line, K + 12, Len(A_line) - 12)
                    End If
                End While
                FileClose(8)
                n += 1
                FileList(n, 1) = chk_file
                FileList(n, 2) = Create_Date
                LItems(n) = New ListViewItem(File_Path)
                LItems(n).SubItems.Add(Create_Date)
                LItems(n).SubItems.Add(Bomb_Num)
                ListView1.Items.AddRange(New ListViewItem() {LItems(n)})

            End If
            chk_file = Dir()

        Loop
        FileList(0, 0) = n
    End Sub


    Private Sub frmLoadSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title is built from CFG.Product_Name and CFG.Comp_ID.
        Me.Text = CFG.Product_Name + " - Load Setup File   by " + CFG.Comp_ID

        If Setup_Status = 0 Then
            List_Calo_Files()
        Else
            List_Vessel_Files()
        End If

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub ListView1_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ListView1.ItemCheck
        ' ItemCheck is raised before the clicked item changes state. The loop therefore skips that
        ' item and unchecks every other checked row, so at most one row stays checked. The buttons
        ' are enabled on every check change, including an uncheck.
        Dim Check_Item As Integer = e.Index

        '----------------------------------------
        btnLoad.Enabled = True
        btnDelete.Enabled = True
        '----------------------------------------
        Dim check As Integer
        Dim n As Integer
        For n = 1 To FileList(0, 0)
            ' The list is sorted, so an item is matched by its place on screen.
            If LItems(n).Index <> e.Index Then
                If LItems(n).Checked = True Then
                    check = check + 1
                    If check > 0 Then
                        LItems(n).Checked = False
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Dim n As Integer
        ' With no item checked, FileList(0, 1) still names an earlier file, so nothing is loaded.
        If ListView1.CheckedItems.Count = 0 Then Exit Sub
        For n = 1 To FileList(0, 0)
            If LItems(n).Checked = True Then
                ' If several rows are checked, the last one in FileList order wins.
                FileList(0, 1) = FileList(n, 1)
            End If
        Next
        If Setup_Status = 0 Then
            Load_Calo_SetupFile()
        Else
            Load_Vessel_SetupFile()
        End If

        ' The form is hidden rather than closed, so its lists and FileList stay as they are.
        Me.Visible = False
        If Setup_Status = 0 Then
            frmMain.DefInstance.btnSetupCaloSave.Enabled = True
        Else
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Visible = False
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim n As Integer
        ' With no item checked, FileList(0, 1) still names an earlier file, so nothing is deleted.
        If ListView1.CheckedItems.Count = 0 Then Exit Sub
        For n = 1 To FileList(0, 0)
            If LItems(n).Checked = True Then
                FileList(0, 1) = FileList(n, 1)
            End If
        Next

        ' 52 is Yes/No buttons plus the exclamation icon, and 6 is the Yes reply. Any other reply
        ' skips the delete, but the form is still hidden.
        Dim i As Integer = MsgBox("Are you sure you want to delete?", 52, "Continue Deleting?")
        If i = 6 Then
            ' Only the file on disk is removed. Its row and FileList entry remain until the list
            ' is rebuilt.
            Kill(FileList(0, 1))
        End If
        Me.Visible = False
    End Sub

    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As _
             System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick

        ' Set the ListViewItemSorter property to a new ListViewItemComparer
        ' object. Setting this property immediately sorts the 
        ' ListView using the ListViewItemComparer object.
        ListView1.ListViewItemSorter = New ListViewItemComparer(e.Column)
        ' Items compare as text, so numbers and dates sort by characters (for example "10" before
        ' "9"), and the order is always ascending.
        ListView1.Sort()

    End Sub

End Class

' Implements the manual sorting of items by columns.
Class ListViewItemComparer
    Implements IComparer

    ''' <summary>
    ''' Index into SubItems, where 0 is the item's own text. The parameterless constructor sorts on
    ''' that first column.
    ''' </summary>
    Private col As Integer

    Public Sub New()
        col = 0
    End Sub

    Public Sub New(ByVal column As Integer)
        col = column
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
    Implements IComparer.Compare
        ' String.Compare with two arguments is case-sensitive and uses the current culture.
        Return String.Compare(CType(x, ListViewItem).SubItems(col).Text,
            CType(y, ListViewItem).SubItems(col).Text)
    End Function
End Class
