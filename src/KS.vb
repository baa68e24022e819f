''' <summary>
''' The small window the exception window T shows while it sends the error report: T shows it
''' before the sending starts and closes it when the sending has ended.
''' </summary>
Public NotInheritable Class KS
End Class
