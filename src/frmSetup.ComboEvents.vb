Option Strict Off
Option Explicit On
Partial Friend Class frmSetup
	Inherits System.Windows.Forms.Form
	'-----------------------------------------------------------------------------------------------------------------------------------------------------------
	'DIMENSION INITIALIZATION
	'------------------------------------------------------------------------------------------------------------
	Private Sub _comBG_16_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_16.SelectedValueChanged
		' Every SelectedValueChanged handler here first checks Load_Data. Windows Forms raises
		' SelectedValueChanged when code sets a selection, not only when the user picks one. While
		' Load_Data is True, the form can fill these combo boxes without each assignment calling
		' ComboSelect. Load_Data must be set before the first combo value is assigned and cleared
		' only after the last one, or ComboSelect is called during the load. While Load_Data is
		' True, a change the user makes is also ignored here, with no later retry.
		If Not Load_Data Then  ComboSelect(16,1)
	End Sub
	''' <summary>
	''' The method is bound to _comBG_17 only by its Handles clause. The row 17 is typed into the
	''' call and is not read from sender. Renaming the control, or copying this handler for another
	''' control, means changing both the Handles name and the row argument. A mismatch still
	''' compiles and sends a different row to ComboSelect.
	''' </summary>
	Private Sub _comBG_17_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_17.SelectedValueChanged
		' Only the value Load_Data has at the moment the event is raised counts. An assignment
		' made one statement after the flag is cleared already reaches ComboSelect.
		If Not Load_Data Then  ComboSelect(17,1)
	End Sub
	''' <summary>
	''' ComboSelect runs inside the event, before control returns to the code or user action that
	''' changed the selection. If ComboSelect itself sets the selection of one of these combo boxes
	''' while Load_Data is False, that box's handler runs again inside the first call.
	''' </summary>
	Private Sub _comBG_18_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_18.SelectedValueChanged
		' For example, if ComboSelect(18, 1) changed the selection of _comBG_19, the row 19
		' handler would call ComboSelect(19, 1) before ComboSelect(18, 1) returned.
		If Not Load_Data Then  ComboSelect(18,1)
	End Sub
	''' <summary>
	''' This handler and the _comBG_19 Click handler are driven by different events. Choosing an
	''' entry with the arrow keys changes the selection and calls ComboSelect(19, 1), but it moves
	''' no marker, because no Click is raised.
	''' </summary>
	Private Sub _comBG_19_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_19.SelectedValueChanged
		' Nothing about the chosen entry is passed on. The row and group numbers are all that this
		' handler hands to ComboSelect.
		If Not Load_Data Then  ComboSelect(19,1)
	End Sub
	''' <summary>
	''' The guard relies on Load_Data being Boolean. With Option Strict Off an Integer flag would
	''' also compile, and Not would flip its bits: Not 1 gives -2, which is non-zero and so counts
	''' as True. The call would then go through even while the flag is set.
	''' </summary>
	Private Sub _comBG_20_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_20.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(20,1)
	End Sub
	''' <summary>
	''' An exception thrown by ComboSelect is not caught here. It passes out of this handler into
	''' whatever changed the selection: the assigning code, or the form's message loop for a user
	''' change.
	''' </summary>
	Private Sub _comBG_21_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_21.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(21,1)
	End Sub
	''' <summary>
	''' Row 22 of group 1 gives ComboSelect(22, 1). The row is the first argument and the group the
	''' second in every call here.
	''' </summary>
	Private Sub _comBG_22_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_22.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(22,1)
	End Sub
	Private Sub _comBG_23_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_23.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(23,1)
	End Sub
	''' <summary>
	''' Each _comBG selection handler shown passes group 1 with the same one-line pattern. Within a
	''' group, the calls differ only in their first argument.
	''' </summary>
	Private Sub _comBG_24_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_24.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(24,1)
	End Sub
	''' <summary>
	''' Row 25 is the highest row any handler here passes to ComboSelect, and 0 the lowest. From
	''' these handlers, ComboSelect sees rows only in the range 0 to 25.
	''' </summary>
	Private Sub _comBG_25_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_25.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(25,1)
	End Sub
	''' <summary>
	''' The _comP handlers use group 2 for rows 0 to 25. The same row number occurs in all three
	''' groups, so the group argument is the only thing that tells, for example, _comBG_16, _comP_16
	''' and _comEx_16 apart in their calls.
	''' </summary>
	Private Sub _comP_0_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_0.SelectedValueChanged
		' Argument order is row, then group. Swapped, this call would become ComboSelect(2, 0),
		' and no handler in this form passes group 0.
		If Not Load_Data Then  ComboSelect(0,2)
	End Sub
	''' <summary>
	''' For _comP_1 the call is ComboSelect(1, 2). A copied handler that changes the control name to
	''' a _comEx one but leaves the group at 2 would send that control's changes to group 2, with no
	''' compile error.
	''' </summary>
	Private Sub _comP_1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_1.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(1,2)
	End Sub
	Private Sub _comP_2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_2.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(2,2)
	End Sub
	''' <summary>
	''' Row 3 of group 2 gives ComboSelect(3, 2). The same Load_Data check decides whether it runs.
	''' </summary>
	Private Sub _comP_3_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_3.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(3,2)
	End Sub
	Private Sub _comP_4_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_4.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(4,2)
	End Sub
	''' <summary>
	''' Setting a combo box's DataSource can also change its selected value and raise this event.
	''' That step needs the same Load_Data cover as a plain assignment of the selection.
	''' </summary>
	Private Sub _comP_5_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_5.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(5,2)
	End Sub
	Private Sub _comP_6_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_6.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(6,2)
	End Sub
	Private Sub _comP_7_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_7.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(7,2)
	End Sub
	Private Sub _comP_8_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_8.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(8,2)
	End Sub
	Private Sub _comP_9_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_9.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(9,2)
	End Sub
	''' <summary>
	''' The handlers of one row do not consult one another. A change to _comP_10 calls
	''' ComboSelect(10, 2) whatever _comBG_10 or _comEx_10 currently hold.
	''' </summary>
	Private Sub _comP_10_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_10.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(10,2)
	End Sub
	Private Sub _comP_11_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_11.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(11,2)
	End Sub
	''' <summary>
	''' Row 12 in group 2 gives ComboSelect(12, 2).
	''' </summary>
	Private Sub _comP_12_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_12.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(12,2)
	End Sub
	Private Sub _comP_13_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_13.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(13,2)
	End Sub
	Private Sub _comP_14_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_14.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(14,2)
	End Sub
	Private Sub _comP_15_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_15.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(15,2)
	End Sub
	''' <summary>
	''' _comP_16 and _comBG_16 both produce calls for row 16, with groups 2 and 1. If both
	''' selections change in one step while Load_Data is False, ComboSelect runs twice, in the order
	''' the two selections were set.
	''' </summary>
	Private Sub _comP_16_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_16.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(16,2)
	End Sub
	Private Sub _comP_17_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_17.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(17,2)
	End Sub
	Private Sub _comP_18_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_18.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(18,2)
	End Sub
	Private Sub _comP_19_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_19.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(19,2)
	End Sub
	Private Sub _comP_20_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_20.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(20,2)
	End Sub
	Private Sub _comP_21_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_21.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(21,2)
	End Sub
	Private Sub _comP_22_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_22.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(22,2)
	End Sub
	Private Sub _comP_23_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_23.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(23,2)
	End Sub
	Private Sub _comP_24_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_24.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(24,2)
	End Sub
	''' <summary>
	''' _comP_25 is the last of group 2, which has 26 handlers for rows 0 through 25.
	''' </summary>
	Private Sub _comP_25_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_25.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(25,2)
	End Sub
	''' <summary>
	''' The _comEx handlers use group 3 for rows 0 to 25, following the same guard and argument
	''' rules as the _comBG and _comP handlers above.
	''' </summary>
	Private Sub _comEx_0_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_0.SelectedValueChanged
		' For _comEx_0 the call is ComboSelect(0, 3). The _comP and _comEx row 0 handlers pass row
		' 0 as an ordinary row number, like any other.
		If Not Load_Data Then  ComboSelect(0,3)
	End Sub
	Private Sub _comEx_1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_1.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(1,3)
	End Sub
	Private Sub _comEx_2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_2.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(2,3)
	End Sub
	Private Sub _comEx_3_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_3.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(3,3)
	End Sub
	Private Sub _comEx_4_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_4.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(4,3)
	End Sub
	Private Sub _comEx_5_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_5.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(5,3)
	End Sub
	''' <summary>
	''' For SelectedValueChanged the EventArgs e carries no data and is ignored. The new value has
	''' to be read from the control itself.
	''' </summary>
	Private Sub _comEx_6_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_6.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(6,3)
	End Sub
	''' <summary>
	''' Row 7 of group 3 gives ComboSelect(7, 3).
	''' </summary>
	Private Sub _comEx_7_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_7.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(7,3)
	End Sub
	Private Sub _comEx_8_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_8.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(8,3)
	End Sub
	Private Sub _comEx_9_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_9.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(9,3)
	End Sub
	Private Sub _comEx_10_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_10.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(10,3)
	End Sub
	Private Sub _comEx_11_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_11.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(11,3)
	End Sub
	''' <summary>
	''' Both arguments are literals, so each handler always names one fixed row and group pair. For
	''' _comEx_12 that pair is row 12 of group 3.
	''' </summary>
	Private Sub _comEx_12_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_12.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(12,3)
	End Sub
	Private Sub _comEx_13_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_13.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(13,3)
	End Sub
	Private Sub _comEx_14_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_14.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(14,3)
	End Sub
	''' <summary>
	''' Row 15 of group 3 gives ComboSelect(15, 3).
	''' </summary>
	Private Sub _comEx_15_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_15.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(15,3)
	End Sub
	Private Sub _comEx_16_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_16.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(16,3)
	End Sub
	Private Sub _comEx_17_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_17.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(17,3)
	End Sub
	''' <summary>
	''' Each change is handled as it happens, with no batching. Picking entries in _comEx_18 and
	''' then _comEx_19 gives two separate calls, ComboSelect(18, 3) followed by ComboSelect(19, 3).
	''' </summary>
	Private Sub _comEx_18_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_18.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(18,3)
	End Sub
	Private Sub _comEx_19_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_19.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(19,3)
	End Sub
	Private Sub _comEx_20_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_20.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(20,3)
	End Sub
	''' <summary>
	''' Row 21 in group 3 gives ComboSelect(21, 3).
	''' </summary>
	Private Sub _comEx_21_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_21.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(21,3)
	End Sub
	Private Sub _comEx_22_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_22.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(22,3)
	End Sub
	Private Sub _comEx_23_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_23.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(23,3)
	End Sub
	Private Sub _comEx_24_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_24.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(24,3)
	End Sub
	''' <summary>
	''' _comEx_25 is the last selection handler. From here on, the handlers only move VarSelect and
	''' never call ComboSelect, so a click alone changes no data.
	''' </summary>
	Private Sub _comEx_25_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_25.SelectedValueChanged
		If Not Load_Data Then  ComboSelect(25,3)
	End Sub


	''' <summary>
	''' Every marker position below follows one rule: X = 104 and Y = 40 + 16 × row, where row is
	''' the number in the control's name. Row 0 gives 40, row 1 gives 56, and row 5 gives 40 + 80 =
	''' 120. Nothing here reads the clicked control's own position. If rows are moved, added or
	''' respaced in the designer, the marker no longer lines up, and every constant in these
	''' handlers has to be edited by hand to the new spacing.
	''' </summary>
	Private Sub _comBG_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_0.Click
		' Row 0 is the top of the list, so 40 is the smallest Y any handler here sets.
		VarSelect.Location = New System.Drawing.Point(104, 40)
	End Sub
	''' <summary>
	''' Location is measured in the client coordinates of VarSelect's parent control. These numbers
	''' hold only while VarSelect keeps that parent. Inside a different container, the marker would
	''' be offset by that container's position.
	''' </summary>
	Private Sub _comBG_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_1.Click
		VarSelect.Location = New System.Drawing.Point(104, 56)
	End Sub
	''' <summary>
	''' Row 2: 40 + 2 × 16 = 72. Going the other way, (72 − 40) / 16 = 2 gives the row back, which
	''' is a quick check when editing any of these constants.
	''' </summary>
	Private Sub _comBG_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_2.Click
		VarSelect.Location = New System.Drawing.Point(104, 72)
	End Sub
	Private Sub _comBG_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_3.Click
		VarSelect.Location = New System.Drawing.Point(104, 88)
	End Sub
	Private Sub _comBG_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_4.Click
		VarSelect.Location = New System.Drawing.Point(104, 104)
	End Sub
	Private Sub _comBG_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_5.Click
		VarSelect.Location = New System.Drawing.Point(104, 120)
	End Sub
	''' <summary>
	''' Setting Location replaces both coordinates at once. X stays 104 in every handler here, so
	''' the marker moves only up and down, and clicking the row it is already on leaves it where it
	''' is.
	''' </summary>
	Private Sub _comBG_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_6.Click
		VarSelect.Location = New System.Drawing.Point(104, 136)
	End Sub
	Private Sub _comBG_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_7.Click
		VarSelect.Location = New System.Drawing.Point(104, 152)
	End Sub
	Private Sub _comBG_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_8.Click
		VarSelect.Location = New System.Drawing.Point(104, 168)
	End Sub
	Private Sub _comBG_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_9.Click
		VarSelect.Location = New System.Drawing.Point(104, 184)
	End Sub
	Private Sub _comBG_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_10.Click
		' Row 10: 40 + 10 × 16 = 200.
		VarSelect.Location = New System.Drawing.Point(104, 200)
	End Sub
	''' <summary>
	''' Each Click handler only moves the marker. It neither reads Load_Data nor calls ComboSelect,
	''' so the loading guard does not apply to it and it runs even while Load_Data is True.
	''' </summary>
	Private Sub _comBG_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_11.Click
		VarSelect.Location = New System.Drawing.Point(104, 216)
	End Sub
	Private Sub _comBG_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_12.Click
		VarSelect.Location = New System.Drawing.Point(104, 232)
	End Sub
	''' <summary>
	''' Row 13: 40 + 13 × 16 = 248.
	''' </summary>
	Private Sub _comBG_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_13.Click
		VarSelect.Location = New System.Drawing.Point(104, 248)
	End Sub
	Private Sub _comBG_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_14.Click
		VarSelect.Location = New System.Drawing.Point(104, 264)
	End Sub
	Private Sub _comBG_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_15.Click
		VarSelect.Location = New System.Drawing.Point(104, 280)
	End Sub
	''' <summary>
	''' Row 16: 40 + 16 × 16 = 296. Clicking _comBG_16 moves the marker here. Choosing a new entry
	''' in that box calls ComboSelect(16, 1) through the separate SelectedValueChanged handler
	''' above.
	''' </summary>
	Private Sub _comBG_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_16.Click
		VarSelect.Location = New System.Drawing.Point(104, 296)
	End Sub
	Private Sub _comBG_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_17.Click
		VarSelect.Location = New System.Drawing.Point(104, 312)
	End Sub
	Private Sub _comBG_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_18.Click
		VarSelect.Location = New System.Drawing.Point(104, 328)
	End Sub
	Private Sub _comBG_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_19.Click
		VarSelect.Location = New System.Drawing.Point(104, 344)
	End Sub
	''' <summary>
	''' None of these handlers stores the last clicked row. VarSelect.Location is the only record of
	''' it, so code that needs the row has to compute (Y − 40) / 16, for example (360 − 40) / 16 =
	''' 20.
	''' </summary>
	Private Sub _comBG_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_20.Click
		VarSelect.Location = New System.Drawing.Point(104, 360)
	End Sub
	Private Sub _comBG_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_21.Click
		VarSelect.Location = New System.Drawing.Point(104, 376)
	End Sub
	Private Sub _comBG_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_22.Click
		VarSelect.Location = New System.Drawing.Point(104, 392)
	End Sub
	''' <summary>
	''' Row 23: 40 + 23 × 16 = 408.
	''' </summary>
	Private Sub _comBG_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_23.Click
		VarSelect.Location = New System.Drawing.Point(104, 408)
	End Sub
	Private Sub _comBG_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_24.Click
		VarSelect.Location = New System.Drawing.Point(104, 424)
	End Sub
	Private Sub _comBG_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comBG_25.Click
		' Row 25 is the last row in each combo box group: 40 + 25 × 16 = 440, the largest Y set
		' anywhere here.
		VarSelect.Location = New System.Drawing.Point(104, 440)
	End Sub

	''' <summary>
	''' The _comP click handlers set the same Y as the _comBG handler with the same row number. The
	''' marker therefore shows only the row, not which of the controls in that row was clicked.
	''' Whichever control was clicked last decides the position.
	''' </summary>
	Private Sub _comP_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_0.Click
		' The Y values run 40, 56, 72 and so on up to 440, one step of 16 per row. A gap or a
		' repeat in this sequence means a constant was typed for the wrong row.
		VarSelect.Location = New System.Drawing.Point(104, 40)
	End Sub
	Private Sub _comP_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_1.Click
		VarSelect.Location = New System.Drawing.Point(104, 56)
	End Sub
	Private Sub _comP_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_2.Click
		VarSelect.Location = New System.Drawing.Point(104, 72)
	End Sub
	Private Sub _comP_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_3.Click
		VarSelect.Location = New System.Drawing.Point(104, 88)
	End Sub
	Private Sub _comP_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_4.Click
		VarSelect.Location = New System.Drawing.Point(104, 104)
	End Sub
	Private Sub _comP_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_5.Click
		VarSelect.Location = New System.Drawing.Point(104, 120)
	End Sub
	Private Sub _comP_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_6.Click
		VarSelect.Location = New System.Drawing.Point(104, 136)
	End Sub
	''' <summary>
	''' Row 7: 40 + 7 × 16 = 152, as for _comBG_7.
	''' </summary>
	Private Sub _comP_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_7.Click
		VarSelect.Location = New System.Drawing.Point(104, 152)
	End Sub
	Private Sub _comP_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_8.Click
		VarSelect.Location = New System.Drawing.Point(104, 168)
	End Sub
	Private Sub _comP_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_9.Click
		VarSelect.Location = New System.Drawing.Point(104, 184)
	End Sub
	Private Sub _comP_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_10.Click
		VarSelect.Location = New System.Drawing.Point(104, 200)
	End Sub
	Private Sub _comP_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_11.Click
		VarSelect.Location = New System.Drawing.Point(104, 216)
	End Sub
	Private Sub _comP_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_12.Click
		' Row 12: 40 + 12 × 16 = 232. The difference from the row 11 handler, 232 − 216 = 16, is
		' the spacing shared by every pair of neighbouring rows here.
		VarSelect.Location = New System.Drawing.Point(104, 232)
	End Sub
	Private Sub _comP_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_13.Click
		VarSelect.Location = New System.Drawing.Point(104, 248)
	End Sub
	Private Sub _comP_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_14.Click
		VarSelect.Location = New System.Drawing.Point(104, 264)
	End Sub
	Private Sub _comP_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_15.Click
		VarSelect.Location = New System.Drawing.Point(104, 280)
	End Sub
	Private Sub _comP_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_16.Click
		VarSelect.Location = New System.Drawing.Point(104, 296)
	End Sub
	Private Sub _comP_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_17.Click
		VarSelect.Location = New System.Drawing.Point(104, 312)
	End Sub
	Private Sub _comP_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_18.Click
		' These are fixed pixel values set at run time. If the form scales its controls at run
		' time, for example for display resolution, these values are not scaled with them.
		VarSelect.Location = New System.Drawing.Point(104, 328)
	End Sub
	Private Sub _comP_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_19.Click
		VarSelect.Location = New System.Drawing.Point(104, 344)
	End Sub
	Private Sub _comP_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_20.Click
		VarSelect.Location = New System.Drawing.Point(104, 360)
	End Sub
	''' <summary>
	''' Row 21: 40 + 21 × 16 = 376.
	''' </summary>
	Private Sub _comP_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_21.Click
		VarSelect.Location = New System.Drawing.Point(104, 376)
	End Sub
	Private Sub _comP_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_22.Click
		VarSelect.Location = New System.Drawing.Point(104, 392)
	End Sub
	Private Sub _comP_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_23.Click
		VarSelect.Location = New System.Drawing.Point(104, 408)
	End Sub
	Private Sub _comP_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_24.Click
		VarSelect.Location = New System.Drawing.Point(104, 424)
	End Sub
	Private Sub _comP_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comP_25.Click
		' Row 25 is set to 440 here, the same value as _comBG_25 and _comEx_25.
		VarSelect.Location = New System.Drawing.Point(104, 440)
	End Sub

	''' <summary>
	''' The _comEx click handlers repeat the same row-to-Y table, with X = 104. A change to the
	''' spacing has to be made in all four handler sets, including the _txtH ones below, or clicks
	''' on different controls in one row will put the marker in different places.
	''' </summary>
	Private Sub _comEx_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_0.Click
		' X is 104 for every row and every group. The marker's column is the same whether a
		' _comBG, _comP or _comEx control was clicked.
		VarSelect.Location = New System.Drawing.Point(104, 40)
	End Sub
	Private Sub _comEx_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_1.Click
		VarSelect.Location = New System.Drawing.Point(104, 56)
	End Sub
	Private Sub _comEx_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_2.Click
		VarSelect.Location = New System.Drawing.Point(104, 72)
	End Sub
	Private Sub _comEx_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_3.Click
		VarSelect.Location = New System.Drawing.Point(104, 88)
	End Sub
	Private Sub _comEx_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_4.Click
		VarSelect.Location = New System.Drawing.Point(104, 104)
	End Sub
	Private Sub _comEx_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_5.Click
		VarSelect.Location = New System.Drawing.Point(104, 120)
	End Sub
	''' <summary>
	''' Row 6: 40 + 6 × 16 = 136.
	''' </summary>
	Private Sub _comEx_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_6.Click
		VarSelect.Location = New System.Drawing.Point(104, 136)
	End Sub
	Private Sub _comEx_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_7.Click
		VarSelect.Location = New System.Drawing.Point(104, 152)
	End Sub
	Private Sub _comEx_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_8.Click
		VarSelect.Location = New System.Drawing.Point(104, 168)
	End Sub
	Private Sub _comEx_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_9.Click
		VarSelect.Location = New System.Drawing.Point(104, 184)
	End Sub
	Private Sub _comEx_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_10.Click
		VarSelect.Location = New System.Drawing.Point(104, 200)
	End Sub
	''' <summary>
	''' Row 11: (216 − 40) / 16 = 11, matching the control's name.
	''' </summary>
	Private Sub _comEx_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_11.Click
		VarSelect.Location = New System.Drawing.Point(104, 216)
	End Sub
	Private Sub _comEx_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_12.Click
		VarSelect.Location = New System.Drawing.Point(104, 232)
	End Sub
	Private Sub _comEx_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_13.Click
		VarSelect.Location = New System.Drawing.Point(104, 248)
	End Sub
	Private Sub _comEx_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_14.Click
		VarSelect.Location = New System.Drawing.Point(104, 264)
	End Sub
	Private Sub _comEx_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_15.Click
		VarSelect.Location = New System.Drawing.Point(104, 280)
	End Sub
	''' <summary>
	''' Row 16 of group 3: (296 − 40) / 16 = 16, the number in _comEx_16.
	''' </summary>
	Private Sub _comEx_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_16.Click
		VarSelect.Location = New System.Drawing.Point(104, 296)
	End Sub
	Private Sub _comEx_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_17.Click
		VarSelect.Location = New System.Drawing.Point(104, 312)
	End Sub
	Private Sub _comEx_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_18.Click
		VarSelect.Location = New System.Drawing.Point(104, 328)
	End Sub
	Private Sub _comEx_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_19.Click
		VarSelect.Location = New System.Drawing.Point(104, 344)
	End Sub
	Private Sub _comEx_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_20.Click
		VarSelect.Location = New System.Drawing.Point(104, 360)
	End Sub
	''' <summary>
	''' Row 21: 376, the same value as for the text box of that row below.
	''' </summary>
	Private Sub _comEx_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_21.Click
		VarSelect.Location = New System.Drawing.Point(104, 376)
	End Sub
	Private Sub _comEx_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_22.Click
		VarSelect.Location = New System.Drawing.Point(104, 392)
	End Sub
	Private Sub _comEx_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_23.Click
		VarSelect.Location = New System.Drawing.Point(104, 408)
	End Sub
	Private Sub _comEx_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_24.Click
		VarSelect.Location = New System.Drawing.Point(104, 424)
	End Sub
	Private Sub _comEx_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _comEx_25.Click
		' The last _comEx click handler. 440 is 25 steps of 16 below the row 0 value of 40.
		VarSelect.Location = New System.Drawing.Point(104, 440)
	End Sub

	''' <summary>
	''' The text boxes use MouseDown rather than Click, so the marker moves when the mouse button is
	''' pressed. This includes a press that starts a text selection. MouseDown, like Click, is not
	''' raised when focus arrives from the keyboard.
	''' </summary>
	Private Sub _txtH_0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_0.MouseDown
		' The MouseEventArgs e is ignored. A press of any mouse button, including the first press
		' of a double-click, moves the marker, and where the press lands inside the text box makes
		' no difference.
		VarSelect.Location = New System.Drawing.Point(104, 40)
	End Sub
	Private Sub _txtH_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_1.MouseDown
		' Row 1: 56, the same value as the combo box handlers for row 1. The text box and the
		' combo boxes of a row share one marker position.
		VarSelect.Location = New System.Drawing.Point(104, 56)
	End Sub
	Private Sub _txtH_2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_2.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 72)
	End Sub
	Private Sub _txtH_3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_3.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 88)
	End Sub
	Private Sub _txtH_4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_4.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 104)
	End Sub
	''' <summary>
	''' Nothing here calls ComboSelect or reads the text. Pressing in a text box only moves the
	''' marker, and edits made in the box do not pass through these handlers.
	''' </summary>
	Private Sub _txtH_5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_5.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 120)
	End Sub
	Private Sub _txtH_6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_6.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 136)
	End Sub
	Private Sub _txtH_7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_7.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 152)
	End Sub
	Private Sub _txtH_8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_8.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 168)
	End Sub
	Private Sub _txtH_9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_9.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 184)
	End Sub
	''' <summary>
	''' Row 10: 40 + 10 × 16 = 200, the same value the _comBG_10 handler shows.
	''' </summary>
	Private Sub _txtH_10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_10.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 200)
	End Sub
	Private Sub _txtH_11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_11.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 216)
	End Sub
	''' <summary>
	''' Row 12: 232.
	''' </summary>
	Private Sub _txtH_12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_12.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 232)
	End Sub
	Private Sub _txtH_13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_13.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 248)
	End Sub
	Private Sub _txtH_14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_14.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 264)
	End Sub
	Private Sub _txtH_15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_15.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 280)
	End Sub
	''' <summary>
	''' Row 16 of the text boxes: 296.
	''' </summary>
	Private Sub _txtH_16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_16.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 296)
	End Sub
	Private Sub _txtH_17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_17.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 312)
	End Sub
	''' <summary>
	''' Row 18: 40 + 18 × 16 = 328.
	''' </summary>
	Private Sub _txtH_18_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_18.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 328)
	End Sub
	Private Sub _txtH_19_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_19.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 344)
	End Sub
	''' <summary>
	''' Row 20: (360 − 40) / 16 = 20.
	''' </summary>
	Private Sub _txtH_20_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_20.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 360)
	End Sub
	''' <summary>
	''' Row 21: 40 + 21 × 16 = 376, the same Y as _comBG_21, _comP_21 and _comEx_21.
	''' </summary>
	Private Sub _txtH_21_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txtH_21.MouseDown
		VarSelect.Location = New System.Drawing.Point(104, 376)
	End Sub
End Class
