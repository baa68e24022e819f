Imports System.IO
Imports System.Runtime.CompilerServices

''' <summary>
''' Helpers that the windows share.
''' </summary>
Friend Module Utilities

    ''' <summary>
    ''' Opens a help file or page: url names the file or address, keyword the topic in it.
    ''' </summary>
    Friend Sub ShowHelp(url As String, parent As Control, keyword As String)
        Help.ShowHelp(parent, url, keyword)
    End Sub

    ''' <summary>
    ''' Gives a window a border that the user can drag, for the ResizableForms setting.
    ''' </summary>
    Friend Sub C_SetBorderType(form As Form)
        form.AutoSize = False
        form.FormBorderStyle = FormBorderStyle.Sizable
    End Sub

    ''' <summary>
    ''' Writes an error, with where it happened, to the program's error log.
    ''' </summary>
    Friend Sub LogError(source As String, ex As Exception)
        File.AppendAllText(Path.Combine(Application.LocalUserAppDataPath, "error.log"),
                           String.Format("{0:u} {1}: {2}{3}", Date.Now, source, ex, Environment.NewLine))
    End Sub

    ''' <summary>
    ''' Rounds away from zero to the given number of decimal places: 2.1 to 0 places is 3.
    ''' </summary>
    Friend Function RoundUp(value As Double, digits As Integer) As Double
        Dim factor As Double = Math.Pow(10, digits)
        Return Math.Sign(value) * Math.Ceiling(Math.Abs(value) * factor) / factor
    End Function

    ''' <summary>
    ''' The number with the given number of decimal places.
    ''' </summary>
    <Extension>
    Friend Function ToDecString(value As Decimal, places As Integer) As String
        Return Math.Round(value, places).ToString("F" & places)
    End Function

    ''' <summary>
    ''' True when the display that shows the control has more than 96 dots per inch.
    ''' </summary>
    Friend Function IsHighDpi(control As Control) As Boolean
        Using g As Graphics = control.CreateGraphics()
            Return g.DpiX > 96
        End Using
    End Function

    ''' <summary>
    ''' Scales a window and its controls from the 96 dots per inch it was laid out at to the
    ''' display's.
    ''' </summary>
    Friend Sub ApplyDpiScaling(form As Form)
        Using g As Graphics = form.CreateGraphics()
            If g.DpiX <> 96 OrElse g.DpiY <> 96 Then form.Scale(New SizeF(g.DpiX / 96, g.DpiY / 96))
        End Using
    End Sub

    ''' <summary>
    ''' Gives a window the system's colours.
    ''' </summary>
    Friend Sub ApplyTheme(form As Form)
        form.BackColor = SystemColors.Control
        form.ForeColor = SystemColors.ControlText
    End Sub

End Module
