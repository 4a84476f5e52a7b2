' Stand-in for SD.LLBLGen.Pro.DQE.Firebird.DynamicQueryEngine, the LLBLGen Pro query engine for
' Firebird: quoted names, SELECT FIRST n, and FbParameters typed by the mapping's FbDbType code.
Imports System.Data
Imports FirebirdSql.Data.FirebirdClient
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace SD.LLBLGen.Pro.DQE.Firebird

    Public Class DynamicQueryEngine
        Inherits DynamicQueryEngineBase

        Protected Overrides Function CreateObjectName(ByVal name As String) As String
            Return """" & name & """"
        End Function

        Protected Overrides Function CreateRowLimit(ByVal maxItems As Integer) As String
            If maxItems <= 0 Then Return ""
            Return "FIRST " & maxItems & " "
        End Function

        Protected Overrides Function CreateParameter(ByVal name As String, ByVal persistenceInfo As FieldPersistenceInfo, ByVal value As Object) As IDataParameter
            Dim parameter As New FbParameter(name, CType(persistenceInfo.SourceColumnDbType, FbDbType))
            parameter.Value = value
            Return parameter
        End Function
    End Class

End Namespace
