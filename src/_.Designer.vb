<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
<Global.System.ComponentModel.ToolboxItem(True)> _
<Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD" & _
    "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")> _
Public NotInheritable Class _
    EM
    Inherits Global.System.ComponentModel.Component

    Private _updateOrder As EM.TM

    Private _suppliersTableAdapter As GM

    Private _backupDataSetBeforeUpdate As Boolean

    Private _connection As Global.System.Data.IDbConnection

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property O() As EM.TM
        Get
            Return Me._updateOrder
        End Get
        Set(value As EM.TM)
            Me._updateOrder = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    <Global.System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso" & _
        "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a" & _
        "3a", "System.Drawing.Design.UITypeEditor")> _
    Public Property L() As GM
        Get
            Return Me._suppliersTableAdapter
        End Get
        Set(value As GM)
            Me._suppliersTableAdapter = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property N() As Boolean
        Get
            Return Me._backupDataSetBeforeUpdate
        End Get
        Set(value As Boolean)
            Me._backupDataSetBeforeUpdate = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(False)> _
    Public Property I() As Global.System.Data.IDbConnection
        Get
            If (Not (Me._connection) Is Nothing) Then
                Return Me._connection
            End If
            If (Not (Me._suppliersTableAdapter) Is Nothing) Then
                If (Not (Me._suppliersTableAdapter.Connection) Is Nothing) Then
                    Return Me._suppliersTableAdapter.Connection
                End If
            End If
            Return Nothing
        End Get
        Set(value As Global.System.Data.IDbConnection)
            Me._connection = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(False)> _
    Public ReadOnly Property J() As Integer
        Get
            Dim result As Integer = 0
            If (Not (Me._suppliersTableAdapter) Is Nothing) Then
                result = (result + 1)
            End If
            Return result
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function UpdateUpdatedRows(dataSet As JuiceGrinder.SuppliersDataset, allChangedRows As List(Of Global.System.Data.DataRow), allAddedRows As List(Of Global.System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        If (Not (Me._suppliersTableAdapter) Is Nothing) Then

            Dim changedRows() As Global.System.Data.DataRow = (dataSet.Suppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent))
            changedRows = GetRealUpdatedRows(changedRows, allAddedRows)

            If (Not (changedRows) Is Nothing) Then
                If (0 < changedRows.Length) Then
                    result = (result + Me._suppliersTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)

                End If
            End If

        End If
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function UpdateInsertedRows(dataSet As JuiceGrinder.SuppliersDataset, allAddedRows As List(Of Global.System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        If (Not (Me._suppliersTableAdapter) Is Nothing) Then

            Dim addedRows() As Global.System.Data.DataRow = (dataSet.Suppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added))
            If (Not (addedRows) Is Nothing) Then
                If (0 < addedRows.Length) Then
                    result = (result + Me._suppliersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)

                End If
            End If

        End If
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function UpdateDeletedRows(dataSet As JuiceGrinder.SuppliersDataset, allChangedRows As List(Of Global.System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        If (Not (Me._suppliersTableAdapter) Is Nothing) Then

            Dim deletedRows() As Global.System.Data.DataRow = (dataSet.Suppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted))
            If (Not (deletedRows) Is Nothing) Then
                If (0 < deletedRows.Length) Then
                    result = (result + Me._suppliersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)

                End If
            End If

        End If
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function GetRealUpdatedRows(updatedRows() As Global.System.Data.DataRow, allAddedRows As List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
        If (updatedRows Is Nothing) Then
            Return Nothing
        End If
        If (updatedRows.Length < 1) Then
            Return updatedRows
        End If
        If (allAddedRows Is Nothing) Then
            Return updatedRows
        End If
        If (allAddedRows.Count < 1) Then
            Return updatedRows
        End If
        Dim realUpdatedRows As New List(Of Global.System.Data.DataRow)
        Dim i As Integer = 0

        Do While (i < updatedRows.Length)
            Dim row As Global.System.Data.DataRow = updatedRows(i)
            If (allAddedRows.Contains(row) = False) Then
                realUpdatedRows.Add(row)
            End If

            i = (i + 1)
        Loop
        Return realUpdatedRows.ToArray
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function M(dataSet As JuiceGrinder.SuppliersDataset) As Integer
        If (dataSet Is Nothing) Then
            Throw New Global.System.ArgumentNullException("dataSet")
        End If
        If (dataSet.HasChanges = False) Then
            Return 0
        End If
        If (Not (Me._suppliersTableAdapter) Is Nothing) Then
            If (Me.CheckIfOKToUpdate(Me._suppliersTableAdapter.Connection) = False) Then
                Throw New Global.System.ArgumentException("The connectionstring for the data controllers don't match the one in the DataBaseIma" & _
                        "ge provided to the method.")
            End If
        End If
        Dim iTheConnection As Global.System.Data.IDbConnection = Me.I
        If (iTheConnection Is Nothing) Then
            Throw New Global.System.ApplicationException("The connection for the adapter is null!")
        End If
        Dim wasOpenIndicator As Boolean = False
        If ((iTheConnection.State And Global.System.Data.ConnectionState.Broken) _
                    = Global.System.Data.ConnectionState.Broken) Then
            iTheConnection.Close()
        End If
        If (iTheConnection.State = Global.System.Data.ConnectionState.Closed) Then
            iTheConnection.Open()
            wasOpenIndicator = True
        End If
        Dim iTheTransaction As Global.System.Data.IDbTransaction = iTheConnection.BeginTransaction
        If (iTheTransaction Is Nothing) Then
            Throw New Global.System.ApplicationException("The connection didn't return a transaction.")
        End If
        Dim allChangedRows As New List(Of Global.System.Data.DataRow)
        Dim allAddedRows As New List(Of Global.System.Data.DataRow)
        Dim allAdapters As New List(Of Global.System.Data.Common.DataAdapter)
        Dim adaptersWithAcceptChangesDuringUpdate As New Dictionary(Of Object, Global.System.Data.IDbConnection)
        Dim revised As Integer = 0
        Dim dataSetBackupJuiceGrinderDTA As Global.System.Data.DataSet = Nothing
        If Me.N Then
            dataSetBackupJuiceGrinderDTA = New Global.System.Data.DataSet
            dataSetBackupJuiceGrinderDTA.Merge(dataSet)
        End If
        Try
            If (Not (Me._suppliersTableAdapter) Is Nothing) Then
                adaptersWithAcceptChangesDuringUpdate.Add(Me._suppliersTableAdapter, Me._suppliersTableAdapter.Connection)
                Me._suppliersTableAdapter.Connection = iTheConnection
                Me._suppliersTableAdapter.Transaction = iTheTransaction
                If Me._suppliersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._suppliersTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                    Call allAdapters.Add(Me._suppliersTableAdapter.Adapter)
                End If
            End If
            If (Me.O = EM.TM.C) Then
                revised = (revised + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                revised = (revised + Me.UpdateInsertedRows(dataSet, allAddedRows))
            Else
                revised = (revised + Me.UpdateInsertedRows(dataSet, allAddedRows))
                revised = (revised + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
            End If
            revised = (revised + Me.UpdateDeletedRows(dataSet, allChangedRows))
            Call iTheTransaction.Commit
            If (0 < allAddedRows.Count) Then
                Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                Call allAddedRows.CopyTo(rows)

                Dim i As Integer = 0
                Do While (i < rows.Length)
                    Call rows(i).AcceptChanges
                    i = (i + 1)
                Loop

            End If
            If (0 < allChangedRows.Count) Then
                Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                Call allChangedRows.CopyTo(rows)

                Dim i As Integer = 0
                Do While (i < rows.Length)
                    Call rows(i).AcceptChanges
                    i = (i + 1)
                Loop

            End If
        Catch ex As Global.System.Exception
            Call iTheTransaction.Rollback
            If Me.N Then
                Call dataSet.Clear
                Call dataSet.Merge(dataSetBackupJuiceGrinderDTA)

            ElseIf (0 < allAddedRows.Count) Then
                Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                Call allAddedRows.CopyTo(rows)

                Dim i As Integer = 0
                Do While (i < rows.Length)
                    Dim row As Global.System.Data.DataRow = rows(i)
                    Call row.AcceptChanges
                    Call row.SetAdded
                    i = (i + 1)
                Loop

            End If
            Throw ex
        Finally
            If wasOpenIndicator Then
                Call iTheConnection.Close
            End If
            If (Not (Me._suppliersTableAdapter) Is Nothing) Then
                Me._suppliersTableAdapter.Connection = adaptersWithAcceptChangesDuringUpdate(Me._suppliersTableAdapter)
                Me._suppliersTableAdapter.Transaction = Nothing
            End If
            If (0 < allAdapters.Count) Then
                Dim adapters((allAdapters.Count) - 1) As Global.System.Data.Common.DataAdapter
                Call allAdapters.CopyTo(adapters)

                Dim i As Integer = 0
                Do While (i < adapters.Length)
                    Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                    adapter.AcceptChangesDuringUpdate = True
                    i = (i + 1)
                Loop

            End If
        End Try
        Return revised
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub SortSelfReferenceRows(rows() As Global.System.Data.DataRow, relation As Global.System.Data.DataRelation, childFirst As Boolean)
        Call Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Function CheckIfOKToUpdate(connection As Global.System.Data.IDbConnection) As Boolean
        If (Not (Me._connection) Is Nothing) Then
            Return True
        End If
        If ((Me.I Is Nothing) _
                    OrElse (connection Is Nothing)) Then
            Return True
        End If
        If String.Equals(Me.I.ConnectionString, connection.ConnectionString, Global.System.StringComparison.Ordinal) Then
            Return True
        End If
        Return False
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private NotInheritable Class SelfReferenceComparer
        Inherits Object
        Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)

        Private _relation As Global.System.Data.DataRelation

        Private _childFirst As Integer

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(relation As Global.System.Data.DataRelation, childFirst As Boolean)
            MyBase.New

            Me._relation = relation

            If childFirst Then
                _childFirst = -1
            Else
                _childFirst = 1
            End If

        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Function GetRoot(row As Global.System.Data.DataRow, ByRef rowDepth As Integer) As Global.System.Data.DataRow
            Dim root As Global.System.Data.DataRow = row

            rowDepth = 0
            Dim traversedRows As Global.System.Collections.Generic.IDictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow) = New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow)
            Call traversedRows.Add(row, row)

            Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
            Do While ((Not (parent) Is Nothing) _
                        AndAlso (Not traversedRows.ContainsKey(parent)))
                rowDepth = (rowDepth + 1)
                root = parent
                Call traversedRows.Add(parent, parent)
                parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
            Loop

            If (rowDepth = 0) Then
                Call traversedRows.Clear
                Call traversedRows.Add(row, row)
                parent = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Current)

                Do While ((Not (parent) Is Nothing) _
                            AndAlso (Not traversedRows.ContainsKey(parent)))
                    rowDepth = (rowDepth + 1)
                    root = parent
                    Call traversedRows.Add(parent, parent)
                    parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Current)

                Loop
            End If

            Return root
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Compare(row1 As Global.System.Data.DataRow, row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
            If Object.ReferenceEquals(row1, row2) Then
                Return 0
            End If
            If (row1 Is Nothing) Then
                Return -1
            End If
            If (row2 Is Nothing) Then
                Return 1
            End If

            Dim depth1 As Integer = 0
            Dim root1 As Global.System.Data.DataRow = Me.GetRoot(row1, depth1)
            Dim depth2 As Integer = 0
            Dim root2 As Global.System.Data.DataRow = Me.GetRoot(row2, depth2)

            If Object.ReferenceEquals(root1, root2) Then
                Return (Me._childFirst * depth1.CompareTo(depth2))
            Else
                If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
                    Return -1
                Else
                    Return 1
                End If
            End If
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Enum TM
        C = 0
        A = 1
    End Enum

End Class
