Partial Class frmSetup
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents _txtFS_24 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_23 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_22 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_21 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_20 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_19 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_18 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_17 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_16 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_15 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_14 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_13 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_12 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_11 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_10 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_9 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_8 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_7 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtFS_0 As System.Windows.Forms.TextBox
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents _comBG_24 As System.Windows.Forms.ComboBox
	Public WithEvents _comBG_23 As System.Windows.Forms.ComboBox
	Public WithEvents _comBG_22 As System.Windows.Forms.ComboBox
	Public WithEvents _comBG_21 As System.Windows.Forms.ComboBox
	Public WithEvents _comBG_20 As System.Windows.Forms.ComboBox
	Public WithEvents _comBG_19 As System.Windows.Forms.ComboBox
	Public WithEvents _comBG_18 As System.Windows.Forms.ComboBox
	Public WithEvents _comBG_17 As System.Windows.Forms.ComboBox
#End Region 
End Class
