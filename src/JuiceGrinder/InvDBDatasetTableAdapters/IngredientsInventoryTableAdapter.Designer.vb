Option Strict Off
Option Explicit On

Imports A
Namespace Global.JuiceGrinder.InvDBDatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public NotInheritable Class IngredientsInventoryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As VistaDB.Provider.VistaDBDataAdapter
        
        Private _connection As VistaDB.Provider.VistaDBConnection
        
        Private _transaction As VistaDB.Provider.VistaDBTransaction
        
        Private _commandCollection() As VistaDB.Provider.VistaDBCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As VistaDB.Provider.VistaDBDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As VistaDB.Provider.VistaDBConnection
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
                        CType(Me.CommandCollection(i),VistaDB.Provider.VistaDBCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As VistaDB.Provider.VistaDBTransaction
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
                
                If (Not (Me.Adapter) Is Nothing AndAlso Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                
                If (Not (Me.Adapter) Is Nothing AndAlso Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                
                If (Not (Me.Adapter) Is Nothing AndAlso Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As VistaDB.Provider.VistaDBCommand()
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
            Me._adapter = New VistaDB.Provider.VistaDBDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = PV.A(65593)
            tableMapping.DataSetTable = PV.A(18796)
            tableMapping.ColumnMappings.Add(PV.A(65604), PV.A(65604))
            tableMapping.ColumnMappings.Add(PV.A(18837), PV.A(18837))
            tableMapping.ColumnMappings.Add(PV.A(65611), PV.A(65611))
            tableMapping.ColumnMappings.Add(PV.A(65636), PV.A(65636))
            tableMapping.ColumnMappings.Add(PV.A(65651), PV.A(65651))
            tableMapping.ColumnMappings.Add(PV.A(65662), PV.A(65662))
            tableMapping.ColumnMappings.Add(PV.A(18866), PV.A(18866))
            tableMapping.ColumnMappings.Add(PV.A(18897), PV.A(18897))
            tableMapping.ColumnMappings.Add(PV.A(18945), PV.A(18945))
            tableMapping.ColumnMappings.Add(PV.A(18922), PV.A(18922))
            tableMapping.ColumnMappings.Add(PV.A(65673), PV.A(65673))
            tableMapping.ColumnMappings.Add(PV.A(65698), PV.A(65698))
            tableMapping.ColumnMappings.Add(PV.A(34102), PV.A(34102))
            tableMapping.ColumnMappings.Add(PV.A(65711), PV.A(65711))
            tableMapping.ColumnMappings.Add(PV.A(65728), PV.A(65728))
            tableMapping.ColumnMappings.Add(PV.A(65749), PV.A(65749))
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New VistaDB.Provider.VistaDBCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = PV.A(65760)
            Me._adapter.DeleteCommand.CommandType = CType(XV.W(30436),System.Data.CommandType)
            Dim param As VistaDB.Provider.VistaDBParameter = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68334)
            param.DbType = CType(XV.W(30440),System.Data.DbType)
            param.SourceColumn = PV.A(65604)
            param.SourceVersion = CType(XV.W(30444),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68361)
            param.DbType = CType(XV.W(30448),System.Data.DbType)
            param.SourceColumn = PV.A(18837)
            param.SourceVersion = CType(XV.W(30452),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68410)
            param.DbType = CType(XV.W(30456),System.Data.DbType)
            param.SourceColumn = PV.A(65611)
            param.SourceVersion = CType(XV.W(30460),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30464)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68451)
            param.DbType = CType(XV.W(30468),System.Data.DbType)
            param.SourceColumn = PV.A(65611)
            param.SourceVersion = CType(XV.W(30472),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68496)
            param.DbType = CType(XV.W(30476),System.Data.DbType)
            param.SourceColumn = PV.A(65636)
            param.SourceVersion = CType(XV.W(30480),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30484)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68527)
            param.DbType = CType(XV.W(30488),System.Data.DbType)
            param.SourceColumn = PV.A(65636)
            param.SourceVersion = CType(XV.W(30492),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68562)
            param.DbType = CType(XV.W(30496),System.Data.DbType)
            param.SourceColumn = PV.A(65651)
            param.SourceVersion = CType(XV.W(30500),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30504)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68589)
            param.DbType = CType(XV.W(30508),System.Data.DbType)
            param.SourceColumn = PV.A(65651)
            param.SourceVersion = CType(XV.W(30512),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68620)
            param.DbType = CType(XV.W(30516),System.Data.DbType)
            param.SourceColumn = PV.A(65662)
            param.SourceVersion = CType(XV.W(30520),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30524)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68647)
            param.DbType = CType(XV.W(30528),System.Data.DbType)
            param.SourceColumn = PV.A(65662)
            param.SourceVersion = CType(XV.W(30532),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68678)
            param.DbType = CType(XV.W(30536),System.Data.DbType)
            param.SourceColumn = PV.A(18866)
            param.SourceVersion = CType(XV.W(30540),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68729)
            param.DbType = CType(XV.W(30544),System.Data.DbType)
            param.SourceColumn = PV.A(18897)
            param.SourceVersion = CType(XV.W(30548),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30552)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68770)
            param.DbType = CType(XV.W(30556),System.Data.DbType)
            param.SourceColumn = PV.A(18897)
            param.SourceVersion = CType(XV.W(30560),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68815)
            param.DbType = CType(XV.W(30564),System.Data.DbType)
            param.SourceColumn = PV.A(18945)
            param.SourceVersion = CType(XV.W(30568),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68856)
            param.DbType = CType(XV.W(30572),System.Data.DbType)
            param.SourceColumn = PV.A(18922)
            param.SourceVersion = CType(XV.W(30576),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30580)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68895)
            param.DbType = CType(XV.W(30584),System.Data.DbType)
            param.SourceColumn = PV.A(18922)
            param.SourceVersion = CType(XV.W(30588),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68938)
            param.DbType = CType(XV.W(30592),System.Data.DbType)
            param.SourceColumn = PV.A(65673)
            param.SourceVersion = CType(XV.W(30596),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30600)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68979)
            param.DbType = CType(XV.W(30604),System.Data.DbType)
            param.SourceColumn = PV.A(65673)
            param.SourceVersion = CType(XV.W(30608),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69024)
            param.DbType = CType(XV.W(30612),System.Data.DbType)
            param.SourceColumn = PV.A(65698)
            param.SourceVersion = CType(XV.W(30616),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30620)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69053)
            param.DbType = CType(XV.W(30624),System.Data.DbType)
            param.SourceColumn = PV.A(65698)
            param.SourceVersion = CType(XV.W(30628),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69086)
            param.DbType = CType(XV.W(30632),System.Data.DbType)
            param.SourceColumn = PV.A(34102)
            param.SourceVersion = CType(XV.W(30636),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30640)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69113)
            param.DbType = CType(XV.W(30644),System.Data.DbType)
            param.SourceColumn = PV.A(34102)
            param.SourceVersion = CType(XV.W(30648),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69144)
            param.DbType = CType(XV.W(30652),System.Data.DbType)
            param.SourceColumn = PV.A(65711)
            param.SourceVersion = CType(XV.W(30656),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30660)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69177)
            param.DbType = CType(XV.W(30664),System.Data.DbType)
            param.SourceColumn = PV.A(65711)
            param.SourceVersion = CType(XV.W(30668),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69214)
            param.DbType = CType(XV.W(30672),System.Data.DbType)
            param.SourceColumn = PV.A(65728)
            param.SourceVersion = CType(XV.W(30676),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30680)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69251)
            param.DbType = CType(XV.W(30684),System.Data.DbType)
            param.SourceColumn = PV.A(65728)
            param.SourceVersion = CType(XV.W(30688),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69292)
            param.DbType = CType(XV.W(30692),System.Data.DbType)
            param.SourceColumn = PV.A(65749)
            param.SourceVersion = CType(XV.W(30696),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(30700)<>0)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69319)
            param.DbType = CType(XV.W(30704),System.Data.DbType)
            param.SourceColumn = PV.A(65749)
            param.SourceVersion = CType(XV.W(30708),System.Data.DataRowVersion)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New VistaDB.Provider.VistaDBCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = PV.A(69350)
            Me._adapter.InsertCommand.CommandType = CType(XV.W(30712),System.Data.CommandType)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70222)
            param.DbType = CType(XV.W(30716),System.Data.DbType)
            param.SourceColumn = PV.A(65604)
            param.SourceVersion = CType(XV.W(30720),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70231)
            param.DbType = CType(XV.W(30724),System.Data.DbType)
            param.SourceColumn = PV.A(18837)
            param.SourceVersion = CType(XV.W(30728),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70262)
            param.DbType = CType(XV.W(30732),System.Data.DbType)
            param.SourceColumn = PV.A(65611)
            param.SourceVersion = CType(XV.W(30736),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70289)
            param.DbType = CType(XV.W(30740),System.Data.DbType)
            param.SourceColumn = PV.A(65636)
            param.SourceVersion = CType(XV.W(30744),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70306)
            param.DbType = CType(XV.W(30748),System.Data.DbType)
            param.SourceColumn = PV.A(65651)
            param.SourceVersion = CType(XV.W(30752),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70319)
            param.DbType = CType(XV.W(30756),System.Data.DbType)
            param.SourceColumn = PV.A(65662)
            param.SourceVersion = CType(XV.W(30760),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70332)
            param.DbType = CType(XV.W(30764),System.Data.DbType)
            param.SourceColumn = PV.A(18866)
            param.SourceVersion = CType(XV.W(30768),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70365)
            param.DbType = CType(XV.W(30772),System.Data.DbType)
            param.SourceColumn = PV.A(18897)
            param.SourceVersion = CType(XV.W(30776),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70392)
            param.DbType = CType(XV.W(30780),System.Data.DbType)
            param.SourceColumn = PV.A(18945)
            param.SourceVersion = CType(XV.W(30784),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70415)
            param.DbType = CType(XV.W(30788),System.Data.DbType)
            param.SourceColumn = PV.A(18922)
            param.SourceVersion = CType(XV.W(30792),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70440)
            param.DbType = CType(XV.W(30796),System.Data.DbType)
            param.SourceColumn = PV.A(65673)
            param.SourceVersion = CType(XV.W(30800),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70467)
            param.DbType = CType(XV.W(30804),System.Data.DbType)
            param.SourceColumn = PV.A(65698)
            param.SourceVersion = CType(XV.W(30808),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70482)
            param.DbType = CType(XV.W(30812),System.Data.DbType)
            param.SourceColumn = PV.A(34102)
            param.SourceVersion = CType(XV.W(30816),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70495)
            param.DbType = CType(XV.W(30820),System.Data.DbType)
            param.SourceColumn = PV.A(65711)
            param.SourceVersion = CType(XV.W(30824),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70514)
            param.DbType = CType(XV.W(30828),System.Data.DbType)
            param.SourceColumn = PV.A(65728)
            param.SourceVersion = CType(XV.W(30832),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70537)
            param.DbType = CType(XV.W(30836),System.Data.DbType)
            param.SourceColumn = PV.A(65749)
            param.SourceVersion = CType(XV.W(30840),System.Data.DataRowVersion)
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New VistaDB.Provider.VistaDBCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = PV.A(70550)
            Me._adapter.UpdateCommand.CommandType = CType(XV.W(30844),System.Data.CommandType)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70222)
            param.DbType = CType(XV.W(30848),System.Data.DbType)
            param.SourceColumn = PV.A(65604)
            param.SourceVersion = CType(XV.W(30852),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70231)
            param.DbType = CType(XV.W(30856),System.Data.DbType)
            param.SourceColumn = PV.A(18837)
            param.SourceVersion = CType(XV.W(30860),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70262)
            param.DbType = CType(XV.W(30864),System.Data.DbType)
            param.SourceColumn = PV.A(65611)
            param.SourceVersion = CType(XV.W(30868),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70289)
            param.DbType = CType(XV.W(30872),System.Data.DbType)
            param.SourceColumn = PV.A(65636)
            param.SourceVersion = CType(XV.W(30876),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70306)
            param.DbType = CType(XV.W(30880),System.Data.DbType)
            param.SourceColumn = PV.A(65651)
            param.SourceVersion = CType(XV.W(30884),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70319)
            param.DbType = CType(XV.W(30888),System.Data.DbType)
            param.SourceColumn = PV.A(65662)
            param.SourceVersion = CType(XV.W(30892),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70332)
            param.DbType = CType(XV.W(30896),System.Data.DbType)
            param.SourceColumn = PV.A(18866)
            param.SourceVersion = CType(XV.W(30900),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70365)
            param.DbType = CType(XV.W(30904),System.Data.DbType)
            param.SourceColumn = PV.A(18897)
            param.SourceVersion = CType(XV.W(30908),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70392)
            param.DbType = CType(XV.W(30912),System.Data.DbType)
            param.SourceColumn = PV.A(18945)
            param.SourceVersion = CType(XV.W(30916),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70415)
            param.DbType = CType(XV.W(30920),System.Data.DbType)
            param.SourceColumn = PV.A(18922)
            param.SourceVersion = CType(XV.W(30924),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70440)
            param.DbType = CType(XV.W(30928),System.Data.DbType)
            param.SourceColumn = PV.A(65673)
            param.SourceVersion = CType(XV.W(30932),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70467)
            param.DbType = CType(XV.W(30936),System.Data.DbType)
            param.SourceColumn = PV.A(65698)
            param.SourceVersion = CType(XV.W(30940),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70482)
            param.DbType = CType(XV.W(30944),System.Data.DbType)
            param.SourceColumn = PV.A(34102)
            param.SourceVersion = CType(XV.W(30948),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70495)
            param.DbType = CType(XV.W(30952),System.Data.DbType)
            param.SourceColumn = PV.A(65711)
            param.SourceVersion = CType(XV.W(30956),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70514)
            param.DbType = CType(XV.W(30960),System.Data.DbType)
            param.SourceColumn = PV.A(65728)
            param.SourceVersion = CType(XV.W(30964),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(70537)
            param.DbType = CType(XV.W(30968),System.Data.DbType)
            param.SourceColumn = PV.A(65749)
            param.SourceVersion = CType(XV.W(30972),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68334)
            param.DbType = CType(XV.W(30976),System.Data.DbType)
            param.SourceColumn = PV.A(65604)
            param.SourceVersion = CType(XV.W(30980),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68361)
            param.DbType = CType(XV.W(30984),System.Data.DbType)
            param.SourceColumn = PV.A(18837)
            param.SourceVersion = CType(XV.W(30988),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68410)
            param.DbType = CType(XV.W(30992),System.Data.DbType)
            param.SourceColumn = PV.A(65611)
            param.SourceVersion = CType(XV.W(30996),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31000)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68451)
            param.DbType = CType(XV.W(31004),System.Data.DbType)
            param.SourceColumn = PV.A(65611)
            param.SourceVersion = CType(XV.W(31008),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68496)
            param.DbType = CType(XV.W(31012),System.Data.DbType)
            param.SourceColumn = PV.A(65636)
            param.SourceVersion = CType(XV.W(31016),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31020)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68527)
            param.DbType = CType(XV.W(31024),System.Data.DbType)
            param.SourceColumn = PV.A(65636)
            param.SourceVersion = CType(XV.W(31028),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68562)
            param.DbType = CType(XV.W(31032),System.Data.DbType)
            param.SourceColumn = PV.A(65651)
            param.SourceVersion = CType(XV.W(31036),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31040)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68589)
            param.DbType = CType(XV.W(31044),System.Data.DbType)
            param.SourceColumn = PV.A(65651)
            param.SourceVersion = CType(XV.W(31048),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68620)
            param.DbType = CType(XV.W(31052),System.Data.DbType)
            param.SourceColumn = PV.A(65662)
            param.SourceVersion = CType(XV.W(31056),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31060)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68647)
            param.DbType = CType(XV.W(31064),System.Data.DbType)
            param.SourceColumn = PV.A(65662)
            param.SourceVersion = CType(XV.W(31068),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68678)
            param.DbType = CType(XV.W(31072),System.Data.DbType)
            param.SourceColumn = PV.A(18866)
            param.SourceVersion = CType(XV.W(31076),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68729)
            param.DbType = CType(XV.W(31080),System.Data.DbType)
            param.SourceColumn = PV.A(18897)
            param.SourceVersion = CType(XV.W(31084),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31088)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68770)
            param.DbType = CType(XV.W(31092),System.Data.DbType)
            param.SourceColumn = PV.A(18897)
            param.SourceVersion = CType(XV.W(31096),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68815)
            param.DbType = CType(XV.W(31100),System.Data.DbType)
            param.SourceColumn = PV.A(18945)
            param.SourceVersion = CType(XV.W(31104),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68856)
            param.DbType = CType(XV.W(31108),System.Data.DbType)
            param.SourceColumn = PV.A(18922)
            param.SourceVersion = CType(XV.W(31112),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31116)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68895)
            param.DbType = CType(XV.W(31120),System.Data.DbType)
            param.SourceColumn = PV.A(18922)
            param.SourceVersion = CType(XV.W(31124),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68938)
            param.DbType = CType(XV.W(31128),System.Data.DbType)
            param.SourceColumn = PV.A(65673)
            param.SourceVersion = CType(XV.W(31132),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31136)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(68979)
            param.DbType = CType(XV.W(31140),System.Data.DbType)
            param.SourceColumn = PV.A(65673)
            param.SourceVersion = CType(XV.W(31144),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69024)
            param.DbType = CType(XV.W(31148),System.Data.DbType)
            param.SourceColumn = PV.A(65698)
            param.SourceVersion = CType(XV.W(31152),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31156)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69053)
            param.DbType = CType(XV.W(31160),System.Data.DbType)
            param.SourceColumn = PV.A(65698)
            param.SourceVersion = CType(XV.W(31164),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69086)
            param.DbType = CType(XV.W(31168),System.Data.DbType)
            param.SourceColumn = PV.A(34102)
            param.SourceVersion = CType(XV.W(31172),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31176)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69113)
            param.DbType = CType(XV.W(31180),System.Data.DbType)
            param.SourceColumn = PV.A(34102)
            param.SourceVersion = CType(XV.W(31184),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69144)
            param.DbType = CType(XV.W(31188),System.Data.DbType)
            param.SourceColumn = PV.A(65711)
            param.SourceVersion = CType(XV.W(31192),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31196)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69177)
            param.DbType = CType(XV.W(31200),System.Data.DbType)
            param.SourceColumn = PV.A(65711)
            param.SourceVersion = CType(XV.W(31204),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69214)
            param.DbType = CType(XV.W(31208),System.Data.DbType)
            param.SourceColumn = PV.A(65728)
            param.SourceVersion = CType(XV.W(31212),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31216)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69251)
            param.DbType = CType(XV.W(31220),System.Data.DbType)
            param.SourceColumn = PV.A(65728)
            param.SourceVersion = CType(XV.W(31224),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69292)
            param.DbType = CType(XV.W(31228),System.Data.DbType)
            param.SourceColumn = PV.A(65749)
            param.SourceVersion = CType(XV.W(31232),System.Data.DataRowVersion)
            param.SourceColumnNullMapping = (XV.W(31236)<>0)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New VistaDB.Provider.VistaDBParameter()
            param.ParameterName = PV.A(69319)
            param.DbType = CType(XV.W(31240),System.Data.DbType)
            param.SourceColumn = PV.A(65749)
            param.SourceVersion = CType(XV.W(31244),System.Data.DataRowVersion)
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New VistaDB.Provider.VistaDBConnection()
            Me._connection.ConnectionString = CStr(PV.A(6750) & AM.UOA & PV.A(73936))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New VistaDB.Provider.VistaDBCommand(0) {}
            Me._commandCollection(0) = New VistaDB.Provider.VistaDBCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = PV.A(74033)
            Me._commandCollection(0).CommandType = CType(XV.W(31268),System.Data.CommandType)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Function Fill(ByVal dataTable As JuiceGrinder.InvDBDataset.IngredientsInventoryDataTable) As Integer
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
        Public Overloads Function GetDataByInventory() As JuiceGrinder.InvDBDataset.IngredientsInventoryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As JuiceGrinder.InvDBDataset.IngredientsInventoryDataTable = New JuiceGrinder.InvDBDataset.IngredientsInventoryDataTable()
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Function Update(ByVal dataTable As JuiceGrinder.InvDBDataset.IngredientsInventoryDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Function Update(ByVal dataSet As JuiceGrinder.InvDBDataset) As Integer
            Return Me.Adapter.Update(dataSet, PV.A(18796))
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Function Delete(ByVal ItemName As String, ByVal Category As String, ByVal SupplierName As String, ByVal QuantityInStock As Global.System.Nullable(Of Double), ByVal QuantityPerBin As Global.System.Nullable(Of Double), ByVal BinLevel As Global.System.Nullable(Of Double), ByVal PriceOfItem As Double, ByVal SizeOfPack As Global.System.Nullable(Of Double), ByVal Units As String, ByVal IsStocked As Global.System.Nullable(Of Boolean), ByVal ImplementedName As String, ByVal UPC As String, ByVal ImplementedUPC As String, ByVal ImplementedQuantityInStock As String, ByVal ImplementedSrv As String, ByVal ImplementedDefault As String) As Integer
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(74445))
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.System.Data.Common.DbParameter).Value = CType(ItemName,String)
            End If
            If (Category Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(74470))
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.System.Data.Common.DbParameter).Value = CType(Category,String)
            End If
            If (SupplierName Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31300),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31312),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.System.Data.Common.DbParameter).Value = CType(SupplierName,String)
            End If
            If (QuantityInStock.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31324),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.System.Data.Common.DbParameter).Value = CType(QuantityInStock.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31336),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (QuantityPerBin.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31348),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.System.Data.Common.DbParameter).Value = CType(QuantityPerBin.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31360),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (BinLevel.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31372),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.System.Data.Common.DbParameter).Value = CType(BinLevel.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31384),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.DeleteCommand.Parameters(10),Global.System.Data.Common.DbParameter).Value = CType(PriceOfItem,Double)
            If (SizeOfPack.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31400),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.System.Data.Common.DbParameter).Value = CType(SizeOfPack.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31412),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (Units Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(74517))
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.System.Data.Common.DbParameter).Value = CType(Units,String)
            End If
            If (IsStocked.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31428),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.System.Data.Common.DbParameter).Value = CType(IsStocked.Value,Boolean)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31440),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (ImplementedName Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31452),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31464),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.System.Data.Common.DbParameter).Value = CType(ImplementedName,String)
            End If
            If (UPC Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31476),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31488),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.System.Data.Common.DbParameter).Value = CType(UPC,String)
            End If
            If (ImplementedUPC Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31500),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31512),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.System.Data.Common.DbParameter).Value = CType(ImplementedUPC,String)
            End If
            If (ImplementedQuantityInStock Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31524),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31536),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.System.Data.Common.DbParameter).Value = CType(ImplementedQuantityInStock,String)
            End If
            If (ImplementedSrv Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31548),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(25),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31560),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(25),Global.System.Data.Common.DbParameter).Value = CType(ImplementedSrv,String)
            End If
            If (ImplementedDefault Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(26),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31572),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(27),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(26),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31584),Object)
                CType(Me.Adapter.DeleteCommand.Parameters(27),Global.System.Data.Common.DbParameter).Value = CType(ImplementedDefault,String)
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
        Public Overloads Function Insert(ByVal ItemName As String, ByVal Category As String, ByVal SupplierName As String, ByVal QuantityInStock As Global.System.Nullable(Of Double), ByVal QuantityPerBin As Global.System.Nullable(Of Double), ByVal BinLevel As Global.System.Nullable(Of Double), ByVal PriceOfItem As Double, ByVal SizeOfPack As Global.System.Nullable(Of Double), ByVal Units As String, ByVal IsStocked As Global.System.Nullable(Of Boolean), ByVal ImplementedName As String, ByVal UPC As String, ByVal ImplementedUPC As String, ByVal ImplementedQuantityInStock As String, ByVal ImplementedSrv As String, ByVal ImplementedDefault As String) As Integer
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(65604))
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.System.Data.Common.DbParameter).Value = CType(ItemName,String)
            End If
            If (Category Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(18837))
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.System.Data.Common.DbParameter).Value = CType(Category,String)
            End If
            If (SupplierName Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.System.Data.Common.DbParameter).Value = CType(SupplierName,String)
            End If
            If (QuantityInStock.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.System.Data.Common.DbParameter).Value = CType(QuantityInStock.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (QuantityPerBin.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.System.Data.Common.DbParameter).Value = CType(QuantityPerBin.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (BinLevel.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.System.Data.Common.DbParameter).Value = CType(BinLevel.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.InsertCommand.Parameters(6),Global.System.Data.Common.DbParameter).Value = CType(PriceOfItem,Double)
            If (SizeOfPack.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.System.Data.Common.DbParameter).Value = CType(SizeOfPack.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (Units Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(18945))
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.System.Data.Common.DbParameter).Value = CType(Units,String)
            End If
            If (IsStocked.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.System.Data.Common.DbParameter).Value = CType(IsStocked.Value,Boolean)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (ImplementedName Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.System.Data.Common.DbParameter).Value = CType(ImplementedName,String)
            End If
            If (UPC Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.System.Data.Common.DbParameter).Value = CType(UPC,String)
            End If
            If (ImplementedUPC Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.System.Data.Common.DbParameter).Value = CType(ImplementedUPC,String)
            End If
            If (ImplementedQuantityInStock Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.System.Data.Common.DbParameter).Value = CType(ImplementedQuantityInStock,String)
            End If
            If (ImplementedSrv Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.System.Data.Common.DbParameter).Value = CType(ImplementedSrv,String)
            End If
            If (ImplementedDefault Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(15),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(15),Global.System.Data.Common.DbParameter).Value = CType(ImplementedDefault,String)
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
        Public Overloads Function Update(ByVal ItemName As String, ByVal Category As String, ByVal SupplierName As String, ByVal QuantityInStock As Global.System.Nullable(Of Double), ByVal QuantityPerBin As Global.System.Nullable(Of Double), ByVal BinLevel As Global.System.Nullable(Of Double), ByVal PriceOfItem As Double, ByVal SizeOfPack As Global.System.Nullable(Of Double), ByVal Units As String, ByVal IsStocked As Global.System.Nullable(Of Boolean), ByVal ImplementedName As String, ByVal UPC As String, ByVal ImplementedUPC As String, ByVal ImplementedQuantityInStock As String, ByVal ImplementedSrv As String, ByVal ImplementedDefault As String, ByVal Original_ItemName As String, ByVal Original_Category As String, ByVal Original_SupplierName As String, ByVal Original_QuantityInStock As Global.System.Nullable(Of Double), ByVal Original_QuantityPerBin As Global.System.Nullable(Of Double), ByVal Original_BinLevel As Global.System.Nullable(Of Double), ByVal Original_PriceOfItem As Double, ByVal Original_SizeOfPack As Global.System.Nullable(Of Double), ByVal Original_Units As String, ByVal Original_IsStocked As Global.System.Nullable(Of Boolean), ByVal Original_ImplementedName As String, ByVal Original_UPC As String, ByVal Original_ImplementedUPC As String, ByVal Original_ImplementedQuantityInStock As String, ByVal Original_ImplementedSrv As String, ByVal Original_ImplementedDefault As String) As Integer
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(65604))
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.System.Data.Common.DbParameter).Value = CType(ItemName,String)
            End If
            If (Category Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(18837))
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.System.Data.Common.DbParameter).Value = CType(Category,String)
            End If
            If (SupplierName Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.System.Data.Common.DbParameter).Value = CType(SupplierName,String)
            End If
            If (QuantityInStock.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.System.Data.Common.DbParameter).Value = CType(QuantityInStock.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (QuantityPerBin.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.System.Data.Common.DbParameter).Value = CType(QuantityPerBin.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (BinLevel.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.System.Data.Common.DbParameter).Value = CType(BinLevel.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(6),Global.System.Data.Common.DbParameter).Value = CType(PriceOfItem,Double)
            If (SizeOfPack.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.System.Data.Common.DbParameter).Value = CType(SizeOfPack.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (Units Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(18945))
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.System.Data.Common.DbParameter).Value = CType(Units,String)
            End If
            If (IsStocked.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.System.Data.Common.DbParameter).Value = CType(IsStocked.Value,Boolean)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (ImplementedName Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.System.Data.Common.DbParameter).Value = CType(ImplementedName,String)
            End If
            If (UPC Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.System.Data.Common.DbParameter).Value = CType(UPC,String)
            End If
            If (ImplementedUPC Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.System.Data.Common.DbParameter).Value = CType(ImplementedUPC,String)
            End If
            If (ImplementedQuantityInStock Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.System.Data.Common.DbParameter).Value = CType(ImplementedQuantityInStock,String)
            End If
            If (ImplementedSrv Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.System.Data.Common.DbParameter).Value = CType(ImplementedSrv,String)
            End If
            If (ImplementedDefault Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.System.Data.Common.DbParameter).Value = CType(ImplementedDefault,String)
            End If
            If (Original_ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(74445))
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.System.Data.Common.DbParameter).Value = CType(Original_ItemName,String)
            End If
            If (Original_Category Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(74470))
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.System.Data.Common.DbParameter).Value = CType(Original_Category,String)
            End If
            If (Original_SupplierName Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31844),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31856),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.System.Data.Common.DbParameter).Value = CType(Original_SupplierName,String)
            End If
            If (Original_QuantityInStock.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31868),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.System.Data.Common.DbParameter).Value = CType(Original_QuantityInStock.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31880),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_QuantityPerBin.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31892),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.System.Data.Common.DbParameter).Value = CType(Original_QuantityPerBin.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31904),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_BinLevel.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31916),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.System.Data.Common.DbParameter).Value = CType(Original_BinLevel.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31928),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(26),Global.System.Data.Common.DbParameter).Value = CType(Original_PriceOfItem,Double)
            If (Original_SizeOfPack.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31944),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.System.Data.Common.DbParameter).Value = CType(Original_SizeOfPack.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31956),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Units Is Nothing) Then
                Throw New Global.System.ArgumentNullException(PV.A(74517))
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.System.Data.Common.DbParameter).Value = CType(Original_Units,String)
            End If
            If (Original_IsStocked.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31972),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.System.Data.Common.DbParameter).Value = CType(Original_IsStocked.Value,Boolean)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31984),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_ImplementedName Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(32),Global.System.Data.Common.DbParameter).Value = CType(XV.W(31996),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(33),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(32),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32008),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(33),Global.System.Data.Common.DbParameter).Value = CType(Original_ImplementedName,String)
            End If
            If (Original_UPC Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(34),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32020),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(35),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(34),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32032),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(35),Global.System.Data.Common.DbParameter).Value = CType(Original_UPC,String)
            End If
            If (Original_ImplementedUPC Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(36),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32044),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(37),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(36),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32056),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(37),Global.System.Data.Common.DbParameter).Value = CType(Original_ImplementedUPC,String)
            End If
            If (Original_ImplementedQuantityInStock Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(38),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32068),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(39),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(38),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32080),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(39),Global.System.Data.Common.DbParameter).Value = CType(Original_ImplementedQuantityInStock,String)
            End If
            If (Original_ImplementedSrv Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(40),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32092),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(41),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(40),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32104),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(41),Global.System.Data.Common.DbParameter).Value = CType(Original_ImplementedSrv,String)
            End If
            If (Original_ImplementedDefault Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(42),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32116),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(43),Global.System.Data.Common.DbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(42),Global.System.Data.Common.DbParameter).Value = CType(XV.W(32128),Object)
                CType(Me.Adapter.UpdateCommand.Parameters(43),Global.System.Data.Common.DbParameter).Value = CType(Original_ImplementedDefault,String)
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
        Public Overloads Function Update(ByVal Category As String, ByVal SupplierName As String, ByVal QuantityInStock As Global.System.Nullable(Of Double), ByVal QuantityPerBin As Global.System.Nullable(Of Double), ByVal BinLevel As Global.System.Nullable(Of Double), ByVal PriceOfItem As Double, ByVal SizeOfPack As Global.System.Nullable(Of Double), ByVal Units As String, ByVal IsStocked As Global.System.Nullable(Of Boolean), ByVal ImplementedName As String, ByVal UPC As String, ByVal ImplementedUPC As String, ByVal ImplementedQuantityInStock As String, ByVal ImplementedSrv As String, ByVal ImplementedDefault As String, ByVal Original_ItemName As String, ByVal Original_Category As String, ByVal Original_SupplierName As String, ByVal Original_QuantityInStock As Global.System.Nullable(Of Double), ByVal Original_QuantityPerBin As Global.System.Nullable(Of Double), ByVal Original_BinLevel As Global.System.Nullable(Of Double), ByVal Original_PriceOfItem As Double, ByVal Original_SizeOfPack As Global.System.Nullable(Of Double), ByVal Original_Units As String, ByVal Original_IsStocked As Global.System.Nullable(Of Boolean), ByVal Original_ImplementedName As String, ByVal Original_UPC As String, ByVal Original_ImplementedUPC As String, ByVal Original_ImplementedQuantityInStock As String, ByVal Original_ImplementedSrv As String, ByVal Original_ImplementedDefault As String) As Integer
            Return Me.Update(Original_ItemName, Category, SupplierName, QuantityInStock, QuantityPerBin, BinLevel, PriceOfItem, SizeOfPack, Units, IsStocked, ImplementedName, UPC, ImplementedUPC, ImplementedQuantityInStock, ImplementedSrv, ImplementedDefault, Original_ItemName, Original_Category, Original_SupplierName, Original_QuantityInStock, Original_QuantityPerBin, Original_BinLevel, Original_PriceOfItem, Original_SizeOfPack, Original_Units, Original_IsStocked, Original_ImplementedName, Original_UPC, Original_ImplementedUPC, Original_ImplementedQuantityInStock, Original_ImplementedSrv, Original_ImplementedDefault)
        End Function
    End Class
    
End Namespace
