' Stand-in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType (the Jet OLE DB
' provider, not available here): what the program and its generated TableAdapters use.
Option Strict On

Imports System.Collections
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Globalization

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        IDispatch = 9
        [Error] = 10
        [Boolean] = 11
        [Variant] = 12
        IUnknown = 13
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        UnsignedSmallInt = 18
        UnsignedInt = 19
        BigInt = 20
        UnsignedBigInt = 21
        Filetime = 64
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTime = 134
        DBTimeStamp = 135
        PropVariant = 138
        VarNumeric = 139
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

    Public Class OleDbParameter
        Inherits DbParameter

        ' OleDbType and DbType pairs; for a DbType, the first OleDbType listed with it is the one it maps to.
        Private Shared ReadOnly Types As Tuple(Of OleDbType, DbType)() = {
            Tuple.Create(OleDbType.VarWChar, DbType.String), Tuple.Create(OleDbType.BSTR, DbType.String),
            Tuple.Create(OleDbType.LongVarWChar, DbType.String), Tuple.Create(OleDbType.WChar, DbType.StringFixedLength),
            Tuple.Create(OleDbType.VarChar, DbType.AnsiString), Tuple.Create(OleDbType.LongVarChar, DbType.AnsiString),
            Tuple.Create(OleDbType.Char, DbType.AnsiStringFixedLength), Tuple.Create(OleDbType.Integer, DbType.Int32),
            Tuple.Create(OleDbType.Error, DbType.Int32), Tuple.Create(OleDbType.SmallInt, DbType.Int16),
            Tuple.Create(OleDbType.BigInt, DbType.Int64), Tuple.Create(OleDbType.TinyInt, DbType.SByte),
            Tuple.Create(OleDbType.UnsignedTinyInt, DbType.Byte), Tuple.Create(OleDbType.UnsignedSmallInt, DbType.UInt16),
            Tuple.Create(OleDbType.UnsignedInt, DbType.UInt32), Tuple.Create(OleDbType.UnsignedBigInt, DbType.UInt64),
            Tuple.Create(OleDbType.Single, DbType.Single), Tuple.Create(OleDbType.Double, DbType.Double),
            Tuple.Create(OleDbType.Currency, DbType.Currency), Tuple.Create(OleDbType.Decimal, DbType.Decimal),
            Tuple.Create(OleDbType.Numeric, DbType.Decimal), Tuple.Create(OleDbType.VarNumeric, DbType.VarNumeric),
            Tuple.Create(OleDbType.Boolean, DbType.Boolean), Tuple.Create(OleDbType.DBTimeStamp, DbType.DateTime),
            Tuple.Create(OleDbType.Date, DbType.DateTime), Tuple.Create(OleDbType.Filetime, DbType.DateTime),
            Tuple.Create(OleDbType.DBDate, DbType.Date), Tuple.Create(OleDbType.DBTime, DbType.Time),
            Tuple.Create(OleDbType.Guid, DbType.Guid), Tuple.Create(OleDbType.VarBinary, DbType.Binary),
            Tuple.Create(OleDbType.Binary, DbType.Binary), Tuple.Create(OleDbType.LongVarBinary, DbType.Binary),
            Tuple.Create(OleDbType.Variant, DbType.Object), Tuple.Create(OleDbType.Empty, DbType.Object),
            Tuple.Create(OleDbType.IDispatch, DbType.Object), Tuple.Create(OleDbType.IUnknown, DbType.Object),
            Tuple.Create(OleDbType.PropVariant, DbType.Object)}

        Private _type As OleDbType = OleDbType.VarWChar
        Private _typeSet As Boolean

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType, Optional size As Integer = 0, Optional sourceColumn As String = "")
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion,
                       sourceColumnNullMapping As Boolean, value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, srcColumn As String,
                       srcVersion As DataRowVersion, value As Object)
            Me.New(parameterName, dbType, size, direction, precision, scale, srcColumn, srcVersion, False, value)
            Me.IsNullable = isNullable
        End Sub

        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ' Unless set, the type follows the value, as in OLE DB.
        Public Property OleDbType As OleDbType
            Get
                If _typeSet OrElse Value Is Nothing OrElse TypeOf Value Is DBNull Then Return _type
                If TypeOf Value Is Byte() Then Return OleDbType.VarBinary
                If TypeOf Value Is Guid Then Return OleDbType.Guid
                Select Case Type.GetTypeCode(Value.GetType())
                    Case TypeCode.String, TypeCode.Char : Return OleDbType.VarWChar
                    Case TypeCode.Int32 : Return OleDbType.Integer
                    Case TypeCode.Int16 : Return OleDbType.SmallInt
                    Case TypeCode.Int64 : Return OleDbType.BigInt
                    Case TypeCode.Byte : Return OleDbType.UnsignedTinyInt
                    Case TypeCode.Double : Return OleDbType.Double
                    Case TypeCode.Single : Return OleDbType.Single
                    Case TypeCode.Decimal : Return OleDbType.Decimal
                    Case TypeCode.Boolean : Return OleDbType.Boolean
                    Case TypeCode.DateTime : Return OleDbType.DBTimeStamp
                    ' In this stub, SByte, the unsigned integer types and TimeSpan all land here
                    ' as Variant. The real class infers TinyInt, the matching unsigned types and
                    ' DBTime for them.
                    Case Else : Return OleDbType.Variant
                End Select
            End Get
            Set(value As OleDbType)
                _type = value
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Dim t = OleDbType
                For Each pair In Types
                    If pair.Item1 = t Then Return pair.Item2
                Next
                Return DbType.Object
            End Get
            Set(value As DbType)
                For Each pair In Types
                    If pair.Item2 = value Then
                        OleDbType = pair.Item1
                        Return
                    End If
                Next
                Throw New ArgumentOutOfRangeException(NameOf(value))
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _type = OleDbType.VarWChar
            _typeSet = False
        End Sub

        Public Overrides Function ToString() As String
            Return ParameterName
        End Function

        ' The value as SQLite gets it: Nothing as NULL, dates as the ISO text Mono.Data.Sqlite stores and reads.
        Friend Function BindValue() As Object
            If Value Is Nothing Then Return DBNull.Value
            If TypeOf Value Is DateTime Then Return DirectCast(Value, DateTime).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Return Value
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As OleDbParameter
            Get
                Dim i = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
                Return _items(i)
            End Get
            Set(value As OleDbParameter)
                ' An unknown name reaches the list as index -1 and throws
                ' ArgumentOutOfRangeException, where the real collection throws
                ' IndexOutOfRangeException, as the getter above does.
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            ' This stub adds Nothing as an item, while the real collection throws
            ' ArgumentNullException for it. The real collection also throws ArgumentException for
            ' a parameter already held by another collection; this stub does not check for that.
            _items.Add(value)
            Return value
        End Function

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            ' This stub silently ignores a parameter that is not in the collection; the real
            ' collection throws ArgumentException for it.
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            ' An unknown name gives ArgumentOutOfRangeException here, instead of the
            ' IndexOutOfRangeException the real collection throws.
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return DirectCast(_items, ICollection).SyncRoot
            End Get
        End Property

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Me(parameterName)
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            Me(parameterName) = DirectCast(value, OleDbParameter)
        End Sub
    End Class

End Namespace
