Imports System.ComponentModel
Imports SolnoBex.Client

Public Class FieldDisplayComparerTests

    Private Shared ReadOnly Properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(GetType(FieldDisplay))

    Private Shared Function Display(ByVal name As String, ByVal columnName As String) As FieldDisplay
        Dim field As New FieldDisplay()
        field.Name = name
        field.ColumnName = columnName
        Return field
    End Function

    Private Shared Function Sorted(ByVal comparer As IComparer, ByVal ParamArray fields As FieldDisplay()) As String()
        Array.Sort(fields, comparer)
        Return fields.Select(Function(f) f.Name & f.ColumnName).ToArray()
    End Function

    <Fact>
    Public Sub SortsByOnePropertyAscendingOrDescending()
        Dim ascending As New FieldDisplayComparer(Properties("Name"), ListSortDirection.Ascending)
        Dim descending As New FieldDisplayComparer(Properties("Name"), ListSortDirection.Descending)
        Assert.Equal(New String() {"a1", "b1", "c1"}, Sorted(ascending, Display("b", "1"), Display("c", "1"), Display("a", "1")))
        Assert.Equal(New String() {"c1", "b1", "a1"}, Sorted(descending, Display("b", "1"), Display("c", "1"), Display("a", "1")))
    End Sub

    <Fact>
    Public Sub ALaterPropertyOfTheListDecidesATie()
        Dim sortList As New ListSortDescriptionCollection(New ListSortDescription() {
            New ListSortDescription(Properties("Name"), ListSortDirection.Ascending),
            New ListSortDescription(Properties("ColumnName"), ListSortDirection.Descending)})
        Assert.Equal(New String() {"a2", "a1", "b3"}, Sorted(New FieldDisplayComparer(sortList), Display("a", "1"), Display("b", "3"), Display("a", "2")))
    End Sub

    <Fact>
    Public Sub AnArgumentThatIsNoFieldDisplayThrows()
        Dim comparer As IComparer = New FieldDisplayComparer(Properties("Name"), ListSortDirection.Ascending)
        Assert.Equal("x", Assert.Throws(Of ArgumentException)(Sub() comparer.Compare("text", Display("a", "1"))).ParamName)
        Assert.Equal("y", Assert.Throws(Of ArgumentException)(Sub() comparer.Compare(Display("a", "1"), Nothing)).ParamName)
    End Sub

End Class
