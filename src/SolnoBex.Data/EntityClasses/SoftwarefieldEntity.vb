Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.HelperClasses


Namespace EntityClasses
	''' <summary>
	''' 	Entity class which represents the entity 'Softwarefield'.<br/><br/>
	''' </summary>
	<Serializable()> _
	Public Class SoftwarefieldEntity
	    Inherits CommonEntityBase

		' __LLBLGENPRO_USER_CODE_REGION_START PrivateMembers
		' __LLBLGENPRO_USER_CODE_REGION_END
		Private WithEvents _software As SoftwareEntity
		''' <summary>
		''' Both dictionaries are Shared, filled once by the shared constructor and handed out as is
		''' by the properties below.
		''' </summary>
		Private Shared _customProperties As Dictionary(Of String, String)
		Private Shared _fieldsCustomProperties As Dictionary(Of String, Dictionary(Of String, String))

		''' <summary>All names of fields mapped onto a relation. Usable for in-memory filtering</summary>
		Public NotInheritable Class MemberNames
			''' <summary>
			''' The constructor is private, so the class is never instantiated and only holds shared
			''' name constants.
			''' </summary>
			Private Sub New()
			End Sub
			''' <summary>Member name Software</summary>
			Public Shared ReadOnly Software As String = "Software"
		End Class

#Region "Class Constructors"

		''' <summary>
		''' Initializes the <see cref="SoftwarefieldEntity"/> class.
		''' </summary>
		Shared Sub New()
			' Runs once, before the first use of the type, and fills the dictionaries shared by
			' every instance. If it throws, the type cannot be used at all and a
			' TypeInitializationException is raised.
			SetupCustomPropertyHashtables()
		End Sub

		''' <summary>
		''' Initializes a new instance of the <see cref="SoftwarefieldEntity"/> class.
		''' </summary>
		Public Sub New()
			MyBase.New("SoftwarefieldEntity")
			' Each constructor goes through InitClassEmpty. That marks the entity as new and, when
			' the fields are in the New state, gives it a GUID key.
			Me.InitClassEmpty(Nothing, Me.CreateFields())
			' __LLBLGENPRO_USER_CODE_REGION_START DefaultConstructor
			' __LLBLGENPRO_USER_CODE_REGION_END
		End Sub

		''' <summary> Initializes a new instance of the <see cref="SoftwarefieldEntity"/> class.</summary>
		''' <param name="fields">Fields object to set as the fields for this entity.</param>
		''' <remarks>Used for Entity Clone method</remarks>
		Public Sub New(ByVal fields As IEntityFields2)
			MyBase.New("SoftwarefieldEntity")
			Me.SetName("SoftwarefieldEntity")
			' The fields are used as given rather than built by CreateFields. If their state is
			' not New, InitClassEmpty skips the GUID step and their existing key is kept.
			Me.InitClassEmpty(Nothing, fields)
			' __LLBLGENPRO_USER_CODE_REGION_START SerializationConstructor
			' __LLBLGENPRO_USER_CODE_REGION_END
		End Sub
		
	    ''' <summary> Initializes a new instance of the <see cref="SoftwarefieldEntity"/> class, using a validator</summary>
		''' <param name="validator">The custom validator object for this SoftwarefieldEntity</param>
		Public Sub New(ByVal validator As IValidator)
			MyBase.New("SoftwarefieldEntity")
			' Same as the default constructor, except that the validator is set inside
			' InitClassEmpty before the members are initialized.
			Me.InitClassEmpty(validator, Me.CreateFields())
			' __LLBLGENPRO_USER_CODE_REGION_START Constructor
			' __LLBLGENPRO_USER_CODE_REGION_END
        End Sub

		''' <summary> Initializes a new instance of the <see cref="SoftwarefieldEntity"/> class, loading its values from the database using the passed in Primary Key value(s).</summary>
		''' <param name="softwarefieldid">PK value for Softwarefield which data should be fetched into this Softwarefield object</param>
		Public Sub New(ByVal softwarefieldid As System.String)
			MyBase.New("SoftwarefieldEntity")
			Me.InitClassEmpty(Nothing, Me.CreateFields())
			' This overwrites the GUID generated in InitClassEmpty with the supplied key. The
			' constructor itself does not read the database; it only sets the key field.
			Me.Softwarefieldid = softwarefieldid
			' __LLBLGENPRO_USER_CODE_REGION_START PKConstructor
			' __LLBLGENPRO_USER_CODE_REGION_END
		End Sub

		''' <summary> Initializes a new instance of the <see cref="SoftwarefieldEntity"/> class, loading its values from the database using the passed in Primary Key value(s).</summary>
		''' <param name="softwarefieldid">PK value for Softwarefield which data should be fetched into this Softwarefield object</param>
		''' <param name="validator">The custom validator object for this SoftwarefieldEntity</param>
		Public Sub New(ByVal softwarefieldid As System.String, ByVal validator As IValidator)
			MyBase.New("SoftwarefieldEntity")
			Me.InitClassEmpty(validator, Me.CreateFields())
			' The validator is installed inside InitClassEmpty, before the supplied key replaces
			' the generated GUID.
			Me.Softwarefieldid = softwarefieldid
			' __LLBLGENPRO_USER_CODE_REGION_START PKValidatorConstructor
			' __LLBLGENPRO_USER_CODE_REGION_END
		End Sub

		''' <summary>Protected CTor for deserialization</summary>
		''' <param name="info"></param>
		''' <param name="context"></param>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			MyBase.New(info, context)
			' The related Software is restored only when the serializer is not in Fast mode.
			' GetObjectData writes "_software" under the same test. The condition and the key name
			' must change together in both places, or this constructor will look for a value that
			' was never written.
			If SerializationHelper.Optimization <> SerializationOptimization.Fast Then
				_software = CType(info.GetValue("_software", GetType(SoftwareEntity)), SoftwareEntity)
				' The value read back is Nothing when no Software was attached or when the writer
				' was marked for deletion. In either case there is nothing to hook.
				If Not _software Is Nothing Then
					' Event handlers are not part of the stream, so the AfterSave subscription on
					' the restored Software has to be attached again here.
					AddHandler _software.AfterSave, AddressOf OnEntityAfterSave
				End If
				' This call runs after _software is restored and only inside the non-Fast branch.
				' In Fast mode this constructor handles neither the member nor this fixup and
				' leaves everything to the base constructor.
				MyBase.FixupDeserialization(SolnoBex.Data.HelperClasses.FieldInfoProviderSingleton.GetInstance())
			End If
		End Sub

#End Region

#Region "Class Methods"

		''' <summary>Performs the desync setup when an FK field has been changed. The entity referenced based on the FK field will be dereferenced and sync info will be removed.</summary>
		''' <param name="fieldIndex">The fieldindex.</param>
		Protected Overrides Sub PerformDesyncSetupFKFieldChange(ByVal fieldIndex As Integer)
			Select Case CType(fieldIndex, SoftwarefieldFieldIndex)
				Case SoftwarefieldFieldIndex.Softwareid
					' A direct change to Softwareid means the held Software may no longer be the
					' one the key points to. So it is dropped and told to release this entity. The
					' FK field is not reset, since that would undo the value that was just set.
					DesetupSyncSoftware(True, False)
				Case Else
					' Every other field index is left to the base.
					MyBase.PerformDesyncSetupFKFieldChange(fieldIndex)
			End Select
		End Sub

		''' <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		''' <param name="propertyName">Name of the property.</param>
		''' <param name="entity">Entity to set as an related entity</param>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub SetRelatedEntityProperty(ByVal propertyName As String, ByVal entity As IEntity2)
			Select Case propertyName
				Case "Software"
					' CType throws InvalidCastException when the entity is not a SoftwareEntity.
					' Any other property name is ignored without error.
					Me.Software = CType(entity, SoftwareEntity)
				Case Else
			End Select
		End Sub

		''' <summary>Checks if the relation mapped by the property with the name specified is a one way / single sided relation.</summary>
		''' <param name="propertyName">Name of the property which is mapped onto the relation to check</param>
		''' <returns>true if the relation is a one way / single sided relation, false otherwise</returns>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Protected Overrides Function CheckOneWayRelations(ByVal propertyName As String) As Boolean
			Dim numberOfOneWayRelations As Integer = 0
			Select Case propertyName
				Case Nothing
					' The count is never raised above 0, so for Nothing the answer comes entirely
					' from the base.
					Return ((numberOfOneWayRelations > 0) Or MyBase.CheckOneWayRelations(Nothing))
				Case Else
					' Every named property is also answered by the base.
					Return MyBase.CheckOneWayRelations(propertyName)
			End Select
		End Function

		''' <summary>Sets the internal parameter related to the fieldname passed to the instance relatedEntity.</summary>
		''' <param name="relatedEntity">Instance to set as the related entity of type entityType</param>
		''' <param name="fieldName">Name of field mapped onto the relation which resolves in the instance relatedEntity</param>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub SetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String)
			Select Case fieldName
				Case "Software"
					' Sync is set up before OnRelatedEntitySet, so that hook sees _software
					' already assigned. Names other than "Software" are ignored without error.
					SetupSyncSoftware(relatedEntity)
					OnRelatedEntitySet(relatedEntity, fieldName)
				Case Else
			End Select
		End Sub

		''' <summary>Unsets the internal parameter related to the fieldname passed to the instance relatedEntity. Reverses the actions taken by SetRelatedEntity()</summary>
		''' <param name="relatedEntity">Instance to unset as the related entity of type entityType</param>
		''' <param name="fieldName">Name of field mapped onto the relation which resolves in the instance relatedEntity</param>
		''' <param name="signalRelatedEntityManyToOne">if set to true it will notify the manytoone side, if applicable.</param>
		<EditorBrowsable(EditorBrowsableState.Never)> _
		Public Overrides Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String, ByVal signalRelatedEntityManyToOne As Boolean)
			Select Case fieldName
				Case "Software"
					' This call arrives from the related side, so that side is not signalled
					' again. Softwareid is reset because the link is gone.
					DesetupSyncSoftware(False, True)
					' OnRelatedEntityUnset runs after _software has been cleared, so the hook
					' already sees no Software.
					OnRelatedEntityUnset(relatedEntity, fieldName)
				Case Else
			End Select
		End Sub

		''' <summary>Gets a collection of related entities referenced by this entity which depend on this entity (this entity is their PK side of their FK fields).</summary>
		''' <returns>Collection with 0 or more IEntity2 objects, referenced by this entity</returns>
		Public Overrides Function GetDependingRelatedEntities() As List(Of IEntity2)
			' This class holds no member whose key points at this entity, so the list is always
			' empty.
			Dim toReturn As New List(Of IEntity2)()
			Return toReturn
		End Function

		''' <summary>Gets a collection of related entities referenced by this entity which this entity depends on (this entity is the FK side of their PK fields).</summary>
		''' <returns>Collection with 0 or more IEntity2 objects, referenced by this entity</returns>
		Public Overrides Function GetDependentRelatedEntities() As List(Of IEntity2)
			Dim toReturn As New List(Of IEntity2)()
			' Software is the entity this one refers to through Softwareid, so it is listed as one
			' this entity depends on. The list is empty when no Software object is attached, even
			' if Softwareid holds a value.
			If Not _software Is Nothing Then
				toReturn.Add(_software)
			End If
			Return toReturn
		End Function

		''' <summary>Gets a list of all entity collections stored as member variables in this entity.</summary>
		''' <returns>Collection with 0 or more IEntityCollection2 objects, referenced by this entity</returns>
		Public Overrides Function GetMemberEntityCollections() As List(Of IEntityCollection2)
			' The class holds no entity collections, so the list is always empty.
			Dim toReturn As New List(Of IEntityCollection2)()
			Return toReturn
		End Function

		''' <summary>ISerializable member. Does custom serialization so event handlers do not get serialized.</summary>
		''' <param name="info"></param>
		''' <param name="context"></param>
		Public Overrides Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			' The related Software is written under the key "_software", and the deserialization
			' constructor reads it back under the same non-Fast test. An entity marked for
			' deletion writes Nothing instead, so the copy that is read back has no Software
			' attached.
			If SerializationHelper.Optimization <> SerializationOptimization.Fast Then
				Dim toAdd As IEntity2 = Nothing
				If Not Me.MarkedForDeletion Then
					toAdd = _software
				End If
				' AddValue accepts Nothing, and the deserialization constructor's CType turns it
				' back into Nothing.
				info.AddValue("_software", toAdd)
			End If
			' The base data is added in every mode, Fast included, after this class's own value.
			MyBase.GetObjectData(info, context)
		End Sub

		''' <summary>Returns true if the original value for the field with the fieldIndex passed in, read from the persistent storage was NULL, false otherwise.</summary>
		''' <param name="fieldIndex">FieldIndex of the field to test if that field was NULL in the persistent storage</param>
		''' <returns>true if the field with the passed in index was NULL in the persistent storage, false otherwise</returns>
		Public Function TestOriginalFieldValueForNull(ByVal fieldIndex As SoftwarefieldFieldIndex) As Boolean
			' This reads IsNull on the field, which reports the value as read from storage, not a
			' value assigned since.
			Return MyBase.Fields(CInt(fieldIndex)).IsNull
		End Function

		''' <summary>Returns true if the current value for the field with the fieldIndex passed in represents null/not defined, false otherwise.</summary>
		''' <param name="fieldIndex">FieldIndex of the field to test if its currentvalue is null/undefined</param>
		''' <returns>true if the field's value isn't defined yet, false otherwise</returns>
		Public Function TestCurrentFieldValueForNull(ByVal fieldIndex As SoftwarefieldFieldIndex) As Boolean
			' This checks the current value, so a field set in memory but not yet saved can answer
			' differently here than in TestOriginalFieldValueForNull.
			Return MyBase.CheckIfCurrentFieldValueIsNull(CInt(fieldIndex))
		End Function

		''' <summary>Gets all relations of the SoftwarefieldEntity.</summary>
		''' <returns>List of IEntityRelation objects</returns>
		Public Overrides Function GetAllRelations() As List(Of IEntityRelation)
			Return New SoftwarefieldRelations().GetAllRelations()
		End Function

		''' <summary>Creates a new IRelationPredicateBucket object which contains the predicate expression and relation collection to fetch
		''' the related entity of type 'Software' to this entity.</summary>
		''' <returns></returns>
		Public Overridable Function GetRelationInfoSoftware() As IRelationPredicateBucket
			Dim bucket As IRelationPredicateBucket = New RelationPredicateBucket()
			' The filter compares Software's Softwareid with this entity's Softwareid as read when
			' the bucket is built. A later change to Softwareid does not update a bucket already
			' made.
			bucket.PredicateExpression.Add(New FieldCompareValuePredicate(SolnoBex.Data.HelperClasses.SoftwareFields.Softwareid, Nothing, ComparisonOperator.Equal, Me.Softwareid))
			Return bucket
		End Function

		''' <summary>Creates entity fields object for this entity. Used in constructor to setup this entity in a polymorphic scenario.</summary>
		Protected Overridable Function CreateFields() As IEntityFields2
			' This method is overridable and is called from the constructors. An override in a
			' derived class therefore runs before that class's own constructor body and cannot
			' rely on that class's fields being set.
			Return SolnoBex.Data.FactoryClasses.EntityFieldsFactory.CreateEntityFieldsObject(EntityType.SoftwarefieldEntity)
		End Function

		''' <summary>Creates a new instance of the factory related to this entity</summary>
		Protected Overrides Function CreateEntityFactory() As IEntityFactory2
			' The factory comes from the shared cache instead of being created on each call.
			Return EntityFactoryCache2.GetEntityFactory(GetType(SolnoBex.Data.FactoryClasses.SoftwarefieldEntityFactory))
		End Function

		''' <summary>Adds the member collections to the collections queue (base first)</summary>
		''' <param name="collectionsQueue">The collections queue.</param>
		Protected Overrides Sub AddToMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
			' There are no member collections, so this and the queue methods below only hand the
			' queues to the base.
			MyBase.AddToMemberEntityCollectionsQueue(collectionsQueue)
		End Sub

		''' <summary>Gets the member collections queue from the queue (base first)</summary>
		''' <param name="collectionsQueue">The collections queue.</param>
		Protected Overrides Sub GetFromMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
			MyBase.GetFromMemberEntityCollectionsQueue(collectionsQueue)
		End Sub

		''' <summary>Determines whether the entity has populated member collections</summary>
		''' <returns>true if the entity has populated member collections.</returns>
		Protected Overrides Function HasPopulatedMemberEntityCollections() As Boolean
			' With no collections of its own, the answer depends only on the base.
			Return MyBase.HasPopulatedMemberEntityCollections()
		End Function

		''' <summary>Creates the member entity collections queue.</summary>
		''' <param name="collectionsQueue">The collections queue.</param>
		''' <param name="requiredQueue">The required queue.</param>
		Protected Overrides Sub CreateMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2), ByVal requiredQueue As Queue(Of Boolean))
			' The base call is the whole body, so the base-first order is kept.
			MyBase.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue)
		End Sub

		''' <summary>Creates the ITypeDefaultValue instance used to provide default values for value types which aren't of type nullable(of T)</summary>
		''' <returns></returns>
		Protected Overrides Function CreateTypeDefaultValueProvider() As ITypeDefaultValue
			' The getters fall back on this provider for null value-typed fields such as the
			' Number, Currency, Percentage, Decimal and Date groups.
			Return New SolnoBex.Data.HelperClasses.TypeDefaultValue()
		End Function

		''' <summary>Gets all related data objects, stored by name. The name is the field name mapped onto the relation for that particular data element.</summary>
		''' <returns>Dictionary with per name the related referenced data element, which can be an entity collection or an entity or null/Nothing</returns>
		Public Overrides Function GetRelatedData() As Dictionary(Of String, Object)
			Dim toReturn As New Dictionary(Of String, Object)()
			' The "Software" entry is present even when no Software is attached; its value is then
			' Nothing.
			toReturn.Add("Software", _software)
			Return toReturn
		End Function

		''' <summary>Adds the internals to the active context.</summary>
		Protected Overrides Sub AddInternalsToContext()
			' Only an attached Software joins the context; with none attached, nothing is done.
			If Not _software Is Nothing Then
				_software.ActiveContext = MyBase.ActiveContext
			End If
		End Sub

		''' <summary>Initializes the class members</summary>
		Protected Overridable Sub InitClassMembers()
			' _software is cleared before PerformDependencyInjection and
			' OnInitClassMembersComplete. Anything injected or added in that hook starts from an
			' entity with no related Software.
			_software = Nothing
			PerformDependencyInjection()
			OnInitClassMembersComplete()
		End Sub

		''' <summary>Initializes the hashtables for the entity type and entity field custom properties.</summary>
		Private Shared Sub SetupCustomPropertyHashtables()
			' Adding or changing entries in these dictionaries affects every instance. Dictionary
			' gives no locking for concurrent writes.
			_customProperties = New Dictionary(Of String, String)()
			_fieldsCustomProperties = New Dictionary(Of String, Dictionary(Of String, String))()
			Dim fieldHashtable As Dictionary(Of String, String) = Nothing
			' The variable is reused, but a new dictionary is created before each Add, so no two
			' fields share an instance.
			fieldHashtable = New Dictionary(Of String, String)()
			' There is one empty dictionary per mapped field, keyed by the property name. Each
			' name may appear only once, because Dictionary.Add throws on a duplicate key and that
			' would fail type initialization. The entries are 90 Text, 40 Number, 20 Memo, the two
			' keys, and 40 each of Currency, Percentage, Decimal and Date, plus 20 Picture: 90 +
			' 40 + 20 + 2 + 160 + 20 = 332 entries.
			_fieldsCustomProperties.Add("Text1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text20", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text21", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text22", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text23", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text24", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text25", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text26", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text27", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text28", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text29", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text30", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text31", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text32", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text33", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text34", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text35", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text36", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text37", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text38", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text39", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text40", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text41", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text42", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text43", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text44", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text45", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text46", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text47", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text48", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text49", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text50", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text51", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text52", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text53", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text54", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text55", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text56", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text57", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text58", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text59", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text60", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text61", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text62", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text63", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text64", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text65", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text66", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text67", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text68", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text69", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text70", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text71", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text72", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text73", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text74", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text75", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text76", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text77", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text78", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text79", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text80", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text81", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text82", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text83", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text84", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text85", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text86", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text87", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text88", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text89", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Text90", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number20", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number21", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number22", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number23", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number24", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number25", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number26", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number27", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number28", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number29", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number30", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number31", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number32", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number33", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number34", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number35", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number36", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number37", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number38", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number39", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Number40", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Memo20", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			' Lookup is by name, so the two key fields sitting between the Memo and Currency
			' groups has no effect.
			_fieldsCustomProperties.Add("Softwarefieldid", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Softwareid", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency20", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency21", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency22", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency23", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency24", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency25", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency26", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency27", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency28", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency29", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency30", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency31", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency32", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency33", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency34", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency35", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency36", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency37", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency38", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency39", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Currency40", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage20", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage21", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage22", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage23", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage24", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage25", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage26", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage27", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage28", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage29", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage30", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage31", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage32", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage33", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage34", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage35", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage36", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage37", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage38", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage39", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Percentage40", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal20", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal21", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal22", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal23", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal24", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal25", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal26", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal27", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal28", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal29", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal30", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal31", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal32", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal33", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal34", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal35", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal36", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal37", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal38", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal39", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Decimal40", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date20", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date21", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date22", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date23", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date24", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date25", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date26", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date27", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date28", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date29", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date30", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date31", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date32", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date33", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date34", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date35", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date36", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date37", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date38", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date39", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Date40", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture1", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture2", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture3", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture4", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture5", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture6", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture7", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture8", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture9", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture10", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture11", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture12", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture13", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture14", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture15", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture16", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture17", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture18", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture19", fieldHashtable)
			fieldHashtable = New Dictionary(Of String, String)()
			_fieldsCustomProperties.Add("Picture20", fieldHashtable)
		End Sub

		''' <summary>Removes the sync logic for member _software</summary>
		''' <param name="signalRelatedEntity">If set to true, it will call the related entity's UnsetRelatedEntity method</param>
		''' <param name="resetFKFields">if set to true it will also reset the FK fields pointing to the related entity</param>
		Private Sub DesetupSyncSoftware(ByVal signalRelatedEntity As Boolean, ByVal resetFKFields As Boolean)
			' The base call still needs the old _software reference to unhook it, so the member is
			' cleared only after it returns. Softwareid is the only FK field listed, and it is
			' reset only when resetFKFields is True.
			MyBase.PerformDesetupSyncRelatedEntity(_software, AddressOf OnSoftwarePropertyChanged, "Software", SoftwarefieldEntity.Relations.SoftwareEntityUsingSoftwareid, True, signalRelatedEntity, "Softwarefield", resetFKFields, New Integer() {CInt(SoftwarefieldFieldIndex.Softwareid)})
			_software = Nothing
		End Sub

		''' <summary>setups the sync logic for member _software</summary>
		''' <param name="relatedEntity">Instance to set as the related entity of type entityType</param>
		Private Sub SetupSyncSoftware(ByVal relatedEntity As IEntity2)
			' The Software already held is kept as it is.
			If _software Is relatedEntity Then Exit Sub
			' Any other previous Software is released first, with the related entity signalled and
			' Softwareid reset, so the entity never holds two links. The new one is then attached.
			DesetupSyncSoftware(True, True)
			_software = CType(relatedEntity, SoftwareEntity)
			' The same OnSoftwarePropertyChanged method is passed here and in DesetupSyncSoftware.
			' Both places must keep naming the same method for the unhook to match the hook.
			MyBase.PerformSetupSyncRelatedEntity(_software, AddressOf OnSoftwarePropertyChanged, "Software", SoftwarefieldEntity.Relations.SoftwareEntityUsingSoftwareid, True, New String() {})
		End Sub

		''' <summary>Handles property change events of properties in a related entity.</summary>
		''' <param name="sender"></param>
		''' <param name="e"></param>
		Private Sub OnSoftwarePropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs)
			' No property of Software triggers any action here. The method is still the one hooked
			' in SetupSyncSoftware and unhooked in DesetupSyncSoftware.
			Select Case e.PropertyName
				Case Else
			End Select
		End Sub

		''' <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		''' <param name="validator">The validator object for this SoftwarefieldEntity</param>
		''' <param name="fields">Fields of this entity</param>
		Protected Overridable Sub InitClassEmpty(ByVal validator As IValidator, ByVal fields As IEntityFields2)
			OnInitializing()
			' The fields object is installed first, because InitClassMembers and the key
			' assignment below both work against it.
			MyBase.Fields = fields
			MyBase.IsNew = True
			MyBase.Validator = validator
			' Members are reset before a new key is generated. Dependency injection and
			' OnInitClassMembersComplete therefore see an entity with no Software attached.
			InitClassMembers()
			' Every entity whose fields are in the New state gets a fresh GUID string as its
			' primary key, in the 36-character form such as
			' "3f2504e0-4f89-11d3-9a0c-0305e82c3301". Fields handed to the clone constructor in
			' another state keep the key they already hold.
			If Me.Fields.State = EntityState.New Then
				Me.Softwarefieldid = System.Guid.NewGuid().ToString()
			End If
			OnInitialized()
		End Sub

#End Region

#Region "Class Property Declarations"

		''' <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		Public Shared ReadOnly Property Relations() As SoftwarefieldRelations
			Get
				' A fresh relations object is returned on every call, and the sync code reads it
				' the same way each time.
				Return New SoftwarefieldRelations()
			End Get
		End Property

		''' <summary>The custom properties for this entity type.</summary>
		Public Shared ReadOnly Property CustomProperties As Dictionary(Of String, String)
			Get
				' This returns the shared dictionary itself, so a change made by one caller is
				' seen through every instance.
				Return SoftwarefieldEntity._customProperties
			End Get
		End Property

		''' <summary> Creates a new PrefetchPathElement2 object which contains all the information to prefetch the related entities of type 'Software' 
		''' for this entity. Add the object returned by this property to an existing PrefetchPath2 instance.</summary>
		Public Shared ReadOnly Property PrefetchPathSoftware As IPrefetchPathElement2
			Get
				' A fresh element is built on every read, so each prefetch path gets its own
				' instance. It uses the same SoftwareEntityUsingSoftwareid relation as the sync
				' code and is marked ManyToOne.
				Return New SD.LLBLGen.Pro.ORMSupportClasses.PrefetchPathElement2(New SolnoBex.Data.HelperClasses.EntityCollection(SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(GetType(SolnoBex.Data.FactoryClasses.SoftwareEntityFactory))), SoftwarefieldEntity.Relations.SoftwareEntityUsingSoftwareid, 3, 2, 0, Nothing, Nothing, Nothing, Nothing, "Software", SD.LLBLGen.Pro.ORMSupportClasses.RelationType.ManyToOne)
			End Get
		End Property

		''' <summary>The custom properties for the type of this entity instance.</summary>
		<Browsable(False), XmlIgnore()> _
		Public Overrides ReadOnly Property CustomPropertiesOfType As Dictionary(Of String, String)
			Get
				' This is the instance view of the shared dictionary; every entity of this type
				' returns the same object.
				Return SoftwarefieldEntity.CustomProperties
			End Get
		End Property

		''' <summary>The custom properties for the fields of this entity type.</summary>
		Public Shared ReadOnly Property FieldsCustomProperties As Dictionary(Of String, Dictionary(Of String, String))
			Get
				' The per-field dictionaries are returned as is too. Their keys are exactly the
				' names added in SetupCustomPropertyHashtables.
				Return SoftwarefieldEntity._fieldsCustomProperties
			End Get
		End Property

		''' <summary>The custom properties for the fields of the type of this entity instance.</summary>
		<Browsable(False), XmlIgnore()> _
		Public Overrides ReadOnly Property FieldsCustomPropertiesOfType As Dictionary(Of String, Dictionary(Of String, String))
			Get
				' Same shared object as FieldsCustomProperties, whichever instance it is read
				' through.
				Return SoftwarefieldEntity.FieldsCustomProperties
			End Get
		End Property

		''' <summary> The Text1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text1 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text1, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text1, value)
			End Set
		End Property
		''' <summary> The Text2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text2 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text2, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text2, value)
			End Set
		End Property
		''' <summary> The Text3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text3 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text3, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text3, value)
			End Set
		End Property
		''' <summary> The Text4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text4 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text4, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text4, value)
			End Set
		End Property
		''' <summary> The Text5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text5 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text5, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text5, value)
			End Set
		End Property
		''' <summary> The Text6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text6 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text6, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text6, value)
			End Set
		End Property
		''' <summary> The Text7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text7 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text7, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text7, value)
			End Set
		End Property
		''' <summary> The Text8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text8 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text8, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text8, value)
			End Set
		End Property
		''' <summary> The Text9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text9 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text9, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text9, value)
			End Set
		End Property
		''' <summary> The Text10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text10 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text10, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text10, value)
			End Set
		End Property
		''' <summary> The Text11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text11 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text11, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text11, value)
			End Set
		End Property
		''' <summary> The Text12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text12 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text12, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text12, value)
			End Set
		End Property
		''' <summary> The Text13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text13 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text13, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text13, value)
			End Set
		End Property
		''' <summary> The Text14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text14 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text14, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text14, value)
			End Set
		End Property
		''' <summary> The Text15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text15 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text15, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text15, value)
			End Set
		End Property
		''' <summary> The Text16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text16 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text16, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text16, value)
			End Set
		End Property
		''' <summary> The Text17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text17 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text17, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text17, value)
			End Set
		End Property
		''' <summary> The Text18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text18 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text18, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text18, value)
			End Set
		End Property
		''' <summary> The Text19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text19 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text19, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text19, value)
			End Set
		End Property
		''' <summary> The Text20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text20 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text20, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text20, value)
			End Set
		End Property
		''' <summary> The Text21 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text21 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text21, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text21, value)
			End Set
		End Property
		''' <summary> The Text22 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text22 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text22, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text22, value)
			End Set
		End Property
		''' <summary> The Text23 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text23 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text23, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text23, value)
			End Set
		End Property
		''' <summary> The Text24 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text24 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text24, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text24, value)
			End Set
		End Property
		''' <summary> The Text25 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text25 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text25, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text25, value)
			End Set
		End Property
		''' <summary> The Text26 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text26 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text26, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text26, value)
			End Set
		End Property
		''' <summary> The Text27 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text27 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text27, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text27, value)
			End Set
		End Property
		''' <summary> The Text28 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text28 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text28, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text28, value)
			End Set
		End Property
		''' <summary> The Text29 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text29 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text29, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text29, value)
			End Set
		End Property
		''' <summary> The Text30 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text30 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text30, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text30, value)
			End Set
		End Property
		''' <summary> The Text31 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text31 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text31, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text31, value)
			End Set
		End Property
		''' <summary> The Text32 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text32 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text32, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text32, value)
			End Set
		End Property
		''' <summary> The Text33 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text33 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text33, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text33, value)
			End Set
		End Property
		''' <summary> The Text34 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text34 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text34, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text34, value)
			End Set
		End Property
		''' <summary> The Text35 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text35 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text35, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text35, value)
			End Set
		End Property
		''' <summary> The Text36 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text36 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text36, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text36, value)
			End Set
		End Property
		''' <summary> The Text37 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text37 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text37, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text37, value)
			End Set
		End Property
		''' <summary> The Text38 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text38 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text38, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text38, value)
			End Set
		End Property
		''' <summary> The Text39 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text39 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text39, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text39, value)
			End Set
		End Property
		''' <summary> The Text40 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text40 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text40, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text40, value)
			End Set
		End Property
		''' <summary> The Text41 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text41 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text41, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text41, value)
			End Set
		End Property
		''' <summary> The Text42 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text42 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text42, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text42, value)
			End Set
		End Property
		''' <summary> The Text43 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text43 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text43, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text43, value)
			End Set
		End Property
		''' <summary> The Text44 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text44 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text44, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text44, value)
			End Set
		End Property
		''' <summary> The Text45 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text45 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text45, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text45, value)
			End Set
		End Property
		''' <summary> The Text46 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text46 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text46, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text46, value)
			End Set
		End Property
		''' <summary> The Text47 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text47 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text47, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text47, value)
			End Set
		End Property
		''' <summary> The Text48 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text48 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text48, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text48, value)
			End Set
		End Property
		''' <summary> The Text49 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text49 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text49, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text49, value)
			End Set
		End Property
		''' <summary> The Text50 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text50 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text50, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text50, value)
			End Set
		End Property
		''' <summary> The Text51 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text51 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text51, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text51, value)
			End Set
		End Property
		''' <summary> The Text52 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text52 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text52, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text52, value)
			End Set
		End Property
		''' <summary> The Text53 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text53 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text53, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text53, value)
			End Set
		End Property
		''' <summary> The Text54 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text54 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text54, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text54, value)
			End Set
		End Property
		''' <summary> The Text55 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text55 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text55, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text55, value)
			End Set
		End Property
		''' <summary> The Text56 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text56 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text56, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text56, value)
			End Set
		End Property
		''' <summary> The Text57 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text57 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text57, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text57, value)
			End Set
		End Property
		''' <summary> The Text58 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text58 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text58, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text58, value)
			End Set
		End Property
		''' <summary> The Text59 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text59 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text59, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text59, value)
			End Set
		End Property
		''' <summary> The Text60 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text60 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text60, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text60, value)
			End Set
		End Property
		''' <summary> The Text61 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text61 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text61, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text61, value)
			End Set
		End Property
		''' <summary> The Text62 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text62 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text62, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text62, value)
			End Set
		End Property
		''' <summary> The Text63 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text63 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text63, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text63, value)
			End Set
		End Property
		''' <summary> The Text64 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text64 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text64, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text64, value)
			End Set
		End Property
		''' <summary> The Text65 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text65 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text65, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text65, value)
			End Set
		End Property
		''' <summary> The Text66 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text66 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text66, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text66, value)
			End Set
		End Property
		''' <summary> The Text67 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text67 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text67, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text67, value)
			End Set
		End Property
		''' <summary> The Text68 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text68 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text68, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text68, value)
			End Set
		End Property
		''' <summary> The Text69 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text69 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text69, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text69, value)
			End Set
		End Property
		''' <summary> The Text70 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text70 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text70, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text70, value)
			End Set
		End Property
		''' <summary> The Text71 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text71 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text71, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text71, value)
			End Set
		End Property
		''' <summary> The Text72 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text72 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text72, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text72, value)
			End Set
		End Property
		''' <summary> The Text73 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text73 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text73, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text73, value)
			End Set
		End Property
		''' <summary> The Text74 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text74 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text74, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text74, value)
			End Set
		End Property
		''' <summary> The Text75 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text75 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text75, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text75, value)
			End Set
		End Property
		''' <summary> The Text76 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text76 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text76, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text76, value)
			End Set
		End Property
		''' <summary> The Text77 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text77 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text77, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text77, value)
			End Set
		End Property
		''' <summary> The Text78 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text78 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text78, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text78, value)
			End Set
		End Property
		''' <summary> The Text79 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text79 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text79, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text79, value)
			End Set
		End Property
		''' <summary> The Text80 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text80 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text80, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text80, value)
			End Set
		End Property
		''' <summary> The Text81 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text81 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text81, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text81, value)
			End Set
		End Property
		''' <summary> The Text82 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text82 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text82, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text82, value)
			End Set
		End Property
		''' <summary> The Text83 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text83 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text83, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text83, value)
			End Set
		End Property
		''' <summary> The Text84 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text84 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text84, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text84, value)
			End Set
		End Property
		''' <summary> The Text85 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text85 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text85, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text85, value)
			End Set
		End Property
		''' <summary> The Text86 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text86 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text86, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text86, value)
			End Set
		End Property
		''' <summary> The Text87 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text87 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text87, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text87, value)
			End Set
		End Property
		''' <summary> The Text88 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text88 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text88, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text88, value)
			End Set
		End Property
		''' <summary> The Text89 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text89 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text89, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text89, value)
			End Set
		End Property
		''' <summary> The Text90 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Text90 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Text90, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Text90, value)
			End Set
		End Property
		''' <summary> The Number1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number1 As System.Double
			Get
				' Number fields are Double, not a nullable type, and GetValue is called with True
				' as its second argument. A field that is null in storage therefore comes back as
				' a plain Double instead of Nothing. Use TestCurrentFieldValueForNull to tell a
				' stored null from a real value.
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number1, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number1, value)
			End Set
		End Property
		''' <summary> The Number2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number2 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number2, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number2, value)
			End Set
		End Property
		''' <summary> The Number3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number3 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number3, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number3, value)
			End Set
		End Property
		''' <summary> The Number4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number4 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number4, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number4, value)
			End Set
		End Property
		''' <summary> The Number5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number5 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number5, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number5, value)
			End Set
		End Property
		''' <summary> The Number6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number6 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number6, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number6, value)
			End Set
		End Property
		''' <summary> The Number7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number7 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number7, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number7, value)
			End Set
		End Property
		''' <summary> The Number8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number8 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number8, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number8, value)
			End Set
		End Property
		''' <summary> The Number9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number9 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number9, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number9, value)
			End Set
		End Property
		''' <summary> The Number10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number10 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number10, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number10, value)
			End Set
		End Property
		''' <summary> The Number11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number11 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number11, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number11, value)
			End Set
		End Property
		''' <summary> The Number12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number12 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number12, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number12, value)
			End Set
		End Property
		''' <summary> The Number13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number13 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number13, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number13, value)
			End Set
		End Property
		''' <summary> The Number14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number14 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number14, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number14, value)
			End Set
		End Property
		''' <summary> The Number15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number15 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number15, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number15, value)
			End Set
		End Property
		''' <summary> The Number16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number16 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number16, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number16, value)
			End Set
		End Property
		''' <summary> The Number17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number17 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number17, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number17, value)
			End Set
		End Property
		''' <summary> The Number18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number18 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number18, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number18, value)
			End Set
		End Property
		''' <summary> The Number19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number19 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number19, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number19, value)
			End Set
		End Property
		''' <summary> The Number20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number20 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number20, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number20, value)
			End Set
		End Property
		''' <summary> The Number21 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number21 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number21, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number21, value)
			End Set
		End Property
		''' <summary> The Number22 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number22 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number22, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number22, value)
			End Set
		End Property
		''' <summary> The Number23 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number23 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number23, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number23, value)
			End Set
		End Property
		''' <summary> The Number24 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number24 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number24, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number24, value)
			End Set
		End Property
		''' <summary> The Number25 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number25 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number25, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number25, value)
			End Set
		End Property
		''' <summary> The Number26 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number26 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number26, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number26, value)
			End Set
		End Property
		''' <summary> The Number27 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number27 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number27, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number27, value)
			End Set
		End Property
		''' <summary> The Number28 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number28 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number28, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number28, value)
			End Set
		End Property
		''' <summary> The Number29 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number29 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number29, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number29, value)
			End Set
		End Property
		''' <summary> The Number30 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number30 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number30, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number30, value)
			End Set
		End Property
		''' <summary> The Number31 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number31 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number31, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number31, value)
			End Set
		End Property
		''' <summary> The Number32 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number32 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number32, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number32, value)
			End Set
		End Property
		''' <summary> The Number33 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number33 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number33, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number33, value)
			End Set
		End Property
		''' <summary> The Number34 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number34 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number34, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number34, value)
			End Set
		End Property
		''' <summary> The Number35 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number35 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number35, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number35, value)
			End Set
		End Property
		''' <summary> The Number36 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number36 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number36, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number36, value)
			End Set
		End Property
		''' <summary> The Number37 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number37 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number37, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number37, value)
			End Set
		End Property
		''' <summary> The Number38 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number38 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number38, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number38, value)
			End Set
		End Property
		''' <summary> The Number39 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number39 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number39, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number39, value)
			End Set
		End Property
		''' <summary> The Number40 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Number40 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Number40, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Number40, value)
			End Set
		End Property
		''' <summary> The Memo1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo1 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo1, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo1, value)
			End Set
		End Property
		''' <summary> The Memo2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo2 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo2, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo2, value)
			End Set
		End Property
		''' <summary> The Memo3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo3 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo3, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo3, value)
			End Set
		End Property
		''' <summary> The Memo4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo4 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo4, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo4, value)
			End Set
		End Property
		''' <summary> The Memo5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo5 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo5, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo5, value)
			End Set
		End Property
		''' <summary> The Memo6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo6 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo6, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo6, value)
			End Set
		End Property
		''' <summary> The Memo7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo7 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo7, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo7, value)
			End Set
		End Property
		''' <summary> The Memo8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo8 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo8, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo8, value)
			End Set
		End Property
		''' <summary> The Memo9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo9 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo9, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo9, value)
			End Set
		End Property
		''' <summary> The Memo10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo10 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo10, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo10, value)
			End Set
		End Property
		''' <summary> The Memo11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo11 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo11, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo11, value)
			End Set
		End Property
		''' <summary> The Memo12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo12 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo12, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo12, value)
			End Set
		End Property
		''' <summary> The Memo13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo13 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo13, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo13, value)
			End Set
		End Property
		''' <summary> The Memo14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo14 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo14, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo14, value)
			End Set
		End Property
		''' <summary> The Memo15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo15 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo15, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo15, value)
			End Set
		End Property
		''' <summary> The Memo16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo16 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo16, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo16, value)
			End Set
		End Property
		''' <summary> The Memo17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo17 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo17, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo17, value)
			End Set
		End Property
		''' <summary> The Memo18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo18 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo18, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo18, value)
			End Set
		End Property
		''' <summary> The Memo19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo19 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo19, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo19, value)
			End Set
		End Property
		''' <summary> The Memo20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Memo20 As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Memo20, True), System.String)
			End Get
			Set(ByVal value As System.String)
				MyBase.SetValue(SoftwarefieldFieldIndex.Memo20, value)
			End Set
		End Property
		''' <summary> The Softwarefieldid property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Softwarefieldid As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Softwarefieldid, True), System.String)
			End Get
			Set(ByVal value As System.String)
				' This is the primary key. A new entity already carries a generated GUID string
				' from InitClassEmpty, so setting this replaces that key.
				MyBase.SetValue(SoftwarefieldFieldIndex.Softwarefieldid, value)
			End Set
		End Property
		''' <summary> The Softwareid property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Softwareid As System.String
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Softwareid, True), System.String)
			End Get
			Set(ByVal value As System.String)
				' This is the foreign key to Software. A change to it is what
				' PerformDesyncSetupFKFieldChange reacts to when it drops the held Software.
				MyBase.SetValue(SoftwarefieldFieldIndex.Softwareid, value)
			End Set
		End Property
		''' <summary> The Currency1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency1 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency1, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency1, value)
			End Set
		End Property
		''' <summary> The Currency2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency2 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency2, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency2, value)
			End Set
		End Property
		''' <summary> The Currency3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency3 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency3, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency3, value)
			End Set
		End Property
		''' <summary> The Currency4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency4 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency4, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency4, value)
			End Set
		End Property
		''' <summary> The Currency5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency5 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency5, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency5, value)
			End Set
		End Property
		''' <summary> The Currency6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency6 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency6, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency6, value)
			End Set
		End Property
		''' <summary> The Currency7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency7 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency7, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency7, value)
			End Set
		End Property
		''' <summary> The Currency8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency8 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency8, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency8, value)
			End Set
		End Property
		''' <summary> The Currency9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency9 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency9, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency9, value)
			End Set
		End Property
		''' <summary> The Currency10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency10 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency10, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency10, value)
			End Set
		End Property
		''' <summary> The Currency11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency11 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency11, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency11, value)
			End Set
		End Property
		''' <summary> The Currency12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency12 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency12, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency12, value)
			End Set
		End Property
		''' <summary> The Currency13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency13 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency13, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency13, value)
			End Set
		End Property
		''' <summary> The Currency14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency14 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency14, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency14, value)
			End Set
		End Property
		''' <summary> The Currency15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency15 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency15, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency15, value)
			End Set
		End Property
		''' <summary> The Currency16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency16 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency16, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency16, value)
			End Set
		End Property
		''' <summary> The Currency17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency17 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency17, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency17, value)
			End Set
		End Property
		''' <summary> The Currency18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency18 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency18, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency18, value)
			End Set
		End Property
		''' <summary> The Currency19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency19 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency19, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency19, value)
			End Set
		End Property
		''' <summary> The Currency20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency20 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency20, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency20, value)
			End Set
		End Property
		''' <summary> The Currency21 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency21 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency21, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency21, value)
			End Set
		End Property
		''' <summary> The Currency22 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency22 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency22, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency22, value)
			End Set
		End Property
		''' <summary> The Currency23 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency23 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency23, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency23, value)
			End Set
		End Property
		''' <summary> The Currency24 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency24 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency24, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency24, value)
			End Set
		End Property
		''' <summary> The Currency25 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency25 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency25, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency25, value)
			End Set
		End Property
		''' <summary> The Currency26 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency26 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency26, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency26, value)
			End Set
		End Property
		''' <summary> The Currency27 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency27 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency27, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency27, value)
			End Set
		End Property
		''' <summary> The Currency28 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency28 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency28, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency28, value)
			End Set
		End Property
		''' <summary> The Currency29 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency29 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency29, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency29, value)
			End Set
		End Property
		''' <summary> The Currency30 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency30 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency30, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency30, value)
			End Set
		End Property
		''' <summary> The Currency31 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency31 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency31, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency31, value)
			End Set
		End Property
		''' <summary> The Currency32 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency32 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency32, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency32, value)
			End Set
		End Property
		''' <summary> The Currency33 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency33 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency33, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency33, value)
			End Set
		End Property
		''' <summary> The Currency34 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency34 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency34, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency34, value)
			End Set
		End Property
		''' <summary> The Currency35 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency35 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency35, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency35, value)
			End Set
		End Property
		''' <summary> The Currency36 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency36 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency36, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency36, value)
			End Set
		End Property
		''' <summary> The Currency37 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency37 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency37, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency37, value)
			End Set
		End Property
		''' <summary> The Currency38 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency38 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency38, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency38, value)
			End Set
		End Property
		''' <summary> The Currency39 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency39 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency39, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency39, value)
			End Set
		End Property
		''' <summary> The Currency40 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Currency40 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Currency40, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Currency40, value)
			End Set
		End Property
		''' <summary> The Percentage1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage1 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage1, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage1, value)
			End Set
		End Property
		''' <summary> The Percentage2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage2 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage2, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage2, value)
			End Set
		End Property
		''' <summary> The Percentage3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage3 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage3, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage3, value)
			End Set
		End Property
		''' <summary> The Percentage4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage4 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage4, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage4, value)
			End Set
		End Property
		''' <summary> The Percentage5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage5 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage5, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage5, value)
			End Set
		End Property
		''' <summary> The Percentage6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage6 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage6, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage6, value)
			End Set
		End Property
		''' <summary> The Percentage7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage7 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage7, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage7, value)
			End Set
		End Property
		''' <summary> The Percentage8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage8 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage8, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage8, value)
			End Set
		End Property
		''' <summary> The Percentage9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage9 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage9, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage9, value)
			End Set
		End Property
		''' <summary> The Percentage10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage10 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage10, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage10, value)
			End Set
		End Property
		''' <summary> The Percentage11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage11 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage11, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage11, value)
			End Set
		End Property
		''' <summary> The Percentage12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage12 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage12, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage12, value)
			End Set
		End Property
		''' <summary> The Percentage13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage13 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage13, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage13, value)
			End Set
		End Property
		''' <summary> The Percentage14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage14 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage14, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage14, value)
			End Set
		End Property
		''' <summary> The Percentage15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage15 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage15, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage15, value)
			End Set
		End Property
		''' <summary> The Percentage16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage16 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage16, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage16, value)
			End Set
		End Property
		''' <summary> The Percentage17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage17 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage17, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage17, value)
			End Set
		End Property
		''' <summary> The Percentage18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage18 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage18, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage18, value)
			End Set
		End Property
		''' <summary> The Percentage19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage19 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage19, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage19, value)
			End Set
		End Property
		''' <summary> The Percentage20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage20 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage20, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage20, value)
			End Set
		End Property
		''' <summary> The Percentage21 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage21 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage21, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage21, value)
			End Set
		End Property
		''' <summary> The Percentage22 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage22 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage22, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage22, value)
			End Set
		End Property
		''' <summary> The Percentage23 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage23 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage23, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage23, value)
			End Set
		End Property
		''' <summary> The Percentage24 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage24 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage24, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage24, value)
			End Set
		End Property
		''' <summary> The Percentage25 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage25 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage25, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage25, value)
			End Set
		End Property
		''' <summary> The Percentage26 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage26 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage26, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage26, value)
			End Set
		End Property
		''' <summary> The Percentage27 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage27 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage27, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage27, value)
			End Set
		End Property
		''' <summary> The Percentage28 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage28 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage28, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage28, value)
			End Set
		End Property
		''' <summary> The Percentage29 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage29 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage29, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage29, value)
			End Set
		End Property
		''' <summary> The Percentage30 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage30 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage30, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage30, value)
			End Set
		End Property
		''' <summary> The Percentage31 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage31 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage31, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage31, value)
			End Set
		End Property
		''' <summary> The Percentage32 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage32 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage32, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage32, value)
			End Set
		End Property
		''' <summary> The Percentage33 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage33 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage33, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage33, value)
			End Set
		End Property
		''' <summary> The Percentage34 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage34 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage34, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage34, value)
			End Set
		End Property
		''' <summary> The Percentage35 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage35 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage35, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage35, value)
			End Set
		End Property
		''' <summary> The Percentage36 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage36 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage36, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage36, value)
			End Set
		End Property
		''' <summary> The Percentage37 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage37 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage37, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage37, value)
			End Set
		End Property
		''' <summary> The Percentage38 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage38 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage38, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage38, value)
			End Set
		End Property
		''' <summary> The Percentage39 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage39 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage39, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage39, value)
			End Set
		End Property
		''' <summary> The Percentage40 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Percentage40 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Percentage40, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Percentage40, value)
			End Set
		End Property
		''' <summary> The Decimal1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal1 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal1, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal1, value)
			End Set
		End Property
		''' <summary> The Decimal2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal2 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal2, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal2, value)
			End Set
		End Property
		''' <summary> The Decimal3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal3 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal3, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal3, value)
			End Set
		End Property
		''' <summary> The Decimal4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal4 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal4, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal4, value)
			End Set
		End Property
		''' <summary> The Decimal5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal5 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal5, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal5, value)
			End Set
		End Property
		''' <summary> The Decimal6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal6 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal6, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal6, value)
			End Set
		End Property
		''' <summary> The Decimal7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal7 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal7, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal7, value)
			End Set
		End Property
		''' <summary> The Decimal8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal8 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal8, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal8, value)
			End Set
		End Property
		''' <summary> The Decimal9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal9 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal9, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal9, value)
			End Set
		End Property
		''' <summary> The Decimal10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal10 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal10, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal10, value)
			End Set
		End Property
		''' <summary> The Decimal11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal11 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal11, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal11, value)
			End Set
		End Property
		''' <summary> The Decimal12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal12 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal12, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal12, value)
			End Set
		End Property
		''' <summary> The Decimal13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal13 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal13, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal13, value)
			End Set
		End Property
		''' <summary> The Decimal14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal14 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal14, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal14, value)
			End Set
		End Property
		''' <summary> The Decimal15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal15 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal15, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal15, value)
			End Set
		End Property
		''' <summary> The Decimal16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal16 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal16, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal16, value)
			End Set
		End Property
		''' <summary> The Decimal17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal17 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal17, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal17, value)
			End Set
		End Property
		''' <summary> The Decimal18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal18 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal18, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal18, value)
			End Set
		End Property
		''' <summary> The Decimal19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal19 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal19, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal19, value)
			End Set
		End Property
		''' <summary> The Decimal20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal20 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal20, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal20, value)
			End Set
		End Property
		''' <summary> The Decimal21 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal21 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal21, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal21, value)
			End Set
		End Property
		''' <summary> The Decimal22 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal22 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal22, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal22, value)
			End Set
		End Property
		''' <summary> The Decimal23 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal23 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal23, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal23, value)
			End Set
		End Property
		''' <summary> The Decimal24 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal24 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal24, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal24, value)
			End Set
		End Property
		''' <summary> The Decimal25 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal25 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal25, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal25, value)
			End Set
		End Property
		''' <summary> The Decimal26 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal26 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal26, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal26, value)
			End Set
		End Property
		''' <summary> The Decimal27 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal27 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal27, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal27, value)
			End Set
		End Property
		''' <summary> The Decimal28 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal28 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal28, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal28, value)
			End Set
		End Property
		''' <summary> The Decimal29 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal29 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal29, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal29, value)
			End Set
		End Property
		''' <summary> The Decimal30 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal30 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal30, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal30, value)
			End Set
		End Property
		''' <summary> The Decimal31 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal31 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal31, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal31, value)
			End Set
		End Property
		''' <summary> The Decimal32 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal32 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal32, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal32, value)
			End Set
		End Property
		''' <summary> The Decimal33 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal33 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal33, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal33, value)
			End Set
		End Property
		''' <summary> The Decimal34 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal34 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal34, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal34, value)
			End Set
		End Property
		''' <summary> The Decimal35 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal35 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal35, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal35, value)
			End Set
		End Property
		''' <summary> The Decimal36 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal36 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal36, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal36, value)
			End Set
		End Property
		''' <summary> The Decimal37 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal37 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal37, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal37, value)
			End Set
		End Property
		''' <summary> The Decimal38 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal38 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal38, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal38, value)
			End Set
		End Property
		''' <summary> The Decimal39 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal39 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal39, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal39, value)
			End Set
		End Property
		''' <summary> The Decimal40 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Decimal40 As System.Double
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Decimal40, True), System.Double)
			End Get
			Set(ByVal value As System.Double)
				MyBase.SetValue(SoftwarefieldFieldIndex.Decimal40, value)
			End Set
		End Property
		''' <summary> The Date1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date1 As System.DateTime
			Get
				' DateTime is a value type, so a null Date field cannot come back as Nothing.
				' Check TestCurrentFieldValueForNull before treating the result as a real date.
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date1, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date1, value)
			End Set
		End Property
		''' <summary> The Date2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date2 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date2, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date2, value)
			End Set
		End Property
		''' <summary> The Date3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date3 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date3, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date3, value)
			End Set
		End Property
		''' <summary> The Date4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date4 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date4, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date4, value)
			End Set
		End Property
		''' <summary> The Date5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date5 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date5, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date5, value)
			End Set
		End Property
		''' <summary> The Date6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date6 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date6, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date6, value)
			End Set
		End Property
		''' <summary> The Date7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date7 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date7, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date7, value)
			End Set
		End Property
		''' <summary> The Date8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date8 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date8, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date8, value)
			End Set
		End Property
		''' <summary> The Date9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date9 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date9, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date9, value)
			End Set
		End Property
		''' <summary> The Date10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date10 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date10, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date10, value)
			End Set
		End Property
		''' <summary> The Date11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date11 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date11, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date11, value)
			End Set
		End Property
		''' <summary> The Date12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date12 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date12, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date12, value)
			End Set
		End Property
		''' <summary> The Date13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date13 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date13, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date13, value)
			End Set
		End Property
		''' <summary> The Date14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date14 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date14, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date14, value)
			End Set
		End Property
		''' <summary> The Date15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date15 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date15, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date15, value)
			End Set
		End Property
		''' <summary> The Date16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date16 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date16, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date16, value)
			End Set
		End Property
		''' <summary> The Date17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date17 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date17, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date17, value)
			End Set
		End Property
		''' <summary> The Date18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date18 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date18, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date18, value)
			End Set
		End Property
		''' <summary> The Date19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date19 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date19, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date19, value)
			End Set
		End Property
		''' <summary> The Date20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date20 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date20, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date20, value)
			End Set
		End Property
		''' <summary> The Date21 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date21 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date21, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date21, value)
			End Set
		End Property
		''' <summary> The Date22 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date22 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date22, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date22, value)
			End Set
		End Property
		''' <summary> The Date23 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date23 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date23, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date23, value)
			End Set
		End Property
		''' <summary> The Date24 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date24 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date24, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date24, value)
			End Set
		End Property
		''' <summary> The Date25 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date25 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date25, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date25, value)
			End Set
		End Property
		''' <summary> The Date26 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date26 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date26, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date26, value)
			End Set
		End Property
		''' <summary> The Date27 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date27 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date27, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date27, value)
			End Set
		End Property
		''' <summary> The Date28 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date28 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date28, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date28, value)
			End Set
		End Property
		''' <summary> The Date29 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date29 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date29, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date29, value)
			End Set
		End Property
		''' <summary> The Date30 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date30 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date30, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date30, value)
			End Set
		End Property
		''' <summary> The Date31 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date31 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date31, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date31, value)
			End Set
		End Property
		''' <summary> The Date32 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date32 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date32, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date32, value)
			End Set
		End Property
		''' <summary> The Date33 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date33 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date33, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date33, value)
			End Set
		End Property
		''' <summary> The Date34 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date34 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date34, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date34, value)
			End Set
		End Property
		''' <summary> The Date35 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date35 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date35, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date35, value)
			End Set
		End Property
		''' <summary> The Date36 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date36 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date36, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date36, value)
			End Set
		End Property
		''' <summary> The Date37 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date37 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date37, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date37, value)
			End Set
		End Property
		''' <summary> The Date38 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date38 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date38, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date38, value)
			End Set
		End Property
		''' <summary> The Date39 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date39 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date39, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date39, value)
			End Set
		End Property
		''' <summary> The Date40 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Date40 As System.DateTime
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Date40, True), System.DateTime)
			End Get
			Set(ByVal value As System.DateTime)
				MyBase.SetValue(SoftwarefieldFieldIndex.Date40, value)
			End Set
		End Property
		''' <summary> The Picture1 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture1 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture1, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture1, value)
			End Set
		End Property
		''' <summary> The Picture2 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture2 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture2, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture2, value)
			End Set
		End Property
		''' <summary> The Picture3 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture3 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture3, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture3, value)
			End Set
		End Property
		''' <summary> The Picture4 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture4 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture4, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture4, value)
			End Set
		End Property
		''' <summary> The Picture5 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture5 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture5, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture5, value)
			End Set
		End Property
		''' <summary> The Picture6 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture6 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture6, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture6, value)
			End Set
		End Property
		''' <summary> The Picture7 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture7 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture7, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture7, value)
			End Set
		End Property
		''' <summary> The Picture8 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture8 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture8, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture8, value)
			End Set
		End Property
		''' <summary> The Picture9 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture9 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture9, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture9, value)
			End Set
		End Property
		''' <summary> The Picture10 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture10 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture10, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture10, value)
			End Set
		End Property
		''' <summary> The Picture11 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture11 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture11, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture11, value)
			End Set
		End Property
		''' <summary> The Picture12 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture12 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture12, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture12, value)
			End Set
		End Property
		''' <summary> The Picture13 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture13 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture13, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture13, value)
			End Set
		End Property
		''' <summary> The Picture14 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture14 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture14, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture14, value)
			End Set
		End Property
		''' <summary> The Picture15 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture15 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture15, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture15, value)
			End Set
		End Property
		''' <summary> The Picture16 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture16 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture16, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture16, value)
			End Set
		End Property
		''' <summary> The Picture17 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture17 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture17, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture17, value)
			End Set
		End Property
		''' <summary> The Picture18 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture18 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture18, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture18, value)
			End Set
		End Property
		''' <summary> The Picture19 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture19 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture19, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture19, value)
			End Set
		End Property
		''' <summary> The Picture20 property of the Entity Softwarefield<br/><br/></summary>
		Public Overridable Property Picture20 As System.Byte()
			Get
				Return CType(MyBase.GetValue(SoftwarefieldFieldIndex.Picture20, True), System.Byte())
			End Get
			Set(ByVal value As System.Byte())
				MyBase.SetValue(SoftwarefieldFieldIndex.Picture20, value)
			End Set
		End Property

		''' <summary> Gets / sets related entity of type 'SoftwareEntity' which has to be set using a fetch action earlier. If no related entity
		''' is set for this property, Nothing is returned. </summary>
		<Browsable(False)> _
		Public Overridable Property Software() As SoftwareEntity
			Get
				' Returns Nothing until a Software is attached through SetRelatedEntity or
				' restored by deserialization.
				Return _software
			End Get
			Set(ByVal value As SoftwareEntity)
				' While the entity is being deserialized, the link is set up on this side only,
				' without calling into the Software entity. Outside deserialization, the change
				' goes through the Software side with the name "Softwarefield".
				' DesetupSyncSoftware gives that same name when it signals the related entity.
				If Me.IsDeserializing Then
					Me.SetupSyncSoftware(value)
				Else
					' Assigning Nothing while no Software is held does nothing. Otherwise the
					' current Software is asked to release this entity.
					If value Is Nothing Then
						If Not _software Is Nothing Then
							_software.UnsetRelatedEntity(Me, "Softwarefield")
						End If
					Else
						' Outside deserialization this setter never assigns _software itself. That
						' member changes only in SetupSyncSoftware, DesetupSyncSoftware,
						' InitClassMembers and the deserialization constructor. So a non-Nothing
						' value shows up in the getter only once SetRelatedEntity is called on
						' this entity with "Software".
						CType(value, IEntity2).SetRelatedEntity(Me, "Softwarefield")
					End If
				End If
			End Set
		End Property

		''' <summary> Gets the type of the hierarchy this entity is in. </summary>
		<XmlIgnore(), Browsable(False)> _
		Protected Overrides ReadOnly Property LLBLGenProIsInHierarchyOfType() As SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType
			Get
				Return SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType.None
			End Get
		End Property

		''' <summary> Gets or sets a value indicating whether this entity is a subtype</summary>
		<Browsable(False), XmlIgnore()> _
		Protected Overrides ReadOnly Property LLBLGenProIsSubType() As Boolean
			Get
				' Always False; the entity stands alone, as LLBLGenProIsInHierarchyOfType also
				' reports.
				Return False
			End Get
		End Property

		''' <summary>Returns the EntityType enum value for this entity.</summary>
		<XmlIgnore(), Browsable(False)> _
		Public Overrides ReadOnly Property LLBLGenProEntityTypeValue() As Integer
			Get
				Return 3
			End Get
		End Property

#End Region

#Region "Custom Entity Code"
        ' __LLBLGENPRO_USER_CODE_REGION_START CustomEntityCode
        ' __LLBLGENPRO_USER_CODE_REGION_END

#End Region

	End Class
End Namespace
