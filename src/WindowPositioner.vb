' Finds each window on the threads of the running process whose window class name equals a
' configured string, and moves and resizes it to a given rectangle. The shared method walks the
' process's threads, and for each thread the Win32 enumeration calls a lambda that reads the
' window's class name and, on a match, moves the window.
Imports System.Runtime.InteropServices

''' <summary>
''' Moves the windows of the current process that have a given window class to a given area.
''' </summary>
Friend NotInheritable Class WindowPositioner
#Region "Win32 Plumbing"

    Private Delegate Function EnumThreadWndProc(ByVal hWnd As IntPtr, ByVal lp As IntPtr) As Boolean

    <DllImport("user32.dll")>
    Private Shared Function EnumThreadWindows(ByVal threadId As Integer, ByVal callback As EnumThreadWndProc, ByVal lParam As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function GetClassName(ByVal hWnd As IntPtr, ByVal className As Text.StringBuilder, ByVal maxCount As Integer) As Integer
    End Function

    <DllImport("user32.dll")>
    Private Shared Function MoveWindow(ByVal hWnd As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal repaint As Boolean) As Boolean
    End Function

#End Region

    ''' <summary>
    ''' Only shared members are used, so no instances are created.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' moves the matching windows of all threads of this process
    ''' </summary>
    ''' <param name="bounds">target rectangle of the windows</param>
    Public Shared Sub MoveThreadWindows(ByVal bounds As Drawing.Rectangle)
        ' The lambda captures bounds, so every matching window gets the same rectangle; the
        ' Boolean it returns decides whether the enumeration continues.
        Dim callback As EnumThreadWndProc = Function(ByVal hWnd As IntPtr, ByVal lp As IntPtr) As Boolean
                                                Dim controlClassName As New Text.StringBuilder(ConstantTable.GetInt32(184684))
                                                ' GetClassName writes at most Capacity characters
                                                ' including the terminator, so a longer class name
                                                ' is cut short and cannot match.
                                                Dim length As Integer = GetClassName(hWnd, controlClassName, controlClassName.Capacity)
                                                If controlClassName.ToString() <> StringTable.GetString(317022) Then
                                                    Return CBool(ConstantTable.GetInt32(184692))
                                                End If
                                                ' MoveWindow takes a width and height, not a right
                                                ' and bottom edge: bounds (100, 50, 800, 600) puts
                                                ' the window's corner at 100,50 and sizes it 800 by
                                                ' 600.
                                                Dim moved As Boolean = MoveWindow(hWnd, bounds.Left, bounds.Top, bounds.Width, bounds.Height, CBool(ConstantTable.GetInt32(184696)))
                                                Return CBool(ConstantTable.GetInt32(184700))
                                            End Function
        ' EnumThreadWindows calls the callback for each top-level window of that thread before it
        ' returns, so the local delegate stays referenced for the whole call; the result of each
        ' call is ignored.
        For Each thread As ProcessThread In Process.GetCurrentProcess().Threads
            Dim enumerated As Boolean = EnumThreadWindows(thread.Id, callback, IntPtr.Zero)
        Next
    End Sub

End Class
