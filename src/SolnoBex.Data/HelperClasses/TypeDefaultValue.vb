Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace HelperClasses
	''' <summary>
	''' In some algorithms (not yet in SelfServicing) it's necessary to create an instance of an object in a generic manner. The .NET Framework doesn't support in all
	''' languages to pass constraint to allow creation of an instance. Therefore a different pattern is used, namely by creating in instance of the value type
	''' using a language construct like Visual Basic's New() constraint which will initialize it. However in many cases this isn't available e.g. it's not a value
	''' type but a reference type. Therefore in those cases, the intended return type has to be supplied as an object (typically a Type object) to an instance
	''' which knows how to create an instance of that object, which creates that instance and returns that instance as the return value.
	''' </summary>
	<System.Serializable()> _
	Public Class TypeDefaultValue
 		Implements ITypeDefaultValue


		#Region "Class Member Declarations"
		#End Region


		''' <summary> CTor </summary>
		Public Sub New() 

		End Sub


		''' <summary>
		''' Returns a default value for the type defaultValueType specified. This method can be called when the value to return is typically a non primitive type or
		''' reference type.
		''' </summary>
		''' <param name="defaultValueType">Type of value to return as a default value</param>
		''' <returns>Default value for the valueType specified.</returns>
		Public Function DefaultValue(ByVal defaultValueType As System.Type) As Object Implements ITypeDefaultValue.DefaultValue
			' Call the static method to create the default value
			Return TypeDefaultValue.GetDefaultValue(defaultValueType)
		End Function


		''' <summary>
		''' Returns a default value for the type defaultValueType specified. This method can be called when the value to return is typically a non primitive type or
		''' reference type.
		''' </summary>
		''' <param name="defaultValueType">Type of value to return as a default value</param>
		''' <returns>Default value for the valueType specified.</returns>
		Public Shared Function GetDefaultValue(ByVal defaultValueType As System.Type) As Object 
			' Create a return value object
			Dim toReturn As Object = Nothing

			' check what the typeCode is of the valueTypeHandle, after fetching it from the type object passed in
			Select Case System.Type.GetTypeCode(defaultValueType)
				' Only the type codes listed below get a value. Any other code, such as Char,
				' SByte, the unsigned types or Empty for a Nothing type, falls through and returns
				' Nothing.
				Case TypeCode.Boolean
					toReturn = False

				Case TypeCode.Byte
					toReturn = CByte(0)

				Case TypeCode.DateTime
					' The result is boxed in an Object, so returning Nothing here would give a
					' null reference rather than a date. MinValue gives a real DateTime instead.
					toReturn = DateTime.MinValue

				Case TypeCode.Decimal
					' The literal suffixes (@, S, L, F) make the boxed value exactly the requested
					' type. For example, 0S is an Int16, so a later unboxing cast to Int16
					' succeeds.
					toReturn = 0.0@

				Case TypeCode.Double
					toReturn = 0.0

				Case TypeCode.Int16
					toReturn = 0S

				Case TypeCode.Int32
					toReturn = 0

				Case TypeCode.Int64
					toReturn = 0L

				' Arrays, Guid and every class report TypeCode.Object. Only the two full names
				' below are matched; any other type returns Nothing.
				Case TypeCode.Object
					' check for some types we know about
					Select Case defaultValueType.UnderlyingSystemType.FullName
						Case "System.Byte[]"
							' This returns a zero-length array, not Nothing, so callers can read
							' Length without a null check.
							toReturn = New Byte() {}

						Case "System.Guid"
							toReturn = Guid.Empty
					End Select

				Case TypeCode.String
					toReturn = String.Empty

				Case TypeCode.Single
					toReturn = 0.0F
			End Select

			' return the result 
			Return toReturn
		End Function


	End Class
End Namespace
