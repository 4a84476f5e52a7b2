Imports System
Imports System.Collections.Generic

Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses


Namespace FactoryClasses
	''' <summary>Base class for the EntityFactory classes. Better readability inside generated framework code.</summary>
	<Serializable()> _
	Public Class EntityFactoryBase2 
		Inherits EntityFactoryCore2

		Private _entityName As String
		Private _typeOfEntity As EntityType

		''' <summary>ctor</summary>
		Public Sub New(ByVal entityName As String, ByVal typeOfEntity As EntityType)
			' entityName must equal the name the inheritance and field-info providers register the
			' entity under, such as "AppinfoEntity". Hierarchy lookup, subtype factory lookup and
			' the type filter all resolve by this string, while CreateFields resolves by
			' typeOfEntity, so the two arguments must name the same entity.
			_entityName = entityName
			_typeOfEntity = typeOfEntity
		End Sub

		''' <summary>Creates a new entity by the entity type number specified. Uses GeneralEntityFactory.Create(typeValue)</summary>
		''' <param name="entityTypeValue">the type value</param>
		Public Overrides Function CreateEntityFromEntityTypeValue(ByVal entityTypeValue As Integer) As IEntity2
			' This ignores the factory's own type and routes any EntityType value to the general
			' factory. For example, an AppinfoEntityFactory given the BannerEntity value returns a
			' BannerEntity.
			Return GeneralEntityFactory.Create(CType(entityTypeValue, EntityType))
		End Function

		''' <summary>Creates a new EntityFields object, containing the fields for the represented Entity, not typed</summary>
		Public Overrides Function CreateFields() As IEntityFields2
			Return EntityFieldsFactory.CreateEntityFieldsObject(_typeOfEntity)
		End Function

		''' <summary>Creates an IRelationCollection instance with the hierarchy information.</summary>
		''' <returns>An IRelationCollection implementing object with the hierarchy info in it.</returns>
		Public Overrides Function CreateHierarchyRelations() As IRelationCollection
			Return InheritanceInfoProviderSingleton.GetInstance().GetHierarchyRelations(_entityName)
		End Function

		''' <summary>Creates an EntityFactory for the Entity specified by calling InheritanceInfoProviderSingleton.GetInstance().GetEntityFactory() 
		''' which contains the mappings of Entity name to EntityFactory For the specified Entity type and returns that EntityFactory. 
		''' If no such EntityFactory is available, Me is returned.</summary>
		''' <param name="fieldValues">The field values to base the entity on. Most of the time they're not used for entity object creation. May be empty or null.</param>
		''' <param name="entityFieldStartIndexesPerEntity">Per Entity in the hierarchy the start index of the Entity's first field in fields()</param>
		''' <returns>EntityFactory instance or Me</returns>
		Public Overrides Function GetEntityFactory(ByVal fieldValues() As Object, ByVal entityFieldStartIndexesPerEntity As Dictionary(Of String,Integer)) As IEntityFactory2
			' The provider can choose a subtype's factory from fieldValues and the per-entity
			' start indexes. Both arguments may be empty or Nothing.
			Dim toReturn As IEntityFactory2 = CType(InheritanceInfoProviderSingleton.GetInstance().GetEntityFactory(_entityName, fieldValues, entityFieldStartIndexesPerEntity), IEntityFactory2)
			' When no subtype factory is registered for these values, the row is materialized as
			' this factory's own entity type.
			If toReturn Is Nothing Then
				toReturn = Me
			End If
			return toReturn
		End Function

		''' <summary>Gets the EntityType filter for this factory to point out the type of the Entity of this factory, e.g. for filtering a delete query.</summary>
		''' <param name="negate">Flag to produce a NOT equal filter.</param>
		''' <returns>ready to use PredicateExpression</returns>
		Public Overrides Function GetEntityTypeFilter(ByVal negate As Boolean) As IPredicateExpression
			Return InheritanceInfoProviderSingleton.GetInstance().GetEntityTypeFilter(_entityName, negate)
		End Function

		''' <summary>Gets the name of the Entity this EntityFactory instance is for</summary>
		Public Overrides ReadOnly Property ForEntityName() As String 
			Get
				Return _entityName
			End Get
		End Property

	End Class

	''' <summary>Factory class for AppinfoEntity instances</summary>
	<Serializable()> _
	Public Class AppinfoEntityFactory
		Inherits EntityFactoryBase2
		''' <summary>Constructor</summary>
		Public Sub New()
			' The name string and the enum value passed here must stay in step. If they differ,
			' fields are built for one entity while hierarchy and factory lookups use another.
			MyBase.New("AppinfoEntity", EntityType.AppinfoEntity)
		End Sub
		''' <summary>Creates a new, empty AppinfoEntity object.</summary>
		''' <returns>A new, empty AppinfoEntity object.</returns>
		Public Overrides Function Create() As IEntity2
			Dim toReturn As IEntity2 = new AppinfoEntity()
			Return toReturn
		End Function

		''' <summary>Creates a new AppinfoEntity object.</summary>
		''' <param name="fields">Fields object to set as the fields for this entity.</param>
		''' <returns>A new AppinfoEntity object.</returns>
		Public Overrides Function Create(ByVal fields As IEntityFields2) As IEntity2
			Dim toReturn As IEntity2 = new AppinfoEntity(fields)
			Return toReturn
		End Function
	End Class

	''' <summary>Factory class for BannerEntity instances</summary>
	<Serializable()> _
	Public Class BannerEntityFactory
		Inherits EntityFactoryBase2
		''' <summary>Constructor</summary>
		Public Sub New()
			MyBase.New("BannerEntity", EntityType.BannerEntity)
		End Sub
		''' <summary>Creates a new, empty BannerEntity object.</summary>
		''' <returns>A new, empty BannerEntity object.</returns>
		Public Overrides Function Create() As IEntity2
			Dim toReturn As IEntity2 = new BannerEntity()
			Return toReturn
		End Function

		''' <summary>Creates a new BannerEntity object.</summary>
		''' <param name="fields">Fields object to set as the fields for this entity.</param>
		''' <returns>A new BannerEntity object.</returns>
		Public Overrides Function Create(ByVal fields As IEntityFields2) As IEntity2
			Dim toReturn As IEntity2 = new BannerEntity(fields)
			Return toReturn
		End Function
	End Class

	''' <summary>Factory class for SoftwareEntity instances</summary>
	<Serializable()> _
	Public Class SoftwareEntityFactory
		Inherits EntityFactoryBase2
		''' <summary>Constructor</summary>
		Public Sub New()
			MyBase.New("SoftwareEntity", EntityType.SoftwareEntity)
		End Sub
		''' <summary>Creates a new, empty SoftwareEntity object.</summary>
		''' <returns>A new, empty SoftwareEntity object.</returns>
		Public Overrides Function Create() As IEntity2
			Dim toReturn As IEntity2 = new SoftwareEntity()
			Return toReturn
		End Function

		''' <summary>Creates a new SoftwareEntity object.</summary>
		''' <param name="fields">Fields object to set as the fields for this entity.</param>
		''' <returns>A new SoftwareEntity object.</returns>
		Public Overrides Function Create(ByVal fields As IEntityFields2) As IEntity2
			Dim toReturn As IEntity2 = new SoftwareEntity(fields)
			Return toReturn
		End Function
	End Class

	''' <summary>Factory class for SoftwarefieldEntity instances</summary>
	<Serializable()> _
	Public Class SoftwarefieldEntityFactory
		Inherits EntityFactoryBase2
		''' <summary>Constructor</summary>
		Public Sub New()
			MyBase.New("SoftwarefieldEntity", EntityType.SoftwarefieldEntity)
		End Sub
		''' <summary>Creates a new, empty SoftwarefieldEntity object.</summary>
		''' <returns>A new, empty SoftwarefieldEntity object.</returns>
		Public Overrides Function Create() As IEntity2
			Dim toReturn As IEntity2 = new SoftwarefieldEntity()
			Return toReturn
		End Function

		''' <summary>Creates a new SoftwarefieldEntity object.</summary>
		''' <param name="fields">Fields object to set as the fields for this entity.</param>
		''' <returns>A new SoftwarefieldEntity object.</returns>
		Public Overrides Function Create(ByVal fields As IEntityFields2) As IEntity2
			Dim toReturn As IEntity2 = new SoftwarefieldEntity(fields)
			Return toReturn
		End Function
	End Class


	''' <summary>General purpose, non-typed factory to produce the right Entity object based on the requested entity type.</summary>
	<Serializable()> _
	Public Class GeneralEntityFactory 
		''' <summary>Creates the entity based on the entity type specified.</summary>
		''' <param name="entityTypeToCreate">The type of entity to create.</param>
		''' <returns>the requested entity</returns>
		Public Shared Function Create(ByVal entityTypeToCreate As EntityType) As IEntity2
			' Each call builds a new factory and drops it after one entity. The factories hold
			' only a name and a type, so nothing carries over between calls.
			Dim factoryToUse As IEntityFactory2 = Nothing
			' Only the four listed types are handled. Any other value leaves factoryToUse as
			' Nothing, and the Create call below then throws a NullReferenceException. A new
			' entity type needs its own Case here.
			Select Case entityTypeToCreate
				Case EntityType.AppinfoEntity
					factoryToUse = New AppinfoEntityFactory()
				Case EntityType.BannerEntity
					factoryToUse = New BannerEntityFactory()
				Case EntityType.SoftwareEntity
					factoryToUse = New SoftwareEntityFactory()
				Case EntityType.SoftwarefieldEntity
					factoryToUse = New SoftwarefieldEntityFactory()
			End Select
			return factoryToUse.Create()
		End Function
	End Class


	''' <summary>Factory to create new, empty EntityField objects.</summary>
	Public Class EntityFieldFactory

		''' <summary>private ctor, no instances needed.</summary>
		Private Sub New()
		End Sub

		''' <summary>Creates a new EntityField object which has as underlying datafield the DataColumn object with the columnName passed in</summary>
		''' <param name="fieldIndex">the field/column for which to create this helper object.</param>
		''' <returns>Ready to use IEntityField2 implementation</returns>
		Public Overloads Shared Function Create(ByVal fieldIndex As AppinfoFieldIndex) As IEntityField2
			' The enum value is cast to an integer and used as a position within the fields
			' registered under "AppinfoEntity". Reordering or renumbering AppinfoFieldIndex
			' therefore changes which field is returned, without any compile error.
			Return New EntityField2(FieldInfoProviderSingleton.GetInstance().GetFieldInfo("AppinfoEntity", CInt(fieldIndex)))
		End Function

		''' <summary>Creates a new EntityField object which has as underlying datafield the DataColumn object with the columnName passed in</summary>
		''' <param name="fieldIndex">the field/column for which to create this helper object.</param>
		''' <returns>Ready to use IEntityField2 implementation</returns>
		Public Overloads Shared Function Create(ByVal fieldIndex As BannerFieldIndex) As IEntityField2
			' The name string has to belong to the same entity as the enum type. A
			' BannerFieldIndex resolved under another entity name would pick a field from the
			' wrong list.
			Return New EntityField2(FieldInfoProviderSingleton.GetInstance().GetFieldInfo("BannerEntity", CInt(fieldIndex)))
		End Function

		''' <summary>Creates a new EntityField object which has as underlying datafield the DataColumn object with the columnName passed in</summary>
		''' <param name="fieldIndex">the field/column for which to create this helper object.</param>
		''' <returns>Ready to use IEntityField2 implementation</returns>
		Public Overloads Shared Function Create(ByVal fieldIndex As SoftwareFieldIndex) As IEntityField2
			Return New EntityField2(FieldInfoProviderSingleton.GetInstance().GetFieldInfo("SoftwareEntity", CInt(fieldIndex)))
		End Function

		''' <summary>Creates a new EntityField object which has as underlying datafield the DataColumn object with the columnName passed in</summary>
		''' <param name="fieldIndex">the field/column for which to create this helper object.</param>
		''' <returns>Ready to use IEntityField2 implementation</returns>
		Public Overloads Shared Function Create(ByVal fieldIndex As SoftwarefieldFieldIndex) As IEntityField2
			Return New EntityField2(FieldInfoProviderSingleton.GetInstance().GetFieldInfo("SoftwarefieldEntity", CInt(fieldIndex)))
		End Function

		''' <summary>Creates a new EntityField object which has as underlying datafield the DataColumn object with the columnName passed in</summary>
		''' <param name="fieldIndex">the field/column for which to create this helper object.</param>
		''' <returns>Ready to use IEntityField2 implementation</returns>
		Public Overloads Shared Function Create(ByVal fieldIndex As TemplateFieldIndex) As IEntityField2
			Return New EntityField2(FieldInfoProviderSingleton.GetInstance().GetFieldInfo("TemplateEntity", CInt(fieldIndex)))
		End Function

		''' <summary>Creates a new EntityField object which has as underlying datafield the DataColumn object with the columnName passed in. Will point to a field in an 'untyped' Entity, e.g. in a data-bound situation.</summary>
		''' <param name="objectName">Name of the entity the field is in</param>
		''' <param name="fieldName">Name of the field to get the fieldindex for</param>
		''' <returns>EntityField2 object with the fieldIndex specified</returns>
		Public Overloads Shared Function Create(ByVal objectName As String, ByVal fieldName As String) As IEntityField2
			' The lookup uses names at run time, so a misspelt entity or field name only shows up
			' when the provider is queried, not at compile time.
			return new EntityField2(FieldInfoProviderSingleton.GetInstance().GetFieldInfo(objectName, fieldName))
		End Function
	End Class

	''' <summary>Factory to create new, empty EntityFields objects. These have a predefined length for quick access using index and contain all FieldInfo common to the entity passed to the factory method in entityType.</summary>
	Public Class EntityFieldsFactory

		''' <summary>Private ctor, no instances needed</summary>
		Private Sub New()
		End Sub

		''' <summary>Creates a new EntityFields object using the EntityType value passed in</summary>
		''' <param name="relatedEntityType">EntityFields object of entity which has to be created.</param>
		''' <returns>Requested EntityFields object</returns>
		Public Shared Function CreateEntityFieldsObject(ByVal relatedEntityType As EntityType) As IEntityFields2
			' Both providers are process-wide singletons, fetched once per call and shared by
			' every Case below.
			Dim inheritanceInfoProvider As IInheritanceInfoProvider = InheritanceInfoProviderSingleton.GetInstance()
			Dim fieldInfoProvider As IFieldInfoProvider = FieldInfoProviderSingleton.GetInstance()
			Dim toReturn As IEntityFields2 = Nothing

			' A value with no Case here returns Nothing rather than an empty fields object, and
			' CreateFields in the factory base hands that Nothing on to its caller.
			Select Case relatedEntityType
				Case EntityType.AppinfoEntity
					toReturn = fieldInfoProvider.GetEntityFields(inheritanceInfoProvider, "AppinfoEntity")

				Case EntityType.BannerEntity
					toReturn = fieldInfoProvider.GetEntityFields(inheritanceInfoProvider, "BannerEntity")

				Case EntityType.SoftwareEntity
					toReturn = fieldInfoProvider.GetEntityFields(inheritanceInfoProvider, "SoftwareEntity")

				Case EntityType.SoftwarefieldEntity
					toReturn = fieldInfoProvider.GetEntityFields(inheritanceInfoProvider, "SoftwarefieldEntity")

			End Select
			Return toReturn
		End Function

		''' <summary>Creates the needed IEntityFieldCore objects for the Entity specified. Used by Dynamic Query Engine.</summary>
		''' <param name="entityName">Name of the Entity to create the fields for.</param>
		''' <returns>array of IEntityFieldCore objects.</returns>
		Friend Shared Function CreateFields(ByVal entityName As String) As IEntityFieldCore()
			Dim fieldInfoProvider As IFieldInfoProvider = FieldInfoProviderSingleton.GetInstance()
			Return Nothing
		End Function
	End Class
End Namespace
