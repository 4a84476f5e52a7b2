' Stand-in for the interfaces of SD.LLBLGen.Pro.ORMSupportClasses (the LLBLGen Pro runtime, which
' no registry serves): only the members that the generated data layer calls, plus what this
' stand-in's own adapter needs to do the work.
Imports System.Data

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    ''' <summary>Gives the value that a NULL field reads as.</summary>
    Public Interface ITypeDefaultValue
        Function DefaultValue(ByVal defaultValueType As Type) As Object
    End Interface

    ''' <summary>An entity's validator; nothing in the project defines one.</summary>
    Public Interface IValidator
    End Interface

    ''' <summary>One field of an entity: its definition, its value and its change state.</summary>
    Public Interface IEntityFieldCore
        ReadOnly Property Name As String
        ReadOnly Property ContainingObjectName As String
        ReadOnly Property FieldIndex As Integer
        ReadOnly Property DataType As Type
        ReadOnly Property IsPrimaryKey As Boolean
        ReadOnly Property IsForeignKey As Boolean
        ''' <summary>True when the value last read from (or written to) the database is NULL.</summary>
        ReadOnly Property IsNull As Boolean
        Property CurrentValue As Object
        Property DbValue As Object
        Property IsChanged As Boolean
    End Interface

    Public Interface IEntityField2
        Inherits IEntityFieldCore
    End Interface

    Public Interface IEntityFields2
        ReadOnly Property Count As Integer
        Default Property Item(ByVal index As Integer) As IEntityField2
        Property IsDirty As Boolean
        Property State As EntityState
    End Interface

    Public Interface IEntity2
        Property IsNew As Boolean
        Property IsDirty As Boolean
        Property Fields As IEntityFields2
        ReadOnly Property LLBLGenProEntityName As String
        Sub SetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String)
        Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String, ByVal signalRelatedEntityManyToOne As Boolean)
        Sub SetRelatedEntityProperty(ByVal propertyName As String, ByVal entity As IEntity2)
        Function GetDependingRelatedEntities() As List(Of IEntity2)
        Function GetDependentRelatedEntities() As List(Of IEntity2)
        Function GetMemberEntityCollections() As List(Of IEntityCollection2)
        Function GetAllRelations() As List(Of IEntityRelation)
    End Interface

    ''' <summary>A bindable list of entities.</summary>
    Public Interface IEntityCollection2
        Inherits IList
        Property EntityFactoryToUse As IEntityFactory2
        Property RemovedEntitiesTracker As IEntityCollection2
        Sub SetContainingEntityInfo(ByVal containingEntity As IEntity2, ByVal containingEntityMemberName As String)
    End Interface

    Public Interface IEntityFactory2
        Function Create() As IEntity2
        Function Create(ByVal fields As IEntityFields2) As IEntity2
        Function CreateFields() As IEntityFields2
        ReadOnly Property ForEntityName As String
    End Interface

    Public Interface IPredicate
        ReadOnly Property InstanceType As Integer
    End Interface

    ''' <summary>Predicates joined with AND.</summary>
    Public Interface IPredicateExpression
        Inherits IPredicate
        Function Add(ByVal predicateToAdd As IPredicate) As IPredicateExpression
        ReadOnly Property Count As Integer
        Default ReadOnly Property Item(ByVal index As Integer) As PredicateExpressionElement
    End Interface

    Public Interface IRelationPredicateBucket
        ReadOnly Property PredicateExpression As IPredicateExpression
    End Interface

    Public Interface IEntityRelation
        Sub AddEntityFieldPair(ByVal primaryKeyField As IEntityField2, ByVal foreignKeyField As IEntityField2)
        ReadOnly Property AmountFields As Integer
        Function GetPKEntityFieldCore(ByVal index As Integer) As IEntityFieldCore
        Function GetFKEntityFieldCore(ByVal index As Integer) As IEntityFieldCore
        ReadOnly Property TypeOfRelation As RelationType
        ReadOnly Property MappedFieldName As String
        Property InheritanceInfoPkSideEntity As IInheritanceInfo
        Property InheritanceInfoFkSideEntity As IInheritanceInfo
    End Interface

    ''' <summary>A set of relations; no entity here is in an inheritance hierarchy, so none is built.</summary>
    Public Interface IRelationCollection
    End Interface

    ''' <summary>Inheritance data of an entity; no entity here is in an inheritance hierarchy.</summary>
    Public Interface IInheritanceInfo
    End Interface

    ''' <summary>A sort order; the project passes none.</summary>
    Public Interface ISortExpression
    End Interface

    ''' <summary>An expression compared with a field; the project builds none.</summary>
    Public Interface IExpression
    End Interface

    ''' <summary>A GROUP BY clause; the project builds none.</summary>
    Public Interface IGroupByCollection
    End Interface

    ''' <summary>Makes concurrency filters for saves; the project sets none.</summary>
    Public Interface IConcurrencyPredicateFactory
    End Interface

    Public Interface IPrefetchPathElement2
        ReadOnly Property RetrievalCollection As IEntityCollection2
        ReadOnly Property Relation As IEntityRelation
        ReadOnly Property MaxAmountOfItemsToReturn As Integer
        ReadOnly Property Filter As IPredicateExpression
        ReadOnly Property EntityFactoryToUse As IEntityFactory2
        ReadOnly Property PropertyName As String
        ReadOnly Property TypeOfRelation As RelationType
    End Interface

    Public Interface IPrefetchPath2
        Inherits IEnumerable(Of IPrefetchPathElement2)
    End Interface

    Public Interface IFieldInfoProvider
        Function GetFieldInfo(ByVal entityName As String, ByVal fieldIndex As Integer) As EntityFieldInfo
        Function GetFieldInfo(ByVal entityName As String, ByVal fieldName As String) As EntityFieldInfo
        Function GetEntityFields(ByVal inheritanceInfoProvider As IInheritanceInfoProvider, ByVal entityName As String) As IEntityFields2
    End Interface

    Public Interface IInheritanceInfoProvider
        Function GetHierarchyRelations(ByVal entityName As String) As IRelationCollection
        Function GetEntityFactory(ByVal entityName As String, ByVal fieldValues() As Object, ByVal entityFieldStartIndexesPerEntity As Dictionary(Of String, Integer)) As IEntityFactory2
        Function GetEntityTypeFilter(ByVal entityName As String, ByVal negate As Boolean) As IPredicateExpression
        Function GetInheritanceInfo(ByVal entityName As String, ByVal forPkSide As Boolean) As IInheritanceInfo
    End Interface

    Public Interface IPersistenceInfoProvider
        Function GetAllFieldPersistenceInfos(ByVal entityName As String) As FieldPersistenceInfo()
        Function GetFieldPersistenceInfo(ByVal entityName As String, ByVal fieldName As String) As FieldPersistenceInfo
    End Interface

    ''' <summary>A COM+ context that hosts an adapter; nothing in the program creates one.</summary>
    Public Interface IComPlusAdapterContext
    End Interface

End Namespace
