Option Strict Off
Option Explicit On
Partial Friend Class frmSetup
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 
	
	''' <summary>
	''' Each row's handlers place the marker at Y = 40 + 16 * row. Row 22 gives 40 + 16 * 22 = 392.
	''' The txtH, txtFS and lblName handlers for the same row must all use the same Y, so changing
	''' the row spacing or the top offset means editing every handler in all three groups.
	''' </summary>
	Private Sub _txtH_22_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_22.MouseDown
		' X is 104 in every handler in this file, so the marker only ever moves up and down one
		' fixed column. Only the Y argument tells the rows apart.
		VarSelect.Location = New System.Drawing.Point(104, 392)
	End Sub
	
	Private Sub _txtH_23_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_23.MouseDown
		' Row 23: 40 + 16 * 23 = 40 + 368 = 408. The handler never reads e, so pressing any mouse
		' button over the field moves the marker here, not only the left one.
		VarSelect.Location = New System.Drawing.Point(104, 408)
	End Sub
	
	Private Sub _txtH_24_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_24.MouseDown
		' Row 24: 40 + 384 = 424, exactly 16 below row 23. Each handler writes the spacing into
		' its own literal, and no shared constant keeps the rows in step, so an edit to one
		' handler leaves the others unchanged.
		VarSelect.Location = New System.Drawing.Point(104, 424)
	End Sub
	
	Private Sub _txtH_25_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_25.MouseDown
		' Row 25 is the last of the 26 rows, so 40 + 16 * 25 = 440 is the largest Y any handler
		' sets.
		VarSelect.Location = New System.Drawing.Point(104, 440)
	End Sub
	
	''' <summary>
	''' Row 0 of the txtFS group starts at Y = 40, the top of the grid. From there each row adds 16.
	''' </summary>
	Private Sub _txtFS_0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_0.MouseDown
		' Location is replaced by one new Point, so X and Y change in a single assignment. The
		' marker never ends up with one row's X and another row's Y.
		VarSelect.Location = New System.Drawing.Point(104, 40)
	End Sub
	
	Private Sub _txtFS_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_1.MouseDown
		' Row 1: 40 + 16 = 56. The old position is never read first, so each press simply
		' overwrites whatever row the marker showed before.
		VarSelect.Location = New System.Drawing.Point(104, 56)
	End Sub
	
	Private Sub _txtFS_2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_2.MouseDown
		' Row 2: 40 + 32 = 72. Pressing the same field a second time assigns the same point again
		' and leaves the marker where it already was.
		VarSelect.Location = New System.Drawing.Point(104, 72)
	End Sub
	
	Private Sub _txtFS_3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_3.MouseDown
		' Row 3: 40 + 48 = 88. These handlers store no row index anywhere, so the marker's Y is
		' the only trace they leave of which row was picked last.
		VarSelect.Location = New System.Drawing.Point(104, 88)
	End Sub
	
	Private Sub _txtFS_4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_4.MouseDown
		' Row 4 lands at Y = 104, the same number as the fixed X. The match is a coincidence of
		' the arithmetic, 40 + 64, and only the second argument depends on the row.
		VarSelect.Location = New System.Drawing.Point(104, 104)
	End Sub
	
	Private Sub _txtFS_5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_5.MouseDown
		' Row 5: 40 + 80 = 120. Only mouse handlers in this file move the marker. The TextChanged
		' handlers further down call TextSelect and set no Location, so typing into a field leaves
		' the marker wherever the last click put it.
		VarSelect.Location = New System.Drawing.Point(104, 120)
	End Sub
	
	Private Sub _txtFS_6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_6.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 136)
	End Sub
	
	Private Sub _txtFS_7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_7.MouseDown
		' Row 7: 40 + 16 * 7 = 40 + 112 = 152.
		VarSelect.Location = New System.Drawing.Point(104, 152)
	End Sub
	
	Private Sub _txtFS_8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_8.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 168)
	End Sub
	
	Private Sub _txtFS_9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_9.MouseDown
		' Row 9: 40 + 144 = 184, the last single-digit row of this group.
		VarSelect.Location = New System.Drawing.Point(104, 184)
	End Sub
	
	Private Sub _txtFS_10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_10.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 200)
	End Sub
	
	Private Sub _txtFS_11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_11.MouseDown
		' Row 11: 40 + 176 = 216. A wrong literal here would not raise an error. The marker would
		' just sit beside the wrong row.
		VarSelect.Location = New System.Drawing.Point(104, 216)
	End Sub
	
	Private Sub _txtFS_12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_12.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 232)
	End Sub
	
	Private Sub _txtFS_13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_13.MouseDown
		' Row 13: 40 + 208 = 248, the middle of the grid's 26 rows counted from 0.
		VarSelect.Location = New System.Drawing.Point(104, 248)
	End Sub
	
	Private Sub _txtFS_14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_14.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 264)
	End Sub
	
	Private Sub _txtFS_15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_15.MouseDown
		' Row 15: 40 + 240 = 280.
		VarSelect.Location = New System.Drawing.Point(104, 280)
	End Sub
	
	Private Sub _txtFS_16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_16.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 296)
	End Sub
	
	Private Sub _txtFS_17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_17.MouseDown
		' Row 17: 40 + 272 = 312. This must stay equal to _lblName_17, which is set to the same
		' point.
		VarSelect.Location = New System.Drawing.Point(104, 312)
	End Sub
	
	Private Sub _txtFS_18_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_18.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 328)
	End Sub
	
	Private Sub _txtFS_19_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_19.MouseDown
		' Row 19: 40 + 304 = 344.
		VarSelect.Location = New System.Drawing.Point(104, 344)
	End Sub
	
	Private Sub _txtFS_20_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_20.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 360)
	End Sub
	
	Private Sub _txtFS_21_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_21.MouseDown
		' Row 21: 40 + 336 = 376. This is the last txtFS row before the block whose Y values are
		' shared with the _txtH handlers at the top of the file.
		VarSelect.Location = New System.Drawing.Point(104, 376)
	End Sub
	
	''' <summary>
	''' Row 22 of txtFS must match _txtH_22 and _lblName_22 at 392. If one of the three drifts,
	''' clicking different parts of the same row would highlight different places.
	''' </summary>
	Private Sub _txtFS_22_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_22.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 392)
	End Sub
	
	Private Sub _txtFS_23_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_23.MouseDown
		' Row 23 at 408 matches _txtH_23 and _lblName_23, so all three parts of the row highlight
		' the same place.
		VarSelect.Location = New System.Drawing.Point(104, 408)
	End Sub
	
	Private Sub _txtFS_24_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_24.MouseDown
		' Row 24 at 424 matches _txtH_24 and _lblName_24.
		VarSelect.Location = New System.Drawing.Point(104, 424)
	End Sub
	
	Private Sub _txtFS_25_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtFS_25.MouseDown
		' Last txtFS row, 440, the same as _txtH_25 and _lblName_25.
		VarSelect.Location = New System.Drawing.Point(104, 440)
	End Sub
	
	''' <summary>
	''' Labels move the marker on Click, which comes only after the button is released over the
	''' label. Fields move it on MouseDown, as soon as the button is pressed. Either way, a row ends
	''' up with the same position.
	''' </summary>
	Private Sub _lblName_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_0.Click
		' Label row 0 uses 40, the same point as _txtFS_0. Click hands over a plain EventArgs with
		' no button or coordinates, so nothing about the click reaches this code except which
		' label raised it.
		VarSelect.Location = New System.Drawing.Point(104, 40)
	End Sub
	
	Private Sub _lblName_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_1.Click
		' Row 1 at 56, equal to _txtFS_1.
		VarSelect.Location = New System.Drawing.Point(104, 56)
	End Sub
	
	Private Sub _lblName_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_2.Click
		VarSelect.Location = New System.Drawing.Point(104, 72)
	End Sub
	
	Private Sub _lblName_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_3.Click
		' Row 3: 40 + 48 = 88, equal to _txtFS_3. A label and a field on the same row must keep
		' the same literal by hand.
		VarSelect.Location = New System.Drawing.Point(104, 88)
	End Sub
	
	Private Sub _lblName_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_4.Click
		VarSelect.Location = New System.Drawing.Point(104, 104)
	End Sub
	
	Private Sub _lblName_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_5.Click
		' Row 5: 40 + 80 = 120.
		VarSelect.Location = New System.Drawing.Point(104, 120)
	End Sub
	
	Private Sub _lblName_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_6.Click
		VarSelect.Location = New System.Drawing.Point(104, 136)
	End Sub
	
	Private Sub _lblName_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_7.Click
		' Row 7: 40 + 112 = 152.
		VarSelect.Location = New System.Drawing.Point(104, 152)
	End Sub
	
	Private Sub _lblName_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_8.Click
		VarSelect.Location = New System.Drawing.Point(104, 168)
	End Sub
	
	Private Sub _lblName_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_9.Click
		' Row 9: 40 + 144 = 184, the same as _txtFS_9.
		VarSelect.Location = New System.Drawing.Point(104, 184)
	End Sub
	
	''' <summary>
	''' Two-digit rows follow the same rule: row 10 gives 40 + 160 = 200.
	''' </summary>
	Private Sub _lblName_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_10.Click
		VarSelect.Location = New System.Drawing.Point(104, 200)
	End Sub
	
	Private Sub _lblName_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_11.Click
		' Row 11: 40 + 176 = 216.
		VarSelect.Location = New System.Drawing.Point(104, 216)
	End Sub
	
	Private Sub _lblName_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_12.Click
		VarSelect.Location = New System.Drawing.Point(104, 232)
	End Sub
	
	Private Sub _lblName_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_13.Click
		' Row 13: 40 + 208 = 248.
		VarSelect.Location = New System.Drawing.Point(104, 248)
	End Sub
	
	Private Sub _lblName_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_14.Click
		VarSelect.Location = New System.Drawing.Point(104, 264)
	End Sub
	
	Private Sub _lblName_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_15.Click
		' Row 15: 40 + 240 = 280.
		VarSelect.Location = New System.Drawing.Point(104, 280)
	End Sub
	
	Private Sub _lblName_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_16.Click
		VarSelect.Location = New System.Drawing.Point(104, 296)
	End Sub
	
	Private Sub _lblName_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_17.Click
		' Row 17: 40 + 272 = 312.
		VarSelect.Location = New System.Drawing.Point(104, 312)
	End Sub
	
	Private Sub _lblName_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_18.Click
		VarSelect.Location = New System.Drawing.Point(104, 328)
	End Sub
	
	Private Sub _lblName_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_19.Click
		' Row 19: 40 + 304 = 344.
		VarSelect.Location = New System.Drawing.Point(104, 344)
	End Sub
	
	Private Sub _lblName_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_20.Click
		VarSelect.Location = New System.Drawing.Point(104, 360)
	End Sub
	
	Private Sub _lblName_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_21.Click
		' Row 21: 40 + 336 = 376.
		VarSelect.Location = New System.Drawing.Point(104, 376)
	End Sub
	
	Private Sub _lblName_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_22.Click
		VarSelect.Location = New System.Drawing.Point(104, 392)
	End Sub
	
	Private Sub _lblName_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_23.Click
		' Row 23: 40 + 368 = 408, the same point as the two row-23 field handlers above.
		VarSelect.Location = New System.Drawing.Point(104, 408)
	End Sub
	
	Private Sub _lblName_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_24.Click
		' Row 24: 40 + 384 = 424.
		VarSelect.Location = New System.Drawing.Point(104, 424)
	End Sub
	
	Private Sub _lblName_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblName_25.Click
		' Last label row, 440. Adding a 27th row would need a new handler in each group at 40 + 16
		' * 26 = 456.
		VarSelect.Location = New System.Drawing.Point(104, 440)
	End Sub
	''' <summary>
	''' TextChanged fires on every change to Text, including each keystroke and any assignment made
	''' from code. Code that fills many fields therefore calls TextSelect once per field it changes.
	''' </summary>
	Private Sub _txtH_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_0.TextChanged
		' The first argument is the row, which must equal the number in the control's name. The
		' second is the column: 2 for every txtH field and 1 for every txtFS field. TextSelect is
		' not given the sender, so these two numbers are all it gets to tell which field changed.
		Call TextSelect(0, 2)
	End Sub
	''' <summary>
	''' Row numbers in these calls run 0 to 25 in the same order as the control names. A handler
	''' copied from its neighbour that keeps the old row number would report edits to the wrong row
	''' with no error.
	''' </summary>
	Private Sub _txtH_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_1.TextChanged
		' Row 1, column 2. The call runs inside the TextChanged event on the form's thread, so
		' TextSelect returns before the text box processes the next keystroke. A slow TextSelect
		' therefore delays typing in the field.
		Call TextSelect(1, 2)
	End Sub
	Private Sub _txtH_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_2.TextChanged
		' If TextSelect itself assigns the Text of any txtH or txtFS field, that field's
		' TextChanged handler runs again inside the outer call. TextSelect can then be re-entered
		' with a different row and column before the first call returns.
		Call TextSelect(2, 2)
	End Sub
	Private Sub _txtH_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_3.TextChanged
		Call TextSelect(3, 2)
	End Sub
	Private Sub _txtH_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_4.TextChanged
		' Row 4, column 2. Rows count from 0, so the fifth field down passes 4.
		Call TextSelect(4, 2)
	End Sub
	Private Sub _txtH_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_5.TextChanged
		Call TextSelect(5, 2)
	End Sub
	Private Sub _txtH_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_6.TextChanged
		Call TextSelect(6, 2)
	End Sub
	Private Sub _txtH_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_7.TextChanged
		' Row 7, column 2. No handler in this file moves the marker on a text change, so editing a
		' field by keyboard reaches TextSelect while the marker may still point at another row.
		Call TextSelect(7, 2)
	End Sub
	Private Sub _txtH_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_8.TextChanged
		Call TextSelect(8, 2)
	End Sub
	Private Sub _txtH_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_9.TextChanged
		Call TextSelect(9, 2)
	End Sub
	Private Sub _txtH_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_10.TextChanged
		' Row 10, column 2. The row is the plain literal 10, written by hand, not parsed from the
		' control's name at run time.
		Call TextSelect(10, 2)
	End Sub
	Private Sub _txtH_11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_11.TextChanged
		Call TextSelect(11, 2)
	End Sub
	Private Sub _txtH_12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_12.TextChanged
		Call TextSelect(12, 2)
	End Sub
	Private Sub _txtH_13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_13.TextChanged
		Call TextSelect(13, 2)
	End Sub
	Private Sub _txtH_14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_14.TextChanged
		' Row 14, column 2.
		Call TextSelect(14, 2)
	End Sub
	Private Sub _txtH_15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_15.TextChanged
		Call TextSelect(15, 2)
	End Sub
	Private Sub _txtH_16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_16.TextChanged
		Call TextSelect(16, 2)
	End Sub
	Private Sub _txtH_17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_17.TextChanged
		' Row 17, column 2. Copying this handler for a new row means changing the Handles clause
		' and this first argument together.
		Call TextSelect(17, 2)
	End Sub
	Private Sub _txtH_18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_18.TextChanged
		Call TextSelect(18, 2)
	End Sub
	Private Sub _txtH_19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_19.TextChanged
		Call TextSelect(19, 2)
	End Sub
	Private Sub _txtH_20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_20.TextChanged
		' Row 20, column 2.
		Call TextSelect(20, 2)
	End Sub
	Private Sub _txtH_21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_21.TextChanged
		Call TextSelect(21, 2)
	End Sub
	Private Sub _txtH_22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_22.TextChanged
		Call TextSelect(22, 2)
	End Sub
	Private Sub _txtH_23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_23.TextChanged
		Call TextSelect(23, 2)
	End Sub
	Private Sub _txtH_24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_24.TextChanged
		' Row 24, column 2.
		Call TextSelect(24, 2)
	End Sub
	Private Sub _txtH_25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtH_25.TextChanged
		' Row 25 is the last txtH row passed to TextSelect, matching the 26 rows of the grid.
		Call TextSelect(25, 2)
	End Sub
	''' <summary>
	''' txtFS fields pass column 1, and txtH fields pass column 2 for the same row. Swapping the
	''' column number in either group would make TextSelect handle one column's edits as the
	''' other's.
	''' </summary>
	Private Sub _txtFS_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_0.TextChanged
		' Row 0, column 1. The txtFS and txtH fields of one row reach TextSelect with the same
		' first argument and differ only in the second.
		Call TextSelect(0, 1)
	End Sub
	Private Sub _txtFS_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_1.TextChanged
		Call TextSelect(1, 1)
	End Sub
	Private Sub _txtFS_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_2.TextChanged
		Call TextSelect(2, 1)
	End Sub
	Private Sub _txtFS_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_3.TextChanged
		' Row 3, column 1.
		Call TextSelect(3, 1)
	End Sub
	Private Sub _txtFS_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_4.TextChanged
		Call TextSelect(4, 1)
	End Sub
	Private Sub _txtFS_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_5.TextChanged
		' Row 5, column 1. Rows 0 to 25 appear in this group too, so each row has one column-1 and
		' one column-2 caller.
		Call TextSelect(5, 1)
	End Sub
	Private Sub _txtFS_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_6.TextChanged
		Call TextSelect(6, 1)
	End Sub
	Private Sub _txtFS_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_7.TextChanged
		Call TextSelect(7, 1)
	End Sub
	Private Sub _txtFS_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_8.TextChanged
		' Row 8, column 1.
		Call TextSelect(8, 1)
	End Sub
	Private Sub _txtFS_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_9.TextChanged
		Call TextSelect(9, 1)
	End Sub
	Private Sub _txtFS_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_10.TextChanged
		' Row 10, column 1, paired with _txtH_10, which passes (10, 2).
		Call TextSelect(10, 1)
	End Sub
	Private Sub _txtFS_11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_11.TextChanged
		Call TextSelect(11, 1)
	End Sub
	Private Sub _txtFS_12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_12.TextChanged
		Call TextSelect(12, 1)
	End Sub
	Private Sub _txtFS_13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_13.TextChanged
		' Row 13, column 1.
		Call TextSelect(13, 1)
	End Sub
	Private Sub _txtFS_14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_14.TextChanged
		Call TextSelect(14, 1)
	End Sub
	Private Sub _txtFS_15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_15.TextChanged
		Call TextSelect(15, 1)
	End Sub
	Private Sub _txtFS_16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_16.TextChanged
		' Row 16, column 1. Like every handler here, it ignores sender and e and passes only the
		' two numbers.
		Call TextSelect(16, 1)
	End Sub
	Private Sub _txtFS_17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_17.TextChanged
		Call TextSelect(17, 1)
	End Sub
	Private Sub _txtFS_18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_18.TextChanged
		Call TextSelect(18, 1)
	End Sub
	Private Sub _txtFS_19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_19.TextChanged
		' Row 19, column 1.
		Call TextSelect(19, 1)
	End Sub
	Private Sub _txtFS_20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_20.TextChanged
		Call TextSelect(20, 1)
	End Sub
	Private Sub _txtFS_21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_21.TextChanged
		Call TextSelect(21, 1)
	End Sub
	Private Sub _txtFS_22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_22.TextChanged
		' Row 22, column 1, the same row number that the row-22 MouseDown handlers above place at
		' Y = 392.
		Call TextSelect(22, 1)
	End Sub
	Private Sub _txtFS_23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_23.TextChanged
		Call TextSelect(23, 1)
	End Sub
	Private Sub _txtFS_24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_24.TextChanged
		' Row 24, column 1.
		Call TextSelect(24, 1)
	End Sub
	Private Sub _txtFS_25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtFS_25.TextChanged
		' Row 25 is the last txtFS row passed to TextSelect.
		Call TextSelect(25, 1)
	End Sub
End Class
