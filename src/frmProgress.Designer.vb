Partial Class frmProgress
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
	Friend WithEvents lblProgress As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Speed_timer As System.Windows.Forms.Timer
	Public WithEvents Progress_Timer As System.Windows.Forms.Timer
	Friend WithEvents lblMessage As System.Windows.Forms.Label
	Friend WithEvents PanelProgress As System.Windows.Forms.Panel
	Friend WithEvents PanelBG As System.Windows.Forms.Panel
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmProgress))
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
		Me.lblProgress = New System.Windows.Forms.Label
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Speed_timer = New System.Windows.Forms.Timer(Me.components)
		Me.Progress_Timer = New System.Windows.Forms.Timer(Me.components)
		Me.lblMessage = New System.Windows.Forms.Label
		Me.PanelBG = New System.Windows.Forms.Panel
		Me.PanelProgress = New System.Windows.Forms.Panel
		Me.GroupBox1.SuspendLayout()
		Me.PanelBG.SuspendLayout()
		Me.PanelProgress.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.ProgressBar1)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(296, 40)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.TabStop = False
		'
		'ProgressBar1
		'
		Me.ProgressBar1.Location = New System.Drawing.Point(8, 16)
		Me.ProgressBar1.Name = "ProgressBar1"
		Me.ProgressBar1.Size = New System.Drawing.Size(280, 16)
		Me.ProgressBar1.Step = 1
		Me.ProgressBar1.TabIndex = 1
		'
		'lblProgress
		'
		Me.lblProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.lblProgress.Location = New System.Drawing.Point(8, 48)
		Me.lblProgress.Name = "lblProgress"
		Me.lblProgress.Size = New System.Drawing.Size(296, 32)
		Me.lblProgress.TabIndex = 2
		Me.lblProgress.Text = "Uploading Data"
		Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Timer1
		'
		'
		'Speed_timer
		'
		'
		'Progress_Timer
		'
		Me.Progress_Timer.Interval = 500
		'
		'lblMessage
		'
		Me.lblMessage.BackColor = System.Drawing.Color.Goldenrod
		Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMessage.Location = New System.Drawing.Point(32, 32)
		Me.lblMessage.Name = "lblMessage"
		Me.lblMessage.Size = New System.Drawing.Size(288, 56)
		Me.lblMessage.TabIndex = 3
		Me.lblMessage.Text = "This is a Message Box. It is possible to insert to lines"
		Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PanelBG
		'
		Me.PanelBG.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.PanelBG.Controls.Add(Me.lblMessage)
		Me.PanelBG.Location = New System.Drawing.Point(8, 8)
		Me.PanelBG.Name = "PanelBG"
		Me.PanelBG.Size = New System.Drawing.Size(344, 120)
		Me.PanelBG.TabIndex = 4
		'
		'PanelProgress
		'
		Me.PanelProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.PanelProgress.Controls.Add(Me.lblProgress)
		Me.PanelProgress.Controls.Add(Me.GroupBox1)
		Me.PanelProgress.Location = New System.Drawing.Point(24, 24)
		Me.PanelProgress.Name = "PanelProgress"
		Me.PanelProgress.Size = New System.Drawing.Size(312, 88)
		Me.PanelProgress.TabIndex = 5
		'
		'frmProgress
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(360, 136)
		Me.ControlBox = False
		Me.Controls.Add(Me.PanelProgress)
		Me.Controls.Add(Me.PanelBG)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmProgress"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.TopMost = True
		Me.GroupBox1.ResumeLayout(False)
		Me.PanelBG.ResumeLayout(False)
		Me.PanelProgress.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
