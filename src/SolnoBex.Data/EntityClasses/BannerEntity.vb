Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.HelperClasses

Namespace EntityClasses
	''' <summary>Entity class which represents the entity 'Banner'.<br/><br/></summary>
	<Serializable()> _
	Public Class BannerEntity
		Inherits CommonEntityBase
	
    
#Region "Class Member Declarations"
		''' <summary>
		''' This holds the related SoftwareEntity. Its AfterSave subscription is added and removed
		''' by hand. It is written to and read from the serialized data under the name "_software".
		''' </summary>
		Private WithEvents _software As SoftwareEntity
		Private Shared _customProperties As Dictionary(Of String, String)
		Private Shared _fieldsCustomProperties As Dictionary(Of String, Dictionary(Of String, String))
#End Region

		''' <summary>
		''' Static CTor for setting up custom property hashtables.
		''' </summary>
		Shared Sub New()
			' Runs before first use, so both custom property dictionaries always exist before any
			' instance is created.
			SetupCustomPropertyHashtables()
		End Sub

		''' <summary>CTor</summary>
		Public Sub New()
			MyBase.New("BannerEntity")
			Me.InitClassEmpty(Nothing, Me.CreateFields())
		End Sub
		
		''' <summary>CTor</summary>
		''' <remarks>For framework usage.</remarks>
		Public Sub New(ByVal fields As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2)
			MyBase.New("BannerEntity")
			SetName("BannerEntity")
			' A supplied fields object that is not in the New state keeps its Bannerid, because
			' InitClassEmpty only generates an ID for new fields.
			Me.InitClassEmpty(Nothing, fields)
		End Sub

		''' <summary>CTor</summary>
		Public Sub New(ByVal validator As SD.LLBLGen.Pro.ORMSupportClasses.IValidator)
			MyBase.New("BannerEntity")
			Me.InitClassEmpty(validator, Me.CreateFields())
		End Sub
		
		''' <summary>CTor</summary>
		Public Sub New(ByVal bannerid As System.String)
			MyBase.New("BannerEntity")
			Me.InitClassEmpty(Nothing, Me.CreateFields())
			' This replaces the GUID that InitClassEmpty has just generated for the new entity.
			Me.Bannerid = bannerid
		End Sub
		
		''' <summary>CTor</summary>
		Public Sub New(ByVal bannerid As System.String, ByVal validator As SD.LLBLGen.Pro.ORMSupportClasses.IValidator)
			MyBase.New("BannerEntity")
			Me.InitClassEmpty(validator, Me.CreateFields())
			Me.Bannerid = bannerid
		End Sub
		
		''' <summary>Protected CTor for deserialization</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			MyBase.New(info, context)
			If SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization <> SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast Then
				' SerializationInfo.GetValue throws when "_software" is missing. The Optimization
				' setting must therefore be the same as it was when the object was serialized.
				_software = CType(info.GetValue("_software", GetType(SoftwareEntity)), SoftwareEntity)
				If Not (_software Is Nothing) Then
					' The AfterSave subscription is not part of the serialized data. It has to be
					' added again here, or OnEntityAfterSave would not run when the restored
					' Software entity is saved.
					AddHandler _software.AfterSave, AddressOf OnEntityAfterSave
				End If
				Me.FixupDeserialization(FieldInfoProviderSingleton.GetInstance())
			End If
		End Sub
		
		''' <summary>Performs the desync setup for the related entity whose FK field at fieldIndex has changed.</summary>
		Protected Overrides Sub PerformDesyncSetupFKFieldChange(ByVal fieldIndex As Integer)
			Dim fieldIndexEnum As BannerFieldIndex = CType(fieldIndex, BannerFieldIndex)
			Select Case fieldIndexEnum
				Case BannerFieldIndex.Softwareid
					' A direct change to Softwareid detaches the current Software object, since it
					' no longer matches. The FK fields are not reset here, so the value just
					' assigned is kept.
					DesetupSyncSoftware(True, False)
				Case Else
					MyBase.PerformDesyncSetupFKFieldChange(fieldIndex)
			End Select
		End Sub
		
		''' <summary>Sets the related entity property to the passed in entity.</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub SetRelatedEntityProperty(ByVal propertyName As String, ByVal entity As SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)
			Select Case propertyName
				Case "Software"
					' CType throws InvalidCastException for any entity that is not a
					' SoftwareEntity. Nothing is passed on to the Software setter.
					Software = CType(entity, SoftwareEntity)
				Case Else
			End Select
		End Sub
		
		''' <summary>Checks one-way relationship data integrity, if there are 1:1 one-way relationship which are NOT allowing a NULL FK, and are empty.</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Protected Overrides Function CheckOneWayRelations(ByVal propertyName As String) As Boolean
			Dim problemsBefore As Integer = 0
			Select Case propertyName
				Case Nothing
					' check constraint inside base class.
					Return (problemsBefore > 0) Or MyBase.CheckOneWayRelations(Nothing)
				Case Else
					Return MyBase.CheckOneWayRelations(propertyName)
			End Select
		End Function

		''' <summary>Sets the related entity property to the passed in entity. For the adapter, the propertyName is indicating the opposite field name (so the user made e.g. customer.Orders.Add(order)), for selfservicing the propertyName is indicating the actual field name (so the user made e.g. customer.Orders.Add(order)).</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub SetRelatedEntity(ByVal relatedEntity As SD.LLBLGen.Pro.ORMSupportClasses.IEntity2, ByVal fieldName As String)
			Select Case fieldName
				Case "Software"
					' The link is set up first and the event is raised second, so listeners
					' already see _software assigned.
					SetupSyncSoftware(relatedEntity)
					Me.OnRelatedEntitySet(relatedEntity, fieldName)
				Case Else
			End Select
		End Sub

		''' <summary>Unsets the related entity property to the passed in entity.</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String, ByVal signalRelatedEntityManyToOne As Boolean)
			Select Case fieldName
				Case "Software"
					' This removes the relation from the Software side. It is the opposite of the
					' FK-change path: the related entity is not signalled back, and the FK fields
					' are reset.
					DesetupSyncSoftware(False, True)
					Me.OnRelatedEntityUnset(relatedEntity, fieldName)
				Case Else
			End Select
		End Sub
		
		''' <summary>Gets a List of all related entities which depend on this entity.</summary>
		''' <returns>List with IEntity2 instances</returns>
		Public Overrides Function GetDependingRelatedEntities() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)
			Dim toReturn As New List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)()
			' none
			return toReturn
		End Function
		
		''' <summary>Gets a List of all related entities this entity depends on.</summary>
		''' <returns>List with IEntity2 instances</returns>
		Public Overrides Function GetDependentRelatedEntities() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)
			Dim toReturn As New List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)()
			' Banner refers to Software through Softwareid, so a Software that is set is reported
			' as something this entity depends on. The list is empty when Software is not set.
			If Not (Me._software Is Nothing) Then
				toReturn.Add(Me._software)
			End If
			return toReturn
		End Function
		
		''' <summary>Gets a List of all member variables in this Entity which are true collections, e.g. Orders, OrderDetails collections.</summary>
		''' <returns>List with IEntityCollection2 objects</returns>
		Public Overrides Function GetMemberEntityCollections() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2)
			Dim toReturn As New List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2)()
			' none available
			return toReturn
		End Function

		''' <summary>ISerializable member. Does custom serialization so event handlers do not get serialized. Serializes members of this entity class and uses the base class' implementation to serialize the rest.</summary>
		Public Overrides Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			If SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization <> SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast Then
				Dim toReturn As IEntity2 = Nothing
				Dim collectionToReturn As IEntityCollection2 = Nothing
				toReturn = Nothing
				' A banner marked for deletion writes Nothing instead of its Software.
				If Not Me.MarkedForDeletion Then
					toReturn = Me._software
				End If
				' The key is always written, even as Nothing, so the deserialization constructor
				' can always read it.
				info.AddValue("_software", toReturn)

			End If
			MyBase.GetObjectData(info, context)
		End Sub

		''' <summary>Tests if the original value, which was read from the persistent storage is NULL</summary>
		''' <param name="fieldIndex">The field to test</param>
		''' <returns>true if the original value is NULL, false otherwise.</returns>
		Public Function TestOriginalFieldValueForNull(ByVal fieldIndex As BannerFieldIndex) As Boolean
			Return ((DirectCast(Me.Fields(CInt(fieldIndex)), SD.LLBLGen.Pro.ORMSupportClasses.IEntityFieldCore)).IsNull)
		End Function
		
		''' <summary>Tests if the current value, which is present in the entity, is NULL</summary>
		''' <param name="fieldIndex">The field to test</param>
		''' <returns>true if the current value is NULL, false otherwise.</returns>
		Public Function TestCurrentFieldValueForNull(ByVal fieldIndex As BannerFieldIndex) As Boolean
			Return Me.CheckIfCurrentFieldValueIsNull(CInt(fieldIndex))
		End Function

		''' <summary>Gets a List of all EntityRelation objects that this entity has with other entities.</summary>
		''' <returns>List with IEntityRelation objects</returns>
		Public Overrides Function GetAllRelations() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation)
			return (new SolnoBex.Data.RelationClasses.BannerRelations()).GetAllRelations()
		End Function

		''' <summary>Returns a new predicate bucket with the filter to fetch the related Software entity.</summary>
		Public Overridable Function GetRelationInfoSoftware() As SD.LLBLGen.Pro.ORMSupportClasses.IRelationPredicateBucket
			Dim toReturn As SD.LLBLGen.Pro.ORMSupportClasses.IRelationPredicateBucket = New SD.LLBLGen.Pro.ORMSupportClasses.RelationPredicateBucket()
            ' The filter compares against the current Softwareid value of this banner.
            toReturn.PredicateExpression.Add(New SD.LLBLGen.Pro.ORMSupportClasses.FieldCompareValuePredicate(SolnoBex.Data.HelperClasses.SoftwareFields.Softwareid, Nothing, SD.LLBLGen.Pro.ORMSupportClasses.ComparisonOperator.Equal, Softwareid))
			return toReturn
		End Function


		''' <summary>
		''' The field set is built by entity type. Its order must match BannerFieldIndex, which is
		''' used as the position in Fields.
		''' </summary>
		Protected Overridable Function CreateFields() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2
			return SolnoBex.Data.FactoryClasses.EntityFieldsFactory.CreateEntityFieldsObject(SolnoBex.Data.EntityType.BannerEntity)
		End Function


		''' <summary>Creates the entity factory which can produce factories which can instantiate this entity object.</summary>
		Protected Overrides Function CreateEntityFactory() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2
			return SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(GetType(SolnoBex.Data.FactoryClasses.BannerEntityFactory))
		End Function
		
		''' <summary>Adds the member collections to the collection queue (m_collectionsQueue) used in saving an entity graph</summary>
		Protected Overrides Sub AddToMemberEntityCollectionsQueue(ByVal collectionsQueue As System.Collections.Generic.Queue(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2))
			MyBase.AddToMemberEntityCollectionsQueue(collectionsQueue)
		End Sub
		
		''' <summary>Gets the member collections from the collection queue (m_collectionsQueue) used in fetching an entity graph</summary>
		Protected Overrides Sub GetFromMemberEntityCollectionsQueue(ByVal collectionsQueue As System.Collections.Generic.Queue(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2))
			MyBase.GetFromMemberEntityCollectionsQueue(collectionsQueue)
		End Sub

		''' <summary>Determines whether there are populated member entity collections, whose entities depend on this entity</summary>
		''' <returns>False if there aren't any populated member entity collections with depending related entities, true otherwise</returns>
		Protected Overrides Function HasPopulatedMemberEntityCollections() As Boolean
			Return MyBase.HasPopulatedMemberEntityCollections()
		End Function
		
		''' <summary>Creates a collections for the member collections of this entity type. Used by the collection queue (saving graphs), and the get member collections (for fetching)</summary>
		Protected Overrides Sub CreateMemberEntityCollectionsQueue(ByVal collectionsQueue As System.Collections.Generic.Queue(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2), ByVal requiredQueue As System.Collections.Generic.Queue(Of Boolean))
			MyBase.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue)
			Dim toAdd As IEntityCollection2 = Nothing
			' No member entity collection to be created, it's either empty (no other entity uses this entity directly) or no 1:n related entities are defined.
		End Sub

		''' <summary>Creates a new instance of an object which is used to produce default values for the entity's fields.</summary>
		Protected Overrides Function CreateTypeDefaultValueProvider() As SD.LLBLGen.Pro.ORMSupportClasses.ITypeDefaultValue
			Return New SolnoBex.Data.HelperClasses.TypeDefaultValue()
		End Function

#Region "Custom Property Hashtable Setup"
		''' <summary>Initializes the hashtables for the entity type and entity field custom properties.</summary>
		Private Shared Sub SetupCustomPropertyHashtables()
			' Each mapped field gets its own empty dictionary, keyed by the property name.
			' Dictionary.Add throws on a duplicate key, so each field name may appear only once
			' here.
			_customProperties = New Dictionary(Of String, String)()
			_fieldsCustomProperties = New Dictionary(Of String, Dictionary(Of String, String))()
			Dim fieldHashtable As Dictionary(Of String, String) = Nothing
			' Entity Field Custom Properties for field Bannerimage
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Bannerimage", fieldHashtable)
			' Entity Field Custom Properties for field Bannerurl
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Bannerurl", fieldHashtable)
			' Entity Field Custom Properties for field Bannerid
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Bannerid", fieldHashtable)
			' Entity Field Custom Properties for field Softwareid
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Softwareid", fieldHashtable)
		End Sub
#End Region

#Region "RelatedData property"
		''' <summary>Returns all related data fields for those related entities which have been fetched inside the internal data field.</summary>
		''' <returns>A dictionary which contains all related field data, or an empty dictionary in case no related field data has been set.</returns>
		Public Overrides Function GetRelatedData() As System.Collections.Generic.Dictionary(Of String, Object)
			Dim toReturn As Dictionary(Of String, Object) = New Dictionary(Of String, Object)()
			' The "Software" key is always present, with Nothing as its value when no Software is
			' set.
			toReturn.Add("Software", _software)
			return toReturn
		End Function
#End Region

		''' <summary>Adds any IEntity2 instance found inside this Entity to the ActiveContext of this Entity, if signalled to do so.</summary>
		Protected Overrides Sub AddInternalsToContext()
			If Not _software Is Nothing Then
				' The related entity joins the same context as this banner.
				_software.ActiveContext = Me.ActiveContext
			End If
		End Sub

		''' <summary>Initializes the class members</summary>
		Protected Overridable Sub InitClassMembers()
			' Cleared before dependency injection and the completion hook run, so neither one sees
			' a Software from an earlier state.
			_software = Nothing
			PerformDependencyInjection()

			OnInitClassMembersComplete()
		End Sub

#Region "Desync helper methods"
		''' <summary>Removes the sync logic for member _software</summary>
		Private Sub DesetupSyncSoftware(ByVal signalRelatedEntity As Boolean, ByVal resetFKFields As Boolean)
			' The old entity is captured first. That keeps the handler removal below aimed at the
			' entity that was actually linked, even though _software is cleared afterwards.
			Dim oldEntity As SoftwareEntity = Me._software
			
			' The Softwareid index is the FK field that this call may reset, depending on
			' resetFKFields.
			Me.PerformDesetupSyncRelatedEntity( _software, New System.ComponentModel.PropertyChangedEventHandler(AddressOf OnSoftwarePropertyChanged), "Software", Relations.SoftwareEntityUsingSoftwareid, True, signalRelatedEntity, "Banner", resetFKFields, New Integer() { CInt(BannerFieldIndex.Softwareid) } )
			If (oldEntity IsNot Nothing) Then
				RemoveHandler oldEntity.AfterSave, AddressOf OnEntityAfterSave
			End If
			Me._software = Nothing
		End Sub
		
		''' <summary>setups the sync logic for member _software</summary>
		''' <param name="relatedEntity">Instance to set as the related entity of type entityType</param>
		Private Sub SetupSyncSoftware(ByVal relatedEntity As SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)
			' Setting the Software that is already linked keeps the link as it is.
			If _software Is relatedEntity Then Exit Sub
			' The previous link, including its AfterSave subscription, is removed first. Switching
			' from one Software to another then never leaves handlers on both.
			DesetupSyncSoftware(True, True)
			' CType throws InvalidCastException when relatedEntity is not a SoftwareEntity.
			_software = CType(relatedEntity, SoftwareEntity)
			Me.PerformSetupSyncRelatedEntity( _software, New System.ComponentModel.PropertyChangedEventHandler(AddressOf OnSoftwarePropertyChanged), "Software", Relations.SoftwareEntityUsingSoftwareid, True, new String(){ } )
		End Sub
		
		''' <summary>Handles property change events of properties in the related entity set in _software</summary>
		Private Sub OnSoftwarePropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs)
			' No property of Software is mirrored into this banner, so every change is ignored.
			Select Case e.PropertyName
				Case Else
			End Select
		End Sub
#End Region
		
		''' <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		''' <param name="validator">The validator object for this BannerEntity</param>
		''' <param name="fields">Fields of this entity</param>
		Protected Overridable Sub InitClassEmpty(ByVal validator As SD.LLBLGen.Pro.ORMSupportClasses.IValidator, ByVal fields As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2)
			Me.OnInitializing()
			Me.Fields = fields
            Me.IsNew = True
            Me.Validator = validator
			Me.InitClassMembers()
			' Only fields in the New state get a generated ID. A GUID in its default string form
			' has 32 hex digits plus 4 hyphens, which makes 36 characters.
			If Me.Fields.State = SD.LLBLGen.Pro.ORMSupportClasses.EntityState.New Then
				Me.Bannerid = System.Guid.NewGuid().ToString()
			End If
			
			Me.OnInitialized()
		End Sub

#Region "Class Property Declarations"
		''' <summary>Returns a new relations object which holds the relations of this entity with other entities.</summary>
        Public Shared ReadOnly Property Relations() As BannerRelations
			Get
				return new BannerRelations()
			End Get
		End Property

		''' <summary>Static getter which will return custom properties of the entity BannerEntity</summary>
        Public Shared ReadOnly Property CustomProperties() As Dictionary(Of String, String)
			Get
				Return _customProperties
			End Get
		End Property

		''' <summary>Returns the prefetch path to prefetch related entities related to this entity for which this entity is the referencing entity.</summary>
		Public Shared ReadOnly Property PrefetchPathSoftware() As SD.LLBLGen.Pro.ORMSupportClasses.IPrefetchPathElement2
			Get
				' This returns a new many-to-one path element, filled into the "Software" member,
				' on every access.
				return New SD.LLBLGen.Pro.ORMSupportClasses.PrefetchPathElement2(New SolnoBex.Data.HelperClasses.EntityCollection(SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(GetType(SolnoBex.Data.FactoryClasses.SoftwareEntityFactory))), Relations.SoftwareEntityUsingSoftwareid, 1, 2, 0, Nothing, Nothing, Nothing, Nothing, "Software", SD.LLBLGen.Pro.ORMSupportClasses.RelationType.ManyToOne)
			End Get
		End Property

		''' <summary>Will return custom properties of type BannerEntity. Will be used by generic entity class instances to retrieve these custom properties.</summary>
		<Browsable(False), XmlIgnore()> _
		Public Overrides ReadOnly Property CustomPropertiesOfType() As Dictionary(Of String, String)
			Get
				Return BannerEntity.CustomProperties
			End Get
		End Property

		''' <summary>Static getter which will return custom properties of all entity fields</summary>
		Public Shared ReadOnly Property FieldsCustomProperties() As Dictionary(Of String, Dictionary(Of String, String))
			Get
				Return _fieldsCustomProperties
			End Get
		End Property

		''' <summary>Will return custom properties of the entity fields of the proper type. Will be used by generic entity class instances to retrieve these custom properties</summary>
		<Browsable(False), XmlIgnore()> _
		Public Overrides ReadOnly Property FieldsCustomPropertiesOfType() As Dictionary(Of String, Dictionary(Of String, String))
			Get
				Return BannerEntity.FieldsCustomProperties
			End Get
		End Property

		''' <summary>The Bannerimage property of the Entity Banner<br/><br/></summary>
		''' <remarks>Mapped on field: "Banner.Bannerimage".<br/>Table field type characteristics (type, precision, scale, length): Blob, 0, 0, 8.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		Public Overridable Property Bannerimage() As System.Byte()
			Get
				Return CType(GetValue(BannerFieldIndex.Bannerimage, True), System.Byte())
			End Get
			Set
				SetValue(BannerFieldIndex.Bannerimage, value)
			End Set
		End Property

		''' <summary>The Bannerurl property of the Entity Banner<br/><br/></summary>
		''' <remarks>Mapped on field: "Banner.Bannerurl".<br/>Table field type characteristics (type, precision, scale, length): VarChar, 0, 0, 50.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		Public Overridable Property Bannerurl() As System.String
			Get
				Return CType(GetValue(BannerFieldIndex.Bannerurl, True), System.String)
			End Get
			Set
				SetValue(BannerFieldIndex.Bannerurl, value)
			End Set
		End Property

		''' <summary>The Bannerid property of the Entity Banner<br/><br/></summary>
		''' <remarks>Mapped on field: "Banner.Bannerid".<br/>Table field type characteristics (type, precision, scale, length): VarChar, 0, 0, 50.<br/>Table field behavior characteristics (is nullable, is PK, is identity): false, true, false</remarks>
		Public Overridable Property Bannerid() As System.String
			Get
				Return CType(GetValue(BannerFieldIndex.Bannerid, True), System.String)
			End Get
			Set
				SetValue(BannerFieldIndex.Bannerid, value)
			End Set
		End Property

		''' <summary>The Softwareid property of the Entity Banner<br/><br/></summary>
		''' <remarks>Mapped on field: "Banner.Softwareid".<br/>Table field type characteristics (type, precision, scale, length): VarChar, 0, 0, 50.<br/>Table field behavior characteristics (is nullable, is PK, is identity): false, false, false</remarks>
		Public Overridable Property Softwareid() As System.String
			Get
				Return CType(GetValue(BannerFieldIndex.Softwareid, True), System.String)
			End Get
			Set
				SetValue(BannerFieldIndex.Softwareid, value)
			End Set
		End Property

		''' <summary>Gets / sets related entity of type 'SoftwareEntity' which has to be set using a fetch action earlier. If no related entity is set for this property, Nothing / null is returned.<br/><br/></summary>
        <Browsable(False)> _
		Public Overridable Property Software() As SoftwareEntity 
			Get
				Return Me._software
			End Get
			Set
				' While deserializing, the link is set up directly. Nothing is called on the
				' Software side.
				If Me.IsDeserializing Then
					SetupSyncSoftware(value)
				Else
					' Setting Nothing when no Software is linked does nothing.
					If (value Is Nothing) Then
						If (Not Me._software Is Nothing) Then
							' The change goes through the Software entity under the member name
							' "Banner". This setter itself never assigns _software outside
							' deserialization.
							Me._software.UnsetRelatedEntity(Me, "Banner")
						End If
					Else								
						value.SetRelatedEntity(Me, "Banner")
					End If
				End If
			End Set
		End Property


		''' <summary> Gets the InheritanceHierarchyType value for this instance. For more information: <seealso cref="SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType"/></summary>
		<XmlIgnore()> _
		<Browsable(False)> _
		Protected Overrides ReadOnly Property LLBLGenProIsInHierarchyOfType() As InheritanceHierarchyType
			Get
				Return InheritanceHierarchyType.None
			End Get
		End Property

		''' <summary> Gets virtual property which returns true if this instance is a subtype, otherwise false.</summary>
		<XmlIgnore()> _
		<Browsable(False)> _
		Protected Overrides ReadOnly Property LLBLGenProIsSubType() As Boolean
			Get
				Return False
			End Get
		End Property
		
		''' <summary> Gets the entity type value of this entity.</summary>
		<Browsable(False), XmlIgnore()> _
		Public Overrides ReadOnly Property LLBLGenProEntityTypeValue() As Int32
			Get
				Return CInt(SolnoBex.Data.EntityType.BannerEntity)
			End Get
		End Property
#End Region

		''' <summary>Names of the related members of this entity.</summary>
		Public NotInheritable Class MemberNames
			''' <summary>
			''' This value must stay equal to the "Software" names used in SetRelatedEntity,
			''' UnsetRelatedEntity, SetRelatedEntityProperty and GetRelatedData.
			''' </summary>
			Public Shared ReadOnly Software As String = "Software"

			Private Sub New()
			End Sub
		End Class

	End Class
	
End Namespace
