Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.HelperClasses

Namespace EntityClasses
	''' <summary>Class which is the base class for all entity classes.</summary>
	<Serializable()> _
	Public MustInherit Class CommonEntityBase
		Inherits SD.LLBLGen.Pro.ORMSupportClasses.EntityBase2
	
	
		''' <summary>CTor</summary>
		Public Sub New()
			' This is the shared base that the entity classes inherit from.
			MyBase.New()
		End Sub

		''' <summary>CTor</summary>
		''' <param name="name">Name of the entity, which is the same as the classname in most cases.</param>
		Public Sub New(ByVal name As String)
			MyBase.New(name)
		End Sub
		
		''' <summary>Protected CTor for deserialization</summary>
		Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			' Derived deserialization constructors chain to this one through MyBase.New(info,
			' context), so it has to stay.
			MyBase.New(info, context)
		End Sub		

	
	End Class
End Namespace
