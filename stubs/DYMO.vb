' Stand-in for the DYMO Label Framework, which can't be had here: a label printer is a device, so
' this is a plain stand-in that lets the program's code run.
' Only the members the program uses are here.
Namespace DYMO.Label.Framework

    Public Interface IPrinter
        ReadOnly Property Name As String
    End Interface

End Namespace
