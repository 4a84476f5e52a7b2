''' <summary>
''' Holds the display settings for one field (a name, a column name, a visibility flag and an ID)
''' and sorts such objects by one or more properties. A FieldDisplayComparer is built from either
''' one property and direction or a list of sort descriptions. Its Compare first checks that both
''' arguments are FieldDisplay. It then walks the list in order, comparing one property at a time
''' until a non-zero result settles the order.
''' </summary>
Public Class FieldDisplay

  Private f_name As String
  Private f_columnname As String
  ''' <summary>
  ''' Columns start hidden until ColumnVisible is set.
  ''' </summary>
  Private f_visible As Boolean = False
  ''' <summary>
  ''' Each new instance gets a fresh Guid, and setting ID replaces it.
  ''' </summary>
  Private f_fielddisplayid As Guid = Guid.NewGuid

  Public Property ID() As Guid
    Get
      Return f_fielddisplayid
    End Get
    Set(ByVal Value As Guid)
      f_fielddisplayid = Value
    End Set
  End Property

  Public Property Name() As String
    Get
      Return f_name
    End Get
    Set(ByVal Value As String)
      f_name = Value
    End Set
  End Property

  Public Property ColumnName() As String
    Get
      Return f_columnname
    End Get
    Set(ByVal Value As String)
      f_columnname = Value
    End Set
  End Property

  Public Property ColumnVisible() As Boolean
    Get
      Return f_visible
    End Get
    Set(ByVal Value As Boolean)
      f_visible = Value
    End Set
  End Property

End Class


Public Class FieldDisplayComparer
  Implements IComparer

  Private m_SortList As ComponentModel.ListSortDescriptionCollection


  Public Sub New(ByVal SortProperty As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection)
    ' Wraps the single property and direction in a one-entry collection, so both constructors feed
    ' the same loop in CompareOne.
    m_SortList = New ComponentModel.ListSortDescriptionCollection(New ComponentModel.ListSortDescription() {New ComponentModel.ListSortDescription(SortProperty, direction)})
  End Sub

  Public Sub New(ByVal SortList As ComponentModel.ListSortDescriptionCollection)
    m_SortList = SortList
  End Sub

  Private Function CompareSingleProperty(ByVal x As FieldDisplay, ByVal y As FieldDisplay, ByVal prop As ComponentModel.PropertyDescriptor, ByVal direction As ComponentModel.ListSortDirection) As Integer
    Dim Result As Integer = 0
    ' Multiplier flips the sign of each result, so x < y gives -1 when ascending and +1 when
    ' descending.
    Dim Multiplier As Integer
    If direction = System.ComponentModel.ListSortDirection.Ascending Then
      Multiplier = 1
    Else
      Multiplier = -1
    End If

    If x Is Nothing Then
      Result = -1 * Multiplier
    ElseIf y Is Nothing Then
      Result = 1 * Multiplier
    ElseIf prop.GetValue(x) < prop.GetValue(y) Then
      Result = -1 * Multiplier
    ElseIf prop.GetValue(x) > prop.GetValue(y) Then
      Result = 1 * Multiplier
    Else
      Result = 0
    End If

    Return Result
  End Function

  Private Function CompareOne(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
    Dim Result As Integer = 0

    If Not TypeOf (x) Is FieldDisplay Then
      Throw New ArgumentException("Unexpected Argument.  Arguments must be of Type Article", "x")
    End If

    If Not TypeOf (y) Is FieldDisplay Then
      Throw New ArgumentException("Unexpected Argument.  Arguments must be of Type Article", "y")
    End If

    Dim Index As Integer
    ' Later entries act as tie-breakers. For example, with Name then ColumnName, two items with
    ' equal Name are ordered by ColumnName. If every entry ties, or the list is empty, the result
    ' stays 0.
    For Index = 0 To m_SortList.Count - 1
      Result = CompareSingleProperty(x, y, m_SortList(Index).PropertyDescriptor, m_SortList(Index).SortDirection)
      If Result <> 0 Then
        Exit For
      End If
    Next
    Return Result
  End Function

End Class
