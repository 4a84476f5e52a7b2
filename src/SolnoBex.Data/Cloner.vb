' Makes a deep copy of an entity graph that the adapter will store as new rows. CloneEntity
' round-trips the graph through a binary formatter in memory. It then marks every entity reachable
' from the copy as new and fully changed, so saving inserts the copies instead of updating the
' originals.
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Runtime.Serialization

Public Class Cloner

    Private Sub New()
    End Sub

    Private Shared Function CloneObject(ByVal o As Object) As Object
        Dim memoryStream As New MemoryStream
        ' The Clone state is handed to any serialization callbacks in the copied types.
        Dim context As New StreamingContext(StreamingContextStates.Clone)
        Dim deserializedObject As Object
        Dim binaryFormatter As New BinaryFormatter(Nothing, context)

        binaryFormatter.Serialize(memoryStream, o)

        memoryStream.Seek(0, SeekOrigin.Begin)
        deserializedObject = binaryFormatter.Deserialize(memoryStream)
        memoryStream.Close()
        Return deserializedObject
    End Function

    Private Shared Sub ResetEntityAsNew(ByVal Entity As IEntity2)
        Dim i As Integer

        ' With IsNew set, the next save inserts, and flagging every field as changed puts each
        ' value into that insert.
        Entity.IsNew = True
        Entity.IsDirty = True
        Entity.Fields.IsDirty = True

        For i = 0 To Entity.Fields.Count - 1
            Entity.Fields(i).IsChanged = True
        Next
    End Sub

    Public Shared Function CloneEntity(ByVal Entity As IEntity2) As IEntity2
        Dim cloned As IEntity2 = CType(CloneObject(Entity), IEntity2)
        Dim utils As New ObjectGraphUtils

        Dim topology As List(Of IEntity2) = utils.ProduceTopologyOrderedList(cloned)
        Dim i As Integer
        For i = 0 To topology.Count - 1
            ResetEntityAsNew(topology(i))
        Next

        Return cloned
    End Function

End Class
