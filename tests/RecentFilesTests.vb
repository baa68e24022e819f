Imports System.IO
Imports A

''' <summary>
''' The recent-files list MRUCollection, as the main window uses it: a menu item it fills, an XML
''' file it saves to and loads from.
''' </summary>
Public Class RecentFilesTests
    Implements IDisposable

    Private ReadOnly _owners As New List(Of Form)
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), "mru" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _owners.ForEach(Sub(f) f.Dispose())
        Directory.Delete(_folder, True)
    End Sub

    Private Function NewList(menu As ToolStripMenuItem) As MRUCollection
        Dim owner As New Form()
        Dim strip As New MenuStrip()
        strip.Items.Add(menu)
        owner.Controls.Add(strip)
        owner.Show()
        _owners.Add(owner)
        Dim mru As New MRUCollection(menu, owner)
        mru.FilePath = Path.Combine(_folder, "recent.xml")
        Return mru
    End Function

    Private Function NewFile(name As String) As String
        Dim file As String = Path.Combine(_folder, name)
        IO.File.WriteAllText(file, "recipe")
        Return file
    End Function

    ''' <summary>The paths the menu shows, first to last (the Tag of each entry).</summary>
    Private Shared Function Shown(menu As ToolStripMenuItem) As String()
        Return menu.DropDownItems.Cast(Of ToolStripItem)().Where(Function(i) i.Tag IsNot Nothing).Select(Function(i) CStr(i.Tag)).ToArray()
    End Function

    <Fact>
    Public Sub PersistThenLoadGivesBackTheList()
        Dim saved As New ToolStripMenuItem("Recent")
        Dim mru = NewList(saved)
        For Each name In {"a.rcp", "b.rcp", "c.rcp"}
            mru.Add(NewFile(name))
        Next
        mru.Add(Path.Combine(_folder, "a.rcp"))
        mru.Persist()

        Dim loaded As New ToolStripMenuItem("Recent")
        NewList(loaded).Load()

        Assert.Equal({"a.rcp", "c.rcp", "b.rcp"}.Select(Function(n) Path.Combine(_folder, n)).ToArray(), Shown(loaded))
        Assert.Equal(Shown(saved), Shown(loaded))

        ' Relative paths on: a path that shares no drive with the data folder comes back whole.
        mru.UseRelativePaths = True
        mru.Persist()
        Dim relative As New ToolStripMenuItem("Recent")
        Dim relativeList = NewList(relative)
        relativeList.UseRelativePaths = True
        relativeList.Load()
        Assert.Equal(Shown(saved), Shown(relative))
    End Sub

    <Fact>
    Public Sub FilterMissingDropsDeletedFiles()
        Dim mru = NewList(New ToolStripMenuItem("Recent"))
        Dim kept As String = NewFile("kept.rcp")
        Dim gone As String = NewFile("gone.rcp")
        mru.Add(kept)
        mru.Add(gone)
        mru.Persist()
        File.Delete(gone)

        Dim loaded As New ToolStripMenuItem("Recent")
        Dim mru2 = NewList(loaded)
        mru2.FilterMissing = True
        mru2.Load()

        Assert.Equal({kept}, Shown(loaded))
    End Sub

    <Fact>
    Public Sub ClickingAnEntryReportsItsPath()
        Dim menu As New ToolStripMenuItem("Recent")
        Dim mru = NewList(menu)
        Dim file As String = NewFile("mix.rcp")
        mru.Add(file)
        mru.Add(NewFile("other.rcp"))
        Dim selected As String = Nothing
        AddHandler mru.ItemSelected, Sub(p) selected = p

        menu.DropDownItems(1).PerformClick()

        Assert.Equal(file, selected)
    End Sub

    <Fact>
    Public Sub SavingIntoAMissingFolderIsReported()
        Dim mru = NewList(New ToolStripMenuItem("Recent"))
        Dim missing As String = Path.Combine(_folder, "nowhere")
        mru.FilePath = Path.Combine(missing, "recent.xml")
        Dim reported As MRUCollection.MRUError = Nothing
        AddHandler mru.ErrorOccurred, Sub(e) reported = e

        mru.Persist()

        Assert.Equal(MRUCollection.MRUError.ErrorKind.FolderMissing, reported.Kind)
        Assert.Equal("The folder for the recent items does not exist: " & missing, reported.Message)
    End Sub

End Class
