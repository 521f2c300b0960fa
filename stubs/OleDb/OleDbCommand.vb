' Stand-in for System.Data.OleDb.OleDbCommand: runs its Jet SQL on the SQLite database of its
' OleDbConnection (Mono.Data.Sqlite). The SQL passes through as written, except "delete * from",
' which SQLite lacks. The ? placeholders are bound by position; parameter names are not used.
' A text value bound to a date, number or Yes/No column is converted with the current culture,
' as Jet converts the text parameters of the screens (dates such as 25/12/2026 14:30:00, numbers
' such as 7,5 or 15 200), and dates are stored as ISO text; a text that its column can't hold is
' refused, as Jet refuses it. As in Jet, text compares without regard to case.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandText As String = ""

        ' A ? with the column it is assigned to or compared with, when there is one.
        Private Shared ReadOnly ParametreColonne As New Regex("(?:([\w°]+)[\]`]?\s*(?:=|<>|<=|>=|<|>|\blike\b)\s*)?\?", RegexOptions.IgnoreCase)
        Private Shared ReadOnly TableDeLaRequete As New Regex("\b(?:update|into|from)\s+[\[`]?([\w°]+)", RegexOptions.IgnoreCase)
        Private Shared ReadOnly Insertion As New Regex("^\s*insert\s+into\s+[^(]+\(([^)]*)\)\s*values\s*\(([^)]*)\)", RegexOptions.IgnoreCase)
        Private Shared ReadOnly DeleteEtoile As New Regex("^(\s*delete)\s+\*\s+(from\b)", RegexOptions.IgnoreCase)
        ' A ? or a text that something is compared with (or set to).
        Private Shared ReadOnly Comparaison As New Regex("((?:=|<>|<=|>=|<|>)\s*)(\?|'(?:[^']|'')*')")

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' Each statement runs to its end inside Execute..., so there is nothing left to cancel.
        Public Overrides Sub Cancel()
        End Sub

        ' The statement is prepared by SQLite when it runs.
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = CommandeSqlite("ExecuteNonQuery")
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        ''' <summary>
        ''' Runs the query and returns its rows already read, so that no SQLite statement stays
        ''' open (and no lock stays held) when the caller never closes the reader.
        ''' </summary>
        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Using c As SqliteCommand = CommandeSqlite("ExecuteReader")
                Using r As SqliteDataReader = c.ExecuteReader()
                    Return New OleDbDataReader(r)
                End Using
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As OleDbDataReader = ExecuteReader()
                If r.Read() AndAlso r.FieldCount > 0 Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Private Function CommandeSqlite(methode As String) As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException(methode & " requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim sql As String = DeleteEtoile.Replace(_commandText, "$1 $2")
            Dim c As New SqliteCommand(Comparaison.Replace(sql, "$1$2 COLLATE NOCASE"), _connection.Sqlite)
            If _transaction IsNot Nothing Then c.Transaction = _transaction.Sqlite
            Dim colonnes As List(Of String) = ColonnesDesParametres(sql)
            Dim m As Match = TableDeLaRequete.Match(sql)
            For i As Integer = 0 To _parameters.Count - 1
                Dim valeur As Object = _parameters(i).Value
                If valeur Is Nothing Then valeur = DBNull.Value
                If TypeOf valeur Is String AndAlso m.Success AndAlso i < colonnes.Count AndAlso colonnes(i) <> "" Then
                    valeur = TexteVersColonne(CStr(valeur), _connection.TypeColonne(m.Groups(1).Value, colonnes(i)))
                End If
                c.Parameters.Add(New SqliteParameter() With {.Value = valeur})
            Next
            Return c
        End Function

        ''' <summary>The column each ? of the SQL stands for, in order ("" when unknown).</summary>
        Private Shared Function ColonnesDesParametres(sql As String) As List(Of String)
            Dim colonnes As New List(Of String)
            Dim ins As Match = Insertion.Match(sql)
            If ins.Success Then
                Dim noms() As String = ins.Groups(1).Value.Split(","c)
                Dim valeurs() As String = ins.Groups(2).Value.Split(","c)
                For i As Integer = 0 To valeurs.Length - 1
                    If valeurs(i).Trim() = "?" AndAlso i < noms.Length Then
                        colonnes.Add(noms(i).Trim().Trim("["c, "]"c, "`"c))
                    End If
                Next
                Return colonnes
            End If
            For Each m As Match In ParametreColonne.Matches(sql)
                colonnes.Add(m.Groups(1).Value)
            Next
            Return colonnes
        End Function

        ''' <summary>
        ''' Converts a text to the type declared for its column, read with the current culture.
        ''' A text that does not read as that type, or a whole number beyond an Access Long in an
        ''' INTEGER column, is refused as Jet refuses it; an empty text is kept as it is.
        ''' </summary>
        Private Shared Function TexteVersColonne(texte As String, typeColonne As String) As Object
            Dim culture As CultureInfo = CultureInfo.CurrentCulture
            If typeColonne.Contains("DATE") OrElse typeColonne.Contains("TIME") Then
                Dim d As DateTime
                If DateTime.TryParse(texte, culture, DateTimeStyles.None, d) Then Return d
            ElseIf typeColonne.Contains("BOOL") OrElse typeColonne.Contains("BIT") Then
                Dim b As Boolean
                If Boolean.TryParse(texte.Trim(), b) Then Return b
                Dim n As Double
                If Double.TryParse(texte, NumberStyles.Float, culture, n) Then Return n <> 0
            ElseIf typeColonne.Contains("INT") OrElse typeColonne.Contains("DOUB") OrElse typeColonne.Contains("REAL") OrElse typeColonne.Contains("FLOA") Then
                Dim n As Double
                ' Spaces are taken as thousands separators ("15 200").
                Dim chiffres As String = texte.Replace(" ", "").Replace(ChrW(&HA0), "").Replace(ChrW(&H202F), "")
                If chiffres <> "" AndAlso Double.TryParse(chiffres, NumberStyles.Float, culture, n) Then
                    If typeColonne.Contains("INT") AndAlso (n < Integer.MinValue OrElse n > Integer.MaxValue) Then Throw New OverflowException("Overflow")
                    If n = Math.Truncate(n) AndAlso Math.Abs(n) < Long.MaxValue Then Return CLng(n)
                    Return n
                End If
            Else
                Return texte
            End If
            If texte.Trim() = "" Then Return texte
            Throw New InvalidCastException("Data type mismatch in criteria expression.")
        End Function
    End Class

End Namespace
