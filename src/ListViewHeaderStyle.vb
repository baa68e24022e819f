' Shows a sort arrow in a Windows Forms list view's column header by sending messages to the
' native header control. SetSortIcon fetches the header handle and then visits each column. For
' each one it reads the format flags, sets the up or down arrow on the chosen column, clears both
' arrows on the others, and writes the flags back. ColumnSortOrder is shared with the column
' sorter, and HDITEM mirrors the native header item so it can be passed by reference.
Imports System.ComponentModel

Public Module ListViewHeaderStyle

#Region "P/Invokes"

    <Runtime.InteropServices.DllImport("user32.dll", CharSet:=Runtime.InteropServices.CharSet.Auto, SetLastError:=True)>
    Public Function SendMessage(hWnd As IntPtr, Msg As UInt32,
                                wParam As IntPtr, lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' The ByRef overload lets the header control fill the structure in place on a get and read it
    ''' on a set.
    ''' </summary>
    <Runtime.InteropServices.DllImport("user32.dll", CharSet:=Runtime.InteropServices.CharSet.Auto, SetLastError:=True)>
    Public Function SendMessage(hWnd As IntPtr, Msg As UInt32,
                                wParam As IntPtr, ByRef lParam As HDITEM) As IntPtr
    End Function

#End Region

    Public Const LVM_FIRST As Integer = 4096
    Public Const LVM_GETHEADER As Integer = LVM_FIRST + 31
    Public Const HDM_FIRST As Integer = 4608
    Public Const HDM_GETITEMW As Integer = HDM_FIRST + 11
    Public Const HDM_SETITEMW As Integer = HDM_FIRST + 12

    Public Sub SetSortIcon(ByVal listViewControl As ListView, ByVal columnIndex As Integer, ByVal order As ColumnSortOrder)
        Try
            Dim columnHeader As IntPtr = SendMessage(listViewControl.Handle, LVM_GETHEADER, IntPtr.Zero, IntPtr.Zero)
            ' Visiting every column, not just the target, is what removes the arrow from the
            ' previously sorted column.
            For columnNumber As Integer = 0 To listViewControl.Columns.Count - 1
                Dim columnPtr As IntPtr = New IntPtr(columnNumber)
                Dim item As New HDITEM
                ' Only the format field is requested and written, so the header item's text, width
                ' and image stay untouched.
                item.mask = HDITEM.HDITEMMask.HDI_FORMAT

                ' A zero reply means the message failed; the exception picks up the last Win32
                ' error, and the catch below ends the loop at that column.
                If SendMessage(columnHeader, HDM_GETITEMW, columnPtr, item) = IntPtr.Zero Then
                    Throw New Win32Exception()
                End If

                If order <> ColumnSortOrder.None AndAlso columnNumber = columnIndex Then
                    Select Case order
                        Case ColumnSortOrder.Ascending
                            item.fmt = item.fmt And Not HDITEM.HDITEMFormat.HDF_SORTDOWN
                            item.fmt = item.fmt Or HDITEM.HDITEMFormat.HDF_SORTUP
                        Case ColumnSortOrder.Descending
                            item.fmt = item.fmt And Not HDITEM.HDITEMFormat.HDF_SORTUP
                            item.fmt = item.fmt Or HDITEM.HDITEMFormat.HDF_SORTDOWN
                    End Select
                Else
                    item.fmt = item.fmt And Not HDITEM.HDITEMFormat.HDF_SORTDOWN And Not HDITEM.HDITEMFormat.HDF_SORTUP
                End If

                If SendMessage(columnHeader, HDM_SETITEMW, columnPtr, item) = IntPtr.Zero Then
                    Throw New Win32Exception()
                End If
            Next
        Catch ex As Exception
            Utilities.LogError("ListViewHeaderStyle", ex)
        End Try
    End Sub

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    ''' <summary>
    ''' Field order and types must match the native header item layout, because the structure is
    ''' passed by reference to the control.
    ''' </summary>
    Public Structure HDITEM
        Public mask As HDITEMMask
        Public cxy As Integer
        <Runtime.InteropServices.MarshalAs(
            Runtime.InteropServices.UnmanagedType.LPTStr)> Public pszText As String
        Public hbm As IntPtr
        Public cchTextMax As Integer
        Public fmt As HDITEMFormat
        Public lParam As IntPtr
        Public iImage As Integer
        Public iOrder As Integer
        Public type As UInteger
        Public pvFilter As IntPtr
        Public state As UInteger

        <Flags>
        Public Enum HDITEMFormat
            HDF_SORTDOWN = 512
            HDF_SORTUP = 1024
        End Enum

        <Flags>
        Public Enum HDITEMMask
            HDI_FORMAT = 4
        End Enum
    End Structure

End Module
