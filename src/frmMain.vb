' Declares the fields of a partial Windows Forms form class, with no methods: a culture field, the
' designer's component container and main menu, and eighty labels. The labels come in ten sets of
' eight that share name stems and differ only by a digit suffix from 0 to 9. Two shared fields at
' the end hold one instance of the form and a flag, both stored once for the type rather than once
' per form. Option Strict Off permits late binding and implicit narrowing conversions anywhere in
' this class.
Option Strict Off

Imports System.Math
Imports ADODB.DataTypeEnum

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Form Wide Declarations"

    ''' <summary>
    ''' A class-level Dim is Private. It has no initializer, so it holds Nothing until something
    ''' assigns a CultureInfo, and any member access before then throws a NullReferenceException.
    ''' </summary>
    Dim enGB As System.Globalization.CultureInfo

#End Region

#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public, unlike the Friend labels, but the class itself is Friend, so it still cannot be
    ''' reached from outside the assembly. It lacks WithEvents, so its events cannot be bound
    ''' through Handles clauses.
    ''' </summary>
    Public MainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' WithEvents lets handlers bind to each label's events with Handles clauses, and Friend
    ''' exposes the labels to other code in the same assembly. The stems lblCaliCV, SID, Time, Date,
    ''' CN, ST, Factor and Data repeat for suffixes 0 to 9. These are separate fields rather than an
    ''' array, so code that fills set n must name all eight fields or find them by name.
    ''' </summary>
    Friend WithEvents lblCaliCV0 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID0 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime0 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate0 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN0 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST0 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor0 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData0 As System.Windows.Forms.Label
    ''' <summary>
    ''' In set 0 the Data label is declared last, but in sets 1 to 9 it is declared first.
    ''' Declaration order does not change which field a name refers to.
    ''' </summary>
    Friend WithEvents lblCaliData1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST1 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST2 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST3 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST4 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST5 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST6 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST7 As System.Windows.Forms.Label
    Friend WithEvents lblCaliData8 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor8 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV8 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID8 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime8 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate8 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN8 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Set 9 holds the highest suffix, so the ten sets give 10 × 8 = 80 label fields in all.
    ''' </summary>
    Friend WithEvents lblCaliData9 As System.Windows.Forms.Label
    Friend WithEvents lblCaliFactor9 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCV9 As System.Windows.Forms.Label
    Friend WithEvents lblCaliSID9 As System.Windows.Forms.Label
    Friend WithEvents lblCaliTime9 As System.Windows.Forms.Label
    Friend WithEvents lblCaliDate9 As System.Windows.Forms.Label
    Friend WithEvents lblCaliCN9 As System.Windows.Forms.Label
    Friend WithEvents lblCaliST9 As System.Windows.Forms.Label
#End Region

#Region "Upgrade Support "
    ''' <summary>
    ''' Shared, so one reference serves the whole type no matter how many frmMain objects exist. It
    ''' starts as Nothing.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmMain
    ''' <summary>
    ''' A shared Boolean that starts False. Like the field above, it is one value for the whole type
    ''' and not one per form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
#End Region

End Class
