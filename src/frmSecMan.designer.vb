Partial Class frmSecMan
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents FrameUser As System.Windows.Forms.GroupBox
    Friend WithEvents lblSelect1 As System.Windows.Forms.Label
    Friend WithEvents ComboSelect As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUserUpdate As System.Windows.Forms.Button
    Friend WithEvents lblUser5 As System.Windows.Forms.Label
    Friend WithEvents lblUser4 As System.Windows.Forms.Label
    Friend WithEvents lblUser3 As System.Windows.Forms.Label
    Friend WithEvents lblUser2 As System.Windows.Forms.Label
    Friend WithEvents lblUser1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDir As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPass2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass1 As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents txtSurname As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents radDelete As System.Windows.Forms.RadioButton
    Friend WithEvents radEdit As System.Windows.Forms.RadioButton
    Friend WithEvents radCreate As System.Windows.Forms.RadioButton
    Friend WithEvents panSelect As System.Windows.Forms.Panel
    Friend WithEvents radNone As System.Windows.Forms.RadioButton
    Friend WithEvents chkAllow As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoResults As System.Windows.Forms.CheckBox
    Friend WithEvents chkLCal2k As System.Windows.Forms.CheckedListBox
    Friend WithEvents txtTimer As System.Windows.Forms.TextBox
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnFileFormat As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkDelete As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents radAutoLock As System.Windows.Forms.RadioButton
    Friend WithEvents radLockOption As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSecMan))
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.FrameUser = New System.Windows.Forms.GroupBox
        Me.chkAllow = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.radNone = New System.Windows.Forms.RadioButton
        Me.radDelete = New System.Windows.Forms.RadioButton
        Me.radEdit = New System.Windows.Forms.RadioButton
        Me.radCreate = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPass2 = New System.Windows.Forms.TextBox
        Me.txtPass1 = New System.Windows.Forms.TextBox
        Me.lblUser5 = New System.Windows.Forms.Label
        Me.lblUser4 = New System.Windows.Forms.Label
        Me.txtUser = New System.Windows.Forms.TextBox
        Me.lblUser3 = New System.Windows.Forms.Label
        Me.txtSurname = New System.Windows.Forms.TextBox
        Me.lblUser2 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblUser1 = New System.Windows.Forms.Label
        Me.panSelect = New System.Windows.Forms.Panel
        Me.ComboSelect = New System.Windows.Forms.ComboBox
        Me.lblSelect1 = New System.Windows.Forms.Label
        Me.btnUserUpdate = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.radLockOption = New System.Windows.Forms.RadioButton
        Me.radAutoLock = New System.Windows.Forms.RadioButton
        Me.chkDelete = New System.Windows.Forms.CheckBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtDir = New System.Windows.Forms.TextBox
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnFileFormat = New System.Windows.Forms.Button
        Me.chkAutoResults = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.chkLCal2k = New System.Windows.Forms.CheckedListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTimer = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Frame1.SuspendLayout()
        Me.FrameUser.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.panSelect.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(255, 204, 51)
        Me.Frame1.Controls.Add(Me.PictureBox1)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(96, 545)
        Me.Frame1.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 116)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 280)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'FrameUser
        '
        Me.FrameUser.Controls.Add(Me.chkAllow)
        Me.FrameUser.Controls.Add(Me.Panel2)
        Me.FrameUser.Controls.Add(Me.GroupBox1)
        Me.FrameUser.Controls.Add(Me.panSelect)
        Me.FrameUser.Controls.Add(Me.btnUserUpdate)
        Me.FrameUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameUser.Location = New System.Drawing.Point(104, 12)
        Me.FrameUser.Name = "FrameUser"
        Me.FrameUser.Size = New System.Drawing.Size(580, 144)
        Me.FrameUser.TabIndex = 13
        Me.FrameUser.TabStop = False
        Me.FrameUser.Text = "Administrate Users"
        '
        'chkAllow
        '
        Me.chkAllow.Enabled = False
        Me.chkAllow.Location = New System.Drawing.Point(172, 76)
        Me.chkAllow.Name = "chkAllow"
        Me.chkAllow.Size = New System.Drawing.Size(148, 28)
        Me.chkAllow.TabIndex = 29
        Me.chkAllow.Text = "Allow this user to Administrate Users"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.radNone)
        Me.Panel2.Controls.Add(Me.radDelete)
        Me.Panel2.Controls.Add(Me.radEdit)
        Me.Panel2.Controls.Add(Me.radCreate)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(8, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(148, 88)
        Me.Panel2.TabIndex = 2
        '
        'radNone
        '
        Me.radNone.Checked = True
        Me.radNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radNone.Location = New System.Drawing.Point(4, 4)
        Me.radNone.Name = "radNone"
        Me.radNone.Size = New System.Drawing.Size(124, 20)
        Me.radNone.TabIndex = 3
        Me.radNone.TabStop = True
        Me.radNone.Text = "None"
        '
        'radDelete
        '
        Me.radDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radDelete.Location = New System.Drawing.Point(8, 68)
        Me.radDelete.Name = "radDelete"
        Me.radDelete.Size = New System.Drawing.Size(124, 20)
        Me.radDelete.TabIndex = 2
        Me.radDelete.Text = "Delete a User"
        '
        'radEdit
        '
        Me.radEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radEdit.Location = New System.Drawing.Point(8, 28)
        Me.radEdit.Name = "radEdit"
        Me.radEdit.Size = New System.Drawing.Size(136, 20)
        Me.radEdit.TabIndex = 1
        Me.radEdit.Text = "Edit an Existing User"
        '
        'radCreate
        '
        Me.radCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCreate.Location = New System.Drawing.Point(8, 48)
        Me.radCreate.Name = "radCreate"
        Me.radCreate.Size = New System.Drawing.Size(124, 20)
        Me.radCreate.TabIndex = 0
        Me.radCreate.Text = "Create a New User"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPass2)
        Me.GroupBox1.Controls.Add(Me.txtPass1)
        Me.GroupBox1.Controls.Add(Me.lblUser5)
        Me.GroupBox1.Controls.Add(Me.lblUser4)
        Me.GroupBox1.Controls.Add(Me.txtUser)
        Me.GroupBox1.Controls.Add(Me.lblUser3)
        Me.GroupBox1.Controls.Add(Me.txtSurname)
        Me.GroupBox1.Controls.Add(Me.lblUser2)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.lblUser1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(328, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 116)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Info"
        '
        'txtPass2
        '
        Me.txtPass2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass2.Location = New System.Drawing.Point(128, 92)
        Me.txtPass2.Name = "txtPass2"
        Me.txtPass2.PasswordChar = Microsoft.VisualBasic.ChrW(35)
        Me.txtPass2.Size = New System.Drawing.Size(92, 20)
        Me.txtPass2.TabIndex = 30
        Me.txtPass2.Text = ""
        '
        'txtPass1
        '
        Me.txtPass1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass1.Location = New System.Drawing.Point(128, 72)
        Me.txtPass1.Name = "txtPass1"
        Me.txtPass1.PasswordChar = Microsoft.VisualBasic.ChrW(35)
        Me.txtPass1.Size = New System.Drawing.Size(92, 20)
        Me.txtPass1.TabIndex = 29
        Me.txtPass1.Text = ""
        '
        'lblUser5
        '
        Me.lblUser5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser5.Location = New System.Drawing.Point(24, 96)
        Me.lblUser5.Name = "lblUser5"
        Me.lblUser5.Size = New System.Drawing.Size(100, 16)
        Me.lblUser5.TabIndex = 8
        Me.lblUser5.Text = "Repeat Password:"
        '
        'lblUser4
        '
        Me.lblUser4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser4.Location = New System.Drawing.Point(24, 76)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(100, 16)
        Me.lblUser4.TabIndex = 6
        Me.lblUser4.Text = "Password:"
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.Location = New System.Drawing.Point(128, 52)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(92, 20)
        Me.txtUser.TabIndex = 5
        Me.txtUser.Text = ""
        '
        'lblUser3
        '
        Me.lblUser3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser3.Location = New System.Drawing.Point(24, 56)
        Me.lblUser3.Name = "lblUser3"
        Me.lblUser3.Size = New System.Drawing.Size(100, 16)
        Me.lblUser3.TabIndex = 4
        Me.lblUser3.Text = "User Name:"
        '
        'txtSurname
        '
        Me.txtSurname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurname.Location = New System.Drawing.Point(128, 32)
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Size = New System.Drawing.Size(92, 20)
        Me.txtSurname.TabIndex = 3
        Me.txtSurname.Text = ""
        '
        'lblUser2
        '
        Me.lblUser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser2.Location = New System.Drawing.Point(24, 36)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(100, 16)
        Me.lblUser2.TabIndex = 2
        Me.lblUser2.Text = "Surname:"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(128, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(92, 20)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = ""
        '
        'lblUser1
        '
        Me.lblUser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser1.Location = New System.Drawing.Point(24, 16)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(100, 16)
        Me.lblUser1.TabIndex = 0
        Me.lblUser1.Text = "Name:"
        '
        'panSelect
        '
        Me.panSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panSelect.Controls.Add(Me.ComboSelect)
        Me.panSelect.Controls.Add(Me.lblSelect1)
        Me.panSelect.Location = New System.Drawing.Point(168, 20)
        Me.panSelect.Name = "panSelect"
        Me.panSelect.Size = New System.Drawing.Size(148, 44)
        Me.panSelect.TabIndex = 0
        '
        'ComboSelect
        '
        Me.ComboSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSelect.Location = New System.Drawing.Point(12, 16)
        Me.ComboSelect.Name = "ComboSelect"
        Me.ComboSelect.Size = New System.Drawing.Size(128, 21)
        Me.ComboSelect.TabIndex = 1
        Me.ComboSelect.Text = "Select a User"
        '
        'lblSelect1
        '
        Me.lblSelect1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelect1.Location = New System.Drawing.Point(4, 0)
        Me.lblSelect1.Name = "lblSelect1"
        Me.lblSelect1.Size = New System.Drawing.Size(136, 16)
        Me.lblSelect1.TabIndex = 0
        Me.lblSelect1.Text = "Select the User"
        '
        'btnUserUpdate
        '
        Me.btnUserUpdate.AccessibleDescription = ""
        Me.btnUserUpdate.AccessibleName = ""
        Me.btnUserUpdate.BackColor = System.Drawing.Color.FromArgb(255, 204, 51)
        Me.btnUserUpdate.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnUserUpdate.Location = New System.Drawing.Point(168, 112)
        Me.btnUserUpdate.Name = "btnUserUpdate"
        Me.btnUserUpdate.Size = New System.Drawing.Size(152, 24)
        Me.btnUserUpdate.TabIndex = 28
        Me.btnUserUpdate.Text = "Save User Changes"
        '
        'btnSave
        '
        Me.btnSave.AccessibleDescription = ""
        Me.btnSave.AccessibleName = ""
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(255, 204, 51)
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnSave.Location = New System.Drawing.Point(440, 124)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(120, 24)
        Me.btnSave.TabIndex = 31
        Me.btnSave.Text = "Save Changes"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.chkDelete)
        Me.GroupBox2.Controls.Add(Me.btnClose)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.chkAutoResults)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.chkLCal2k)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtTimer)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.btnSave)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(104, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(580, 332)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Automated download of Results from the Cal2K"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.radLockOption)
        Me.Panel1.Controls.Add(Me.radAutoLock)
        Me.Panel1.Location = New System.Drawing.Point(8, 84)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 40)
        Me.Panel1.TabIndex = 51
        '
        'radLockOption
        '
        Me.radLockOption.Location = New System.Drawing.Point(16, 20)
        Me.radLockOption.Name = "radLockOption"
        Me.radLockOption.Size = New System.Drawing.Size(268, 16)
        Me.radLockOption.TabIndex = 1
        Me.radLockOption.Text = "Enable the software to be locked"
        '
        'radAutoLock
        '
        Me.radAutoLock.Location = New System.Drawing.Point(16, 4)
        Me.radAutoLock.Name = "radAutoLock"
        Me.radAutoLock.Size = New System.Drawing.Size(268, 16)
        Me.radAutoLock.TabIndex = 0
        Me.radAutoLock.Text = "Automatically Lock software on startup"
        '
        'chkDelete
        '
        Me.chkDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDelete.Location = New System.Drawing.Point(300, 84)
        Me.chkDelete.Name = "chkDelete"
        Me.chkDelete.Size = New System.Drawing.Size(272, 20)
        Me.chkDelete.TabIndex = 50
        Me.chkDelete.Text = "Delete Results from Cal2k after upload"
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = ""
        Me.btnClose.AccessibleName = ""
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(255, 204, 51)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnClose.Location = New System.Drawing.Point(460, 164)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 24)
        Me.btnClose.TabIndex = 47
        Me.btnClose.Text = "Close"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtDir)
        Me.GroupBox3.Controls.Add(Me.txtFileName)
        Me.GroupBox3.Controls.Add(Me.btnBrowse)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.btnFileFormat)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 212)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(556, 112)
        Me.GroupBox3.TabIndex = 46
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "File Management"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(360, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 16)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Note:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(396, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 64)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "On the Format File screen, change the 'EXPORT FILE' options to effect the data sequence and contents in the output CSV file. "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Operating Directory"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 16)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "File Name to save Results in:"
        '
        'txtDir
        '
        Me.txtDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDir.Location = New System.Drawing.Point(12, 36)
        Me.txtDir.Name = "txtDir"
        Me.txtDir.Size = New System.Drawing.Size(264, 20)
        Me.txtDir.TabIndex = 40
        Me.txtDir.Text = "C:\"
        '
        'txtFileName
        '
        Me.txtFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileName.Location = New System.Drawing.Point(184, 60)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(132, 20)
        Me.txtFileName.TabIndex = 43
        Me.txtFileName.Text = "TextBox3"
        '
        'btnBrowse
        '
        Me.btnBrowse.BackColor = System.Drawing.Color.FromArgb(255, 204, 51)
        Me.btnBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.Location = New System.Drawing.Point(280, 36)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(52, 20)
        Me.btnBrowse.TabIndex = 39
        Me.btnBrowse.Text = "Browse"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(52, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(272, 16)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "The File will be saved with a CSV extension."
        '
        'btnFileFormat
        '
        Me.btnFileFormat.AccessibleDescription = ""
        Me.btnFileFormat.AccessibleName = ""
        Me.btnFileFormat.BackColor = System.Drawing.Color.FromArgb(255, 204, 51)
        Me.btnFileFormat.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnFileFormat.Location = New System.Drawing.Point(404, 12)
        Me.btnFileFormat.Name = "btnFileFormat"
        Me.btnFileFormat.Size = New System.Drawing.Size(120, 24)
        Me.btnFileFormat.TabIndex = 45
        Me.btnFileFormat.Text = "Format file contents"
        '
        'chkAutoResults
        '
        Me.chkAutoResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoResults.Location = New System.Drawing.Point(12, 68)
        Me.chkAutoResults.Name = "chkAutoResults"
        Me.chkAutoResults.Size = New System.Drawing.Size(276, 20)
        Me.chkAutoResults.TabIndex = 38
        Me.chkAutoResults.Text = "Enable Automatic Result Retrieval "
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(540, 44)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "The software is able to retrieve results from multiple Cal2K systems and save the results to a specified file.  By enabling this option, this software package will retrieve stored results from the selected Cal2K systems and save them into the selected file format. The results are them deleted from the Cal2K memory."
        '
        'chkLCal2k
        '
        Me.chkLCal2k.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLCal2k.Items.AddRange(New Object() {"Cal2k No. 1", "Cal2k No. 2", "Cal2k No. 3", "Cal2k No. 4", "Cal2k No. 5", "Cal2k No. 6", "Cal2k No. 7"})
        Me.chkLCal2k.Location = New System.Drawing.Point(224, 148)
        Me.chkLCal2k.Name = "chkLCal2k"
        Me.chkLCal2k.Size = New System.Drawing.Size(116, 64)
        Me.chkLCal2k.TabIndex = 36
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 20)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Specify the calorimeters to be checked :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(200, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Seconds for Results"
        '
        'txtTimer
        '
        Me.txtTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimer.Location = New System.Drawing.Point(168, 124)
        Me.txtTimer.Name = "txtTimer"
        Me.txtTimer.Size = New System.Drawing.Size(32, 20)
        Me.txtTimer.TabIndex = 33
        Me.txtTimer.Text = "3600"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 16)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Check Cal2K machines every "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSecMan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ClientSize = New System.Drawing.Size(688, 502)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.FrameUser)
        Me.Controls.Add(Me.Frame1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSecMan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Security Manager"
        Me.TopMost = True
        Me.Frame1.ResumeLayout(False)
        Me.FrameUser.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.panSelect.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
