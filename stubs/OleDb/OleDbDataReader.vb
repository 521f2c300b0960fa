' Stand-in for System.Data.OleDb.OleDbDataReader: the rows of a query on the SQLite database,
' read in full when the command runs. Column types follow Access: whole numbers are Int32 (Long),
' columns declared DATETIME give DateTime, BOOLEAN gives Boolean, DOUBLE gives Double.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _noms() As String
        Private ReadOnly _types() As Type
        Private ReadOnly _typesDeclares() As String
        Private ReadOnly _lignes As New List(Of Object())
        Private ReadOnly _recordsAffected As Integer
        Private _position As Integer = -1
        Private _ferme As Boolean

        Friend Sub New(r As SqliteDataReader)
            Dim n As Integer = r.FieldCount
            ReDim _noms(n - 1)
            ReDim _types(n - 1)
            ReDim _typesDeclares(n - 1)
            For i As Integer = 0 To n - 1
                _noms(i) = r.GetName(i)
                _typesDeclares(i) = r.GetDataTypeName(i)
                _types(i) = r.GetFieldType(i)
                If _types(i) Is GetType(Long) Then _types(i) = GetType(Integer)
            Next
            While r.Read()
                Dim ligne(n - 1) As Object
                For i As Integer = 0 To n - 1
                    ligne(i) = Valeur(r, i)
                Next
                _lignes.Add(ligne)
            End While
            _recordsAffected = r.RecordsAffected
        End Sub

        Private Function Valeur(r As SqliteDataReader, i As Integer) As Object
            If r.IsDBNull(i) Then Return DBNull.Value
            If _types(i) Is GetType(DateTime) Then
                Try
                    Return r.GetDateTime(i)
                Catch ex As FormatException
                    ' A date text not in ISO form: read it as the screens wrote it.
                    Return DateTime.Parse(r.GetString(i), CultureInfo.CurrentCulture)
                End Try
            End If
            Dim v As Object = r.GetValue(i)
            If _types(i) Is GetType(Integer) AndAlso TypeOf v Is Long Then Return CInt(v)
            Return v
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _noms.Length
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _lignes.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _ferme
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _recordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            If _position < _lignes.Count Then _position += 1
            Return _position < _lignes.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            _position = _lignes.Count
            Return False
        End Function

        ''' <summary>
        ''' Close only sets IsClosed: Read and the Get methods still return rows afterwards, where
        ''' OleDb throws InvalidOperationException on a closed reader.
        ''' </summary>
        Public Overrides Sub Close()
            _ferme = True
        End Sub

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _noms(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim i As Integer = Array.IndexOf(_noms, name)
            If i < 0 Then i = Array.FindIndex(_noms, Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            ' Gives the type declared in SQLite, such as DATETIME, or else a .NET type name, where
            ' OleDb gives an OLE DB type name such as DBTYPE_I4.
            If _typesDeclares(ordinal) <> "" Then Return _typesDeclares(ordinal)
            Return _types(ordinal).Name
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            If _position < 0 OrElse _position >= _lignes.Count Then
                Throw New InvalidOperationException("No data exists for the row/column.")
            End If
            Return _lignes(_position)(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        ''' <summary>
        ''' These getters go through Convert, so a Double read with GetInt32 comes back rounded and
        ''' a text of digits reads as a number, where OleDb throws InvalidCastException for a value
        ''' not of the asked type.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Dim octets() As Byte = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return octets.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, octets.Length - dataOffset)))
            Array.Copy(octets, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Dim texte As String = GetString(ordinal)
            If buffer Is Nothing Then Return texte.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, texte.Length - dataOffset)))
            texte.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            ' Only four schema columns are filled; the OleDb schema table also has columns such as
            ' ColumnSize, NumericPrecision and IsKey.
            Dim t As New DataTable("SchemaTable")
            t.Columns.Add("ColumnName", GetType(String))
            t.Columns.Add("ColumnOrdinal", GetType(Integer))
            t.Columns.Add("DataType", GetType(Type))
            t.Columns.Add("AllowDBNull", GetType(Boolean))
            For i As Integer = 0 To FieldCount - 1
                t.Rows.Add(_noms(i), i, _types(i), True)
            Next
            Return t
        End Function
    End Class

End Namespace
