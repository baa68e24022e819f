' Stand-in for Microsoft Visual Basic PowerPacks (Printing), which can't be had here: its PrintForm
' component, which prints a window as it is drawn on screen.
' Only the members the main window AM uses are here.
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
    End Class

End Namespace
