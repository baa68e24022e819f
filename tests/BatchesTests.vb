Imports System.IO
Imports A
Imports JuiceGrinder
Imports JuiceGrinder.JLDataSetTableAdapters

''' <summary>
''' The Batches window (WarningScreenWithTextEntry) and the Shopping List (Dialog_InventoryItemPicker)
''' on databases made in a temporary data folder.
''' </summary>
Public Class BatchesTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(_folder)
        Global.A.Common.Globals.DataFolder = _folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_folder, True)
    End Sub

    ''' <summary>A ledger file holding one batch, B-7.</summary>
    Private Function LedgerWithOneBatch() As JuiceDataTableAdapter
        DatabaseSchema.CreateIfMissing(_folder & "JuiceLedger.vdb5")
        Dim batches As New JuiceDataTableAdapter()
        batches.Connection.ConnectionString = "Data Source=" & _folder & "JuiceLedger.vdb5"
        Dim data As New JLDataSet()
        data.JuiceData.AddJuiceDataRow("B-7", "Apple", #3/4/2024#, "500", "50", "Ann", "Bob", "N-1", "PV-2", "W-3", "F-4", "cool", False)
        batches.Update(data.JuiceData)
        Return batches
    End Function

    <Fact>
    Public Sub TheLedgerIsFilledFromTheFileAndSavingIsRefusedWithoutALicence()
        Dim batches As JuiceDataTableAdapter = LedgerWithOneBatch()
        Dim window As New WarningScreenWithTextEntry()
        window.Show()
        Assert.Equal("B-7", window.JLDataSet.JuiceData(0).Batch_Number)
        Assert.Equal(0, window.GridView1.FocusedRowHandle)
        ' The batch values typed on the data-entry screen go into the focused batch.
        Dim entry As DataEntryForm = Global.A.My.MyProject.Forms.DataEntryForm
        entry.SpinEditBatchQuantity.EditValue = 750D
        entry.TextBoxTotalBottles.Text = "75"
        window.Button1.PerformClick()
        Assert.Equal({"750", "75"}, {window.JLDataSet.JuiceData(0).Batch_Quantity, window.JLDataSet.JuiceData(0).Total_Bottles})

        Assert.Equal("Your license is not valid.", MessageBoxWatcher.TextShownBy(Sub() window.btnSave.PerformClick()))
        Dim read As New JLDataSet()
        batches.Fill(read.JuiceData)
        Assert.Equal("500", read.JuiceData(0).Batch_Quantity)
    End Sub

End Class
