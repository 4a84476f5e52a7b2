' Stand-in for SD.LLBLGen.Pro.ORMSupportClasses.UnitOfWork2, ObjectGraphUtils and
' ComPlusAdapterContextBase of the LLBLGen Pro runtime.
Imports System.Data

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    ''' <summary>Saves and deletes queued up and committed together in one transaction.</summary>
    Public Class UnitOfWork2
        Private ReadOnly _toSave As New List(Of KeyValuePair(Of IEntity2, Boolean))
        Private ReadOnly _toDelete As New List(Of IEntityCollection2)

        ''' <summary>Queues the entity, with the entities it is related to, for saving; an entity already queued stays once.</summary>
        Public Sub AddForSave(ByVal entityToSave As IEntity2, ByVal restriction As IPredicateExpression, ByVal refetch As Boolean)
            If _toSave.Exists(Function(queued) queued.Key Is entityToSave) Then Exit Sub
            _toSave.Add(New KeyValuePair(Of IEntity2, Boolean)(entityToSave, refetch))
        End Sub

        ''' <summary>Queues the rows of every entity in the collection, as it is at commit time, for deletion.</summary>
        Public Sub AddCollectionForDelete(ByVal collectionToDelete As IEntityCollection2)
            If Not _toDelete.Contains(collectionToDelete) Then _toDelete.Add(collectionToDelete)
        End Sub

        ''' <summary>Runs the saves, then the deletes, in one transaction; on an error nothing is kept and the error is thrown.</summary>
        Public Function Commit(ByVal adapterToUse As DataAccessAdapterBase) As Integer
            Dim saved As New List(Of IEntity2)
            Dim savedPerQueued As New List(Of List(Of IEntity2))
            Dim deleted As Integer
            adapterToUse.RunInTransaction(Sub()
                                              For Each queued As KeyValuePair(Of IEntity2, Boolean) In _toSave
                                                  Dim before As Integer = saved.Count
                                                  adapterToUse.SaveEntityGraph(queued.Key, True, saved)
                                                  savedPerQueued.Add(saved.GetRange(before, saved.Count - before))
                                              Next
                                              For Each collection As IEntityCollection2 In _toDelete
                                                  For Each entity As IEntity2 In collection
                                                      If adapterToUse.DeleteEntityRow(entity) Then deleted += 1
                                                  Next
                                              Next
                                          End Sub)
            For i As Integer = 0 To _toSave.Count - 1
                adapterToUse.OnSaveCommitted(savedPerQueued(i), _toSave(i).Value)
            Next
            _toSave.Clear()
            _toDelete.Clear()
            Return saved.Count + deleted
        End Function
    End Class

    Public Class ObjectGraphUtils
        ''' <summary>
        ''' Every entity reachable from the root, through the entities it refers to and the
        ''' collections it holds, each after the entities it refers to.
        ''' </summary>
        Public Function ProduceTopologyOrderedList(ByVal root As IEntity2) As List(Of IEntity2)
            Dim ordered As New List(Of IEntity2)
            Visit(root, New HashSet(Of IEntity2), ordered)
            Return ordered
        End Function

        Private Sub Visit(ByVal entity As IEntity2, ByVal seen As HashSet(Of IEntity2), ByVal ordered As List(Of IEntity2))
            If Not seen.Add(entity) Then Exit Sub
            For Each referred As IEntity2 In entity.GetDependentRelatedEntities()
                Visit(referred, seen, ordered)
            Next
            ordered.Add(entity)
            For Each depending As IEntity2 In entity.GetDependingRelatedEntities()
                Visit(depending, seen, ordered)
            Next
            For Each collection As IEntityCollection2 In entity.GetMemberEntityCollections()
                If collection Is Nothing Then Continue For
                For Each member As IEntity2 In collection
                    Visit(member, seen, ordered)
                Next
            Next
        End Sub
    End Class

    ''' <summary>A COM+ context that hosts one adapter; nothing in the program creates one.</summary>
    Public MustInherit Class ComPlusAdapterContextBase
        Implements IComPlusAdapterContext

        Private _adapter As DataAccessAdapterBase

        Protected Sub SetAdapter(ByVal adapterToUse As DataAccessAdapterBase)
            _adapter = adapterToUse
        End Sub

        Protected MustOverride Function CreateDatabaseConnection(ByVal connectionString As String) As IDbConnection
    End Class

End Namespace
