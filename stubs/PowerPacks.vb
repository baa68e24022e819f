' Stand-in for the Visual Basic PowerPacks printing component (Microsoft.VisualBasic.PowerPacks
' .Printing.PrintForm), which can't be had here. PrintForm prints an image of a form as it is seen;
' a printer is a device, so Print does nothing here. Only the members the program uses are here.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        ''' <summary>Printing is the printer's job: nothing is printed.</summary>
        Public Sub Print()
        End Sub
    End Class

End Namespace
