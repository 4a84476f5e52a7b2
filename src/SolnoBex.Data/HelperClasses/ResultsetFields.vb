Imports System.Collections.Generic
Imports SolnoBex.Data.FactoryClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace HelperClasses
	''' <summary>Resultset Fields Class which is used to specify alias' and load entity specific fields, used for caching and factory lookup and for any other use where no efficient EntityFields object is available.</summary>
	<Serializable()> _
	Public Class ResultsetFields
		Inherits SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2
		Implements System.Runtime.Serialization.ISerializable

		#Region "Constructors"
		''' <summary>CTor. Creates a new ResultsetFields instance with the amount of fields specified. Field objects inside the object are created using the EntityFieldFactory for the fields in the entityFieldIndices list.</summary>
		''' <param name="amountFields">Amount fields.</param>
		Public Sub New(ByVal amountFields As Integer)
			' Starts with the given number of empty slots and the shared inheritance info
			' provider. Each slot from 0 to amountFields - 1 is expected to be filled through
			' DefineField before the fields are used in a query.
			MyBase.New(amountFields, InheritanceInfoProviderSingleton.GetInstance(), Nothing)
		End Sub

		''' <summary>CTor for deserialization</summary>
		Protected Sub New (info As	System.Runtime.Serialization.SerializationInfo, context	As System.Runtime.Serialization.StreamingContext)
			' serialized objects are serialized efficiently, they don't contain the inheritance info provider, therefore we pass it again. 
			MyBase.New(info.GetInt32("_amountFields"), InheritanceInfoProviderSingleton.GetInstance(), Nothing)
			' The keys "_fields" and "_amountFields" must match those written in GetObjectData.
			' The base constructor above has already sized the slots from "_amountFields", so the
			' stored list fits into them.
			Dim fieldValueList As ArrayList = DirectCast(info.GetValue("_fields", GetType(ArrayList)), ArrayList)
			For i As Integer = 0 To fieldValueList.Count - 1
				' List order is slot order, so element i goes back into slot i. Every stored
				' element must be an IEntityField2, or the cast throws.
				Me(i) = DirectCast(fieldValueList(i), IEntityField2)
			Next
		End Sub


		''' <summary>Used for serialization of this object</summary>
		Public Sub GetObjectData (info As	System.Runtime.Serialization.SerializationInfo, context	As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
			' The count is written under its own key so the deserialization constructor can size
			' the slots before it reads the field list.
			info.AddValue("_amountFields", Me.Count)
			' Only the field objects themselves are stored here. The inheritance info provider is
			' not serialized; the deserialization constructor fetches it again from the singleton.
			Dim fieldValueList As New ArrayList(Me.Count)
			For i As Integer = 0 To Me.Count - 1
				' Slots are added in index order, which the deserialization loop relies on to
				' restore each field to the same position.
				fieldValueList.Add(Me(i))
			Next
			' The declared type is ArrayList, so the GetValue call with GetType(ArrayList) in the
			' constructor gets back the same kind of object.
			info.AddValue("_fields", fieldValueList, GetType(ArrayList))
		End Sub
		#End Region

		#Region "Class Property Declarations"
		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		Public Overloads Sub DefineField(fieldToDefine As AppinfoFieldIndex, indexInResultset As Integer, fieldAlias As String)
			' This uses no entity alias and no aggregate function. All shorter overloads end up in
			' the five-argument overload for the same field index type.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, String.Empty, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity. Some constructs do need an Entity alias. If no alias is specified here, it means at later stage a generated alias is used. If you want another alias, specifiy it here.</param>
		Public Overloads Sub DefineField(fieldToDefine As AppinfoFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String)
			' It keeps the given entity alias but applies no aggregate function.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, entityAlias, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity, used in aggregate functions. Provide a value which is not String.Empty in that case. Is ignored if aggregate function is set to None</param>
		''' <param name="aggregateFunctionToApply">The aggregate function to apply, set to None if no aggregate function should be used.</param>
		Public Overloads Sub DefineField(fieldToDefine As AppinfoFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String, aggregateFunctionToApply As AggregateFunction)
			' A new field object is built from the Appinfo enum value on every call, so two slots
			' never share one field instance. indexInResultset must fall inside the slots sized in
			' the constructor.
			MyBase.DefineField(EntityFieldFactory.Create(fieldToDefine), indexInResultset, fieldAlias, entityAlias, aggregateFunctionToApply)
		End Sub
		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		Public Overloads Sub DefineField(fieldToDefine As BannerFieldIndex, indexInResultset As Integer, fieldAlias As String)
			' This uses no entity alias and no aggregate function, as the Appinfo overloads do.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, String.Empty, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity. Some constructs do need an Entity alias. If no alias is specified here, it means at later stage a generated alias is used. If you want another alias, specifiy it here.</param>
		Public Overloads Sub DefineField(fieldToDefine As BannerFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String)
			' It keeps the given entity alias and applies no aggregate function.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, entityAlias, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity, used in aggregate functions. Provide a value which is not String.Empty in that case. Is ignored if aggregate function is set to None</param>
		''' <param name="aggregateFunctionToApply">The aggregate function to apply, set to None if no aggregate function should be used.</param>
		Public Overloads Sub DefineField(fieldToDefine As BannerFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String, aggregateFunctionToApply As AggregateFunction)
			' A new field object is built from the Banner enum value on every call. The enum type
			' of fieldToDefine picks which group of overloads runs.
			MyBase.DefineField(EntityFieldFactory.Create(fieldToDefine), indexInResultset, fieldAlias, entityAlias, aggregateFunctionToApply)
		End Sub
		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		Public Overloads Sub DefineField(fieldToDefine As SoftwareFieldIndex, indexInResultset As Integer, fieldAlias As String)
			' This uses no entity alias and no aggregate function, as for the other entities.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, String.Empty, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity. Some constructs do need an Entity alias. If no alias is specified here, it means at later stage a generated alias is used. If you want another alias, specifiy it here.</param>
		Public Overloads Sub DefineField(fieldToDefine As SoftwareFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String)
			' It keeps the given entity alias and applies no aggregate function.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, entityAlias, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity, used in aggregate functions. Provide a value which is not String.Empty in that case. Is ignored if aggregate function is set to None</param>
		''' <param name="aggregateFunctionToApply">The aggregate function to apply, set to None if no aggregate function should be used.</param>
		Public Overloads Sub DefineField(fieldToDefine As SoftwareFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String, aggregateFunctionToApply As AggregateFunction)
			' A new field object is built from the Software enum value on every call.
			' indexInResultset must fall inside the constructor's slots.
			MyBase.DefineField(EntityFieldFactory.Create(fieldToDefine), indexInResultset, fieldAlias, entityAlias, aggregateFunctionToApply)
		End Sub
		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		Public Overloads Sub DefineField(fieldToDefine As SoftwarefieldFieldIndex, indexInResultset As Integer, fieldAlias As String)
			' This uses no entity alias and no aggregate function.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, String.Empty, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity. Some constructs do need an Entity alias. If no alias is specified here, it means at later stage a generated alias is used. If you want another alias, specifiy it here.</param>
		Public Overloads Sub DefineField(fieldToDefine As SoftwarefieldFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String)
			' It keeps the given entity alias and applies no aggregate function.
			Me.DefineField(fieldToDefine, indexInResultset, fieldAlias, entityAlias, AggregateFunction.None)
		End Sub


		''' <summary>Defines the specified field on a given field index in the fields of this Resultset Fields object.</summary>
		''' <param name="fieldToDefine">The field index of the field to define</param>
		''' <param name="indexInResultset">The index of this field in the resultset to populate</param>
		''' <param name="fieldAlias">The alias of the field. Provide String.Empty if no alias should be used</param>
		''' <param name="entityAlias">The alias of the Entity, used in aggregate functions. Provide a value which is not String.Empty in that case. Is ignored if aggregate function is set to None</param>
		''' <param name="aggregateFunctionToApply">The aggregate function to apply, set to None if no aggregate function should be used.</param>
		Public Overloads Sub DefineField(fieldToDefine As SoftwarefieldFieldIndex, indexInResultset As Integer, fieldAlias As String, entityAlias As String, aggregateFunctionToApply As AggregateFunction)
			' A new field object is built from the Softwarefield enum value on every call. Fields
			' of different entities can be mixed in one resultset by calling different overloads.
			MyBase.DefineField(EntityFieldFactory.Create(fieldToDefine), indexInResultset, fieldAlias, entityAlias, aggregateFunctionToApply)
		End Sub

		#End Region
 
	End Class
End Namespace
