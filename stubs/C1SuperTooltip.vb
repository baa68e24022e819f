' Stand-in for ComponentOne C1SuperTooltip, which can't be had here: its tooltip and error
' provider components, and its label, a plain label here.
' Only the members the program uses are here.
Namespace C1.Win.C1SuperTooltip

    Public Class C1SuperTooltip
        Inherits System.ComponentModel.Component
    End Class

    Public Class C1SuperErrorProvider
        Inherits System.ComponentModel.Component
    End Class

    Public Class C1SuperLabel
        Inherits Label
    End Class

End Namespace
