Imports System.Net

''' <summary>
''' A WebClient whose requests give up after Timeout milliseconds (the update window's downloads).
''' </summary>
Public Class TimeoutWebClient
    Inherits WebClient

    ''' <summary>How long a request may take, in milliseconds.</summary>
    Public Property Timeout As Integer = 100000

    Protected Overrides Function GetWebRequest(address As Uri) As WebRequest
        Dim request As WebRequest = MyBase.GetWebRequest(address)
        request.Timeout = Timeout
        Return request
    End Function

End Class
