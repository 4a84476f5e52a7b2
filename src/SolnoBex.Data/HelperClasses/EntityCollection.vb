Imports System
Imports System.Data.SqlTypes
Imports System.Collections.Generic
Imports System.Runtime.Serialization


Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports System.Xml.Serialization


Namespace HelperClasses
	''' <summary>Collection class for storing and retrieving 'untyped' Entity objects of type: AppinfoEntity, BannerEntity, SoftwareEntity, SoftwarefieldEntity.
	''' Is also able to store / retrieve , typed entity classes which are derived from the Entities they represent and don't have any additional functionality.</summary>
	<Serializable()> _
	Public Class EntityCollection 
		Inherits EntityCollectionNonGeneric

#Region "Class Constructors"
		''' <summary>CTor</summary>
		Public Sub New()
			MyBase.New()
		End Sub
		''' <summary>CTor</summary>
		Public Sub New(ByVal entityFactoryToUse As IEntityFactory2)
			MyBase.New(entityFactoryToUse)
		End Sub
		''' <summary>Creates a new instance of this collection.</summary>
		Private Sub New(ByVal info as SerializationInfo, ByVal context as StreamingContext)
			' Deserialization reaches this constructor through reflection, so it can stay Private;
			' removing it stops a serialized collection from being read back.
			MyBase.New(info, context)
		End Sub
#End Region
	End Class



	''' <summary>Collection class for storing and retrieving 'typed' Entity objects, with concrete type derived from :Entity</summary>
	<Serializable()> _
	Public Class EntityCollection(Of TEntity As {EntityBase2, IEntity2})
		Inherits SD.LLBLGen.Pro.ORMSupportClasses.EntityCollectionBase2(Of TEntity)

		''' <summary>CTor</summary>
		Public Sub New()
			' A bare Nothing would match both the IEntityFactory2 and the IList(Of TEntity)
			' constructors; the CType selects the factory overload, so the collection starts with
			' no factory set.
			MyBase.New(CType(Nothing, IEntityFactory2))
		End Sub
		''' <summary>CTor</summary>
		Public Sub New(ByVal entityFactoryToUse As IEntityFactory2)
			MyBase.New(entityFactoryToUse)
		End Sub
		''' <summary>ctor</summary>
		Public Sub New(ByVal initialContents As IList(Of TEntity))
			MyBase.New(initialContents)
		End Sub
		''' <summary>Creates a new instance of this collection.</summary>
		Public Sub New(ByVal info as SerializationInfo, ByVal context as StreamingContext)
			MyBase.New(info, context)
		End Sub

	End Class
End Namespace
