Namespace Global.JuiceGrinder.JLDataSetTableAdapters
'''<summary>
'''Represents a sealed class of type-safe DataAdapters and other objects
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class JuiceCostsTableAdapter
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
        Me._adapter = New Global.VistaDB.Provider.VistaDBDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "JuiceCosts"
        tableMapping.ColumnMappings.Add("CostAdjustment", "CostAdjustment")
        tableMapping.ColumnMappings.Add("CostAdjustmentPercent", "CostAdjustmentPercent")
        tableMapping.ColumnMappings.Add("Min", "Min")
        tableMapping.ColumnMappings.Add("Max", "Max")
        tableMapping.ColumnMappings.Add("Deviation", "Deviation")
        tableMapping.ColumnMappings.Add("FromDate", "FromDate")
        tableMapping.ColumnMappings.Add("ToDate", "ToDate")
        tableMapping.ColumnMappings.Add("A", "A")
        tableMapping.ColumnMappings.Add("JuiceCostID", "JuiceCostID")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [JuiceCosts] WHERE (([JuiceCostID] = @Original_JuiceCostID) AND ((@IsN"& _ 
            "ull_CostAdjustment = 1 AND [CostAdjustment] IS NULL) OR ([CostAdjustment] = @Ori"& _ 
            "ginal_CostAdjustment)) AND ((@IsNull_CostAdjustmentPercent = 1 AND [CostAdjustme"& _ 
            "ntPercent] IS NULL) OR ([CostAdjustmentPercent] = @Original_CostAdjustmentPercen"& _ 
            "t)) AND ((@IsNull_Min = 1 AND [Min] IS NULL) OR ([Min] = @Original_Min)) AND ((@"& _ 
            "IsNull_Max = 1 AND [Max] IS NULL) OR ([Max] = @Original_Max)) AND ((@IsNull_Devi"& _ 
            "ation = 1 AND [Deviation] IS NULL) OR ([Deviation] = @Original_Deviation)) AND (("& _ 
            "@IsNull_FromDate = 1 AND [FromDate] IS NULL) OR ([FromDate] = @Original_FromDate"& _ 
            ")) AND ((@IsNull_ToDate = 1 AND [ToDate] IS NULL) OR ([ToDate] = @Original_ToDat"& _ 
            "e)) AND ((@IsNull_A = 1 AND [A] IS NULL) OR ([A] = @Original_A)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_JuiceCostID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "JuiceCostID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_CostAdjustment"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustment"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_CostAdjustment"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustment"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_CostAdjustmentPercent"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustmentPercent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_CostAdjustmentPercent"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustmentPercent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_Min"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Min"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_Min"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Min"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_Max"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Max"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_Max"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Max"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_Deviation"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Deviation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_Deviation"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Deviation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_FromDate"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "FromDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_FromDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "FromDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_ToDate"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "ToDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_ToDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "ToDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_A"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "A"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_A"
        param.DbType = Global.System.Data.DbType.Boolean
        param.SourceColumn = "A"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [JuiceCosts] ([JuiceCostID], [CostAdjustment], [CostAdjustmentPercent]"& _ 
            ", [Min], [Max], [Deviation], [FromDate], [ToDate], [A]) VALUES (@JuiceCostID, @C"& _ 
            "ostAdjustment, @CostAdjustmentPercent, @Min, @Max, @Deviation, @FromDate, @ToDat"& _ 
            "e, @A)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@JuiceCostID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "JuiceCostID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@CostAdjustment"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "CostAdjustment"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@CostAdjustmentPercent"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "CostAdjustmentPercent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Min"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "Min"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Max"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "Max"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Deviation"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "Deviation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@FromDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "FromDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@ToDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "ToDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@A"
        param.DbType = Global.System.Data.DbType.Boolean
        param.SourceColumn = "A"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [JuiceCosts] SET [JuiceCostID] = @JuiceCostID, [CostAdjustment] = @CostAdju"& _ 
            "stment, [CostAdjustmentPercent] = @CostAdjustmentPercent, [Min] = @Min, [Max] = "& _ 
            "@Max, [Deviation] = @Deviation, [FromDate] = @FromDate, [ToDate] = @ToDate, [A] ="& _ 
            " @A WHERE (([JuiceCostID] = @Original_JuiceCostID) AND ((@IsNull_CostAdjustment ="& _ 
            " 1 AND [CostAdjustment] IS NULL) OR ([CostAdjustment] = @Original_CostAdjustment)"& _ 
            ") AND ((@IsNull_CostAdjustmentPercent = 1 AND [CostAdjustmentPercent] IS NULL) O"& _ 
            "R ([CostAdjustmentPercent] = @Original_CostAdjustmentPercent)) AND ((@IsNull_Min"& _ 
            " = 1 AND [Min] IS NULL) OR ([Min] = @Original_Min)) AND ((@IsNull_Max = 1 AND [M"& _ 
            "ax] IS NULL) OR ([Max] = @Original_Max)) AND ((@IsNull_Deviation = 1 AND [Deviat"& _ 
            "ion] IS NULL) OR ([Deviation] = @Original_Deviation)) AND ((@IsNull_FromDate = 1"& _ 
            " AND [FromDate] IS NULL) OR ([FromDate] = @Original_FromDate)) AND ((@IsNull_ToD"& _ 
            "ate = 1 AND [ToDate] IS NULL) OR ([ToDate] = @Original_ToDate)) AND ((@IsNull_A "& _ 
            "= 1 AND [A] IS NULL) OR ([A] = @Original_A)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@JuiceCostID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "JuiceCostID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@CostAdjustment"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "CostAdjustment"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@CostAdjustmentPercent"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "CostAdjustmentPercent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Min"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "Min"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Max"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "Max"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Deviation"
        param.DbType = Global.System.Data.DbType.Double
        param.SourceColumn = "Deviation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@FromDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "FromDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@ToDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "ToDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@A"
        param.DbType = Global.System.Data.DbType.Boolean
        param.SourceColumn = "A"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_JuiceCostID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "JuiceCostID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_CostAdjustment"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustment"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_CostAdjustment"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustment"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_CostAdjustmentPercent"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustmentPercent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_CostAdjustmentPercent"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "CostAdjustmentPercent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_Min"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Min"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_Min"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Min"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_Max"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Max"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_Max"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Max"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_Deviation"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Deviation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_Deviation"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "Deviation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_FromDate"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "FromDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_FromDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "FromDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_ToDate"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "ToDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_ToDate"
        param.DbType = Global.System.Data.DbType.DateTime
        param.SourceColumn = "ToDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@IsNull_A"
        param.DbType = Global.System.Data.DbType.Object
        param.SourceColumn = "A"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_A"
        param.DbType = Global.System.Data.DbType.Boolean
        param.SourceColumn = "A"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.VistaDB.Provider.VistaDBConnection()
        Me._connection.ConnectionString = "Data Source=""""" & Global.A.AM.UOA & "Juice.vdb5"""""
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.VistaDB.Provider.VistaDBCommand(0) {}
        Me._commandCollection(0) = New Global.VistaDB.Provider.VistaDBCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT JuiceCosts.JuiceCostID, JuiceCosts.CostAdjustment, JuiceCosts.CostAdjustme"& _ 
            "ntPercent, JuiceCosts.Min, JuiceCosts.Max, JuiceCosts.Deviation, JuiceCosts.From"& _ 
            "Date, JuiceCosts.ToDate, JuiceCosts.A FROM JuiceCosts"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill(ByVal dataTable As JuiceGrinder.JLDataSet.JuiceCostsDataTable) As Integer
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
    Public Overloads Function GetData() As JuiceGrinder.JLDataSet.JuiceCostsDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As JuiceGrinder.JLDataSet.JuiceCostsDataTable = New JuiceGrinder.JLDataSet.JuiceCostsDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataTable As JuiceGrinder.JLDataSet.JuiceCostsDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataSet As JuiceGrinder.JLDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "JuiceCosts")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

End Class
End Namespace
