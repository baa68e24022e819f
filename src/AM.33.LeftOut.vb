' AM.33's handlers that stay out of the build: the names they read exist nowhere in the program (README).
Imports System.Drawing.Printing

Partial Public NotInheritable Class AM
    Inherits Form

    ' <summary>
    ' Open a recipe
    ' </summary>
    ' <param name="sender">Reference to the object</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub MenuOpenClick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim result As DialogResult = V.L.DS.ShowDialog(Me)
        Catch ioe As InvalidOperationException
            ' Detection depends on the exception text containing this resource string, so editing
            ' the resource changes which errors get the capacity warning.
            If ioe.Message.Contains(My.Resources.VGFlavorOverCapacity) Then
                MsgBox(DAW.VGIsOverCapacity, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Nothing)
            End If
        Finally
            ' Dispose runs whether the dialog returned, was cancelled or threw. Only
            ' InvalidOperationException is caught, so other exceptions propagate after this runs.
            V.L.DS.Dispose()
        End Try
    End Sub

    ' <summary>
    ' Toggle combobox lists to actual value or percentage
    ' </summary>
    ' <param name="sender">Reference to object</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub MenuToggleFigures(ByVal sender As Object, ByVal e As EventArgs)
        If ActivityToolStripMenuItem.Checked Then
            ActivityToolStripMenuItem.Checked = False
            ' The check mark and showActualValues are changed together so they stay in step. Being
            ' Shared, the flag affects every AM form.
            showActualValues = False
        Else
            ActivityToolStripMenuItem.Checked = True
            showActualValues = True
        End If
    End Sub

    ' Print Control
    Public flavorvationPrintReady As Boolean
    Public flavorvationData1 As Object
    Public flavorvationData2 As Object
    Public flavorvationData3 As Object
    ' Automatic click flag
    Public automaticClick As Boolean
    Public Shared showActualValues As Object
    ' <summary>
    ' Prints the flavorvation
    ' </summary>
    ' <param name="sender">Reference to object</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub FlavorvationPrintClick(ByVal sender As Object, ByVal e As EventArgs)

        'Check that the print flavorvation was set
        If Not flavorvationPrintReady Then
            ' The field defaults to False, so printing is refused until something sets it True.
            MsgBox(My.Resources.NoPrintFlavorvation, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, Nothing)
            Exit Sub
        End If
        'Check for a valid printer
        If PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox(My.Resources.NoPrinters, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, Nothing)
            Exit Sub
        End If
        'Grab the printer chosen in the printer setup
        Dim FlavorvationPrinterSettings As New PrinterSettings()
        ' Only the printer name is copied into a fresh PrinterSettings, so IsValid checks whether
        ' that name is still an installed printer. The document itself receives the full
        ' PrintDialog1 settings below.
        FlavorvationPrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
        If FlavorvationPrinterSettings.IsValid Then
            Try
                automaticClick = False
                'Add a print preview if the preview flag is set to true
                If CBool(showPrintPreview) Then
                    ' Both branches call CIZ.A before assigning PrinterSettings, so the two paths
                    ' prepare the document in the same order.
                    CIZ.A(FlavorvationPrintDocument, AIZ.A())
                    FlavorvationPrintDocument.PrinterSettings = PrintDialog1.PrinterSettings
                    FlavorPrintPreview.Document = FlavorvationPrintDocument
                    FlavorPrintPreview.WindowState = FormWindowState.Normal
                    FlavorPrintPreview.StartPosition = FormStartPosition.CenterScreen
                    FlavorPrintPreview.Size = CType(OV.QW(), Size)
                    FlavorPrintPreview.UseAntiAlias = True
                    ' A zoom of 1.0 shows the page at 100%.
                    FlavorPrintPreview.PrintPreviewControl.Zoom = 1.0
                    Dim result As DialogResult = FlavorPrintPreview.ShowDialog()
                Else
                    CIZ.A(FlavorvationPrintDocument, AIZ.A())
                    FlavorvationPrintDocument.PrinterSettings = PrintDialog1.PrinterSettings
                    FlavorvationPrintDocument.Print()
                End If
            Catch ex As Exception
                ' OV.QA receives the exception only when detailed errors are off. With details on,
                ' only the raw message is shown.
                If showErrorDetails Then
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, Nothing)
                Else
                    OV.QA(My.Resources.ErrorPrint, ex)
                    MsgBox(My.Resources.ErrorPrintDetailed, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, Nothing)
                End If
            End Try
        Else
            MsgBox(My.Resources.ErrorPrinterInit, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, Nothing)
        End If
    End Sub

End Class
