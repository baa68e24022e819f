' Stand-in for PrintableListView, which can't be had here: a ListView that prints its rows under a
' title, fitted to the page's width or not. A printer is a device, so Print does nothing here. Only
' the members the program uses are here.
Namespace PrintableListView

    Public Class PrintableListView
        Inherits ListView

        Public Property Title As String = ""
        Public Property FitToPage As Boolean

        ''' <summary>Printing is the printer's job: nothing is printed.</summary>
        Public Sub Print()
        End Sub
    End Class

End Namespace
