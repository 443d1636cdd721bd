<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadCali
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents ListView1 As System.Windows.Forms.ListView
	Friend WithEvents btnLoad As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents radCaliSave8 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave9 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave7 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave6 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave5 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave4 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave3 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave2 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave1 As System.Windows.Forms.RadioButton
	Friend WithEvents radCaliSave0 As System.Windows.Forms.RadioButton
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmLoadCali))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radCaliSave8 = New System.Windows.Forms.RadioButton
        Me.radCaliSave9 = New System.Windows.Forms.RadioButton
        Me.radCaliSave7 = New System.Windows.Forms.RadioButton
        Me.radCaliSave6 = New System.Windows.Forms.RadioButton
        Me.radCaliSave5 = New System.Windows.Forms.RadioButton
        Me.radCaliSave4 = New System.Windows.Forms.RadioButton
        Me.radCaliSave3 = New System.Windows.Forms.RadioButton
        Me.radCaliSave2 = New System.Windows.Forms.RadioButton
        Me.radCaliSave1 = New System.Windows.Forms.RadioButton
        Me.radCaliSave0 = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.btnCancel)
        Me.GroupBox1.Controls.Add(Me.btnLoad)
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Location = New System.Drawing.Point(72, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 312)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "Calibration_Curves_"
        Me.GroupBox1.Text = "List of Saved Calibrations"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(16, 272)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 24)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Tag = "Calibration_Curves_"
        Me.btnDelete.Text = "Delete"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(240, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "Calibration_Curves_"
        Me.btnCancel.Text = "Cancel"
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnLoad.Enabled = False
        Me.btnLoad.Location = New System.Drawing.Point(344, 272)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(80, 24)
        Me.btnLoad.TabIndex = 2
        Me.btnLoad.Tag = "Calibration_Curves_"
        Me.btnLoad.Text = "Load >>"
        '
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(8, 24)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(440, 232)
        Me.ListView1.TabIndex = 0
        Me.ListView1.Tag = "Calibration_Curves_"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Frame1.Controls.Add(Me.PictureBox1)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(72, 352)
        Me.Frame1.TabIndex = 12
        Me.Frame1.Tag = "Calibration_Curves_"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radCaliSave8)
        Me.GroupBox2.Controls.Add(Me.radCaliSave9)
        Me.GroupBox2.Controls.Add(Me.radCaliSave7)
        Me.GroupBox2.Controls.Add(Me.radCaliSave6)
        Me.GroupBox2.Controls.Add(Me.radCaliSave5)
        Me.GroupBox2.Controls.Add(Me.radCaliSave4)
        Me.GroupBox2.Controls.Add(Me.radCaliSave3)
        Me.GroupBox2.Controls.Add(Me.radCaliSave2)
        Me.GroupBox2.Controls.Add(Me.radCaliSave1)
        Me.GroupBox2.Controls.Add(Me.radCaliSave0)
        Me.GroupBox2.Location = New System.Drawing.Point(536, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(88, 312)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "Calibration_Curves_"
        Me.GroupBox2.Text = "Destination"
        '
        'radCaliSave8
        '
        Me.radCaliSave8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave8.Location = New System.Drawing.Point(20, 248)
        Me.radCaliSave8.Name = "radCaliSave8"
        Me.radCaliSave8.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave8.TabIndex = 19
        Me.radCaliSave8.Tag = "Calibration_Curves_"
        Me.radCaliSave8.Text = "C8"
        '
        'radCaliSave9
        '
        Me.radCaliSave9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave9.Location = New System.Drawing.Point(20, 276)
        Me.radCaliSave9.Name = "radCaliSave9"
        Me.radCaliSave9.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave9.TabIndex = 18
        Me.radCaliSave9.Tag = "Calibration_Curves_"
        Me.radCaliSave9.Text = "C9"
        '
        'radCaliSave7
        '
        Me.radCaliSave7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave7.Location = New System.Drawing.Point(20, 220)
        Me.radCaliSave7.Name = "radCaliSave7"
        Me.radCaliSave7.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave7.TabIndex = 17
        Me.radCaliSave7.Tag = "Calibration_Curves_"
        Me.radCaliSave7.Text = "C7"
        '
        'radCaliSave6
        '
        Me.radCaliSave6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave6.Location = New System.Drawing.Point(20, 192)
        Me.radCaliSave6.Name = "radCaliSave6"
        Me.radCaliSave6.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave6.TabIndex = 16
        Me.radCaliSave6.Tag = "Calibration_Curves_"
        Me.radCaliSave6.Text = "C6"
        '
        'radCaliSave5
        '
        Me.radCaliSave5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave5.Location = New System.Drawing.Point(20, 164)
        Me.radCaliSave5.Name = "radCaliSave5"
        Me.radCaliSave5.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave5.TabIndex = 15
        Me.radCaliSave5.Tag = "Calibration_Curves_"
        Me.radCaliSave5.Text = "C5"
        '
        'radCaliSave4
        '
        Me.radCaliSave4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave4.Location = New System.Drawing.Point(20, 136)
        Me.radCaliSave4.Name = "radCaliSave4"
        Me.radCaliSave4.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave4.TabIndex = 14
        Me.radCaliSave4.Tag = "Calibration_Curves_"
        Me.radCaliSave4.Text = "C4"
        '
        'radCaliSave3
        '
        Me.radCaliSave3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave3.Location = New System.Drawing.Point(20, 108)
        Me.radCaliSave3.Name = "radCaliSave3"
        Me.radCaliSave3.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave3.TabIndex = 13
        Me.radCaliSave3.Tag = "Calibration_Curves_"
        Me.radCaliSave3.Text = "C3"
        '
        'radCaliSave2
        '
        Me.radCaliSave2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave2.Location = New System.Drawing.Point(20, 80)
        Me.radCaliSave2.Name = "radCaliSave2"
        Me.radCaliSave2.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave2.TabIndex = 12
        Me.radCaliSave2.Tag = "Calibration_Curves_"
        Me.radCaliSave2.Text = "C2"
        '
        'radCaliSave1
        '
        Me.radCaliSave1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave1.Location = New System.Drawing.Point(20, 52)
        Me.radCaliSave1.Name = "radCaliSave1"
        Me.radCaliSave1.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave1.TabIndex = 11
        Me.radCaliSave1.Tag = "Calibration_Curves_"
        Me.radCaliSave1.Text = "C1"
        '
        'radCaliSave0
        '
        Me.radCaliSave0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCaliSave0.Location = New System.Drawing.Point(20, 24)
        Me.radCaliSave0.Name = "radCaliSave0"
        Me.radCaliSave0.Size = New System.Drawing.Size(40, 16)
        Me.radCaliSave0.TabIndex = 10
        Me.radCaliSave0.Tag = "Calibration_Curves_"
        Me.radCaliSave0.Text = "C0"
        '
        'frmLoadCali
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ClientSize = New System.Drawing.Size(632, 333)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.GroupBox1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoadCali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Calibration_Curves_"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
