Public Class frmProgress

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		'assign the values to progress bar
		ProgressBar1.Value = General.Progress.Value
		' assign the title to progress label
		lblProgress.Text = General.Progress.Title
		' assign the progress bar maximum value
		ProgressBar1.Maximum = General.Progress.MaxValue

	End Sub

	Public Sub Message_Switch()
		' if it is type message then
		If General.Progress.Message = True Then
			' then enable the message box and show it and display different message box
			PanelProgress.Enabled = False
			PanelProgress.Visible = False
		Else
			' disable the message box so progress bar and title can be shown
			PanelProgress.Enabled = True
			PanelProgress.Visible = True
			'bring progress bar to font so no other labels interefers
			PanelProgress.BringToFront()
		End If
	End Sub
	Private Sub Timer1_Tick(ByVal sender As System.Object, _
	  ByVal e As System.EventArgs) Handles Timer1.Tick

		Try
			' Each Updater call yields one refresh, because the timer is switched off here and
			' never switched back on in this handler.
			Timer1.Enabled = False

			' A zero value means no transfer is running, so the timer is left off and no
			' further update happens until Updater runs again.
			If General.Progress.Value = 0 Then Exit Sub

			'Control Progress bar max value to prevent error
			If ProgressBar1.Maximum <= General.Progress.Value Then
				ProgressBar1.Value = ProgressBar1.Maximum
			Else
				ProgressBar1.Value = General.Progress.Value
			End If

			lblProgress.Text = General.Progress.Title

			Application.DoEvents()

		Catch
		End Try
	End Sub
	Public Sub Updater()
		Timer1.Enabled = True

		'Message_Switch: Adjust visiblity for message stuff
		Message_Switch()

		' set the progress bar maximum value
		ProgressBar1.Maximum = General.Progress.MaxValue

		'just assign the title of label
		lblProgress.Text = General.Progress.Title

		' if progress heading is none then give some sensible message
		If General.Progress.Heading = "" Then
			Me.Text = "Communication Progress"
		Else
			Me.Text = General.Progress.Heading
		End If

	End Sub
	Public Sub Progress_Loop()
		General.Progress.Value = 1

		' adjust visibility for message stuff
		Message_Switch()

		' if we dont have message switch on the show progress etc
		If General.Progress.Message = False Then

			'set the progress bar step by one
			ProgressBar1.Step = 1

			'set the max value of progress bar
			ProgressBar1.Maximum = General.Progress.MaxValue

			'set initial value of progress bar to the progress value
			ProgressBar1.Value = General.Progress.Value

			' assign the title to progress label
			lblProgress.Text = General.Progress.Title
		Else
			lblMessage.Text = General.Progress.Title
		End If

		' if progress heading is none then give some sensible message
		If General.Progress.Heading = "" Then
			Me.Text = "Communication Progress"
		Else
			Me.Text = General.Progress.Heading
		End If

		' set the time interval for the speed timer as specified in progress structure
		Speed_timer.Interval = General.Progress.Speed
		'enable the speed timer
		Speed_timer.Enabled = True

		Application.DoEvents()

	End Sub
	Private Sub Speed_timer_Tick(ByVal sender As System.Object, _
	  ByVal e As System.EventArgs) Handles Speed_timer.Tick

		Try
			' Stopped while the tick runs and restarted only below, so the loop ends by itself
			' once the value reaches the maximum.
			Speed_timer.Enabled = False
			'if the progress value is bigger than or equal to maximum number of progress
			If General.Progress.Value >= General.Progress.MaxValue Then
				' then exit from the progress loop
				'set the progress value to zero
				General.Progress.Value = 0
				'  set the maximum value of progress to zero
				General.Progress.MaxValue = 0
				' set the message switch to False
				General.Progress.Message = False
				'Message_Switch : adjust the visibility control of progress bar and label and other stuff.
				Message_Switch()
				'empty the heading
				General.Progress.Heading = ""
				' empty the label value
				General.Progress.Title = ""
				'hide the Progress
				Me.Hide()
			Else
				' Every speed timer interval it takes the last progress value and increases it by one
				' while the current progress value is less than the max progress value
				General.Progress.Value = General.Progress.Value + 1
				ProgressBar1.PerformStep()
				Speed_timer.Enabled = True
			End If
		Catch
		End Try


	End Sub
	' Callers set ProgressTxt, ProgressValue = 0 and ProgressMax, then start this timer; each tick
	' shows the text and one more step, and at ProgressMax the text is emptied and the window closes.
	Private Sub Progress_Timer_Tick(ByVal sender As System.Object, _
	  ByVal e As System.EventArgs) Handles Progress_Timer.Tick

		lblProgress.Text = ProgressTxt
		If ProgressValue >= ProgressMax Then
			Progress_Timer.Enabled = False
			ProgressTxt = ""
			Me.Close()
		Else
			ProgressValue = ProgressValue + 1
			ProgressBar1.Maximum = ProgressMax
			ProgressBar1.Value = ProgressValue
		End If
	End Sub
End Class
