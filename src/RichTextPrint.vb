' Prints or previews the contents of a RichTextBox page by page, letting the rich edit control lay
' out and draw each page onto the device context of the printer or preview. The public entry
' points store the box, header and footer in module fields, build a PrintDocument and wire three
' handlers to it, then print or show a preview. During a job, BeginPrint resets the character
' position. Each PrintPage draws the header and footer and asks the control to render from that
' position, storing where it stopped. EndPrint then sends a closing message to the control.
' Because all of this state lives in the module, starting a second job before the first finishes
' would overwrite the fields that the first job's handlers read.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Public Module RichTextPrint
    Private rtbToPrint As RichTextBox

    Private footerText As String

    Private headerText As String

    ''' <summary>
    ''' Character index where the next page starts; BeginPrint sets it, and each PrintPage replaces
    ''' it with the position the control reports it stopped at.
    ''' </summary>
    Private checkPrint As Integer

    Private Const WM_USER As Integer = 1024

    Private Const EM_FORMATRANGE As Integer = 1081

    Private Structure CharRange
        Public cpMin As Integer

        Public cpMax As Integer
    End Structure

    Private Structure Rect
        Public Left As Integer

        Public Top As Integer

        Public Right As Integer

        Public Bottom As Integer
    End Structure

    ''' <summary>
    ''' Field order and the Integer and IntPtr sizes matter, because FormatPageRange copies this
    ''' structure field by field into unmanaged memory, and the control reads it as a raw block.
    ''' </summary>
    Private Structure FormatRange
        Public hdc As IntPtr

        Public hdcTarget As IntPtr

        Public rc As Rect

        Public rcPage As Rect

        Public chrg As CharRange
    End Structure

    <DllImport("user32.dll")>
    Private Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As IntPtr) As Integer
    End Function

    Public Sub RTFPrint(ByVal rtb As RichTextBox)
        Try
            ' Convenience overload with no header or footer; whether the print dialog is shown is
            ' read from ConstantTable.
            RTFPrint(rtb, CBool(ConstantTable.GetInt32(61680)), "", "")
        Catch ex As Exception
            Utilities.LogError(StringTable.GetString(142033), ex)
            MsgBox(StringTable.GetString(142140) & ex.Message, CType(ConstantTable.GetInt32(61684), MsgBoxStyle), Application.ProductName)
        End Try
    End Sub

    Public Sub RTFPrint(ByVal rtb As RichTextBox, ByVal showDialog As Boolean, ByVal header As String, ByVal footer As String)
        Try
            ' These are stored before the document is built because the event handlers read the
            ' module fields, not these parameters.
            rtbToPrint = rtb
            headerText = header
            footerText = footer

            Dim document As New PrintDocument()
            AddHandler document.BeginPrint, New PrintEventHandler(AddressOf Document_BeginPrint)

            AddHandler document.PrintPage, New PrintPageEventHandler(AddressOf Document_PrintPage)

            AddHandler document.EndPrint, New PrintEventHandler(AddressOf Document_EndPrint)
            If showDialog Then
                Dim dialog As New PrintDialog()
                ' Prints only when the dialog result matches the configured value, and the chosen
                ' printer settings then replace the document's defaults; otherwise no handler
                ' runs.
                If CInt(dialog.ShowDialog()) = ConstantTable.GetInt32(61688) Then
                    document.PrinterSettings = dialog.PrinterSettings
                    document.Print()
                End If
            Else
                document.Print()
            End If
        Catch ex As Exception
            Utilities.LogError(StringTable.GetString(142239), ex)
            MsgBox(StringTable.GetString(142140) & ex.Message, CType(ConstantTable.GetInt32(61692), MsgBoxStyle), Application.ProductName)
        End Try
    End Sub

    Public Sub RTFPreview(ByVal rtb As RichTextBox)
        Try
            RTFPreview(rtb, "", "")
        Catch ex As Exception
            Utilities.LogError(StringTable.GetString(142354), ex)
            MsgBox(StringTable.GetString(142140) & ex.Message, CType(ConstantTable.GetInt32(61696), MsgBoxStyle), Application.ProductName)
        End Try
    End Sub

    Public Sub RTFPreview(ByVal rtb As RichTextBox, ByVal header As String, ByVal footer As String)
        Try
            rtbToPrint = rtb
            headerText = header
            footerText = footer
            Dim document As New PrintDocument()
            AddHandler document.BeginPrint, New PrintEventHandler(AddressOf Document_BeginPrint)

            AddHandler document.PrintPage, New PrintPageEventHandler(AddressOf Document_PrintPage)

            AddHandler document.EndPrint, New PrintEventHandler(AddressOf Document_EndPrint)
            Dim dialog As New PrintPreviewDialog()

            dialog.Document = document
            ' The preview dialog drives the same BeginPrint, PrintPage and EndPrint handlers to
            ' build its pages, so preview and print share one layout path; the result is not used.
            Dim result As DialogResult = dialog.ShowDialog()
        Catch ex As Exception
            Utilities.LogError(StringTable.GetString(142475), ex)
            MsgBox(StringTable.GetString(142140) & ex.Message, CType(ConstantTable.GetInt32(61700), MsgBoxStyle), Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a format request for characters charFrom to charTo and sends it to the box through
    ''' SendMessage. The margin rectangle is the printing area and the whole page is the page size,
    ''' both converted from the hundredths of an inch that PrintPageEventArgs uses. The control's
    ''' reply is returned unchanged, and Document_PrintPage treats it as the index of the first
    ''' character that did not fit.
    ''' </summary>
    Private Function FormatPageRange(ByVal measureOnly As Boolean, ByVal e As PrintPageEventArgs, ByVal charFrom As Integer, ByVal charTo As Integer) As Integer
        Dim charRange As CharRange
        charRange.cpMin = charFrom
        charRange.cpMax = charTo
        Dim rectToPrint As Rect
        Dim rectPage As Rect
        Dim bounds As Rectangle = e.MarginBounds
        rectToPrint.Top = HundredthInchToTwips(bounds.Top)
        bounds = e.MarginBounds
        rectToPrint.Bottom = HundredthInchToTwips(bounds.Bottom)
        bounds = e.MarginBounds
        rectToPrint.Left = HundredthInchToTwips(bounds.Left)
        bounds = e.MarginBounds
        rectToPrint.Right = HundredthInchToTwips(bounds.Right)
        bounds = e.PageBounds
        rectPage.Top = HundredthInchToTwips(bounds.Top)
        bounds = e.PageBounds
        rectPage.Bottom = HundredthInchToTwips(bounds.Bottom)
        bounds = e.PageBounds
        rectPage.Left = HundredthInchToTwips(bounds.Left)
        bounds = e.PageBounds
        rectPage.Right = HundredthInchToTwips(bounds.Right)
        ' The same device context is both the render and the measure target, so the layout matches
        ' the printer or preview surface; the Graphics object must not be drawn on again until
        ' ReleaseHdc below.
        Dim hdc As IntPtr = e.Graphics.GetHdc()
        Dim range As FormatRange
        range.chrg = charRange
        range.hdc = hdc
        range.hdcTarget = hdc
        range.rc = rectToPrint
        range.rcPage = rectPage
        Dim wParam As Integer
        ' measureOnly only chooses between two configured wParam values.
        If measureOnly Then
            wParam = ConstantTable.GetInt32(61704)
        Else
            wParam = ConstantTable.GetInt32(61708)
        End If

        ' The structure is copied to unmanaged memory because SendMessage takes it as a raw
        ' pointer; the block is freed right after the synchronous call returns.
        Dim lParam As IntPtr = Marshal.AllocCoTaskMem(Marshal.SizeOf(range))
        Marshal.StructureToPtr(range, lParam, CBool(ConstantTable.GetInt32(61712)))
        Dim result As Integer = SendMessage(rtbToPrint.Handle, ConstantTable.GetInt32(61716), wParam, lParam)
        Marshal.FreeCoTaskMem(lParam)
        e.Graphics.ReleaseHdc(hdc)
        Return result
    End Function

    ''' <summary>
    ''' Scales by a configured factor; CInt then rounds to the nearest integer, with halves going to
    ''' the even neighbour.
    ''' </summary>
    Private Function HundredthInchToTwips(ByVal n As Integer) As Integer
        Return CInt(n * ConstantTable.GetDouble(61720))
    End Function

    ''' <summary>
    ''' Runs once per job, from EndPrint after the last page; its message, wParam and lParam all
    ''' come from ConstantTable.
    ''' </summary>
    Private Sub FormatRangeDone()
        Dim lParam As New IntPtr(ConstantTable.GetInt32(61728))
        Dim result As Integer = SendMessage(rtbToPrint.Handle, ConstantTable.GetInt32(61732), ConstantTable.GetInt32(61736), lParam)
    End Sub

    Private Sub Document_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        checkPrint = ConstantTable.GetInt32(61740)
    End Sub

    Private Sub Document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' Header and footer are drawn with GDI+ before FormatPageRange takes the HDC. The footer's
        ' y is a configured offset above the page's bottom edge, so it follows the paper size.
        e.Graphics.DrawString(headerText, New Font(StringTable.GetString(21271), ConstantTable.GetSingle(61744)), Brushes.Black, ConstantTable.GetSingle(61748), ConstantTable.GetSingle(61752))

        e.Graphics.DrawString(footerText, New Font(StringTable.GetString(21271), ConstantTable.GetSingle(61756)), Brushes.Black, ConstantTable.GetSingle(61760), e.PageBounds.Bottom - ConstantTable.GetInt32(61764))

        ' Example: with 5000 characters, a first page that returns 1800 gives 1800 < 5000, so the
        ' first branch runs and the next page starts at 1800; a page that returns 5000 takes the
        ' second branch.
        checkPrint = FormatPageRange(CBool(ConstantTable.GetInt32(61768)), e, checkPrint, rtbToPrint.TextLength)
        If checkPrint < rtbToPrint.TextLength Then
            e.HasMorePages = CBool(ConstantTable.GetInt32(61772))
        Else
            e.HasMorePages = CBool(ConstantTable.GetInt32(61776))
        End If
    End Sub

    Private Sub Document_EndPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        FormatRangeDone()
    End Sub
End Module
