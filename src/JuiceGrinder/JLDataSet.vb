' Extends the juice data table with a handler that checks, on each column change, whether the ID
' column changed.
Imports A
Namespace Global.JuiceGrinder
Partial Class JLDataSet
    Partial Public Class JuiceDataDataTable
        Private Sub JuiceDataDataTable_ColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs) Handles Me.ColumnChanged
            ' Compares column names, so edits to any other column skip this block.
            If (e.Column.ColumnName = Me.IDColumn.ColumnName) Then
            End If
        End Sub
    End Class
End Class
End Namespace
