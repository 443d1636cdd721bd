' Sets up the main form's construction, its default-instance registration, its teardown and the
' control fields the designer code fills in. The constructor may record the new form as the shared
' default instance before the designer code runs, then forces the thread's culture to British
' English. Dispose releases the designer's component container before handing off to the base
' form. The control fields below are declared WithEvents so event handlers elsewhere in the class
' can bind to them with Handles clauses.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports ADODB

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Registering the default instance happens before InitializeComponent, so code reached during
	''' control setup can already find it. The en-GB culture is applied only afterwards, so the
	''' controls are built under the thread's previous culture.
	''' </summary>
	Public Sub New()
		MyBase.New()
		enGB = New System.Globalization.CultureInfo("en-GB")
		' A default instance is registered only once. If m_InitializingDefInstance is set, this
		' form takes the slot outright; otherwise it does so only when it is the application's
		' start-up form.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' The empty Catch swallows any reflection failure, such as EntryPoint being
				' Nothing when the assembly is not an executable. In that case the default slot
				' simply stays empty.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
		' Only the current thread changes, so later date and number formatting and parsing there
		' follow en-GB rules, e.g. "03/04" reads as 3 April. Other threads keep their own culture.
		System.Threading.Thread.CurrentThread.CurrentCulture = enGB
		System.Threading.Thread.CurrentThread.CurrentUICulture = enGB
	End Sub

	''' <summary>
	''' Components are disposed only on an explicit Dispose (Disposing True), not when called from
	''' finalization. The base form is disposed in both cases.
	''' </summary>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' Reassigning a field moves the handlers to the new control.
    ''' </summary>
    Public WithEvents cmdGetData As System.Windows.Forms.Button
    Public WithEvents lblDLCNT As System.Windows.Forms.Label
    Public WithEvents lblDLDis As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblMemCNT As System.Windows.Forms.Label	
	Public WithEvents lbldownload As System.Windows.Forms.Label
	Public WithEvents _CP_Options_1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Controls from here down come in sets that share a numeric suffix, counting down from 6 to 1.
    ''' Each set has one PictureBox and nine labels, and sets 6 to 2 also have a GroupBox. Code that
    ''' addresses one slot must use the same suffix across all of these fields.
    ''' </summary>
    Public WithEvents _PicCal_6 As System.Windows.Forms.PictureBox
	Public WithEvents _lblCalNum_6 As System.Windows.Forms.Label
	Public WithEvents _lblTextCal_6 As System.Windows.Forms.Label
	Public WithEvents _lblPCHost_6 As System.Windows.Forms.Label
	Public WithEvents _lblText1_6 As System.Windows.Forms.Label
	Public WithEvents _lblText2_6 As System.Windows.Forms.Label
	Public WithEvents _lblText3_6 As System.Windows.Forms.Label
	Public WithEvents _lblCalRecords_6 As System.Windows.Forms.Label
	Public WithEvents _lblCalVesselNum_6 As System.Windows.Forms.Label
	Public WithEvents _lblCalStatus_6 As System.Windows.Forms.Label
	Public WithEvents _Frame_Cal_6 As System.Windows.Forms.GroupBox
    Public WithEvents _PicCal_5 As System.Windows.Forms.PictureBox
	Public WithEvents _lblCalNum_5 As System.Windows.Forms.Label
	Public WithEvents _lblTextCal_5 As System.Windows.Forms.Label
	Public WithEvents _lblPCHost_5 As System.Windows.Forms.Label
	Public WithEvents _lblText1_5 As System.Windows.Forms.Label
	Public WithEvents _lblText2_5 As System.Windows.Forms.Label
	Public WithEvents _lblText3_5 As System.Windows.Forms.Label
	Public WithEvents _lblCalRecords_5 As System.Windows.Forms.Label
	Public WithEvents _lblCalVesselNum_5 As System.Windows.Forms.Label
	Public WithEvents _lblCalStatus_5 As System.Windows.Forms.Label
	Public WithEvents _Frame_Cal_5 As System.Windows.Forms.GroupBox
    Public WithEvents _PicCal_4 As System.Windows.Forms.PictureBox
	Public WithEvents _lblCalNum_4 As System.Windows.Forms.Label
	Public WithEvents _lblTextCal_4 As System.Windows.Forms.Label
	Public WithEvents _lblPCHost_4 As System.Windows.Forms.Label
	Public WithEvents _lblText1_4 As System.Windows.Forms.Label
	Public WithEvents _lblText2_4 As System.Windows.Forms.Label
	Public WithEvents _lblText3_4 As System.Windows.Forms.Label
	Public WithEvents _lblCalRecords_4 As System.Windows.Forms.Label
	Public WithEvents _lblCalVesselNum_4 As System.Windows.Forms.Label
	Public WithEvents _lblCalStatus_4 As System.Windows.Forms.Label
	Public WithEvents _Frame_Cal_4 As System.Windows.Forms.GroupBox
    Public WithEvents _PicCal_3 As System.Windows.Forms.PictureBox
	Public WithEvents _lblCalNum_3 As System.Windows.Forms.Label
	Public WithEvents _lblTextCal_3 As System.Windows.Forms.Label
	Public WithEvents _lblPCHost_3 As System.Windows.Forms.Label
	Public WithEvents _lblText1_3 As System.Windows.Forms.Label
	Public WithEvents _lblText2_3 As System.Windows.Forms.Label
	Public WithEvents _lblText3_3 As System.Windows.Forms.Label
	Public WithEvents _lblCalRecords_3 As System.Windows.Forms.Label
	Public WithEvents _lblCalVesselNum_3 As System.Windows.Forms.Label
	Public WithEvents _lblCalStatus_3 As System.Windows.Forms.Label
	Public WithEvents _Frame_Cal_3 As System.Windows.Forms.GroupBox
    Public WithEvents _PicCal_2 As System.Windows.Forms.PictureBox
	Public WithEvents _lblCalNum_2 As System.Windows.Forms.Label
	Public WithEvents _lblTextCal_2 As System.Windows.Forms.Label
	Public WithEvents _lblPCHost_2 As System.Windows.Forms.Label
	Public WithEvents _lblText1_2 As System.Windows.Forms.Label
	Public WithEvents _lblText2_2 As System.Windows.Forms.Label
	Public WithEvents _lblText3_2 As System.Windows.Forms.Label
	Public WithEvents _lblCalRecords_2 As System.Windows.Forms.Label
	Public WithEvents _lblCalVesselNum_2 As System.Windows.Forms.Label
	Public WithEvents _lblCalStatus_2 As System.Windows.Forms.Label
	Public WithEvents _Frame_Cal_2 As System.Windows.Forms.GroupBox
    Public WithEvents _PicCal_1 As System.Windows.Forms.PictureBox
	Public WithEvents _lblCalNum_1 As System.Windows.Forms.Label
	Public WithEvents _lblTextCal_1 As System.Windows.Forms.Label
	Public WithEvents _lblPCHost_1 As System.Windows.Forms.Label
	Public WithEvents _lblText1_1 As System.Windows.Forms.Label
	Public WithEvents _lblText2_1 As System.Windows.Forms.Label
	Public WithEvents _lblText3_1 As System.Windows.Forms.Label
	Public WithEvents _lblCalRecords_1 As System.Windows.Forms.Label
	Public WithEvents _lblCalVesselNum_1 As System.Windows.Forms.Label
	Public WithEvents _lblCalStatus_1 As System.Windows.Forms.Label
End Class
