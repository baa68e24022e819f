Imports System.IO
Imports A
Imports JuiceGrinder
Imports JuiceGrinder.JLDataSetTableAdapters
Imports JuiceGrinder.JLSalesSetTableAdapters
Imports VistaDB.Provider

''' <summary>
''' The adapters' SQL through the VistaDB stand-in: each file is made from its shipped schema in a
''' temporary folder, then saved to and read back through the adapters the windows use. Their own
''' connections name the main window's data folder, so each is handed the file's connection.
''' </summary>
Public Class DatabaseTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(_folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_folder, True)
    End Sub

    <Fact>
    Public Sub BatchesAndCostsAreSavedAndReadBack()
        ' The batch adapter as the Batches window opens the file, the cost adapter in its own quoted form.
        DatabaseSchema.CreateIfMissing(_folder & "\JuiceLedger.vdb5")
        Dim batches As New JuiceDataTableAdapter()
        batches.Connection = New VistaDBConnection("Data Source=" & _folder & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadWrite")
        Dim costs As New JuiceCostsTableAdapter()
        costs.Connection = New VistaDBConnection("Data Source=""""" & _folder & "JuiceLedger.vdb5""""")
        Dim saved As New JLDataSet()
        saved.JuiceData.AddJuiceDataRow("B-7", "Apple", #3/4/2024#, "500", "50", "Ann", "Bob", "N-1", "PV-2", "W-3", "F-4", "cool", True)
        ' The cost adapter's columns are not the dataset's (README): its Fill adds them to the table.
        costs.Fill(saved.JuiceCosts)
        Dim cost = saved.JuiceCosts.NewJuiceCostsRow()
        cost("CostAdjustment") = 12.5
        cost("FromDate") = #3/1/2024#
        cost("A") = True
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
        ' A cost with no end date reads back without one, so an edit of it saves and keeps A.
        Assert.True(IsDBNull(read.JuiceCosts(0)("ToDate")))
        read.JuiceCosts(0)("CostAdjustment") = 14
        Assert.Equal(1, costs.Update(read.JuiceCosts))
        Dim again As New JLDataSet()
        costs.Fill(again.JuiceCosts)
        Assert.Equal({14.0, True}, {again.JuiceCosts(0)("CostAdjustment"), again.JuiceCosts(0)("A")})
    End Sub

    <Fact>
    Public Sub SalesAreSavedAndDeleted()
        Dim file As String = _folder & "\JuiceSales.vdb5"
        DatabaseSchema.CreateIfMissing(file)
        Dim sales As New JuiceSalesTableAdapter()
        sales.Connection = New VistaDBConnection("Data Source=" & file & ";Open Mode=NonexclusiveReadWrite")
        Dim saved As New JLSalesSet()
        saved.JuiceSales.AddJuiceSalesRow("Apple", "3 mg", "B-1", #3/4/2024 10:30:00 AM#, "Ann")
        saved.JuiceSales.AddJuiceSalesRow("Mango", "6 mg", "B-2", #3/5/2024 10:30:00 AM#, "Bob")
        Assert.Equal(2, sales.Update(saved.JuiceSales))
        saved.JuiceSales(1).Delete()
        Assert.Equal(1, sales.Update(saved.JuiceSales))

        Dim read As New JLSalesSet()
        Assert.Equal(1, sales.Fill(read.JuiceSales))
        Assert.Equal({"Apple", "3 mg", "B-1"}, {read.JuiceSales(0).Flavor_Name, read.JuiceSales(0).Nic_Level, read.JuiceSales(0).Batch_Number})
        Assert.Equal(#3/4/2024 10:30:00 AM#, read.JuiceSales(0)._Date_Time)
    End Sub

End Class
