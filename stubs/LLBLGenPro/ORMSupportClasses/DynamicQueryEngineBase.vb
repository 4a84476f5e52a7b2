' Stand-in for SD.LLBLGen.Pro.ORMSupportClasses.DynamicQueryEngineBase: writes the SELECT, INSERT,
' UPDATE and DELETE statements for an entity's table from its field mappings, every value a
' parameter. A database-specific engine names objects, limits rows and makes parameters.
Imports System.Data
Imports System.Text

Namespace SD.LLBLGen.Pro.ORMSupportClasses

    Public MustInherit Class DynamicQueryEngineBase

        Protected MustOverride Function CreateObjectName(ByVal name As String) As String
        ''' <summary>What follows SELECT to return at most maxItems rows; maxItems 0 means all.</summary>
        Protected MustOverride Function CreateRowLimit(ByVal maxItems As Integer) As String
        Protected MustOverride Function CreateParameter(ByVal name As String, ByVal persistenceInfo As FieldPersistenceInfo, ByVal value As Object) As IDataParameter

        Friend Sub CreateSelectCommand(ByVal command As IDbCommand, ByVal fields As FieldPersistenceInfo(), ByVal filter As IPredicateExpression, ByVal maxItems As Integer)
            Dim columns As String = String.Join(", ", fields.Select(Function(f) CreateObjectName(f.SourceColumnName)))
            command.CommandText = "SELECT " & CreateRowLimit(maxItems) & columns & " FROM " & CreateObjectName(fields(0).SourceObjectName) & CreateWhere(command, filter)
        End Sub

        Friend Sub CreateInsertCommand(ByVal command As IDbCommand, ByVal fields As FieldPersistenceInfo(), ByVal values As IEntityFields2)
            Dim names As New List(Of String)
            Dim parameters As New List(Of String)
            For Each f As FieldPersistenceInfo In fields
                names.Add(CreateObjectName(f.SourceColumnName))
                parameters.Add(AddParameter(command, f, values(f.FieldIndex).CurrentValue))
            Next
            command.CommandText = "INSERT INTO " & CreateObjectName(fields(0).SourceObjectName) & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", parameters) & ")"
        End Sub

        ''' <summary>Sets the changed fields only; False when none changed.</summary>
        Friend Function CreateUpdateCommand(ByVal command As IDbCommand, ByVal fields As FieldPersistenceInfo(), ByVal values As IEntityFields2, ByVal filter As IPredicateExpression) As Boolean
            Dim assignments As New List(Of String)
            For Each f As FieldPersistenceInfo In fields
                If values(f.FieldIndex).IsChanged Then
                    assignments.Add(CreateObjectName(f.SourceColumnName) & " = " & AddParameter(command, f, values(f.FieldIndex).CurrentValue))
                End If
            Next
            If assignments.Count = 0 Then Return False
            command.CommandText = "UPDATE " & CreateObjectName(fields(0).SourceObjectName) & " SET " & String.Join(", ", assignments) & CreateWhere(command, filter)
            Return True
        End Function

        Friend Sub CreateDeleteCommand(ByVal command As IDbCommand, ByVal fields As FieldPersistenceInfo(), ByVal filter As IPredicateExpression)
            command.CommandText = "DELETE FROM " & CreateObjectName(fields(0).SourceObjectName) & CreateWhere(command, filter)
        End Sub

        Private Function CreateWhere(ByVal command As IDbCommand, ByVal filter As IPredicateExpression) As String
            If filter Is Nothing OrElse filter.Count = 0 Then Return ""
            Return " WHERE " & CreateFilterText(command, filter)
        End Function

        Private Function CreateFilterText(ByVal command As IDbCommand, ByVal filter As IPredicateExpression) As String
            Dim parts As New List(Of String)
            For i As Integer = 0 To filter.Count - 1
                Dim predicate As IPredicate = CType(filter(i).Contents, IPredicate)
                Select Case predicate.InstanceType
                    Case PredicateType.PredicateExpression
                        parts.Add("(" & CreateFilterText(command, CType(predicate, IPredicateExpression)) & ")")
                    Case PredicateType.FieldCompareValuePredicate
                        Dim compare As FieldCompareValuePredicate = CType(predicate, FieldCompareValuePredicate)
                        ' Always writes "=", whatever comparison operator the predicate holds, and
                        ' it ignores negation. LLBLGen Pro writes the predicate's own operator.
                        parts.Add(CreateObjectName(compare.PersistenceInfo.SourceColumnName) & " = " & AddParameter(command, compare.PersistenceInfo, compare.Value))
                    Case Else
                        Throw New NotSupportedException("This query engine cannot filter with a " & CType(predicate.InstanceType, PredicateType).ToString() & ".")
                End Select
            Next
            ' Always joins with AND, even for parts added with Or. LLBLGen Pro keeps each part's
            ' operator.
            Return String.Join(" AND ", parts)
        End Function

        Private Function AddParameter(ByVal command As IDbCommand, ByVal persistenceInfo As FieldPersistenceInfo, ByVal value As Object) As String
            Dim name As String = "@p" & command.Parameters.Count
            command.Parameters.Add(CreateParameter(name, persistenceInfo, If(EntityBase2.IsNullValue(value), DBNull.Value, value)))
            Return name
        End Function
    End Class

End Namespace
