Option Strict Off
Option Explicit On

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Frame_M2 = New System.Windows.Forms.GroupBox
		Me.btnSetupDownloadDefault = New System.Windows.Forms.Button
		Me.btnSetupDownload = New System.Windows.Forms.Button
		Me.btnSetupLoadFile = New System.Windows.Forms.Button
		Me.btnSetupPrev = New System.Windows.Forms.Button
		Me.btnSetupNext = New System.Windows.Forms.Button
		Me.btnSetupLoad = New System.Windows.Forms.Button
		Me.btnSetupCaloSave = New System.Windows.Forms.Button
		Me.SetupFrame13 = New System.Windows.Forms.GroupBox
		Me.SetupFrame14 = New System.Windows.Forms.GroupBox
		Me.txtSU36 = New System.Windows.Forms.TextBox
		Me.lblSU36 = New System.Windows.Forms.Label
		Me.txtSU35 = New System.Windows.Forms.TextBox
		Me.lblSU35 = New System.Windows.Forms.Label
		Me.lblSU34 = New System.Windows.Forms.Label
		Me.txtSU34 = New System.Windows.Forms.TextBox
		Me.lblSU37 = New System.Windows.Forms.Label
		Me.txtSU37 = New System.Windows.Forms.TextBox
		Me.SetupFrame15 = New System.Windows.Forms.GroupBox
		Me.SetupFrame17 = New System.Windows.Forms.GroupBox
		Me.txtSU39 = New System.Windows.Forms.TextBox
		Me.lblSU47 = New System.Windows.Forms.Label
		Me.Panel12 = New System.Windows.Forms.Panel
		Me.RadSUOff47 = New System.Windows.Forms.RadioButton
		Me.RadSUOn47 = New System.Windows.Forms.RadioButton
		Me.lblSU48 = New System.Windows.Forms.Label
		Me.Panel11 = New System.Windows.Forms.Panel
		Me.RadSUOff48 = New System.Windows.Forms.RadioButton
		Me.RadSUOn48 = New System.Windows.Forms.RadioButton
		Me.lblSU49 = New System.Windows.Forms.Label
		Me.Panel10 = New System.Windows.Forms.Panel
		Me.RadSUOff49 = New System.Windows.Forms.RadioButton
		Me.RadSUOn49 = New System.Windows.Forms.RadioButton
		Me.lblSU50 = New System.Windows.Forms.Label
		Me.Panel9 = New System.Windows.Forms.Panel
		Me.RadSUOff50 = New System.Windows.Forms.RadioButton
		Me.RadSUOn50 = New System.Windows.Forms.RadioButton
		Me.lblSU46 = New System.Windows.Forms.Label
		Me.Panel8 = New System.Windows.Forms.Panel
		Me.RadSUOff46 = New System.Windows.Forms.RadioButton
		Me.RadSUOn46 = New System.Windows.Forms.RadioButton
		Me.lblSU45 = New System.Windows.Forms.Label
		Me.Panel7 = New System.Windows.Forms.Panel
		Me.RadSUOff45 = New System.Windows.Forms.RadioButton
		Me.RadSUOn45 = New System.Windows.Forms.RadioButton
		Me.lblSU44 = New System.Windows.Forms.Label
		Me.Panel6 = New System.Windows.Forms.Panel
		Me.RadSUOff44 = New System.Windows.Forms.RadioButton
		Me.RadSUOn44 = New System.Windows.Forms.RadioButton
		Me.lblSU43 = New System.Windows.Forms.Label
		Me.Panel5 = New System.Windows.Forms.Panel
		Me.RadSUOff43 = New System.Windows.Forms.RadioButton
		Me.RadSUOn43 = New System.Windows.Forms.RadioButton
		Me.SetupFrame8 = New System.Windows.Forms.GroupBox
		Me.txtSU52 = New System.Windows.Forms.TextBox
		Me.lblSU52 = New System.Windows.Forms.Label
		Me.txtSU51 = New System.Windows.Forms.TextBox
		Me.lblSU51 = New System.Windows.Forms.Label
		Me.txtSU19 = New System.Windows.Forms.TextBox
		Me.txtSU18 = New System.Windows.Forms.TextBox
		Me.lblSU19 = New System.Windows.Forms.Label
		Me.lblSU18 = New System.Windows.Forms.Label
		Me.SetupFrame7 = New System.Windows.Forms.GroupBox
		Me.SetupFrame18 = New System.Windows.Forms.GroupBox
		Me.txtSU53 = New System.Windows.Forms.TextBox
		Me.lblSU53 = New System.Windows.Forms.Label
		Me.Panel34 = New System.Windows.Forms.Panel
		Me.RadSUOn53 = New System.Windows.Forms.RadioButton
		Me.RadSUOff53 = New System.Windows.Forms.RadioButton
		Me.lblSU55 = New System.Windows.Forms.Label
		Me.Panel36 = New System.Windows.Forms.Panel
		Me.RadSUOff55 = New System.Windows.Forms.RadioButton
		Me.RadSUOn55 = New System.Windows.Forms.RadioButton
		Me.lblSU54 = New System.Windows.Forms.Label
		Me.Panel37 = New System.Windows.Forms.Panel
		Me.RadSUOff54 = New System.Windows.Forms.RadioButton
		Me.RadSUOn54 = New System.Windows.Forms.RadioButton
		Me.SetupFrame16 = New System.Windows.Forms.GroupBox
		Me.txtSU38 = New System.Windows.Forms.TextBox
		Me.lblSU38 = New System.Windows.Forms.Label
		Me.Panel13 = New System.Windows.Forms.Panel
		Me.RadSUOn38 = New System.Windows.Forms.RadioButton
		Me.RadSUOff38 = New System.Windows.Forms.RadioButton
		Me.lblSU41 = New System.Windows.Forms.Label
		Me.Panel4 = New System.Windows.Forms.Panel
		Me.RadSUOff41 = New System.Windows.Forms.RadioButton
		Me.RadSUOn41 = New System.Windows.Forms.RadioButton
		Me.lblSU42 = New System.Windows.Forms.Label
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.RadSUOff42 = New System.Windows.Forms.RadioButton
		Me.RadSUOn42 = New System.Windows.Forms.RadioButton
		Me.lblSU40 = New System.Windows.Forms.Label
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.RadSUOff40 = New System.Windows.Forms.RadioButton
		Me.RadSUOn40 = New System.Windows.Forms.RadioButton
		Me.lblSU39 = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.RadSUOff39 = New System.Windows.Forms.RadioButton
		Me.RadSUOn39 = New System.Windows.Forms.RadioButton
		Me.SetupFrame1 = New System.Windows.Forms.GroupBox
		Me.txtSU9 = New System.Windows.Forms.TextBox
		Me.txtSU8 = New System.Windows.Forms.TextBox
		Me.lblSU9 = New System.Windows.Forms.Label
		Me.lblSU8 = New System.Windows.Forms.Label
		Me.txtSU2 = New System.Windows.Forms.TextBox
		Me.txtSU1 = New System.Windows.Forms.TextBox
		Me.lblSU2 = New System.Windows.Forms.Label
		Me.lblSU1 = New System.Windows.Forms.Label
		Me.SetupFrame2 = New System.Windows.Forms.GroupBox
		Me.txtSU7 = New System.Windows.Forms.TextBox
		Me.lblSU7 = New System.Windows.Forms.Label
		Me.txtSU6 = New System.Windows.Forms.TextBox
		Me.txtSU5 = New System.Windows.Forms.TextBox
		Me.lblSU6 = New System.Windows.Forms.Label
		Me.lblSU5 = New System.Windows.Forms.Label
		Me.txtSU4 = New System.Windows.Forms.TextBox
		Me.txtSU3 = New System.Windows.Forms.TextBox
		Me.lblSU4 = New System.Windows.Forms.Label
		Me.lblSU3 = New System.Windows.Forms.Label
		Me.SetupFrame3 = New System.Windows.Forms.GroupBox
		Me.lblSU15 = New System.Windows.Forms.Label
		Me.lblSU14 = New System.Windows.Forms.Label
		Me.txtSU20 = New System.Windows.Forms.TextBox
		Me.lblSU13 = New System.Windows.Forms.Label
		Me.txtSU13 = New System.Windows.Forms.TextBox
		Me.lblSU20 = New System.Windows.Forms.Label
		Me.txtSU15 = New System.Windows.Forms.TextBox
		Me.txtSU14 = New System.Windows.Forms.TextBox
		Me.SetupFrame4 = New System.Windows.Forms.GroupBox
		Me.lblSU10 = New System.Windows.Forms.Label
		Me.Panel14 = New System.Windows.Forms.Panel
		Me.RadSUOff10 = New System.Windows.Forms.RadioButton
		Me.RadSUOn10 = New System.Windows.Forms.RadioButton
		Me.txtSU12 = New System.Windows.Forms.TextBox
		Me.txtSU11 = New System.Windows.Forms.TextBox
		Me.lblSU12 = New System.Windows.Forms.Label
		Me.lblSU11 = New System.Windows.Forms.Label
		Me.txtSU17 = New System.Windows.Forms.TextBox
		Me.txtSU16 = New System.Windows.Forms.TextBox
		Me.lblSU17 = New System.Windows.Forms.Label
		Me.lblSU16 = New System.Windows.Forms.Label
		Me.txtSU21 = New System.Windows.Forms.TextBox
		Me.lblSU21 = New System.Windows.Forms.Label
		Me.SetupFrame5 = New System.Windows.Forms.GroupBox
		Me.SetupFrame6 = New System.Windows.Forms.GroupBox
		Me.SetupFrame9 = New System.Windows.Forms.GroupBox
		Me.SetupFrame10 = New System.Windows.Forms.GroupBox
		Me.SetupFrame11 = New System.Windows.Forms.GroupBox
		Me.txtSU29 = New System.Windows.Forms.TextBox
		Me.txtSU27 = New System.Windows.Forms.TextBox
		Me.txtSU28 = New System.Windows.Forms.TextBox
		Me.txtSU26 = New System.Windows.Forms.TextBox
		Me.txtSU24 = New System.Windows.Forms.TextBox
		Me.txtSU22 = New System.Windows.Forms.TextBox
		Me.txtSU25 = New System.Windows.Forms.TextBox
		Me.txtSU23 = New System.Windows.Forms.TextBox
		Me.lblSU22 = New System.Windows.Forms.Label
		Me.SetupFrame12 = New System.Windows.Forms.GroupBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.txtSU33 = New System.Windows.Forms.TextBox
		Me.txtSU32 = New System.Windows.Forms.TextBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.txtSU31 = New System.Windows.Forms.TextBox
		Me.txtSU30 = New System.Windows.Forms.TextBox
		Me.lblSU30 = New System.Windows.Forms.Label
		Me._CP_Options_1 = New System.Windows.Forms.GroupBox
		Me.cmdGetData = New System.Windows.Forms.Button
		Me.lblDLCNT = New System.Windows.Forms.Label
		Me.lblDLDis = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.lblMemCNT = New System.Windows.Forms.Label
		Me.lbldownload = New System.Windows.Forms.Label
		Me._Frame_Cal_6 = New System.Windows.Forms.GroupBox
		Me._PicCal_6 = New System.Windows.Forms.PictureBox
		Me._lblCalNum_6 = New System.Windows.Forms.Label
		Me._lblTextCal_6 = New System.Windows.Forms.Label
		Me._lblPCHost_6 = New System.Windows.Forms.Label
		Me._lblText1_6 = New System.Windows.Forms.Label
		Me._lblText2_6 = New System.Windows.Forms.Label
		Me._lblText3_6 = New System.Windows.Forms.Label
		Me._lblCalRecords_6 = New System.Windows.Forms.Label
		Me._lblCalVesselNum_6 = New System.Windows.Forms.Label
		Me._lblCalStatus_6 = New System.Windows.Forms.Label
		Me._Frame_Cal_5 = New System.Windows.Forms.GroupBox
		Me._PicCal_5 = New System.Windows.Forms.PictureBox
		Me._lblCalNum_5 = New System.Windows.Forms.Label
		Me._lblTextCal_5 = New System.Windows.Forms.Label
		Me._lblPCHost_5 = New System.Windows.Forms.Label
		Me._lblText1_5 = New System.Windows.Forms.Label
		Me._lblText2_5 = New System.Windows.Forms.Label
		Me._lblText3_5 = New System.Windows.Forms.Label
		Me._lblCalRecords_5 = New System.Windows.Forms.Label
		Me._lblCalVesselNum_5 = New System.Windows.Forms.Label
		Me._lblCalStatus_5 = New System.Windows.Forms.Label
		Me._Frame_Cal_4 = New System.Windows.Forms.GroupBox
		Me._PicCal_4 = New System.Windows.Forms.PictureBox
		Me._lblCalNum_4 = New System.Windows.Forms.Label
		Me._lblTextCal_4 = New System.Windows.Forms.Label
		Me._lblPCHost_4 = New System.Windows.Forms.Label
		Me._lblText1_4 = New System.Windows.Forms.Label
		Me._lblText2_4 = New System.Windows.Forms.Label
		Me._lblText3_4 = New System.Windows.Forms.Label
		Me._lblCalRecords_4 = New System.Windows.Forms.Label
		Me._lblCalVesselNum_4 = New System.Windows.Forms.Label
		Me._lblCalStatus_4 = New System.Windows.Forms.Label
		Me._Frame_Cal_3 = New System.Windows.Forms.GroupBox
		Me._PicCal_3 = New System.Windows.Forms.PictureBox
		Me._lblCalNum_3 = New System.Windows.Forms.Label
		Me._lblTextCal_3 = New System.Windows.Forms.Label
		Me._lblPCHost_3 = New System.Windows.Forms.Label
		Me._lblText1_3 = New System.Windows.Forms.Label
		Me._lblText2_3 = New System.Windows.Forms.Label
		Me._lblText3_3 = New System.Windows.Forms.Label
		Me._lblCalRecords_3 = New System.Windows.Forms.Label
		Me._lblCalVesselNum_3 = New System.Windows.Forms.Label
		Me._lblCalStatus_3 = New System.Windows.Forms.Label
		Me._Frame_Cal_2 = New System.Windows.Forms.GroupBox
		Me._PicCal_2 = New System.Windows.Forms.PictureBox
		Me._lblCalNum_2 = New System.Windows.Forms.Label
		Me._lblTextCal_2 = New System.Windows.Forms.Label
		Me._lblPCHost_2 = New System.Windows.Forms.Label
		Me._lblText1_2 = New System.Windows.Forms.Label
		Me._lblText2_2 = New System.Windows.Forms.Label
		Me._lblText3_2 = New System.Windows.Forms.Label
		Me._lblCalRecords_2 = New System.Windows.Forms.Label
		Me._lblCalVesselNum_2 = New System.Windows.Forms.Label
		Me._lblCalStatus_2 = New System.Windows.Forms.Label
		Me._Frame_Cal_1 = New System.Windows.Forms.GroupBox
		Me._PicCal_1 = New System.Windows.Forms.PictureBox
		Me._lblCalNum_1 = New System.Windows.Forms.Label
		Me._lblTextCal_1 = New System.Windows.Forms.Label
		Me._lblPCHost_1 = New System.Windows.Forms.Label
		Me._lblText1_1 = New System.Windows.Forms.Label
		Me._lblText2_1 = New System.Windows.Forms.Label
		Me._lblText3_1 = New System.Windows.Forms.Label
		Me._lblCalRecords_1 = New System.Windows.Forms.Label
		Me._lblCalVesselNum_1 = New System.Windows.Forms.Label
		Me._lblCalStatus_1 = New System.Windows.Forms.Label
		Me._Frame_Cal_0 = New System.Windows.Forms.GroupBox
		Me._PicCal_0 = New System.Windows.Forms.PictureBox
		Me._lblCalStatus_0 = New System.Windows.Forms.Label
		Me._lblCalVesselNum_0 = New System.Windows.Forms.Label
		Me._lblCalRecords_0 = New System.Windows.Forms.Label
		Me._lblText3_0 = New System.Windows.Forms.Label
		Me._lblText2_0 = New System.Windows.Forms.Label
		Me._lblText1_0 = New System.Windows.Forms.Label
		Me._lblPCHost_0 = New System.Windows.Forms.Label
		Me._lblTextCal_0 = New System.Windows.Forms.Label
		Me._lblCalNum_0 = New System.Windows.Forms.Label
		Me.cmdWhoIsThere = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.Panel
		Me.lblCommRx = New System.Windows.Forms.Label
		Me.lblCommTx = New System.Windows.Forms.Label
		Me.lblAutoInProgress = New System.Windows.Forms.Label
		Me.btnAdmin = New System.Windows.Forms.Button
		Me.ContextHelp = New System.Windows.Forms.ContextMenu
		Me.MenuItem36 = New System.Windows.Forms.MenuItem
		Me.btnLock = New System.Windows.Forms.Button
		Me.btnOperation = New System.Windows.Forms.Button
		Me.btnStatus = New System.Windows.Forms.Button
		Me.lblDestName = New System.Windows.Forms.Label
		Me.lblDestNumber = New System.Windows.Forms.Label
		Me.Comm1 = New AxMSCommLib.AxMSComm
		Me.lblEnergy = New System.Windows.Forms.Label
		Me.lblEnergyShow = New System.Windows.Forms.Label
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.chkAutoUp = New System.Windows.Forms.CheckBox
		Me.CP_Options = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Frame_Cal = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Frame_Setup = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.PicCal = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
		Me.cmdSelect = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.lblCalNum = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblCalRecords = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblCalStatus = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblCalVesselNum = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPCHost = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblText1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblText2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblText3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblTextCal = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.MenuItem27 = New System.Windows.Forms.MenuItem
		Me.MenuItem24 = New System.Windows.Forms.MenuItem
		Me.MenuItem25 = New System.Windows.Forms.MenuItem
		Me.MenuItem26 = New System.Windows.Forms.MenuItem
		Me.btnSelect1 = New System.Windows.Forms.Button
		Me.btnSelect2 = New System.Windows.Forms.Button
		Me.btnSelect3 = New System.Windows.Forms.Button
		Me.btnSelect4 = New System.Windows.Forms.Button
		Me.btnSelect5 = New System.Windows.Forms.Button
		Me.btnSelect6 = New System.Windows.Forms.Button
		Me.Frame_M0 = New System.Windows.Forms.GroupBox
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.radDecComma = New System.Windows.Forms.RadioButton
		Me.radDecPeriod = New System.Windows.Forms.RadioButton
		Me.lblDate = New System.Windows.Forms.Label
		Me.lblVersion = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.radEng3 = New System.Windows.Forms.RadioButton
		Me.radEng2 = New System.Windows.Forms.RadioButton
		Me.radEng1 = New System.Windows.Forms.RadioButton
		Me.lblDisplayIn = New System.Windows.Forms.Label
		Me.lblResetCalo = New System.Windows.Forms.LinkLabel
		Me.lblClearMem = New System.Windows.Forms.LinkLabel
		Me.lblSetTime = New System.Windows.Forms.LinkLabel
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.radComm4 = New System.Windows.Forms.RadioButton
		Me.radComm3 = New System.Windows.Forms.RadioButton
		Me.radComm2 = New System.Windows.Forms.RadioButton
		Me.radComm1 = New System.Windows.Forms.RadioButton
		Me.OffLine = New System.Windows.Forms.Panel
		Me.Panel15 = New System.Windows.Forms.Panel
		Me.Panel16 = New System.Windows.Forms.Panel
		Me.lblOffline = New System.Windows.Forms.Label
		Me.StatCal6 = New System.Windows.Forms.GroupBox
		Me.btnStat6 = New System.Windows.Forms.Button
		Me.PicBoxStat6 = New System.Windows.Forms.PictureBox
		Me.lblStatCal6 = New System.Windows.Forms.Label
		Me.lblStatCalText6 = New System.Windows.Forms.Label
		Me.lblStatPCHost6 = New System.Windows.Forms.Label
		Me.lblStat1Text6 = New System.Windows.Forms.Label
		Me.lblStat2Text6 = New System.Windows.Forms.Label
		Me.lblStatCRecords6 = New System.Windows.Forms.Label
		Me.lblStatCStatus6 = New System.Windows.Forms.Label
		Me.lblStat3Ver6 = New System.Windows.Forms.Label
		Me.StatCal5 = New System.Windows.Forms.GroupBox
		Me.btnStat5 = New System.Windows.Forms.Button
		Me.PicBoxStat5 = New System.Windows.Forms.PictureBox
		Me.lblStatCal5 = New System.Windows.Forms.Label
		Me.lblStatCalText5 = New System.Windows.Forms.Label
		Me.lblStatPCHost5 = New System.Windows.Forms.Label
		Me.lblStat1Text5 = New System.Windows.Forms.Label
		Me.lblStat2Text5 = New System.Windows.Forms.Label
		Me.lblStatCRecords5 = New System.Windows.Forms.Label
		Me.lblStatCStatus5 = New System.Windows.Forms.Label
		Me.lblStat3Ver5 = New System.Windows.Forms.Label
		Me.StatCal4 = New System.Windows.Forms.GroupBox
		Me.btnStat4 = New System.Windows.Forms.Button
		Me.PicBoxStat4 = New System.Windows.Forms.PictureBox
		Me.lblStatCal4 = New System.Windows.Forms.Label
		Me.lblStatCalText4 = New System.Windows.Forms.Label
		Me.lblStatPCHost4 = New System.Windows.Forms.Label
		Me.lblStat1Text4 = New System.Windows.Forms.Label
		Me.lblStat2Text4 = New System.Windows.Forms.Label
		Me.lblStatCRecords4 = New System.Windows.Forms.Label
		Me.lblStatCStatus4 = New System.Windows.Forms.Label
		Me.lblStat3Ver4 = New System.Windows.Forms.Label
		Me.StatCal3 = New System.Windows.Forms.GroupBox
		Me.btnStat3 = New System.Windows.Forms.Button
		Me.PicBoxStat3 = New System.Windows.Forms.PictureBox
		Me.lblStatCal3 = New System.Windows.Forms.Label
		Me.lblStatCalText3 = New System.Windows.Forms.Label
		Me.lblStatPCHost3 = New System.Windows.Forms.Label
		Me.lblStat1Text3 = New System.Windows.Forms.Label
		Me.lblStat2Text3 = New System.Windows.Forms.Label
		Me.lblStatCRecords3 = New System.Windows.Forms.Label
		Me.lblStatCStatus3 = New System.Windows.Forms.Label
		Me.lblStat3Ver3 = New System.Windows.Forms.Label
		Me.StatCal2 = New System.Windows.Forms.GroupBox
		Me.btnStat2 = New System.Windows.Forms.Button
		Me.PicBoxStat2 = New System.Windows.Forms.PictureBox
		Me.lblStatCal2 = New System.Windows.Forms.Label
		Me.lblStatCalText2 = New System.Windows.Forms.Label
		Me.lblStatPCHost2 = New System.Windows.Forms.Label
		Me.lblStat1Text2 = New System.Windows.Forms.Label
		Me.lblStat2Text2 = New System.Windows.Forms.Label
		Me.lblStatCRecords2 = New System.Windows.Forms.Label
		Me.lblStatCStatus2 = New System.Windows.Forms.Label
		Me.lblStat3Ver2 = New System.Windows.Forms.Label
		Me.StatCal1 = New System.Windows.Forms.GroupBox
		Me.btnStat1 = New System.Windows.Forms.Button
		Me.PicBoxStat1 = New System.Windows.Forms.PictureBox
		Me.lblStatCStatus1 = New System.Windows.Forms.Label
		Me.lblStatCRecords1 = New System.Windows.Forms.Label
		Me.lblStat2Text1 = New System.Windows.Forms.Label
		Me.lblStat1Text1 = New System.Windows.Forms.Label
		Me.lblStatPCHost1 = New System.Windows.Forms.Label
		Me.lblStatCalText1 = New System.Windows.Forms.Label
		Me.lblStatCal1 = New System.Windows.Forms.Label
		Me.lblStat3Ver1 = New System.Windows.Forms.Label
		Me.StatRefresh = New System.Windows.Forms.Button
		Me.StatCal7 = New System.Windows.Forms.GroupBox
		Me.btnStat7 = New System.Windows.Forms.Button
		Me.PicBoxStat7 = New System.Windows.Forms.PictureBox
		Me.lblStatCal7 = New System.Windows.Forms.Label
		Me.lblStatCalText7 = New System.Windows.Forms.Label
		Me.lblStatPCHost7 = New System.Windows.Forms.Label
		Me.lblStat1Text7 = New System.Windows.Forms.Label
		Me.lblStat2Text7 = New System.Windows.Forms.Label
		Me.lblStatCRecords7 = New System.Windows.Forms.Label
		Me.lblStatCStatus7 = New System.Windows.Forms.Label
		Me.lblStat3Ver7 = New System.Windows.Forms.Label
		Me.Frame_M1 = New System.Windows.Forms.GroupBox
		Me.btnDisplay = New System.Windows.Forms.Button
		Me.GroupBox8 = New System.Windows.Forms.GroupBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.DupNum4 = New System.Windows.Forms.Label
		Me.DupNum3 = New System.Windows.Forms.Label
		Me.DupNum2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.UplNum4 = New System.Windows.Forms.Label
		Me.Upllbl4 = New System.Windows.Forms.Label
		Me.Panel17 = New System.Windows.Forms.Panel
		Me.Upllbl1 = New System.Windows.Forms.Label
		Me.UplNum1 = New System.Windows.Forms.Label
		Me.UplNum3 = New System.Windows.Forms.Label
		Me.UplNum2 = New System.Windows.Forms.Label
		Me.Upllbl3 = New System.Windows.Forms.Label
		Me.btnUpload = New System.Windows.Forms.Button
		Me.Upllbl2 = New System.Windows.Forms.Label
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.DbData_RH = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
		Me.DbCon = New System.Data.OleDb.OleDbConnection
		Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
		Me.DbSelectRH = New System.Data.OleDb.OleDbCommand
		Me.DbUpdateRH = New System.Data.OleDb.OleDbCommand
		Me.DbSelectPA = New System.Data.OleDb.OleDbCommand
		Me.DbInsertPA = New System.Data.OleDb.OleDbCommand
		Me.DbUpdatePA = New System.Data.OleDb.OleDbCommand
		Me.DbDeletePA = New System.Data.OleDb.OleDbCommand
		Me.DbData_PA = New System.Data.OleDb.OleDbDataAdapter
		Me.Frame_M3 = New System.Windows.Forms.GroupBox
		Me.SetupFrame26 = New System.Windows.Forms.GroupBox
		Me.txtSU125 = New System.Windows.Forms.TextBox
		Me.lblSU125 = New System.Windows.Forms.Label
		Me.SetupFrame20 = New System.Windows.Forms.GroupBox
		Me.txtSU100 = New System.Windows.Forms.TextBox
		Me.lblSU104 = New System.Windows.Forms.Label
		Me.Panel18 = New System.Windows.Forms.Panel
		Me.RadSUOff104 = New System.Windows.Forms.RadioButton
		Me.RadSUOn104 = New System.Windows.Forms.RadioButton
		Me.lblSU105 = New System.Windows.Forms.Label
		Me.Panel19 = New System.Windows.Forms.Panel
		Me.RadSUOff105 = New System.Windows.Forms.RadioButton
		Me.RadSUOn105 = New System.Windows.Forms.RadioButton
		Me.lblSU106 = New System.Windows.Forms.Label
		Me.Panel20 = New System.Windows.Forms.Panel
		Me.RadSUOff106 = New System.Windows.Forms.RadioButton
		Me.RadSUOn106 = New System.Windows.Forms.RadioButton
		Me.lblSU107 = New System.Windows.Forms.Label
		Me.Panel21 = New System.Windows.Forms.Panel
		Me.RadSUOff107 = New System.Windows.Forms.RadioButton
		Me.RadSUOn107 = New System.Windows.Forms.RadioButton
		Me.lblSU103 = New System.Windows.Forms.Label
		Me.Panel22 = New System.Windows.Forms.Panel
		Me.RadSUOff103 = New System.Windows.Forms.RadioButton
		Me.RadSUOn103 = New System.Windows.Forms.RadioButton
		Me.lblSU102 = New System.Windows.Forms.Label
		Me.Panel23 = New System.Windows.Forms.Panel
		Me.RadSUOff102 = New System.Windows.Forms.RadioButton
		Me.RadSUOn102 = New System.Windows.Forms.RadioButton
		Me.lblSU101 = New System.Windows.Forms.Label
		Me.Panel32 = New System.Windows.Forms.Panel
		Me.RadSUOff101 = New System.Windows.Forms.RadioButton
		Me.RadSUOn101 = New System.Windows.Forms.RadioButton
		Me.lblSU100 = New System.Windows.Forms.Label
		Me.Panel33 = New System.Windows.Forms.Panel
		Me.RadSUOff100 = New System.Windows.Forms.RadioButton
		Me.RadSUOn100 = New System.Windows.Forms.RadioButton
		Me.btnSetupVesselLoad = New System.Windows.Forms.Button
		Me.SetupFrame27 = New System.Windows.Forms.GroupBox
		Me.txtSU127 = New System.Windows.Forms.TextBox
		Me.lblSU127 = New System.Windows.Forms.Label
		Me.txtSU126 = New System.Windows.Forms.TextBox
		Me.lblSU126 = New System.Windows.Forms.Label
		Me.SetupFrame22 = New System.Windows.Forms.GroupBox
		Me.txtSU118 = New System.Windows.Forms.TextBox
		Me.lblSU118 = New System.Windows.Forms.Label
		Me.txtSU117 = New System.Windows.Forms.TextBox
		Me.txtSU116 = New System.Windows.Forms.TextBox
		Me.lblSU117 = New System.Windows.Forms.Label
		Me.lblSU116 = New System.Windows.Forms.Label
		Me.SetupFrame25 = New System.Windows.Forms.GroupBox
		Me.txtSU124 = New System.Windows.Forms.TextBox
		Me.txtSU123 = New System.Windows.Forms.TextBox
		Me.lblSU124 = New System.Windows.Forms.Label
		Me.lblSU123 = New System.Windows.Forms.Label
		Me.SetupFrame21 = New System.Windows.Forms.GroupBox
		Me.txtSU108 = New System.Windows.Forms.TextBox
		Me.lblSU112 = New System.Windows.Forms.Label
		Me.Panel24 = New System.Windows.Forms.Panel
		Me.RadSUOff112 = New System.Windows.Forms.RadioButton
		Me.RadSUOn112 = New System.Windows.Forms.RadioButton
		Me.lblSU113 = New System.Windows.Forms.Label
		Me.Panel25 = New System.Windows.Forms.Panel
		Me.RadSUOff113 = New System.Windows.Forms.RadioButton
		Me.RadSUOn113 = New System.Windows.Forms.RadioButton
		Me.lblSU114 = New System.Windows.Forms.Label
		Me.Panel26 = New System.Windows.Forms.Panel
		Me.RadSUOff114 = New System.Windows.Forms.RadioButton
		Me.RadSUOn114 = New System.Windows.Forms.RadioButton
		Me.lblSU115 = New System.Windows.Forms.Label
		Me.Panel27 = New System.Windows.Forms.Panel
		Me.RadSUOff115 = New System.Windows.Forms.RadioButton
		Me.RadSUOn115 = New System.Windows.Forms.RadioButton
		Me.lblSU111 = New System.Windows.Forms.Label
		Me.Panel28 = New System.Windows.Forms.Panel
		Me.RadSUOff111 = New System.Windows.Forms.RadioButton
		Me.RadSUOn111 = New System.Windows.Forms.RadioButton
		Me.lblSU110 = New System.Windows.Forms.Label
		Me.Panel29 = New System.Windows.Forms.Panel
		Me.RadSUOff110 = New System.Windows.Forms.RadioButton
		Me.RadSUOn110 = New System.Windows.Forms.RadioButton
		Me.lblSU109 = New System.Windows.Forms.Label
		Me.Panel30 = New System.Windows.Forms.Panel
		Me.RadSUOff109 = New System.Windows.Forms.RadioButton
		Me.RadSUOn109 = New System.Windows.Forms.RadioButton
		Me.lblSU108 = New System.Windows.Forms.Label
		Me.Panel31 = New System.Windows.Forms.Panel
		Me.RadSUOff108 = New System.Windows.Forms.RadioButton
		Me.RadSUOn108 = New System.Windows.Forms.RadioButton
		Me.SetupFrame24 = New System.Windows.Forms.GroupBox
		Me.txtSU122 = New System.Windows.Forms.TextBox
		Me.txtSU121 = New System.Windows.Forms.TextBox
		Me.lblSU122 = New System.Windows.Forms.Label
		Me.lblSU121 = New System.Windows.Forms.Label
		Me.SetupFrame23 = New System.Windows.Forms.GroupBox
		Me.txtSU120 = New System.Windows.Forms.TextBox
		Me.lblSU120 = New System.Windows.Forms.Label
		Me.txtSU119 = New System.Windows.Forms.TextBox
		Me.lblSU119 = New System.Windows.Forms.Label
		Me.Frame_M4 = New System.Windows.Forms.GroupBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.btnHeapDelete = New System.Windows.Forms.Button
		Me.btnHeapUpload = New System.Windows.Forms.Button
		Me.ListView1 = New System.Windows.Forms.ListView
		Me.btnSelect7 = New System.Windows.Forms.Button
		Me.Comm_Wait_RX = New System.Windows.Forms.Timer(Me.components)
		Me.Frame_M5 = New System.Windows.Forms.GroupBox
		Me.btnCaliLoadF = New System.Windows.Forms.Button
		Me.lblCaliInMin = New System.Windows.Forms.Label
		Me.lblCaliFinalTime = New System.Windows.Forms.Label
		Me.panCaliSaveOpt = New System.Windows.Forms.GroupBox
		Me.radCali5 = New System.Windows.Forms.RadioButton
		Me.lblCaliFiddle = New System.Windows.Forms.Label
		Me.txtCaliFiddle = New System.Windows.Forms.TextBox
		Me.radCali4 = New System.Windows.Forms.RadioButton
		Me.btnCaliSave = New System.Windows.Forms.Button
		Me.radCali3 = New System.Windows.Forms.RadioButton
		Me.radCali2 = New System.Windows.Forms.RadioButton
		Me.radCali1 = New System.Windows.Forms.RadioButton
		Me.lblCaliResultText4 = New System.Windows.Forms.Label
		Me.lblCaliResultAns4 = New System.Windows.Forms.Label
		Me.lblCaliResultText3 = New System.Windows.Forms.Label
		Me.lblCaliResultAns3 = New System.Windows.Forms.Label
		Me.lblCaliResultText2 = New System.Windows.Forms.Label
		Me.lblCaliResultAns2 = New System.Windows.Forms.Label
		Me.lblCaliResultText1 = New System.Windows.Forms.Label
		Me.lblCaliResultAns1 = New System.Windows.Forms.Label
		Me.Trackminutes = New System.Windows.Forms.TrackBar
		Me.Panel35 = New System.Windows.Forms.Panel
		Me.lblCaliSaveOpt = New System.Windows.Forms.Label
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
		Me.btnCaliLoad = New System.Windows.Forms.Button
		Me.chkCali9 = New System.Windows.Forms.CheckBox
		Me.panCali80 = New System.Windows.Forms.Panel
		Me.lblCaliData9 = New System.Windows.Forms.Label
		Me.panCali70 = New System.Windows.Forms.Panel
		Me.lblCaliFactor9 = New System.Windows.Forms.Label
		Me.panCali60 = New System.Windows.Forms.Panel
		Me.lblCaliCV9 = New System.Windows.Forms.Label
		Me.panCali50 = New System.Windows.Forms.Panel
		Me.lblCaliSID9 = New System.Windows.Forms.Label
		Me.panCali40 = New System.Windows.Forms.Panel
		Me.lblCaliTime9 = New System.Windows.Forms.Label
		Me.panCali30 = New System.Windows.Forms.Panel
		Me.lblCaliDate9 = New System.Windows.Forms.Label
		Me.panCali20 = New System.Windows.Forms.Panel
		Me.lblCaliCN9 = New System.Windows.Forms.Label
		Me.panCali10 = New System.Windows.Forms.Panel
		Me.lblCaliST9 = New System.Windows.Forms.Label
		Me.chkCali8 = New System.Windows.Forms.CheckBox
		Me.panCali79 = New System.Windows.Forms.Panel
		Me.lblCaliData8 = New System.Windows.Forms.Label
		Me.panCali69 = New System.Windows.Forms.Panel
		Me.lblCaliFactor8 = New System.Windows.Forms.Label
		Me.panCali59 = New System.Windows.Forms.Panel
		Me.lblCaliCV8 = New System.Windows.Forms.Label
		Me.panCali49 = New System.Windows.Forms.Panel
		Me.lblCaliSID8 = New System.Windows.Forms.Label
		Me.panCali39 = New System.Windows.Forms.Panel
		Me.lblCaliTime8 = New System.Windows.Forms.Label
		Me.panCali29 = New System.Windows.Forms.Panel
		Me.lblCaliDate8 = New System.Windows.Forms.Label
		Me.panCali19 = New System.Windows.Forms.Panel
		Me.lblCaliCN8 = New System.Windows.Forms.Label
		Me.panCali9 = New System.Windows.Forms.Panel
		Me.lblCaliST8 = New System.Windows.Forms.Label
		Me.chkCali7 = New System.Windows.Forms.CheckBox
		Me.panCali78 = New System.Windows.Forms.Panel
		Me.lblCaliData7 = New System.Windows.Forms.Label
		Me.panCali68 = New System.Windows.Forms.Panel
		Me.lblCaliFactor7 = New System.Windows.Forms.Label
		Me.panCali58 = New System.Windows.Forms.Panel
		Me.lblCaliCV7 = New System.Windows.Forms.Label
		Me.panCali48 = New System.Windows.Forms.Panel
		Me.lblCaliSID7 = New System.Windows.Forms.Label
		Me.panCali38 = New System.Windows.Forms.Panel
		Me.lblCaliTime7 = New System.Windows.Forms.Label
		Me.panCali28 = New System.Windows.Forms.Panel
		Me.lblCaliDate7 = New System.Windows.Forms.Label
		Me.panCali18 = New System.Windows.Forms.Panel
		Me.lblCaliCN7 = New System.Windows.Forms.Label
		Me.panCali8 = New System.Windows.Forms.Panel
		Me.lblCaliST7 = New System.Windows.Forms.Label
		Me.chkCali6 = New System.Windows.Forms.CheckBox
		Me.panCali77 = New System.Windows.Forms.Panel
		Me.lblCaliData6 = New System.Windows.Forms.Label
		Me.panCali67 = New System.Windows.Forms.Panel
		Me.lblCaliFactor6 = New System.Windows.Forms.Label
		Me.panCali57 = New System.Windows.Forms.Panel
		Me.lblCaliCV6 = New System.Windows.Forms.Label
		Me.panCali47 = New System.Windows.Forms.Panel
		Me.lblCaliSID6 = New System.Windows.Forms.Label
		Me.panCali37 = New System.Windows.Forms.Panel
		Me.lblCaliTime6 = New System.Windows.Forms.Label
		Me.panCali27 = New System.Windows.Forms.Panel
		Me.lblCaliDate6 = New System.Windows.Forms.Label
		Me.panCali17 = New System.Windows.Forms.Panel
		Me.lblCaliCN6 = New System.Windows.Forms.Label
		Me.panCali7 = New System.Windows.Forms.Panel
		Me.lblCaliST6 = New System.Windows.Forms.Label
		Me.chkCali5 = New System.Windows.Forms.CheckBox
		Me.panCali76 = New System.Windows.Forms.Panel
		Me.lblCaliData5 = New System.Windows.Forms.Label
		Me.panCali66 = New System.Windows.Forms.Panel
		Me.lblCaliFactor5 = New System.Windows.Forms.Label
		Me.panCali56 = New System.Windows.Forms.Panel
		Me.lblCaliCV5 = New System.Windows.Forms.Label
		Me.panCali46 = New System.Windows.Forms.Panel
		Me.lblCaliSID5 = New System.Windows.Forms.Label
		Me.panCali36 = New System.Windows.Forms.Panel
		Me.lblCaliTime5 = New System.Windows.Forms.Label
		Me.panCali26 = New System.Windows.Forms.Panel
		Me.lblCaliDate5 = New System.Windows.Forms.Label
		Me.panCali16 = New System.Windows.Forms.Panel
		Me.lblCaliCN5 = New System.Windows.Forms.Label
		Me.panCali6 = New System.Windows.Forms.Panel
		Me.lblCaliST5 = New System.Windows.Forms.Label
		Me.chkCali4 = New System.Windows.Forms.CheckBox
		Me.panCali75 = New System.Windows.Forms.Panel
		Me.lblCaliData4 = New System.Windows.Forms.Label
		Me.panCali65 = New System.Windows.Forms.Panel
		Me.lblCaliFactor4 = New System.Windows.Forms.Label
		Me.panCali55 = New System.Windows.Forms.Panel
		Me.lblCaliCV4 = New System.Windows.Forms.Label
		Me.panCali45 = New System.Windows.Forms.Panel
		Me.lblCaliSID4 = New System.Windows.Forms.Label
		Me.panCali35 = New System.Windows.Forms.Panel
		Me.lblCaliTime4 = New System.Windows.Forms.Label
		Me.panCali25 = New System.Windows.Forms.Panel
		Me.lblCaliDate4 = New System.Windows.Forms.Label
		Me.panCali15 = New System.Windows.Forms.Panel
		Me.lblCaliCN4 = New System.Windows.Forms.Label
		Me.panCali5 = New System.Windows.Forms.Panel
		Me.lblCaliST4 = New System.Windows.Forms.Label
		Me.chkCali3 = New System.Windows.Forms.CheckBox
		Me.panCali74 = New System.Windows.Forms.Panel
		Me.lblCaliData3 = New System.Windows.Forms.Label
		Me.panCali64 = New System.Windows.Forms.Panel
		Me.lblCaliFactor3 = New System.Windows.Forms.Label
		Me.panCali54 = New System.Windows.Forms.Panel
		Me.lblCaliCV3 = New System.Windows.Forms.Label
		Me.panCali44 = New System.Windows.Forms.Panel
		Me.lblCaliSID3 = New System.Windows.Forms.Label
		Me.panCali34 = New System.Windows.Forms.Panel
		Me.lblCaliTime3 = New System.Windows.Forms.Label
		Me.panCali24 = New System.Windows.Forms.Panel
		Me.lblCaliDate3 = New System.Windows.Forms.Label
		Me.panCali14 = New System.Windows.Forms.Panel
		Me.lblCaliCN3 = New System.Windows.Forms.Label
		Me.panCali4 = New System.Windows.Forms.Panel
		Me.lblCaliST3 = New System.Windows.Forms.Label
		Me.chkCali2 = New System.Windows.Forms.CheckBox
		Me.panCali73 = New System.Windows.Forms.Panel
		Me.lblCaliData2 = New System.Windows.Forms.Label
		Me.panCali63 = New System.Windows.Forms.Panel
		Me.lblCaliFactor2 = New System.Windows.Forms.Label
		Me.panCali53 = New System.Windows.Forms.Panel
		Me.lblCaliCV2 = New System.Windows.Forms.Label
		Me.panCali43 = New System.Windows.Forms.Panel
		Me.lblCaliSID2 = New System.Windows.Forms.Label
		Me.panCali33 = New System.Windows.Forms.Panel
		Me.lblCaliTime2 = New System.Windows.Forms.Label
		Me.panCali23 = New System.Windows.Forms.Panel
		Me.lblCaliDate2 = New System.Windows.Forms.Label
		Me.panCali13 = New System.Windows.Forms.Panel
		Me.lblCaliCN2 = New System.Windows.Forms.Label
		Me.panCali3 = New System.Windows.Forms.Panel
		Me.lblCaliST2 = New System.Windows.Forms.Label
		Me.chkCali1 = New System.Windows.Forms.CheckBox
		Me.panCali72 = New System.Windows.Forms.Panel
		Me.lblCaliData1 = New System.Windows.Forms.Label
		Me.panCali62 = New System.Windows.Forms.Panel
		Me.lblCaliFactor1 = New System.Windows.Forms.Label
		Me.panCali52 = New System.Windows.Forms.Panel
		Me.lblCaliCV1 = New System.Windows.Forms.Label
		Me.panCali42 = New System.Windows.Forms.Panel
		Me.lblCaliSID1 = New System.Windows.Forms.Label
		Me.panCali32 = New System.Windows.Forms.Panel
		Me.lblCaliTime1 = New System.Windows.Forms.Label
		Me.panCali22 = New System.Windows.Forms.Panel
		Me.lblCaliDate1 = New System.Windows.Forms.Label
		Me.panCali12 = New System.Windows.Forms.Panel
		Me.lblCaliCN1 = New System.Windows.Forms.Label
		Me.panCali2 = New System.Windows.Forms.Panel
		Me.lblCaliST1 = New System.Windows.Forms.Label
		Me.lblCaliHead8 = New System.Windows.Forms.Label
		Me.lblCaliHead7 = New System.Windows.Forms.Label
		Me.lblCaliHead6 = New System.Windows.Forms.Label
		Me.lblCaliHead5 = New System.Windows.Forms.Label
		Me.lblCaliHead4 = New System.Windows.Forms.Label
		Me.lblCaliHead3 = New System.Windows.Forms.Label
		Me.lblCaliHead2 = New System.Windows.Forms.Label
		Me.lblCaliHead1 = New System.Windows.Forms.Label
		Me.chkCali0 = New System.Windows.Forms.CheckBox
		Me.panCali71 = New System.Windows.Forms.Panel
		Me.lblCaliData0 = New System.Windows.Forms.Label
		Me.panCali61 = New System.Windows.Forms.Panel
		Me.lblCaliFactor0 = New System.Windows.Forms.Label
		Me.panCali51 = New System.Windows.Forms.Panel
		Me.lblCaliCV0 = New System.Windows.Forms.Label
		Me.panCali41 = New System.Windows.Forms.Panel
		Me.lblCaliSID0 = New System.Windows.Forms.Label
		Me.panCali31 = New System.Windows.Forms.Panel
		Me.lblCaliTime0 = New System.Windows.Forms.Label
		Me.panCali21 = New System.Windows.Forms.Panel
		Me.lblCaliDate0 = New System.Windows.Forms.Label
		Me.panCali11 = New System.Windows.Forms.Panel
		Me.lblCaliCN0 = New System.Windows.Forms.Label
		Me.panCali1 = New System.Windows.Forms.Panel
		Me.lblCaliST0 = New System.Windows.Forms.Label
		Me.Comm_Busy_Timer = New System.Windows.Forms.Timer(Me.components)
		Me.ZAFM = New System.Windows.Forms.Timer(Me.components)
		Me.Frame_M6 = New System.Windows.Forms.GroupBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.lblAutoMessage = New System.Windows.Forms.Label
		Me.txtUserName = New System.Windows.Forms.TextBox
		Me.txtPassword = New System.Windows.Forms.TextBox
		Me.cmdOK = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me._lblLabels_0 = New System.Windows.Forms.Label
		Me._lblLabels_1 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.BadPass_Timer = New System.Windows.Forms.Timer(Me.components)
		Me.AutoResults_timer = New System.Windows.Forms.Timer(Me.components)
		Me.AutoResults_DO = New System.Windows.Forms.Timer(Me.components)
		Me.TimerTx = New System.Windows.Forms.Timer(Me.components)
		Me.TimerRx = New System.Windows.Forms.Timer(Me.components)
		Me.AutoResults_SafetyNet = New System.Windows.Forms.Timer(Me.components)
		Me.Frame_M2.SuspendLayout()
		Me.SetupFrame14.SuspendLayout()
		Me.SetupFrame17.SuspendLayout()
		Me.Panel12.SuspendLayout()
		Me.Panel11.SuspendLayout()
		Me.Panel10.SuspendLayout()
		Me.Panel9.SuspendLayout()
		Me.Panel8.SuspendLayout()
		Me.Panel7.SuspendLayout()
		Me.Panel6.SuspendLayout()
		Me.Panel5.SuspendLayout()
		Me.SetupFrame8.SuspendLayout()
		Me.SetupFrame18.SuspendLayout()
		Me.Panel34.SuspendLayout()
		Me.Panel36.SuspendLayout()
		Me.Panel37.SuspendLayout()
		Me.SetupFrame16.SuspendLayout()
		Me.Panel13.SuspendLayout()
		Me.Panel4.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SetupFrame1.SuspendLayout()
		Me.SetupFrame2.SuspendLayout()
		Me.SetupFrame3.SuspendLayout()
		Me.SetupFrame4.SuspendLayout()
		Me.Panel14.SuspendLayout()
		Me.SetupFrame11.SuspendLayout()
		Me.SetupFrame12.SuspendLayout()
		Me._CP_Options_1.SuspendLayout()
		Me._Frame_Cal_6.SuspendLayout()
		Me._Frame_Cal_5.SuspendLayout()
		Me._Frame_Cal_4.SuspendLayout()
		Me._Frame_Cal_3.SuspendLayout()
		Me._Frame_Cal_2.SuspendLayout()
		Me._Frame_Cal_1.SuspendLayout()
		Me._Frame_Cal_0.SuspendLayout()
		Me.Frame1.SuspendLayout()
		CType(Me.Comm1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CP_Options, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame_Cal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame_Setup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PicCal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblCalNum, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblCalRecords, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblCalStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblCalVesselNum, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPCHost, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblText1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblText2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblText3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTextCal, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame_M0.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.OffLine.SuspendLayout()
		Me.Panel15.SuspendLayout()
		Me.Panel16.SuspendLayout()
		Me.StatCal6.SuspendLayout()
		Me.StatCal5.SuspendLayout()
		Me.StatCal4.SuspendLayout()
		Me.StatCal3.SuspendLayout()
		Me.StatCal2.SuspendLayout()
		Me.StatCal1.SuspendLayout()
		Me.StatCal7.SuspendLayout()
		Me.Frame_M1.SuspendLayout()
		Me.GroupBox8.SuspendLayout()
		Me.Panel17.SuspendLayout()
		Me.Frame_M3.SuspendLayout()
		Me.SetupFrame26.SuspendLayout()
		Me.SetupFrame20.SuspendLayout()
		Me.Panel18.SuspendLayout()
		Me.Panel19.SuspendLayout()
		Me.Panel20.SuspendLayout()
		Me.Panel21.SuspendLayout()
		Me.Panel22.SuspendLayout()
		Me.Panel23.SuspendLayout()
		Me.Panel32.SuspendLayout()
		Me.Panel33.SuspendLayout()
		Me.SetupFrame27.SuspendLayout()
		Me.SetupFrame22.SuspendLayout()
		Me.SetupFrame25.SuspendLayout()
		Me.SetupFrame21.SuspendLayout()
		Me.Panel24.SuspendLayout()
		Me.Panel25.SuspendLayout()
		Me.Panel26.SuspendLayout()
		Me.Panel27.SuspendLayout()
		Me.Panel28.SuspendLayout()
		Me.Panel29.SuspendLayout()
		Me.Panel30.SuspendLayout()
		Me.Panel31.SuspendLayout()
		Me.SetupFrame24.SuspendLayout()
		Me.SetupFrame23.SuspendLayout()
		Me.Frame_M4.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.Frame_M5.SuspendLayout()
		Me.panCaliSaveOpt.SuspendLayout()
		CType(Me.Trackminutes, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel35.SuspendLayout()
		Me.panCali80.SuspendLayout()
		Me.panCali70.SuspendLayout()
		Me.panCali60.SuspendLayout()
		Me.panCali50.SuspendLayout()
		Me.panCali40.SuspendLayout()
		Me.panCali30.SuspendLayout()
		Me.panCali20.SuspendLayout()
		Me.panCali10.SuspendLayout()
		Me.panCali79.SuspendLayout()
		Me.panCali69.SuspendLayout()
		Me.panCali59.SuspendLayout()
		Me.panCali49.SuspendLayout()
		Me.panCali39.SuspendLayout()
		Me.panCali29.SuspendLayout()
		Me.panCali19.SuspendLayout()
		Me.panCali9.SuspendLayout()
		Me.panCali78.SuspendLayout()
		Me.panCali68.SuspendLayout()
		Me.panCali58.SuspendLayout()
		Me.panCali48.SuspendLayout()
		Me.panCali38.SuspendLayout()
		Me.panCali28.SuspendLayout()
		Me.panCali18.SuspendLayout()
		Me.panCali8.SuspendLayout()
		Me.panCali77.SuspendLayout()
		Me.panCali67.SuspendLayout()
		Me.panCali57.SuspendLayout()
		Me.panCali47.SuspendLayout()
		Me.panCali37.SuspendLayout()
		Me.panCali27.SuspendLayout()
		Me.panCali17.SuspendLayout()
		Me.panCali7.SuspendLayout()
		Me.panCali76.SuspendLayout()
		Me.panCali66.SuspendLayout()
		Me.panCali56.SuspendLayout()
		Me.panCali46.SuspendLayout()
		Me.panCali36.SuspendLayout()
		Me.panCali26.SuspendLayout()
		Me.panCali16.SuspendLayout()
		Me.panCali6.SuspendLayout()
		Me.panCali75.SuspendLayout()
		Me.panCali65.SuspendLayout()
		Me.panCali55.SuspendLayout()
		Me.panCali45.SuspendLayout()
		Me.panCali35.SuspendLayout()
		Me.panCali25.SuspendLayout()
		Me.panCali15.SuspendLayout()
		Me.panCali5.SuspendLayout()
		Me.panCali74.SuspendLayout()
		Me.panCali64.SuspendLayout()
		Me.panCali54.SuspendLayout()
		Me.panCali44.SuspendLayout()
		Me.panCali34.SuspendLayout()
		Me.panCali24.SuspendLayout()
		Me.panCali14.SuspendLayout()
		Me.panCali4.SuspendLayout()
		Me.panCali73.SuspendLayout()
		Me.panCali63.SuspendLayout()
		Me.panCali53.SuspendLayout()
		Me.panCali43.SuspendLayout()
		Me.panCali33.SuspendLayout()
		Me.panCali23.SuspendLayout()
		Me.panCali13.SuspendLayout()
		Me.panCali3.SuspendLayout()
		Me.panCali72.SuspendLayout()
		Me.panCali62.SuspendLayout()
		Me.panCali52.SuspendLayout()
		Me.panCali42.SuspendLayout()
		Me.panCali32.SuspendLayout()
		Me.panCali22.SuspendLayout()
		Me.panCali12.SuspendLayout()
		Me.panCali2.SuspendLayout()
		Me.panCali71.SuspendLayout()
		Me.panCali61.SuspendLayout()
		Me.panCali51.SuspendLayout()
		Me.panCali41.SuspendLayout()
		Me.panCali31.SuspendLayout()
		Me.panCali21.SuspendLayout()
		Me.panCali11.SuspendLayout()
		Me.panCali1.SuspendLayout()
		Me.Frame_M6.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame_M2
		'
		Me.Frame_M2.BackColor = System.Drawing.SystemColors.Window
		Me.Frame_M2.Controls.Add(Me.btnSetupDownloadDefault)
		Me.Frame_M2.Controls.Add(Me.btnSetupDownload)
		Me.Frame_M2.Controls.Add(Me.btnSetupLoadFile)
		Me.Frame_M2.Controls.Add(Me.btnSetupPrev)
		Me.Frame_M2.Controls.Add(Me.btnSetupNext)
		Me.Frame_M2.Controls.Add(Me.btnSetupLoad)
		Me.Frame_M2.Controls.Add(Me.btnSetupCaloSave)
		Me.Frame_M2.Controls.Add(Me.SetupFrame13)
		Me.Frame_M2.Controls.Add(Me.SetupFrame14)
		Me.Frame_M2.Controls.Add(Me.SetupFrame15)
		Me.Frame_M2.Controls.Add(Me.SetupFrame17)
		Me.Frame_M2.Controls.Add(Me.SetupFrame8)
		Me.Frame_M2.Controls.Add(Me.SetupFrame7)
		Me.Frame_M2.Controls.Add(Me.SetupFrame18)
		Me.Frame_M2.Controls.Add(Me.SetupFrame16)
		Me.Frame_M2.Controls.Add(Me.SetupFrame1)
		Me.Frame_M2.Controls.Add(Me.SetupFrame2)
		Me.Frame_M2.Controls.Add(Me.SetupFrame3)
		Me.Frame_M2.Controls.Add(Me.SetupFrame4)
		Me.Frame_M2.Controls.Add(Me.SetupFrame5)
		Me.Frame_M2.Controls.Add(Me.SetupFrame6)
		Me.Frame_M2.Controls.Add(Me.SetupFrame9)
		Me.Frame_M2.Controls.Add(Me.SetupFrame10)
		Me.Frame_M2.Controls.Add(Me.SetupFrame11)
		Me.Frame_M2.Controls.Add(Me.SetupFrame12)
		Me.Frame_M2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame_M2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame_M2.Location = New System.Drawing.Point(448, 312)
		Me.Frame_M2.Name = "Frame_M2"
		Me.Frame_M2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame_M2.Size = New System.Drawing.Size(136, 48)
		Me.Frame_M2.TabIndex = 18
		Me.Frame_M2.TabStop = False
		Me.Frame_M2.Text = "Setup Calorimeter"
		'
		'btnSetupDownloadDefault
		'
		Me.btnSetupDownloadDefault.AccessibleDescription = ""
		Me.btnSetupDownloadDefault.AccessibleName = ""
		Me.btnSetupDownloadDefault.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnSetupDownloadDefault.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.btnSetupDownloadDefault.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetupDownloadDefault.Location = New System.Drawing.Point(472, 424)
		Me.btnSetupDownloadDefault.Name = "btnSetupDownloadDefault"
		Me.btnSetupDownloadDefault.Size = New System.Drawing.Size(160, 24)
		Me.btnSetupDownloadDefault.TabIndex = 132
		Me.btnSetupDownloadDefault.Text = "Download to Default"
		'
		'btnSetupDownload
		'
		Me.btnSetupDownload.AccessibleDescription = ""
		Me.btnSetupDownload.AccessibleName = ""
		Me.btnSetupDownload.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnSetupDownload.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.btnSetupDownload.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetupDownload.Location = New System.Drawing.Point(384, 16)
		Me.btnSetupDownload.Name = "btnSetupDownload"
		Me.btnSetupDownload.Size = New System.Drawing.Size(120, 24)
		Me.btnSetupDownload.TabIndex = 131
		Me.btnSetupDownload.Text = "Load from File"
		'
		'btnSetupLoadFile
		'
		Me.btnSetupLoadFile.AccessibleDescription = ""
		Me.btnSetupLoadFile.AccessibleName = ""
		Me.btnSetupLoadFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnSetupLoadFile.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.btnSetupLoadFile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetupLoadFile.Location = New System.Drawing.Point(168, 16)
		Me.btnSetupLoadFile.Name = "btnSetupLoadFile"
		Me.btnSetupLoadFile.Size = New System.Drawing.Size(120, 24)
		Me.btnSetupLoadFile.TabIndex = 130
		Me.btnSetupLoadFile.Text = "Load from File"
		'
		'btnSetupPrev
		'
		Me.btnSetupPrev.AccessibleDescription = ""
		Me.btnSetupPrev.AccessibleName = ""
		Me.btnSetupPrev.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnSetupPrev.DialogResult = System.Windows.Forms.DialogResult.Abort
		Me.btnSetupPrev.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetupPrev.Location = New System.Drawing.Point(288, 0)
		Me.btnSetupPrev.Name = "btnSetupPrev"
		Me.btnSetupPrev.Size = New System.Drawing.Size(56, 24)
		Me.btnSetupPrev.TabIndex = 118
		Me.btnSetupPrev.Text = "< Prev"
		'
		'btnSetupNext
		'
		Me.btnSetupNext.AccessibleDescription = ""
		Me.btnSetupNext.AccessibleName = ""
		Me.btnSetupNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.btnSetupNext.DialogResult = System.Windows.Forms.DialogResult.Abort
		Me.btnSetupNext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetupNext.Location = New System.Drawing.Point(288, 24)
		Me.btnSetupNext.Name = "btnSetupNext"
		Me.btnSetupNext.Size = New System.Drawing.Size(56, 24)
		Me.btnSetupNext.TabIndex = 117
		Me.btnSetupNext.Text = "Next >"
		'
		'btnSetupLoad
		'
		Me.btnSetupLoad.AccessibleDescription = ""
		Me.btnSetupLoad.AccessibleName = ""
		Me.btnSetupLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
		Me.InitializeComponentPart8()
		Me.InitializeComponentPart9()
		Me.InitializeComponentPart10()
		Me.InitializeComponentPart11()
	End Sub
#End Region 
End Class
