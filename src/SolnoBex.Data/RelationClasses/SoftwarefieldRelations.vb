Imports System.Collections.Generic
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace RelationClasses				
	''' <summary>Implements the relations factory for the entity: Softwarefield. </summary>
	Public Class SoftwarefieldRelations
		''' <summary>CTor</summary>
		Public Sub New()
		End Sub

		''' <summary>Returns all IEntityRelation objects, which relate the Softwarefield Entity to other Entities. Recursive relations are not included in this list.
		''' This method is only usable for top-level PerformQuery() or PerformFetch() implementations.</summary>
		''' <returns>List of IEntityRelation objects.</returns>
		Public Overridable Function GetAllRelations() As List(Of IEntityRelation)
			Dim toReturn As New List (Of IEntityRelation )()
			' This is the only relation of Softwarefield. A new relation object is built on each
			' access.
			toReturn.Add(Me.SoftwareEntityUsingSoftwareid)
			Return toReturn
		End Function

		''' <summary>Returns a new IEntityRelation object, between Softwarefield and Software over the M:1 relation they have, using the relation between the fields:
		''' Softwarefield.softwareid - Software.softwareid</summary>
		''' <returns>A fully initialized IEntityRelation object</returns>
		Public Overridable ReadOnly Property SoftwareEntityUsingSoftwareid() As IEntityRelation
			Get
				' This is many-to-one from Softwarefield to a single Software, the mirror of
				' SoftwareRelations.SoftwarefieldEntityUsingSoftwareid.
				Dim relation As IEntityRelation = New EntityRelation(RelationType.ManyToOne, "Software", False)
				' The PK field comes first and the FK field second, the same pair as in
				' SoftwareRelations.
				relation.AddEntityFieldPair(SoftwareFields.Softwareid, SoftwarefieldFields.Softwareid)
				' The PK side is Software and the FK side is Softwarefield. The boolean arguments
				' are the reverse of the one-to-many version.
				relation.InheritanceInfoPkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("SoftwareEntity", false)
				relation.InheritanceInfoFkSideEntity = InheritanceInfoProviderSingleton.GetInstance().GetInheritanceInfo("SoftwarefieldEntity", true)
				Return relation
			End Get
		End Property

		''' <summary>Returns a new IEntityRelation object, which relates the Softwarefield Entity to the SubType specified by sub type Entity name, as a 
		''' PK-FK relation.</summary>
		''' <returns>IEntityRelation ready to use for the creation of a PerformQuery() resultset.</returns>
		Public Overridable Function GetSubTypeRelation(subTypeEntityName As String) As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation
			' Softwarefield has no subtypes, so Nothing is returned for every name.
			Return Nothing
		End Function


		''' <summary>Returns IEntityRelation object, which defines the relation between the Softwarefield Entity and its super type Entity, if available.
		''' This method is used by the collection classes to obtain a PredicateExpression to add a filter for the super-type entity to a query. </summary>
		''' <returns>IEntityRelation objects</returns>
		Public Overridable Function GetSuperTypeRelation() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation

			' Softwarefield has no supertype, so this always returns Nothing.
			Return Nothing
		End Function

	End Class
End Namespace
