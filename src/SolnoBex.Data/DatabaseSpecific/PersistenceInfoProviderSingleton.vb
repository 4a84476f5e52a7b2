Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace DatabaseSpecific
	''' <summary>
	''' Singleton implementation of the PersistenceInfoProvider.
	''' </summary>
	Friend NotInheritable Class PersistenceInfoProviderSingleton
		''' <summary>The singleton's instance</summary>
		Private Shared ReadOnly _providerInstance As IPersistenceInfoProvider

		''' <summary>Private CTor</summary>
		Private Sub New ()
		End Sub
		
		''' <summary>Static CTor for setting up the singleton instance</summary>
		Shared Sub New()
			' The provider is created once in the shared constructor, and every DataAccessAdapter
			' is built with this same instance.
			_providerInstance = new PersistenceInfoProviderCore()
		End Sub
		
		''' <summary>Gets the singleton instance of the ElementCreator</summary>
		''' <returns>Instance of the provider</returns>
		Public Shared Function GetInstance() As IPersistenceInfoProvider
			Return _providerInstance
		End Function
	End Class
End Namespace
