' Stand-in for ComponentOne C1Win7Pack, which can't be had here: its task dialog component.
' Only the members the program uses are here.
Namespace C1.Win.C1Win7Pack

    Public Class C1TaskDialog
        Inherits System.ComponentModel.Component
    End Class

End Namespace
