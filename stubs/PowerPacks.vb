' Stand-in for Microsoft Visual Basic PowerPacks (Printing), which can't be had here: its PrintForm
' component, which prints a window as it is drawn on screen.
' Only the members the program uses are here.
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

        ''' <summary>The printer the window is printed on.</summary>
        Public Property PrinterSettings As New PrinterSettings()

        ''' <summary>The file the printout goes to when PrintAction prints to a file.</summary>
        Public Property PrintFileName As String = ""

        ''' <summary>
        ''' Prints the window as it is drawn on screen, on one page; does nothing when no printer is
        ''' installed.
        ''' </summary>
        Public Sub Print()
            If Form Is Nothing OrElse PrinterSettings.InstalledPrinters.Count = 0 Then Return
            Using picture As New Bitmap(Form.Width, Form.Height), document As New PrintDocument()
                Form.DrawToBitmap(picture, New Rectangle(0, 0, Form.Width, Form.Height))
                document.PrinterSettings = PrinterSettings
                document.PrintController = New StandardPrintController()
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(picture, e.MarginBounds.Location)
                document.Print()
            End Using
        End Sub
    End Class

End Namespace
