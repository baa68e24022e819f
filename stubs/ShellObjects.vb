' Stand-in for LogicNP ShellObjects, which can't be had here: its system-wide hot key component,
' which here only holds its key, modifiers and Enabled flag (no hot key reaches the system).
' Only the members the program uses are here.
Namespace LogicNP.ShellObjects

    <Flags>
    Public Enum KeyModifiers
        None = 0
        Alt = 1
        Control = 2
        Shift = 4
        Windows = 8
    End Enum

    Public Class SystemHotKey
        Inherits System.ComponentModel.Component

        Public Property HotKey As Keys
        Public Property Modifiers As KeyModifiers
        Public Property Enabled As Boolean
    End Class

End Namespace
