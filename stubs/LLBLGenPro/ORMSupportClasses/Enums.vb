' Stand-in for the enums and small helpers of SD.LLBLGen.Pro.ORMSupportClasses that the generated
' data layer names.
Imports System.Configuration

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    Public Enum EntityState
        [New] = 0
        Fetched = 1
        OutOfSync = 2
        Deleted = 3
    End Enum

    Public Enum RelationType
        OneToMany = 0
        ManyToOne = 1
    End Enum

    Public Enum ComparisonOperator
        Equal = 0
    End Enum

    Public Enum PredicateType
        PredicateExpression = 0
        FieldBetweenPredicate = 1
        FieldCompareNullPredicate = 2
        FieldCompareValuePredicate = 3
        FieldLikePredicate = 4
        FieldCompareRangePredicate = 5
        FieldCompareExpressionPredicate = 6
        FieldFullTextSearchPredicate = 7
        FieldCompareSetPredicate = 8
    End Enum

    Public Enum PredicateExpressionElementType
        Predicate = 0
    End Enum

    Public Enum SerializationOptimization
        None = 0
        Fast = 1
    End Enum

    Public Enum InheritanceHierarchyType
        None = 0
    End Enum

    Public Enum AggregateFunction
        None = 0
    End Enum

    ''' <summary>How entities write themselves when serialized; None writes their related entities too.</summary>
    Public NotInheritable Class SerializationHelper
        Private Sub New()
        End Sub

        Public Shared Property Optimization As SerializationOptimization = SerializationOptimization.None
    End Class

    Public NotInheritable Class ConfigFileHelper
        Private Sub New()
        End Sub

        ''' <summary>The appSettings value under the key, Nothing when the key (or the config file) is absent.</summary>
        Public Shared Function ReadConnectionStringFromConfig(ByVal keyName As String) As String
            Return ConfigurationManager.AppSettings(keyName)
        End Function
    End Class

    ''' <summary>Names the entity type that a collection property holds.</summary>
    <AttributeUsage(AttributeTargets.Property)>
    Public NotInheritable Class TypeContainedAttribute
        Inherits Attribute

        Public Sub New(ByVal typeContained As Type)
            Me.TypeContained = typeContained
        End Sub

        Public ReadOnly Property TypeContained As Type
    End Class

    ''' <summary>A context entities and collections pass on to their related objects; nothing in the project creates one.</summary>
    Public Class Context
    End Class

End Namespace
