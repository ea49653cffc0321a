' Stand-in for the Jet OLE DB provider off Windows, where Mono's System.Data.OleDb is not implemented:
' only what LoggerTableAdapter calls, handed on to Mono.Data.Sqlite. The database that the connection
' string names (db1.mdb) is an SQLite file here, made from db1.sql beside this file.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As New Global.Mono.Data.Sqlite.SqliteConnection()

        ' Keeps only the Data Source; Mono.Data.Sqlite expands |DataDirectory| to the program's folder.
        Public Property ConnectionString() As String
            Get
                Return Connection.ConnectionString
            End Get
            Set(ByVal value As String)
                Dim jet As New Global.System.Data.Common.DbConnectionStringBuilder()
                jet.ConnectionString = value
                Connection.ConnectionString = "Data Source=" & CStr(jet("Data Source")).Replace("\", "/")
            End Set
        End Property
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Builder As Global.Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Builder = New Global.Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Adapter)
        End Sub

        Public Property QuotePrefix() As String
            Get
                Return Builder.QuotePrefix
            End Get
            Set(ByVal value As String)
                Builder.QuotePrefix = value
            End Set
        End Property

        Public Property QuoteSuffix() As String
            Get
                Return Builder.QuoteSuffix
            End Get
            Set(ByVal value As String)
                Builder.QuoteSuffix = value
            End Set
        End Property
    End Class
End Namespace
