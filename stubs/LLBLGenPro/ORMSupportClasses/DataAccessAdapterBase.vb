' Stand-in for SD.LLBLGen.Pro.ORMSupportClasses.DataAccessAdapterBase, the base of the generated
' DataAccessAdapter: it fetches, saves and deletes entities on the connection and transaction that
' the generated adapter creates, with the statements of the query engine that it names and the
' table and column names of the generated persistence info.
Imports System.Data
Imports System.Data.Common

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    Public MustInherit Class DataAccessAdapterBase
        Implements IDisposable

        Private ReadOnly _persistenceInfoProvider As IPersistenceInfoProvider
        Private ReadOnly _comPlusContextHost As IComPlusAdapterContext
        Private _queryEngine As DynamicQueryEngineBase
        Private _connection As IDbConnection
        Private _transaction As IDbTransaction

        Protected Sub New(ByVal persistenceInfoProvider As IPersistenceInfoProvider)
            _persistenceInfoProvider = persistenceInfoProvider
        End Sub

        Protected Sub New(ByVal comPlusContextHost As IComPlusAdapterContext, ByVal persistenceInfoProvider As IPersistenceInfoProvider)
            Me.New(persistenceInfoProvider)
            _comPlusContextHost = comPlusContextHost
        End Sub

        Protected MustOverride Function CreateDynamicQueryEngine() As DynamicQueryEngineBase
        Protected MustOverride Function CreateNewPhysicalConnection(ByVal connectionString As String) As IDbConnection
        Protected MustOverride Function CreateNewPhysicalTransaction() As IDbTransaction
        Protected MustOverride Function CreateNewPhysicalDataAdapter() As DbDataAdapter

#Region "Connection and transaction"
        Public Property ConnectionString As String
        Public Property KeepConnectionOpen As Boolean
        ''' <summary>Seconds a command may run; below 0 leaves the provider's own timeout.</summary>
        Public Property CommandTimeOut As Integer
        Protected Property TransactionIsolationLevel As IsolationLevel = IsolationLevel.ReadCommitted
        Protected Property TransactionName As String = "LLBLGenTransaction"

        Protected Function GetActiveConnection() As IDbConnection
            If _connection Is Nothing Then _connection = CreateNewPhysicalConnection(ConnectionString)
            Return _connection
        End Function

        Public Sub OpenConnection()
            Dim connection As IDbConnection = GetActiveConnection()
            If connection.State <> ConnectionState.Open Then connection.Open()
        End Sub

        Public Sub CloseConnection()
            If _transaction IsNot Nothing Then Rollback()
            If _connection IsNot Nothing Then
                _connection.Dispose()
                _connection = Nothing
            End If
        End Sub

        Public ReadOnly Property IsTransactionInProgress As Boolean
            Get
                Return _transaction IsNot Nothing
            End Get
        End Property

        Protected ReadOnly Property PhysicalTransaction As IDbTransaction
            Get
                Return _transaction
            End Get
        End Property

        Public Sub StartTransaction(ByVal isolationLevelToUse As IsolationLevel, ByVal name As String)
            OpenConnection()
            TransactionIsolationLevel = isolationLevelToUse
            TransactionName = name
            _transaction = CreateNewPhysicalTransaction()
        End Sub

        Public Sub Commit()
            _transaction.Commit()
            EndTransaction()
        End Sub

        Public Sub Rollback()
            _transaction.Rollback()
            EndTransaction()
        End Sub

        Private Sub EndTransaction()
            _transaction.Dispose()
            _transaction = Nothing
            If Not KeepConnectionOpen Then CloseConnection()
        End Sub

        ''' <summary>Runs the work in the transaction in progress, or else in one of its own.</summary>
        Friend Sub RunInTransaction(ByVal work As Action)
            If IsTransactionInProgress Then
                work()
                Exit Sub
            End If
            StartTransaction(TransactionIsolationLevel, TransactionName)
            Try
                work()
            Catch
                Rollback()
                Throw
            End Try
            Commit()
        End Sub

        Private Function CreateCommand() As IDbCommand
            OpenConnection()
            Dim command As IDbCommand = GetActiveConnection().CreateCommand()
            command.Transaction = _transaction
            If CommandTimeOut >= 0 Then command.CommandTimeout = CommandTimeOut
            Return command
        End Function

        Private Sub CloseIfDone()
            If Not (KeepConnectionOpen OrElse IsTransactionInProgress) Then CloseConnection()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            CloseConnection()
        End Sub
#End Region

#Region "Persistence info"
        Private ReadOnly Property QueryEngine As DynamicQueryEngineBase
            Get
                If _queryEngine Is Nothing Then _queryEngine = CreateDynamicQueryEngine()
                Return _queryEngine
            End Get
        End Property

        Protected Function GetFieldPersistenceInfo(ByVal field As IEntityField2) As FieldPersistenceInfo
            Return _persistenceInfoProvider.GetFieldPersistenceInfo(field.ContainingObjectName, field.Name)
        End Function

        ''' <summary>Gives every predicate of the filter the mapping of its field.</summary>
        Protected Overridable Sub InsertPersistenceInfoObjects(ByVal expression As IPredicateExpression)
        End Sub

        Protected Overridable Sub InsertPersistenceInfoObjects(ByVal expression As IExpression)
        End Sub

        Protected Overridable Sub InsertPersistenceInfoObjects(ByVal relations As IRelationCollection)
        End Sub

        Protected Overridable Sub InsertPersistenceInfoObjects(ByVal sorter As ISortExpression)
        End Sub

        Protected Overridable Sub InsertPersistenceInfoObjects(ByVal groupByClause As IGroupByCollection)
        End Sub

        ''' <summary>Called for a predicate of a kind the generated adapter does not map itself.</summary>
        Protected Overridable Sub OnInsertPersistenceObjects(ByVal predicate As IPredicate)
        End Sub

        ''' <summary>A filter on the entity's primary key: the stored key, or the one set when asked for the current.</summary>
        Private Function CreatePrimaryKeyFilter(ByVal entity As IEntity2, ByVal useCurrentValues As Boolean) As IPredicateExpression
            Dim filter As New PredicateExpression()
            For i As Integer = 0 To entity.Fields.Count - 1
                Dim field As IEntityField2 = entity.Fields(i)
                If field.IsPrimaryKey Then
                    filter.Add(New FieldCompareValuePredicate(field, Nothing, ComparisonOperator.Equal, If(useCurrentValues OrElse field.DbValue Is Nothing, field.CurrentValue, field.DbValue)))
                End If
            Next
            ' The InsertPersistenceInfoObjects overloads have empty bodies in this stub, so a
            ' predicate gets its field's mapping only where a subclass overrides them. In LLBLGen
            ' Pro the base adapter fills in each filter field's persistence info itself.
            InsertPersistenceInfoObjects(filter)
            Return filter
        End Function
#End Region

#Region "Fetch"
        Public Sub FetchEntityCollection(ByVal collectionToFill As IEntityCollection2, ByVal filterBucket As IRelationPredicateBucket)
            FetchEntityCollection(collectionToFill, filterBucket, 0, Nothing)
        End Sub

        ''' <summary>Fills the collection with the rows that the filter selects, in place of what it held.</summary>
        Public Sub FetchEntityCollection(ByVal collectionToFill As IEntityCollection2, ByVal filterBucket As IRelationPredicateBucket, ByVal maxNumberOfItemsToReturn As Integer, ByVal sortClauses As ISortExpression)
            ' This stub ignores sortClauses and the bucket's Relations, so rows come back in
            ' whatever order the database gives and no join is added. LLBLGen Pro turns
            ' sortClauses into an ORDER BY and the relations into joins.
            Dim filter As IPredicateExpression = Nothing
            If filterBucket IsNot Nothing Then
                filter = filterBucket.PredicateExpression
                InsertPersistenceInfoObjects(filter)
            End If
            Dim fetched As List(Of IEntity2) = FetchEntities(collectionToFill.EntityFactoryToUse, filter, maxNumberOfItemsToReturn)
            collectionToFill.Clear()
            For Each entity As IEntity2 In fetched
                collectionToFill.Add(entity)
            Next
        End Sub

        Public Sub FetchEntityCollection(ByVal collectionToFill As IEntityCollection2, ByVal filterBucket As IRelationPredicateBucket, ByVal prefetchPath As IPrefetchPath2)
            FetchEntityCollection(collectionToFill, filterBucket)
            For Each entity As IEntity2 In collectionToFill
                FetchPrefetchPath(entity, prefetchPath)
            Next
        End Sub

        ''' <summary>Fills the entity from the row of its primary key; False, and the entity unchanged, when there is none.</summary>
        Public Function FetchEntity(ByVal entityToFetch As IEntity2) As Boolean
            Dim fields As FieldPersistenceInfo() = _persistenceInfoProvider.GetAllFieldPersistenceInfos(entityToFetch.LLBLGenProEntityName)
            Dim command As IDbCommand = CreateCommand()
            Try
                QueryEngine.CreateSelectCommand(command, fields, CreatePrimaryKeyFilter(entityToFetch, True), 1)
                Using reader As IDataReader = command.ExecuteReader()
                    If Not reader.Read() Then Return False
                    ReadRow(reader, fields, entityToFetch.Fields)
                End Using
                CType(entityToFetch, EntityBase2).MarkAsFetched()
                Return True
            Finally
                command.Dispose()
                CloseIfDone()
            End Try
        End Function

        Public Function FetchEntity(ByVal entityToFetch As IEntity2, ByVal prefetchPath As IPrefetchPath2) As Boolean
            If Not FetchEntity(entityToFetch) Then Return False
            FetchPrefetchPath(entityToFetch, prefetchPath)
            Return True
        End Function

        Private Function FetchEntities(ByVal factory As IEntityFactory2, ByVal filter As IPredicateExpression, ByVal maxItems As Integer) As List(Of IEntity2)
            Dim fields As FieldPersistenceInfo() = _persistenceInfoProvider.GetAllFieldPersistenceInfos(factory.ForEntityName)
            Dim fetched As New List(Of IEntity2)
            Dim command As IDbCommand = CreateCommand()
            Try
                QueryEngine.CreateSelectCommand(command, fields, filter, maxItems)
                Using reader As IDataReader = command.ExecuteReader()
                    While reader.Read()
                        Dim values As IEntityFields2 = factory.CreateFields()
                        ReadRow(reader, fields, values)
                        values.State = EntityState.Fetched
                        Dim entity As IEntity2 = factory.Create(values)
                        CType(entity, EntityBase2).MarkAsFetched()
                        fetched.Add(entity)
                    End While
                End Using
            Finally
                command.Dispose()
                CloseIfDone()
            End Try
            Return fetched
        End Function

        Private Shared Sub ReadRow(ByVal reader As IDataReader, ByVal fields As FieldPersistenceInfo(), ByVal values As IEntityFields2)
            For i As Integer = 0 To fields.Length - 1
                Dim value As Object = reader.GetValue(i)
                values(fields(i).FieldIndex).CurrentValue = If(TypeOf value Is DBNull, Nothing, value)
            Next
        End Sub

        ''' <summary>
        ''' For each element of the path, fetches the entities related to the root through the
        ''' element's relation and sets each into the root's property of that name.
        ''' </summary>
        Private Sub FetchPrefetchPath(ByVal root As IEntity2, ByVal prefetchPath As IPrefetchPath2)
            If prefetchPath Is Nothing Then Exit Sub
            ' This stub runs one query per root entity and per element and fetches only one level:
            ' it does not follow an element's sub-path or use its sorter. LLBLGen Pro fetches each
            ' node once for all roots, merges the results into the roots, and walks sub-paths.
            For Each element As IPrefetchPathElement2 In prefetchPath
                Dim relation As IEntityRelation = element.Relation
                Dim filter As New PredicateExpression()
                Dim rootIsPkSide As Boolean = element.TypeOfRelation = RelationType.OneToMany
                Dim hasKey As Boolean = True
                For i As Integer = 0 To relation.AmountFields - 1
                    Dim rootField As IEntityFieldCore = If(rootIsPkSide, relation.GetPKEntityFieldCore(i), relation.GetFKEntityFieldCore(i))
                    Dim otherField As IEntityFieldCore = If(rootIsPkSide, relation.GetFKEntityFieldCore(i), relation.GetPKEntityFieldCore(i))
                    Dim value As Object = root.Fields(rootField.FieldIndex).CurrentValue
                    hasKey = hasKey AndAlso Not EntityBase2.IsNullValue(value)
                    filter.Add(New FieldCompareValuePredicate(CType(otherField, IEntityField2), Nothing, ComparisonOperator.Equal, value))
                Next
                If Not hasKey Then Continue For
                If element.Filter IsNot Nothing Then filter.Add(element.Filter)
                InsertPersistenceInfoObjects(filter)
                Dim factory As IEntityFactory2 = If(element.EntityFactoryToUse, element.RetrievalCollection.EntityFactoryToUse)
                For Each related As IEntity2 In FetchEntities(factory, filter, element.MaxAmountOfItemsToReturn)
                    root.SetRelatedEntityProperty(element.PropertyName, related)
                Next
            Next
        End Sub
#End Region

#Region "Save and delete"
        ''' <summary>Saves the entity, and with recurse every new or changed entity it is related to, in one transaction.</summary>
        Public Function SaveEntity(ByVal entityToSave As IEntity2, ByVal refetchAfterSave As Boolean, ByVal recurse As Boolean) As Boolean
            Dim saved As New List(Of IEntity2)
            RunInTransaction(Sub() SaveEntityGraph(entityToSave, recurse, saved))
            OnSaveCommitted(saved, refetchAfterSave)
            Return True
        End Function

        Public Function SaveEntityCollection(ByVal collectionToSave As IEntityCollection2, ByVal refetchSavedEntitiesAfterSave As Boolean, ByVal recurse As Boolean) As Integer
            Dim saved As New List(Of IEntity2)
            RunInTransaction(Sub()
                                 For Each entity As IEntity2 In collectionToSave
                                     SaveEntityGraph(entity, recurse, saved)
                                 Next
                             End Sub)
            OnSaveCommitted(saved, refetchSavedEntitiesAfterSave)
            Return saved.Count
        End Function

        ''' <summary>Inserts the new and updates the changed entities, those an entity refers to first.</summary>
        Friend Sub SaveEntityGraph(ByVal entityToSave As IEntity2, ByVal recurse As Boolean, ByVal saved As List(Of IEntity2))
            Dim entities As List(Of IEntity2) = If(recurse, New ObjectGraphUtils().ProduceTopologyOrderedList(entityToSave), New List(Of IEntity2) From {entityToSave})
            For Each entity As IEntity2 In entities
                If saved.Contains(entity) OrElse Not (entity.IsNew OrElse entity.IsDirty) Then Continue For
                CType(entity, EntityBase2).SyncForeignKeyFields()
                Dim fields As FieldPersistenceInfo() = _persistenceInfoProvider.GetAllFieldPersistenceInfos(entity.LLBLGenProEntityName)
                Dim command As IDbCommand = CreateCommand()
                Try
                    If entity.IsNew Then
                        ' The insert reads no database-generated value back into the entity.
                        ' LLBLGen Pro sets identity or sequence values into the inserted entity's
                        ' fields.
                        QueryEngine.CreateInsertCommand(command, fields, entity.Fields)
                        command.ExecuteNonQuery()
                    ElseIf QueryEngine.CreateUpdateCommand(command, fields, entity.Fields, CreatePrimaryKeyFilter(entity, False)) Then
                        command.ExecuteNonQuery()
                    End If
                Finally
                    command.Dispose()
                End Try
                saved.Add(entity)
            Next
        End Sub

        ''' <summary>After the commit the saved entities hold what the database holds.</summary>
        Friend Sub OnSaveCommitted(ByVal saved As List(Of IEntity2), ByVal refetch As Boolean)
            For Each entity As IEntity2 In saved
                CType(entity, EntityBase2).OnSaved()
                If refetch Then FetchEntity(entity)
            Next
        End Sub

        ''' <summary>Deletes the entity's row; False when there was none.</summary>
        Public Function DeleteEntity(ByVal entityToDelete As IEntity2) As Boolean
            Dim deleted As Boolean
            RunInTransaction(Sub() deleted = DeleteEntityRow(entityToDelete))
            Return deleted
        End Function

        Public Function DeleteEntityCollection(ByVal collectionToDelete As IEntityCollection2) As Integer
            Dim count As Integer
            RunInTransaction(Sub()
                                 For Each entity As IEntity2 In collectionToDelete
                                     If DeleteEntityRow(entity) Then count += 1
                                 Next
                             End Sub)
            Return count
        End Function

        Friend Function DeleteEntityRow(ByVal entityToDelete As IEntity2) As Boolean
            Dim fields As FieldPersistenceInfo() = _persistenceInfoProvider.GetAllFieldPersistenceInfos(entityToDelete.LLBLGenProEntityName)
            Dim command As IDbCommand = CreateCommand()
            Try
                QueryEngine.CreateDeleteCommand(command, fields, CreatePrimaryKeyFilter(entityToDelete, False))
                If command.ExecuteNonQuery() = 0 Then Return False
            Finally
                command.Dispose()
            End Try
            CType(entityToDelete, EntityBase2).MarkedForDeletion = True
            Return True
        End Function
#End Region

    End Class

End Namespace
