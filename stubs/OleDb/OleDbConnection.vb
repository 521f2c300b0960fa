' Stand-in for System.Data.OleDb.OleDbConnection: the Access (Jet) OLE DB provider does not exist
' under Mono. The Data Source of the OLE DB connection string names a SQLite database file, which
' this connection opens through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection
        ' Declared types of the columns, by table then column, read once per opening.
        Private ReadOnly _typesColonnes As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = If(connectionString, "")
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>The database file named by the connection string.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder()
                b.ConnectionString = _connectionString
                Dim chemin As String = ""
                If b.ContainsKey("Data Source") Then chemin = CStr(b("Data Source"))
                Dim i As Integer = chemin.IndexOf("|DataDirectory|", StringComparison.OrdinalIgnoreCase)
                If i >= 0 Then
                    Dim dossier As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dossier) Then dossier = AppDomain.CurrentDomain.BaseDirectory
                    chemin = Path.Combine(dossier, chemin.Substring(i + "|DataDirectory|".Length).TrimStart("\"c, "/"c))
                End If
                Return chemin.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return _sqlite.State
            End Get
        End Property

        ''' <summary>
        ''' Opens the database file. Like OleDb, it throws InvalidOperationException when the
        ''' connection is already open, and fails when the file does not exist.
        ''' </summary>
        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then
                Throw New InvalidOperationException("The connection is already open.")
            End If
            Dim b As New SqliteConnectionStringBuilder()
            b.DataSource = DataSource
            b.FailIfMissing = True
            Dim c As New SqliteConnection(b.ToString())
            c.Open()
            _sqlite = c
            _typesColonnes.Clear()
        End Sub

        Public Overrides Sub Close()
            If _sqlite IsNot Nothing Then
                _sqlite.Dispose()
                _sqlite = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If _sqlite Is Nothing Then Throw New InvalidOperationException("The connection is closed.")
                Return _sqlite
            End Get
        End Property

        ''' <summary>
        ''' The declared type (upper case) of a column of a table or view, or "" when the table
        ''' or the column is unknown.
        ''' </summary>
        Friend Function TypeColonne(table As String, colonne As String) As String
            Dim colonnes As Dictionary(Of String, String) = Nothing
            If Not _typesColonnes.TryGetValue(table, colonnes) Then
                colonnes = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using c As New SqliteCommand("PRAGMA table_info(""" & table.Replace("""", """""") & """)", Sqlite)
                    Using r As SqliteDataReader = c.ExecuteReader()
                        While r.Read()
                            colonnes(CStr(r("name"))) = CStr(r("type")).ToUpperInvariant()
                        End While
                    End Using
                End Using
                _typesColonnes(table) = colonnes
            End If
            Dim t As String = Nothing
            If colonnes.TryGetValue(colonne, t) Then Return t
            Return ""
        End Function
    End Class

End Namespace
