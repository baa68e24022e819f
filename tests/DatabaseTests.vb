Imports System.IO
Imports A
Imports JuiceGrinder
Imports JuiceGrinder.JLDataSetTableAdapters
Imports JuiceGrinder.JLSalesSetTableAdapters
Imports VistaDB.DDA

''' <summary>
''' The databases through the VistaDB stand-in: each file is made from its shipped schema in a
''' temporary data folder, then saved to and read back through the adapters the windows use.
''' </summary>
Public Class DatabaseTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(_folder)
        Global.A.Common.Globals.DataFolder = _folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_folder, True)
    End Sub

    <Fact>
    Public Sub BatchesAndCostsAreSavedAndReadBack()
        ' The batch adapter as the Batches window opens the file, the cost adapter in its own quoted form.
        DatabaseSchema.CreateIfMissing(_folder & "\JuiceLedger.vdb5")
        Dim batches As New JuiceDataTableAdapter()
        batches.Connection.ConnectionString = "Data Source=" & _folder & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadWrite"
        Dim costs As New JuiceCostsTableAdapter()
        costs.Connection.ConnectionString = "Data Source=""""" & _folder & "JuiceLedger.vdb5"""""
        Dim saved As New JLDataSet()
        saved.JuiceData.AddJuiceDataRow("B-7", "Apple", #3/4/2024#, "500", "50", "Ann", "Bob", "N-1", "PV-2", "W-3", "F-4", "cool", True)
        ' The cost adapter's columns are not the dataset's (README): its Fill adds them to the table.
        costs.Fill(saved.JuiceCosts)
        Dim cost = saved.JuiceCosts.NewJuiceCostsRow()
        cost("CostAdjustment") = 12.5
        cost("FromDate") = #3/1/2024#
        saved.JuiceCosts.AddJuiceCostsRow(cost)
        Assert.Equal(1, batches.Update(saved.JuiceData))
        Assert.Equal(1, costs.Update(saved.JuiceCosts))

        Dim read As New JLDataSet()
        Assert.Equal(1, batches.Fill(read.JuiceData))
        Assert.Equal(1, costs.Fill(read.JuiceCosts))
        Dim batch = read.JuiceData(0)
        Assert.Equal({"B-7", "Apple", "500", "F-4", "cool"}, {batch.Batch_Number, batch.Flavor_Name, batch.Batch_Quantity, batch.Flavorings_Batch, batch.Notes})
        Assert.Equal(#3/4/2024#, batch.Date_Created)
        Assert.True(batch.Destroyed)
        Assert.Equal(12.5, read.JuiceCosts(0)("CostAdjustment"))
        Assert.Equal(Date.Today, CDate(read.JuiceCosts(0)("ToDate")))
    End Sub

    <Fact>
    Public Sub SalesAreSavedPackedAndExportedToXml()
        Dim file As String = _folder & "\JuiceSales.vdb5"
        DatabaseSchema.CreateIfMissing(file)
        Dim sales As New JuiceSalesTableAdapter()
        sales.Connection.ConnectionString = "Data Source=" & file & ";Open Mode=NonexclusiveReadWrite"
        Dim saved As New JLSalesSet()
        For i As Integer = 1 To 200
            saved.JuiceSales.AddJuiceSalesRow("Apple " & i, "3 mg", "B-" & i, #3/4/2024 10:30:00 AM#, New String("x"c, 200))
        Next
        Assert.Equal(200, sales.Update(saved.JuiceSales))
        For i As Integer = 199 To 1 Step -1
            saved.JuiceSales(i).Delete()
        Next
        Assert.Equal(199, sales.Update(saved.JuiceSales))

        Dim before As Long = New FileInfo(file).Length
        Using administration As IVistaDBDDA = VistaDBEngine.Connections.OpenDDA()
            administration.PackDatabase(file)
        End Using
        Assert.True(New FileInfo(file).Length < before)
        Dim read As New JLSalesSet()
        Assert.Equal(1, sales.Fill(read.JuiceSales))
        Assert.Equal({"Apple 1", "3 mg", "B-1"}, {read.JuiceSales(0).Flavor_Name, read.JuiceSales(0).Nic_Level, read.JuiceSales(0).Batch_Number})
        Assert.Equal(#3/4/2024 10:30:00 AM#, read.JuiceSales(0)._Date_Time)

        ' As the sales window exports: every table of the file, schema and rows.
        Dim database As IVistaDBDatabase = VistaDBEngine.Connections.OpenDDA().OpenDatabase(file, VistaDBDatabaseOpenMode.ExclusiveReadOnly, Nothing)
        database.ClearXmlTransferList()
        For Each name As String In database.GetTableNames()
            database.AddToXmlTransferList(name)
        Next
        Dim length As Long = database.ExportXml(_folder & "sales.xml", VistaDBXmlWriteMode.All)
        database.Close()
        database.Dispose()
        Assert.Equal(New FileInfo(_folder & "sales.xml").Length, length)
        Dim exported As New DataSet()
        exported.ReadXml(_folder & "sales.xml")
        Assert.Equal("Apple 1", exported.Tables("JuiceSales").Rows(0)("DayAndDate"))
    End Sub

End Class
