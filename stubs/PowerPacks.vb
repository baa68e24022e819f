' Stand-in for Microsoft Visual Basic PowerPacks (Printing), which can't be had here: its PrintForm
' component, which prints a window as it is drawn on screen.
' Only the members the main window AM and the flavour list ShowFlavors use are here.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The window that is printed.</summary>
        Public Property Form As Form

        ''' <summary>Where the printout goes: the printer, a preview or a file.</summary>
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter

        ''' <summary>The printer and its settings that the printout goes to.</summary>
        Public Property PrinterSettings As New PrinterSettings()

        ''' <summary>The file that PrintToFile writes.</summary>
        Public Property PrintFileName As String

        ''' <summary>
        ''' Prints the window as it is drawn on screen: to a preview window, to the file
        ''' PrintFileName (as a PNG picture), or to the printer; with no printer installed, printing
        ''' to the printer does nothing.
        ''' </summary>
        Public Sub Print()
            If Form Is Nothing Then Return
            Using picture As New Bitmap(Form.Width, Form.Height)
                Form.DrawToBitmap(picture, New Rectangle(0, 0, picture.Width, picture.Height))
                If PrintAction = PrintAction.PrintToFile Then
                    picture.Save(PrintFileName, Imaging.ImageFormat.Png)
                    Return
                End If
                If PrintAction = PrintAction.PrintToPrinter AndAlso PrinterSettings.InstalledPrinters.Count = 0 Then Return
                Using document As New PrintDocument()
                    document.PrinterSettings = PrinterSettings
                    AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) e.Graphics.DrawImage(picture, e.MarginBounds.Location)
                    If PrintAction = PrintAction.PrintToPreview Then
                        Using preview As New PrintPreviewDialog()
                            preview.Document = document
                            preview.ShowDialog(Form)
                        End Using
                    Else
                        document.Print()
                    End If
                End Using
            End Using
        End Sub
    End Class

End Namespace
