Imports SolnoBex.Data.FactoryClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace HelperClasses
	''' <summary>
	''' Singleton implementation of the InheritanceInfoProvider.
	''' </summary>
	Public NotInheritable Class InheritanceInfoProviderSingleton
		''' <summary>The singleton's instance</summary>
		Private Shared ReadOnly _providerInstance As IInheritanceInfoProvider

		''' <summary>Private CTor</summary>
		Private Sub New ()
		End Sub
		
		''' <summary>Static CTor for setting up the singleton instance</summary>
		Shared Sub New()
			' The shared constructor runs once, before the first use of the type. Every caller
			' therefore gets the same provider, built completely before anyone sees it.
			_providerInstance = new InheritanceInfoProviderCore()
		End Sub

		''' <summary>Gets the singleton instance of the ElementCreator</summary>
		''' <returns>Instance of the provider</returns>
		Public Shared Function GetInstance() As IInheritanceInfoProvider
			' Every call returns the same object. No new provider is created per call.
			Return _providerInstance
		End Function
	End Class

	
	''' <summary>
	''' ElementCreator, creates an inheritance info provider which is already filled with the right metadata
	''' </summary>
	Friend Class InheritanceInfoProviderCore
		Inherits InheritanceInfoProviderBase

		''' <summary>
		''' CTor
		''' </summary>
		Friend Sub New()
			' The hierarchy store is built in the constructor, so the provider is ready before the
			' singleton hands it out.
			Init()
		End Sub

		''' <summary>Initializes this Provider</summary>
		Private Sub Init()
			' BuildHierarchy info store.
			 MyBase.BuildHierarchyInfoStore()
		End Sub


		''' <summary>Gets the entity fields collection for the specified entityname</summary>
		''' <param name="entityName">Name of the entity.</param>
		''' <returns>the collection of IEntityFields object to which entity fields to add to</returns>
		Public Overrides Function GetEntityFields(entityName As String) As IEntityFieldCore()
			' A fresh field array is built for the given entity name on each call.
			Return EntityFieldsFactory.CreateFields(entityName)
		End Function

	End Class
End Namespace
