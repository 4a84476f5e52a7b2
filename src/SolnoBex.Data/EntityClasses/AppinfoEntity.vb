Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.HelperClasses

Namespace EntityClasses
	''' <summary>Entity class which represents the entity 'Appinfo'.<br/><br/></summary>
	<Serializable()> _
	Public Class AppinfoEntity
		Inherits CommonEntityBase
	
    
#Region "Class Member Declarations"
		''' <summary>
		''' Filled once by the shared constructor. Every instance hands out these same dictionary
		''' objects through CustomPropertiesOfType and FieldsCustomPropertiesOfType, so a change
		''' made through one instance is seen by all of them.
		''' </summary>
		Private Shared _customProperties As Dictionary(Of String, String)
		Private Shared _fieldsCustomProperties As Dictionary(Of String, Dictionary(Of String, String))
#End Region

		''' <summary>
		''' Static CTor for setting up custom property hashtables.
		''' </summary>
		Shared Sub New()
			' The shared constructor runs before any instance is created or any shared member is
			' read. That is why CustomProperties and FieldsCustomProperties never return Nothing.
			SetupCustomPropertyHashtables()
		End Sub

		''' <summary>CTor</summary>
		Public Sub New()
			MyBase.New("AppinfoEntity")
			' InitClassEmpty sets IsNew to True, so this instance is treated as a record that has
			' not been saved yet.
			Me.InitClassEmpty(Nothing, Me.CreateFields())
		End Sub
		
		''' <summary>CTor</summary>
		''' <remarks>For framework usage.</remarks>
		Public Sub New(ByVal fields As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2)
			MyBase.New("AppinfoEntity")
			' This framework constructor uses the fields object it is given instead of creating
			' one. It still goes through InitClassEmpty, so IsNew is set to True here as well.
			SetName("AppinfoEntity")
			Me.InitClassEmpty(Nothing, fields)
		End Sub

		''' <summary>CTor</summary>
		Public Sub New(ByVal validator As SD.LLBLGen.Pro.ORMSupportClasses.IValidator)
			MyBase.New("AppinfoEntity")
			Me.InitClassEmpty(validator, Me.CreateFields())
		End Sub
		
		''' <summary>CTor</summary>
		Public Sub New(ByVal apppropertyname As System.String)
			MyBase.New("AppinfoEntity")
			Me.InitClassEmpty(Nothing, Me.CreateFields())
			' The key has to be assigned after InitClassEmpty, because Fields is only assigned
			' there. A value set any earlier would have no field object to go into.
			Me.Apppropertyname = apppropertyname
		End Sub
		
		''' <summary>CTor</summary>
		Public Sub New(ByVal apppropertyname As System.String, ByVal validator As SD.LLBLGen.Pro.ORMSupportClasses.IValidator)
			MyBase.New("AppinfoEntity")
			Me.InitClassEmpty(validator, Me.CreateFields())
			Me.Apppropertyname = apppropertyname
		End Sub
		
		''' <summary>Protected CTor for deserialization</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			MyBase.New(info, context)
			' This check must give the same result as the one in GetObjectData. Otherwise the data
			' written and the data read do not match. When the setting is Fast, the fixup step is
			' skipped.
			If SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization <> SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast Then
				Me.FixupDeserialization(FieldInfoProviderSingleton.GetInstance())
			End If
		End Sub
		
		''' <summary>Performs the desync setup for the related entity whose FK field at fieldIndex has changed.</summary>
		Protected Overrides Sub PerformDesyncSetupFKFieldChange(ByVal fieldIndex As Integer)
			Dim fieldIndexEnum As AppinfoFieldIndex = CType(fieldIndex, AppinfoFieldIndex)
			MyBase.PerformDesyncSetupFKFieldChange(fieldIndex)
		End Sub
		
		''' <summary>Sets the related entity property to the passed in entity.</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub SetRelatedEntityProperty(ByVal propertyName As String, ByVal entity As SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)
			' Appinfo has no related entities, so every property name falls through and nothing is
			' set.
			Select Case propertyName
				Case Else
			End Select
		End Sub
		
		''' <summary>Checks one-way relationship data integrity, if there are 1:1 one-way relationship which are NOT allowing a NULL FK, and are empty.</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Protected Overrides Function CheckOneWayRelations(ByVal propertyName As String) As Boolean
			Dim problemsBefore As Integer = 0
			' A propertyName of Nothing means "check every relation". Both branches defer to the
			' base class because this entity defines no one-way relations of its own.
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
				Case Else
			End Select
		End Sub

		''' <summary>Unsets the related entity property to the passed in entity.</summary>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String, ByVal signalRelatedEntityManyToOne As Boolean)
			Select Case fieldName
				Case Else
			End Select
		End Sub
		
		''' <summary>Gets a List of all related entities which depend on this entity.</summary>
		''' <returns>List with IEntity2 instances</returns>
		Public Overrides Function GetDependingRelatedEntities() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)
			' This is empty because Appinfo takes part in no relations.
			Dim toReturn As New List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)()
			return toReturn
		End Function
		
		''' <summary>Gets a List of all related entities this entity depends on.</summary>
		''' <returns>List with IEntity2 instances</returns>
		Public Overrides Function GetDependentRelatedEntities() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)
			Dim toReturn As New List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntity2)()
			return toReturn
		End Function
		
		''' <summary>Gets a List of all member variables in this Entity which are true collections, e.g. Orders, OrderDetails collections.</summary>
		''' <returns>List with IEntityCollection2 objects</returns>
		Public Overrides Function GetMemberEntityCollections() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2)
			Dim toReturn As New List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2)()
			return toReturn
		End Function

		''' <summary>ISerializable member. Does custom serialization so event handlers do not get serialized. Serializes members of this entity class and uses the base class' implementation to serialize the rest.</summary>
		Public Overrides Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			If SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization <> SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast Then
				Dim toReturn As IEntity2 = Nothing
				Dim collectionToReturn As IEntityCollection2 = Nothing
			End If
			' Only the base class writes state for this entity. No member of this class is added
			' to info.
			MyBase.GetObjectData(info, context)
		End Sub

		''' <summary>Tests if the original value, which was read from the persistent storage is NULL</summary>
		''' <param name="fieldIndex">The field to test</param>
		''' <returns>true if the original value is NULL, false otherwise.</returns>
		Public Function TestOriginalFieldValueForNull(ByVal fieldIndex As AppinfoFieldIndex) As Boolean
			' The enum value is used directly as the position in Fields. AppinfoFieldIndex must
			' therefore keep the same order as the fields built by CreateFields.
			Return ((DirectCast(Me.Fields(CInt(fieldIndex)), SD.LLBLGen.Pro.ORMSupportClasses.IEntityFieldCore)).IsNull)
		End Function
		
		''' <summary>Tests if the current value, which is present in the entity, is NULL</summary>
		''' <param name="fieldIndex">The field to test</param>
		''' <returns>true if the current value is NULL, false otherwise.</returns>
		Public Function TestCurrentFieldValueForNull(ByVal fieldIndex As AppinfoFieldIndex) As Boolean
			Return Me.CheckIfCurrentFieldValueIsNull(CInt(fieldIndex))
		End Function

		''' <summary>Gets a List of all EntityRelation objects that this entity has with other entities.</summary>
		''' <returns>List with IEntityRelation objects</returns>
		Public Overrides Function GetAllRelations() As List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation)
			' A new relations object is built on every call.
			return (new SolnoBex.Data.RelationClasses.AppinfoRelations()).GetAllRelations()
		End Function

		''' <summary>Creates the fields object for this entity.</summary>
		Protected Overridable Function CreateFields() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2
			' The field set is built by entity type. Its order is the order that AppinfoFieldIndex
			' and the property getters rely on.
			return SolnoBex.Data.FactoryClasses.EntityFieldsFactory.CreateEntityFieldsObject(SolnoBex.Data.EntityType.AppinfoEntity)
		End Function

		''' <summary>Creates the entity factory which can produce factories which can instantiate this entity object.</summary>
		Protected Overrides Function CreateEntityFactory() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2
			' The factory is taken from the shared cache by type rather than created for each
			' entity.
			return SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(GetType(SolnoBex.Data.FactoryClasses.AppinfoEntityFactory))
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
		End Sub

		''' <summary>Creates a new instance of an object which is used to produce default values for the entity's fields.</summary>
		Protected Overrides Function CreateTypeDefaultValueProvider() As SD.LLBLGen.Pro.ORMSupportClasses.ITypeDefaultValue
			' New fields get their defaults from TypeDefaultValue.
			Return New SolnoBex.Data.HelperClasses.TypeDefaultValue()
		End Function

#Region "RelatedData property"
		''' <summary>Returns all related data fields for those related entities which have been fetched inside the internal data field.</summary>
		''' <returns>A dictionary which contains all related field data, or an empty dictionary in case no related field data has been set.</returns>
		Public Overrides Function GetRelatedData() As System.Collections.Generic.Dictionary(Of String, Object)
			Dim toReturn As Dictionary(Of String, Object) = New Dictionary(Of String, Object)()
			return toReturn
		End Function
#End Region

		''' <summary>Adds any IEntity2 instance found inside this Entity to the ActiveContext of this Entity, if signalled to do so.</summary>
		Protected Overrides Sub AddInternalsToContext()
		End Sub

		''' <summary>Initializes the class members</summary>
		Protected Overridable Sub InitClassMembers()
			' Dependency injection runs before OnInitClassMembersComplete, so anything overriding
			' that hook already sees the injected members.
			PerformDependencyInjection()

			OnInitClassMembersComplete()
		End Sub

#Region "Custom Property Hashtable Setup"
		''' <summary>Initializes the hashtables for the entity type and entity field custom properties.</summary>
		Private Shared Sub SetupCustomPropertyHashtables()
			' Each mapped field gets its own empty dictionary, keyed by the property name.
			' Dictionary.Add throws on a duplicate key, so each field name may appear only once
			' here. A new field needs its own entry.
			_customProperties = New Dictionary(Of String, String)()
			_fieldsCustomProperties = New Dictionary(Of String, Dictionary(Of String, String))()
			Dim fieldHashtable As Dictionary(Of String, String) = Nothing
			' Entity Field Custom Properties for field Apppropertyname
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Apppropertyname", fieldHashtable)
			' Entity Field Custom Properties for field Propertyvalue
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Propertyvalue", fieldHashtable)
		End Sub
#End Region

		''' <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		''' <param name="validator">The validator object for this AppinfoEntity</param>
		''' <param name="fields">Fields of this entity</param>
		Protected Overridable Sub InitClassEmpty(ByVal validator As SD.LLBLGen.Pro.ORMSupportClasses.IValidator, ByVal fields As SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2)
			' The order matters. Fields and Validator are assigned before InitClassMembers.
			' OnInitialized runs last, so its handlers see a fully set-up entity.
			Me.OnInitializing()
			Me.Fields = fields
            Me.IsNew = True
            Me.Validator = validator
			Me.InitClassMembers()

			Me.OnInitialized()
		End Sub

#Region "Class Property Declarations"
		''' <summary>Returns a new relations object which holds the relations of this entity with other entities.</summary>
        Public Shared ReadOnly Property Relations() As AppinfoRelations
			Get
				' This is not cached. Each access returns a new AppinfoRelations.
				return new AppinfoRelations()
			End Get
		End Property

		''' <summary>Static getter which will return custom properties of the entity AppinfoEntity</summary>
        Public Shared ReadOnly Property CustomProperties() As Dictionary(Of String, String)
			Get
				' This is the same shared dictionary for all instances. It has no entries, because
				' SetupCustomPropertyHashtables adds none at entity level.
				Return _customProperties
			End Get
		End Property

		''' <summary>Will return custom properties of type AppinfoEntity. Will be used by generic entity class instances to retrieve these custom properties.</summary>
		<Browsable(False), XmlIgnore()> _
		Public Overrides ReadOnly Property CustomPropertiesOfType() As Dictionary(Of String, String)
			Get
				Return AppinfoEntity.CustomProperties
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
				Return AppinfoEntity.FieldsCustomProperties
			End Get
		End Property

		''' <summary>The Apppropertyname property of the Entity Appinfo<br/><br/></summary>
		''' <remarks>Mapped on field: "Appinfo.Apppropertyname".<br/>Table field type characteristics (type, precision, scale, length): VarChar, 0, 0, 50.<br/>Table field behavior characteristics (is nullable, is PK, is identity): false, true, false</remarks>
		Public Overridable Property Apppropertyname() As System.String
			Get
				' This is the value that the constructors taking apppropertyname assign.
				Return CType(GetValue(AppinfoFieldIndex.Apppropertyname, True), System.String)
			End Get
			Set
				SetValue(AppinfoFieldIndex.Apppropertyname, value)
			End Set
		End Property

		''' <summary>The Propertyvalue property of the Entity Appinfo<br/><br/></summary>
		''' <remarks>Mapped on field: "Appinfo.Propertyvalue".<br/>Table field type characteristics (type, precision, scale, length): VarChar, 0, 0, 50.<br/>Table field behavior characteristics (is nullable, is PK, is identity): false, false, false</remarks>
		Public Overridable Property Propertyvalue() As System.String
			Get
				Return CType(GetValue(AppinfoFieldIndex.Propertyvalue, True), System.String)
			End Get
			Set
				SetValue(AppinfoFieldIndex.Propertyvalue, value)
			End Set
		End Property

		''' <summary> Gets the InheritanceHierarchyType value for this instance. For more information: <seealso cref="SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType"/></summary>
		<Browsable(False), XmlIgnore()> _
		Protected Overrides ReadOnly Property LLBLGenProIsInHierarchyOfType() As InheritanceHierarchyType
			Get
				' Appinfo is not part of an inheritance hierarchy.
				Return InheritanceHierarchyType.None
			End Get
		End Property

		''' <summary> Gets virtual property which returns true if this instance is a subtype, otherwise false.</summary>
		<Browsable(False), XmlIgnore()> _
		Protected Overrides ReadOnly Property LLBLGenProIsSubType() As Boolean
			Get
				Return False
			End Get
		End Property
		
		''' <summary> Gets the entity type value of this entity.</summary>
		<Browsable(False), XmlIgnore()> _
		Public Overrides ReadOnly Property LLBLGenProEntityTypeValue() As Int32
			Get
				' This value ties the instance to its EntityType entry, which CreateFields also
				' uses.
				Return CInt(SolnoBex.Data.EntityType.AppinfoEntity)
			End Get
		End Property
#End Region

		''' <summary>Names of the related members of this entity.</summary>
		Public NotInheritable Class MemberNames
			''' <summary>
			''' The private constructor stops anyone from creating an instance. Appinfo has no
			''' related members, so there are no name constants.
			''' </summary>
			Private Sub New()
			End Sub
		End Class

	End Class
	
End Namespace
