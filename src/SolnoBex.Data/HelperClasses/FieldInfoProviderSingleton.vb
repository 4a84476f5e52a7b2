' Keeps one field-info provider, built once in the shared constructor, and returns that same
' object to every caller of GetInstance.
Namespace HelperClasses
	Friend NotInheritable Class FieldInfoProviderSingleton
		Private Shared ReadOnly _providerInstance As SD.LLBLGen.Pro.ORMSupportClasses.IFieldInfoProvider

		''' <summary>
		''' Being private, this constructor stops other code from creating the class, so only its
		''' shared members are used.
		''' </summary>
		Private Sub New()
		End Sub

		Shared Sub New()
			_providerInstance = New FieldInfoProviderCore()
		End Sub
		Public Shared Function [GetInstance]() As SD.LLBLGen.Pro.ORMSupportClasses.IFieldInfoProvider
			Return _providerInstance
		End Function
	End Class
End Namespace
