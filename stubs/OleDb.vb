' Stand-in for System.Data.OleDb, compiled into the program off Windows only.
' The Jet provider (Microsoft.Jet.OLEDB.4.0) does not exist here and Mono's own OleDb is not
' implemented, so these classes keep the names and members that the program calls and hand the
' work to SQLite through Mono.Data.Sqlite: the collection base is a SQLite file.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Friend ReadOnly Sqlite As SqliteConnection

        ''' <summary>
        ''' Keeps the Data Source of a Jet connection string: |DataDirectory| is the program's folder
        ''' unless the application domain names another, and backslashes become the system's separator.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim lecteur As New Common.DbConnectionStringBuilder()
            lecteur.ConnectionString = connectionString
            Dim dossier_donnees As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If dossier_donnees Is Nothing Then dossier_donnees = AppDomain.CurrentDomain.BaseDirectory
            Dim chemin As String = CStr(lecteur("Data Source")).Replace("|DataDirectory|", dossier_donnees).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & chemin & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

    End Class

    Public Class OleDbCommand

        Public Property Connection As OleDbConnection
        Public Property CommandText As String

        Private Function Commande() As SqliteCommand
            Return New SqliteCommand(CommandText, Connection.Sqlite)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using commande_sqlite As SqliteCommand = Commande()
                Return commande_sqlite.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using commande_sqlite As SqliteCommand = Commande()
                Return commande_sqlite.ExecuteScalar()
            End Using
        End Function

    End Class

    Public Class OleDbDataAdapter

        Friend ReadOnly Sqlite As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Sqlite = New SqliteDataAdapter(selectCommandText, New OleDbConnection(selectConnectionString).Sqlite)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Update(dataSet, srcTable)
        End Function

    End Class

    Public Class OleDbCommandBuilder

        Private ReadOnly Sqlite As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Sqlite = New SqliteCommandBuilder(adapter.Sqlite)
        End Sub

        Public Property QuotePrefix As String
            Get
                Return Sqlite.QuotePrefix
            End Get
            Set(ByVal value As String)
                Sqlite.QuotePrefix = value
            End Set
        End Property

        Public Property QuoteSuffix As String
            Get
                Return Sqlite.QuoteSuffix
            End Get
            Set(ByVal value As String)
                Sqlite.QuoteSuffix = value
            End Set
        End Property

    End Class

End Namespace
