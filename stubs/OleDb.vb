' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which has no Linux build, and
' for Mono's System.Data.OleDb, which is not implemented. It declares only what the forms call
' and hands the work to SQLite through Mono.Data.Sqlite. The .vbproj compiles it in where the OS
' is not Windows; types declared here take precedence over those of System.Data.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly Archivo As String
        Friend ReadOnly Sqlite As SqliteConnection

        ' Data Source is the database file; |DataDirectory| resolves as in .NET, to the
        ' AppDomain's "DataDirectory" value or else the program's folder.
        Public Sub New(connectionString As String)
            Dim cadena As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim fuente As String = cadena("Data Source")
            If fuente.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim carpeta As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
                fuente = Path.Combine(carpeta, fuente.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c))
            End If
            Archivo = fuente.Replace("\"c, Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & Archivo)
        End Sub

        ' A database file that does not exist yet is made from the schema of the same name
        ' (BD2.mdb from BD2.sql) in the program's folder.
        Public Sub Open()
            Dim nueva As Boolean = Not File.Exists(Archivo)
            Sqlite.Open()
            If nueva Then
                Dim esquema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.GetFileNameWithoutExtension(Archivo) & ".sql")
                Using crear As New SqliteCommand(File.ReadAllText(esquema), Sqlite)
                    crear.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    ' OLE DB binds ? marks by position and ignores the parameters' names.
    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        Public Sub AddWithValue(parameterName As String, value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly Texto As String
        Friend ReadOnly Connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Texto = cmdText
            Me.Connection = connection
        End Sub

        Friend Function ParaSqlite() As SqliteCommand
            Dim comando As New SqliteCommand(Texto, Connection.Sqlite)
            For Each valor As Object In Parameters
                comando.Parameters.Add(New SqliteParameter With {.Value = valor})
            Next
            Return comando
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ParaSqlite().ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Return ParaSqlite().ExecuteScalar()
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Lector As SqliteDataReader

        Friend Sub New(lector As SqliteDataReader)
            Me.Lector = lector
        End Sub

        Public Sub Close()
            Lector.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly SelectCommand As OleDbCommand

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            SelectCommand.Connection.Open()
            Try
                Return New SqliteDataAdapter(SelectCommand.ParaSqlite()).Fill(dataTable)
            Finally
                SelectCommand.Connection.Close()
            End Try
        End Function
    End Class
End Namespace
