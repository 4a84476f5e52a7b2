' Represents one Software record as an LLBLGen Pro adapter entity. A field set built for
' EntityType.SoftwareEntity holds the scalar columns, read and written by SoftwareFieldIndex
' through GetValue and SetValue, and two lazily created collections hold the related Banner and
' Softwarefield rows. Every constructor goes through InitClassEmpty, which installs the fields and
' validator, clears the collections and, for a new field set, seeds a GUID Softwareid and default
' flags. The framework calls the remaining overrides to keep the collections linked, queued and
' serialized, while the GetRelationInfo methods build Softwareid filters for fetching children.
Imports System.ComponentModel
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Data.FactoryClasses

Namespace EntityClasses
	''' <summary>
	''' Entity class which represents the entity 'Software'.<br/><br/>
	''' 
	''' </summary>
	<Serializable()>  _
	Partial Public Class SoftwareEntity
		Inherits CommonEntityBase

		''' <summary>
		''' Related Banner rows. This stays Nothing until the Banner property, deserialization or
		''' the collections queue assigns it, so code that reads the field directly must allow for
		''' Nothing.
		''' </summary>
		Private WithEvents _banner As EntityCollection(Of BannerEntity)
		''' <summary>
		''' Related Softwarefield rows, with the same lazy, possibly Nothing lifecycle as _banner.
		''' </summary>
		Private WithEvents _softwarefield As EntityCollection(Of SoftwarefieldEntity)

		''' <summary>
		''' Entity-level custom properties, shared by all instances. SetupCustomPropertyHashtables
		''' creates it empty and no code in this class adds entries to it.
		''' </summary>
		Private Shared _customProperties As Dictionary(Of String, String)
		''' <summary>
		''' Maps each scalar property name to its own custom-property dictionary, with one entry per
		''' field added in SetupCustomPropertyHashtables.
		''' </summary>
		Private Shared _fieldsCustomProperties As Dictionary(Of String, Dictionary(Of String, String))

		''' <summary>
		''' Backing store for CompressionType. VB names are case-insensitive, so the compType used
		''' there is this field. It lives outside the entity field set.
		''' </summary>
		Private CompType as Integer

		''' <summary>
		''' Runs once before the type is first used, so both static dictionaries exist before any
		''' instance or static property reads them.
		''' </summary>
		Shared Sub New()
			SetupCustomPropertyHashtables()
		End Sub

		''' <summary>
		''' CTor
		''' </summary>
		Public Sub New()
			' Builds a fresh field set through CreateFields. InitClassEmpty then applies
			' new-entity defaults when that set reports EntityState.New.
			MyBase.New("SoftwareEntity")

			InitClassEmpty(Nothing, CreateFields())
		End Sub

		''' <summary> CTor
		''' <remarks>For framework usage.</remarks>
		''' </summary>
		Public Sub New(ByVal fields As IEntityFields2)
			' Uses the field set supplied by the caller as is. InitClassEmpty applies the defaults
			' only if this set's state is EntityState.New, so field values from a fetch are left
			' alone.
			MyBase.New("SoftwareEntity")
			Me.SetName("SoftwareEntity")

			InitClassEmpty(Nothing, fields)
		End Sub

		''' <summary>
		''' CTor
		''' </summary>
		Public Sub New(ByVal validator As IValidator)
			' Like the parameterless constructor, but the given validator is installed on the
			' entity before the default values are written.
			MyBase.New("SoftwareEntity")

			InitClassEmpty(validator, CreateFields())
		End Sub

		''' <summary> CTor
		''' </summary>
		Public Sub New(ByVal softwareid As System.String)
			' Runs the full new-entity setup, including a generated GUID key, and then overwrites
			' the key. For example, New SoftwareEntity("abc") ends with Softwareid "abc", not the
			' GUID.
			MyBase.New("SoftwareEntity")

			InitClassEmpty(Nothing, CreateFields())
			Me.Softwareid = softwareid
		End Sub

		''' <summary> CTor
		''' </summary>
		Public Sub New(ByVal softwareid As System.String, ByVal validator As IValidator)
			' Combines the two previous constructors: the validator is installed first, then the
			' given key replaces the generated GUID.
			MyBase.New("SoftwareEntity")

			InitClassEmpty(validator, CreateFields())
			Me.Softwareid = softwareid
		End Sub

		''' <summary>Protected Constructor for deserialization.</summary>
		<EditorBrowsable(EditorBrowsableState.Never)>  _
		Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
			' The base constructor restores the fields and state, and this constructor then
			' restores the two collections.
			MyBase.New(info, context)

			' The collections are read only under the same condition that GetObjectData uses to
			' write them. The two must stay in step, or info.GetValue looks up a name that was
			' never added.
			If (SerializationHelper.Optimization <> SerializationOptimization.Fast) Then
				' A collection that GetObjectData wrote as Nothing (empty, or the entity was
				' marked for deletion) comes back as Nothing, and the lazy getter recreates it on
				' demand.
				Me._banner = CType(info.GetValue("_banner", GetType(EntityCollection(Of BannerEntity))), EntityCollection(Of BannerEntity))
				Me._softwarefield = CType(info.GetValue("_softwarefield", GetType(EntityCollection(Of SoftwarefieldEntity))), EntityCollection(Of SoftwarefieldEntity))

				' Relinks the restored entity and its collections using the shared field-info
				' provider. This must follow both assignments above.
				Me.FixupDeserialization(FieldInfoProviderSingleton.GetInstance())
			End If
		End Sub
		''' <summary>
		''' Adds no behaviour of its own and passes the same field index on to the base class.
		''' </summary>
		Protected Overrides Sub PerformDesyncSetupFKFieldChange(ByVal fieldIndex As Integer)
			Dim typedFieldIndex As SoftwareFieldIndex = CType(fieldIndex, SoftwareFieldIndex)
			MyBase.PerformDesyncSetupFKFieldChange(fieldIndex)
		End Sub

		<EditorBrowsable(EditorBrowsableState.Never)>  _
		Public Overrides Sub SetRelatedEntityProperty(ByVal propertyName As String, ByVal entity As IEntity2)
			' Puts an entity supplied by the framework into the collection named by propertyName,
			' and ignores any other name. Reading the property creates the collection if needed.
			' The DirectCast throws if the entity is of the wrong type.
			Select Case propertyName
				Case "Banner"
					DirectCast(Me.Banner, EntityCollection(Of BannerEntity)).Add(DirectCast(entity, BannerEntity))
				Case "Softwarefield"
					DirectCast(Me.Softwarefield, EntityCollection(Of SoftwarefieldEntity)).Add(DirectCast(entity, SoftwarefieldEntity))
				Case Else
			End Select
		End Sub

	    <EditorBrowsable(EditorBrowsableState.Never)>  _
	    Protected Overrides Function CheckOneWayRelations(ByVal propertyName As String) As Boolean
						' With toReturn at 0, a Nothing name yields exactly the base class's
						' answer, and every other name is passed to the base unchanged.
						Dim toReturn As Integer = 0
			Select Case propertyName
				Case Nothing
					Return (toReturn > 0) Or MyBase.CheckOneWayRelations(Nothing)
				Case Else
					Return MyBase.CheckOneWayRelations(propertyName)
			End Select
        End Function

		<EditorBrowsable(EditorBrowsableState.Never)>  _
		Public Overrides Sub SetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String)
			' Unlike SetRelatedEntityProperty, this also raises OnRelatedEntitySet after the add,
			' so listeners learn of the link. Names other than Banner and Softwarefield do
			' nothing.
			Select Case fieldName
				Case "Banner"
					DirectCast(Me.Banner, EntityCollection(Of BannerEntity)).Add(DirectCast(relatedEntity, BannerEntity))
					Me.OnRelatedEntitySet(relatedEntity, fieldName)
				Case "Softwarefield"
					DirectCast(Me.Softwarefield, EntityCollection(Of SoftwarefieldEntity)).Add(DirectCast(relatedEntity, SoftwarefieldEntity))
					Me.OnRelatedEntitySet(relatedEntity, fieldName)
				Case Else
					Exit Select
			End Select
		End Sub

		<EditorBrowsable(EditorBrowsableState.Never)>  _
		Public Overrides Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String, ByVal signalRelatedEntityManyToOne As Boolean)
			' Hands removal to the base helper, passing signalRelatedEntityManyToOne through
			' unchanged, and then raises OnRelatedEntityUnset. Any other field name is ignored.
			Select Case fieldName
				Case "Banner"
					' Reading Me.Banner creates an empty collection when none exists, so removal
					' on an untouched entity works against an empty collection rather than
					' Nothing.
					Me.PerformRelatedEntityRemoval(DirectCast(Me.Banner, EntityCollection(Of BannerEntity)), relatedEntity, signalRelatedEntityManyToOne)
					Me.OnRelatedEntityUnset(relatedEntity, fieldName)
				Case "Softwarefield"
					Me.PerformRelatedEntityRemoval(DirectCast(Me.Softwarefield, EntityCollection(Of SoftwarefieldEntity)), relatedEntity, signalRelatedEntityManyToOne)
					Me.OnRelatedEntityUnset(relatedEntity, fieldName)
				Case Else
					Exit Select
			End Select
		End Sub

		' __LLBLGENPRO_USER_CODE_REGION_START RelatedEntitiesDirectDependencies
		' __LLBLGENPRO_USER_CODE_REGION_END
		Public Overrides Function GetDependingRelatedEntities() As List(Of IEntity2)
			' Always empty, because the class holds no single related-entity references, only the
			' two collections.
			Dim toReturn As New List(Of IEntity2)
			Return toReturn
		End Function

		''' <summary>
		''' Also always empty. The child rows are reported through GetMemberEntityCollections
		''' instead.
		''' </summary>
		Public Overrides Function GetDependentRelatedEntities() As List(Of IEntity2)
			Dim toReturn As New List(Of IEntity2)
			Return toReturn
		End Function

		''' <summary>
		''' Reading the properties creates any missing collection, so the list always holds two
		''' non-Nothing entries, with Banner first.
		''' </summary>
		Public Overrides Function GetMemberEntityCollections() As List(Of IEntityCollection2)
			Dim toReturn As New List(Of IEntityCollection2)
			toReturn.Add(Me.Banner)
			toReturn.Add(Me.Softwarefield)
			Return toReturn
		End Function

		''' <summary>ISerializable member. Does custom serialization so event handlers do not get serialized.</summary>
		Public Overrides Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
			' Under Fast optimization only the base data is written. Otherwise each collection is
			' stored under the name that the deserialization constructor reads back.
			If (SerializationHelper.Optimization <> SerializationOptimization.Fast) Then
				Dim relatedEntityValue As IEntity2
				Dim collectionValue As IEntityCollection2 = Nothing
				relatedEntityValue = Nothing
				collectionValue = Nothing
				' A collection that is missing or empty, or belongs to an entity marked for
				' deletion, is written as Nothing. For example, three banners on a deleted entity
				' are not serialized.
				If (Not Me._banner Is Nothing) AndAlso (Me._banner.Count > 0) AndAlso Not Me.MarkedForDeletion Then
					collectionValue = Me._banner
				End If
				info.AddValue("_banner", collectionValue)
				collectionValue = Nothing
				If (Not Me._softwarefield Is Nothing) AndAlso (Me._softwarefield.Count > 0) AndAlso Not Me.MarkedForDeletion Then
					collectionValue = Me._softwarefield
				End If
				info.AddValue("_softwarefield", collectionValue)
			End If
			' The base class then adds its own data to the same SerializationInfo.
			MyBase.GetObjectData(info, context)
		End Sub

#Region "Custom Property Hashtable Setup"
		''' <summary>
		''' Called once from the shared constructor. Each scalar field gets its own empty dictionary
		''' keyed by property name. A new field needs a line here, or FieldsCustomProperties lacks
		''' its key. Dictionary.Add throws on a duplicate name.
		''' </summary>
		Private Shared Sub SetupCustomPropertyHashtables()
			_customProperties = New Dictionary(Of String, String)()
			_fieldsCustomProperties = New Dictionary(Of String, Dictionary(Of String, String))()
			Dim fieldHashtable As Dictionary(Of String, String) = Nothing

			' A new dictionary is created for each field, so no two fields share the same
			' custom-property object.
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Softwarename", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Softwareskin", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Mainwebsite", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Companyname", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Companycontact", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Helpurl", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Updateurl", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Desktopshortcut", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Quicklaunchshortcut", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Comments", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Logoimage", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Splashimage", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Showtrial", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Optinhtml", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Activation", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Description", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Setuppassword", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Softwaredescription", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Projectname", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Iconname", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Softwarelayout", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Softwareid", fieldHashtable)
		End Sub
#End Region

		''' <summary> Initializes the class members</summary>
		Protected Overridable Sub InitClassMembers()
			' Clears both collections so they are created lazily. It then runs dependency
			' injection and the completion hook, in that order.
			Me._banner = Nothing
			Me._softwarefield = Nothing
			PerformDependencyInjection()
			OnInitClassMembersComplete()
		End Sub

		''' <summary> Initializes the class with empty data, as if it is a new Entity.</summary>
		''' <param name="validator"></param>
		''' <param name="fields"></param>
		Protected Overridable Sub InitClassEmpty(ByVal validator As IValidator, ByVal fields As IEntityFields2)
			' Order matters here: OnInitializing fires before anything is set, and the fields must
			' be installed before InitClassMembers and before the setters below call SetValue on
			' them.
			Me.OnInitializing()
			Me.Fields = fields
			Me.IsNew = True
			Me.Validator = validator
			InitClassMembers()
			' The defaults apply only to a field set in the New state. A field set passed in for
			' an existing row keeps its stored values.
			If Me.Fields.State = EntityState.New Then
				' Each new entity gets a fresh GUID string as its key, for example a 36-character
				' hyphenated value.
				Me.Softwareid = Guid.NewGuid().ToString()
				' These flags are stored as text, not Booleans, so the default is the string
				' "False" and comparisons must be string comparisons.
				Me.Desktopshortcut = "False"
				Me.Quicklaunchshortcut = "False"
				Me.Showtrial = "False"
				' Default skin name stored for every new entity.
				Me.Softwareskin = "Office 2007 Black"
			End If


			' Raised last, so handlers see the fields, validator and defaults already in place.
			Me.OnInitialized()
		End Sub

		''' <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		Public Shared ReadOnly Property Relations() As RelationClasses.SoftwareRelations
			Get
				' Returns a new relations object on every read, so callers that use it repeatedly
				' can keep their own reference.
				Return New RelationClasses.SoftwareRelations()
			End Get
		End Property


		''' <summary>
		''' A static dictionary shared by all instances. CustomPropertiesOfType returns this same
		''' object through an instance.
		''' </summary>
		Public Shared ReadOnly Property CustomProperties() As Dictionary(Of String, String)
			Get
				Return _customProperties
			End Get
		End Property

#Region "Prefetch Path Generators"
		''' <summary>
		''' Builds a new prefetch element on each read. Added to a prefetch path, it loads each
		''' Software's Banner rows through the Softwareid relation. Its name "Banner" must match the
		''' case handled by SetRelatedEntityProperty.
		''' </summary>
		Public Shared ReadOnly Property PrefetchPathBanner() as IPrefetchPathElement2
			Get
				return New PrefetchPathElement2(New EntityCollection(Of BannerEntity)(EntityFactoryCache2.GetEntityFactory(GetType(BannerEntityFactory))) , _
					Relations.BannerEntityUsingSoftwareid, 2, 1,0, Nothing, Nothing, Nothing, Nothing, "Banner", SD.LLBLGen.Pro.ORMSupportClasses.RelationType.OneToMany)
			End Get
		End Property
		''' <summary>
		''' Same as PrefetchPathBanner, but for Softwarefield rows. Its name "Softwarefield" must
		''' match the case in SetRelatedEntityProperty.
		''' </summary>
		Public Shared ReadOnly Property PrefetchPathSoftwarefield() as IPrefetchPathElement2
			Get
				return New PrefetchPathElement2(New EntityCollection(Of SoftwarefieldEntity)(EntityFactoryCache2.GetEntityFactory(GetType(SoftwarefieldEntityFactory))) , _
					Relations.SoftwarefieldEntityUsingSoftwareid, 2, 3,0, Nothing, Nothing, Nothing, Nothing, "Softwarefield", SD.LLBLGen.Pro.ORMSupportClasses.RelationType.OneToMany)
			End Get
		End Property
#End Region

		''' <summary>
		''' Hidden from XML serialization and designers. It returns the static dictionary, so a
		''' change made through any instance affects every instance.
		''' </summary>
		<System.Xml.Serialization.XmlIgnore()>  _
		<Browsable(False)>  _
		Public Overrides ReadOnly Property CustomPropertiesOfType() As Dictionary(Of String, String)
			Get
				Return SoftwareEntity.CustomProperties
			End Get
		End Property

		''' <summary>
		''' Static map from field name to that field's custom properties, filled once by
		''' SetupCustomPropertyHashtables.
		''' </summary>
		Public Shared ReadOnly Property FieldsCustomProperties() As Dictionary(Of String, Dictionary(Of String, String))
			Get
				Return _fieldsCustomProperties
			End Get
		End Property

		''' <summary>
		''' Instance access to the static FieldsCustomProperties map, hidden from XML and designers.
		''' </summary>
		<System.Xml.Serialization.XmlIgnore()>  _
		<Browsable(False)> _
		Public Overrides ReadOnly Property FieldsCustomPropertiesOfType() As Dictionary(Of String, Dictionary(Of String, String))
			Get
				Return SoftwareEntity.FieldsCustomProperties
			End Get
		End Property
		''' <summary>
		''' Each scalar property reads and writes its own slot in the field set by
		''' SoftwareFieldIndex. The getter casts the stored value, so a null field comes back as
		''' Nothing.
		''' </summary>
		Public Overridable Property Softwarename() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Softwarename, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Softwarename, value)
			End Set
		End Property
		Public Overridable Property Softwareskin() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Softwareskin, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Softwareskin, value)
			End Set
		End Property
		Public Overridable Property Mainwebsite() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Mainwebsite, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Mainwebsite, value)
			End Set
		End Property
		Public Overridable Property Companyname() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Companyname, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Companyname, value)
			End Set
		End Property
		Public Overridable Property Companycontact() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Companycontact, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Companycontact, value)
			End Set
		End Property
		Public Overridable Property Helpurl() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Helpurl, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Helpurl, value)
			End Set
		End Property
		Public Overridable Property Updateurl() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Updateurl, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Updateurl, value)
			End Set
		End Property
		''' <summary>
		''' Stored as text, and new entities start with "False".
		''' </summary>
		Public Overridable Property Desktopshortcut() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Desktopshortcut, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Desktopshortcut, value)
			End Set
		End Property
		Public Overridable Property Quicklaunchshortcut() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Quicklaunchshortcut, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Quicklaunchshortcut, value)
			End Set
		End Property
		Public Overridable Property Comments() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Comments, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Comments, value)
			End Set
		End Property
		''' <summary>
		''' Binary column exposed as a byte array, which is Nothing when the field is null.
		''' </summary>
		Public Overridable Property Logoimage() As System.Byte()
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Logoimage, True), System.Byte())
			End Get
			Set (byVal value As System.Byte())
				Me.SetValue(SoftwareFieldIndex.Logoimage, value)
			End Set
		End Property
		Public Overridable Property Splashimage() As System.Byte()
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Splashimage, True), System.Byte())
			End Get
			Set (byVal value As System.Byte())
				Me.SetValue(SoftwareFieldIndex.Splashimage, value)
			End Set
		End Property
		Public Overridable Property Showtrial() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Showtrial, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Showtrial, value)
			End Set
		End Property
		Public Overridable Property Optinhtml() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Optinhtml, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Optinhtml, value)
			End Set
		End Property
		Public Overridable Property Activation() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Activation, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Activation, value)
			End Set
		End Property
		Public Overridable Property Description() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Description, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Description, value)
			End Set
		End Property
		Public Overridable Property Setuppassword() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Setuppassword, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Setuppassword, value)
			End Set
		End Property
		Public Overridable Property Softwaredescription() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Softwaredescription, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Softwaredescription, value)
			End Set
		End Property
		Public Overridable Property Projectname() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Projectname, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Projectname, value)
			End Set
		End Property
		Public Overridable Property Iconname() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Iconname, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Iconname, value)
			End Set
		End Property
		''' <summary>
		''' Binary column exposed as a byte array, read and written through the field set like the
		''' other properties.
		''' </summary>
		Public Overridable Property Softwarelayout() As System.Byte()
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Softwarelayout, True), System.Byte())
			End Get
			Set (byVal value As System.Byte())
				Me.SetValue(SoftwareFieldIndex.Softwarelayout, value)
			End Set
		End Property
		''' <summary>
		''' Both GetRelationInfo methods and the child relations match on this value, and they read
		''' it at call time, so their filters use whatever Softwareid holds then.
		''' </summary>
		Public Overridable Property Softwareid() As System.String
			Get
				Return CType(Me.GetValue(SoftwareFieldIndex.Softwareid, True), System.String)
			End Get
			Set (byVal value As System.String)
				Me.SetValue(SoftwareFieldIndex.Softwareid, value)
			End Set
		End Property
		''' <summary>
		''' Creates the collection on first read and registers this entity, under the name
		''' "Software", as the collection's containing entity. Later reads return the same instance.
		''' </summary>
		<TypeContainedAttribute(GetType(BannerEntity))>  _
		Public Overridable ReadOnly Property Banner() As EntityCollection(Of BannerEntity)
			Get
				If Me._banner Is Nothing Then
					Me._banner = New EntityCollection(Of BannerEntity)(EntityFactoryCache2.GetEntityFactory(GetType(BannerEntityFactory)))
					Me._banner.SetContainingEntityInfo(Me, "Software")
				End If			
				Return Me._banner
			End Get
		End Property
		''' <summary>
		''' Same lazy creation as Banner. It registers this entity as the containing entity under
		''' "Software".
		''' </summary>
		<TypeContainedAttribute(GetType(SoftwarefieldEntity))>  _
		Public Overridable ReadOnly Property Softwarefield() As EntityCollection(Of SoftwarefieldEntity)
			Get
				If Me._softwarefield Is Nothing Then
					Me._softwarefield = New EntityCollection(Of SoftwarefieldEntity)(EntityFactoryCache2.GetEntityFactory(GetType(SoftwarefieldEntityFactory)))
					Me._softwarefield.SetContainingEntityInfo(Me, "Software")
				End If			
				Return Me._softwarefield
			End Get
		End Property
		''' <summary>
		''' Reports that this type belongs to no inheritance hierarchy.
		''' </summary>
		<System.Xml.Serialization.XmlIgnore()>  _
		<Browsable(False)> _
		Protected Overrides ReadOnly Property LLBLGenProIsInHierarchyOfType() As InheritanceHierarchyType
			Get
						Return InheritanceHierarchyType.None
								End Get
		End Property
		''' <summary>
		''' Not a subtype, which is consistent with the hierarchy value above.
		''' </summary>
		<System.Xml.Serialization.XmlIgnore()>  _
		<Browsable(False)> _
		Protected Overrides ReadOnly Property LLBLGenProIsSubType() As Boolean
			Get
						Return False
			End Get
		End Property
		''' <summary>
		''' The integer value of EntityType.SoftwareEntity, the same enum value that CreateFields
		''' uses.
		''' </summary>
		<System.Xml.Serialization.XmlIgnore()>  _
		<Browsable(False)> _
		Public Overrides ReadOnly Property LLBLGenProEntityTypeValue() As Integer
			Get
						Return CType(EntityType.SoftwareEntity, Integer)
						 End Get
		End Property
		
		''' <summary>
		''' A plain integer that defaults to 0. It is assigned directly rather than through
		''' SetValue, so changing it does not go through the entity's field change handling.
		''' </summary>
		Public Property CompressionType() as Integer
		  get
		    return compType 
		  end get
		  set(value as Integer)
		    compType = value
		  end set
		end property

		''' <summary>
		''' String constants for the two related-collection names. The private constructor prevents
		''' instances of the class.
		''' </summary>
		Public NotInheritable Class MemberNames
			Public Shared ReadOnly Banner as String = "Banner"
			Public Shared ReadOnly Softwarefield as String = "Softwarefield"
			Private Sub New()
			End Sub
		End Class
#Region "Persistence test, full, only, old and fields functions"
		''' <summary>
		''' Checks the null flag of the field object held in Fields at that index.
		''' </summary>
		Public Function TestOriginalFieldValueForNull(ByVal fieldIndex As SoftwareFieldIndex) As Boolean
			Return Me.Fields(fieldIndex).IsNull
		End Function

		''' <summary>
		''' Hands the check to the base class's test of the current field value.
		''' </summary>
		Public Function TestCurrentFieldValueForNull(ByVal fieldIndex As SoftwareFieldIndex) As Boolean
			Return Me.CheckIfCurrentFieldValueIsNull(fieldIndex)
		End Function
#End Region


		''' <summary>
		''' Builds a new relations object and returns every relation it lists.
		''' </summary>
		Public Overrides Function GetAllRelations() As List(Of IEntityRelation)
			Return New RelationClasses.SoftwareRelations().GetAllRelations()
		End Function

		''' <summary>Creates a bucket which filters the Banner entities related to this entity.</summary>
		''' <returns>IRelationPredicateBucket instance which holds the filter.</returns>
		Public Overridable Function GetRelationInfoBanner() As IRelationPredicateBucket
			' Filters on equality between the Banner's Softwareid and this entity's current
			' Softwareid. For example, with Softwareid "abc" the bucket matches Banner rows whose
			' Softwareid is "abc".
			Dim bucket As IRelationPredicateBucket = new RelationPredicateBucket()

			bucket.PredicateExpression.Add(new FieldCompareValuePredicate(HelperClasses.BannerFields.Softwareid, nothing, ComparisonOperator.Equal, Me.Softwareid))
			return bucket
		End Function
		''' <summary>Creates a bucket which filters the Softwarefield entities related to this entity.</summary>
		''' <returns>IRelationPredicateBucket instance which holds the filter.</returns>
		Public Overridable Function GetRelationInfoSoftwarefield() As IRelationPredicateBucket
			' Same filter for Softwarefield rows, built from this entity's Softwareid at the time
			' of the call.
			Dim bucket As IRelationPredicateBucket = new RelationPredicateBucket()

			bucket.PredicateExpression.Add(new FieldCompareValuePredicate(HelperClasses.SoftwarefieldFields.Softwareid, nothing, ComparisonOperator.Equal, Me.Softwareid))
			return bucket
		End Function





		''' <summary>
		''' Creates the Fields for this Entity
		''' </summary>
		''' <returns>Newly created IEntityFields2 object.</returns>
		Protected Overridable Function CreateFields() As IEntityFields2
	                       ' Used by the constructors that build their own field set. The field
	                       ' layout comes from the shared factory for EntityType.SoftwareEntity.
	                       Return EntityFieldsFactory.CreateEntityFieldsObject(EntityType.SoftwareEntity)
                    End Function

		''' <summary>
		''' Creates a new EntityFactory instance via the EntityFactoryCache2. Used by base Entity class to create Entity Factory for IRelatedEntityFactory.EntityFactoryToUse property.
		''' </summary>
		''' <returns>Newly created IEntityFactory2 object.</returns>
		Protected Overrides Function CreateEntityFactory() As IEntityFactory2
                        ' Returns the cached factory for this entity type instead of building a
                        ' new one.
                        Return EntityFactoryCache2.GetEntityFactory(GetType(SoftwareEntityFactory))

		End Function

		''' <summary>
		''' The enqueue order (base first, then Banner, then Softwarefield) must match the dequeue
		''' order in GetFromMemberEntityCollectionsQueue and the creation order in
		''' CreateMemberEntityCollectionsQueue. Missing collections are enqueued as Nothing.
		''' </summary>
		Protected Overrides Sub AddToMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
			MyBase.AddToMemberEntityCollectionsQueue(collectionsQueue)
			collectionsQueue.Enqueue(Me._banner)
			collectionsQueue.Enqueue(Me._softwarefield)
		End Sub

		Protected Overrides Sub GetFromMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
			MyBase.GetFromMemberEntityCollectionsQueue(collectionsQueue)
			' Dequeues in the same order as the items were enqueued. Swapping the order would cast
			' a Softwarefield collection as a Banner collection and throw.
			Me._banner = CType(collectionsQueue.Dequeue(), EntityCollection(Of BannerEntity))
			Me._softwarefield = CType(collectionsQueue.Dequeue(), EntityCollection(Of SoftwarefieldEntity))

		End Sub

		''' <summary>
		''' Returns True as soon as either collection has been created, even if it is empty.
		''' Otherwise the base class decides.
		''' </summary>
		Protected Overrides Function HasPopulatedMemberEntityCollections() As Boolean
			If (Me._banner IsNot Nothing) Then
				Return True
			End If
			If (Me._softwarefield IsNot Nothing) Then
				Return True
			End If
			Return MyBase.HasPopulatedMemberEntityCollections()
		End Function

		''' <summary>
		''' Takes one flag per collection from requiredQueue, Banner first, and enqueues either a
		''' new empty collection or Nothing. This keeps both queues aligned with the other queue
		''' methods.
		''' </summary>
		Protected Overrides Sub CreateMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2), ByVal requiredQueue As Queue(Of Boolean))
			MyBase.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue)
			Dim collectionToCreate As IEntityCollection2 = Nothing
			If (requiredQueue.Dequeue()) Then
				collectionToCreate = new EntityCollection(Of BannerEntity)(EntityFactoryCache2.GetEntityFactory(GetType(BannerEntityFactory)))
			Else
				collectionToCreate = Nothing
			End If
			collectionsQueue.Enqueue(collectionToCreate)
			If (requiredQueue.Dequeue()) Then
				collectionToCreate = new EntityCollection(Of SoftwarefieldEntity)(EntityFactoryCache2.GetEntityFactory(GetType(SoftwarefieldEntityFactory)))
			Else
				collectionToCreate = Nothing
			End If
			collectionsQueue.Enqueue(collectionToCreate)
		End Sub

        ''' <summary>
        ''' Supplies the project's TypeDefaultValue helper as the source of default values for field
        ''' types.
        ''' </summary>
        Protected Overrides Function CreateTypeDefaultValueProvider() As SD.LLBLGen.Pro.ORMSupportClasses.ITypeDefaultValue
            Return New HelperClasses.TypeDefaultValue()
        End Function


		''' <summary>
		''' Maps each collection name to its current field value. Entries can be Nothing because the
		''' lazy properties are bypassed here.
		''' </summary>
		Public Overrides Function GetRelatedData() As System.Collections.Generic.Dictionary(Of String, Object)
			Dim toReturn As System.Collections.Generic.Dictionary(Of String, Object) = new System.Collections.Generic.Dictionary(Of String, Object)()
			toReturn.Add("Banner", Me._banner)
			toReturn.Add("Softwarefield", Me._softwarefield)

		
			Return toReturn
		End Function

		''' <summary>
		''' Gives each existing collection this entity's active context. A collection created later
		''' through the lazy getters does not get the context from this call.
		''' </summary>
		Protected Overrides Sub AddInternalsToContext()

			If Not Me._banner Is Nothing Then
				Me._banner.ActiveContext = Me.ActiveContext
			End If
			If Not Me._softwarefield Is Nothing Then
				Me._softwarefield.ActiveContext = Me.ActiveContext
			End If

		End Sub
		




	End Class
End Namespace
