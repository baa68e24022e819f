Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class GM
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
        tableMapping.DataSetTable = "Suppliers"
        tableMapping.ColumnMappings.Add("ID", "ID")
        tableMapping.ColumnMappings.Add("Name", "Name")
        tableMapping.ColumnMappings.Add("Company", "Company")
        tableMapping.ColumnMappings.Add("Address", "Address")
        tableMapping.ColumnMappings.Add("City", "City")
        tableMapping.ColumnMappings.Add("State", "State")
        tableMapping.ColumnMappings.Add("Zip", "Zip")
        tableMapping.ColumnMappings.Add("Country", "Country")
        tableMapping.ColumnMappings.Add("OfficePhone", "OfficePhone")
        tableMapping.ColumnMappings.Add("CellPhone", "CellPhone")
        tableMapping.ColumnMappings.Add("Fax", "Fax")
        tableMapping.ColumnMappings.Add("Email", "Email")
        tableMapping.ColumnMappings.Add("Website", "Website")
        tableMapping.ColumnMappings.Add("Notes", "Notes")
        tableMapping.ColumnMappings.Add("ContactName", "ContactName")
        tableMapping.ColumnMappings.Add("AccountNumber", "AccountNumber")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Suppliers] WHERE (([ID] = @Original_ID))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.VistaDB.Provider.VistaDBParameter = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_ID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "ID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [Suppliers] ([ID], [Name], [Company], [Address], [City], [State], [Zip"& _ 
            "], [Country], [OfficePhone], [CellPhone], [Fax], [Email], [Website], [Notes], [C"& _ 
            "ontactName], [AccountNumber]) VALUES (@ID, @Name, @Company, @Address, @City, @St"& _ 
            "ate, @Zip, @Country, @OfficePhone, @CellPhone, @Fax, @Email, @Website, @Notes, @"& _ 
            "ContactName, @AccountNumber)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@ID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "ID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Name"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Company"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Company"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Address"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Address"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@City"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "City"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@State"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "State"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Zip"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Zip"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Country"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Country"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@OfficePhone"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "OfficePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@CellPhone"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "CellPhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Fax"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Fax"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Email"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Email"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Website"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Website"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Notes"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Notes"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@ContactName"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "ContactName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@AccountNumber"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "AccountNumber"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [Suppliers] SET [ID] = @ID, [Name] = @Name, [Company] = @Company, [Address"& _ 
            "] = @Address, [City] = @City, [State] = @State, [Zip] = @Zip, [Country] = @Count"& _ 
            "ry, [OfficePhone] = @OfficePhone, [CellPhone] = @CellPhone, [Fax] = @Fax, [Email"& _ 
            "] = @Email, [Website] = @Website, [Notes] = @Notes, [ContactName] = @ContactName"& _ 
            ", [AccountNumber] = @AccountNumber WHERE (([ID] = @Original_ID))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@ID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "ID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Name"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Company"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Company"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Address"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Address"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@City"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "City"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@State"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "State"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Zip"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Zip"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Country"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Country"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@OfficePhone"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "OfficePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@CellPhone"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "CellPhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Fax"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Fax"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Email"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Email"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Website"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Website"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Notes"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "Notes"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@ContactName"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "ContactName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@AccountNumber"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "AccountNumber"
        param.SourceVersion = Global.System.Data.DataRowVersion.Current
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.VistaDB.Provider.VistaDBParameter()
        param.ParameterName = "@Original_ID"
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "ID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.VistaDB.Provider.VistaDBConnection()
        Me._connection.ConnectionString = "Data Source=" & Global.A.My.MyProject.Forms.AM.NFA & "\JuiceGrinder2012.vdb5"
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.VistaDB.Provider.VistaDBCommand(0) {}
        Me._commandCollection(0) = New Global.VistaDB.Provider.VistaDBCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT ID, Name, Company, Address, City, State, Zip, Country, OfficePhone, CellPho"& _ 
            "ne, Fax, Email, Website, Notes, ContactName, AccountNumber FROM Suppliers"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill(ByVal dataTable As JuiceGrinder.SuppliersDataset.SuppliersDataTable) As Integer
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
    Public Overloads Function GetData() As JuiceGrinder.SuppliersDataset.SuppliersDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As JuiceGrinder.SuppliersDataset.SuppliersDataTable = New JuiceGrinder.SuppliersDataset.SuppliersDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataTable As JuiceGrinder.SuppliersDataset.SuppliersDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataSet As JuiceGrinder.SuppliersDataset) As Integer
        Return Me.Adapter.Update(dataSet, "Suppliers")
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
    Public Overloads Function Delete(ByVal Original_ID As Integer) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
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
    Public Overloads Function Insert( _
                ByVal ID As Integer,  _
                ByVal Name As String,  _
                ByVal Company As String,  _
                ByVal Address As String,  _
                ByVal City As String,  _
                ByVal State As String,  _
                ByVal Zip As String,  _
                ByVal Country As String,  _
                ByVal OfficePhone As String,  _
                ByVal CellPhone As String,  _
                ByVal Fax As String,  _
                ByVal Email As String,  _
                ByVal Website As String,  _
                ByVal Notes As String,  _
                ByVal ContactName As String,  _
                ByVal AccountNumber As String) As Integer
        Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,Integer)
        If (Name Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Name")
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Name,String)
        End If
        If (Company Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Company,String)
        End If
        If (Address Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Address,String)
        End If
        If (City Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(City,String)
        End If
        If (State Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(State,String)
        End If
        If (Zip Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Zip,String)
        End If
        If (Country Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Country,String)
        End If
        If (OfficePhone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(OfficePhone,String)
        End If
        If (CellPhone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(CellPhone,String)
        End If
        If (Fax Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Fax,String)
        End If
        If (Email Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Email,String)
        End If
        If (Website Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Website,String)
        End If
        If (Notes Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Notes,String)
        End If
        If (ContactName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(ContactName,String)
        End If
        If (AccountNumber Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(AccountNumber,String)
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
    Public Overloads Function Update( _
                ByVal ID As Integer,  _
                ByVal Name As String,  _
                ByVal Company As String,  _
                ByVal Address As String,  _
                ByVal City As String,  _
                ByVal State As String,  _
                ByVal Zip As String,  _
                ByVal Country As String,  _
                ByVal OfficePhone As String,  _
                ByVal CellPhone As String,  _
                ByVal Fax As String,  _
                ByVal Email As String,  _
                ByVal Website As String,  _
                ByVal Notes As String,  _
                ByVal ContactName As String,  _
                ByVal AccountNumber As String,  _
                ByVal Original_ID As Integer) As Integer
        Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,Integer)
        If (Name Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Name")
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Name,String)
        End If
        If (Company Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Company,String)
        End If
        If (Address Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Address,String)
        End If
        If (City Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(City,String)
        End If
        If (State Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(State,String)
        End If
        If (Zip Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Zip,String)
        End If
        If (Country Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Country,String)
        End If
        If (OfficePhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(OfficePhone,String)
        End If
        If (CellPhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CellPhone,String)
        End If
        If (Fax Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Fax,String)
        End If
        If (Email Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Email,String)
        End If
        If (Website Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Website,String)
        End If
        If (Notes Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Notes,String)
        End If
        If (ContactName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ContactName,String)
        End If
        If (AccountNumber Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AccountNumber,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ID,Integer)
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
    Public Overloads Function Update( _
                ByVal Name As String,  _
                ByVal Company As String,  _
                ByVal Address As String,  _
                ByVal City As String,  _
                ByVal State As String,  _
                ByVal Zip As String,  _
                ByVal Country As String,  _
                ByVal OfficePhone As String,  _
                ByVal CellPhone As String,  _
                ByVal Fax As String,  _
                ByVal Email As String,  _
                ByVal Website As String,  _
                ByVal Notes As String,  _
                ByVal ContactName As String,  _
                ByVal AccountNumber As String,  _
                ByVal Original_ID As Integer) As Integer
        Return Me.Update(Original_ID,Name,Company,Address,City,State,Zip,Country,OfficePhone,CellPhone,Fax,Email,Website,Notes,ContactName,AccountNumber,Original_ID)
    End Function
End Class
