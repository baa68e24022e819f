Imports A
Namespace Global.JuiceGrinder.JLDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public NotInheritable Class JuiceDataTableAdapter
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
                If (Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If (Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If (Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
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
            tableMapping.SourceTable = "Juice"
            tableMapping.DataSetTable = "JuiceData"
            tableMapping.ColumnMappings.Add("Deleted", "Batch_Number")
            tableMapping.ColumnMappings.Add("Version", "Flavor_Name")
            tableMapping.ColumnMappings.Add("Creation_Date", "Date_Created")
            tableMapping.ColumnMappings.Add("MUserId", "Batch_Quantity")
            tableMapping.ColumnMappings.Add("MUserName", "Total_Bottles")
            tableMapping.ColumnMappings.Add("MComputerName", "Mixing_Employee")
            tableMapping.ColumnMappings.Add("ValidationCode", "Check_Employee")
            tableMapping.ColumnMappings.Add("DownloadCode", "Nic_Batch")
            tableMapping.ColumnMappings.Add("FirstName", "PG_VG_Batch")
            tableMapping.ColumnMappings.Add("LastName", "Wat_Vod_PGA_Batch")
            tableMapping.ColumnMappings.Add("Email", "Flavorings_Batch")
            tableMapping.ColumnMappings.Add("Company", "Notes")
            tableMapping.ColumnMappings.Add("IsRegistered", "Destroyed")
            tableMapping.ColumnMappings.Add("Id", "ID")
            Me._adapter.TableMappings.AddRange(New Global.System.Data.Common.DataTableMapping() {tableMapping})
            Me._adapter.DeleteCommand = New Global.VistaDB.Provider.VistaDBCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Juice] WHERE (([Id] = @Original_Id) AND ((@IsNull_Deleted = 1 AND [D"& _ 
                "eleted] IS NULL) OR ([Deleted] = @Original_Deleted)) AND ((@IsNull_Version = 1 A"& _ 
                "ND [Version] IS NULL) OR ([Version] = @Original_Version)) AND ((@IsNull_Creation"& _ 
                "_Date = 1 AND [Creation_Date] IS NULL) OR ([Creation_Date] = @Original_Creation_"& _ 
                "Date)) AND ((@IsNull_MUserId = 1 AND [MUserId] IS NULL) OR ([MUserId] = @Origina"& _ 
                "l_MUserId)) AND ((@IsNull_MUserName = 1 AND [MUserName] IS NULL) OR ([MUserName]"& _ 
                " = @Original_MUserName)) AND ((@IsNull_MComputerName = 1 AND [MComputerName] IS "& _ 
                "NULL) OR ([MComputerName] = @Original_MComputerName)) AND ((@IsNull_ValidationCo"& _ 
                "de = 1 AND [ValidationCode] IS NULL) OR ([ValidationCode] = @Original_Validation"& _ 
                "Code)) AND ((@IsNull_DownloadCode = 1 AND [DownloadCode] IS NULL) OR ([DownloadC"& _ 
                "ode] = @Original_DownloadCode)) AND ((@IsNull_FirstName = 1 AND [FirstName] IS N"& _ 
                "ULL) OR ([FirstName] = @Original_FirstName)) AND ((@IsNull_LastName = 1 AND [Las"& _ 
                "tName] IS NULL) OR ([LastName] = @Original_LastName)) AND ((@IsNull_Email = 1 AN"& _ 
                "D [Email] IS NULL) OR ([Email] = @Original_Email)) AND ((@IsNull_IsRegistered = "& _ 
                "1 AND [IsRegistered] IS NULL) OR ([IsRegistered] = @Original_IsRegistered)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim vistaDBParameter1 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter1.ParameterName = "@Original_Id"
            vistaDBParameter1.DbType = Global.System.Data.DbType.Int64
            vistaDBParameter1.SourceColumn = "Id"
            vistaDBParameter1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter1)
            Dim vistaDBParameter2 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter2.ParameterName = "@IsNull_Deleted"
            vistaDBParameter2.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter2.SourceColumn = "Deleted"
            vistaDBParameter2.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter2.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter2)
            Dim vistaDBParameter3 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter3.ParameterName = "@Original_Deleted"
            vistaDBParameter3.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter3.SourceColumn = "Deleted"
            vistaDBParameter3.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter3)
            Dim vistaDBParameter4 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter4.ParameterName = "@IsNull_Version"
            vistaDBParameter4.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter4.SourceColumn = "Version"
            vistaDBParameter4.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter4.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter4)
            Dim vistaDBParameter5 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter5.ParameterName = "@Original_Version"
            vistaDBParameter5.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter5.SourceColumn = "Version"
            vistaDBParameter5.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter5)
            Dim vistaDBParameter6 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter6.ParameterName = "@IsNull_Creation_Date"
            vistaDBParameter6.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter6.SourceColumn = "Creation_Date"
            vistaDBParameter6.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter6.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter6)
            Dim vistaDBParameter7 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter7.ParameterName = "@Original_Creation_Date"
            vistaDBParameter7.DbType = Global.System.Data.DbType.[DateTime]
            vistaDBParameter7.SourceColumn = "Creation_Date"
            vistaDBParameter7.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter7)
            Dim vistaDBParameter8 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter8.ParameterName = "@IsNull_MUserId"
            vistaDBParameter8.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter8.SourceColumn = "MUserId"
            vistaDBParameter8.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter8.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter8)
            Dim vistaDBParameter9 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter9.ParameterName = "@Original_MUserId"
            vistaDBParameter9.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter9.SourceColumn = "MUserId"
            vistaDBParameter9.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter9)
            Dim vistaDBParameter10 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter10.ParameterName = "@IsNull_MUserName"
            vistaDBParameter10.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter10.SourceColumn = "MUserName"
            vistaDBParameter10.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter10.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter10)
            Dim vistaDBParameter11 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter11.ParameterName = "@Original_MUserName"
            vistaDBParameter11.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter11.SourceColumn = "MUserName"
            vistaDBParameter11.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter11)
            Dim vistaDBParameter12 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter12.ParameterName = "@IsNull_MComputerName"
            vistaDBParameter12.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter12.SourceColumn = "MComputerName"
            vistaDBParameter12.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter12.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter12)
            Dim vistaDBParameter13 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter13.ParameterName = "@Original_MComputerName"
            vistaDBParameter13.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter13.SourceColumn = "MComputerName"
            vistaDBParameter13.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter13)
            Dim vistaDBParameter14 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter14.ParameterName = "@IsNull_ValidationCode"
            vistaDBParameter14.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter14.SourceColumn = "ValidationCode"
            vistaDBParameter14.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter14.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter14)
            Dim vistaDBParameter15 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter15.ParameterName = "@Original_ValidationCode"
            vistaDBParameter15.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter15.SourceColumn = "ValidationCode"
            vistaDBParameter15.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter15)
            Dim vistaDBParameter16 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter16.ParameterName = "@IsNull_DownloadCode"
            vistaDBParameter16.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter16.SourceColumn = "DownloadCode"
            vistaDBParameter16.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter16.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter16)
            Dim vistaDBParameter17 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter17.ParameterName = "@Original_DownloadCode"
            vistaDBParameter17.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter17.SourceColumn = "DownloadCode"
            vistaDBParameter17.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter17)
            Dim vistaDBParameter18 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter18.ParameterName = "@IsNull_FirstName"
            vistaDBParameter18.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter18.SourceColumn = "FirstName"
            vistaDBParameter18.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter18.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter18)
            Dim vistaDBParameter19 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter19.ParameterName = "@Original_FirstName"
            vistaDBParameter19.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter19.SourceColumn = "FirstName"
            vistaDBParameter19.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter19)
            Dim vistaDBParameter20 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter20.ParameterName = "@IsNull_LastName"
            vistaDBParameter20.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter20.SourceColumn = "LastName"
            vistaDBParameter20.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter20.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter20)
            Dim vistaDBParameter21 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter21.ParameterName = "@Original_LastName"
            vistaDBParameter21.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter21.SourceColumn = "LastName"
            vistaDBParameter21.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter21)
            Dim vistaDBParameter22 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter22.ParameterName = "@IsNull_Email"
            vistaDBParameter22.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter22.SourceColumn = "Email"
            vistaDBParameter22.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter22.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter22)
            Dim vistaDBParameter23 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter23.ParameterName = "@Original_Email"
            vistaDBParameter23.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter23.SourceColumn = "Email"
            vistaDBParameter23.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter23)
            Dim vistaDBParameter24 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter24.ParameterName = "@IsNull_IsRegistered"
            vistaDBParameter24.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter24.SourceColumn = "IsRegistered"
            vistaDBParameter24.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter24.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter24)
            Dim vistaDBParameter25 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter25.ParameterName = "@Original_IsRegistered"
            vistaDBParameter25.DbType = Global.System.Data.DbType.[Boolean]
            vistaDBParameter25.SourceColumn = "IsRegistered"
            vistaDBParameter25.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(vistaDBParameter25)
            Me._adapter.InsertCommand = New Global.VistaDB.Provider.VistaDBCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Juice] ([Id], [Deleted], [Version], [Creation_Date], [MUserId], [MUse"& _ 
                "rName], [MComputerName], [ValidationCode], [DownloadCode], [FirstName], [LastNam"& _ 
                "e], [Email], [Company], [IsRegistered]) VALUES (@Id, @Deleted, @Version, @Creati"& _ 
                "on_Date, @MUserId, @MUserName, @MComputerName, @ValidationCode, @DownloadCode, @"& _ 
                "FirstName, @LastName, @Email, @Company, @IsRegistered)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Dim vistaDBParameter26 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter26.ParameterName = "@Id"
            vistaDBParameter26.DbType = Global.System.Data.DbType.Int64
            vistaDBParameter26.SourceColumn = "Id"
            vistaDBParameter26.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter26)
            Dim vistaDBParameter27 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter27.ParameterName = "@Deleted"
            vistaDBParameter27.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter27.SourceColumn = "Deleted"
            vistaDBParameter27.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter27)
            Dim vistaDBParameter28 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter28.ParameterName = "@Version"
            vistaDBParameter28.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter28.SourceColumn = "Version"
            vistaDBParameter28.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter28)
            Dim vistaDBParameter29 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter29.ParameterName = "@Creation_Date"
            vistaDBParameter29.DbType = Global.System.Data.DbType.[DateTime]
            vistaDBParameter29.SourceColumn = "Creation_Date"
            vistaDBParameter29.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter29)
            Dim vistaDBParameter30 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter30.ParameterName = "@MUserId"
            vistaDBParameter30.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter30.SourceColumn = "MUserId"
            vistaDBParameter30.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter30)
            Dim vistaDBParameter31 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter31.ParameterName = "@MUserName"
            vistaDBParameter31.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter31.SourceColumn = "MUserName"
            vistaDBParameter31.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter31)
            Dim vistaDBParameter32 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter32.ParameterName = "@MComputerName"
            vistaDBParameter32.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter32.SourceColumn = "MComputerName"
            vistaDBParameter32.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter32)
            Dim vistaDBParameter33 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter33.ParameterName = "@ValidationCode"
            vistaDBParameter33.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter33.SourceColumn = "ValidationCode"
            vistaDBParameter33.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter33)
            Dim vistaDBParameter34 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter34.ParameterName = "@DownloadCode"
            vistaDBParameter34.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter34.SourceColumn = "DownloadCode"
            vistaDBParameter34.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter34)
            Dim vistaDBParameter35 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter35.ParameterName = "@FirstName"
            vistaDBParameter35.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter35.SourceColumn = "FirstName"
            vistaDBParameter35.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter35)
            Dim vistaDBParameter36 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter36.ParameterName = "@LastName"
            vistaDBParameter36.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter36.SourceColumn = "LastName"
            vistaDBParameter36.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter36)
            Dim vistaDBParameter37 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter37.ParameterName = "@Email"
            vistaDBParameter37.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter37.SourceColumn = "Email"
            vistaDBParameter37.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter37)
            Dim vistaDBParameter38 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter38.ParameterName = "@Company"
            vistaDBParameter38.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter38.SourceColumn = "Company"
            vistaDBParameter38.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter38)
            Dim vistaDBParameter39 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter39.ParameterName = "@IsRegistered"
            vistaDBParameter39.DbType = Global.System.Data.DbType.[Boolean]
            vistaDBParameter39.SourceColumn = "IsRegistered"
            vistaDBParameter39.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(vistaDBParameter39)
            Me._adapter.UpdateCommand = New Global.VistaDB.Provider.VistaDBCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Juice] SET [Id] = @Id, [Deleted] = @Deleted, [Version] = @Version, [Creat"& _ 
                "ion_Date] = @Creation_Date, [MUserId] = @MUserId, [MUserName] = @MUserName, [MCo"& _ 
                "mputerName] = @MComputerName, [ValidationCode] = @ValidationCode, [DownloadCode]"& _ 
                " = @DownloadCode, [FirstName] = @FirstName, [LastName] = @LastName, [Email] = @E"& _ 
                "mail, [Company] = @Company, [IsRegistered] = @IsRegistered WHERE (([Id] = @Origi"& _ 
                "nal_Id) AND ((@IsNull_Deleted = 1 AND [Deleted] IS NULL) OR ([Deleted] = @Origin"& _ 
                "al_Deleted)) AND ((@IsNull_Version = 1 AND [Version] IS NULL) OR ([Version] = @O"& _ 
                "riginal_Version)) AND ((@IsNull_Creation_Date = 1 AND [Creation_Date] IS NULL) O"& _ 
                "R ([Creation_Date] = @Original_Creation_Date)) AND ((@IsNull_MUserId = 1 AND [MU"& _ 
                "serId] IS NULL) OR ([MUserId] = @Original_MUserId)) AND ((@IsNull_MUserName = 1 "& _ 
                "AND [MUserName] IS NULL) OR ([MUserName] = @Original_MUserName)) AND ((@IsNull_M"& _ 
                "ComputerName = 1 AND [MComputerName] IS NULL) OR ([MComputerName] = @Original_MC"& _ 
                "omputerName)) AND ((@IsNull_ValidationCode = 1 AND [ValidationCode] IS NULL) OR "& _ 
                "([ValidationCode] = @Original_ValidationCode)) AND ((@IsNull_DownloadCode = 1 AN"& _ 
                "D [DownloadCode] IS NULL) OR ([DownloadCode] = @Original_DownloadCode)) AND ((@I"& _ 
                "sNull_FirstName = 1 AND [FirstName] IS NULL) OR ([FirstName] = @Original_FirstNa"& _ 
                "me)) AND ((@IsNull_LastName = 1 AND [LastName] IS NULL) OR ([LastName] = @Origin"& _ 
                "al_LastName)) AND ((@IsNull_Email = 1 AND [Email] IS NULL) OR ([Email] = @Origin"& _ 
                "al_Email)) AND ((@IsNull_IsRegistered = 1 AND [IsRegistered] IS NULL) OR ([IsReg"& _ 
                "istered] = @Original_IsRegistered)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Dim vistaDBParameter40 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter40.ParameterName = "@Id"
            vistaDBParameter40.DbType = Global.System.Data.DbType.Int64
            vistaDBParameter40.SourceColumn = "Id"
            vistaDBParameter40.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter40)
            Dim vistaDBParameter41 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter41.ParameterName = "@Deleted"
            vistaDBParameter41.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter41.SourceColumn = "Deleted"
            vistaDBParameter41.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter41)
            Dim vistaDBParameter42 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter42.ParameterName = "@Version"
            vistaDBParameter42.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter42.SourceColumn = "Version"
            vistaDBParameter42.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter42)
            Dim vistaDBParameter43 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter43.ParameterName = "@Creation_Date"
            vistaDBParameter43.DbType = Global.System.Data.DbType.[DateTime]
            vistaDBParameter43.SourceColumn = "Creation_Date"
            vistaDBParameter43.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter43)
            Dim vistaDBParameter44 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter44.ParameterName = "@MUserId"
            vistaDBParameter44.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter44.SourceColumn = "MUserId"
            vistaDBParameter44.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter44)
            Dim vistaDBParameter45 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter45.ParameterName = "@MUserName"
            vistaDBParameter45.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter45.SourceColumn = "MUserName"
            vistaDBParameter45.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter45)
            Dim vistaDBParameter46 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter46.ParameterName = "@MComputerName"
            vistaDBParameter46.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter46.SourceColumn = "MComputerName"
            vistaDBParameter46.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter46)
            Dim vistaDBParameter47 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter47.ParameterName = "@ValidationCode"
            vistaDBParameter47.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter47.SourceColumn = "ValidationCode"
            vistaDBParameter47.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter47)
            Dim vistaDBParameter48 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter48.ParameterName = "@DownloadCode"
            vistaDBParameter48.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter48.SourceColumn = "DownloadCode"
            vistaDBParameter48.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter48)
            Dim vistaDBParameter49 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter49.ParameterName = "@FirstName"
            vistaDBParameter49.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter49.SourceColumn = "FirstName"
            vistaDBParameter49.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter49)
            Dim vistaDBParameter50 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter50.ParameterName = "@LastName"
            vistaDBParameter50.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter50.SourceColumn = "LastName"
            vistaDBParameter50.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter50)
            Dim vistaDBParameter51 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter51.ParameterName = "@Email"
            vistaDBParameter51.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter51.SourceColumn = "Email"
            vistaDBParameter51.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter51)
            Dim vistaDBParameter52 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter52.ParameterName = "@Company"
            vistaDBParameter52.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter52.SourceColumn = "Company"
            vistaDBParameter52.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter52)
            Dim vistaDBParameter53 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter53.ParameterName = "@IsRegistered"
            vistaDBParameter53.DbType = Global.System.Data.DbType.[Boolean]
            vistaDBParameter53.SourceColumn = "IsRegistered"
            vistaDBParameter53.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter53)
            Dim vistaDBParameter54 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter54.ParameterName = "@Original_Id"
            vistaDBParameter54.DbType = Global.System.Data.DbType.Int64
            vistaDBParameter54.SourceColumn = "Id"
            vistaDBParameter54.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter54)
            Dim vistaDBParameter55 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter55.ParameterName = "@IsNull_Deleted"
            vistaDBParameter55.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter55.SourceColumn = "Deleted"
            vistaDBParameter55.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter55.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter55)
            Dim vistaDBParameter56 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter56.ParameterName = "@Original_Deleted"
            vistaDBParameter56.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter56.SourceColumn = "Deleted"
            vistaDBParameter56.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter56)
            Dim vistaDBParameter57 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter57.ParameterName = "@IsNull_Version"
            vistaDBParameter57.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter57.SourceColumn = "Version"
            vistaDBParameter57.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter57.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter57)
            Dim vistaDBParameter58 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter58.ParameterName = "@Original_Version"
            vistaDBParameter58.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter58.SourceColumn = "Version"
            vistaDBParameter58.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter58)
            Dim vistaDBParameter59 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter59.ParameterName = "@IsNull_Creation_Date"
            vistaDBParameter59.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter59.SourceColumn = "Creation_Date"
            vistaDBParameter59.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter59.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter59)
            Dim vistaDBParameter60 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter60.ParameterName = "@Original_Creation_Date"
            vistaDBParameter60.DbType = Global.System.Data.DbType.[DateTime]
            vistaDBParameter60.SourceColumn = "Creation_Date"
            vistaDBParameter60.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter60)
            Dim vistaDBParameter61 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter61.ParameterName = "@IsNull_MUserId"
            vistaDBParameter61.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter61.SourceColumn = "MUserId"
            vistaDBParameter61.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter61.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter61)
            Dim vistaDBParameter62 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter62.ParameterName = "@Original_MUserId"
            vistaDBParameter62.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter62.SourceColumn = "MUserId"
            vistaDBParameter62.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter62)
            Dim vistaDBParameter63 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter63.ParameterName = "@IsNull_MUserName"
            vistaDBParameter63.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter63.SourceColumn = "MUserName"
            vistaDBParameter63.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter63.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter63)
            Dim vistaDBParameter64 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter64.ParameterName = "@Original_MUserName"
            vistaDBParameter64.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter64.SourceColumn = "MUserName"
            vistaDBParameter64.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter64)
            Dim vistaDBParameter65 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter65.ParameterName = "@IsNull_MComputerName"
            vistaDBParameter65.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter65.SourceColumn = "MComputerName"
            vistaDBParameter65.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter65.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter65)
            Dim vistaDBParameter66 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter66.ParameterName = "@Original_MComputerName"
            vistaDBParameter66.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter66.SourceColumn = "MComputerName"
            vistaDBParameter66.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter66)
            Dim vistaDBParameter67 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter67.ParameterName = "@IsNull_ValidationCode"
            vistaDBParameter67.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter67.SourceColumn = "ValidationCode"
            vistaDBParameter67.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter67.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter67)
            Dim vistaDBParameter68 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter68.ParameterName = "@Original_ValidationCode"
            vistaDBParameter68.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter68.SourceColumn = "ValidationCode"
            vistaDBParameter68.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter68)
            Dim vistaDBParameter69 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter69.ParameterName = "@IsNull_DownloadCode"
            vistaDBParameter69.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter69.SourceColumn = "DownloadCode"
            vistaDBParameter69.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter69.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter69)
            Dim vistaDBParameter70 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter70.ParameterName = "@Original_DownloadCode"
            vistaDBParameter70.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter70.SourceColumn = "DownloadCode"
            vistaDBParameter70.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter70)
            Dim vistaDBParameter71 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter71.ParameterName = "@IsNull_FirstName"
            vistaDBParameter71.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter71.SourceColumn = "FirstName"
            vistaDBParameter71.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter71.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter71)
            Dim vistaDBParameter72 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter72.ParameterName = "@Original_FirstName"
            vistaDBParameter72.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter72.SourceColumn = "FirstName"
            vistaDBParameter72.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter72)
            Dim vistaDBParameter73 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter73.ParameterName = "@IsNull_LastName"
            vistaDBParameter73.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter73.SourceColumn = "LastName"
            vistaDBParameter73.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter73.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter73)
            Dim vistaDBParameter74 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter74.ParameterName = "@Original_LastName"
            vistaDBParameter74.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter74.SourceColumn = "LastName"
            vistaDBParameter74.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter74)
            Dim vistaDBParameter75 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter75.ParameterName = "@IsNull_Email"
            vistaDBParameter75.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter75.SourceColumn = "Email"
            vistaDBParameter75.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter75.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter75)
            Dim vistaDBParameter76 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter76.ParameterName = "@Original_Email"
            vistaDBParameter76.DbType = Global.System.Data.DbType.[String]
            vistaDBParameter76.SourceColumn = "Email"
            vistaDBParameter76.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter76)
            Dim vistaDBParameter77 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter77.ParameterName = "@IsNull_IsRegistered"
            vistaDBParameter77.DbType = Global.System.Data.DbType.Int32
            vistaDBParameter77.SourceColumn = "IsRegistered"
            vistaDBParameter77.SourceVersion = Global.System.Data.DataRowVersion.Original
            vistaDBParameter77.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter77)
            Dim vistaDBParameter78 As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter
            vistaDBParameter78.ParameterName = "@Original_IsRegistered"
            vistaDBParameter78.DbType = Global.System.Data.DbType.[Boolean]
            vistaDBParameter78.SourceColumn = "IsRegistered"
            vistaDBParameter78.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(vistaDBParameter78)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.VistaDB.Provider.VistaDBConnection
            Me._connection.ConnectionString = CStr("Data Source=" & AM.UOA & "JuiceLedger.vdb5;Open Mode=NonexclusiveReadWrite")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.VistaDB.Provider.VistaDBCommand(0) {}
            Me._commandCollection(0) = New Global.VistaDB.Provider.VistaDBCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Id, Deleted, Version, Creation_Date, MUserId, MUserName, MComputerName, Val"& _ 
                "idationCode, DownloadCode, FirstName, LastName, Email, Company, IsRegistered FRO"& _ 
                "M Juice"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Function Fill(ByVal dataTable As JLDataSet.JuiceDataDataTable) As Integer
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
        Public Overloads Function GetData() As JLDataSet.JuiceDataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As JLDataSet.JuiceDataDataTable = New JLDataSet.JuiceDataDataTable
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Function Update(ByVal dataTable As JLDataSet.JuiceDataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Function Update(ByVal dataSet As JLDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "JuiceData")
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
        Public Overloads Function Delete(ByVal Original_Id As Long, ByVal Original_Deleted As String, ByVal Original_Version As String, ByVal Original_Creation_Date As Global.System.Nullable(Of Date), ByVal Original_MUserId As String, ByVal Original_MUserName As String, ByVal Original_MComputerName As String, ByVal Original_ValidationCode As String, ByVal Original_DownloadCode As String, ByVal Original_FirstName As String, ByVal Original_LastName As String, ByVal Original_Email As String, ByVal Original_IsRegistered As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Id,Long)
            If (Original_Deleted Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Deleted,String)
            End If
            If (Original_Version Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Version,String)
            End If
            If (Original_Creation_Date.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Creation_Date.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_MUserId Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_MUserId,String)
            End If
            If (Original_MUserName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_MUserName,String)
            End If
            If (Original_MComputerName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_MComputerName,String)
            End If
            If (Original_ValidationCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ValidationCode,String)
            End If
            If (Original_DownloadCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DownloadCode,String)
            End If
            If (Original_FirstName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_FirstName,String)
            End If
            If (Original_LastName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_LastName,String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Email,String)
            End If
            If (Original_IsRegistered.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_IsRegistered.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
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
        Public Overloads Function Insert(ByVal Id As Long, ByVal Deleted As String, ByVal Version As String, ByVal Creation_Date As Global.System.Nullable(Of Date), ByVal MUserId As String, ByVal MUserName As String, ByVal MComputerName As String, ByVal ValidationCode As String, ByVal DownloadCode As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Company As String, ByVal IsRegistered As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Id,Long)
            If (Deleted Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Deleted,String)
            End If
            If (Version Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Version,String)
            End If
            If (Creation_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Creation_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (MUserId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MUserId,String)
            End If
            If (MUserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MUserName,String)
            End If
            If (MComputerName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MComputerName,String)
            End If
            If (ValidationCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ValidationCode,String)
            End If
            If (DownloadCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DownloadCode,String)
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LastName,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Email,String)
            End If
            If (Company Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Company,String)
            End If
            If (IsRegistered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(IsRegistered.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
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
        Public Overloads Function Update(ByVal Id As Long, ByVal Deleted As String, ByVal Version As String, ByVal Creation_Date As Global.System.Nullable(Of Date), ByVal MUserId As String, ByVal MUserName As String, ByVal MComputerName As String, ByVal ValidationCode As String, ByVal DownloadCode As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Company As String, ByVal IsRegistered As Global.System.Nullable(Of Boolean), ByVal Original_Id As Long, ByVal Original_Deleted As String, ByVal Original_Version As String, ByVal Original_Creation_Date As Global.System.Nullable(Of Date), ByVal Original_MUserId As String, ByVal Original_MUserName As String, ByVal Original_MComputerName As String, ByVal Original_ValidationCode As String, ByVal Original_DownloadCode As String, ByVal Original_FirstName As String, ByVal Original_LastName As String, ByVal Original_Email As String, ByVal Original_IsRegistered As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Id,Long)
            If (Deleted Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Deleted,String)
            End If
            If (Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Version,String)
            End If
            If (Creation_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Creation_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (MUserId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MUserId,String)
            End If
            If (MUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MUserName,String)
            End If
            If (MComputerName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MComputerName,String)
            End If
            If (ValidationCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ValidationCode,String)
            End If
            If (DownloadCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DownloadCode,String)
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(LastName,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Email,String)
            End If
            If (Company Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Company,String)
            End If
            If (IsRegistered.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IsRegistered.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Id,Long)
            If (Original_Deleted Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Deleted,String)
            End If
            If (Original_Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Version,String)
            End If
            If (Original_Creation_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Creation_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_MUserId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_MUserId,String)
            End If
            If (Original_MUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_MUserName,String)
            End If
            If (Original_MComputerName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_MComputerName,String)
            End If
            If (Original_ValidationCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ValidationCode,String)
            End If
            If (Original_DownloadCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_DownloadCode,String)
            End If
            If (Original_FirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_FirstName,String)
            End If
            If (Original_LastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_LastName,String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Email,String)
            End If
            If (Original_IsRegistered.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_IsRegistered.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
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
        Public Overloads Function Update(ByVal Deleted As String, ByVal Version As String, ByVal Creation_Date As Global.System.Nullable(Of Date), ByVal MUserId As String, ByVal MUserName As String, ByVal MComputerName As String, ByVal ValidationCode As String, ByVal DownloadCode As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Company As String, ByVal IsRegistered As Global.System.Nullable(Of Boolean), ByVal Original_Id As Long, ByVal Original_Deleted As String, ByVal Original_Version As String, ByVal Original_Creation_Date As Global.System.Nullable(Of Date), ByVal Original_MUserId As String, ByVal Original_MUserName As String, ByVal Original_MComputerName As String, ByVal Original_ValidationCode As String, ByVal Original_DownloadCode As String, ByVal Original_FirstName As String, ByVal Original_LastName As String, ByVal Original_Email As String, ByVal Original_IsRegistered As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(Original_Id, Deleted, Version, Creation_Date, MUserId, MUserName, MComputerName, ValidationCode, DownloadCode, FirstName, LastName, Email, Company, IsRegistered, Original_Id, Original_Deleted, Original_Version, Original_Creation_Date, Original_MUserId, Original_MUserName, Original_MComputerName, Original_ValidationCode, Original_DownloadCode, Original_FirstName, Original_LastName, Original_Email, Original_IsRegistered)
        End Function
    End Class
    
End Namespace
