' Loads a software record in place from the default database file, along with one related set
' chosen by a prefetch path (its banner or its software fields), through Database.GetEntity.
Imports SolnoBex.Data.DatabaseSpecific
Imports SolnoBex.Data.EntityClasses

Public Class Builder

    Public Shared Sub GetSoftware(ByVal Software As SoftwareEntity)
        Dim prefetch As New SD.LLBLGen.Pro.ORMSupportClasses.PrefetchPath2(2)
        prefetch.Add(SoftwareEntity.PrefetchPathBanner)
        Database.GetEntity(Software, prefetch)
    End Sub

    Public Shared Sub GetSoftwareFields(ByVal Software As SoftwareEntity)
        Dim prefetch As New SD.LLBLGen.Pro.ORMSupportClasses.PrefetchPath2(2)
        prefetch.Add(SoftwareEntity.PrefetchPathSoftwarefield)
        Database.GetEntity(Software, prefetch)
    End Sub

End Class
