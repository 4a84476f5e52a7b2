Namespace DatabaseSpecific
	''' <summary>
	''' This file defines helper methods to call 'Action' stored procedures.
	''' </summary>
	Public Class ActionProcedures
		''' <summary>
		''' The private constructor keeps this class from being instantiated. It holds no procedure
		''' methods.
		''' </summary>
		Private Sub New()
		End Sub

	End Class
End Namespace
