Option Strict Off
Option Explicit On

Imports A
Namespace Global.JuiceGrinder.JLSalesSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class JuiceSalesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.VistaDB.Provider.VistaDBDataAdapter
        
        Private _connection As Global.VistaDB.Provider.VistaDBConnection
        
        Private _transaction As Global.VistaDB.Provider.VistaDBTransaction
        
        Private _commandCollection() As Global.VistaDB.Provider.VistaDBCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.VistaDB.Provider.VistaDBDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.VistaDB.Provider.VistaDBConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.VistaDB.Provider.VistaDBCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.VistaDB.Provider.VistaDBTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If (Not (Me.Adapter) Is Nothing) Then
                    If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                        Me.Adapter.DeleteCommand.Transaction = Me._transaction
                    End If
                End If
                If (Not (Me.Adapter) Is Nothing) Then
                    If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                        Me.Adapter.InsertCommand.Transaction = Me._transaction
                    End If
                End If
                If (Not (Me.Adapter) Is Nothing) Then
                    If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                        Me.Adapter.UpdateCommand.Transaction = Me._transaction
                    End If
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.VistaDB.Provider.VistaDBCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.VistaDB.Provider.VistaDBDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "JuiceSales"
            tableMapping.ColumnMappings.Add("Counter", "ID")
            tableMapping.ColumnMappings.Add("DayAndDate", "Flavor_Name")
            tableMapping.ColumnMappings.Add("Cups_Sold", "Nic_Level")
            tableMapping.ColumnMappings.Add("Juice_Sold", "Batch_Number")
            tableMapping.ColumnMappings.Add("Juice_Left", "_Date_Time")
            tableMapping.ColumnMappings.Add("Cost", "Sold_By")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.VistaDB.Provider.VistaDBCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [JuiceSales] WHERE (([Counter] = @Original_Counter) AND ((@IsNull_Da"& _ 
                "yAndDate = 1 AND [DayAndDate] IS NULL) OR ([DayAndDate] = @Original_DayAndDate))"& _ 
                " AND ((@IsNull_Cups_Sold = 1 AND [Cups_Sold] IS NULL) OR ([Cups_Sold] = @Origina"& _ 
                "l_Cups_Sold)) AND ((@IsNull_Juice_Sold = 1 AND [Juice_Sold] IS NULL) OR ([Juice_"& _ 
                "Sold] = @Original_Juice_Sold)) AND ((@IsNull_Juice_Left = 1 AND [Juice_Left] IS "& _ 
                "NULL) OR ([Juice_Left] = @Original_Juice_Left)) AND ((@IsNull_Cost = 1 AND [Cost"& _ 
                "] IS NULL) OR ([Cost] = @Original_Cost)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Counter"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Counter"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Dim temp As Global.VistaDB.Provider.VistaDBParameter = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_DayAndDate"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "DayAndDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_DayAndDate"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "DayAndDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Cups_Sold"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Cups_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Cups_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cups_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Juice_Sold"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Juice_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Juice_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Juice_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Juice_Left"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Juice_Left"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Juice_Left"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "Juice_Left"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Cost"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Cost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Cost"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.VistaDB.Provider.VistaDBCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [JuiceSales] ([Counter], [DayAndDate], [Cups_Sold], [Juice_Sold], [Jui"& _ 
                "ce_Left], [Cost]) VALUES (@Counter, @DayAndDate, @Cups_Sold, @Juice_Sold, @Juice"& _ 
                "_Left, @Cost)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Counter"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Counter"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@DayAndDate"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "DayAndDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Cups_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cups_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Juice_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Juice_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Juice_Left"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "Juice_Left"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Cost"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.VistaDB.Provider.VistaDBCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [JuiceSales] SET [Counter] = @Counter, [DayAndDate] = @DayAndDate, [Cups_So"& _ 
                "ld] = @Cups_Sold, [Juice_Sold] = @Juice_Sold, [Juice_Left] = @Juice_Left, [Cost]"& _ 
                " = @Cost WHERE (([Counter] = @Original_Counter) AND ((@IsNull_DayAndDate = 1 AND"& _ 
                " [DayAndDate] IS NULL) OR ([DayAndDate] = @Original_DayAndDate)) AND ((@IsNull_C"& _ 
                "ups_Sold = 1 AND [Cups_Sold] IS NULL) OR ([Cups_Sold] = @Original_Cups_Sold)) AN"& _ 
                "D ((@IsNull_Juice_Sold = 1 AND [Juice_Sold] IS NULL) OR ([Juice_Sold] = @Origina"& _ 
                "l_Juice_Sold)) AND ((@IsNull_Juice_Left = 1 AND [Juice_Left] IS NULL) OR ([Juice"& _ 
                "_Left] = @Original_Juice_Left)) AND ((@IsNull_Cost = 1 AND [Cost] IS NULL) OR ([C"& _ 
                "ost] = @Original_Cost)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Counter"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Counter"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@DayAndDate"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "DayAndDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Cups_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cups_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Juice_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Juice_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Juice_Left"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "Juice_Left"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Cost"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Counter"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Counter"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_DayAndDate"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "DayAndDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_DayAndDate"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "DayAndDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Cups_Sold"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Cups_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Cups_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cups_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Juice_Sold"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Juice_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Juice_Sold"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Juice_Sold"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Juice_Left"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Juice_Left"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Juice_Left"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "Juice_Left"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@IsNull_Cost"
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Cost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.VistaDB.Provider.VistaDBParameter
            param.ParameterName = "@Original_Cost"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Cost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            temp = Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.VistaDB.Provider.VistaDBConnection
            Me._connection.ConnectionString = "Data Source=" & AM.UOA & "\Juice Grinder Database.vdb5"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.VistaDB.Provider.VistaDBCommand(0) {}
            Me._commandCollection(0) = New Global.VistaDB.Provider.VistaDBCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Counter, DayAndDate, Cups_Sold, Juice_Sold, Juice_Left, Cost FROM JuiceSales"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As JuiceGrinder.JLSalesSet.JuiceSalesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As JuiceGrinder.JLSalesSet.JuiceSalesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As JuiceGrinder.JLSalesSet.JuiceSalesDataTable = New JuiceGrinder.JLSalesSet.JuiceSalesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As JuiceGrinder.JLSalesSet.JuiceSalesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As JuiceGrinder.JLSalesSet) As Integer
            Return Me.Adapter.Update(dataSet, "JuiceSales")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Counter As Long, ByVal Original_DayAndDate As String, ByVal Original_Cups_Sold As String, ByVal Original_Juice_Sold As String, ByVal Original_Juice_Left As Global.System.Nullable(Of Date), ByVal Original_Cost As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Counter,Long)
            If (Original_DayAndDate Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DayAndDate,String)
            End If
            If (Original_Cups_Sold Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Cups_Sold,String)
            End If
            If (Original_Juice_Sold Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Juice_Sold,String)
            End If
            If (Original_Juice_Left.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Juice_Left.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_Cost Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cost,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Counter As Long, ByVal DayAndDate As String, ByVal Cups_Sold As String, ByVal Juice_Sold As String, ByVal Juice_Left As Global.System.Nullable(Of Date), ByVal Cost As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Counter,Long)
            If (DayAndDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DayAndDate,String)
            End If
            If (Cups_Sold Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cups_Sold,String)
            End If
            If (Juice_Sold Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Juice_Sold,String)
            End If
            If (Juice_Left.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Juice_Left.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Cost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cost,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Counter As Long, ByVal DayAndDate As String, ByVal Cups_Sold As String, ByVal Juice_Sold As String, ByVal Juice_Left As Global.System.Nullable(Of Date), ByVal Cost As String, ByVal Original_Counter As Long, ByVal Original_DayAndDate As String, ByVal Original_Cups_Sold As String, ByVal Original_Juice_Sold As String, ByVal Original_Juice_Left As Global.System.Nullable(Of Date), ByVal Original_Cost As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Counter,Long)
            If (DayAndDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DayAndDate,String)
            End If
            If (Cups_Sold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cups_Sold,String)
            End If
            If (Juice_Sold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Juice_Sold,String)
            End If
            If (Juice_Left.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Juice_Left.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Cost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cost,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_Counter,Long)
            If (Original_DayAndDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_DayAndDate,String)
            End If
            If (Original_Cups_Sold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Cups_Sold,String)
            End If
            If (Original_Juice_Sold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Juice_Sold,String)
            End If
            If (Original_Juice_Left.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Juice_Left.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Cost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Cost,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal DayAndDate As String, ByVal Cups_Sold As String, ByVal Juice_Sold As String, ByVal Juice_Left As Global.System.Nullable(Of Date), ByVal Cost As String, ByVal Original_Counter As Long, ByVal Original_DayAndDate As String, ByVal Original_Cups_Sold As String, ByVal Original_Juice_Sold As String, ByVal Original_Juice_Left As Global.System.Nullable(Of Date), ByVal Original_Cost As String) As Integer
            Return Me.Update(Original_Counter, DayAndDate, Cups_Sold, Juice_Sold, Juice_Left, Cost, Original_Counter, Original_DayAndDate, Original_Cups_Sold, Original_Juice_Sold, Original_Juice_Left, Original_Cost)
        End Function
    End Class
    
End Namespace
