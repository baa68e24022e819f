Imports System.IO
Imports A

''' <summary>
''' The file search window (TS) and the footprint line: each job as the program builds it, and
''' one mistake the search checks for.
''' </summary>
Public Class MiscWindowTests

    ' A file of the kind the search reads: a data set in the search's namespace whose Data rows
    ' hold the fields it looks through (field names as a data set writes them).
    Private Shared Sub WriteSearchFile(path As String, text As String)
        Dim fields = {"w", "w_x003A_rsidR", "w_x003A_rsidRPr", "w_x003A_rsidRDefault", "w_x003A_rsidP",
                      "w_x003A_rsidRoot", "xmlns", "xmlns_x003A_as", "xmlns_x003A_sql", "diffgr_x003A_id"}
        File.WriteAllText(path, "<Document xmlns=""www.vendor.example/TS""><Data>" &
                          String.Concat(fields.Select(Function(n, i) String.Format("<{0}>{1}</{0}>", n, If(i = 0, text, "0")))) &
                          "</Data></Document>")
    End Sub

    <Fact>
    Public Sub FileSearchFindsTheFileThatHoldsTheTextAndOpensIt()
        Dim folder = Path.Combine(Path.GetTempPath(), "ts-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        WriteSearchFile(Path.Combine(folder, "peach.xml"), "Peach")
        WriteSearchFile(Path.Combine(folder, "cream.xml"), "Ripe Strawberry")
        ' A file that isn't XML, and one in the search's namespace with no Data table, are passed by.
        File.WriteAllText(Path.Combine(folder, "list.txt"), "strawberry, cream")
        File.WriteAllText(Path.Combine(folder, "other.xml"), "<Document xmlns=""www.vendor.example/TS""><Other>strawberry</Other></Document>")
        Common.Globals.MainFolder = New DirectoryInfo(folder)
        Common.Globals.CurrentFile = Path.Combine(folder, "recipe.jg")
        Using f As New TS()
            f.Show()
            ' The folder button opens the browser in the main folder; closing it keeps that folder.
            Using closer As New Timer With {.Interval = 200}
                AddHandler closer.Tick, Sub()
                                            For Each other As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                If other IsNot f Then other.Close()
                                            Next
                                        End Sub
                closer.Start()
                f.Button2.PerformClick()
            End Using
            ' The search runs on its own thread; the count, the status line and the button must still
            ' change on the window's thread.
            Dim changedOn As New List(Of Integer)
            For Each c As Control In {f.count, f.lblSearch, f.Button1}
                AddHandler c.TextChanged, Sub()
                                              SyncLock changedOn
                                                  changedOn.Add(Threading.Thread.CurrentThread.ManagedThreadId)
                                              End SyncLock
                                          End Sub
            Next
            ' A search that finds nothing lists a row that says so, which can be selected and then
            ' cleared.
            For Each term In {"lemon", "strawberry"}
                f.TextBox1.Text = term
                f.Button1.PerformClick()
                Dim until = Date.Now.AddSeconds(20)
                Do Until f.lblSearch.Text = "Search complete." OrElse Date.Now > until
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                Loop
                Assert.Equal("Search complete.", f.lblSearch.Text)
                If term = "lemon" Then
                    Assert.Equal({"No matching file was found."}, f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                    f.ListView1.Items(0).Selected = True
                    f.ListView1.SelectedItems.Clear()
                End If
            Next
            Assert.Equal({"cream.xml"}, f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
            Assert.Equal("Match", f.ListView1.Items(0).SubItems(1).Text)
            Assert.Equal("Total file: 1", f.count.Text)
            SyncLock changedOn
                Assert.All(changedOn, Sub(id) Assert.Equal(Threading.Thread.CurrentThread.ManagedThreadId, id))
            End SyncLock
            ' Picking the file stores its path and calls OpenFile, which only this test sets.
            Dim opened As String = Nothing
            Common.Globals.OpenFile = Sub() opened = Common.Globals.CurrentFile
            f.ListView1.Items(0).Selected = True
            Common.Globals.OpenFile = Nothing
            Assert.Equal(folder & "\cream.xml", opened)
        End Using
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub FileSearchAsksForAFolderFirst()
        Using f As New TS()
            f.Show()
            f.TextBox1.Text = "strawberry"
            Assert.Equal("Please choose the folder to search.", MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
        End Using
    End Sub

End Class
