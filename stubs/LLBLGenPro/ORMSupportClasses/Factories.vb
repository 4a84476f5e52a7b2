' Stand-in for the entity factory base and cache of SD.LLBLGen.Pro.ORMSupportClasses.
Namespace SD.LLBLGen.Pro.ORMSupportClasses

    <Serializable()>
    Public MustInherit Class EntityFactoryCore2
        Implements IEntityFactory2

        ''' <summary>Each generated factory for one entity overrides both Create methods.</summary>
        Public Overridable Function Create() As IEntity2 Implements IEntityFactory2.Create
            Return Create(CreateFields())
        End Function

        Public Overridable Function Create(ByVal fields As IEntityFields2) As IEntity2 Implements IEntityFactory2.Create
            Throw New NotSupportedException("The factory for " & ForEntityName & " creates no entity.")
        End Function

        Public MustOverride Function CreateFields() As IEntityFields2 Implements IEntityFactory2.CreateFields
        Public MustOverride ReadOnly Property ForEntityName As String Implements IEntityFactory2.ForEntityName
        Public MustOverride Function CreateEntityFromEntityTypeValue(ByVal entityTypeValue As Integer) As IEntity2
        Public MustOverride Function CreateHierarchyRelations() As IRelationCollection
        Public MustOverride Function GetEntityFactory(ByVal fieldValues() As Object, ByVal entityFieldStartIndexesPerEntity As Dictionary(Of String, Integer)) As IEntityFactory2
        Public MustOverride Function GetEntityTypeFilter(ByVal negate As Boolean) As IPredicateExpression
    End Class

    ''' <summary>One shared instance of each factory type.</summary>
    Public NotInheritable Class EntityFactoryCache2
        Private Shared ReadOnly _factories As New Dictionary(Of Type, IEntityFactory2)

        Private Sub New()
        End Sub

        Public Shared Function GetEntityFactory(ByVal factoryType As Type) As IEntityFactory2
            SyncLock _factories
                If Not _factories.ContainsKey(factoryType) Then
                    _factories.Add(factoryType, CType(Activator.CreateInstance(factoryType), IEntityFactory2))
                End If
                Return _factories(factoryType)
            End SyncLock
        End Function
    End Class

End Namespace
