Option Strict Off
Option Explicit On

Public Class frmConvertHex_to_FDL
	Inherits System.Windows.Forms.Form

	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click

		Me.Close()

	End Sub

	Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click

		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

		With C2General_old.FWData
			' ReDim without Preserve gives a fresh 551 by 67 array, so every conversion starts
			' from cleared data.
			ReDim .FWD(550, 66)
		End With

		With OpenFileDialog1
			' Set the dialog's initial directory to the \FW\ folder.
			.InitialDirectory = C2General_old.App.Path & "\FW\"

			' Set the dialog box filter to display only files with
			' extension hex.
			.Filter = "WELDAVIK FirmWare HEX Files (*.HEX)|*.HEX"
			' Set the default extension to hex.
			.DefaultExt = ".hex"

			' FilterIndex counts from 1, so this picks the only HEX filter.
			.FilterIndex = 1

			' Show the dialog box.
			Dim dlgResult As System.Windows.Forms.DialogResult = .ShowDialog()

			' If the user selected a file with the dialog, convert it
			' and show the progress in the label.
			If dlgResult <> System.Windows.Forms.DialogResult.OK OrElse .FileName = "" Then
				Me.Cursor = System.Windows.Forms.Cursors.Arrow
			Else
				Call General.GoFWConv_Hew_to_FDL(Me.Label1, Me.cmdClose, OpenFileDialog1.FileName)
				Me.Cursor = System.Windows.Forms.Cursors.Arrow
			End If

		End With

	End Sub
	''' <summary>
	''' Clearing on load keeps the designer text "Label1" from showing.
	''' </summary>
	Private Sub frmConvert_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'Clear the file name display
		Me.Label1.Text = ""

	End Sub
End Class
