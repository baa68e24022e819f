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

End Module
