Imports System.Collections.Generic
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace RelationClasses				
	''' <summary>Implements the relations factory for the entity: Software. </summary>
	Public Class SoftwareRelations
		''' <summary>CTor</summary>
		Public Sub New()
		End Sub

		''' <summary>Returns all IEntityRelation objects, which relate the Software Entity to other Entities. Recursive relations are not included in this list.
		''' This method is only usable for top-level PerformQuery() or PerformFetch() implementations.</summary>
		''' <returns>List of IEntityRelation objects.</returns>
		Public Overridable Function GetAllRelations() As List(Of IEntityRelation)
			Dim toReturn As New List (Of IEntityRelation )()
			' The order is Banner first, then Softwarefield. Callers that index into the list
			' depend on that order.
			toReturn.Add(Me.BannerEntityUsingSoftwareid)
			toReturn.Add(Me.SoftwarefieldEntityUsingSoftwareid)
			Return toReturn
		End Function

		''' <summary>Returns a new IEntityRelation object, between Software and Banner over the 1:M relation they have, using the relation between the fields:
		''' Software.softwareid - Banner.softwareid</summary>
		''' <returns>A fully initialized IEntityRelation object</returns>
		Public Overridable ReadOnly Property BannerEntityUsingSoftwareid() As IEntityRelation
			Get
				' This is one-to-many: one Software has many Banner rows. Its mirror is
				' BannerRelations.SoftwareEntityUsingSoftwareid.
				Dim relation As IEntityRelation = New EntityRelation(RelationType.OneToMany, "Banner", True)
				' The PK field comes first and the FK field second, the same pair as in
				' BannerRelations.
				relation.AddEntityFieldPair(SoftwareFields.Softwareid, BannerFields.Softwareid)
				' The boolean arguments are the reverse of those in the mirrored many-to-one
				' relation in BannerRelations.
				relation.InheritanceInfoPkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("SoftwareEntity", true)
				relation.InheritanceInfoFkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("BannerEntity", false)
				Return relation
			End Get
		End Property

		''' <summary>Returns a new IEntityRelation object, between Software and Softwarefield over the 1:M relation they have, using the relation between the fields:
		''' Software.softwareid - Softwarefield.softwareid</summary>
		''' <returns>A fully initialized IEntityRelation object</returns>
		Public Overridable ReadOnly Property SoftwarefieldEntityUsingSoftwareid() As IEntityRelation
			Get
				' This is one-to-many: one Software has many Softwarefield rows. Its mirror is
				' SoftwarefieldRelations.SoftwareEntityUsingSoftwareid.
				Dim relation As IEntityRelation = New EntityRelation(RelationType.OneToMany, "Softwarefield", True)
				' The PK field, Software.Softwareid, comes first and the FK field,
				' Softwarefield.Softwareid, second.
				relation.AddEntityFieldPair(SoftwareFields.Softwareid, SoftwarefieldFields.Softwareid)
				' The boolean arguments are the reverse of those in the mirrored relation in
				' SoftwarefieldRelations.
				relation.InheritanceInfoPkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("SoftwareEntity", true)
				relation.InheritanceInfoFkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("SoftwarefieldEntity", false)
				Return relation
			End Get
		End Property

		''' <summary>Returns a new IEntityRelation object, which relates the Software Entity to the SubType specified by sub type Entity name, as a 
		''' PK-FK relation.</summary>
		''' <returns>IEntityRelation ready to use for the creation of a PerformQuery() resultset.</returns>
		Public Overridable Function GetSubTypeRelation(subTypeEntityName As String) As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation
			' Software has no subtypes, so Nothing is returned for every name.
			Return Nothing
		End Function


		''' <summary>Returns IEntityRelation object, which defines the relation between the Software Entity and its super type Entity, if available.
		''' This method is used by the collection classes to obtain a PredicateExpression to add a filter for the super-type entity to a query. </summary>
		''' <returns>IEntityRelation objects</returns>
		Public Overridable Function GetSuperTypeRelation() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation

			' Software has no supertype, so this always returns Nothing.
			Return Nothing
		End Function

	End Class
End Namespace
