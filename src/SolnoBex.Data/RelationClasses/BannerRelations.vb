Imports System.Collections.Generic
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace RelationClasses				
	''' <summary>Implements the relations factory for the entity: Banner. </summary>
	Public Class BannerRelations
		''' <summary>CTor</summary>
		Public Sub New()
		End Sub

		''' <summary>Returns all IEntityRelation objects, which relate the Banner Entity to other Entities. Recursive relations are not included in this list.
		''' This method is only usable for top-level PerformQuery() or PerformFetch() implementations.</summary>
		''' <returns>List of IEntityRelation objects.</returns>
		Public Overridable Function GetAllRelations() As List(Of IEntityRelation)
			Dim toReturn As New List (Of IEntityRelation )()
			' The property builds a new relation object on every access, so the list never shares
			' relation instances with other callers.
			toReturn.Add(Me.SoftwareEntityUsingSoftwareid)
			Return toReturn
		End Function

		''' <summary>Returns a new IEntityRelation object, between Banner and Software over the M:1 relation they have, using the relation between the fields:
		''' Banner.softwareid - Software.softwareid</summary>
		''' <returns>A fully initialized IEntityRelation object</returns>
		Public Overridable ReadOnly Property SoftwareEntityUsingSoftwareid() As IEntityRelation
			Get
				' This is many-to-one from Banner to a single Software.
				Dim relation As IEntityRelation = New EntityRelation(RelationType.ManyToOne, "Software", False)
				' The PK field, Software.Softwareid, comes first and the FK field,
				' Banner.Softwareid, second. This is the same order as in the mirrored relation in
				' SoftwareRelations.
				relation.AddEntityFieldPair(SoftwareFields.Softwareid, BannerFields.Softwareid)
				' The PK side is Software and the FK side is Banner. The boolean arguments here
				' are the reverse of those in SoftwareRelations.BannerEntityUsingSoftwareid.
				relation.InheritanceInfoPkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("SoftwareEntity", false)
				relation.InheritanceInfoFkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("BannerEntity", true)
				Return relation
			End Get
		End Property

		''' <summary>Returns a new IEntityRelation object, which relates the Banner Entity to the SubType specified by sub type Entity name, as a 
		''' PK-FK relation.</summary>
		''' <returns>IEntityRelation ready to use for the creation of a PerformQuery() resultset.</returns>
		Public Overridable Function GetSubTypeRelation(subTypeEntityName As String) As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation
			' Banner has no subtypes, so Nothing is returned for every name.
			Return Nothing
		End Function


		''' <summary>Returns IEntityRelation object, which defines the relation between the Banner Entity and its super type Entity, if available.
		''' This method is used by the collection classes to obtain a PredicateExpression to add a filter for the super-type entity to a query. </summary>
		''' <returns>IEntityRelation objects</returns>
		Public Overridable Function GetSuperTypeRelation() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation

			' Banner has no supertype, so this always returns Nothing.
			Return Nothing
		End Function

	End Class
End Namespace
