' Stand-in for the relation and prefetch classes of SD.LLBLGen.Pro.ORMSupportClasses. A relation
' pairs the primary key fields of one entity with the foreign key fields of another; a prefetch
' path element names a relation and the property that the fetched entities are set into.
Namespace SD.LLBLGen.Pro.ORMSupportClasses

    Public Class EntityRelation
        Implements IEntityRelation

        Private ReadOnly _pkFields As New List(Of IEntityFieldCore)
        Private ReadOnly _fkFields As New List(Of IEntityFieldCore)

        Public Sub New(ByVal typeOfRelation As RelationType, ByVal mappedFieldName As String, ByVal startEntityIsPkSide As Boolean)
            Me.TypeOfRelation = typeOfRelation
            Me.MappedFieldName = mappedFieldName
            Me.StartEntityIsPkSide = startEntityIsPkSide
        End Sub

        Public ReadOnly Property TypeOfRelation As RelationType Implements IEntityRelation.TypeOfRelation
        Public ReadOnly Property MappedFieldName As String Implements IEntityRelation.MappedFieldName
        Public ReadOnly Property StartEntityIsPkSide As Boolean
        Public Property InheritanceInfoPkSideEntity As IInheritanceInfo Implements IEntityRelation.InheritanceInfoPkSideEntity
        Public Property InheritanceInfoFkSideEntity As IInheritanceInfo Implements IEntityRelation.InheritanceInfoFkSideEntity

        Public Sub AddEntityFieldPair(ByVal primaryKeyField As IEntityField2, ByVal foreignKeyField As IEntityField2) Implements IEntityRelation.AddEntityFieldPair
            _pkFields.Add(primaryKeyField)
            _fkFields.Add(foreignKeyField)
        End Sub

        Public ReadOnly Property AmountFields As Integer Implements IEntityRelation.AmountFields
            Get
                Return _pkFields.Count
            End Get
        End Property

        Public Function GetPKEntityFieldCore(ByVal index As Integer) As IEntityFieldCore Implements IEntityRelation.GetPKEntityFieldCore
            Return _pkFields(index)
        End Function

        Public Function GetFKEntityFieldCore(ByVal index As Integer) As IEntityFieldCore Implements IEntityRelation.GetFKEntityFieldCore
            Return _fkFields(index)
        End Function
    End Class

    Public Class PrefetchPathElement2
        Implements IPrefetchPathElement2

        ''' <summary>
        ''' sorter and filterRelations are not stored, unlike LLBLGen Pro, which keeps them on the
        ''' element as its sorter and filter relations; a sort or extra relations passed here are
        ''' lost.
        ''' </summary>
        Public Sub New(ByVal retrievalCollection As IEntityCollection2, ByVal relation As IEntityRelation, ByVal destinationEntityType As Integer, ByVal toFetchEntityType As Integer, ByVal maxAmountOfItemsToReturn As Integer, ByVal sorter As ISortExpression, ByVal filter As IPredicateExpression, ByVal filterRelations As IRelationCollection, ByVal entityFactoryToUse As IEntityFactory2, ByVal propertyName As String, ByVal typeOfRelation As RelationType)
            Me.RetrievalCollection = retrievalCollection
            Me.Relation = relation
            Me.DestinationEntityType = destinationEntityType
            Me.ToFetchEntityType = toFetchEntityType
            Me.MaxAmountOfItemsToReturn = maxAmountOfItemsToReturn
            Me.Filter = filter
            Me.EntityFactoryToUse = entityFactoryToUse
            Me.PropertyName = propertyName
            Me.TypeOfRelation = typeOfRelation
        End Sub

        Public ReadOnly Property RetrievalCollection As IEntityCollection2 Implements IPrefetchPathElement2.RetrievalCollection
        Public ReadOnly Property Relation As IEntityRelation Implements IPrefetchPathElement2.Relation
        Public ReadOnly Property DestinationEntityType As Integer
        Public ReadOnly Property ToFetchEntityType As Integer
        ''' <summary>0 fetches every related entity.</summary>
        Public ReadOnly Property MaxAmountOfItemsToReturn As Integer Implements IPrefetchPathElement2.MaxAmountOfItemsToReturn
        Public ReadOnly Property Filter As IPredicateExpression Implements IPrefetchPathElement2.Filter
        Public ReadOnly Property EntityFactoryToUse As IEntityFactory2 Implements IPrefetchPathElement2.EntityFactoryToUse
        Public ReadOnly Property PropertyName As String Implements IPrefetchPathElement2.PropertyName
        Public ReadOnly Property TypeOfRelation As RelationType Implements IPrefetchPathElement2.TypeOfRelation
    End Class

    Public Class PrefetchPath2
        Implements IPrefetchPath2

        Private ReadOnly _elements As New List(Of IPrefetchPathElement2)

        ''' <param name="entityType">The entity type value of the entities the path starts at.</param>
        Public Sub New(ByVal entityType As Integer)
            Me.EntityType = entityType
        End Sub

        Public ReadOnly Property EntityType As Integer

        Public Function Add(ByVal elementToAdd As IPrefetchPathElement2) As IPrefetchPathElement2
            _elements.Add(elementToAdd)
            Return elementToAdd
        End Function

        Public Function GetEnumerator() As IEnumerator(Of IPrefetchPathElement2) Implements IEnumerable(Of IPrefetchPathElement2).GetEnumerator
            Return _elements.GetEnumerator()
        End Function

        Private Function GetEnumeratorUntyped() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _elements.GetEnumerator()
        End Function
    End Class

End Namespace
