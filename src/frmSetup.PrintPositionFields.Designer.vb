Partial Friend Class frmSetup
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _txtH_10 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_9 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_8 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_7 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtH_0 As System.Windows.Forms.TextBox
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents _comP_24 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_23 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_22 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_21 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_20 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_19 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_18 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_17 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_16 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_15 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_14 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_13 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_12 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_11 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_10 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_9 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_8 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_7 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_6 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_5 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_4 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_3 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_2 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_1 As System.Windows.Forms.ComboBox
    Public WithEvents _comP_0 As System.Windows.Forms.ComboBox
#End Region
End Class
