Partial Friend Class frmSetup
    Inherits System.Windows.Forms.Form
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents Frame10 As System.Windows.Forms.GroupBox
	Public WithEvents _txtH_25 As System.Windows.Forms.TextBox
    Public WithEvents _comBG_25 As System.Windows.Forms.ComboBox
	Public WithEvents _txtFS_25 As System.Windows.Forms.TextBox
	Public WithEvents _comP_25 As System.Windows.Forms.ComboBox
	Public WithEvents _comEx_25 As System.Windows.Forms.ComboBox
	Public WithEvents _lblName_25 As System.Windows.Forms.Label
End Class
