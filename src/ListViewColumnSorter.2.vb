' Sets up the sorter with the column to sort, the sort order and a case-insensitive comparer.
Imports System.Collections


Partial Friend Class ListViewColumnSorter

    Sub New(ByVal columnIndex As Integer, ByVal sortOrder As ListViewHeaderStyle.ColumnSortOrder)

        'Instaniate the stuff
        Me.ColumnToSort = columnIndex
        Me.OrderOfSort = sortOrder
        ' The parameterless constructor ignores case using the current thread's culture.
        ObjectCompare = New System.Collections.CaseInsensitiveComparer()

    End Sub
End Class
