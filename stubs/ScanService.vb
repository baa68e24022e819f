' Stand-in for the scanner service the program asks about at start-up (a Windows service of the
' TWAIN scanner, a device), which can't be had here: there is no Windows service manager, so the
' service is reported as not running.
' Only the members the program uses are here.

Public Module ScanService
    ''' <summary>The name of the scanner service: the Windows Image Acquisition service.</summary>
    Public ReadOnly sScanService As String = "stisvc"
End Module

Public NotInheritable Class ServiceControl
    ''' <summary>The service's state, with the numbers of ServiceControllerStatus: 1 is stopped.</summary>
    Public Shared Function GetServiceStatus(serviceName As String) As Integer
        Return 1
    End Function
End Class
