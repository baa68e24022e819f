Imports System.Reflection
Imports System.Runtime.CompilerServices

' The small classes through which the obfuscated code makes one framework call each. Each
' holds the one Shared member its callers use, whose body is the call it stands for.

''' <summary>Control.SetStyle, which is protected, on a window.</summary>
Friend NotInheritable Class JNZ
    Friend Shared Sub A(ByVal target As Control, ByVal style As Integer, ByVal value As Boolean)
        GetType(Control).GetMethod("SetStyle", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {CType(style, ControlStyles), value})
    End Sub
End Class

''' <summary>Control.UpdateStyles, which is protected, on a window.</summary>
Friend NotInheritable Class FXZ
    Friend Shared Sub A(ByVal target As Control)
        GetType(Control).GetMethod("UpdateStyles", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, Nothing)
    End Sub
End Class

''' <summary>The running process.</summary>
Friend NotInheritable Class SO
    Friend Shared Function A() As Process
        Return Process.GetCurrentProcess()
    End Function
End Class

''' <summary>Sets the priority class of a process.</summary>
Friend NotInheritable Class MO
    Friend Shared Sub A(ByVal target As Process, ByVal priority As Integer)
        target.PriorityClass = CType(priority, ProcessPriorityClass)
    End Sub
End Class

''' <summary>New Font(family, size, style).</summary>
Friend NotInheritable Class IDS
    Friend Shared Function A(ByVal family As String, ByVal size As Single, ByVal style As Integer) As Font
        Return New Font(family, size, CType(style, FontStyle))
    End Function
End Class

''' <summary>Environment.GetFolderPath of a special folder.</summary>
Friend NotInheritable Class XXM
    Friend Shared Function A(ByVal folder As Integer) As String
        Return Environment.GetFolderPath(CType(folder, Environment.SpecialFolder))
    End Function
End Class

''' <summary>The window colour: the starting back colour of a box that can be marked.</summary>
Friend NotInheritable Class GGA
    Friend Shared Function A() As Color
        Return SystemColors.Window
    End Function
End Class

''' <summary>UnhandledExceptionEventArgs.IsTerminating.</summary>
Friend NotInheritable Class WON
    Friend Shared Function A(ByVal e As UnhandledExceptionEventArgs) As Boolean
        Return e.IsTerminating
    End Function
End Class

''' <summary>UnhandledExceptionEventArgs.ExceptionObject.</summary>
Friend NotInheritable Class AON
    Friend Shared Function A(ByVal e As UnhandledExceptionEventArgs) As Object
        Return e.ExceptionObject
    End Function
End Class

''' <summary>DateTime.Ticks.</summary>
Friend NotInheritable Class AUQ
    Friend Shared Function A(ByVal value As DateTime) As Long
        Return value.Ticks
    End Function
End Class

''' <summary>Adds a handler to Application.Idle.</summary>
Friend NotInheritable Class WUQ
    Friend Shared Sub A(ByVal handler As EventHandler)
        AddHandler Application.Idle, handler
    End Sub
End Class

''' <summary>Process.GetCurrentProcess.</summary>
Friend NotInheritable Class MOW
    Friend Shared Function A() As Process
        Return Process.GetCurrentProcess()
    End Function
End Class

''' <summary>Process.Handle.</summary>
Friend NotInheritable Class SUQ
    Friend Shared Function A(ByVal target As Process) As IntPtr
        Return target.Handle
    End Function
End Class

''' <summary>ProjectData.SetProjectError, which the compiler puts at the start of a Catch.</summary>
Friend NotInheritable Class HZ
    Friend Shared Sub A(ByVal ex As Exception)
        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex)
    End Sub
End Class

''' <summary>ProjectData.ClearProjectError, which the compiler puts at the end of a Catch.</summary>
Friend NotInheritable Class TZ
    Friend Shared Sub A()
        Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError()
    End Sub
End Class
