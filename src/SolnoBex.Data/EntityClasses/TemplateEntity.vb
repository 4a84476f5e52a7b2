Imports System
Imports System.Collections.Generic
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports SD.LLBLGen.Pro.ORMSupportClasses

Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.HelperClasses

Namespace EntityClasses
    ''' <summary>
    '''Entity class which represents the entity 'Template'.
    ''' </summary>
    <System.Serializable()> _
    Public Class TemplateEntity
        Inherits CommonEntityBase

#Region "Class Member Declarations"
        Private Shared _customProperties As Dictionary(Of String, String)
        Private Shared _fieldsCustomProperties As Dictionary(Of String, Dictionary(Of String, String))
#End Region

        ''' <summary>
        ''' Static CTor for setting up custom property hashtables.
        ''' </summary>
        Shared Sub New()
            ' Runs once, before the first instance or shared member is used, so the custom
            ' property dictionaries exist before any entity can read them.
            SetupCustomPropertyHashtables()
        End Sub

        ''' <summary>
        ''' Default constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("TemplateEntity")

            ' CreateFields is Overridable and is called from this constructor, so an override runs
            ' before a subclass constructor body and must not rely on that subclass's own fields.
            InitClassEmpty(Nothing, CreateFields())
        End Sub

        ''' <summary> CTor</summary>
        ''' <param name="fields">Fields object to set as the fields for this entity.</param>
        Public Sub New(ByVal fields As IEntityFields2)
            MyBase.New("TemplateEntity")
            Me.SetName("TemplateEntity")

            ' The fields object is used as given, so the caller decides its contents and state; no
            ' fields are created here.
            InitClassEmpty(Nothing, fields)
        End Sub
        ''' <summary>
        ''' CTor
        ''' </summary>
        ''' <param name="validator">The custom validator object for this TemplateEntity</param>
        Public Sub New(ByVal validator As IValidator)
            MyBase.New("TemplateEntity")

            InitClassEmpty(validator, CreateFields())
        End Sub

        ''' <summary>CTor</summary>
        ''' <param name="templateid">PK value for Template which data should be fetched into this Template object</param>
        Public Sub New(ByVal templateid As String)
            MyBase.New("TemplateEntity")

            InitClassEmpty(Nothing, CreateFields())
            ' The key is assigned only after InitClassEmpty has set Fields. Nothing is fetched
            ' here, and the entity stays marked as new.
            Me.Templateid = templateid
        End Sub
        ''' <summary>CTor</summary>
        ''' <param name="templateid">PK value for Template which data should be fetched into this Template object</param>
        ''' <param name="validator">The custom validator object for this TemplateEntity</param>
        Public Sub New(ByVal templateid As String, _
                      ByVal validator As IValidator)
            MyBase.New("TemplateEntity")

            InitClassEmpty(validator, CreateFields())
            ' Same order as the single-key constructor: fields and validator first, then the key.
            Me.Templateid = templateid
        End Sub
        ''' <summary>Protected CTor for deserialization</summary>
        <EditorBrowsable(EditorBrowsableState.Never)> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)

            ' Field info is reattached only when the optimization mode is not Fast; in Fast mode
            ' the base deserialization is left as it is.
            If SerializationHelper.Optimization <> SerializationOptimization.Fast Then
                MyBase.FixupDeserialization(FieldInfoProviderSingleton.GetInstance())
            End If

        End Sub

        ''' <summary>Performs the desync setup when an FK field has been changed.</summary>
        ''' <param name="fieldIndex">The fieldindex.</param>
        Protected Overrides Sub PerformDesyncSetupFKFieldChange(ByVal fieldIndex As Integer)
            ' Template has no foreign key fields, so every index falls through to the base class.
            Select Case CType(fieldIndex, TemplateFieldIndex)
                Case Else
                    MyBase.PerformDesyncSetupFKFieldChange(fieldIndex)
            End Select
        End Sub

        ''' <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
        ''' <param name="propertyName">Name of the property.</param>
        ''' <param name="entity">Entity to set as an related entity</param>
        ''' <remarks>Used by prefetch path logic.</remarks>
        <EditorBrowsable(EditorBrowsableState.Never)> _
        Public Overrides Sub SetRelatedEntityProperty(ByVal propertyName As String, ByVal entity As IEntity2)
            ' Template has no related-entity properties, so every name, including an unknown one
            ' or Nothing, is ignored.
            Select Case propertyName
                Case Else
                    Exit Select
            End Select
        End Sub

        ''' <summary>Checks if the relation mapped by the property name specified is a one way / single sided relation. If the passed in name is null, it
        ''' tests if the entity has a single sided / one way relation with at least one other entity.</summary>
        ''' <param name="propertyName">Name of the property.</param>
        ''' <returns>true if property name specified is a one way relation, or if the passed in property name is null, it returns true if the
        ''' entity has any one way relation, otherwise false.</returns>
        ''' <remarks>Used by prefetch path generation logic.</remarks>
        <EditorBrowsable(EditorBrowsableState.Never)> _
        Protected Overrides Function CheckOneWayRelations(ByVal propertyName As String) As Boolean
            ' No one-way relations are declared here, so the count stays 0 and both branches
            ' return the base class result.
            Dim toReturn As Integer = 0
            Select Case propertyName
                ' In Visual Basic an empty string also matches Case Nothing, so "" is handled like
                ' Nothing.
                Case Nothing
                    Return toReturn > 0 Or MyBase.CheckOneWayRelations(Nothing)
            End Select
            Return MyBase.CheckOneWayRelations(propertyName)
        End Function


        ''' <summary>
        ''' Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection. 
        ''' Replacement version of SetRelatedEntityProperty which is called when a referenced entity 
        ''' is re-fetched, to avoid that local delete actions set entity fields to NULL. 
        ''' Not recursive.
        ''' </summary>
        ''' <param name="relatedEntity">Entity to set as an related entity</param>
        ''' <remarks>Used by prefetch path logic.</remarks>
        <EditorBrowsable(EditorBrowsableState.Never)> _
        Public Overrides Sub SetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String)
            ' There are no related-entity fields, so any field name leaves the entity unchanged.
            Select Case fieldName
                Case Else
                    Exit Select
            End Select
        End Sub
        ''' <summary>
        ''' Unsets the related entity property to the entity specified. Reversed effect of SetRelatedEntity.
        ''' </summary>
        ''' <param name="relatedEntity">Entity to reverse assignment for as an related entity</param>
        ''' <remarks>  Not Recursive  </remarks>
        <EditorBrowsable(EditorBrowsableState.Never)> _
        Public Overrides Sub UnsetRelatedEntity(ByVal relatedEntity As IEntity2, ByVal fieldName As String, ByVal signalRelatedEntityManyToOne As Boolean)
            ' Same as SetRelatedEntity: no field name has a related entity to unset.
            Select Case fieldName
                Case Else
                    Exit Select
            End Select
        End Sub

        ''' <summary>Gets a list of all entities referenced by this entity, entities this entity depends on. These are entities referenced with foreign key fields.</summary>
        ''' <returns>List of entities this entity depends on</returns>
        ''' <remarks>Used by the Delete() method to be able to remove entities in an ordered way.</remarks>
        Public Overrides Function GetDependingRelatedEntities() As System.Collections.Generic.List(Of IEntity2)
            ' A new empty list is returned on each call, so delete ordering finds no entities this
            ' one depends on.
            Dim toReturn As New List(Of IEntity2)()

            Return toReturn
        End Function
        ''' <summary>Gets a list of all entities from which this entity references, entities which depend on this entity. These are entities referenced with depending referencing fields.</summary>
        ''' <returns>List of entities this entity depends on</returns>
        ''' <remarks>Used by the Delete() method to be able to remove entities in an ordered way.</remarks>
        Public Overrides Function GetDependentRelatedEntities() As System.Collections.Generic.List(Of IEntity2)
            ' Empty, because no entity depends on Template through a relation.
            Dim toReturn As New List(Of IEntity2)()

            Return toReturn
        End Function


        ''' <summary>Gets a list of all member entity collections, with their IEntityCollection2 instances so it can be manipulated.</summary>
        ''' <returns>List of member entity collections of this entity, empty list if there aren't any member entity collections</returns>
        Public Overrides Function GetMemberEntityCollections() As System.Collections.Generic.List(Of IEntityCollection2)
            ' Template owns no entity collections, so callers always receive a new, empty list.
            Dim toReturn As New List(Of IEntityCollection2)()

            Return toReturn
        End Function
        ''' <summary>
        ''' Serializes the data of this entity.
        ''' </summary>
        ''' <param name="info"></param>
        ''' <param name="context"></param>
        Public Overrides Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            If SerializationHelper.Optimization <> SerializationOptimization.Fast Then
                Dim relatedEntity As IEntity2
                Dim relatedCollection As IEntityCollection2 = Nothing
                relatedEntity = Nothing
            End If

            ' Always called, whatever the optimization mode, so the field data is written in every
            ' case.
            MyBase.GetObjectData(info, context)
        End Sub


        ''' <summary>Tests whether the original value of the field specified is null.</summary>
        ''' <param name="fieldIndex">the fieldindex</param>
        Public Function TestOriginalFieldValueForNull(ByVal fieldIndex As TemplateFieldIndex) As Boolean
            ' The enum value is used as a position in Fields. Only 0 (Templateid) and 1 (Layout)
            ' are field positions; AmountOfFields (2) is not.
            Return CType(Me.Fields(CInt(fieldIndex)), IEntityFieldCore).IsNull
        End Function

        ''' <summary>Tests whether the current value of the field specified is null.</summary>
        ''' <param name="fieldIndex">the fieldindex</param>
        Public Function TestCurrentFieldValueForNull(ByVal fieldIndex As TemplateFieldIndex) As Boolean
            ' Same index rule as TestOriginalFieldValueForNull.
            Return CheckIfCurrentFieldValueIsNull(CInt(fieldIndex))
        End Function


        ''' <summary>Gets the relations collection for all relations of this entity.</summary>
        ''' <remarks>Used by internally by the Framework.</remarks>
        Public Overrides Function GetAllRelations() As System.Collections.Generic.List(Of SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation)

            ' A new relations object is created on each call, and its list is always empty.
            Return New TemplateRelations().GetAllRelations()
        End Function

        ''' <summary>
        ''' Creates the fields object for this entity.
        ''' </summary>
        ''' <returns>An IEntityFields2 object.</returns>
        Protected Overridable Function CreateFields() As IEntityFields2
            ' A subclass may override this to supply other fields; it is called from the
            ' constructors.
            Return EntityFieldsFactory.CreateEntityFieldsObject(EntityType.TemplateEntity)
        End Function

        ''' <summary> CreateEntityFactory</summary>
        Protected Overrides Function CreateEntityFactory() As IEntityFactory2
            ' The factory is looked up by type instead of being created on every call.
            Return EntityFactoryCache2.GetEntityFactory(GetType(TemplateEntityFactory))
        End Function

        ''' <summary>Adds the member collections of this entity to a Queue instance.
        ''' Used internally by the SelfServicing eager loading process.</summary>
        ''' <remarks>Is one-level, so not recursive.</remarks>
        Protected Overrides Sub AddToMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
            ' No member collections of its own, so only the base class adds to the queue.
            MyBase.AddToMemberEntityCollectionsQueue(collectionsQueue)
        End Sub

        ''' <summary>Gets the member collections of this entity from a Queue instance.
        ''' Used internally by the SelfServicing eager loading process.</summary>
        ''' <remarks>Is one-level, so not recursive.</remarks>
        Protected Overrides Sub GetFromMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2))
            MyBase.GetFromMemberEntityCollectionsQueue(collectionsQueue)
        End Sub

        ''' <summary>Checks whether this entity has member collections which should be saved after this entity is saved. If so, it returns true,
        ''' false otherwise.</summary>
        ''' <returns>True if this entity has relations which have to be saved after this entity is saved, false otherwise.</returns>
        ''' <remarks>Relations are saved all in one action, hence only DataAction flags can be checked for the member relations of this entity</remarks>
        Protected Overrides Function HasPopulatedMemberEntityCollections() As Boolean


            ' No member collections here, so the answer comes from the base class alone.
            Return MyBase.HasPopulatedMemberEntityCollections()
        End Function

        ''' <summary>Creates entity collections + queues which are to be used for the SelfServicing based update/insert actions.</summary>
        ''' <param name="collectionsQueue">The collections queue.</param>
        ''' <param name="requiredQueue"></param>
        ''' <remarks>All required IEntityCollection instances are set as ActiveContext in the IEntityCollection instances.</remarks>
        Protected Overrides Sub CreateMemberEntityCollectionsQueue(ByVal collectionsQueue As Queue(Of IEntityCollection2), ByVal requiredQueue As Queue(Of Boolean))
            ' The base class fills both queues; nothing is added for Template.
            MyBase.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue)

            Dim toReturn As IEntityCollection2 = Nothing


        End Sub

        ''' <summary>
        ''' Creates the ITypeDefaultValue instance used by this entity to produce default values for fields.
        ''' </summary>
        ''' <returns>New instance of a type implementing ITypeDefaultValue.</returns>
        Protected Overrides Function CreateTypeDefaultValueProvider() As SD.LLBLGen.Pro.ORMSupportClasses.ITypeDefaultValue
            ' A new provider is created on each call.
            Return New TypeDefaultValue()
        End Function

        ''' <summary>
        ''' Gets all directly related data. This is data fetched through m:1 and 1:1 (when this is the PK side) relations and stored inside this entity. 
        ''' </summary>
        Public Overrides Function GetRelatedData() As System.Collections.Generic.Dictionary(Of String, Object)
            Dim toReturn As New Dictionary(Of String, Object)()

            Return toReturn
        End Function

        ''' <summary>
        ''' Adds the internal objects of this entity to its context. This entity has none.
        ''' </summary>
        Protected Overrides Sub AddInternalsToContext()


        End Sub

#Region "Class Property Declarations"

        ''' <summary>
        ''' Initializes the class members and performs dependency injection.
        ''' </summary>
        Protected Overridable Sub InitClassMembers()
            ' Injection runs before OnInitClassMembersComplete, so that hook can already use
            ' injected members.
            PerformDependencyInjection()

            ' Runs inside InitClassEmpty, after Fields, IsNew and Validator have been set.
            OnInitClassMembersComplete()
        End Sub

        ''' <summary>
        ''' Static CTor for setting up custom property hashtables.
        ''' </summary>
        Private Shared Sub SetupCustomPropertyHashtables()
            _customProperties = New Dictionary(Of String, String)()
            _fieldsCustomProperties = New Dictionary(Of String, Dictionary(Of String, String))()
            Dim fieldHashtable As Dictionary(Of String, String) = Nothing
            fieldHashtable = New Dictionary(Of String, String)()
            ' The keys must match the property names. Add throws on a duplicate key, so each field
            ' name may appear only once.
            _fieldsCustomProperties.Add("Templateid", fieldHashtable)
            fieldHashtable = New Dictionary(Of String, String)()
            ' Each field gets its own empty dictionary, so an entry added for Layout does not
            ' appear under Templateid.
            _fieldsCustomProperties.Add("Layout", fieldHashtable)
        End Sub

        ''' <summary>
        ''' Initializes the class with empty data, as if it is a new Entity. 
        ''' </summary>
        ''' <param name="validator">The validator object for this TemplateEntity</param>
        ''' <param name="fields">Fields of this entity</param>
        Protected Overridable Sub InitClassEmpty(ByVal validator As IValidator, ByVal fields As IEntityFields2)
            ' OnInitializing runs before Fields is set, so that hook cannot read field values.
            OnInitializing()

            ' Fields must be set before IsNew, Validator and InitClassMembers, which may rely on
            ' it. The validator may be Nothing, as the constructors pass it.
            Me.Fields = fields
            Me.IsNew = True
            Me.Validator = validator

            InitClassMembers()


            ' Runs last, once fields, flags and members are all in place.
            OnInitialized()
        End Sub

        ''' <summary> The relations object holding all relations of this entity with other entity classes.</summary>
        Public Shared ReadOnly Property Relations() As TemplateRelations
            Get
                ' Every read returns a new instance, and its relation list is empty.
                Return New TemplateRelations()
            End Get
        End Property


        ''' <summary>The custom properties for this entity type.</summary>
        Public Shared ReadOnly Property CustomProperties() As Dictionary(Of String, String)
            Get
                ' The shared dictionary itself is returned, so a change made by a caller affects
                ' every TemplateEntity.
                Return _customProperties
            End Get
        End Property

        ''' <summary>The custom properties for this entity type.</summary>
        <XmlIgnore()> _
        <Browsable(False)> _
        Public Overrides ReadOnly Property CustomPropertiesOfType() As Dictionary(Of String, String)
            Get
                Return CustomProperties
            End Get
        End Property

        ''' <summary>The custom properties for the type of this entity instance.</summary>
        Public Shared ReadOnly Property FieldsCustomProperties() As Dictionary(Of String, Dictionary(Of String, String))
            Get
                Return _fieldsCustomProperties
            End Get
        End Property

        ''' <summary>The custom properties for the type of this entity instance.</summary>
        <XmlIgnore()> _
        <Browsable(False)> _
        Public Overrides ReadOnly Property FieldsCustomPropertiesOfType() As Dictionary(Of String, Dictionary(Of String, String))
            Get
                Return FieldsCustomProperties
            End Get
        End Property

        ''' <summary>The Templateid property of the Entity Template<br/><br/></summary>
        Public Overridable Property Templateid() As System.String
            Get
                ' Position 0 must stay equal to TemplateFieldIndex.Templateid.
                Return CStr(MyBase.GetValue(0, True))
            End Get
            Set
                MyBase.SetValue(0, Value)
            End Set
        End Property

        ''' <summary>The Layout property of the Entity Template</summary>
        Public Overridable Property Layout() As System.Byte()
            Get
                ' Position 1 must stay equal to TemplateFieldIndex.Layout. DirectCast of Nothing
                ' gives Nothing instead of throwing.
                Return DirectCast(MyBase.GetValue(1, True), System.Byte())
            End Get
            Set
                MyBase.SetValue(1, Value)
            End Set
        End Property

        ''' <summary>Gets the type of the hierarchy this entity is in.</summary>
        <Browsable(False)> _
        <XmlIgnore()> _
        Protected Overrides ReadOnly Property LLBLGenProIsInHierarchyOfType() As InheritanceHierarchyType
            Get
                ' None, which agrees with TemplateRelations returning Nothing for both subtype and
                ' supertype relations.
                Return InheritanceHierarchyType.None
            End Get
        End Property

        ''' <summary>Gets or sets a value indicating whether this entity is a subtype</summary>
        <XmlIgnore()> _
        <Browsable(False)> _
        Protected Overrides ReadOnly Property LLBLGenProIsSubType() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Returns the EntityType value of this entity.</summary>
        <XmlIgnore()> _
        <Browsable(False)> _
        Public Overrides ReadOnly Property LLBLGenProEntityTypeValue() As Integer
            Get
                Return 4
            End Get
        End Property

    #Region "Custom Property(ies) Code"
    #End Region

#End Region

        ''' <summary>Holds the names of the members of this entity.</summary>
        Public NotInheritable Class MemberNames
            ''' <summary>
            ''' The private constructor prevents instances. Template has no related members, so the
            ''' class has no names.
            ''' </summary>
            Private Sub New()
            End Sub
        End Class


#Region "Included Code"

#End Region
    End Class
End Namespace
