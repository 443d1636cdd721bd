' Stand-in for the ActiveX ListView interop types (AxMSComctlLib, MSComctlLib), which are not on
' this machine. Only the names that frmResultH's two ListView handlers take as arguments.
Namespace Global.MSComctlLib

    Public Class ListItem
        Public Property [Default] As String
    End Class

End Namespace

Namespace Global.AxMSComctlLib

    Public Class ListViewEvents_ColumnClickEvent
    End Class

    Public Class ListViewEvents_ItemCheckEvent
        Public item As MSComctlLib.ListItem
    End Class

End Namespace
