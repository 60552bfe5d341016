' Stand-in for System.Data.OleDb.OleDbParameter and its collection. As with OLE DB, parameters are
' bound by position: the n-th parameter fills the n-th ? of the command text.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _type As OleDbType = OleDbType.VarWChar
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            _name = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            _name = name
            _type = dataType
            Me.Size = size
            _direction = direction
            Me.Precision = precision
            Me.Scale = scale
            _sourceColumn = sourceColumn
            _sourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType
            Get
                Return _type
            End Get
            Set(value As OleDbType)
                _type = value
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case _type
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Date : Return DbType.DateTime
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.LongVarBinary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                Select Case value
                    Case DbType.Int16, DbType.Byte, DbType.SByte : _type = OleDbType.SmallInt
                    Case DbType.Int32, DbType.Int64, DbType.UInt16, DbType.UInt32 : _type = OleDbType.Integer
                    Case DbType.Single : _type = OleDbType.Single
                    Case DbType.Double, DbType.Decimal, DbType.VarNumeric : _type = OleDbType.Double
                    Case DbType.Currency : _type = OleDbType.Currency
                    Case DbType.Date, DbType.DateTime, DbType.DateTime2, DbType.Time : _type = OleDbType.Date
                    Case DbType.Boolean : _type = OleDbType.Boolean
                    Case DbType.Binary : _type = OleDbType.LongVarBinary
                    Case Else : _type = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _type = OleDbType.VarWChar
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Size As Integer

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value As Object

        Public Overrides Function ToString() As String
            Return _name
        End Function

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Friend Sub New()
        End Sub

        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(name As String) As OleDbParameter
            Get
                Return _items(IndexOfExisting(name))
            End Get
            Set(value As OleDbParameter)
                _items(IndexOfExisting(name)) = value
            End Set
        End Property

        Private Function IndexOfExisting(name As String) As Integer
            Dim i As Integer = IndexOf(name)
            If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & name & "' is not contained by this OleDbParameterCollection.")
            Return i
        End Function

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOfExisting(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOfExisting(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOfExisting(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return DirectCast(_items, ICollection).SyncRoot
            End Get
        End Property

    End Class

End Namespace
