Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Minutes", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Minutes", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Month", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Month", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Sample_ID", System.Data.OleDb.OleDbType.VarWChar, 50, "Sample ID"))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Spike", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Time", System.Data.OleDb.OleDbType.[DBDate], 0, "Time"))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UserID", System.Data.OleDb.OleDbType.VarWChar, 50, "UserID"))
    Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Year", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Year", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbSelectCommand1.CommandText = "SELECT [Ambient Temp], [Bomb Number], [Cal2k Number], [Calibration Curve], [Corre" & _
    "ction 1], [Correction 2], [Date], Day, Diviation, [Final Cal Fact], [Final Time]" & _
    ", [Firing Temp], GID, Hours, ID, [Initial Drift], [Initial Time], Mass, Minutes," & _
    " Month, Result, [Result Status], [Sample ID], Spike, [Time], UserID, Year FROM [R" & _
    "esult History]"
    Me.OleDbSelectCommand1.Connection = Me.DbCon
    Me.OleDbUpdateCommand1.CommandText = "UPDATE [Result History] SET [Ambient Temp] = ?, [Bomb Number] = ?, [Cal2k Number]" & _
    " = ?, [Calibration Curve] = ?, [Correction 1] = ?, [Correction 2] = ?, [Date] = " & _
    "?, Day = ?, Diviation = ?, [Final Cal Fact] = ?, [Final Time] = ?, [Firing Temp]" & _
    " = ?, GID = ?, Hours = ?, [Initial Drift] = ?, [Initial Time] = ?, Mass = ?, Minu" & _
    "tes = ?, Month = ?, Result = ?, [Result Status] = ?, [Sample ID] = ?, Spike = ?, " & _
    "[Time] = ?, UserID = ?, Year = ? WHERE (ID = ?) AND ([Ambient Temp] = ? OR ? IS N" & _
    "ULL AND [Ambient Temp] IS NULL) AND ([Calibration Curve] = ? OR ? IS NULL AND [Ca" & _
    "libration Curve] IS NULL) AND ([Correction 1] = ? OR ? IS NULL AND [Correction 1]" & _
    " IS NULL) AND ([Correction 2] = ? OR ? IS NULL AND [Correction 2] IS NULL) AND ([" & _
    "Date] = ? OR ? IS NULL AND [Date] IS NULL) AND (Diviation = ? OR ? IS NULL AND Di" & _
    "viation IS NULL) AND ([Final Cal Fact] = ? OR ? IS NULL AND [Final Cal Fact] IS N" & _
    "ULL) AND ([Final Time] = ? OR ? IS NULL AND [Final Time] IS NULL) AND ([Firing Te" & _
    "mp] = ? OR ? IS NULL AND [Firing Temp] IS NULL) AND (GID = ? OR ? IS NULL AND GID" & _
    " IS NULL) AND ([Initial Drift] = ? OR ? IS NULL AND [Initial Drift] IS NULL) AND (" & _
    "[Initial Time] = ? OR ? IS NULL AND [Initial Time] IS NULL) AND (Mass = ? OR ? IS" & _
    " NULL AND Mass IS NULL) AND (Result = ? OR ? IS NULL AND Result IS NULL) AND ([Re" & _
    "sult Status] = ? OR ? IS NULL AND [Result Status] IS NULL) AND ([Sample ID] = ? O" & _
    "R ? IS NULL AND [Sample ID] IS NULL) AND (Spike = ? OR ? IS NULL AND Spike IS NUL" & _
    "L) AND ([Time] = ? OR ? IS NULL AND [Time] IS NULL) AND (UserID = ? OR ? IS NULL " & _
    "AND UserID IS NULL)"
    Me.OleDbUpdateCommand1.Connection = Me.DbCon
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Ambient_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Ambient Temp", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Bomb_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Bomb Number", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Cal2k_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Cal2k Number", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_Curve", System.Data.OleDb.OleDbType.VarWChar, 50, "Calibration Curve"))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date", System.Data.OleDb.OleDbType.[DBDate], 0, "Date"))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Day", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Diviation", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Diviation", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Cal_Fact", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal Fact", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Firing_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Firing Temp", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GID", System.Data.OleDb.OleDbType.VarWChar, 50, "GID"))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Hours", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Minutes", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Minutes", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Month", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Month", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Sample_ID", System.Data.OleDb.OleDbType.VarWChar, 50, "Sample ID"))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Spike", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Time", System.Data.OleDb.OleDbType.[DBDate], 0, "Time"))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UserID", System.Data.OleDb.OleDbType.VarWChar, 50, "UserID"))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Year", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Year", System.Data.DataRowVersion.Current, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ambient_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Ambient Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ambient_Temp1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Ambient Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Curve", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration Curve", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Curve1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration Curve", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date1", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diviation", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Diviation", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diviation1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Diviation", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal_Fact", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal Fact", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal_Fact1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal Fact", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Firing_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Firing Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Firing_Temp1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Firing Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GID", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GID", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Mass", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Mass", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Sample_ID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sample ID", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Sample_ID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sample ID", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time1", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
    Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
    '
    'DbSelectRH
    '
    Me.DbSelectRH.CommandText = "SELECT [Ambient Temp], [Bomb Number], [Cal2k Number], [Calibration Curve], [Corre" & _
    "ction 1], [Correction 2], [Date], Day, Diviation, [Final Cal Fact], [Final Time]" & _
    ", [Firing Temp], GID, Hours, ID, [Initial Drift], [Initial Time], Mass, Minutes," & _
    " Month, Result, [Result Status], [Sample ID], Spike, [Time], UserID, Year FROM [R" & _
    "esult History]"
    Me.DbSelectRH.CommandType = System.Data.CommandType.Text
    '
    'DbUpdateRH
    '
    Me.DbUpdateRH.CommandText = "UPDATE [Result History] SET [Ambient Temp] = ?, [Bomb Number] = ?, [Cal2k Number]" & _
    " = ?, [Calibration Curve] = ?, [Correction 1] = ?, [Correction 2] = ?, [Date] = " & _
    "?, Day = ?, Diviation = ?, [Final Cal Fact] = ?, [Final Time] = ?, [Firing Temp]" & _
    " = ?, GID = ?, Hours = ?, [Initial Drift] = ?, [Initial Time] = ?, Mass = ?, Minu" & _
    "tes = ?, Month = ?, Result = ?, [Result Status] = ?, [Sample ID] = ?, Spike = ?, " & _
    "[Time] = ?, UserID = ?, Year = ? WHERE (ID = ?) AND ([Ambient Temp] = ? OR ? IS N" & _
    "ULL AND [Ambient Temp] IS NULL) AND ([Calibration Curve] = ? OR ? IS NULL AND [Ca" & _
    "libration Curve] IS NULL) AND ([Correction 1] = ? OR ? IS NULL AND [Correction 1]" & _
    " IS NULL) AND ([Correction 2] = ? OR ? IS NULL AND [Correction 2] IS NULL) AND ([" & _
    "Date] = ? OR ? IS NULL AND [Date] IS NULL) AND (Diviation = ? OR ? IS NULL AND Di" & _
    "viation IS NULL) AND ([Final Cal Fact] = ? OR ? IS NULL AND [Final Cal Fact] IS N" & _
    "ULL) AND ([Final Time] = ? OR ? IS NULL AND [Final Time] IS NULL) AND ([Firing Te" & _
    "mp] = ? OR ? IS NULL AND [Firing Temp] IS NULL) AND (GID = ? OR ? IS NULL AND GID" & _
    " IS NULL) AND ([Initial Drift] = ? OR ? IS NULL AND [Initial Drift] IS NULL) AND (" & _
    "[Initial Time] = ? OR ? IS NULL AND [Initial Time] IS NULL) AND (Mass = ? OR ? IS" & _
    " NULL AND Mass IS NULL) AND (Result = ? OR ? IS NULL AND Result IS NULL) AND ([Re" & _
    "sult Status] = ? OR ? IS NULL AND [Result Status] IS NULL) AND ([Sample ID] = ? O" & _
    "R ? IS NULL AND [Sample ID] IS NULL) AND (Spike = ? OR ? IS NULL AND Spike IS NUL" & _
    "L) AND ([Time] = ? OR ? IS NULL AND [Time] IS NULL) AND (UserID = ? OR ? IS NULL " & _
    "AND UserID IS NULL)"
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Ambient_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Ambient Temp", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Bomb_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Bomb Number", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Cal2k_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Cal2k Number", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_Curve", System.Data.OleDb.OleDbType.VarWChar, 50, "Calibration Curve"))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date", System.Data.OleDb.OleDbType.[DBDate], 0, "Date"))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Day", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Diviation", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Diviation", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Cal_Fact", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal Fact", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Firing_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Firing Temp", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("GID", System.Data.OleDb.OleDbType.VarWChar, 50, "GID"))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Hours", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Minutes", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Minutes", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Month", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Month", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Sample_ID", System.Data.OleDb.OleDbType.VarWChar, 50, "Sample ID"))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Spike", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Time", System.Data.OleDb.OleDbType.[DBDate], 0, "Time"))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("UserID", System.Data.OleDb.OleDbType.VarWChar, 50, "UserID"))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Year", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Year", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ambient_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Ambient Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ambient_Temp1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Ambient Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Curve", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration Curve", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Curve1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration Curve", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date1", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diviation", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Diviation", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Diviation1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Diviation", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal_Fact", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal Fact", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal_Fact1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal Fact", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Firing_Temp", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Firing Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Firing_Temp1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Firing Temp", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Mass", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Mass", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Sample_ID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sample ID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Sample_ID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sample ID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time1", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdateRH.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
    '
    'DbSelectPA
    '
    Me.DbSelectPA.CommandText = "SELECT [Bomb Number], [Cal2k Number], [Calibration Div], [Calibration ID], [Calib" & _
    "ration Value], [Correction 1], [Correction 2], [Date], Day, [Final Cal], [Final D" & _
    "rift], [Final Time], [Fire Volt], [High Mass], Hours, ID, [Initial Drift], [Initi" & _
    "al Time], [Low Mass], Minutes, Month, [Result Status], Setup, [Spike Mass], [Spik" & _
    "e Value], [Time], UserID, Version, Year FROM [Parameter Change]"
    '
    'DbInsertPA
    '
    Me.DbInsertPA.CommandText = "INSERT INTO [Parameter Change] ([Bomb Number], [Cal2k Number], [Calibration Div]," & _
    " [Calibration ID], [Calibration Value], [Correction 1], [Correction 2], [Date], " & _
    "Day, [Final Cal], [Final Drift], [Final Time], [Fire Volt], [High Mass], Hours, [" & _
    "Initial Drift], [Initial Time], [Low Mass], Minutes, Month, [Result Status], Set" & _
    "up, [Spike Mass], [Spike Value], [Time], UserID, Version, Year) VALUES (?, ?, ?, " & _
    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
    "?, ?, ?, ?, ?)"
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Bomb_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Bomb Number", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Cal2k_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Cal2k Number", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_Div", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Div", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_ID", System.Data.OleDb.OleDbType.VarWChar, 50, "Calibration ID"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Value", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date", System.Data.OleDb.OleDbType.[DBDate], 0, "Date"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Day", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Cal", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Drift", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Time", System.Data.OleDb.OleDbType.VarWChar, 50, "Final Time"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire_Volt", System.Data.OleDb.OleDbType.VarWChar, 50, "Fire Volt"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("High_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "High Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Hours", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Time", System.Data.OleDb.OleDbType.VarWChar, 50, "Initial Time"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Low_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Low Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Minutes", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Minutes", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Month", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Month", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Setup", System.Data.OleDb.OleDbType.VarWChar, 50, "Setup"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Spike_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Spike_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Value", System.Data.DataRowVersion.Current, Nothing))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Time", System.Data.OleDb.OleDbType.[DBDate], 0, "Time"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("UserID", System.Data.OleDb.OleDbType.VarWChar, 50, "UserID"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Version", System.Data.OleDb.OleDbType.VarWChar, 50, "Version"))
    Me.DbInsertPA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Year", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Year", System.Data.DataRowVersion.Current, Nothing))
    '
    'DbUpdatePA
    '
    Me.DbUpdatePA.CommandText = "UPDATE [Parameter Change] SET [Bomb Number] = ?, [Cal2k Number] = ?, [Calibratio" & _
    "n Div] = ?, [Calibration ID] = ?, [Calibration Value] = ?, [Correction 1] = ?, [" & _
    "Correction 2] = ?, [Date] = ?, Day = ?, [Final Cal] = ?, [Final Drift] = ?, [Fina" & _
    "l Time] = ?, [Fire Volt] = ?, [High Mass] = ?, Hours = ?, [Initial Drift] = ?, [I" & _
    "nitial Time] = ?, [Low Mass] = ?, Minutes = ?, Month = ?, [Result Status] = ?, Se" & _
    "tup = ?, [Spike Mass] = ?, [Spike Value] = ?, [Time] = ?, UserID = ?, Version = ?" & _
    ", Year = ? WHERE (ID = ?) AND ([Calibration Div] = ? OR ? IS NULL AND [Calibrati" & _
    "on Div] IS NULL) AND ([Calibration ID] = ? OR ? IS NULL AND [Calibration ID] IS N" & _
    "ULL) AND ([Calibration Value] = ? OR ? IS NULL AND [Calibration Value] IS NULL) A" & _
    "ND ([Correction 1] = ? OR ? IS NULL AND [Correction 1] IS NULL) AND ([Correction " & _
    "2] = ? OR ? IS NULL AND [Correction 2] IS NULL) AND ([Date] = ? OR ? IS NULL AND" & _
    " [Date] IS NULL) AND ([Final Cal] = ? OR ? IS NULL AND [Final Cal] IS NULL) AND (" & _
    "[Final Drift] = ? OR ? IS NULL AND [Final Drift] IS NULL) AND ([Final Time] = ? O" & _
    "R ? IS NULL AND [Final Time] IS NULL) AND ([Fire Volt] = ? OR ? IS NULL AND [Fire" & _
    " Volt] IS NULL) AND ([High Mass] = ? OR ? IS NULL AND [High Mass] IS NULL) AND ([" & _
    "Initial Drift] = ? OR ? IS NULL AND [Initial Drift] IS NULL) AND ([Initial Time]" & _
    " = ? OR ? IS NULL AND [Initial Time] IS NULL) AND ([Low Mass] = ? OR ? IS NULL AN" & _
    "D [Low Mass] IS NULL) AND ([Result Status] = ? OR ? IS NULL AND [Result Status] I" & _
    "S NULL) AND (Setup = ? OR ? IS NULL AND Setup IS NULL) AND ([Spike Mass] = ? OR ?" & _
    " IS NULL AND [Spike Mass] IS NULL) AND ([Spike Value] = ? OR ? IS NULL AND [Spike" & _
    " Value] IS NULL) AND ([Time] = ? OR ? IS NULL AND [Time] IS NULL) AND (UserID = ?" & _
    " OR ? IS NULL AND UserID IS NULL) AND (Version = ? OR ? IS NULL AND Version IS NU" & _
    "LL)"
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Bomb_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Bomb Number", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Cal2k_Number", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Cal2k Number", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_Div", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Div", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_ID", System.Data.OleDb.OleDbType.VarWChar, 50, "Calibration ID"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calibration_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Value", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date", System.Data.OleDb.OleDbType.[DBDate], 0, "Date"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Day", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Cal", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Drift", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Final_Time", System.Data.OleDb.OleDbType.VarWChar, 50, "Final Time"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fire_Volt", System.Data.OleDb.OleDbType.VarWChar, 50, "Fire Volt"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("High_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "High Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Hours", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Initial_Time", System.Data.OleDb.OleDbType.VarWChar, 50, "Initial Time"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Low_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Low Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Minutes", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Minutes", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Month", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Month", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Setup", System.Data.OleDb.OleDbType.VarWChar, 50, "Setup"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Spike_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Mass", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Spike_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Value", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Time", System.Data.OleDb.OleDbType.[DBDate], 0, "Time"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("UserID", System.Data.OleDb.OleDbType.VarWChar, 50, "UserID"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Version", System.Data.OleDb.OleDbType.VarWChar, 50, "Version"))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Year", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Year", System.Data.DataRowVersion.Current, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Div", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Div", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Div1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Div", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_ID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration ID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_ID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration ID", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Value", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Value1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Value", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date1", System.Data.OleDb.OleDbType.[DBDate], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Drift1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire_Volt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire Volt", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire_Volt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire Volt", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_High_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "High Mass", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_High_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "High Mass", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
    Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
    End Sub
End Class
