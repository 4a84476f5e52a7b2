' Stand-in for the provider bases of SD.LLBLGen.Pro.ORMSupportClasses: the generated
' FieldInfoProviderCore, PersistenceInfoProviderCore and InheritanceInfoProviderCore register the
' entities' fields, tables and columns through them, and the adapter reads them back.
Imports System.ComponentModel

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    Public MustInherit Class FieldInfoProviderBase
        Implements IFieldInfoProvider

        Private ReadOnly _infos As New Dictionary(Of String, List(Of EntityFieldInfo))

        ''' <summary>
        ''' amountOfElements is ignored here, while LLBLGen Pro sizes its storage with it; the
        ''' dictionary grows as fields are added.
        ''' </summary>
        Protected Sub InitClass(ByVal amountOfElements As Integer)
            _infos.Clear()
        End Sub

        Protected Sub AddElementFieldInfo(ByVal entityName As String, ByVal fieldName As String, ByVal dataType As Type, ByVal isPrimaryKey As Boolean, ByVal isForeignKey As Boolean, ByVal isReadOnly As Boolean, ByVal isNullable As Boolean, ByVal fieldIndex As Integer, ByVal maxLength As Integer, ByVal scale As Integer, ByVal precision As Integer)
            If Not _infos.ContainsKey(entityName) Then _infos.Add(entityName, New List(Of EntityFieldInfo))
            _infos(entityName).Add(New EntityFieldInfo(entityName, fieldName, dataType, isPrimaryKey, isForeignKey, isReadOnly, isNullable, fieldIndex, maxLength, scale, precision))
        End Sub

        ''' <summary>Orders each entity's fields by their index, so a field's index is its position.</summary>
        Protected Sub ConstructElementFieldStructures(ByVal inheritanceInfoProvider As IInheritanceInfoProvider)
            For Each fields As List(Of EntityFieldInfo) In _infos.Values
                fields.Sort(Function(a, b) a.FieldIndex.CompareTo(b.FieldIndex))
            Next
        End Sub

        Public Function GetFieldInfo(ByVal entityName As String, ByVal fieldIndex As Integer) As EntityFieldInfo Implements IFieldInfoProvider.GetFieldInfo
            Return _infos(entityName)(fieldIndex)
        End Function

        Public Function GetFieldInfo(ByVal entityName As String, ByVal fieldName As String) As EntityFieldInfo Implements IFieldInfoProvider.GetFieldInfo
            Return _infos(entityName).Find(Function(info) info.Name = fieldName)
        End Function

        ''' <summary>A fresh set of empty fields for the entity, in the New state.</summary>
        Public Function GetEntityFields(ByVal inheritanceInfoProvider As IInheritanceInfoProvider, ByVal entityName As String) As IEntityFields2 Implements IFieldInfoProvider.GetEntityFields
            Dim infos As List(Of EntityFieldInfo) = _infos(entityName)
            Dim fields As New EntityFields2(infos.Count, inheritanceInfoProvider, entityName)
            For i As Integer = 0 To infos.Count - 1
                fields(i) = New EntityField2(infos(i))
            Next
            fields.State = EntityState.New
            Return fields
        End Function
    End Class

    Public MustInherit Class PersistenceInfoProviderBase
        Implements IPersistenceInfoProvider

        Private ReadOnly _tables As New Dictionary(Of String, String)
        Private ReadOnly _mappings As New Dictionary(Of String, FieldPersistenceInfo())
        Private ReadOnly _indexByName As New Dictionary(Of String, Integer)

        Protected Sub InitClass(ByVal amountOfElements As Integer)
            _tables.Clear()
            _mappings.Clear()
        End Sub

        ''' <summary>
        ''' catalogName and schemaName are dropped and only the table name is kept, unlike LLBLGen
        ''' Pro, which keeps catalog and schema in each field's mapping.
        ''' </summary>
        Protected Sub AddElementMapping(ByVal entityName As String, ByVal catalogName As String, ByVal schemaName As String, ByVal tableName As String, ByVal amountOfFields As Integer)
            _tables(entityName) = tableName
            _mappings(entityName) = New FieldPersistenceInfo(amountOfFields - 1) {}
        End Sub

        Protected Sub AddElementFieldMapping(ByVal entityName As String, ByVal fieldName As String, ByVal columnName As String, ByVal isNullable As Boolean, ByVal dbType As Integer, ByVal maxLength As Integer, ByVal scale As Integer, ByVal precision As Integer, ByVal isIdentity As Boolean, ByVal sequenceName As String, ByVal typeConverterToUse As TypeConverter, ByVal actualDotNetType As Type, ByVal fieldIndex As Integer)
            ' Scale, precision, the identity flag, the sequence name, the type converter and the
            ' .NET type are not passed on, unlike LLBLGen Pro, which keeps them in the field's
            ' persistence info.
            _mappings(entityName)(fieldIndex) = New FieldPersistenceInfo(_tables(entityName), columnName, isNullable, dbType, maxLength, fieldIndex)
            _indexByName(entityName & "." & fieldName) = fieldIndex
        End Sub

        Public Function GetAllFieldPersistenceInfos(ByVal entityName As String) As FieldPersistenceInfo() Implements IPersistenceInfoProvider.GetAllFieldPersistenceInfos
            Return _mappings(entityName)
        End Function

        Public Function GetFieldPersistenceInfo(ByVal entityName As String, ByVal fieldName As String) As FieldPersistenceInfo Implements IPersistenceInfoProvider.GetFieldPersistenceInfo
            Return _mappings(entityName)(_indexByName(entityName & "." & fieldName))
        End Function
    End Class

    ''' <summary>
    ''' No entity of the project is part of an inheritance hierarchy (each answers
    ''' InheritanceHierarchyType.None), so there are no hierarchies to store and every question
    ''' answers "none".
    ''' </summary>
    Public MustInherit Class InheritanceInfoProviderBase
        Implements IInheritanceInfoProvider

        ''' <summary>
        ''' Empty here, while LLBLGen Pro builds its hierarchy data in this call.
        ''' </summary>
        Protected Sub BuildHierarchyInfoStore()
        End Sub

        Public MustOverride Function GetEntityFields(ByVal entityName As String) As IEntityFieldCore()

        Public Function GetHierarchyRelations(ByVal entityName As String) As IRelationCollection Implements IInheritanceInfoProvider.GetHierarchyRelations
            Return Nothing
        End Function

        Public Function GetEntityFactory(ByVal entityName As String, ByVal fieldValues() As Object, ByVal entityFieldStartIndexesPerEntity As Dictionary(Of String, Integer)) As IEntityFactory2 Implements IInheritanceInfoProvider.GetEntityFactory
            Return Nothing
        End Function

        Public Function GetEntityTypeFilter(ByVal entityName As String, ByVal negate As Boolean) As IPredicateExpression Implements IInheritanceInfoProvider.GetEntityTypeFilter
            Return Nothing
        End Function

        Public Function GetInheritanceInfo(ByVal entityName As String, ByVal forPkSide As Boolean) As IInheritanceInfo Implements IInheritanceInfoProvider.GetInheritanceInfo
            Return Nothing
        End Function
    End Class

End Namespace
