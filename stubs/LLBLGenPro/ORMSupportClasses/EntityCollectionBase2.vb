' Stand-in for SD.LLBLGen.Pro.ORMSupportClasses.EntityCollectionBase2(Of TEntity) and
' EntityCollectionNonGeneric, the bases of the generated EntityCollection classes: a bindable
' list of entities that knows the factory for its entity type, the entity that holds it, and the
' collection that receives the entities removed from it.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    ''' <summary>What an entity asks of a collection it holds.</summary>
    Friend Interface IContainedCollection
        ReadOnly Property ContainingEntityMemberName As String
    End Interface

    <Serializable()>
    Public MustInherit Class EntityCollectionBase2(Of TEntity As {EntityBase2, IEntity2})
        Inherits BindingList(Of TEntity)
        Implements IEntityCollection2, IContainedCollection, ISerializable, IDeserializationCallback

        Private _entityFactoryToUse As IEntityFactory2
        Private _containingEntity As IEntity2
        Private _containingEntityMemberName As String
        Private _activeContext As Context
        Private _isReadOnly As Boolean
        Private _suppressSync As Boolean
        Private _deserializedItems As List(Of TEntity)

        Protected Sub New(ByVal entityFactoryToUse As IEntityFactory2)
            _entityFactoryToUse = entityFactoryToUse
        End Sub

        Protected Sub New(ByVal initialContents As IList(Of TEntity))
            For Each entity As TEntity In initialContents
                Add(entity)
            Next
        End Sub

        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            _entityFactoryToUse = CType(info.GetValue("_entityFactoryToUse", GetType(IEntityFactory2)), IEntityFactory2)
            _containingEntity = CType(info.GetValue("_containingEntity", GetType(IEntity2)), IEntity2)
            _containingEntityMemberName = info.GetString("_containingEntityMemberName")
            _deserializedItems = CType(info.GetValue("_items", GetType(List(Of TEntity))), List(Of TEntity))
        End Sub

        ''' <summary>The factory of the collection's entities; without one, that of TEntity itself.</summary>
        Public Property EntityFactoryToUse As IEntityFactory2 Implements IEntityCollection2.EntityFactoryToUse
            Get
                If _entityFactoryToUse Is Nothing AndAlso Not GetType(TEntity).IsAbstract Then
                    _entityFactoryToUse = CType(Activator.CreateInstance(GetType(TEntity)), EntityBase2).GetEntityFactory()
                End If
                Return _entityFactoryToUse
            End Get
            Set(ByVal value As IEntityFactory2)
                _entityFactoryToUse = value
            End Set
        End Property

        ''' <summary>The collection every entity removed from this one is added to.</summary>
        Public Property RemovedEntitiesTracker As IEntityCollection2 Implements IEntityCollection2.RemovedEntitiesTracker

        Public Property ActiveContext As Context
            Get
                Return _activeContext
            End Get
            Set(ByVal value As Context)
                If value Is _activeContext Then Exit Property
                _activeContext = value
                For Each entity As TEntity In Me
                    entity.ActiveContext = value
                Next
            End Set
        End Property

        Public Property ConcurrencyPredicateFactoryToUse As IConcurrencyPredicateFactory

        ''' <summary>When True, the default, Add leaves out an entity the collection already holds.</summary>
        Public Property DoNotPerformAddIfPresent As Boolean = True

        Public Property Capacity As Integer
            Get
                Return CType(Items, List(Of TEntity)).Capacity
            End Get
            Set(ByVal value As Integer)
                CType(Items, List(Of TEntity)).Capacity = value
            End Set
        End Property

        ''' <summary>A read-only collection allows no new, edited or removed entities.</summary>
        Public Property IsReadOnly As Boolean
            Get
                Return _isReadOnly
            End Get
            Set(ByVal value As Boolean)
                _isReadOnly = value
                AllowNew = Not value
                AllowEdit = Not value
                AllowRemove = Not value
            End Set
        End Property

        ''' <summary>The entities with changes not yet saved.</summary>
        Public ReadOnly Property DirtyEntities As List(Of TEntity)
            Get
                Return Me.Where(Function(entity) entity.IsDirty).ToList()
            End Get
        End Property

        ''' <summary>The entity that holds this collection, and the name its entities know it by.</summary>
        Public Sub SetContainingEntityInfo(ByVal containingEntity As IEntity2, ByVal containingEntityMemberName As String) Implements IEntityCollection2.SetContainingEntityInfo
            _containingEntity = containingEntity
            _containingEntityMemberName = containingEntityMemberName
        End Sub

        Private ReadOnly Property ContainingEntityMemberName As String Implements IContainedCollection.ContainingEntityMemberName
            Get
                Return _containingEntityMemberName
            End Get
        End Property

        ''' <summary>An entity added to a collection of another entity is linked to that entity.</summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TEntity)
            If DoNotPerformAddIfPresent AndAlso Contains(item) Then Exit Sub
            If _containingEntity IsNot Nothing AndAlso Not _suppressSync Then
                item.SetRelatedEntity(_containingEntity, _containingEntityMemberName)
            End If
            MyBase.InsertItem(Math.Min(index, Count), item)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item As TEntity = Me(index)
            MyBase.RemoveItem(index)
            If RemovedEntitiesTracker IsNot Nothing Then RemovedEntitiesTracker.Add(item)
        End Sub

        Public Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
            info.AddValue("_entityFactoryToUse", _entityFactoryToUse, GetType(IEntityFactory2))
            info.AddValue("_containingEntity", _containingEntity, GetType(IEntity2))
            info.AddValue("_containingEntityMemberName", _containingEntityMemberName)
            info.AddValue("_items", New List(Of TEntity)(Me))
        End Sub

        ''' <summary>The entities come back once the whole graph is read; they keep their links as read.</summary>
        Private Sub OnDeserialization(ByVal sender As Object) Implements IDeserializationCallback.OnDeserialization
            If _deserializedItems Is Nothing Then Exit Sub
            _suppressSync = True
            For Each entity As TEntity In _deserializedItems
                Add(entity)
            Next
            _suppressSync = False
            _deserializedItems = Nothing
        End Sub
    End Class

    <Serializable()>
    Public Class EntityCollectionNonGeneric
        Inherits EntityCollectionBase2(Of EntityBase2)

        Public Sub New()
            MyBase.New(CType(Nothing, IEntityFactory2))
        End Sub

        Public Sub New(ByVal entityFactoryToUse As IEntityFactory2)
            MyBase.New(entityFactoryToUse)
        End Sub

        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

End Namespace
