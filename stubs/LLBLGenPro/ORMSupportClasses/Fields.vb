' Stand-in for the field classes of SD.LLBLGen.Pro.ORMSupportClasses: a field's definition
' (EntityFieldInfo, from the generated FieldInfoProviderCore), its mapping (FieldPersistenceInfo,
' from the generated PersistenceInfoProviderCore), and the field objects that hold an entity's
' values and change state.
Namespace SD.LLBLGen.Pro.ORMSupportClasses

    <Serializable()>
    Public NotInheritable Class EntityFieldInfo
        Public Sub New(ByVal entityName As String, ByVal fieldName As String, ByVal dataType As Type, ByVal isPrimaryKey As Boolean, ByVal isForeignKey As Boolean, ByVal isReadOnly As Boolean, ByVal isNullable As Boolean, ByVal fieldIndex As Integer, ByVal maxLength As Integer, ByVal scale As Integer, ByVal precision As Integer)
            Me.EntityName = entityName
            Me.Name = fieldName
            Me.DataType = dataType
            Me.IsPrimaryKey = isPrimaryKey
            Me.IsForeignKey = isForeignKey
            Me.IsReadOnly = isReadOnly
            Me.IsNullable = isNullable
            Me.FieldIndex = fieldIndex
            Me.MaxLength = maxLength
            Me.Scale = scale
            Me.Precision = precision
        End Sub

        Public ReadOnly Property EntityName As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property DataType As Type
        Public ReadOnly Property IsPrimaryKey As Boolean
        Public ReadOnly Property IsForeignKey As Boolean
        Public ReadOnly Property IsReadOnly As Boolean
        Public ReadOnly Property IsNullable As Boolean
        Public ReadOnly Property FieldIndex As Integer
        Public ReadOnly Property MaxLength As Integer
        Public ReadOnly Property Scale As Integer
        Public ReadOnly Property Precision As Integer
    End Class

    ''' <summary>Where a field is stored: table, column and the column's database type code.</summary>
    Public NotInheritable Class FieldPersistenceInfo
        Public Sub New(ByVal tableName As String, ByVal columnName As String, ByVal isNullable As Boolean, ByVal dbType As Integer, ByVal maxLength As Integer, ByVal fieldIndex As Integer)
            SourceObjectName = tableName
            SourceColumnName = columnName
            SourceColumnIsNullable = isNullable
            SourceColumnDbType = dbType
            SourceColumnMaxLength = maxLength
            Me.FieldIndex = fieldIndex
        End Sub

        Public ReadOnly Property SourceObjectName As String
        Public ReadOnly Property SourceColumnName As String
        Public ReadOnly Property SourceColumnIsNullable As Boolean
        Public ReadOnly Property SourceColumnDbType As Integer
        Public ReadOnly Property SourceColumnMaxLength As Integer
        Public ReadOnly Property FieldIndex As Integer
    End Class

    <Serializable()>
    Public Class EntityField2
        Implements IEntityField2

        Private ReadOnly _info As EntityFieldInfo

        Public Sub New(ByVal info As EntityFieldInfo)
            _info = info
        End Sub

        Public ReadOnly Property Name As String Implements IEntityFieldCore.Name
            Get
                Return _info.Name
            End Get
        End Property

        Public ReadOnly Property ContainingObjectName As String Implements IEntityFieldCore.ContainingObjectName
            Get
                Return _info.EntityName
            End Get
        End Property

        Public ReadOnly Property FieldIndex As Integer Implements IEntityFieldCore.FieldIndex
            Get
                Return _info.FieldIndex
            End Get
        End Property

        Public ReadOnly Property DataType As Type Implements IEntityFieldCore.DataType
            Get
                Return _info.DataType
            End Get
        End Property

        Public ReadOnly Property IsPrimaryKey As Boolean Implements IEntityFieldCore.IsPrimaryKey
            Get
                Return _info.IsPrimaryKey
            End Get
        End Property

        Public ReadOnly Property IsForeignKey As Boolean Implements IEntityFieldCore.IsForeignKey
            Get
                Return _info.IsForeignKey
            End Get
        End Property

        Public ReadOnly Property IsNull As Boolean Implements IEntityFieldCore.IsNull
            Get
                Return DbValue Is Nothing OrElse TypeOf DbValue Is DBNull
            End Get
        End Property

        Public Property CurrentValue As Object Implements IEntityFieldCore.CurrentValue
        Public Property DbValue As Object Implements IEntityFieldCore.DbValue
        Public Property IsChanged As Boolean Implements IEntityFieldCore.IsChanged

        ''' <summary>Set by EntityFields2.DefineField for a field of a result set.</summary>
        Public Property [Alias] As String
        Public Property ObjectAlias As String
        Public Property AggregateFunctionToApply As AggregateFunction
    End Class

    <Serializable()>
    Public Class EntityFields2
        Implements IEntityFields2

        Private ReadOnly _fields() As IEntityField2

        ''' <param name="entityName">The entity the fields belong to; Nothing for a result set.</param>
        Public Sub New(ByVal amountFields As Integer, ByVal inheritanceInfoProvider As IInheritanceInfoProvider, ByVal entityName As String)
            ' The inheritance info provider is ignored in this stub, unlike LLBLGen Pro, whose
            ' EntityFields2 keeps it for its inheritance checks. Every slot starts as Nothing, so
            ' amountFields 3 gives slots 0 to 2, which are filled through Item or DefineField.
            ReDim _fields(amountFields - 1)
            Me.EntityName = entityName
        End Sub

        Public ReadOnly Property EntityName As String

        Public ReadOnly Property Count As Integer Implements IEntityFields2.Count
            Get
                Return _fields.Length
            End Get
        End Property

        Default Public Property Item(ByVal index As Integer) As IEntityField2 Implements IEntityFields2.Item
            Get
                Return _fields(index)
            End Get
            Set(ByVal value As IEntityField2)
                _fields(index) = value
            End Set
        End Property

        Public Property IsDirty As Boolean Implements IEntityFields2.IsDirty
        Public Property State As EntityState Implements IEntityFields2.State

        Public Sub DefineField(ByVal fieldToDefine As IEntityField2, ByVal indexInResultset As Integer, ByVal fieldAlias As String, ByVal entityAlias As String, ByVal aggregateFunctionToApply As AggregateFunction)
            Dim field As EntityField2 = CType(fieldToDefine, EntityField2)
            field.Alias = fieldAlias
            field.ObjectAlias = entityAlias
            field.AggregateFunctionToApply = aggregateFunctionToApply
            _fields(indexInResultset) = field
        End Sub
    End Class

End Namespace
