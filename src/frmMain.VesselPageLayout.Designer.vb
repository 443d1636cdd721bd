Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'DbUpdatePA
        '
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Low_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Low Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Low_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Low Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Setup", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Setup", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Setup1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Setup", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Value", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Value1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Value", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Version", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, Nothing))
        Me.DbUpdatePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Version1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, Nothing))
        '
        'DbDeletePA
        '
        Me.DbDeletePA.CommandText = "DELETE FROM [Parameter Change] WHERE (ID = ?) AND ([Calibration Div] = ? OR ? IS " & _
            "NULL AND [Calibration Div] IS NULL) AND ([Calibration ID] = ? OR ? IS NULL AND [" & _
            "Calibration ID] IS NULL) AND ([Calibration Value] = ? OR ? IS NULL AND [Calibrat" & _
            "ion Value] IS NULL) AND ([Correction 1] = ? OR ? IS NULL AND [Correction 1] IS N" & _
            "ULL) AND ([Correction 2] = ? OR ? IS NULL AND [Correction 2] IS NULL) AND ([Date]" & _
            " = ? OR ? IS NULL AND [Date] IS NULL) AND ([Final Cal] = ? OR ? IS NULL AND [Fina" & _
            "l Cal] IS NULL) AND ([Final Drift] = ? OR ? IS NULL AND [Final Drift] IS NULL) AN" & _
            "D ([Final Time] = ? OR ? IS NULL AND [Final Time] IS NULL) AND ([Fire Volt] = ? O" & _
            "R ? IS NULL AND [Fire Volt] IS NULL) AND ([High Mass] = ? OR ? IS NULL AND [High " & _
            "Mass] IS NULL) AND ([Initial Drift] = ? OR ? IS NULL AND [Initial Drift] IS NULL)" & _
            " AND ([Initial Time] = ? OR ? IS NULL AND [Initial Time] IS NULL) AND ([Low Mass]" & _
            " = ? OR ? IS NULL AND [Low Mass] IS NULL) AND ([Result Status] = ? OR ? IS NULL A" & _
            "ND [Result Status] IS NULL) AND (Setup = ? OR ? IS NULL AND Setup IS NULL) AND ([" & _
            "Spike Mass] = ? OR ? IS NULL AND [Spike Mass] IS NULL) AND ([Spike Value] = ?" & _
            " OR ? IS NULL AND [Spike Value] IS NULL) AND ([Time] = ? OR ? IS NULL AND [Time]" & _
            " IS NULL) AND (UserID = ? OR ? IS NULL AND UserID IS NULL) AND (Version = ? OR ?" & _
            " IS NULL AND Version IS NULL)"
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Div", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Div", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Div1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Div", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_ID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration ID", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_ID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calibration ID", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Value", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calibration_Value1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Calibration Value", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 1", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Correction_21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Correction 2", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Date1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Cal1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Cal", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Drift", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Drift1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Final Drift", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Final_Time1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Final Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire_Volt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire Volt", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Fire_Volt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fire Volt", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_High_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "High Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_High_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "High Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Drift1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Initial Drift", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Initial_Time1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Initial Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Low_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Low Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Low_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Low Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Result_Status1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Result Status", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Setup", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Setup", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Setup1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Setup", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Mass", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Mass1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Mass", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Value", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Value", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Spike_Value1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Spike Value", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Time1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Time", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UserID1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "UserID", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Version", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, Nothing))
        Me.DbDeletePA.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Version1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, Nothing))
        '
        'DbData_PA
        '
        Me.DbData_PA.DeleteCommand = Me.DbDeletePA
        Me.DbData_PA.InsertCommand = Me.DbInsertPA
        Me.DbData_PA.SelectCommand = Me.DbSelectPA
        Me.DbData_PA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Parameter Change", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Date", "Date"), New System.Data.Common.DataColumnMapping("Year", "Year"), New System.Data.Common.DataColumnMapping("Month", "Month"), New System.Data.Common.DataColumnMapping("Day", "Day"), New System.Data.Common.DataColumnMapping("Time", "Time"), New System.Data.Common.DataColumnMapping("Hours", "Hours"), New System.Data.Common.DataColumnMapping("Minutes", "Minutes"), New System.Data.Common.DataColumnMapping("Bomb Number", "Bomb Number"), New System.Data.Common.DataColumnMapping("Result Status", "Result Status"), New System.Data.Common.DataColumnMapping("Version", "Version"), New System.Data.Common.DataColumnMapping("Setup", "Setup"), New System.Data.Common.DataColumnMapping("Calibration ID", "Calibration ID"), New System.Data.Common.DataColumnMapping("Calibration Value", "Calibration Value"), New System.Data.Common.DataColumnMapping("Calibration Div", "Calibration Div"), New System.Data.Common.DataColumnMapping("Initial Drift", "Initial Drift"), New System.Data.Common.DataColumnMapping("Initial Time", "Initial Time"), New System.Data.Common.DataColumnMapping("Final Drift", "Final Drift"), New System.Data.Common.DataColumnMapping("Final Cal", "Final Cal"), New System.Data.Common.DataColumnMapping("Final Time", "Final Time"), New System.Data.Common.DataColumnMapping("Correction 1", "Correction 1"), New System.Data.Common.DataColumnMapping("Correction 2", "Correction 2"), New System.Data.Common.DataColumnMapping("Spike Value", "Spike Value"), New System.Data.Common.DataColumnMapping("Spike Mass", "Spike Mass"), New System.Data.Common.DataColumnMapping("UserID", "UserID"), New System.Data.Common.DataColumnMapping("Fire Volt", "Fire Volt"), New System.Data.Common.DataColumnMapping("High Mass", "High Mass"), New System.Data.Common.DataColumnMapping("Low Mass", "Low Mass")})})
        Me.DbData_PA.UpdateCommand = Me.DbUpdatePA
        '
        'Frame_M3
        '
        Me.Frame_M3.BackColor = System.Drawing.SystemColors.Window
        Me.Frame_M3.Controls.Add(Me.SetupFrame26)
        Me.Frame_M3.Controls.Add(Me.SetupFrame20)
        Me.Frame_M3.Controls.Add(Me.btnSetupVesselLoad)
        Me.Frame_M3.Controls.Add(Me.SetupFrame27)
        Me.Frame_M3.Controls.Add(Me.SetupFrame22)
        Me.Frame_M3.Controls.Add(Me.SetupFrame25)
        Me.Frame_M3.Controls.Add(Me.SetupFrame21)
        Me.Frame_M3.Controls.Add(Me.SetupFrame24)
        Me.Frame_M3.Controls.Add(Me.SetupFrame23)
        Me.Frame_M3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_M3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame_M3.Location = New System.Drawing.Point(112, 376)
        Me.Frame_M3.Name = "Frame_M3"
        Me.Frame_M3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_M3.Size = New System.Drawing.Size(664, 40)
        Me.Frame_M3.TabIndex = 30
        Me.Frame_M3.TabStop = False
        Me.Frame_M3.Text = "Setup Vessel"
        '
        'SetupFrame26
        '
        Me.SetupFrame26.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame26.Controls.Add(Me.txtSU125)
        Me.SetupFrame26.Controls.Add(Me.lblSU125)
        Me.SetupFrame26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame26.Location = New System.Drawing.Point(8, 352)
        Me.SetupFrame26.Name = "SetupFrame26"
        Me.SetupFrame26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame26.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame26.TabIndex = 130
        Me.SetupFrame26.TabStop = False
        Me.SetupFrame26.Text = "Customer Information"
        '
        'txtSU125
        '
        Me.txtSU125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU125.Location = New System.Drawing.Point(44, 72)
        Me.txtSU125.Name = "txtSU125"
        Me.txtSU125.Size = New System.Drawing.Size(156, 20)
        Me.txtSU125.TabIndex = 24
        Me.txtSU125.Text = "125"
        '
        'lblSU125
        '
        Me.lblSU125.BackColor = System.Drawing.SystemColors.Window
        Me.lblSU125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSU125.Location = New System.Drawing.Point(8, 52)
        Me.lblSU125.Name = "lblSU125"
        Me.lblSU125.Size = New System.Drawing.Size(124, 16)
        Me.lblSU125.TabIndex = 23
        Me.lblSU125.Text = "125"
        '
        'SetupFrame20
        '
        Me.SetupFrame20.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame20.Controls.Add(Me.txtSU100)
        Me.SetupFrame20.Controls.Add(Me.lblSU104)
        Me.SetupFrame20.Controls.Add(Me.Panel18)
        Me.SetupFrame20.Controls.Add(Me.lblSU105)
        Me.SetupFrame20.Controls.Add(Me.Panel19)
        Me.SetupFrame20.Controls.Add(Me.lblSU106)
        Me.SetupFrame20.Controls.Add(Me.Panel20)
        Me.SetupFrame20.Controls.Add(Me.lblSU107)
        Me.SetupFrame20.Controls.Add(Me.Panel21)
        Me.SetupFrame20.Controls.Add(Me.lblSU103)
        Me.SetupFrame20.Controls.Add(Me.Panel22)
        Me.SetupFrame20.Controls.Add(Me.lblSU102)
        Me.SetupFrame20.Controls.Add(Me.Panel23)
        Me.SetupFrame20.Controls.Add(Me.lblSU101)
        Me.SetupFrame20.Controls.Add(Me.Panel32)
        Me.SetupFrame20.Controls.Add(Me.lblSU100)
        Me.SetupFrame20.Controls.Add(Me.Panel33)
        Me.SetupFrame20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame20.Location = New System.Drawing.Point(8, 48)
        Me.SetupFrame20.Name = "SetupFrame20"
        Me.SetupFrame20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame20.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame20.TabIndex = 129
        Me.SetupFrame20.TabStop = False
        Me.SetupFrame20.Text = "Filter"
        '
        'txtSU100
        '
        Me.txtSU100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU100.Location = New System.Drawing.Point(56, 4)
        Me.txtSU100.Name = "txtSU100"
        Me.txtSU100.Size = New System.Drawing.Size(64, 20)
        Me.txtSU100.TabIndex = 43
        Me.txtSU100.Text = "100"
        Me.txtSU100.Visible = False
        '
        'lblSU104
        '
        Me.lblSU104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU104.Location = New System.Drawing.Point(8, 80)
        Me.lblSU104.Name = "lblSU104"
        Me.lblSU104.Size = New System.Drawing.Size(104, 12)
        Me.lblSU104.TabIndex = 42
        Me.lblSU104.Text = "104"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.RadSUOff104)
        Me.Panel18.Controls.Add(Me.RadSUOn104)
        Me.Panel18.Location = New System.Drawing.Point(116, 80)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(88, 12)
        Me.Panel18.TabIndex = 41
        '
        'RadSUOff104
        '
        Me.RadSUOff104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff104.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff104.Name = "RadSUOff104"
        Me.RadSUOff104.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff104.TabIndex = 3
        Me.RadSUOff104.Text = "Off"
        '
        'RadSUOn104
        '
        Me.RadSUOn104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn104.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn104.Name = "RadSUOn104"
        Me.RadSUOn104.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn104.TabIndex = 2
        Me.RadSUOn104.Text = "On"
        '
        'lblSU105
        '
        Me.lblSU105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU105.Location = New System.Drawing.Point(8, 96)
        Me.lblSU105.Name = "lblSU105"
        Me.lblSU105.Size = New System.Drawing.Size(104, 12)
        Me.lblSU105.TabIndex = 40
        Me.lblSU105.Text = "105"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.RadSUOff105)
        Me.Panel19.Controls.Add(Me.RadSUOn105)
        Me.Panel19.Location = New System.Drawing.Point(116, 96)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(88, 12)
        Me.Panel19.TabIndex = 39
        '
        'RadSUOff105
        '
        Me.RadSUOff105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff105.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff105.Name = "RadSUOff105"
        Me.RadSUOff105.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff105.TabIndex = 3
        Me.RadSUOff105.Text = "Off"
        '
        'RadSUOn105
        '
        Me.RadSUOn105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn105.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn105.Name = "RadSUOn105"
        Me.RadSUOn105.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn105.TabIndex = 2
        Me.RadSUOn105.Text = "On"
        '
        'lblSU106
        '
        Me.lblSU106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU106.Location = New System.Drawing.Point(8, 112)
        Me.lblSU106.Name = "lblSU106"
        Me.lblSU106.Size = New System.Drawing.Size(104, 12)
        Me.lblSU106.TabIndex = 38
        Me.lblSU106.Text = "106"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.RadSUOff106)
        Me.Panel20.Controls.Add(Me.RadSUOn106)
        Me.Panel20.Location = New System.Drawing.Point(116, 112)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(88, 12)
        Me.Panel20.TabIndex = 37
        '
        'RadSUOff106
        '
        Me.RadSUOff106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff106.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff106.Name = "RadSUOff106"
        Me.RadSUOff106.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff106.TabIndex = 3
        Me.RadSUOff106.Text = "Off"
        '
        'RadSUOn106
        '
        Me.RadSUOn106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn106.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn106.Name = "RadSUOn106"
        Me.RadSUOn106.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn106.TabIndex = 2
        Me.RadSUOn106.Text = "On"
        '
        'lblSU107
        '
        Me.lblSU107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU107.Location = New System.Drawing.Point(8, 128)
        Me.lblSU107.Name = "lblSU107"
        Me.lblSU107.Size = New System.Drawing.Size(104, 12)
        Me.lblSU107.TabIndex = 36
        Me.lblSU107.Text = "107"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.RadSUOff107)
        Me.Panel21.Controls.Add(Me.RadSUOn107)
        Me.Panel21.Location = New System.Drawing.Point(116, 128)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(88, 12)
        Me.Panel21.TabIndex = 35
        '
        'RadSUOff107
        '
        Me.RadSUOff107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff107.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff107.Name = "RadSUOff107"
        Me.RadSUOff107.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff107.TabIndex = 3
        Me.RadSUOff107.Text = "Off"
        '
        'RadSUOn107
        '
        Me.RadSUOn107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn107.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn107.Name = "RadSUOn107"
        Me.RadSUOn107.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn107.TabIndex = 2
        Me.RadSUOn107.Text = "On"
        '
        'lblSU103
        '
        Me.lblSU103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU103.Location = New System.Drawing.Point(8, 64)
        Me.lblSU103.Name = "lblSU103"
        Me.lblSU103.Size = New System.Drawing.Size(104, 12)
        Me.lblSU103.TabIndex = 34
        Me.lblSU103.Text = "103"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.RadSUOff103)
        Me.Panel22.Controls.Add(Me.RadSUOn103)
        Me.Panel22.Location = New System.Drawing.Point(116, 64)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(88, 12)
        Me.Panel22.TabIndex = 33
        '
        'RadSUOff103
        '
        Me.RadSUOff103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff103.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff103.Name = "RadSUOff103"
        Me.RadSUOff103.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff103.TabIndex = 3
        Me.RadSUOff103.Text = "Off"
        '
        'RadSUOn103
        '
        Me.RadSUOn103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn103.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn103.Name = "RadSUOn103"
        Me.RadSUOn103.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn103.TabIndex = 2
        Me.RadSUOn103.Text = "On"
        '
        'lblSU102
        '
        Me.lblSU102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU102.Location = New System.Drawing.Point(8, 48)
        Me.lblSU102.Name = "lblSU102"
        Me.lblSU102.Size = New System.Drawing.Size(104, 12)
        Me.lblSU102.TabIndex = 32
        Me.lblSU102.Text = "102"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.RadSUOff102)
        Me.Panel23.Controls.Add(Me.RadSUOn102)
        Me.Panel23.Location = New System.Drawing.Point(116, 48)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(88, 12)
        Me.Panel23.TabIndex = 31
        '
        'RadSUOff102
        '
        Me.RadSUOff102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff102.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff102.Name = "RadSUOff102"
        Me.RadSUOff102.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff102.TabIndex = 3
        Me.RadSUOff102.Text = "Off"
        '
        'RadSUOn102
        '
        Me.RadSUOn102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn102.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn102.Name = "RadSUOn102"
        Me.RadSUOn102.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn102.TabIndex = 2
        Me.RadSUOn102.Text = "On"
        '
        'lblSU101
        '
        Me.lblSU101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU101.Location = New System.Drawing.Point(8, 32)
        Me.lblSU101.Name = "lblSU101"
        Me.lblSU101.Size = New System.Drawing.Size(104, 12)
        Me.lblSU101.TabIndex = 30
        Me.lblSU101.Text = "101"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.RadSUOff101)
        Me.Panel32.Controls.Add(Me.RadSUOn101)
        Me.Panel32.Location = New System.Drawing.Point(116, 32)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(88, 12)
        Me.Panel32.TabIndex = 29
        '
        'RadSUOff101
        '
        Me.RadSUOff101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff101.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff101.Name = "RadSUOff101"
        Me.RadSUOff101.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff101.TabIndex = 3
        Me.RadSUOff101.Text = "Off"
        '
        'RadSUOn101
        '
        Me.RadSUOn101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn101.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn101.Name = "RadSUOn101"
        Me.RadSUOn101.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn101.TabIndex = 2
        Me.RadSUOn101.Text = "On"
        '
        'lblSU100
        '
        Me.lblSU100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU100.Location = New System.Drawing.Point(8, 16)
        Me.lblSU100.Name = "lblSU100"
        Me.lblSU100.Size = New System.Drawing.Size(104, 12)
        Me.lblSU100.TabIndex = 28
        Me.lblSU100.Text = "100"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.RadSUOff100)
        Me.Panel33.Controls.Add(Me.RadSUOn100)
        Me.Panel33.Location = New System.Drawing.Point(116, 16)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(88, 12)
        Me.Panel33.TabIndex = 27
        '
        'RadSUOff100
        '
        Me.RadSUOff100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff100.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff100.Name = "RadSUOff100"
        Me.RadSUOff100.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff100.TabIndex = 3
        Me.RadSUOff100.Text = "Off"
        '
        'RadSUOn100
        '
        Me.RadSUOn100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn100.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn100.Name = "RadSUOn100"
        Me.RadSUOn100.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn100.TabIndex = 2
        Me.RadSUOn100.Text = "On"
        '
        'btnSetupVesselLoad
        '
        Me.btnSetupVesselLoad.AccessibleDescription = ""
        Me.btnSetupVesselLoad.AccessibleName = ""
        Me.btnSetupVesselLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSetupVesselLoad.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSetupVesselLoad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetupVesselLoad.Location = New System.Drawing.Point(16, 16)
        Me.btnSetupVesselLoad.Name = "btnSetupVesselLoad"
        Me.btnSetupVesselLoad.Size = New System.Drawing.Size(128, 24)
        Me.btnSetupVesselLoad.TabIndex = 116
        Me.btnSetupVesselLoad.Text = "Load from Vessel"
        '
        'SetupFrame27
        '
        Me.SetupFrame27.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame27.Controls.Add(Me.txtSU127)
        Me.SetupFrame27.Controls.Add(Me.lblSU127)
        Me.SetupFrame27.Controls.Add(Me.txtSU126)
        Me.SetupFrame27.Controls.Add(Me.lblSU126)
        Me.SetupFrame27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame27.Location = New System.Drawing.Point(224, 352)
        Me.SetupFrame27.Name = "SetupFrame27"
        Me.SetupFrame27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame27.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame27.TabIndex = 128
        Me.SetupFrame27.TabStop = False
        Me.SetupFrame27.Text = "Vessel Number"
        '
        'txtSU127
        '
        Me.txtSU127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU127.Location = New System.Drawing.Point(136, 92)
        Me.txtSU127.Name = "txtSU127"
        Me.txtSU127.Size = New System.Drawing.Size(64, 20)
        Me.txtSU127.TabIndex = 18
        Me.txtSU127.Text = "127"
        '
        'lblSU127
        '
        Me.lblSU127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU127.Location = New System.Drawing.Point(16, 96)
        Me.lblSU127.Name = "lblSU127"
        Me.lblSU127.Size = New System.Drawing.Size(120, 16)
        Me.lblSU127.TabIndex = 17
        Me.lblSU127.Text = "127"
        '
        'txtSU126
        '
        Me.txtSU126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU126.Location = New System.Drawing.Point(136, 60)
        Me.txtSU126.Name = "txtSU126"
        Me.txtSU126.Size = New System.Drawing.Size(64, 20)
        Me.txtSU126.TabIndex = 16
        Me.txtSU126.Text = "126"
        '
        'lblSU126
        '
        Me.lblSU126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU126.Location = New System.Drawing.Point(16, 64)
        Me.lblSU126.Name = "lblSU126"
        Me.lblSU126.Size = New System.Drawing.Size(120, 16)
        Me.lblSU126.TabIndex = 14
        Me.lblSU126.Text = "126"
        '
        'SetupFrame22
        '
        Me.SetupFrame22.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame22.Controls.Add(Me.txtSU118)
        Me.SetupFrame22.Controls.Add(Me.lblSU118)
        Me.SetupFrame22.Controls.Add(Me.txtSU117)
        Me.SetupFrame22.Controls.Add(Me.txtSU116)
        Me.SetupFrame22.Controls.Add(Me.lblSU117)
        Me.SetupFrame22.Controls.Add(Me.lblSU116)
        Me.SetupFrame22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame22.Location = New System.Drawing.Point(440, 48)
        Me.SetupFrame22.Name = "SetupFrame22"
        Me.SetupFrame22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame22.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame22.TabIndex = 126
        Me.SetupFrame22.TabStop = False
        Me.SetupFrame22.Text = "Firings"
        '
        'txtSU118
        '
        Me.txtSU118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU118.Location = New System.Drawing.Point(136, 96)
        Me.txtSU118.Name = "txtSU118"
        Me.txtSU118.Size = New System.Drawing.Size(64, 20)
        Me.txtSU118.TabIndex = 23
        Me.txtSU118.Text = "118"
        '
        'lblSU118
        '
        Me.lblSU118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU118.Location = New System.Drawing.Point(8, 100)
        Me.lblSU118.Name = "lblSU118"
        Me.lblSU118.Size = New System.Drawing.Size(124, 16)
        Me.lblSU118.TabIndex = 22
        Me.lblSU118.Text = "118"
        '
        'txtSU117
        '
        Me.txtSU117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU117.Location = New System.Drawing.Point(136, 74)
        Me.txtSU117.Name = "txtSU117"
        Me.txtSU117.Size = New System.Drawing.Size(64, 20)
        Me.txtSU117.TabIndex = 21
        Me.txtSU117.Text = "117"
        '
        'txtSU116
        '
        Me.txtSU116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU116.Location = New System.Drawing.Point(136, 50)
        Me.txtSU116.Name = "txtSU116"
        Me.txtSU116.Size = New System.Drawing.Size(64, 20)
        Me.txtSU116.TabIndex = 20
        Me.txtSU116.Text = "116"
        '
        'lblSU117
        '
        Me.lblSU117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU117.Location = New System.Drawing.Point(8, 76)
        Me.lblSU117.Name = "lblSU117"
        Me.lblSU117.Size = New System.Drawing.Size(124, 16)
        Me.lblSU117.TabIndex = 19
        Me.lblSU117.Text = "117"
        '
        'lblSU116
        '
        Me.lblSU116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU116.Location = New System.Drawing.Point(8, 52)
        Me.lblSU116.Name = "lblSU116"
        Me.lblSU116.Size = New System.Drawing.Size(124, 16)
        Me.lblSU116.TabIndex = 18
        Me.lblSU116.Text = "116"
        '
        'SetupFrame25
        '
        Me.SetupFrame25.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame25.Controls.Add(Me.txtSU124)
        Me.SetupFrame25.Controls.Add(Me.txtSU123)
        Me.SetupFrame25.Controls.Add(Me.lblSU124)
        Me.SetupFrame25.Controls.Add(Me.lblSU123)
        Me.SetupFrame25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame25.Location = New System.Drawing.Point(440, 200)
        Me.SetupFrame25.Name = "SetupFrame25"
        Me.SetupFrame25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame25.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame25.TabIndex = 106
        Me.SetupFrame25.TabStop = False
        Me.SetupFrame25.Text = "Reconditioning"
        '
        'txtSU124
        '
        Me.txtSU124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU124.Location = New System.Drawing.Point(44, 108)
        Me.txtSU124.Name = "txtSU124"
        Me.txtSU124.Size = New System.Drawing.Size(156, 20)
        Me.txtSU124.TabIndex = 21
        Me.txtSU124.Text = "124"
        '
        'txtSU123
        '
        Me.txtSU123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU123.Location = New System.Drawing.Point(44, 52)
        Me.txtSU123.Name = "txtSU123"
        Me.txtSU123.Size = New System.Drawing.Size(156, 20)
        Me.txtSU123.TabIndex = 20
        Me.txtSU123.Text = "123"
        '
        'lblSU124
        '
        Me.lblSU124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU124.Location = New System.Drawing.Point(8, 84)
        Me.lblSU124.Name = "lblSU124"
        Me.lblSU124.Size = New System.Drawing.Size(124, 16)
        Me.lblSU124.TabIndex = 19
        Me.lblSU124.Text = "124"
        '
        'lblSU123
        '
        Me.lblSU123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU123.Location = New System.Drawing.Point(8, 28)
        Me.lblSU123.Name = "lblSU123"
        Me.lblSU123.Size = New System.Drawing.Size(124, 16)
        Me.lblSU123.TabIndex = 18
        Me.lblSU123.Text = "123"
        '
        'SetupFrame21
        '
        Me.SetupFrame21.BackColor = System.Drawing.SystemColors.Window
        Me.SetupFrame21.Controls.Add(Me.txtSU108)
        Me.SetupFrame21.Controls.Add(Me.lblSU112)
        Me.SetupFrame21.Controls.Add(Me.Panel24)
        Me.SetupFrame21.Controls.Add(Me.lblSU113)
        Me.SetupFrame21.Controls.Add(Me.Panel25)
        Me.SetupFrame21.Controls.Add(Me.lblSU114)
        Me.SetupFrame21.Controls.Add(Me.Panel26)
        Me.SetupFrame21.Controls.Add(Me.lblSU115)
        Me.SetupFrame21.Controls.Add(Me.Panel27)
        Me.SetupFrame21.Controls.Add(Me.lblSU111)
        Me.SetupFrame21.Controls.Add(Me.Panel28)
        Me.SetupFrame21.Controls.Add(Me.lblSU110)
        Me.SetupFrame21.Controls.Add(Me.Panel29)
        Me.SetupFrame21.Controls.Add(Me.lblSU109)
        Me.SetupFrame21.Controls.Add(Me.Panel30)
        Me.SetupFrame21.Controls.Add(Me.lblSU108)
        Me.SetupFrame21.Controls.Add(Me.Panel31)
        Me.SetupFrame21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupFrame21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SetupFrame21.Location = New System.Drawing.Point(224, 48)
        Me.SetupFrame21.Name = "SetupFrame21"
        Me.SetupFrame21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetupFrame21.Size = New System.Drawing.Size(209, 145)
        Me.SetupFrame21.TabIndex = 125
        Me.SetupFrame21.TabStop = False
        Me.SetupFrame21.Text = "Sensor"
        '
        'txtSU108
        '
        Me.txtSU108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSU108.Location = New System.Drawing.Point(56, 4)
        Me.txtSU108.Name = "txtSU108"
        Me.txtSU108.Size = New System.Drawing.Size(64, 20)
        Me.txtSU108.TabIndex = 43
        Me.txtSU108.Text = "108"
        Me.txtSU108.Visible = False
        '
        'lblSU112
        '
        Me.lblSU112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU112.Location = New System.Drawing.Point(8, 80)
        Me.lblSU112.Name = "lblSU112"
        Me.lblSU112.Size = New System.Drawing.Size(104, 12)
        Me.lblSU112.TabIndex = 42
        Me.lblSU112.Text = "112"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.RadSUOff112)
        Me.Panel24.Controls.Add(Me.RadSUOn112)
        Me.Panel24.Location = New System.Drawing.Point(116, 80)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(88, 12)
        Me.Panel24.TabIndex = 41
        '
        'RadSUOff112
        '
        Me.RadSUOff112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff112.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff112.Name = "RadSUOff112"
        Me.RadSUOff112.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff112.TabIndex = 3
        Me.RadSUOff112.Text = "Off"
        '
        'RadSUOn112
        '
        Me.RadSUOn112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOn112.Location = New System.Drawing.Point(0, 0)
        Me.RadSUOn112.Name = "RadSUOn112"
        Me.RadSUOn112.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOn112.TabIndex = 2
        Me.RadSUOn112.Text = "On"
        '
        'lblSU113
        '
        Me.lblSU113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSU113.Location = New System.Drawing.Point(8, 96)
        Me.lblSU113.Name = "lblSU113"
        Me.lblSU113.Size = New System.Drawing.Size(104, 12)
        Me.lblSU113.TabIndex = 40
        Me.lblSU113.Text = "113"
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.RadSUOff113)
        Me.Panel25.Controls.Add(Me.RadSUOn113)
        Me.Panel25.Location = New System.Drawing.Point(116, 96)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(88, 12)
        Me.Panel25.TabIndex = 39
        '
        'RadSUOff113
        '
        Me.RadSUOff113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSUOff113.Location = New System.Drawing.Point(48, 0)
        Me.RadSUOff113.Name = "RadSUOff113"
        Me.RadSUOff113.Size = New System.Drawing.Size(40, 12)
        Me.RadSUOff113.TabIndex = 3
    End Sub

End Class
