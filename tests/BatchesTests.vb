Imports System.IO
Imports System.Reflection
Imports A
Imports JuiceGrinder
Imports JuiceGrinder.JLDataSetTableAdapters
Imports VistaDB.Provider

''' <summary>
''' The Batches window (WarningScreenWithTextEntry) on a ledger made in a temporary folder.
''' </summary>
Public Class BatchesTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(_folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_folder, True)
    End Sub

    ''' <summary>
    ''' The window on a ledger file holding one batch, B-7. Opening reads the main window's
    ''' settings, which can't be had here, so the window is filled from the file as opening does in
    ''' the local mode.
    ''' </summary>
    Private Function WindowOnOneBatch() As WarningScreenWithTextEntry
        DatabaseSchema.CreateIfMissing(_folder & "JuiceLedger.vdb5")
        Dim batches As New JuiceDataTableAdapter()
        batches.Connection = New VistaDBConnection("Data Source=" & _folder & "JuiceLedger.vdb5")
        Dim data As New JLDataSet()
        data.JuiceData.AddJuiceDataRow("B-7", "Apple", #3/4/2024#, "500", "50", "Ann", "Bob", "N-1", "PV-2", "W-3", "F-4", "cool", False)
        batches.Update(data.JuiceData)
        Dim window As New WarningScreenWithTextEntry()
        SideWindowTests.OpeningFailure(window)
        window.JuiceDataTableAdapter.Connection = batches.Connection
        window.JuiceDataTableAdapter.Fill(window.JLDataSet.JuiceData)
        Return window
    End Function

    <Fact>
    Public Sub TheLedgerIsExportedAsTextExcelAndPdf()
        Dim window As WarningScreenWithTextEntry = WindowOnOneBatch()
        Answer(Sub() window.LedgerToolStripMenuItem3.PerformClick(), window.SaveFileDialog1, _folder & "ledger.txt")
        Assert.Equal({"Batch Number", "B-7"}, File.ReadAllLines(_folder & "ledger.txt").Select(Function(line) line.Split(ControlChars.Tab)(0)))
        Answer(Sub() window.LedgerToolStripMenuItem2.PerformClick(), window.SaveFileDialog1, _folder & "ledger.xls")
        Dim sheet As New Xml.XmlDocument()
        sheet.Load(_folder & "ledger.xls")
        Assert.Equal(2, sheet.GetElementsByTagName("Row", "urn:schemas-microsoft-com:office:spreadsheet").Count)
        Answer(Sub() window.LedgerToolStripMenuItem4.PerformClick(), window.SaveFileDialog1, _folder & "ledger.pdf")
        Dim pdf As String = File.ReadAllText(_folder & "ledger.pdf")
        Assert.StartsWith("%PDF-1.4", pdf)
        Assert.Contains("(B-7  ", pdf)
        ' The "HTML" export is the text export without its header row.
        Dim shown As List(Of String) = Answer(Sub() window.ExportToolStripMenuItem.PerformClick(), window.SaveFileDialog3, _folder & "ledger.html")
        Assert.Equal("Do you want to export the current Batch List to .html tables file.", shown(0))
        Assert.StartsWith("B-7" & ControlChars.Tab & "Apple", File.ReadAllLines(_folder & "ledger.html").Single())
        window.Dispose()
    End Sub

    ''' <summary>
    ''' The timer that starts the network reload reads the main window's settings, which can't be had
    ''' here, so the reload is started as the timer starts it, after another user added batch B-8.
    ''' </summary>
    <Fact>
    Public Sub TheNetworkReloadRefillsTheLedgerOnTheWindowsThread()
        Dim window As WarningScreenWithTextEntry = WindowOnOneBatch()
        window.JuiceCostsTableAdapter.Connection = New VistaDBConnection(window.JuiceDataTableAdapter.Connection.ConnectionString)
        Dim batches As New JuiceDataTableAdapter()
        batches.Connection = New VistaDBConnection(window.JuiceDataTableAdapter.Connection.ConnectionString)
        Dim data As New JLDataSet()
        batches.Fill(data.JuiceData)
        data.JuiceData.AddJuiceDataRow("B-8", "Pear", #3/5/2024#, "500", "50", "Ann", "Bob", "N-1", "PV-2", "W-3", "F-4", "warm", False)
        batches.Update(data.JuiceData)
        ' The table is bound to the grid, so the reload must change it on the window's thread.
        Dim clearedOn As New List(Of Integer)
        AddHandler window.JLDataSet.JuiceData.TableCleared, Sub() clearedOn.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        Dim shown As List(Of String) = Answer(Sub() RunWorker(window.NetworkUpdateDataset))
        Assert.Empty(shown)
        Assert.Equal({"B-7", "B-8"}, Enumerable.Range(0, window.GridView1.RowCount).Select(Function(i) CStr(window.GridView1.GetRowCellValue(i, window.colBatchNumber))).OrderBy(Function(b) b))
        Assert.Equal({Threading.Thread.CurrentThread.ManagedThreadId}, clearedOn)
        window.Dispose()
    End Sub

    ''' <summary>Runs a window's worker as its timer does, keeping the window's thread going until it ends.</summary>
    Friend Shared Sub RunWorker(worker As ComponentModel.BackgroundWorker)
        worker.RunWorkerAsync()
        Dim until = Date.Now.AddSeconds(20)
        Do While worker.IsBusy AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs an action, answering what it shows: a message box with Yes where it has one, else it is
    ''' closed; the file dialog with the file name. Returns the texts of the message boxes.
    ''' </summary>
    Friend Shared Function Answer(action As Action, Optional dialog As FileDialog = Nothing, Optional fileName As String = Nothing) As List(Of String)
        Const flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        MessageBoxWatcher.QuietProgramThreadHandler()
        Dim shown As New List(Of String)
        If dialog IsNot Nothing Then dialog.InitialDirectory = Path.GetDirectoryName(fileName)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim dialogForm As Form = If(dialog Is Nothing, Nothing, CType(GetType(FileDialog).GetField("form", flags).GetValue(dialog), Form))
                    If dialogForm IsNot Nothing AndAlso dialogForm.Visible Then
                        CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = fileName
                        CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
                        Return
                    End If
                    For Each f As Form In Application.OpenForms
                        Dim text = f.GetType().GetField("msgbox_text", flags)
                        If text Is Nothing Then Continue For
                        shown.Add(CStr(text.GetValue(f)))
                        Dim yes As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Yes")
                        If yes IsNot Nothing Then yes.PerformClick() Else f.Close()
                        Exit For
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

End Class
