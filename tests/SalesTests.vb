Imports System.IO
Imports A
Imports JuiceGrinder
Imports JuiceGrinder.JLSalesSetTableAdapters
Imports VistaDB.Provider

''' <summary>
''' The sales records window AA on a JuiceSales.vdb5 made in a temporary folder. Opening reads the
''' main window's settings, which can't be had here, so the test fills the grid from the file as
''' opening does in the local mode.
''' </summary>
Public Class SalesTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
    Private ReadOnly _window As New AA()

    Public Sub New()
        Directory.CreateDirectory(_folder)
        DatabaseSchema.CreateIfMissing(_folder & "JuiceSales.vdb5")
        Dim sales As New JuiceSalesTableAdapter()
        sales.Connection = New VistaDBConnection("Data Source=" & _folder & "JuiceSales.vdb5")
        Dim data As New JLSalesSet()
        data.JuiceSales.AddJuiceSalesRow("Apple, green", "6", "B-7", #3/4/2024#, "Ann")
        data.JuiceSales.AddJuiceSalesRow("Mango", "3", "B-8", #3/5/2024#, "Bob")
        sales.Update(data.JuiceSales)

        SideWindowTests.OpeningFailure(_window)
        _window.JuiceSalesTableAdapter.Connection = sales.Connection
        _window.JuiceSalesTableAdapter.Fill(_window.JlSales1.JuiceSales)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _window.Dispose()
        Directory.Delete(_folder, True)
    End Sub

    <Fact>
    Public Sub TheSalesAreExportedAsExcelTextPdfAndCsv()
        BatchesTests.Answer(Sub() _window.ExportToExcelWorkbookxlsToolStripMenuItem.PerformClick(), _window.SaveFileDialog1, _folder & "sales.xls")
        Dim sheet As New Xml.XmlDocument()
        sheet.Load(_folder & "sales.xls")
        Assert.Equal(3, sheet.GetElementsByTagName("Row", "urn:schemas-microsoft-com:office:spreadsheet").Count)
        ' The text list is the comma-separated export, header row first.
        BatchesTests.Answer(Sub() _window.SaveAsTextListToolStripMenuItem.PerformClick(), _window.SaveFileDialog1, _folder & "sales.txt")
        Dim text As String() = File.ReadAllLines(_folder & "sales.txt")
        Assert.Equal("Flavor Name,Nic Level,Batch Number,Date Time,Sold By", text(0))
        Assert.Equal("""Apple, green"",6,B-7," & #3/4/2024#.ToShortDateString() & ",Ann", text(1))
        BatchesTests.Answer(Sub() _window.ExportToPDFToolStripMenuItem.PerformClick(), _window.SaveFileDialog1, _folder & "sales.pdf")
        Assert.Contains("(Mango ", File.ReadAllText(_folder & "sales.pdf"))
        ' The CSV export asks first, and leaves the header row out.
        Dim shown = BatchesTests.Answer(Sub() _window.ExportSalesRecordsToCSVToolStripMenuItem.PerformClick(), _window.SaveFileDialog3, _folder & "sales.csv")
        Assert.Equal("Export the sales records to a CSV file?", shown(0))
        Assert.Equal(2, File.ReadAllLines(_folder & "sales.csv").Length)
        Assert.StartsWith("Mango,3,B-8,", File.ReadAllLines(_folder & "sales.csv")(1))
    End Sub

    ''' <summary>The network reload, started as its timer starts it, refills the bound table on the window's thread.</summary>
    <Fact>
    Public Sub TheNetworkReloadRefillsTheSalesOnTheWindowsThread()
        Dim clearedOn As New List(Of Integer)
        AddHandler _window.JlSales1.JuiceSales.TableCleared, Sub() clearedOn.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        BatchesTests.RunWorker(_window.NetworkUpdateDataset)
        Assert.Equal({Threading.Thread.CurrentThread.ManagedThreadId}, clearedOn)
        Assert.Equal(2, _window.GridView1.RowCount)
    End Sub

    <Fact>
    Public Sub InsertTimePutsTheTimeInTheFocusedCell()
        _window.ActiveControl = _window.grid
        _window.GridView1.FocusedRowHandle = 1
        Dim before As String = Now.ToShortTimeString()
        _window.TimeToolStripMenuItem.PerformClick()
        Assert.Contains(_window.JlSales1.JuiceSales(1).Flavor_Name, {before, Now.ToShortTimeString()})
        Assert.Equal("Apple, green", _window.JlSales1.JuiceSales(0).Flavor_Name)
    End Sub

End Class
