' Stand-in for SD.LLBLGen.Pro.ORMSupportClasses.EntityBase2, the base of every generated entity.
' An entity keeps its values and change state in its Fields; GetValue and SetValue read and write
' them, and related entities are kept in step through the generated relations. Data binding sees
' an entity's properties through EntityTypeDescriptionProvider, so a NULL field binds as Nothing
' and Nothing sets it to NULL.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    <Serializable()>
    <TypeDescriptionProvider(GetType(EntityTypeDescriptionProvider))>
    Public MustInherit Class EntityBase2
        Implements IEntity2, ISerializable, IDeserializationCallback, INotifyPropertyChanged

        Private _name As String
        Private _markedForDeletion As Boolean
        Private _isDeserializing As Boolean
        Private _activeContext As Context

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>Raised after the entity has been saved.</summary>
        Public Event AfterSave As EventHandler

        Protected Sub New()
        End Sub

        Protected Sub New(ByVal name As String)
            _name = name
        End Sub

        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            _isDeserializing = True
            _name = info.GetString("_name")
            Fields = CType(info.GetValue("Fields", GetType(IEntityFields2)), IEntityFields2)
            IsNew = info.GetBoolean("IsNew")
            IsDirty = info.GetBoolean("IsDirty")
            _markedForDeletion = info.GetBoolean("_markedForDeletion")
        End Sub

#Region "State"
        Public ReadOnly Property LLBLGenProEntityName As String Implements IEntity2.LLBLGenProEntityName
            Get
                Return _name
            End Get
        End Property

        Protected Sub SetName(ByVal name As String)
            _name = name
        End Sub

        Public Property Fields As IEntityFields2 Implements IEntity2.Fields

        Public Property IsNew As Boolean Implements IEntity2.IsNew

        Public Property IsDirty As Boolean Implements IEntity2.IsDirty

        Public Property Validator As IValidator

        Public Property MarkedForDeletion As Boolean
            Get
                Return _markedForDeletion
            End Get
            Friend Set(ByVal value As Boolean)
                _markedForDeletion = value
            End Set
        End Property

        Protected ReadOnly Property IsDeserializing As Boolean
            Get
                Return _isDeserializing
            End Get
        End Property

        ''' <summary>Setting it passes it on to the related entities and collections.</summary>
        Public Property ActiveContext As Context
            Get
                Return _activeContext
            End Get
            Set(ByVal value As Context)
                If value Is _activeContext Then Exit Property
                _activeContext = value
                AddInternalsToContext()
            End Set
        End Property
#End Region

#Region "Field values"
        ''' <summary>The field's value; a NULL reads as the entity's default for the field's type when asked.</summary>
        Protected Function GetValue(ByVal fieldIndex As Integer, ByVal returnDefaultIfNull As Boolean) As Object
            Dim field As IEntityField2 = Fields(fieldIndex)
            Dim value As Object = field.CurrentValue
            If returnDefaultIfNull AndAlso IsNullValue(value) Then
                value = CreateTypeDefaultValueProvider().DefaultValue(field.DataType)
            End If
            Return value
        End Function

        ''' <summary>Sets the field; False when the value is the same as it was.</summary>
        Protected Function SetValue(ByVal fieldIndex As Integer, ByVal value As Object) As Boolean
            Return SetFieldValue(fieldIndex, value, True)
        End Function

        ''' <summary>
        ''' No validation runs here: the Validator is never consulted and no type or length check is
        ''' made. In LLBLGen Pro, setting a field value validates it before it is stored.
        ''' </summary>
        Friend Function SetFieldValue(ByVal fieldIndex As Integer, ByVal value As Object, ByVal performDesync As Boolean) As Boolean
            Dim field As IEntityField2 = Fields(fieldIndex)
            If ValuesAreEqual(field.CurrentValue, value) Then Return False
            field.CurrentValue = value
            field.IsChanged = True
            Fields.IsDirty = True
            IsDirty = True
            If performDesync AndAlso field.IsForeignKey Then PerformDesyncSetupFKFieldChange(fieldIndex)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(field.Name))
            Return True
        End Function

        Protected Function CheckIfCurrentFieldValueIsNull(ByVal fieldIndex As Integer) As Boolean
            Return IsNullValue(Fields(fieldIndex).CurrentValue)
        End Function

        Friend Shared Function IsNullValue(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function

        Friend Shared Function ValuesAreEqual(ByVal a As Object, ByVal b As Object) As Boolean
            If IsNullValue(a) OrElse IsNullValue(b) Then Return IsNullValue(a) AndAlso IsNullValue(b)
            If TypeOf a Is Byte() AndAlso TypeOf b Is Byte() Then
                Return CType(a, Byte()).SequenceEqual(CType(b, Byte()))
            End If
            Return a.Equals(b)
        End Function

        ''' <summary>The fields now hold what the database holds: nothing is new or changed.</summary>
        Friend Sub MarkAsFetched()
            For i As Integer = 0 To Fields.Count - 1
                Fields(i).DbValue = Fields(i).CurrentValue
                Fields(i).IsChanged = False
            Next
            Fields.IsDirty = False
            Fields.State = EntityState.Fetched
            IsNew = False
            IsDirty = False
        End Sub

        Friend Sub OnSaved()
            MarkAsFetched()
            RaiseEvent AfterSave(Me, EventArgs.Empty)
        End Sub
#End Region

#Region "Related entities"
        Public MustOverride Sub SetRelatedEntityProperty(ByVal propertyName As String, ByVal entity As IEntity2) Implements IEntity2.SetRelatedEntityProperty
        Public MustOverride Sub SetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String) Implements IEntity2.SetRelatedEntity
        Public MustOverride Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String, ByVal signalRelatedEntityManyToOne As Boolean) Implements IEntity2.UnsetRelatedEntity

        Public Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String)
            UnsetRelatedEntity(relatedEntity, fieldName, True)
        End Sub

        Public MustOverride Function GetDependingRelatedEntities() As List(Of IEntity2) Implements IEntity2.GetDependingRelatedEntities
        Public MustOverride Function GetDependentRelatedEntities() As List(Of IEntity2) Implements IEntity2.GetDependentRelatedEntities
        Public MustOverride Function GetMemberEntityCollections() As List(Of IEntityCollection2) Implements IEntity2.GetMemberEntityCollections
        Public MustOverride Function GetAllRelations() As List(Of IEntityRelation) Implements IEntity2.GetAllRelations
        Public MustOverride Function GetRelatedData() As Dictionary(Of String, Object)

        ''' <summary>Called when a foreign key field is set directly; a subclass detaches the entity it no longer matches.</summary>
        Protected Overridable Sub PerformDesyncSetupFKFieldChange(ByVal fieldIndex As Integer)
        End Sub

        ''' <summary>True when a required one-way relation is missing; the project defines none.</summary>
        Protected Overridable Function CheckOneWayRelations(ByVal propertyName As String) As Boolean
            Return False
        End Function

        Protected Overridable Sub OnRelatedEntitySet(ByVal relatedEntity As IEntity2, ByVal fieldName As String)
        End Sub

        Protected Overridable Sub OnRelatedEntityUnset(ByVal relatedEntity As IEntity2, ByVal fieldName As String)
        End Sub

        ''' <summary>
        ''' Links this entity to the one it refers to: watches it and copies its primary key into this
        ''' entity's foreign key fields of the relation.
        ''' </summary>
        Protected Sub PerformSetupSyncRelatedEntity(ByVal relatedEntity As IEntity2, ByVal handler As PropertyChangedEventHandler, ByVal fieldName As String, ByVal relation As IEntityRelation, ByVal syncFKFields As Boolean, ByVal relatedPropertiesToWatch As String())
            If relatedEntity Is Nothing Then Exit Sub
            AddHandler CType(relatedEntity, INotifyPropertyChanged).PropertyChanged, handler
            If syncFKFields Then SyncForeignKeyFields(relatedEntity, relation)
        End Sub

        ''' <summary>
        ''' Unlinks this entity from the one it referred to; signalRelatedEntity also removes this
        ''' entity from the other's collection, resetFKFields clears the foreign key fields.
        ''' </summary>
        Protected Sub PerformDesetupSyncRelatedEntity(ByVal relatedEntity As IEntity2, ByVal handler As PropertyChangedEventHandler, ByVal fieldName As String, ByVal relation As IEntityRelation, ByVal syncFKFields As Boolean, ByVal signalRelatedEntity As Boolean, ByVal relatedEntityMemberName As String, ByVal resetFKFields As Boolean, ByVal fkFieldIndexes As Integer())
            If relatedEntity Is Nothing Then Exit Sub
            RemoveHandler CType(relatedEntity, INotifyPropertyChanged).PropertyChanged, handler
            If signalRelatedEntity Then relatedEntity.UnsetRelatedEntity(Me, relatedEntityMemberName, False)
            If resetFKFields Then
                For Each index As Integer In fkFieldIndexes
                    SetFieldValue(index, Nothing, False)
                Next
            End If
        End Sub

        ''' <summary>Takes the entity out of a collection of this entity; signalRelatedEntityManyToOne unlinks it from this entity too.</summary>
        Protected Sub PerformRelatedEntityRemoval(ByVal collection As IEntityCollection2, ByVal relatedEntity As IEntity2, ByVal signalRelatedEntityManyToOne As Boolean)
            collection.Remove(relatedEntity)
            If signalRelatedEntityManyToOne Then
                relatedEntity.UnsetRelatedEntity(Me, CType(collection, IContainedCollection).ContainingEntityMemberName, False)
            End If
        End Sub

        ''' <summary>When an entity this one refers to is saved, its key is copied again.</summary>
        Protected Sub OnEntityAfterSave(ByVal sender As Object, ByVal e As EventArgs)
            SyncForeignKeyFields()
        End Sub

        ''' <summary>Copies into this entity's foreign key fields the keys of every entity it refers to.</summary>
        Friend Sub SyncForeignKeyFields()
            For Each related As IEntity2 In GetDependentRelatedEntities()
                For Each relation As IEntityRelation In GetAllRelations()
                    SyncForeignKeyFields(related, relation)
                Next
            Next
        End Sub

        Private Sub SyncForeignKeyFields(ByVal related As IEntity2, ByVal relation As IEntityRelation)
            For i As Integer = 0 To relation.AmountFields - 1
                Dim pkField As IEntityFieldCore = relation.GetPKEntityFieldCore(i)
                Dim fkField As IEntityFieldCore = relation.GetFKEntityFieldCore(i)
                If pkField.ContainingObjectName = related.LLBLGenProEntityName AndAlso fkField.ContainingObjectName = _name Then
                    SetFieldValue(fkField.FieldIndex, related.Fields(pkField.FieldIndex).CurrentValue, False)
                End If
            Next
        End Sub
#End Region

#Region "Member collections"
        Protected Overridable Sub AddToMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
        End Sub

        Protected Overridable Sub GetFromMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
        End Sub

        Protected Overridable Function HasPopulatedMemberEntityCollections() As Boolean
            Return False
        End Function

        Protected Overridable Sub CreateMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2), ByVal requiredQueue As Queue(Of Boolean))
        End Sub
#End Region

#Region "Hooks and type data"
        Protected MustOverride Function CreateEntityFactory() As IEntityFactory2
        Protected MustOverride Function CreateTypeDefaultValueProvider() As ITypeDefaultValue
        Protected MustOverride Sub AddInternalsToContext()
        Public MustOverride ReadOnly Property CustomPropertiesOfType As Dictionary(Of String, String)
        Public MustOverride ReadOnly Property FieldsCustomPropertiesOfType As Dictionary(Of String, Dictionary(Of String, String))
        Protected MustOverride ReadOnly Property LLBLGenProIsInHierarchyOfType As InheritanceHierarchyType
        Protected MustOverride ReadOnly Property LLBLGenProIsSubType As Boolean
        Public MustOverride ReadOnly Property LLBLGenProEntityTypeValue As Integer

        Friend Function GetEntityFactory() As IEntityFactory2
            Return CreateEntityFactory()
        End Function

        Protected Overridable Sub PerformDependencyInjection()
        End Sub

        Protected Overridable Sub OnInitClassMembersComplete()
        End Sub

        Protected Overridable Sub OnInitializing()
        End Sub

        Protected Overridable Sub OnInitialized()
        End Sub
#End Region

#Region "Serialization"
        ''' <summary>
        ''' Writes only the name, the fields and three flags; related entities, member collections
        ''' and the Validator are not serialized. LLBLGen Pro serializes the related graph along
        ''' with the entity.
        ''' </summary>
        Public Overridable Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
            info.AddValue("_name", _name)
            info.AddValue("Fields", Fields, GetType(IEntityFields2))
            info.AddValue("IsNew", IsNew)
            info.AddValue("IsDirty", IsDirty)
            info.AddValue("_markedForDeletion", _markedForDeletion)
        End Sub

        ''' <summary>Ends deserialization once the subclass has read its own members.</summary>
        Protected Sub FixupDeserialization(ByVal fieldInfoProvider As IFieldInfoProvider)
            ' fieldInfoProvider is not used in this stub. In LLBLGen Pro the provider is used to
            ' restore the fields' info after deserialization.
            _isDeserializing = False
        End Sub

        Private Sub OnDeserialization(ByVal sender As Object) Implements IDeserializationCallback.OnDeserialization
            _isDeserializing = False
        End Sub
#End Region

    End Class

    ''' <summary>Describes an entity's properties as EntityPropertyDescriptor.</summary>
    Friend Class EntityTypeDescriptionProvider
        Inherits TypeDescriptionProvider

        Public Sub New()
            MyBase.New(TypeDescriptor.GetProvider(GetType(Object)))
        End Sub

        Public Overrides Function GetTypeDescriptor(ByVal objectType As Type, ByVal instance As Object) As ICustomTypeDescriptor
            Return New EntityTypeDescriptor(MyBase.GetTypeDescriptor(objectType, instance), objectType)
        End Function
    End Class

    Friend Class EntityTypeDescriptor
        Inherits CustomTypeDescriptor

        ''' <summary>The properties of each entity type: data binding asks for them on every move.</summary>
        Private Shared ReadOnly PropertiesOfType As New Concurrent.ConcurrentDictionary(Of Type, PropertyDescriptorCollection)
        Private ReadOnly _objectType As Type

        Public Sub New(ByVal parent As ICustomTypeDescriptor, ByVal objectType As Type)
            MyBase.New(parent)
            _objectType = objectType
        End Sub

        Public Overrides Function GetProperties() As PropertyDescriptorCollection
            Return PropertiesOfType.GetOrAdd(_objectType, Function(type) Wrap(MyBase.GetProperties()))
        End Function

        Public Overrides Function GetProperties(ByVal attributes As Attribute()) As PropertyDescriptorCollection
            Return Wrap(MyBase.GetProperties(attributes))
        End Function

        Private Shared Function Wrap(ByVal properties As PropertyDescriptorCollection) As PropertyDescriptorCollection
            Return New PropertyDescriptorCollection(properties.Cast(Of PropertyDescriptor)().Select(Function(p) New EntityPropertyDescriptor(p)).ToArray(), True)
        End Function
    End Class

    ''' <summary>
    ''' An entity property as data binding sees it: when the entity field of the same name is NULL
    ''' it reads as Nothing, and Nothing or DBNull sets that field to NULL, which the property's
    ''' own type could not hold.
    ''' </summary>
    Friend Class EntityPropertyDescriptor
        Inherits PropertyDescriptor

        Private ReadOnly _inner As PropertyDescriptor

        Public Sub New(ByVal inner As PropertyDescriptor)
            MyBase.New(inner)
            _inner = inner
        End Sub

        Private Function FieldIndex(ByVal component As Object) As Integer
            Dim entity As EntityBase2 = TryCast(component, EntityBase2)
            If entity Is Nothing OrElse entity.Fields Is Nothing Then Return -1
            For i As Integer = 0 To entity.Fields.Count - 1
                If entity.Fields(i).Name = Name Then Return i
            Next
            Return -1
        End Function

        Public Overrides Function GetValue(ByVal component As Object) As Object
            Dim index As Integer = FieldIndex(component)
            If index >= 0 AndAlso EntityBase2.IsNullValue(CType(component, EntityBase2).Fields(index).CurrentValue) Then Return Nothing
            Return _inner.GetValue(component)
        End Function

        Public Overrides Sub SetValue(ByVal component As Object, ByVal value As Object)
            Dim index As Integer = FieldIndex(component)
            If index >= 0 AndAlso EntityBase2.IsNullValue(value) Then
                CType(component, EntityBase2).SetFieldValue(index, Nothing, True)
            Else
                _inner.SetValue(component, value)
            End If
        End Sub

        Public Overrides ReadOnly Property ComponentType As Type
            Get
                Return _inner.ComponentType
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return _inner.IsReadOnly
            End Get
        End Property

        Public Overrides ReadOnly Property PropertyType As Type
            Get
                Return _inner.PropertyType
            End Get
        End Property

        Public Overrides Function CanResetValue(ByVal component As Object) As Boolean
            Return False
        End Function

        Public Overrides Sub ResetValue(ByVal component As Object)
        End Sub

        Public Overrides Function ShouldSerializeValue(ByVal component As Object) As Boolean
            Return False
        End Function
    End Class

End Namespace
