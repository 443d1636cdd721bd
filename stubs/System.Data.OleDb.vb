' Stand-in for System.Data.OleDb with the Jet 4.0 provider. Mono here implements none of OleDb
' (every call throws NotImplementedException), and there is no Jet. These classes carry the same
' names and the members the program calls, and hand on to SQLite through Mono.Data.Sqlite: the
' connection opens the file named by "Data Source=" (App.Path\CAL2K.mdb) as an SQLite database,
' creating it from CAL2K.sql beside it when it is missing. The Jet SQL is taken as it is; only
' what SQLite reads otherwise is translated: #y/m/d# and #h:mm# literals and dates and times
' written as quoted text become SQLite's date and time text, and DELETE * FROM becomes
' DELETE FROM. ? parameters stay positional. Compiled into the program, these types are taken
' before the ones of the same name in System.Data.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        DBDate = 133
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits ComponentModel.Component

        Public Property ConnectionString As String
        Friend Connection As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub Open()
            Dim Source As String = Text.RegularExpressions.Regex.Match(ConnectionString, "Data Source=([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Dim File As String = Source.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim Create As Boolean = Not IO.File.Exists(File)
            Connection = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & File)
            Connection.Open()
            If Create Then
                Using Schema As Global.Mono.Data.Sqlite.SqliteCommand = Connection.CreateCommand()
                    Schema.CommandText = IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(File), "CAL2K.sql"))
                    Schema.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Connection IsNot Nothing Then Connection.Close()
            Connection = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(ByVal Name As String, ByVal DataType As OleDbType, ByVal Size As Integer, ByVal SourceColumn As String)
            ParameterName = Name
        End Sub

        Public Sub New(ByVal Name As String, ByVal DataType As OleDbType, ByVal Size As Integer, ByVal Direction As ParameterDirection, ByVal IsNullable As Boolean, ByVal Precision As Byte, ByVal Scale As Byte, ByVal SourceColumn As String, ByVal SourceVersion As DataRowVersion, ByVal Value As Object)
            ParameterName = Name
            Me.Value = Value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal Name As String, ByVal Value As Object) As OleDbParameter
            Dim Parameter As New OleDbParameter(Name, OleDbType.VarWChar, 0, Name)
            Parameter.Value = Value
            Add(Parameter)
            Return Parameter
        End Function
    End Class

    Public Class OleDbCommand
        Inherits ComponentModel.Component

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Using Command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return Command.ExecuteNonQuery()
            End Using
        End Function

        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim Command As Global.Mono.Data.Sqlite.SqliteCommand = Connection.Connection.CreateCommand()
            Command.CommandText = JetToSqlite(CommandText)
            For Each Parameter As OleDbParameter In Parameters
                Command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = Parameter.Value})
            Next
            Return Command
        End Function

        Private Shared Function JetToSqlite(ByVal Sql As String) As String
            Sql = Text.RegularExpressions.Regex.Replace(Sql, "DELETE\s+\*\s+FROM", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Sql = Text.RegularExpressions.Regex.Replace(Sql, "([#'])(\d{4})/(\d{1,2})/(\d{1,2})\1",
                Function(m) String.Format("'{0}-{1:00}-{2:00}'", m.Groups(2).Value, CInt(m.Groups(3).Value), CInt(m.Groups(4).Value)))
            Sql = Text.RegularExpressions.Regex.Replace(Sql, "([#'])(\d{1,2}):(\d{2})\1",
                Function(m) String.Format("'1899-12-30 {0:00}:{1}:00'", CInt(m.Groups(2).Value), m.Groups(3).Value))
            Return Sql
        End Function

    End Class

    Public Class OleDbDataAdapter
        Inherits ComponentModel.Component

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection

        Public Function Fill(ByVal DataTable As DataTable) As Integer
            Using Command As Global.Mono.Data.Sqlite.SqliteCommand = SelectCommand.ToSqlite(), Adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(Command)
                Return Adapter.Fill(DataTable)
            End Using
        End Function

    End Class

End Namespace
