Imports System.Collections


''' <summary>
''' Both compared objects must be ListViewItem, otherwise CType throws.
''' </summary>
Friend Class ListViewColumnSorter

    Implements IComparer

    Private columnIndex As Integer
    Private sortOrder As VW.AW

    Sub New(ByVal columnIndex As Integer, ByVal sortOrder As VW.AW)

        'Instaniate the stuff
        Me.columnIndex = columnIndex
        Me.sortOrder = sortOrder

    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare

        'Establish objects to compare to
        Dim firstItem As ListViewItem = CType(x, ListViewItem)
        Dim secondItem As ListViewItem = CType(y, ListViewItem)

        'Compare between the two objects passed, based on the parameters passed
        Dim firstText As String
        ' A row with too few subitems compares as an empty string.
        If firstItem.SubItems.Count <= Me.columnIndex Then
            firstText = ""
        Else
            firstText = firstItem.SubItems(Me.columnIndex).Text
        End If

        Dim secondText As String
        If secondItem.SubItems.Count <= Me.columnIndex Then
            secondText = ""
        Else
            secondText = secondItem.SubItems(Me.columnIndex).Text
        End If

        ' Any order other than Ascending sorts descending.
        If Me.sortOrder = VW.AW.Ascending Then

            ' A numeric comparison is only used when both texts are numeric, so "10" sorts after
            ' "9". Mixed values fall through to the date or text comparison.
            If IsNumeric(firstText) = True And IsNumeric(secondText) = True Then

                Return Double.Parse(firstText).CompareTo(Double.Parse(secondText))

            ElseIf IsDate(firstText) = True And IsDate(secondText) = True Then

                Return Date.Parse(firstText).CompareTo(Date.Parse(secondText))

            Else

                Return String.Compare(firstText, secondText)

            End If

        Else

            ' Descending swaps the operands instead of negating the result.
            If IsNumeric(firstText) = True And IsNumeric(secondText) = True Then

                Return Double.Parse(secondText).CompareTo(Double.Parse(firstText))

            ElseIf IsDate(firstText) = True And IsDate(secondText) = True Then

                Return Date.Parse(secondText).CompareTo(Date.Parse(firstText))

            Else

                Return String.Compare(secondText, firstText)

            End If

        End If

    End Function
End Class
