' Holds the setup form's state: parallel arrays of text boxes, labels and combo boxes indexed 0 to
' 26, counters for the soil, plant and Exte ranks, and a saved combo table. The constructor may
' register the first instance as a shared default instance before building the designer controls,
' and Dispose releases the component container.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmSetup
	Inherits System.Windows.Forms.Form
    '+++ version 2.5.2 +++

    Dim txtH(26) As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each array declared with bound 26 holds 27 slots, 0 through 26, so these parallel arrays
    ''' share one index range.
    ''' </summary>
    Dim txtFS(26) As System.Windows.Forms.TextBox
    Dim lblname(26) As System.Windows.Forms.Label
    Dim comS(26) As System.Windows.Forms.ComboBox
    Dim comP(26) As System.Windows.Forms.ComboBox
    Dim comEx(26) As System.Windows.Forms.ComboBox

    ' public variable for No. of ranks used for soil, plant and Exte.  these must the same
    Dim cntT, cntP, cntEx As Short
    ''' <summary>
    ''' The trailing As Short applies to all three arrays.
    ''' </summary>
    Dim AvaiFuncS(26), AvaiFuncP(26), AvaiFuncEx(26) As Short
    Dim CntComS, CntComP, CntComEx As Short
    ''' <summary>
    ''' Bounds 4 and 30 give a 5 by 31 table.
    ''' </summary>
    Public OldCombo(4, 30) As Short
    Private LoadCombo As Integer
    Private Load_Pass, Load_Data As Boolean

    Private Shared m_vb6FormDefInstance As frmSetup
    Private Shared m_InitializingDefInstance As Boolean

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        ' Only the first instance can become the default instance, and only when it is created
        ' during default initialization or when this form type declares the program entry point.
        ' Any reflection exception, such as a missing entry point in a library, is swallowed, and
        ' that instance is left unregistered.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The component container is disposed only on explicit disposal, while the base call runs
        ' either way.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents VarOutline As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _comEx_24 As System.Windows.Forms.ComboBox
    Public WithEvents _comEx_23 As System.Windows.Forms.ComboBox
    Public WithEvents _comEx_22 As System.Windows.Forms.ComboBox
    Public WithEvents _comEx_21 As System.Windows.Forms.ComboBox
    Public WithEvents btnOK As System.Windows.Forms.Button
    Public WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents btnApply As System.Windows.Forms.Button
    Public WithEvents VarSelect As System.Windows.Forms.Panel
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
#End Region
End Class
