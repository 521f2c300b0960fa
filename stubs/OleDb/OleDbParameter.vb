' Stand-in for System.Data.OleDb.OleDbParameter and OleDbParameterCollection. A parameter keeps
' its value; OleDbCommand binds the parameters to the ? placeholders in the order they were added.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Add, AddRange and Insert do not check the parameter: a null is stored here, and nothing
    ''' stops one parameter from being in two collections. The real OleDbParameterCollection throws
    ''' ArgumentNullException for null and ArgumentException for a parameter that another collection
    ''' already holds.
    ''' </summary>
    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _liste As New List(Of OleDbParameter)

        Friend Sub New()
        End Sub

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            _liste.Add(p)
            Return p
        End Function

        Default Public Shadows ReadOnly Property Item(index As Integer) As OleDbParameter
            Get
                Return _liste(index)
            End Get
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _liste.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _liste
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _liste.Add(CType(value, OleDbParameter))
            Return _liste.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _liste.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_liste, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _liste.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _liste.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _liste.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _liste.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _liste.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _liste.RemoveAt(index)
        End Sub

        ''' <summary>
        ''' An unknown name makes IndexOf return -1, so this method and the name-based GetParameter
        ''' and SetParameter throw ArgumentOutOfRangeException from List. The real collection throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Overrides Sub RemoveAt(parameterName As String)
            _liste.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _liste(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _liste(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _liste(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _liste(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
