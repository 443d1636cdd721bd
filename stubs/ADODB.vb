' Stand-in for the ADODB interop library (ActiveX Data Objects), which is not on this machine.
' The program declares Recordset fields that it never opens and imports DataTypeEnum; it reads
' and writes its data through System.Data.OleDb.
Namespace Global.ADODB

    Public Class Recordset
    End Class

    Public Enum DataTypeEnum
        adEmpty = 0
    End Enum

End Namespace
