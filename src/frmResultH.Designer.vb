<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmResultH
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents frameLib As System.Windows.Forms.GroupBox
	Public WithEvents btnCancel As System.Windows.Forms.Button
	Public WithEvents btnExport As System.Windows.Forms.Button
	Public WithEvents btnSetup As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents radbtnDate4 As System.Windows.Forms.RadioButton
	Friend WithEvents radbtnDate3 As System.Windows.Forms.RadioButton
	Friend WithEvents radbtnDate2 As System.Windows.Forms.RadioButton
	Friend WithEvents radbtnDate1 As System.Windows.Forms.RadioButton
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents ListView1 As System.Windows.Forms.ListView
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
	Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
	Public WithEvents btnPrint As System.Windows.Forms.Button
	Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
	Public WithEvents btnClear As System.Windows.Forms.Button
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmResultH))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.frameLib = New System.Windows.Forms.GroupBox
Me.btnClear = New System.Windows.Forms.Button
Me.ListView1 = New System.Windows.Forms.ListView
Me.btnCancel = New System.Windows.Forms.Button
Me.btnPrint = New System.Windows.Forms.Button
Me.btnExport = New System.Windows.Forms.Button
Me.btnSetup = New System.Windows.Forms.Button
Me.Frame1 = New System.Windows.Forms.Panel
Me.PictureBox1 = New System.Windows.Forms.PictureBox
Me.Panel2 = New System.Windows.Forms.Panel
Me.Label2 = New System.Windows.Forms.Label
Me.Panel1 = New System.Windows.Forms.Panel
Me.radbtnDate4 = New System.Windows.Forms.RadioButton
Me.radbtnDate3 = New System.Windows.Forms.RadioButton
Me.radbtnDate2 = New System.Windows.Forms.RadioButton
Me.radbtnDate1 = New System.Windows.Forms.RadioButton
Me.Label1 = New System.Windows.Forms.Label
Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
Me.PrintDocument = New System.Drawing.Printing.PrintDocument
Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
Me.frameLib.SuspendLayout()
Me.Frame1.SuspendLayout()
Me.Panel2.SuspendLayout()
Me.Panel1.SuspendLayout()
Me.SuspendLayout()
'
'frameLib
'
Me.frameLib.BackColor = System.Drawing.SystemColors.HighlightText
Me.frameLib.Controls.Add(Me.btnClear)
Me.frameLib.Controls.Add(Me.ListView1)
Me.frameLib.Controls.Add(Me.btnCancel)
Me.frameLib.Controls.Add(Me.btnPrint)
Me.frameLib.Controls.Add(Me.btnExport)
Me.frameLib.Controls.Add(Me.btnSetup)
Me.frameLib.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.frameLib.ForeColor = System.Drawing.SystemColors.ControlText
Me.frameLib.Location = New System.Drawing.Point(112, 88)
Me.frameLib.Name = "frameLib"
Me.frameLib.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.frameLib.Size = New System.Drawing.Size(648, 344)
Me.frameLib.TabIndex = 8
Me.frameLib.TabStop = False
Me.frameLib.Tag = "Display_Uploaded_Data"
Me.frameLib.Text = "Result History"
'
'btnClear
'
Me.btnClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
Me.btnClear.Cursor = System.Windows.Forms.Cursors.Default
Me.btnClear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
Me.btnClear.Location = New System.Drawing.Point(136, 304)
Me.btnClear.Name = "btnClear"
Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.btnClear.Size = New System.Drawing.Size(80, 24)
Me.btnClear.TabIndex = 9
Me.btnClear.Tag = "Display_Uploaded_Data"
Me.btnClear.Text = "Clear db"
Me.btnClear.Visible = False
'
'ListView1
'
Me.ListView1.AllowColumnReorder = True
Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.ListView1.FullRowSelect = True
Me.ListView1.GridLines = True
Me.ListView1.HideSelection = False
Me.ListView1.Location = New System.Drawing.Point(8, 16)
Me.ListView1.MultiSelect = False
Me.ListView1.Name = "ListView1"
Me.ListView1.Size = New System.Drawing.Size(632, 272)
Me.ListView1.TabIndex = 8
Me.ListView1.Tag = "Display_Uploaded_Data"
Me.ListView1.View = System.Windows.Forms.View.Details
'
'btnCancel
'
Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
Me.btnCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
Me.btnCancel.Location = New System.Drawing.Point(536, 304)
Me.btnCancel.Name = "btnCancel"
Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.btnCancel.Size = New System.Drawing.Size(80, 24)
Me.btnCancel.TabIndex = 7
Me.btnCancel.Tag = "Display_Uploaded_Data"
Me.btnCancel.Text = "&Cancel"
'
'btnPrint
'
Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Default
Me.btnPrint.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnPrint.ForeColor = System.Drawing.SystemColors.ControlText
Me.btnPrint.Location = New System.Drawing.Point(344, 304)
Me.btnPrint.Name = "btnPrint"
Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.btnPrint.Size = New System.Drawing.Size(80, 24)
Me.btnPrint.TabIndex = 4
Me.btnPrint.Tag = "Display_Uploaded_Data"
Me.btnPrint.Text = "Print Data"
'
'btnExport
'
Me.btnExport.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
Me.btnExport.Cursor = System.Windows.Forms.Cursors.Default
Me.btnExport.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnExport.ForeColor = System.Drawing.SystemColors.ControlText
Me.btnExport.Location = New System.Drawing.Point(232, 304)
Me.btnExport.Name = "btnExport"
Me.btnExport.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.btnExport.Size = New System.Drawing.Size(80, 24)
Me.btnExport.TabIndex = 3
Me.btnExport.Tag = "Display_Uploaded_Data"
Me.btnExport.Text = "Export Data"
'
'btnSetup
'
Me.btnSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
Me.btnSetup.Cursor = System.Windows.Forms.Cursors.Default
Me.btnSetup.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnSetup.ForeColor = System.Drawing.SystemColors.ControlText
Me.btnSetup.Location = New System.Drawing.Point(32, 304)
Me.btnSetup.Name = "btnSetup"
Me.btnSetup.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.btnSetup.Size = New System.Drawing.Size(80, 24)
Me.btnSetup.TabIndex = 2
Me.btnSetup.Tag = "Display_Uploaded_Data"
Me.btnSetup.Text = "Format View"
'
'Frame1
'
Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
Me.Frame1.Controls.Add(Me.PictureBox1)
Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Frame1.Location = New System.Drawing.Point(0, 0)
Me.Frame1.Name = "Frame1"
Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame1.Size = New System.Drawing.Size(96, 440)
Me.Frame1.TabIndex = 12
Me.Frame1.Tag = "Display_Uploaded_Data"
'
'PictureBox1
'
Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
Me.PictureBox1.Location = New System.Drawing.Point(24, 80)
Me.PictureBox1.Name = "PictureBox1"
Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
Me.PictureBox1.TabIndex = 23
Me.PictureBox1.TabStop = False
'
'Panel2
'
Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
Me.Panel2.Controls.Add(Me.Label2)
Me.Panel2.Controls.Add(Me.Panel1)
Me.Panel2.Location = New System.Drawing.Point(112, 16)
Me.Panel2.Name = "Panel2"
Me.Panel2.Size = New System.Drawing.Size(648, 64)
Me.Panel2.TabIndex = 13
Me.Panel2.Tag = "Display_Uploaded_Data"
'
'Label2
'
Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.Location = New System.Drawing.Point(16, 8)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(112, 16)
Me.Label2.TabIndex = 3
Me.Label2.Text = "Data Selected By:"
'
'Panel1
'
Me.Panel1.BackColor = System.Drawing.SystemColors.HighlightText
Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel1.Controls.Add(Me.radbtnDate4)
Me.Panel1.Controls.Add(Me.radbtnDate3)
Me.Panel1.Controls.Add(Me.radbtnDate2)
Me.Panel1.Controls.Add(Me.radbtnDate1)
Me.Panel1.Controls.Add(Me.Label1)
Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Panel1.Location = New System.Drawing.Point(16, 24)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(624, 32)
Me.Panel1.TabIndex = 2
Me.Panel1.Tag = "Display_Uploaded_Data"
'
'radbtnDate4
'
Me.radbtnDate4.Location = New System.Drawing.Point(416, 8)
Me.radbtnDate4.Name = "radbtnDate4"
Me.radbtnDate4.Size = New System.Drawing.Size(128, 16)
Me.radbtnDate4.TabIndex = 4
Me.radbtnDate4.Tag = "Display_Uploaded_Data"
Me.radbtnDate4.Text = "Last 7 days"
'
'radbtnDate3
'
Me.radbtnDate3.Location = New System.Drawing.Point(312, 8)
Me.radbtnDate3.Name = "radbtnDate3"
Me.radbtnDate3.Size = New System.Drawing.Size(96, 16)
Me.radbtnDate3.TabIndex = 3
Me.radbtnDate3.Tag = "Display_Uploaded_Data"
Me.radbtnDate3.Text = "Yesterday"
'
'radbtnDate2
'
Me.radbtnDate2.Location = New System.Drawing.Point(208, 8)
Me.radbtnDate2.Name = "radbtnDate2"
Me.radbtnDate2.Size = New System.Drawing.Size(96, 16)
Me.radbtnDate2.TabIndex = 2
Me.radbtnDate2.Tag = "Display_Uploaded_Data"
Me.radbtnDate2.Text = "Today"
'
'radbtnDate1
'
Me.radbtnDate1.Checked = True
Me.radbtnDate1.Location = New System.Drawing.Point(104, 8)
Me.radbtnDate1.Name = "radbtnDate1"
Me.radbtnDate1.Size = New System.Drawing.Size(96, 16)
Me.radbtnDate1.TabIndex = 1
Me.radbtnDate1.TabStop = True
Me.radbtnDate1.Tag = "Display_Uploaded_Data"
Me.radbtnDate1.Text = "All"
'
'Label1
'
Me.Label1.Location = New System.Drawing.Point(8, 8)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(80, 16)
Me.Label1.TabIndex = 0
Me.Label1.Tag = "Display_Uploaded_Data"
Me.Label1.Text = "Date:"
'
'SaveFileDialog1
'
Me.SaveFileDialog1.CreatePrompt = True
Me.SaveFileDialog1.DefaultExt = "csv"
Me.SaveFileDialog1.FileName = "Cal2k_data"
'
'PrintPreviewDialog1
'
Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
Me.PrintPreviewDialog1.Enabled = True
Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
Me.PrintPreviewDialog1.Location = New System.Drawing.Point(483, 17)
Me.PrintPreviewDialog1.MinimumSize = New System.Drawing.Size(375, 250)
Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
Me.PrintPreviewDialog1.Visible = False
'
'frmResultH
'
Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
Me.BackColor = System.Drawing.SystemColors.HighlightText
Me.ClientSize = New System.Drawing.Size(768, 437)
Me.Controls.Add(Me.Panel2)
Me.Controls.Add(Me.Frame1)
Me.Controls.Add(Me.frameLib)
Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.HelpButton = True
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(92, 161)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmResultH"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Tag = "Display_Uploaded_Data"
Me.Text = "CAL2K Management Tool - Result History"
Me.frameLib.ResumeLayout(False)
Me.Frame1.ResumeLayout(False)
Me.Panel2.ResumeLayout(False)
Me.Panel1.ResumeLayout(False)
Me.ResumeLayout(False)

End Sub
#End Region 
End Class
