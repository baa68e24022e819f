Option Strict Off
Option Explicit On

<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
Public NotInheritable Class UW
    Inherits Global.System.ComponentModel.Component

    Private _updateOrder As BW

    Private _connection As Global.JuiceGrinder.JLSalesSetTableAdapters.JuiceSalesTableAdapter

    Private _backupDataSetBeforeUpdate As Boolean

    Private _transaction As System.Data.IDbConnection

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property UpdateOrder() As BW
        Get
            Return Me._updateOrder
        End Get
        Set
            Me._updateOrder = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _ 
        "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f"& _ 
        "11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
    Public Property Connection() As Global.JuiceGrinder.JLSalesSetTableAdapters.JuiceSalesTableAdapter
        Get
            Return Me._connection
        End Get
        Set
            Me._connection = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property BackupDataSetBeforeUpdate() As Boolean
        Get
            Return Me._backupDataSetBeforeUpdate
        End Get
        Set
            Me._backupDataSetBeforeUpdate = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property TransactionConnection() As Global.System.Data.IDbConnection
        Get
            If (Not (Me._transaction) Is Nothing) Then
                Return Me._transaction
            End If
            If (Not (Me.Connection) Is Nothing) Then
                If (Not (Me.Connection.Connection) Is Nothing) Then
                    Return Me.Connection.Connection
                End If
            End If
            Return Nothing
        End Get
        Set
            _transaction = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TransactionCount() As Integer
        Get
            Dim count As Integer
            count = 0
            If (Not (Me.Connection) Is Nothing) Then
                count = (count + 1)
            End If
            Return count
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function UpdateUpdatedRows(ByVal dataSet As Global.JuiceGrinder.JLSalesSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
        Dim count As Integer
        count = 0
        If (Not (Me.Connection) Is Nothing) Then
            Dim updatedRows() As Global.System.Data.DataRow = dataSet.JuiceSales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If (Not (updatedRows) Is Nothing) Then
                If (0 < updatedRows.Length) Then
                    count = (count + Me.Connection.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
        End If
        Return count
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function UpdatedeletedRows(ByVal dataSet As Global.JuiceGrinder.JLSalesSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
        Dim count As Integer
        count = 0
        If (Not (Me.Connection) Is Nothing) Then
            Dim deletedRows() As Global.System.Data.DataRow = dataSet.JuiceSales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If (Not (deletedRows) Is Nothing) Then
                If (0 < deletedRows.Length) Then
                    count = (count + Me.Connection.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
        End If
        Return count
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function UpdateInsertedRows(ByVal dataSet As Global.JuiceGrinder.JLSalesSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
        Dim count As Integer
        count = 0
        If (Not (Me.Connection) Is Nothing) Then
            Dim addedRows() As Global.System.Data.DataRow = dataSet.JuiceSales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If (Not (addedRows) Is Nothing) Then
                If (0 < addedRows.Length) Then
                    count = (count + Me.Connection.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
        End If
        Return count
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
        If (updatedRows Is Nothing) Then
            Return updatedRows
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
        Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
        Dim i As Integer = 0
        Do While (i < updatedRows.Length)
            Dim row As Global.System.Data.DataRow = updatedRows(i)
            If (allAddedRows.Contains(row) = false) Then
                realUpdatedRows.Add(row)
            End If
            i = (i + 1)
        Loop
        Return realUpdatedRows.ToArray
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Function UpdateAll(ByVal dataSet As Global.JuiceGrinder.JLSalesSet) As Integer
        If (dataSet Is Nothing) Then
            Throw New Global.System.ArgumentNullException("dataSet")
        End If
        If (dataSet.HasChanges = false) Then
            Return 0
        End If
        If (Not (Me.Connection) Is Nothing) Then
            If (Me.MatchTableAdapterConnection(Me.Connection.Connection) = false) Then
                Throw New Global.System.ArgumentException("TableAdapterManager.UpdateAll requires all child update adapters to u"& _ 
                        "se the same transaction. Set the Transaction property on each child adapter with"& _ 
                        " the value from this.Connection.Transaction")
            End If
        End If
        Dim workConnection As Global.System.Data.IDbConnection = Me.TransactionConnection
        If (workConnection Is Nothing) Then
            Throw New Global.System.ApplicationException("TableAdapterManager has lost its database connection; this can happen when the "& _ 
                    "TableAdapterManager is deserialized. Please reset the Connection property with a"& _ 
                    " valid connection.")
        End If
        Dim workConnOpened As Boolean = false
        If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                    = Global.System.Data.ConnectionState.Broken) Then
            workConnection.Close
        End If
        If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
            workConnection.Open
            workConnOpened = true
        End If
        Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
        If (workTransaction Is Nothing) Then
            Throw New Global.System.ApplicationException("The current TransactionConnection cannot support a TableAdapterManager. Connection"& _ 
                    "s returned from VistaDBRowSource.OledbConnection cannot be used with a TableAdap"& _ 
                    "terManager.")
        End If
        Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
        Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
        Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
        Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
        Dim result As Integer = 0
        Dim backupDataSet As Global.System.Data.DataSet = Nothing
        If Me.BackupDataSetBeforeUpdate Then
            backupDataSet = New Global.JuiceGrinder.JLSalesSet()
            backupDataSet.Merge(dataSet)
        End If
        Try 
            '---- Prepare for update -----------
            '
            If (Not (Me.Connection) Is Nothing) Then
                revertConnections.Add(Me.Connection, Me.Connection.Connection)
                Me.Connection.Connection = CType(workConnection,Global.VistaDB.Provider.VistaDBConnection)
                Me.Connection.Transaction = CType(workTransaction,Global.VistaDB.Provider.VistaDBTransaction)
                If Me.Connection.Adapter.AcceptChangesDuringUpdate Then
                    Me.Connection.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me.Connection.Adapter)
                End If
            End If
            '
            '---- Perform updates -----------
            '
            If (Me.UpdateOrder = BW.C) Then
                result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
            Else
                result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
            End If
            result = (result + Me.UpdatedeletedRows(dataSet, allChangedRows))
            '
            '---- Commit updates -----------
            '
            workTransaction.Commit
            If (0 < allAddedRows.Count) Then
                Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                allAddedRows.CopyTo(rows)
                Dim i As Integer = 0
                Do While (i < rows.Length)
                    Dim row As Global.System.Data.DataRow = rows(i)
                    row.AcceptChanges
                    i = (i + 1)
                Loop
            End If
            If (0 < allChangedRows.Count) Then
                Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                allChangedRows.CopyTo(rows)
                Dim i As Integer = 0
                Do While (i < rows.Length)
                    Dim row As Global.System.Data.DataRow = rows(i)
                    row.AcceptChanges
                    i = (i + 1)
                Loop
            End If
        Catch ex As Global.System.Exception
            workTransaction.Rollback
            '---- Restore the dataset -----------
            If Me.BackupDataSetBeforeUpdate Then
                dataSet.Clear
                dataSet.Merge(backupDataSet)
            Else
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        row.SetAdded
                        i = (i + 1)
                    Loop
                End If
            End If
            Throw ex
        Finally
            If workConnOpened Then
                workConnection.Close
            End If
            If (Not (Me.Connection) Is Nothing) Then
                Me.Connection.Connection = CType(revertConnections(Me.Connection),Global.VistaDB.Provider.VistaDBConnection)
                Me.Connection.Transaction = Nothing
            End If
            If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                Dim i As Integer = 0
                Do While (i < adapters.Length)
                    Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                    adapter.AcceptChangesDuringUpdate = true
                    i = (i + 1)
                Loop
            End If
        End Try
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
        Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New RW(relation, childFirst))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
        If (Not (Me._transaction) Is Nothing) Then
            Return true
        End If
        If ((Me.TransactionConnection Is Nothing)  _
                    OrElse (inputConnection Is Nothing)) Then
            Return true
        End If
        If String.Equals(Me.TransactionConnection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
            Return true
        End If
        Return false
    End Function

    '''<summary>
    '''Sorts the rows of a self-referenced table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private NotInheritable Class RW
        Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)

        Private _relation As Global.System.Data.DataRelation

        Private _childFirst As Integer

        '''<summary>
        '''Creates the comparer for the given relation.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            MyBase.New
            Me._relation = relation
            If childFirst Then
                Me._childFirst = -1
            Else
                Me._childFirst = 1
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRoot(ByVal dr As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
            Dim root As Global.System.Data.DataRow = dr
            distance = 0
            Dim traversedRows As Global.System.Collections.Generic.IDictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow) = New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow)()
            traversedRows(dr) = dr
            Dim tmp As Global.System.Data.DataRow = dr.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
            Do While ((Not (tmp) Is Nothing)  _
                        AndAlso (traversedRows.ContainsKey(tmp) = false))
                distance = (distance + 1)
                root = tmp
                traversedRows(tmp) = tmp
                tmp = tmp.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                
            Loop
            If (distance = 0) Then
                traversedRows.Clear
                traversedRows(dr) = dr
                tmp = dr.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                Do While ((Not (tmp) Is Nothing)  _
                            AndAlso (traversedRows.ContainsKey(tmp) = false))
                    distance = (distance + 1)
                    root = tmp
                    traversedRows(tmp) = tmp
                    tmp = tmp.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    
                Loop
            End If
            Return root
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
            If (row1 Is row2) Then
                Return 0
            End If
            If (row1 Is Nothing) Then
                Return -1
            End If
            If (row2 Is Nothing) Then
                Return 1
            End If
            Dim distance1 As Integer = 0
            Dim root1 As Global.System.Data.DataRow = Me.GetRoot(row1, distance1)
            Dim distance2 As Integer = 0
            Dim root2 As Global.System.Data.DataRow = Me.GetRoot(row2, distance2)
            If (root1 Is root2) Then
                Return (Me._childFirst * distance1.CompareTo(distance2))
            Else
                If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
                    Return -1
                Else
                    Return 1
                End If
            End If
        End Function
    End Class

    '''<summary>
    '''Update Order Option
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Enum BW As Integer

        C = 0

        A = 1
    End Enum
End Class
