Option Strict On

''' <summary>
''' Orders ListView items by the text of one column, compared case-insensitively.
''' </summary>
Public Class ListViewColumnSorter
    Implements IComparer

    ''' <summary>
    ''' Zero-based subitem index; 0 is the item's own text.
    ''' </summary>
    Private ColumnToSort As Integer
    Private OrderOfSort As SortOrder
    ''' <summary>
    ''' Compares text with the current culture, so numbers sort as text: "10" comes before "9".
    ''' </summary>
    Private ObjectCompare As CaseInsensitiveComparer

    Public Sub New()
        ' Initialize the column to '0'.
        ColumnToSort = 0

        ' Initialize the sort order to 'none'.
        OrderOfSort = SortOrder.None

        ' Initialize the CaseInsensitiveComparer object.
        ObjectCompare = New CaseInsensitiveComparer()
    End Sub

    ''' <summary>
    ''' Both arguments must be ListViewItems with a subitem at SortColumn, or the cast or index
    ''' throws. With SortOrder.None every pair compares equal.
    ''' </summary>
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
        Implements IComparer.Compare
        Dim CompareResult As Integer
        Dim listviewX As ListViewItem
        Dim listviewY As ListViewItem

        ' Cast the objects to be compared to ListViewItem objects.
        listviewX = CType(x, ListViewItem)
        listviewY = CType(y, ListViewItem)

        ' Compare the two items.
        CompareResult = ObjectCompare.Compare(listviewX.SubItems(ColumnToSort).Text, listviewY.SubItems(ColumnToSort).Text)


        ' Calculate correct return value based on object comparison.
        If OrderOfSort = SortOrder.Ascending Then
            ' Ascending sort is selected, 
            ' return normal result of compare operation.
            Return CompareResult
        ElseIf OrderOfSort = SortOrder.Descending Then
            ' Descending sort is selected, 
            ' return negative result of compare operation.
            Return (-CompareResult)
        Else
            ' Return '0' to indicate that the objects are equivalent.
            Return 0
        End If
    End Function

    Public Property SortColumn() As Integer

        Set(ByVal Value As Integer)
            ColumnToSort = Value
        End Set

        Get
            Return ColumnToSort
        End Get

    End Property

    Public Property Order() As SortOrder

        Set(ByVal Value As SortOrder)
            OrderOfSort = Value
        End Set

        Get
            Return OrderOfSort
        End Get

    End Property


End Class
