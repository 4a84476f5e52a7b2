Imports System.Collections.Generic
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace RelationClasses				
	''' <summary>Implements the relations factory for the entity: Appinfo. </summary>
	Public Class AppinfoRelations
		''' <summary>CTor</summary>
		Public Sub New()
		End Sub

		''' <summary>Returns all IEntityRelation objects, which relate the Appinfo Entity to other Entities. Recursive relations are not included in this list.
		''' This method is only usable for top-level PerformQuery() or PerformFetch() implementations.</summary>
		''' <returns>List of IEntityRelation objects.</returns>
		Public Overridable Function GetAllRelations() As List(Of IEntityRelation)
			' Appinfo has no relations, so the list is always empty. A new list is made on each
			' call, so a caller may add to it without affecting other callers.
			Dim toReturn As New List (Of IEntityRelation )()
			Return toReturn
		End Function

		''' <summary>Returns a new IEntityRelation object, which relates the Appinfo Entity to the SubType specified by sub type Entity name, as a 
		''' PK-FK relation.</summary>
		''' <returns>IEntityRelation ready to use for the creation of a PerformQuery() resultset.</returns>
		Public Overridable Function GetSubTypeRelation(subTypeEntityName As String) As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation
			' Appinfo has no subtypes, so Nothing is returned for any name, including Nothing.
			Return Nothing
		End Function


		''' <summary>Returns IEntityRelation object, which defines the relation between the Appinfo Entity and its super type Entity, if available.
		''' This method is used by the collection classes to obtain a PredicateExpression to add a filter for the super-type entity to a query. </summary>
		''' <returns>IEntityRelation objects</returns>
		Public Overridable Function GetSuperTypeRelation() As SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation

			' Appinfo has no supertype, so this always returns Nothing.
			Return Nothing
		End Function

	End Class
End Namespace
