' Orders ListViewItem rows by the text of one column, trying a numeric comparison first, then a
' date comparison, then a case-insensitive text comparison. The caller sets SortColumn and Order
' before sorting. Order uses the ColumnSortOrder enum from ListViewHeaderStyle, which SetSortIcon
' also takes.
Partial Friend NotInheritable Class ListViewColumnSorter
    Implements System.Collections.IComparer
    ' Specifies the column to be sorted
    Private ColumnToSort As Int32
    ' Specifies the order in which to sort (i.e. 'Ascending').
    Private OrderOfSort As ListViewHeaderStyle.ColumnSortOrder
    ' Case insensitive comparer object
    Private ObjectCompare As System.Collections.CaseInsensitiveComparer

    Public Sub New()
        ColumnToSort = 0
        OrderOfSort = ListViewHeaderStyle.ColumnSortOrder.None
        ObjectCompare = New System.Collections.CaseInsensitiveComparer()
    End Sub

    Public Property SortColumn As Integer
        Get
            Return Me.ColumnToSort
        End Get
        Set(ByVal value As Integer)
            Me.ColumnToSort = value
        End Set
    End Property

    Public Property Order As ListViewHeaderStyle.ColumnSortOrder
        Get
            Return Me.OrderOfSort
        End Get
        Set(ByVal value As ListViewHeaderStyle.ColumnSortOrder)
            Me.OrderOfSort = value
        End Set
    End Property

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        Dim firstNumber, secondNumber As Integer
        Dim firstDate, secondDate As Date
        Try
            Dim compareResult As Integer
            Dim firstText As String = CType(x, ListViewItem).SubItems(Me.ColumnToSort).Text
            Dim secondText As String = CType(y, ListViewItem).SubItems(Me.ColumnToSort).Text

            ' A typed comparison needs both cells to parse; if only one does, the pair falls
            ' through to the next kind. For example "10" and "9" compare as integers, so 10 sorts
            ' after 9, whereas as text "10" would come first.
            If Integer.TryParse(firstText, firstNumber) AndAlso Integer.TryParse(secondText, secondNumber) Then
                compareResult = ObjectCompare.Compare(firstNumber, secondNumber)
            ElseIf Date.TryParse(firstText, firstDate) AndAlso Date.TryParse(secondText, secondDate) Then
                compareResult = ObjectCompare.Compare(firstDate, secondDate)
            Else
                compareResult = ObjectCompare.Compare(firstText, secondText)
            End If

            If Me.OrderOfSort = ListViewHeaderStyle.ColumnSortOrder.Ascending Then
                Return compareResult
            ElseIf Me.OrderOfSort = ListViewHeaderStyle.ColumnSortOrder.Descending Then
                Return -compareResult
            Else
                ' With Order None every pair reports equal, so the sort imposes no column order.
                Return 0
            End If
        Catch ex As Exception
            ' A failed cast or a column index beyond an item's subitems is logged, and the pair is
            ' treated as equal rather than aborting the sort.
            Utilities.LogError("ListViewColumnSorter", ex)
            Return 0
        End Try
    End Function
End Class
