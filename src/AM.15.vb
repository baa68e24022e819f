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
    Private folderBrowserDialog As DialogExtender.VistaFolderBrowserDialog
    Public OneShot As Integer
    Public CurrentData As Object

    Private Sub UpdatePG100SensoryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        HelpUrl.StartIt("")
    End Sub

    Private Sub NewRecipeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Disposing the default instance makes the next My.Forms access build a fresh form, so no
        ' state carries over between openings.
        Dim result As DialogResult = My.Forms.NewRecipeForm.ShowDialog()
        My.Forms.NewRecipeForm.Dispose()
    End Sub

    Private Sub SaveRecipeToolStripMenuItem1_Closing(ByVal sender As Object, ByVal e As ToolStripDropDownClosingEventArgs)
        ' The skip flag applies to one closing only, so it is reset straight after being passed
        ' on.
        FileUtil.RecentToolStripDropDownClosing(e, saveRecipeToolStripMenuItem1SkipDropDownClosing = True)
        saveRecipeToolStripMenuItem1SkipDropDownClosing = False
    End Sub

    Private Sub SaveRecipeToolStripMenuItem6_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim result As DialogResult = My.Forms.Pg9Form.ShowDialog()
        Catch ex As InvalidOperationException
            If ex.Message = "" Then
                Dim res As MsgBoxResult = MsgBox(My.Resources.FormAlreadyOpenMessage, MsgBoxStyle.Information Or MsgBoxStyle.SystemModal, AppTitle)
            End If
        Finally
            ' Runs on every path, including after the already-open message.
            My.Forms.Pg9Form.Dispose()
        End Try
    End Sub

    Private Sub PG100CalcToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim result As DialogResult = My.Forms.Pg100CalcForm.ShowDialog(Me)
        My.Forms.Pg100CalcForm.Dispose()
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sourcePath As String = String.Empty
        Dim targetPath As String = String.Empty
        ' The lambda captures sourcePath and targetPath by reference, so it sees the paths
        ' assigned below when the thread starts. If either dialog is cancelled, the thread is
        ' never started.
        Dim backupThread As New Thread(Sub() BackupFolder(sourcePath, targetPath))
        ' Start browsing in My Documents, or in the application folder if My Documents does not
        ' exist.
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "") Then
            folderBrowserDialog.SelectedPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & ""
        Else
            folderBrowserDialog.SelectedPath = My.Application.Info.DirectoryPath
        End If
        With folderBrowserDialog
            ' The source folder must already exist, so creating a new folder is offered only in
            ' the target dialog.
            .ShowNewFolderButton = False
            .Description = ""
            Select Case .ShowDialog(Me)
                Case DialogResult.OK
                    sourcePath = folderBrowserDialog.SelectedPath
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End With
        ' The same dialog is reused, so the target dialog opens at the source folder just chosen.
        With folderBrowserDialog
            .ShowNewFolderButton = True
            .Description = ""
            Select Case .ShowDialog(Me)
                Case DialogResult.OK
                    targetPath = folderBrowserDialog.SelectedPath
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End With
        ' The copy runs off the UI thread so the form stays responsive. This is reached only if
        ' neither dialog was cancelled.
        backupThread.Start()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' This compares the exact type, so controls derived from TextBox are not matched. At most
        ' one of the two checks can match.
        If ActiveControl.GetType() Is GetType(TextBox) Then
            Dim ctrl As TextBox = CType(ActiveControl, TextBox)
            ' Skip empty fields, where there is nothing to select.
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

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' This throws if the item is not hosted in a ContextMenuStrip. The Catch below logs
            ' the error and shows it to the user.
            Dim menu As ContextMenuStrip = CType(CType(sender, ToolStripItem).Owner, ContextMenuStrip)
            ' SourceControl is Nothing when the menu was not opened from a control.
            If menu.SourceControl IsNot Nothing Then
                My.Computer.Clipboard.SetText(menu.SourceControl.Text)
            End If
        Catch ex As Exception
            ErrorLog.Write("", ex)
            Dim res As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Critical, AppTitle)
        End Try
    End Sub

    Private Sub PG100NIC24ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim result As DialogResult = My.Forms.Pg100Nic24Form.ShowDialog(Me)
        Finally
            My.Forms.Pg100Nic24Form.Dispose()
        End Try
    End Sub

    Private Sub ClearingAllFlavorsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        If ActiveControl.GetType() Is GetType(TextBox) Then
            Dim ctrl As TextBox = CType(ActiveControl, TextBox)
            ' Clear only when there is text, so an empty field is not changed.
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

    Private Sub SeveralFlavorsToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As EventArgs)
        ' ShakingInformation acts as the marker: once it is visible, later openings change nothing
        ' until it is hidden again.
        If Not ShakingInformation.Visible Then
            ShaperCaliber.Visible = True
            Concentrations.Visible = True
            FlavorDrops.Visible = True
            ShakingInformation.Visible = True
            SeveralFlavorsToolStripMenuItem.Checked = True
            SetVisibility(My.MainRowVisibility.ExtraIngredient, True)
            SetVisibility(My.MainRowVisibility.PG100Nic24, True)
            SetVisibility(My.MainRowVisibility.VG90, True)
            OneShot = My.SeveralFlavors
        End If
    End Sub

    Private Sub HelpLink2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        HelpUrl.StartIt("")
    End Sub

    Private Sub HelpLink3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        HelpUrl.StartIt("")
    End Sub

    Private Sub HelpLink4ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        HelpUrl.StartIt("")
    End Sub

    Private Sub HelpLink5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        HelpUrl.StartIt("")
    End Sub

    Private Sub HelpLink6ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        HelpUrl.StartIt("")
    End Sub

    Private Sub HelpLink7ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        HelpUrl.StartIt("")
    End Sub

    Private Sub ResetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim res As MsgBoxResult = MsgBox("", MsgBoxStyle.Information, AppTitle)
        ' MsgBox is modal, so the reset happens only after the user closes the message.
        ResetCalculator(0)
    End Sub

End Class
