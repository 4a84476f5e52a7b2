' Stand-in for the filter classes of SD.LLBLGen.Pro.ORMSupportClasses. The project builds its
' filters from FieldCompareValuePredicate inside a RelationPredicateBucket; the adapter fills in
' each predicate's PersistenceInfo and the query engine turns it into a parameterised WHERE clause.
' The other predicate classes are only inspected by the generated DataAccessAdapter; nothing in
' the project creates them, and the query engine refuses them.
Namespace SD.LLBLGen.Pro.ORMSupportClasses

    Public NotInheritable Class PredicateExpressionElement
        Public Sub New(ByVal type As PredicateExpressionElementType, ByVal contents As Object)
            Me.Type = type
            Me.Contents = contents
        End Sub

        Public ReadOnly Property Type As PredicateExpressionElementType
        Public ReadOnly Property Contents As Object
    End Class

    Public Class PredicateExpression
        Implements IPredicateExpression

        Private ReadOnly _elements As New List(Of PredicateExpressionElement)

        ''' <summary>
        ''' Only predicate elements are stored, with no AND operator elements between them as in
        ''' LLBLGen Pro's PredicateExpression, so Count and Item index the predicates alone: after
        ''' two Adds, Count is 2, not 3.
        ''' </summary>
        Public Function Add(ByVal predicateToAdd As IPredicate) As IPredicateExpression Implements IPredicateExpression.Add
            _elements.Add(New PredicateExpressionElement(PredicateExpressionElementType.Predicate, predicateToAdd))
            Return Me
        End Function

        Public ReadOnly Property Count As Integer Implements IPredicateExpression.Count
            Get
                Return _elements.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As PredicateExpressionElement Implements IPredicateExpression.Item
            Get
                Return _elements(index)
            End Get
        End Property

        Public ReadOnly Property InstanceType As Integer Implements IPredicate.InstanceType
            Get
                Return PredicateType.PredicateExpression
            End Get
        End Property
    End Class

    Public Class RelationPredicateBucket
        Implements IRelationPredicateBucket

        Public ReadOnly Property PredicateExpression As IPredicateExpression = New PredicateExpression() Implements IRelationPredicateBucket.PredicateExpression
    End Class

    ''' <summary>A predicate on one field; PersistenceInfo says where that field is stored.</summary>
    Public MustInherit Class FieldPredicate
        Implements IPredicate

        Private ReadOnly _instanceType As PredicateType

        Protected Sub New(ByVal instanceType As PredicateType)
            _instanceType = instanceType
        End Sub

        Public ReadOnly Property InstanceType As Integer Implements IPredicate.InstanceType
            Get
                Return _instanceType
            End Get
        End Property

        Public Property FieldCore As IEntityFieldCore
        Public Property PersistenceInfo As FieldPersistenceInfo
    End Class

    ''' <summary>field operator value, e.g. SOFTWAREID = @p0.</summary>
    Public Class FieldCompareValuePredicate
        Inherits FieldPredicate

        Public Sub New(ByVal field As IEntityField2, ByVal persistenceInfo As FieldPersistenceInfo, ByVal comparisonOperator As ComparisonOperator, ByVal value As Object)
            MyBase.New(PredicateType.FieldCompareValuePredicate)
            FieldCore = field
            Me.PersistenceInfo = persistenceInfo
            [Operator] = comparisonOperator
            Me.Value = value
        End Sub

        Public ReadOnly Property [Operator] As ComparisonOperator
        Public ReadOnly Property Value As Object
    End Class

    Public Class FieldBetweenPredicate
        Inherits FieldPredicate

        ''' <summary>
        ''' LLBLGen Pro's field predicates take the field, its persistence info and the values in
        ''' their constructors; this class and the predicate classes after it take nothing, so
        ''' FieldCore and PersistenceInfo stay Nothing until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New(PredicateType.FieldBetweenPredicate)
        End Sub

        Public Property BeginIsField As Boolean
        Public Property FieldBeginCore As IEntityFieldCore
        Public Property PersistenceInfoBegin As FieldPersistenceInfo
        Public Property EndIsField As Boolean
        Public Property FieldEndCore As IEntityFieldCore
        Public Property PersistenceInfoEnd As FieldPersistenceInfo
    End Class

    Public Class FieldCompareNullPredicate
        Inherits FieldPredicate

        Public Sub New()
            MyBase.New(PredicateType.FieldCompareNullPredicate)
        End Sub
    End Class

    Public Class FieldLikePredicate
        Inherits FieldPredicate

        Public Sub New()
            MyBase.New(PredicateType.FieldLikePredicate)
        End Sub
    End Class

    Public Class FieldCompareRangePredicate
        Inherits FieldPredicate

        Public Sub New()
            MyBase.New(PredicateType.FieldCompareRangePredicate)
        End Sub
    End Class

    Public Class FieldFullTextSearchPredicate
        Inherits FieldPredicate

        Public Sub New()
            MyBase.New(PredicateType.FieldFullTextSearchPredicate)
        End Sub
    End Class

    Public Class FieldCompareExpressionPredicate
        Inherits FieldPredicate

        Public Sub New()
            MyBase.New(PredicateType.FieldCompareExpressionPredicate)
        End Sub

        Public Property ExpressionToCompareWith As IExpression
    End Class

    Public Class FieldCompareSetPredicate
        Inherits FieldPredicate

        Public Sub New()
            MyBase.New(PredicateType.FieldCompareSetPredicate)
        End Sub

        Public Property PersistenceInfoField As FieldPersistenceInfo
        Public Property SetFieldCore As IEntityFieldCore
        Public Property PersistenceInfoSetField As FieldPersistenceInfo
        Public Property SetFilterAsPredicateExpression As IPredicateExpression
        Public Property SetRelations As IRelationCollection
        Public Property SetSorter As ISortExpression
        Public Property GroupByClause As IGroupByCollection
    End Class

End Namespace
