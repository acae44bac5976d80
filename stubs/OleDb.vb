' Stand-in for System.Data.OleDb: the Access/Jet provider the program was written for cannot be
' had under Mono (its OleDb classes throw NotImplementedException). These three classes, compiled
' into the program ahead of System.Data's, carry only the members that Form1 calls and hand the
' SQL, unchanged, to the SQLite provider that Mono ships (Mono.Data.Sqlite), on the file that the
' connection string's Data Source names (a relative name is taken beside the exe).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits System.ComponentModel.Component

        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' The SQLite connection for the file named by Data Source.
        ''' </summary>
        Friend Function OpenSqlite() As SqliteConnection
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            Dim file As String = CStr(builder("Data Source"))
            If Not IO.Path.IsPathRooted(file) Then
                file = IO.Path.Combine(IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), file)
            End If
            Dim connection As New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            connection.Open()
            Return connection
        End Function
    End Class

    Public Class OleDbCommand
        Inherits System.ComponentModel.Component

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
    End Class

    Public Class OleDbDataAdapter
        Inherits System.ComponentModel.Component

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New DataTableMappingCollection()

        ''' <summary>
        ''' Runs SelectCommand on its connection and fills the mapped tables of the data set.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using connection As SqliteConnection = SelectCommand.Connection.OpenSqlite()
                Using adapter As New SqliteDataAdapter(SelectCommand.CommandText, connection)
                    For Each mapping As DataTableMapping In TableMappings
                        adapter.TableMappings.Add(mapping.SourceTable, mapping.DataSetTable)
                    Next
                    Return adapter.Fill(dataSet)
                End Using
            End Using
        End Function
    End Class

End Namespace
