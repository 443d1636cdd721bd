<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpgrade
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

    Private components As System.ComponentModel.IContainer

    Public WithEvents frameLib As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Public WithEvents btnDelete As System.Windows.Forms.Button
    Public WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents lblLibName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Opc_Timer As System.Windows.Forms.Timer
    Public WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents Wait_Timer As System.Windows.Forms.Timer
    Public WithEvents btnLoadFile As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmUpgrade))
        Me.frameLib = New System.Windows.Forms.GroupBox
        Me.btnLoadFile = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblLibName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Opc_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Wait_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.frameLib.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameLib
        '
        Me.frameLib.BackColor = System.Drawing.Color.White
        Me.frameLib.Controls.Add(Me.btnLoadFile)
        Me.frameLib.Controls.Add(Me.ListView1)
        Me.frameLib.Controls.Add(Me.btnDelete)
        Me.frameLib.Controls.Add(Me.btnStart)
        Me.frameLib.Controls.Add(Me.btnCancel)
        Me.frameLib.Controls.Add(Me.lblLibName)
        Me.frameLib.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameLib.Location = New System.Drawing.Point(88, 56)
        Me.frameLib.Name = "frameLib"
        Me.frameLib.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameLib.Size = New System.Drawing.Size(624, 272)
        Me.frameLib.TabIndex = 14
        Me.frameLib.TabStop = False
        Me.frameLib.Text = "Firm Ware Upgrade files"
        '
        'btnLoadFile
        '
        Me.btnLoadFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLoadFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadFile.ForeColor = System.Drawing.Color.Black
        Me.btnLoadFile.Location = New System.Drawing.Point(232, 240)
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLoadFile.Size = New System.Drawing.Size(81, 24)
        Me.btnLoadFile.TabIndex = 16
        Me.btnLoadFile.Text = "&Load File"
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(8, 16)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(608, 216)
        Me.ListView1.TabIndex = 10
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Black
        Me.btnDelete.Location = New System.Drawing.Point(32, 240)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDelete.Size = New System.Drawing.Size(152, 24)
        Me.btnDelete.TabIndex = 9
        Me.btnDelete.Text = "&Delete Selected Map"
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.Black
        Me.btnStart.Location = New System.Drawing.Point(480, 240)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnStart.Size = New System.Drawing.Size(120, 24)
        Me.btnStart.TabIndex = 5
        Me.btnStart.Text = "&Start Upgrade >>"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(360, 240)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCancel.Size = New System.Drawing.Size(81, 24)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "&Cancel"
        '
        'lblLibName
        '
        Me.lblLibName.BackColor = System.Drawing.Color.Goldenrod
        Me.lblLibName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLibName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLibName.Location = New System.Drawing.Point(176, -40)
        Me.lblLibName.Name = "lblLibName"
        Me.lblLibName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLibName.Size = New System.Drawing.Size(464, 40)
        Me.lblLibName.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(88, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(640, 24)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Upgrade process will take approximately 25 seconds to complete. During this time " & _
            "the unit WILL NOT operate or function."
        '
        'Wait_Timer
        '
        Me.Wait_Timer.Enabled = True
        Me.Wait_Timer.Interval = 1500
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
        Me.Frame1.Size = New System.Drawing.Size(81, 352)
        Me.Frame1.TabIndex = 17
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(640, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Select an item from the list to continue"
        '
        'frmUpgrade
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(720, 334)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.frameLib)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Frame1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpgrade"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Upgrade"
        Me.frameLib.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
