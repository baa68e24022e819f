Imports System.IO

Namespace Common

    ''' <summary>
    ''' The main window's files, as the side windows read them and hand files back to it.
    ''' </summary>
    Partial Friend NotInheritable Class Globals

        ''' <summary>The folder the program keeps its files in.</summary>
        Friend Shared MainFolder As New DirectoryInfo(Application.StartupPath)
        ''' <summary>The path of the file the main window has open, or is to open next.</summary>
        Friend Shared CurrentFile As String = ""
        ''' <summary>True while the main window is busy; a window that hands it a file clears it.</summary>
        Friend Shared Busy As Boolean
        ''' <summary>Meant to open CurrentFile; nothing sets it, as the main window has no command that opens a recipe by its path.</summary>
        Friend Shared OpenFile As Action

    End Class

End Namespace
