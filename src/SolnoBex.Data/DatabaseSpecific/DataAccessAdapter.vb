Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.HelperClasses
Imports FirebirdSql.Data.FirebirdClient
Imports System.Data
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SD.LLBLGen.Pro.DQE.Firebird

Namespace DatabaseSpecific
	''' <summary>
	''' DataAccessAdapter, which implements the IDataAccessAdapter interface methods/properties, declared in interface IDataAccessCore, inherited through IDataAccessAdapter
	''' </summary>
	Public Class DataAccessAdapter
		Inherits DataAccessAdapterBase

		''' <summary>The name of the ConnectionString property in the config file.</summary>
		Public Shared ConnectionStringKeyName As String = "Main.ConnectionString"


		''' <summary>CTor</summary>
		''' <remarks>Connection String is read from the config file, with the key specified in ConnectionStringKeyName. This constructor creates a NON keep-alive
		''' adapter, which closes the connection automatically when not inside a transaction and a method call is finished</remarks>
		Public Sub New ()
			' The persistence info provider goes to the base first. InitClass then sets the
			' connection string and behaviour on top of it.
			MyBase.New(PersistenceInfoProviderSingleton.GetInstance())
			' False means the connection is closed after each call unless a transaction is in
			' progress.
			InitClass(ReadConnectionStringFromConfig(), False)
		End Sub

		''' <summary>CTor. It will initialize itself as a ComPlusAware adapter.</summary>
		''' <remarks>It will read the connectionstring from the config file, with the key specified in ConnectionStringKeyName.</remarks>
		''' <param name="comPlusContextHost">object implementing IComPlusAdapterContext which is set-up using the SetAdapter method as the adapter using this object.</param>
		Public Sub New(comPlusContextHost as IComPlusAdapterContext)
			' The COM+ host is passed to the base so this adapter works as the adapter of that
			' context.
			MyBase.New(comPlusContextHost, PersistenceInfoProviderSingleton.GetInstance())
			InitClass(ReadConnectionStringFromConfig(), False)
		End Sub
		
		''' <summary>CTor. It will initialize itself as a ComPlusAware adapter.</summary>
		''' <remarks>It will use the connection string specified</remarks>
		''' <param name="comPlusContextHost">object implementing IComPlusAdapterContext which is set-up using the SetAdapter method as the adapter using this object.</param>
		''' <param name="connectionString">Actual connection string.</param>
		Public Sub New(comPlusContextHost as IComPlusAdapterContext, connectionString as String)
			' This is the same as the previous constructor, but it uses the supplied connection
			' string instead of the config file.
			MyBase.New(comPlusContextHost, PersistenceInfoProviderSingleton.GetInstance())
			InitClass(connectionString, False)
		End Sub

		''' <summary>CTor</summary>
		''' <remarks>Connection String is read from the config file, with the key specified in ConnectionStringKeyName</remarks>
		''' <param name="keepConnectionOpen">Flag indicating whether the adapter should keep the connection after the method call finishes open, or whether it should open/close automatically behind the scenes</param>
		Public Sub New (ByVal keepConnectionOpen As Boolean)
			' The connection string comes from the config file; only the keep-open behaviour is
			' supplied by the caller.
			MyBase.New(PersistenceInfoProviderSingleton.GetInstance())
			InitClass(ReadConnectionStringFromConfig(), keepConnectionOpen)
		End Sub

		''' <summary>CTor</summary>
		''' <param name="connectionString">Actual connection string.</param>
		''' <remarks>This constructor creates a NON keep-alive adapter, which closes the connection automatically when not inside a transaction and a method call is finished</remarks>
		Public Sub New (ByVal connectionString As String)
			' This is a non keep-alive adapter using the supplied connection string.
			MyBase.New(PersistenceInfoProviderSingleton.GetInstance())
			InitClass(connectionString, False)
		End Sub

		''' <summary>CTor</summary>
		''' <param name="connectionString">Actual connection string.</param>
		''' <param name="keepConnectionOpen">Flag indicating whether the adapter should keep the connection after the method call finishes open, or whether it should open/close automatically behind the scenes</param>
		Public Sub New (ByVal connectionString As String, ByVal keepConnectionOpen As Boolean)
			' Both the connection string and the keep-open behaviour are supplied by the caller.
			MyBase.New(PersistenceInfoProviderSingleton.GetInstance())
			InitClass(connectionString, keepConnectionOpen)
		End Sub


		''' <summary>Calls an action stored procedure specified with the parameters specified in the ExecuteNonQuery fashion, in the connected database.</summary>
		''' <param name="storedProcedureToCall">Stored procedure to execute.</param>
		''' <param name="parameters">Parameters the stored procedure requires as an array of IDbDataParameter objects.</param>
		''' <returns>Rows affected if that's returned by the stored procedure, -1 if not.</returns>
		Public Overridable Overloads Function CallActionStoredProcedure(ByVal storedProcedureToCall As String, ByVal parameters() As FbParameter) As Integer
			' The command text is just the procedure name. CommandType is set to StoredProcedure
			' below, so no SQL text is built here.
			Dim selectCommand As new FbCommand(storedProcedureToCall)
			' This relies on GetActiveConnection returning an FbConnection, or the cast throws.
			selectCommand.Connection = DirectCast(Me.GetActiveConnection(), FbConnection)
			' When a transaction is in progress, the command is enlisted in it. The procedure then
			' commits or rolls back together with the rest of that transaction.
			If(Me.IsTransactionInProgress) then
				selectCommand.Transaction = DirectCast(Me.PhysicalTransaction, FbTransaction)
			End If
			selectCommand.CommandType = CommandType.StoredProcedure
			
			' will hold the rows affected value when the method has run
			Dim rowsAffected As Integer = -1

			Try
				' The array itself must not be Nothing. An empty array adds no parameters. Unlike
				' the retrieval overloads, Nothing elements are not skipped here.
				For i As Integer = 0 To parameters.Length - 1
					selectCommand.Parameters.Add(parameters(i))
				Next

				' The connection is opened only after the parameters are attached. If opening or
				' executing throws, the Finally block still disposes the command.
				OpenConnection()

				'Execute stored procedure
				rowsAffected = selectCommand.ExecuteNonQuery()
			Finally
				' Close command
				selectCommand.Dispose()

				' Close connection
				If(Not (Me.KeepConnectionOpen OR Me.IsTransactionInProgress)) Then
					' The connection is closed only when it is neither kept open nor used by a
					' running transaction. In a transaction it stays open for the later statements
					' of that transaction.
					CloseConnection()
				End If
			End Try
			
			'Return rows affected
			Return rowsAffected
		End Function


		''' <summary>Calls a retrieval stored procedure specified with the parameters specified in the table specified, in the connected database.
		''' It will return true if the SP retrieved a ResultSet, false if not, so typically if it didn't auto-create a table (when it's MS SQL, if
		''' the SP returns no results).</summary>
		''' <param name="storedProcedureToCall">Stored procedure to execute.</param>
		''' <param name="parameters">Parameters the stored procedure requires as an array of IDbDataParameter objects.</param>
		''' <param name="tableToFill">table to fill with the data from the stored procedure.</param>
		''' <returns>true if the table was filled with a resultSet, false otherwise.</returns>
		Public Overridable Overloads Function CallRetrievalStoredProcedure(ByVal storedProcedureToCall As String, ByVal parameters() As FbParameter, ByVal tableToFill As DataTable) As Boolean
			' This follows the same set-up as CallActionStoredProcedure: the active Firebird
			' connection, enlisted in the running transaction if there is one.
			Dim selectCommand As new FbCommand(storedProcedureToCall)
			selectCommand.Connection = DirectCast(Me.GetActiveConnection(), FbConnection)
			If Me.IsTransactionInProgress Then
				selectCommand.Transaction = DirectCast(MyBase.PhysicalTransaction, FbTransaction)
			End If
			selectCommand.CommandType = CommandType.StoredProcedure
			' An exception from Fill propagates after the adapter and the command are disposed.
			' Otherwise the method returns True.
			Dim dataAdapterToUse As FbDataAdapter = Nothing
			Try
				' CreateNewPhysicalDataAdapter must return an FbDataAdapter, or this cast throws.
				dataAdapterToUse = DirectCast(CreateNewPhysicalDataAdapter(), FbDataAdapter)
				dataAdapterToUse.SelectCommand = selectCommand
				For i As Integer = 0 To parameters.Length - 1
					' Nothing entries are skipped, so a caller may leave unused positions in the
					' array empty.
					If Not (parameters(i) Is Nothing) Then
						selectCommand.Parameters.Add(parameters(i))
					End If
				Next
				
				'Execute stored procedure that fills tableToFill
				dataAdapterToUse.Fill(tableToFill)
			Finally
				If Not (dataAdapterToUse Is Nothing) Then dataAdapterToUse.Dispose()
				' Close command
				selectCommand.Dispose()
			End Try

			' Return result
			Return True
		End Function

		''' <summary>Calls a retrieval stored procedure specified with the parameters specified in the table specified, in the connected database.
		''' It will return true if the SP retrieved a ResultSet, false if not, so typically if it didn't auto-create a table (when it's MS SQL, if
		''' the SP returns no results).</summary>
		''' <param name="storedProcedureToCall">Stored procedure to execute.</param>
		''' <param name="parameters">Parameters the stored procedure requires as an array of IDbDataParameter objects.</param>
		''' <param name="dataSetToFill">DataSet to fill with the data from the stored procedure.</param>
		''' <returns>true if the table was filled with a resultSet, false otherwise.</returns>
		Public Overridable Overloads Function CallRetrievalStoredProcedure(ByVal storedProcedureToCall As String, ByVal parameters() As FbParameter, ByVal dataSetToFill As DataSet) As Boolean
			' This has the same set-up as the DataTable overload, but it fills a DataSet, where
			' Fill adds a table for each result set returned.
			Dim selectCommand As new FbCommand(storedProcedureToCall)
			selectCommand.Connection = DirectCast(Me.GetActiveConnection(), FbConnection)
			If Me.IsTransactionInProgress Then
				selectCommand.Transaction = DirectCast(MyBase.PhysicalTransaction, FbTransaction)
			End If
			selectCommand.CommandType = CommandType.StoredProcedure

			Dim dataAdapterToUse As FbDataAdapter = DirectCast(CreateNewPhysicalDataAdapter(), FbDataAdapter)
			dataAdapterToUse.SelectCommand = selectCommand
			' As in the DataTable overload, Nothing entries are skipped.
			For i As Integer = 0 To parameters.Length - 1
				If Not (parameters(i) Is Nothing) Then
					selectCommand.Parameters.Add(parameters(i))
				End If
			Next
			
			'Execute stored procedure that fills dataSetToFill; the adapter and the command are
			'disposed whether it succeeds or throws
			Try
				dataAdapterToUse.Fill(dataSetToFill)
			Finally
				dataAdapterToUse.Dispose()
				selectCommand.Dispose()
			End Try

			' Return result
			Return True
		End Function


		''' <summary> Goes through the expression tree, all the way down and sets PersistenceInfo objects on every fields it encounters.</summary>
		''' <param name="expression">The root level expression in which to find fields to supply with persistence info.</param>
		''' <remarks>In some scenarios, the DataAccessAdapter used to persist entities in the database doesn't define the fields used in the code to persist these
		''' entities. To correctly persist these entities, the infrastructure needs persistence info about the fields which are used by the code in the
		''' entity's IPredicateExpressions, SortClauses and GroupByClause etc. To do this in an executor for the query, this code is called and it's the place
		''' to do this, as here the entire expression tree is looped and each field object is examined. If one is found without PersistenceInfo set, a PersistenceInfo
		''' object is created and associated with that field. </remarks>
		Protected Overrides Sub InsertPersistenceInfoObjects(ByVal expression As IPredicateExpression)
			' A Nothing expression is allowed and does nothing, since the recursive calls below
			' may pass empty sub-parts.
			If (expression Is Nothing) Then
				Exit Sub
			End If

			' Only predicate elements are inspected. Operator elements between them carry no
			' fields.
			For i as Integer = 0 To expression.Count - 1
				If expression(i).Type = PredicateExpressionElementType.Predicate Then
					Dim toInspect as IPredicate = DirectCast(expression(i).Contents, IPredicate)
					Select Case toInspect.InstanceType
						Case PredicateType.PredicateExpression
							' A nested expression is walked recursively, so fields at any depth
							' are reached.
							InsertPersistenceInfoObjects(DirectCast(expression(i).Contents, IPredicateExpression))
						Case PredicateType.FieldBetweenPredicate
							Dim fieldBetweenPredicate as FieldBetweenPredicate = DirectCast(toInspect, FieldBetweenPredicate)
							' Info is only added where it is missing, so persistence info set
							' earlier by the caller is kept.
							If (fieldBetweenPredicate.PersistenceInfo Is Nothing) Then
								fieldBetweenPredicate.PersistenceInfo = GetFieldPersistenceInfo(DirectCast(fieldBetweenPredicate.FieldCore, IEntityField2))
							End If
							' The bounds get info only when they are fields. Value bounds have
							' nothing to map.
							If(fieldBetweenPredicate.BeginIsField) Then
								If (fieldBetweenPredicate.PersistenceInfoBegin Is Nothing) Then
									fieldBetweenPredicate.PersistenceInfoBegin = GetFieldPersistenceInfo(DirectCast(fieldBetweenPredicate.FieldBeginCore, IEntityField2))
								End If
							End If
							If(fieldBetweenPredicate.EndIsField) Then
								If (fieldBetweenPredicate.PersistenceInfoEnd Is Nothing) Then
									fieldBetweenPredicate.PersistenceInfoEnd = GetFieldPersistenceInfo(DirectCast(fieldBetweenPredicate.FieldEndCore, IEntityField2))
								End If
							End If
						Case PredicateType.FieldCompareNullPredicate
							Dim fieldCompareNullPredicate as FieldCompareNullPredicate = DirectCast(toInspect, FieldCompareNullPredicate)
							If (fieldCompareNullPredicate.PersistenceInfo Is Nothing) Then
								fieldCompareNullPredicate.PersistenceInfo = GetFieldPersistenceInfo(DirectCast(fieldCompareNullPredicate.FieldCore, IEntityField2))
							End If
						Case PredicateType.FieldCompareValuePredicate
							Dim fieldCompareValuePredicate as FieldCompareValuePredicate = DirectCast(toInspect, FieldCompareValuePredicate)
							If (fieldCompareValuePredicate.PersistenceInfo Is Nothing) Then
								fieldCompareValuePredicate.PersistenceInfo = GetFieldPersistenceInfo(DirectCast(fieldCompareValuePredicate.FieldCore, IEntityField2))
							End If
						Case PredicateType.FieldLikePredicate
							Dim fieldLikePredicate as FieldLikePredicate = DirectCast(toInspect, FieldLikePredicate)
							If (fieldLikePredicate.PersistenceInfo Is Nothing) Then
								fieldLikePredicate.PersistenceInfo = GetFieldPersistenceInfo(DirectCast(fieldLikePredicate.FieldCore, IEntityField2))
							End If
						Case PredicateType.FieldCompareRangePredicate
							Dim fieldCompareRangePredicate as FieldCompareRangePredicate = DirectCast(toInspect, FieldCompareRangePredicate)
							If (fieldCompareRangePredicate.PersistenceInfo Is Nothing) Then
								fieldCompareRangePredicate.PersistenceInfo = GetFieldPersistenceInfo(DirectCast(fieldCompareRangePredicate.FieldCore, IEntityField2))
							End If
						Case PredicateType.FieldCompareExpressionPredicate
							Dim fieldCompareExpressionPredicate as FieldCompareExpressionPredicate = DirectCast(toInspect, FieldCompareExpressionPredicate)
							If (fieldCompareExpressionPredicate.PersistenceInfo Is Nothing) Then
								fieldCompareExpressionPredicate.PersistenceInfo = GetFieldPersistenceInfo(DirectCast(fieldCompareExpressionPredicate.FieldCore, IEntityField2))
							End If
							' The compared expression may itself contain fields, so it is walked
							' too.
							If (Not fieldCompareExpressionPredicate.ExpressionToCompareWith Is Nothing) Then
								InsertPersistenceInfoObjects(fieldCompareExpressionPredicate.ExpressionToCompareWith)
							End If
						Case PredicateType.FieldFullTextSearchPredicate
							Dim fieldFullTextSearchPredicate as FieldFullTextSearchPredicate = DirectCast(toInspect, FieldFullTextSearchPredicate)
							If (fieldFullTextSearchPredicate.PersistenceInfo Is Nothing) Then
								fieldFullTextSearchPredicate.PersistenceInfo = GetFieldPersistenceInfo(DirectCast(fieldFullTextSearchPredicate.FieldCore, IEntityField2))
							End If
						Case PredicateType.FieldCompareSetPredicate
							Dim fieldCompareSetPredicate as FieldCompareSetPredicate = DirectCast(toInspect, FieldCompareSetPredicate)
							If (fieldCompareSetPredicate.PersistenceInfoField Is Nothing) Then
								' FieldCore may be Nothing for a set predicate, so it is checked
								' before the cast. SetFieldCore is used without that check.
								If (Not fieldCompareSetPredicate.FieldCore Is Nothing) Then
									fieldCompareSetPredicate.PersistenceInfoField = GetFieldPersistenceInfo(DirectCast(fieldCompareSetPredicate.FieldCore, IEntityField2))
								End If
							End If
							If (fieldCompareSetPredicate.PersistenceInfoSetField Is Nothing) Then
								fieldCompareSetPredicate.PersistenceInfoSetField = GetFieldPersistenceInfo(DirectCast(fieldCompareSetPredicate.SetFieldCore, IEntityField2))
							End If
							' The sub-query's filter, relations, sorter and grouping are all
							' walked, so fields used only inside the sub-query also get
							' persistence info.
							InsertPersistenceInfoObjects(fieldCompareSetPredicate.SetFilterAsPredicateExpression)
							InsertPersistenceInfoObjects(fieldCompareSetPredicate.SetRelations)
							InsertPersistenceInfoObjects(fieldCompareSetPredicate.SetSorter)
							InsertPersistenceInfoObjects(fieldCompareSetPredicate.GroupByClause)
						case Else
							' Predicate types not listed above go to the
							' OnInsertPersistenceObjects hook, which is where new predicate kinds
							' must be handled.
							OnInsertPersistenceObjects(toInspect)
					End Select
				End If
			Next
		End Sub

		''' <summary>Creates a DynamicQueryEngine, the IDQE, which implements IDynamicQueryEngineCore.</summary>
		''' <returns>Instance of a DynamicQueryEngine</returns>
		Protected Overrides Function CreateDynamicQueryEngine() As DynamicQueryEngineBase
			' This is the Firebird query engine, which produces SQL for the Firebird provider
			' created below.
			Dim dqe as DynamicQueryEngine = new DynamicQueryEngine()
			Return dqe
		End Function

		''' <summary>Creates a new physical connection</summary>
		''' <returns>the new connection object.</returns>
		Protected Overrides Function CreateNewPhysicalConnection(connectionString As String) As IDbConnection
			' This must stay an FbConnection, because the stored procedure methods cast the active
			' connection to that type.
			Return new FbConnection(connectionString)
		End Function

		''' <summary>Creates a new physical transaction object (e.g. SqlTransaction)</summary>
		''' <returns>A new transaction object</returns>
		Protected Overrides Function CreateNewPhysicalTransaction() As IDbTransaction
			' The transaction starts on the active connection, with this adapter's current
			' isolation level and transaction name.
			Return DirectCast(GetActiveConnection(), FbConnection).BeginTransaction(Me.TransactionIsolationLevel, Me.TransactionName)
		End Function

		''' <summary>Creates a new physical Data Adapter</summary>
		''' <returns>the new data adapter object.</returns>
		Protected Overrides Function CreateNewPhysicalDataAdapter() As System.Data.Common.DbDataAdapter 
			' This must stay an FbDataAdapter, because both retrieval overloads cast the result to
			' that type.
			Return New FbDataAdapter()
		End Function

		#Region "Class Member Declarations"
		#End Region

		#Region "Class Helper functions"
		''' <summary>Initializes the class by setting up connection string, connection state behavior and timeout.</summary>
		''' <param name="connectionString">the actual connectionstring</param>
		''' <param name="keepConnectionOpen">Flag indicating whether the adapter should keep the connection after the method call finishes open, or whether it should open/close automatically behind the scenes</param>
		Private Sub InitClass(ByVal connectionString as String, ByVal keepConnectionOpen As Boolean)
			' InitClass runs after the base constructor in every constructor, so these settings
			' override any base defaults.
			Me.ConnectionString = connectionString
			Me.KeepConnectionOpen = keepConnectionOpen
			Me.CommandTimeOut = -1
		End Sub

		''' <summary> Reads the connection string ConnectionStringKeyName property defined in the config file.</summary>
		''' <returns>connectionstring if present, otherwise exception.</returns>
		Private Function ReadConnectionStringFromConfig() As String
			' ConnectionStringKeyName is a shared, writable field read at call time. Changing it
			' affects every adapter constructed afterwards that reads from the config file.
			return ConfigFileHelper.ReadConnectionStringFromConfig(ConnectionStringKeyName)
		End Function

		#End Region
	End Class
End Namespace
