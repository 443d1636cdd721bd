' Lists the rows of the [Result History] table in a ListView, writes the same rows to a
' fixed-width text report, and can also write them to a CSV file or print the report. List_Results
' drives each listing: it gets its query from SelectSQL, which depends on which of four date radio
' buttons is checked, calls MakeColumns for the titles, and then places each field by the screen,
' report and export positions held in the shared RHDis table. The report always goes to
' Cal2k_Printer.Out through file number 12, and btnPrint_Click later reads that file back. The CSV
' goes to file number 8, and only while Export_File is True, which btnExport_Click sets around its
' own call to List_Results. Loading the form, switching date buttons, opening setup, exporting and
' clearing the tables all rerun the listing.
Option Strict Off
Option Explicit On
Imports CAL2k_Main.C2General_old
Imports VB = Microsoft.VisualBasic
Friend Class frmResultH
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Shared default instance returned by DefInstance. It is replaced with a new form whenever it
	''' is Nothing or has been disposed.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmResultH
	''' <summary>
	''' True only while the DefInstance getter is constructing a form, which tells the constructor
	''' to register itself as the default instance.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Lazily creates the default form. The IsDisposed check means code such as btnSetup_Click
	''' always gets a usable form, even after an earlier one was disposed. The setter lets other
	''' code replace or clear the instance.
	''' </summary>
	Public Shared Property DefInstance() As frmResultH
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmResultH()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmResultH)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private WithEvents RS As ADODB.Recordset
	Dim WithEvents RSFile As ADODB.Recordset
	
	Private printFont As System.Drawing.Font
	Private streamToPrint As System.IO.StreamReader
	''' <summary>
	''' Page settings kept between prints. They are created by pageSetupButton_Click and copied into
	''' each print document by btnPrint_Click, so until page setup has run they stay Nothing and the
	''' document's defaults apply.
	''' </summary>
	Private storedPageSettings As System.Drawing.Printing.PageSettings
	
	''' <summary>
	''' Registers the new form as the default instance only when none exists yet. That happens
	''' either because the DefInstance getter is creating it, or because this form's type declares
	''' the program's entry point. The reflection check sits in an empty Catch because EntryPoint is
	''' Nothing when the assembly has no entry point, and the resulting exception is then ignored.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	''' <summary>
	''' Writes the column titles to the report and, while exporting, the CSV header line. The caller
	''' must have file 12 open, and file 8 as well when Export_File is True. The ListView columns
	''' are made again in screen-position order, column 7 giving their width.
	''' </summary>
	Private Sub MakeColumns()
		Dim I As Short
		With ListView1
		' Columns are cleared first because List_Results calls this on every refresh; otherwise
		' each reload would append another full set of columns to the ListView.
		.Columns.Clear()
		' ExHeader starts empty on each call. It is filled and written only when Export_File is
		' True.
		ExHeader = ""
		' The outer loop walks positions 1 to RHDis(0, 0), and the inner loop finds the fields at
		' each position. Titles therefore come out in position order, not field order. A position
		' of 0 leaves a field out. Two fields with the same position both appear, in field order.
		' Column 4 holds the screen position, column 5 the report position, column 6 the export
		' position and column 3 the title.
		For I = 1 To RHDis(0, 0)
			Dim J As Short
			' J starts at 0, so row 0 of RHDis is tested as a field too, while its column 0 also
			' supplies the loop bound.
			For J = 0 To RHDis(0, 0)
				If Val(RHDis(J, 5)) = I And Val(RHDis(J, 5)) <> 0 Then
					
					' Print leaves the line open, so all titles run across one report line. Each
					' title is padded with spaces and cut to 14 characters: a 6-character title
					' gets 8 trailing spaces, and a 20-character title loses its last 6
					' characters.
					Print(12, Strings.Left(RHDis(J, 3) & "              ", 14))
				End If
				
				If Val(RHDis(J, 4)) = I And Val(RHDis(J, 4)) <> 0 Then
					' The width comes from column 7 through Val, so text that doesn't start with a
					' number gives width 0. Columns are added in position order, the same order
					' List_Results uses for the item and its subitems, which keeps each value
					' under its title.
					.Columns.Add(RHDis(J, 3), CInt(Val(RHDis(J, 7))), HorizontalAlignment.Left)
				End If
				
				If Val(RHDis(J, 6)) = I And Val(RHDis(J, 6)) <> 0 Then
					If Export_File Then
						' Every title is followed by Comma_Sep, which leaves one separator too
						' many at the end; the lines below remove it.
						ExHeader = ExHeader & RHDis(J, 3) & Comma_Sep
					End If
				End If
				
			Next J
		Next I
		If Export_File Then 
			' Drops the last character. With a one-character separator, 'Date,Result,' becomes
			' 'Date,Result'. When no field has an export position, the header stays empty and is
			' written as an empty line.
			If Len(ExHeader) > 0 Then ExHeader = Strings.Left(ExHeader, Len(ExHeader) - 1)
			PrintLine(8, ExHeader)
		End If
		' Ends the title line of the report, since the Print calls above wrote no line break.
		PrintLine(12, "")
		End With
	End Sub
	
	''' <summary>
	''' Builds the Jet SQL text for the checked date button: all rows, today, yesterday, or the
	''' seven days before today up to today. If none of the four is checked, no branch assigns the
	''' result and the function returns Nothing. List_Results calls it twice, once to echo the query
	''' into the report and once as the command text, so both calls see the same radio state.
	''' </summary>
	Function SelectSQL() As String
		' Yesterday and seven days back come from AddDays, so month and year boundaries are
		' handled. For example, on the first day of a month, yesterday is the last day of the
		' month before.
		Dim dtToday As Date = DateTime.Today
        Dim dtPast As Date = DateTime.Today.AddDays(-1)
        Dim dtPast7 As Date = DateTime.Today.AddDays(-7)
        
        ' Under Option Strict Off the parts become strings without zero padding, so the third day
        ' of the fifth month is written as .../5/3. The # literals then give the date to Jet in
        ' year/month/day order.
        Dim YearT As String = dtToday.Year
        Dim MonthT As String = dtToday.Month
        Dim DayT As String = dtToday.Day
        Dim Yearp As String = dtPast.Year
        Dim Monthp As String = dtPast.Month
        Dim Dayp As String = dtPast.Day
        Dim Year7 As String = dtPast7.Year
        Dim Month7 As String = dtPast7.Month
        Dim DayT7 As String = dtPast7.Day
        
		' Every row, with no WHERE or ORDER BY.
		If Me.radbtnDate1.Checked = True Then
			SelectSQL = "select * from [Result History]"
		End If
        ' Rows whose Date equals today, ordered by Date.
        If Me.radbtnDate2.Checked = True Then
			SelectSQL = "SELECT * FROM [Result History]" & _
				 "WHERE ([Result History].Date=#" & YearT & "/" & MonthT & "/" & DayT & "#)" & _
				"ORDER BY [Result History].Date"
        End If
        
        ' The same query for yesterday's date.
        If Me.radbtnDate3.Checked = True Then
			SelectSQL = "SELECT * FROM [Result History]" & _
				 "WHERE ([Result History].Date=#" & Yearp & "/" & Monthp & "/" & Dayp & "#)" & _
				"ORDER BY [Result History].Date"
        End If
        
        ' An inclusive range from seven days ago through today, which covers eight calendar days:
        ' on day 10 of a month it spans days 3 to 10.
        If Me.radbtnDate4.Checked = True Then
			SelectSQL = "SELECT * FROM [Result History]" & _
				 "WHERE ([Result History].Date>=#" & Year7 & "/" & Month7 & "/" & DayT7 & "# AND [Result History].Date<=#" & YearT & "/" & MonthT & "/" & DayT & "#)" & _
				"ORDER BY [Result History].Date"
        End If
		
	End Function
	''' <summary>
	''' Rebuilds the report file, the ListView and, while Export_File is True, the CSV rows, all
	''' from one query. For each database row the fields are visited in position order 1 to RHDis(0,
	''' 0). At each position, every RHDis row whose screen, report or export position matches adds
	''' that field's value to the matching output. Column 1 of RHDis holds a field code from 0 to
	''' 25, which the Select Case blocks map to a table column; a code outside that range adds
	''' nothing. File 8 must already be open when Export_File is True.
	''' </summary>
	Sub List_Results()
        Dim IntX As Short
		Dim ListItem As System.Windows.Forms.ListViewItem
		
		
		' Closes any handle still open on number 12, for example one left by an earlier run that
		' ended in an exception, so the FileOpen below doesn't fail. OpenMode.Output then empties
		' the file, so the report holds only this refresh.
		FileClose(12)
        FileOpen(12, App.Path & "\Cal2k_Printer.Out", OpenMode.Output)
		PrintLine(12, "CAL2K Result History data")
		PrintLine(12, " ")
		PrintLine(12, "File Printed :" & VB.Today)
		PrintLine(12, " ")
		' SelectSQL is evaluated here for the report text and again below for the command text.
		PrintLine(12, "Query Used:" & SelectSQL)
		PrintLine(12, " ")
		
		' Must run before the rows: the report and CSV are written in sequence, so titles printed
		' later would land below the data.
		MakeColumns()
		' Old items are removed so the list shows only the rows of the new query.
		ListView1.Items.Clear()
		
        Dim PrivateConn As System.Data.OleDb.OleDbConnection
        Dim PrivateAdapter As System.Data.OleDb.OleDbDataAdapter
        Dim PrivateCommand As System.Data.OleDb.OleDbCommand
        Dim PrivateRows As System.Data.DataTable

        PrivateConn = New System.Data.OleDb.OleDbConnection
        PrivateCommand = New System.Data.OleDb.OleDbCommand
        PrivateAdapter = New System.Data.OleDb.OleDbDataAdapter
        PrivateRows = New System.Data.DataTable()

        Dim ConnectString As String

        ' Opens CAL2K.mdb in the application folder through the Jet 4.0 OLE DB provider. Share
        ' Deny None lets other connections open the database at the same time.
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=''; User ID=Admin;  Data Source=" & App.Path & "\CAL2K.mdb;  Mode=Share Deny None;  Extended Properties='';  Jet OLEDB:System database=''; Jet OLEDB:Registry Path=''; Jet OLEDB:Database Password=''; Jet OLEDB:Engine Type=5; Jet OLEDB:Database Locking Mode=1; Jet OLEDB:Global Partial Bulk Ops=2; Jet OLEDB:Global Bulk Transactions=1; Jet OLEDB:New Database Password=''; Jet OLEDB:Create System Database=False; Jet OLEDB:Encrypt Database=False; Jet OLEDB:Don't Copy Locale on Compact=False; Jet OLEDB:Compact Without Replica Repair=False; Jet OLEDB:SFP=False"

        PrivateConn.ConnectionString = ConnectString
        ' The Finally closes and disposes the connection even when the query or a row fails. An
        ' exception still leaves this method before the report footer and the FileClose below.
        Try
        PrivateConn.Open()
        PrivateCommand.Connection = PrivateConn
        PrivateCommand.CommandText = SelectSQL()

		PrivateAdapter.SelectCommand = PrivateCommand
		' Fill reads all matching rows into the DataTable at once, and the loop below works on
		' that buffered copy.
		PrivateAdapter.Fill(PrivateRows)

        ' Each database row becomes one ListView item, one report line and, when exporting, one
        ' CSV line.
        For Each MyRow As DataRow In PrivateRows.Rows

            ' Q stays 0 until the row's first screen field is placed. That field creates the
            ' ListView item, and every later field becomes a subitem. A row with no field that has
            ' a screen position never creates an item.
            Dim Q As Short = 0
            ' Same position walk as MakeColumns, so values follow the order of their titles. The
            ' three blocks inside are independent, so one field can sit at a different position on
            ' screen, in the report and in the CSV, or be left out of any of them with a position
            ' of 0.
            For I As Short = 1 To RHDis(0, 0)
                For J As Short = 0 To RHDis(0, 0)
                    If Val(RHDis(J, 4)) = I And Val(RHDis(J, 4)) <> 0 Then
                        ' Field codes map to table columns by name. A code not listed adds
                        ' nothing, and a column name missing from the table makes the DataRow
                        ' lookup throw.
                        Select Case RHDis(J, 1)
                            Case 0    'Date
                                If Q = 0 Then
                                    With ListView1
                                        ' CStr turns the Date/Time value into text in the current
                                        ' culture's format; the Time case below does the same.
                                        ListItem = .Items.Add(CStr(MyRow(PrivateRows.Columns("DATE"))))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(CStr(MyRow(PrivateRows.Columns("DATE"))))
                                End If
										
                            Case 1    'Year
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("year")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("year")))
                                End If
										
                            Case 2    'Month
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("month")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("month")))
                                End If
										
                            Case 3    'Day
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("day")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("day")))
                                End If
									
                            Case 4    'Time
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(CStr(MyRow(PrivateRows.Columns("time"))))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(CStr(MyRow(PrivateRows.Columns("time"))))
                                End If
										
                            Case 5    'Hour
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("hours")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("hours")))
                                End If
										
                            Case 6    'Minute
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("minutes")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("minutes")))
                                End If
									
                            Case 7    'Bombe No.
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("bomb number")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("bomb number")))
                                End If
									
                            Case 8    'Result Status
                                If Q = 0 Then
                                    With ListView1
                                        ' The stored status goes through Val and then Dis_RHRS,
                                        ' and the result of that call is what appears in the list.
                                        ListItem = .Items.Add(Dis_RHRS(Val(MyRow(PrivateRows.Columns("result status")))))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(Dis_RHRS(Val(MyRow(PrivateRows.Columns("result status")))))
                                End If
									
                            Case 9    'Corrections #1
                                If Q = 0 Then
                                    With ListView1
                                        ' CType to Single throws for a DBNull value, so an empty
                                        ' correction or result column ends the listing with an
                                        ' exception. Otherwise the Single is passed through
                                        ' Btu_to_Other before it is shown.
                                        ListItem = .Items.Add(Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 1")), System.Single)))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 1")), System.Single)))
                                End If
										
                            Case 10    'Corrections #2
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 2")), System.Single)))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 2")), System.Single)))
                                End If
									
                            Case 11    'Spike 
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("spike")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("spike")))
                                End If
									
                            Case 12     'Sample ID
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("sample id")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("sample id")))
                                End If
									
                            Case 13     'Result
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(Btu_to_Other(CType(MyRow(PrivateRows.Columns("result")), System.Single)))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(Btu_to_Other(CType(MyRow(PrivateRows.Columns("result")), System.Single)))
                                End If
									
                            Case 14    'Mass
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("mass")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("mass")))
                                End If
									
                            Case 15    'GID
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("GID")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("GID")))
                                End If
									
                            Case 16    'Initial Drift
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Initial Drift")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Initial Drift")))
                                End If
									
                            Case 17    'Firing Temp 
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Firing Temp")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Firing Temp")))
                                End If
									
                            Case 18    'Ambient Temp
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Ambient Temp")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Ambient Temp")))
                                End If
									
                            Case 19    'Deviation
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Diviation")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Diviation")))
                                End If
									
                            Case 20    'Initial Time
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Initial Time")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Initial Time")))
                                End If
									
                            Case 21    'Final Time 
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Final Time")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Final Time")))
                                End If
									
                            Case 22    'Final Cal Fact 
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Final Cal Fact")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Final Cal Fact")))
                                End If
									
                            Case 23    'UserID
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("UserID")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("UserID")))
                                End If
                                
                            Case 24    'Calibration Curve
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Calibration Curve")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Calibration Curve")))
                                End If
                                
                            Case 25    'Cal2k Number
                                If Q = 0 Then
                                    With ListView1
                                        ListItem = .Items.Add(MyRow(PrivateRows.Columns("Cal2k Number")))
                                        Q = 1
                                    End With
                                Else
                                    ListItem.SubItems.Add(MyRow(PrivateRows.Columns("Cal2k Number")))
                                End If
                                
                        End Select
                    End If

                    ' Report values are padded or cut to exactly 14 characters, the same width
                    ' used for the titles in MakeColumns, so each value starts under its own
                    ' title.
                    If Val(RHDis(J, 5)) = I And Val(RHDis(J, 5)) <> 0 Then
							
                        Select Case RHDis(J, 1)
                            Case 0    'Date
                                ' The same CStr conversion as on screen, so the report shows the
                                ' same date text as the list.
                                Print(12, Strings.Left(CStr(MyRow(PrivateRows.Columns("DATE"))) & "              ", 14))
                            Case 1    'Year
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("year")) & "              ", 14))
                            Case 2    'Month
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("month")) & "              ", 14))
                            Case 3    'Day
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("day")) & "              ", 14))
                            Case 4    'Time
                                Print(12, Strings.Left(CStr(MyRow(PrivateRows.Columns("time"))) & "              ", 14))
                            Case 5    'Hour
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("hours")) & "              ", 14))
                            Case 6    'Minute
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("minutes")) & "              ", 14))
                            Case 7    'Bombe No.
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("bomb number")) & "              ", 14))
                            Case 8    'Result Status
                                Print(12, Strings.Left(Dis_RHRS(Val(MyRow(PrivateRows.Columns("result status")))) & "              ", 14))
                            Case 9    'Corrections #1
                                Print(12, Strings.Left(Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 1")), System.Single)) & "              ", 14))
                            Case 10    'Corrections #2
                                Print(12, Strings.Left(Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 2")), System.Single)) & "              ", 14))
                            Case 11    'Spike 
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("spike")) & "              ", 14))
                            Case 12     'Sample ID
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("sample id")) & "              ", 14))
                            Case 13     'Result
                                Print(12, Strings.Left(Btu_to_Other(CType(MyRow(PrivateRows.Columns("result")), System.Single)) & "              ", 14))
                            Case 14    'Mass
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("mass")) & "              ", 14))
                            Case 15    'GID
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("GID")) & "              ", 14))
                            Case 16    'Initial Drift
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Initial Drift")) & "              ", 14))
                            Case 17    'Firing Temp 
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Firing Temp")) & "              ", 14))
                            Case 18    'Ambient Temp
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Ambient Temp")) & "              ", 14))
                            Case 19    'Deviation
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Diviation")) & "              ", 14))
                            Case 20    'Initial Time
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Initial Time")) & "              ", 14))
                            Case 21    'Final Time 
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Final Time")) & "              ", 14))
                            Case 22    'Final Cal Fact 
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Final Cal Fact")) & "              ", 14))
                            Case 23    'UserID
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("UserID")) & "              ", 14))
                            Case 24    'Calibration Curve
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Calibration Curve")) & "              ", 14))
                            Case 25    'Cal2k Number
                                Print(12, Strings.Left(MyRow(PrivateRows.Columns("Cal2k Number")) & "              ", 14))
                        End Select
                    End If

                    ' Each exported value, including the last one, is followed by Comma_Sep. Data
                    ' lines therefore keep the trailing separator that MakeColumns trims from the
                    ' header.
                    If Val(RHDis(J, 6)) = I And Val(RHDis(J, 6)) <> 0 Then
                        Select Case RHDis(J, 1)
                            Case 0    'Date
                                If Export_File Then
                                    Print(8, CStr(MyRow(PrivateRows.Columns("DATE"))) & Comma_Sep)
                                End If
                            Case 1    'Year
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("year")) & Comma_Sep)
                                End If
                            Case 2    'Month
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("month")) & Comma_Sep)
                                End If
                            Case 3    'Day
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("day")) & Comma_Sep)
                                End If
                            Case 4    'Time
                                If Export_File Then
                                    Print(8, CStr(MyRow(PrivateRows.Columns("time"))) & Comma_Sep)
                                End If
                            Case 5    'Hour
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("hours")) & Comma_Sep)
                                End If
                            Case 6    'Minute
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("minutes")) & Comma_Sep)
                                End If
                            Case 7    'Bombe No.
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("bomb number")) & Comma_Sep)
                                End If
                            Case 8    'Result Status
                                If Export_File Then
                                    Print(8, Dis_RHRS(Val(MyRow(PrivateRows.Columns("result status")))) & Comma_Sep)
                                End If
                            Case 9    'Corrections #1
                                If Export_File Then
                                    Print(8, Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 1")), System.Single)) & Comma_Sep)
                                End If
                            Case 10    'Corrections #2
                                If Export_File Then
                                    Print(8, Btu_to_Other(CType(MyRow(PrivateRows.Columns("correction 2")), System.Single)) & Comma_Sep)
                                End If
                            Case 11    'Spike 
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("spike")) & Comma_Sep)
                                End If
                            Case 12     'Sample ID
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("sample id")) & Comma_Sep)
                                End If
                            Case 13     'Result
                                If Export_File Then
                                    Print(8, Btu_to_Other(CType(MyRow(PrivateRows.Columns("result")), System.Single)) & Comma_Sep)
                                End If
                            Case 14    'Mass
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("mass")) & Comma_Sep)
                                End If
                            Case 15    'GID
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("GID")) & Comma_Sep)
                                End If
                            Case 16    'Initial Drift
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Initial Drift")) & Comma_Sep)
                                End If
                            Case 17    'Firing Temp 
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Firing Temp")) & Comma_Sep)
                                End If
                            Case 18    'Ambient Temp
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Ambient Temp")) & Comma_Sep)
                                End If
                            Case 19    'Deviation
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Diviation")) & Comma_Sep)
                                End If
                            Case 20    'Initial Time
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Initial Time")) & Comma_Sep)
                                End If
                            Case 21    'Final Time 
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Final Time")) & Comma_Sep)
                                End If
                            Case 22    'Final Cal Fact 
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Final Cal Fact")) & Comma_Sep)
                                End If
                            Case 23    'UserID
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("UserID")) & Comma_Sep)
                                End If
                            Case 24    'Calibration Curve
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Calibration Curve")) & Comma_Sep)
                                End If
                            Case 25    'Cal2k Number
                                If Export_File Then
                                    Print(8, MyRow(PrivateRows.Columns("Cal2k Number")) & Comma_Sep)
                                End If
                        End Select
                    End If

                Next J

			Next I
			' Ends this row's CSV line, and only when exporting, since file 8 is open only then.
			If Export_File Then PrintLine(8, "")
			' Ends this record's report line, since the Print calls above wrote no line break.
			PrintLine(12, " ")
        Next MyRow
        ' Drops the reference to the buffered rows once all of them have been written.
        PrivateRows = Nothing

        Finally
        PrivateConn.Close()
        PrivateConn.Dispose()
        End Try

		' The footer and FileClose run only after a successful query, which leaves
		' Cal2k_Printer.Out complete for btnPrint_Click to read.
		PrintLine(12, " ")
		PrintLine(12, "End of Cal2k data")
		FileClose(12)
	End Sub
	
	Sub List_Screen(ByVal w As Integer)
		
	End Sub
	
	''' <summary>
	''' Sets the caption from CFG and fills the list as soon as the form loads, using whichever date
	''' button is checked at that moment.
	''' </summary>
	Private Sub frmResultH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
            btnClear.Visible = True
			Text = CFG.Product_Name & " - Result Display" & "   by " & CFG.Comp_ID
			
			List_Results()
	End Sub
	
	
	
    Private Sub ListView1_ColumnClick(ByVal eventSender As System.Object, ByVal eventArgs As AxMSComctlLib.ListViewEvents_ColumnClickEvent)
    End Sub

    Private Sub ListView1_ItemCheck(ByVal eventSender As System.Object, ByVal eventArgs As AxMSComctlLib.ListViewEvents_ItemCheckEvent)
        Dim Item As MSComctlLib.ListItem = eventArgs.item
        Debug.WriteLine(Item.[Default])
    End Sub

    ''' <summary>
    ''' Setting Visible shows frmSetup without waiting for it to close, so List_Results runs at
    ''' once. It runs on the default instance of this form, which need not be Me.
    ''' </summary>
    Private Sub btnSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetup.Click

        frmSetup.DefInstance.Visible = True
        frmResultH.DefInstance.List_Results()

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button losing its check and for the one gaining it. The
    ''' Checked test limits each switch to one reload, and the other three date buttons follow the
    ''' same pattern.
    ''' </summary>
    Private Sub radbtnDate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbtnDate1.CheckedChanged
        If Me.radbtnDate1.Checked Then
            List_Results()
        End If
    End Sub

    Private Sub radbtnDate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbtnDate2.CheckedChanged
        If Me.radbtnDate2.Checked Then
            List_Results()
        End If
    End Sub

    Private Sub radbtnDate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbtnDate3.CheckedChanged
        If Me.radbtnDate3.Checked Then
            List_Results()
        End If
    End Sub

    Private Sub radbtnDate4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbtnDate4.CheckedChanged
        If Me.radbtnDate4.Checked Then
            List_Results()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Asks for a CSV path, then reruns List_Results with file 8 open and Export_File set, so the
    ''' CSV gets the same rows and position order as the screen. The report file and ListView are
    ''' rebuilt as part of that run.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim SaveFileDialog1 As New SaveFileDialog()
        SaveFileDialog1.InitialDirectory = (App.Path)
        SaveFileDialog1.Filter = "Excell CSV Format (*.csv)|*.csv"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.Title = "Export to CSV Format"
        Dim xx As DialogResult

        xx = SaveFileDialog1.ShowDialog()
        If xx = Windows.Forms.DialogResult.OK Then
            FileName = SaveFileDialog1.FileName
            ' OpenMode.Output replaces any existing file at the chosen path.
            FileOpen(8, FileName, OpenMode.Output, OpenAccess.Default)
            Export_File = True
            ' The Finally closes file 8 and clears Export_File even when the listing fails. Later
            ' refreshes from the radio buttons or the load handler then never write to a closed
            ' file number.
            Try
            Call List_Results()
            ' The footer line follows the last data line, because List_Results has finished
            ' writing rows by this point.
            PrintLine(8, "End of Cal2k Export Data")
            Finally
            FileClose(8)
            Export_File = False
            End Try
        Else : Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Prints Cal2k_Printer.Out as written by the most recent List_Results, so the printout matches
    ''' the current query. Any failure, such as a missing report file or a printer error, is shown
    ''' in a message box instead of propagating.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Dim streamToPrint As New System.IO.StreamReader(App.Path & "\Cal2k_Printer.Out")
            Try
                Dim printDoc As New TextFilePrintDocument(streamToPrint)

                ' Uses the settings from page setup when it has run; otherwise the document's
                ' defaults stand.
                If Not storedPageSettings Is Nothing Then
                    printDoc.DefaultPageSettings = storedPageSettings
                End If

                Dim printDlg As New PrintDialog()
                printDlg.Document = printDoc

                ' Prints only when the user confirms the dialog. Cancel still reaches the Finally
                ' that closes the reader.
                If (printDlg.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    printDoc.Print()
                End If
            Finally
                streamToPrint.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("An error occurred printing the file - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows page setup on storedPageSettings, creating that object on first use. Because the
    ''' dialog is handed the stored object itself, btnPrint_Click later reads the choices made
    ''' there.
    ''' </summary>
    Private Sub pageSetupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim pageSetupDlg As New PageSetupDialog()
            If storedPageSettings Is Nothing Then
                storedPageSettings = New System.Drawing.Printing.PageSettings()
            End If

            pageSetupDlg.PageSettings = storedPageSettings
            pageSetupDlg.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("An error occurred - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every row from [Result History] and [Parameter Change] after a Yes/No prompt, then
    ''' refreshes the list and report, which will then be empty.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim ANS As Integer

        ANS = MsgBox("You are about to DELETE all the records in the database!!. Do you wish to Continue?", MsgBoxStyle.YesNo, "Delete Yes or No??")
        ' 7 is MsgBoxResult.No, so only No leaves the method; Yes goes on to delete.
        If ANS = 7 Then
            Exit Sub
        Else
            Dim PrivateConn As System.Data.OleDb.OleDbConnection
            Dim PrivateAdapter As System.Data.OleDb.OleDbDataAdapter
            Dim PrivateCommand As System.Data.OleDb.OleDbCommand
            Dim PrivateRows As System.Data.DataTable

            PrivateConn = New System.Data.OleDb.OleDbConnection
            PrivateCommand = New System.Data.OleDb.OleDbCommand
            PrivateAdapter = New System.Data.OleDb.OleDbDataAdapter
            PrivateRows = New System.Data.DataTable()

            Dim ConnectString As String

            ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=''; User ID=Admin;  Data Source=" & App.Path & "\CAL2K.mdb;  Mode=Share Deny None;  Extended Properties='';  Jet OLEDB:System database=''; Jet OLEDB:Registry Path=''; Jet OLEDB:Database Password=''; Jet OLEDB:Engine Type=5; Jet OLEDB:Database Locking Mode=1; Jet OLEDB:Global Partial Bulk Ops=2; Jet OLEDB:Global Bulk Transactions=1; Jet OLEDB:New Database Password=''; Jet OLEDB:Create System Database=False; Jet OLEDB:Encrypt Database=False; Jet OLEDB:Don't Copy Locale on Compact=False; Jet OLEDB:Compact Without Replica Repair=False; Jet OLEDB:SFP=False"

            PrivateConn.ConnectionString = ConnectString
            PrivateConn.Open()
            PrivateCommand.Connection = PrivateConn
            ' Each DELETE is run by giving it to the data adapter as its select command. Fill
            ' executes the command, and since no rows come back the DataTable stays empty.
            PrivateCommand.CommandText = "DELETE * FROM [Result History]"

            PrivateAdapter.SelectCommand = PrivateCommand
            PrivateAdapter.Fill(PrivateRows)

            ' The same command object is reused with the second table's DELETE on the same open
            ' connection.
            PrivateCommand.CommandText = "DELETE * FROM [Parameter Change]"
            PrivateAdapter.SelectCommand = PrivateCommand
            PrivateAdapter.Fill(PrivateRows)

            PrivateConn.Close()
            PrivateConn.Dispose()
            ' Refreshes after the connection is closed, so the ListView and report show the
            ' emptied table.
            List_Results()

        End If
        
    End Sub

    ''' <summary>
    ''' F1 on any of the listed controls starts Iexplore.exe with the help contents page, at the
    ''' anchor taken from that control's Tag. Setting Handled stops the request from passing up to
    ''' the parent controls; without it, the form's own entry in this handler list would open the
    ''' page a second time.
    ''' </summary>
    Private Sub FormResultH_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested, Frame1.HelpRequested, Label1.HelpRequested, Label2.HelpRequested, Panel1.HelpRequested, Panel2.HelpRequested, btnSetup.HelpRequested, btnExport.HelpRequested, btnCancel.HelpRequested, btnPrint.HelpRequested, btnClear.HelpRequested, frameLib.HelpRequested, ListView1.HelpRequested, radbtnDate4.HelpRequested, radbtnDate3.HelpRequested, radbtnDate2.HelpRequested, radbtnDate1.HelpRequested
        Dim ctl As System.Windows.Forms.Control = sender
        ' HelpKey comes from the Tag of whichever control raised the event, so each control's Tag
        ' must hold its help anchor.
        HelpKey = ctl.Tag
        System.Diagnostics.Process.Start("Iexplore.exe", (App.Path & "\WebHelp\Cal2k_Contents.htm#" & HelpKey))
        hlpevent.Handled = True
    End Sub


End Class
