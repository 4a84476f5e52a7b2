Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.HelperClasses
Imports FirebirdSql.Data.FirebirdClient
Imports System.Data
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SD.LLBLGen.Pro.DQE.Firebird

Namespace DatabaseSpecific
	''' <summary>
	''' This class is the ComPlusAdapterContext class, which has very minimal functionality. This class is used to replace the DataAccessAdapter object inside a
	''' transaction when using COM+ on Windows 2000 with the .NET Framework version 1.0. In .NET Framework version 1.1 or higher, you can use this class inside a
	''' com+ transaction scope, and set-up a System.Transactions.TransactionScope to control the transaction.
	''' It doesn't implement any real logic. All adapter interface / Dynamic Query Engine interface methods can't be called successfully, they all just return a
	''' failure indication. The only usefull member of this class is the static method to set-up a DataAccessAdapter withing a COM+ transaction: SetAdapter() 
	''' </summary>
	Public Class ComPlusAdapterContext
		Inherits ComPlusAdapterContextBase

		''' <summary>CTor</summary>
		Public Sub New ()
			' Will initialize a protected _adapter which is of type DataAccessAdapter: it's the DataAccessAdapter in this ContextAdapter which will implement
			' all adapter interface methods when this in inside a com+ transaction.
			SetAdapter(New DataAccessAdapter(Me))
		End Sub


		''' <summary>Creates a new IDbConnection instance and returns it. This method can be used to create a database connection used inside the DataAccessAdapter
		''' when the connection provided by ComPlus itself is not available (outside a ComPlus transaction)</summary>
		''' <param name="connectionString">Connection string to create a connection object for</param>
		Protected Overrides Function CreateDatabaseConnection(connectionString As String) As System.Data.IDbConnection
			' This is a Firebird connection, the same provider the DataAccessAdapter uses. The
			' connection string is passed unchanged, so any setting missing from it is missing on
			' the connection.
			Return New FbConnection(connectionString)
		End Function
	End Class
End Namespace
