' Menu handlers for the AM form: a backup command picks a source and a target folder in turn and
' copies between them on a background thread, edit commands select, clear or copy the text of the
' focused or menu-owning text control, and several help entries open help with the form as owner.
' The handlers share no state beyond the form's controls and the XVA folder dialog.
Imports System.Data.OleDb
Imports System.Windows.Forms.Design
Imports System.Management
Imports LogicNP.CryptoLicensing
Imports LogicNP.ShellObjects
Imports System.Threading
Imports System.IO.Ports
Imports System.ComponentModel

Partial Public NotInheritable Class AM
    Inherits Form

    Private saveRecipeToolStripMenuItem1SkipDropDownClosing As Boolean
    Public OneShot As Integer
    Public CurrentData As Object

    Private Sub UpdatePG100SensoryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Utilities.ShowHelp("", Me, "")
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyRecipeFilesToolStripMenuItem.Click
        Dim sourcePath As String = String.Empty
        Dim targetPath As String = String.Empty
        ' The lambda captures the two locals themselves rather than their current values, so the
        ' paths chosen in the dialogs below are the ones CopyFolderContents receives when the
        ' thread starts.
        Dim backupThread As New Thread(Sub() CopyFolderContents(sourcePath, targetPath))
        ' The dialog opens at the Documents folder when it exists and otherwise at the
        ' application's folder.
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "") Then
            XVA.SelectedPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & ""
        Else
            XVA.SelectedPath = My.Application.Info.DirectoryPath
        End If
        With XVA
            .ShowNewFolderButton = False
            .Description = ""
            Select Case .ShowDialog(Me)
                Case DialogResult.OK
                    sourcePath = XVA.SelectedPath
                ' Cancelling either dialog leaves the method before Start, so the created thread
                ' never runs.
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End With
        With XVA
            ' The new-folder button is offered only for the target, since the source must already
            ' exist.
            .ShowNewFolderButton = True
            .Description = ""
            Select Case .ShowDialog(Me)
                Case DialogResult.OK
                    targetPath = XVA.SelectedPath
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End With
        ' The copy runs off the UI thread, so the form stays responsive and this handler returns
        ' before copying ends.
        backupThread.Start()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectAllToolStripMenuItem.Click, SelectAllToolStripMenuItem1.Click, SelectAllToolStripMenuItem2.Click
        ' The exact-type test matches only plain TextBox and RichTextBox controls; a control of a
        ' class derived from either is left untouched.
        If ActiveControl.GetType() Is GetType(TextBox) Then
            Dim ctrl As TextBox = CType(ActiveControl, TextBox)
            If ctrl.TextLength <> 0 Then
                ctrl.SelectAll()
            End If
        End If
        If ActiveControl.GetType() Is GetType(RichTextBox) Then
            Dim ctrl As RichTextBox = CType(ActiveControl, RichTextBox)
            If ctrl.TextLength <> 0 Then
                ctrl.SelectAll()
            End If
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem2.Click
        Try
            ' SourceControl is the control the context menu was opened on, so the copied text
            ' comes from that control rather than from the focused one.
            Dim menu As ContextMenuStrip = CType(CType(sender, ToolStripItem).Owner, ContextMenuStrip)
            If menu.SourceControl IsNot Nothing Then
                My.Computer.Clipboard.SetText(menu.SourceControl.Text)
            End If
        Catch ex As Exception
            Utilities.LogError("", ex)
            Dim res As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    Private Sub ClearingAllFlavorsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearToolStripMenuItem1.Click, ClearToolStripMenuItem2.Click
        ' Clearing uses the same exact-type tests as select-all, and an empty control is skipped.
        If ActiveControl.GetType() Is GetType(TextBox) Then
            Dim ctrl As TextBox = CType(ActiveControl, TextBox)
            If ctrl.Text <> "" Then
                ctrl.Clear()
            End If
        End If
        If ActiveControl.GetType() Is GetType(RichTextBox) Then
            Dim ctrl As RichTextBox = CType(ActiveControl, RichTextBox)
            If ctrl.Text <> "" Then
                ctrl.Clear()
            End If
        End If
    End Sub

    Private Sub HelpLink2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Utilities.ShowHelp("", Me, "")
    End Sub

    Private Sub HelpLink3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Utilities.ShowHelp("", Me, "")
    End Sub

    Private Sub HelpLink4ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Utilities.ShowHelp("", Me, "")
    End Sub

    Private Sub HelpLink5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Utilities.ShowHelp("", Me, "")
    End Sub

    Private Sub HelpLink6ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Utilities.ShowHelp("", Me, "")
    End Sub

    Private Sub HelpLink7ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Utilities.ShowHelp("", Me, "")
    End Sub

End Class
