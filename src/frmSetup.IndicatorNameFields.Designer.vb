Friend Partial Class frmSetup
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents _comBG_16 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_15 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_14 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_13 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_12 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_11 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_10 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_9 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_8 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_7 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_6 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_5 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_4 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_3 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_2 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_1 As System.Windows.Forms.ComboBox
    Public WithEvents _comBG_0 As System.Windows.Forms.ComboBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _lblName_24 As System.Windows.Forms.Label
    Public WithEvents _lblName_23 As System.Windows.Forms.Label
    Public WithEvents _lblName_22 As System.Windows.Forms.Label
    Public WithEvents _lblName_21 As System.Windows.Forms.Label
    Public WithEvents _lblName_20 As System.Windows.Forms.Label
    Public WithEvents _lblName_19 As System.Windows.Forms.Label
    Public WithEvents _lblName_18 As System.Windows.Forms.Label
    Public WithEvents _lblName_17 As System.Windows.Forms.Label
    Public WithEvents _lblName_16 As System.Windows.Forms.Label
    Public WithEvents _lblName_15 As System.Windows.Forms.Label
    Public WithEvents _lblName_14 As System.Windows.Forms.Label
    Public WithEvents _lblName_13 As System.Windows.Forms.Label
    Public WithEvents _lblName_12 As System.Windows.Forms.Label
    Public WithEvents _lblName_11 As System.Windows.Forms.Label
    Public WithEvents _lblName_10 As System.Windows.Forms.Label
    Public WithEvents _lblName_9 As System.Windows.Forms.Label
    Public WithEvents _lblName_8 As System.Windows.Forms.Label
    Public WithEvents _lblName_7 As System.Windows.Forms.Label
    Public WithEvents _lblName_6 As System.Windows.Forms.Label
    Public WithEvents _lblName_5 As System.Windows.Forms.Label
    Public WithEvents _lblName_4 As System.Windows.Forms.Label
    Public WithEvents _lblName_3 As System.Windows.Forms.Label
    Public WithEvents _lblName_2 As System.Windows.Forms.Label
    Public WithEvents _lblName_1 As System.Windows.Forms.Label
    Public WithEvents _lblName_0 As System.Windows.Forms.Label
#End Region
End Class
