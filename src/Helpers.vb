''' <summary>
''' Number and money helpers of the calculators.
''' </summary>
Friend Module Helpers

    ''' <summary>
    ''' The number in text rounded to the given number of decimal places, as text.
    ''' </summary>
    Friend Function RoundValue(text As String, digits As Integer) As String
        Return CStr(Math.Round(Val(text), digits))
    End Function

    ''' <summary>
    ''' The amount as money in the user's currency format.
    ''' </summary>
    Friend Function DollarAmount(amount As Double) As String
        Return amount.ToString("C")
    End Function

    ''' <summary>
    ''' Reads an amount of money typed as text, with or without its currency sign, into amount.
    ''' </summary>
    Friend Sub DollarAmountFix(text As String, ByRef amount As Double)
        amount = Double.Parse(text, Globalization.NumberStyles.Currency)
    End Sub

    ''' <summary>
    ''' Puts the administrator shield on a button whose action needs raised rights.
    ''' </summary>
    Friend Sub AddShieldIcon(button As ButtonBase)
        button.Image = New Bitmap(SystemIcons.Shield.ToBitmap(), 16, 16)
        button.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' Writes a line about what the program did to its log, beside the error log.
    ''' </summary>
    Friend Sub LogInfo(text As String)
        IO.File.AppendAllText(IO.Path.Combine(Application.LocalUserAppDataPath, "info.log"),
                              String.Format("{0:u} {1}{2}", Date.Now, text, Environment.NewLine))
    End Sub

    ''' <summary>
    ''' True when a network connection is available.
    ''' </summary>
    Friend Function IsInternetAvailable() As Boolean
        Return My.Computer.Network.IsAvailable
    End Function

    ''' <summary>
    ''' A number of bytes in megabytes, to two decimal places.
    ''' </summary>
    Friend Function BytesToMegabytes(bytes As Double) As Double
        Return Math.Round(bytes / 1048576, 2)
    End Function

    ''' <summary>
    ''' Hides the program's splash screen if one is showing, so that it does not cover a message.
    ''' The program sets no splash screen (My.Application.SplashScreen is Nothing): then this does
    ''' nothing.
    ''' </summary>
    Friend Sub HideSplash()
        Dim splash As Form = My.Application.SplashScreen
        If splash IsNot Nothing AndAlso splash.IsHandleCreated Then splash.Invoke(New MethodInvoker(AddressOf splash.Hide))
    End Sub

End Module
