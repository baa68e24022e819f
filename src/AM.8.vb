Option Explicit On
Option Infer On

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    Public WithEvents mruList As MRUCollection

    ''' <summary>
    ''' Stores the path chosen in the recent-files list as CurrentFile and calls OpenFile, which
    ''' nothing sets, so no recipe opens.
    ''' </summary>
    Private Sub mruList_ItemSelected(ByVal mruPath As String) Handles mruList.ItemSelected
        Common.Globals.CurrentFile = mruPath
        Common.Globals.OpenFile?.Invoke()
    End Sub


#Region "Variables"
    ''' <summary>
    ''' Shared, so every instance of this form sees and changes the same value. It stays Nothing
    ''' until something assigns it.
    ''' </summary>
    Private Shared _ledgersReadOnly As Object

    ''' <summary>
    ''' Typed as Object, so callers must cast the value themselves.
    ''' </summary>
    Public Shared Property LedgersReadOnly As Object
        Get
            Return _ledgersReadOnly
        End Get
        Set(value As Object)
            _ledgersReadOnly = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Windows reads CreateParams only when the window handle is created, so changing these styles
    ''' later has no effect until the handle is recreated.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            With cp
                ' OR-ing keeps the styles the base form already set and only adds the extra bits.
                .ExStyle = .ExStyle Or XV.W(118428)
            End With
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Each of these four handlers shows the same V.L member as a dialog and then passes it to Dispose. Keep both
    ''' calls on the same member and in this order so each menu entry stays tied to one preset.
    ''' </summary>
    Private Sub opnALLC1Mat_Click(sender As Object, e As EventArgs)
        Dim rslt = V.L.XW.ShowDialog()
        V.L.XW.Dispose()
    End Sub

    Private Sub opnALLCMAT_Click(sender As Object, e As EventArgs)
        Dim rslt = V.L.CS.ShowDialog()
        V.L.CS.Dispose()
    End Sub

    Private Sub PG20VG80MG6ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim rslt = V.L.FS.ShowDialog()
        V.L.FS.Dispose()
    End Sub

    Private Sub PG50VG50MG6ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim rslt = V.L.JS.ShowDialog()
        V.L.JS.Dispose()
    End Sub

End Class
