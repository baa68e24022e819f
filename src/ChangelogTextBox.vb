''' <summary>
''' The read-only box of the update window that shows the changes of the new version, loaded from
''' an RTF file with LoadFile.
''' </summary>
Public Class ChangelogTextBox
    Inherits RichTextBox
End Class
