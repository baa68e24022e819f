' The small classes through which the main window's recipe pieces (AM.11, AM.12, AM.19) make one
' framework call each: the notes box and its toolbar, the help tooltips, the calculation and its
' result labels, the flavour rows, the stock table. Each holds the one Shared member its callers
' use, whose body is the call it stands for.

#Region "Main window: notes box and its toolbar"

''' <summary>The notes box of the main window.</summary>
Friend NotInheritable Class MUZ
    Friend Shared Function A(ByVal window As AM) As RichTextBox
        Return window.Notes
    End Function
End Class

''' <summary>The big notes box of the notes window (late bound: that window is not in every build).</summary>
Friend NotInheritable Class CBZ
    Friend Shared Function A(ByVal window As Object) As RichTextBox
        Return window.BigNotes
    End Function
End Class

''' <summary>Control.Visible set.</summary>
Friend NotInheritable Class FO
    Friend Shared Sub A(ByVal target As Control, ByVal value As Boolean)
        target.Visible = value
    End Sub
End Class

''' <summary>RichTextBox.Text get.</summary>
Friend NotInheritable Class OUZ
    Friend Shared Function A(ByVal box As RichTextBox) As String
        Return box.Text
    End Function
End Class

''' <summary>Len of a string.</summary>
Friend NotInheritable Class GHW
    Friend Shared Function A(ByVal text As String) As Integer
        Return Len(text)
    End Function
End Class

''' <summary>RichTextBox.Select(start, length).</summary>
Friend NotInheritable Class VWM
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal start As Integer, ByVal length As Integer)
        box.Select(start, length)
    End Sub
End Class

''' <summary>Control.Focus.</summary>
Friend NotInheritable Class QUZ
    Friend Shared Function A(ByVal target As Control) As Boolean
        Return target.Focus()
    End Function
End Class

''' <summary>RichTextBox.ReadOnly get.</summary>
Friend NotInheritable Class RUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Boolean
        Return box.ReadOnly
    End Function
End Class

''' <summary>RichTextBox.ReadOnly set.</summary>
Friend NotInheritable Class BUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Boolean)
        box.ReadOnly = value
    End Sub
End Class

''' <summary>RichTextBox.SelectionLength get.</summary>
Friend NotInheritable Class YUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Integer
        Return box.SelectionLength
    End Function
End Class

''' <summary>RichTextBox.SelectionFont get.</summary>
Friend NotInheritable Class JUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Font
        Return box.SelectionFont
    End Function
End Class

''' <summary>RichTextBox.SelectionFont set.</summary>
Friend NotInheritable Class FUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Font)
        box.SelectionFont = value
    End Sub
End Class

''' <summary>RichTextBox.Font get.</summary>
Friend NotInheritable Class NUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Font
        Return box.Font
    End Function
End Class

''' <summary>RichTextBox.Font set.</summary>
Friend NotInheritable Class LUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Font)
        box.Font = value
    End Sub
End Class

''' <summary>Font.Bold.</summary>
Friend NotInheritable Class KUZ
    Friend Shared Function A(ByVal value As Font) As Boolean
        Return value.Bold
    End Function
End Class

''' <summary>Font.Italic.</summary>
Friend NotInheritable Class DUZ
    Friend Shared Function A(ByVal value As Font) As Boolean
        Return value.Italic
    End Function
End Class

''' <summary>Font.Underline.</summary>
Friend NotInheritable Class UUZ
    Friend Shared Function A(ByVal value As Font) As Boolean
        Return value.Underline
    End Function
End Class

''' <summary>Font.Style.</summary>
Friend NotInheritable Class SYV
    Friend Shared Function A(ByVal value As Font) As FontStyle
        Return value.Style
    End Function
End Class

''' <summary>New Font(prototype, style).</summary>
Friend NotInheritable Class GZQ
    Friend Shared Function A(ByVal prototype As Font, ByVal style As FontStyle) As Font
        Return New Font(prototype, style)
    End Function
End Class

''' <summary>Nothing, as a rich text box.</summary>
Friend NotInheritable Class IZJ
    Friend Shared ReadOnly C As RichTextBox = Nothing
End Class

''' <summary>The notes box's font menu (Font, Reset to defaults).</summary>
Friend NotInheritable Class KXZ
    Friend Shared Function A(ByVal window As AM) As ContextMenuStrip
        Return window.ContextMenuStrip6
    End Function
End Class

''' <summary>ContextMenuStrip.Show().</summary>
Friend NotInheritable Class TUZ
    Friend Shared Sub A(ByVal menu As ContextMenuStrip)
        menu.Show()
    End Sub
End Class

''' <summary>Control.MousePosition: the pointer on the screen.</summary>
Friend NotInheritable Class GUZ
    Friend Shared Function A() As Point
        Return Control.MousePosition
    End Function
End Class

''' <summary>Point.X.</summary>
Friend NotInheritable Class QZQ
    Friend Shared Function A(ByVal value As Point) As Integer
        Return value.X
    End Function
End Class

''' <summary>Point.Y.</summary>
Friend NotInheritable Class SZQ
    Friend Shared Function A(ByVal value As Point) As Integer
        Return value.Y
    End Function
End Class

''' <summary>ToolStripDropDown.Left set.</summary>
Friend NotInheritable Class ILW
    Friend Shared Sub S(ByVal menu As ToolStripDropDown, ByVal value As Integer)
        menu.Left = value
    End Sub
End Class

''' <summary>ToolStripDropDown.Top set.</summary>
Friend NotInheritable Class YLW
    Friend Shared Sub S(ByVal menu As ToolStripDropDown, ByVal value As Integer)
        menu.Top = value
    End Sub
End Class

#End Region

#Region "Main window: help tooltips and side windows"

''' <summary>The main window's help tooltip.</summary>
Friend NotInheritable Class UJV
    Friend Shared Function A(ByVal window As AM) As ToolTip
        Return window.ToolTip1
    End Function
End Class

''' <summary>ToolTip.ToolTipTitle set.</summary>
Friend NotInheritable Class QYZ
    Friend Shared Sub A(ByVal tip As ToolTip, ByVal title As String)
        tip.ToolTipTitle = title
    End Sub
End Class

''' <summary>ToolTip.SetToolTip.</summary>
Friend NotInheritable Class PFW
    Friend Shared Sub A(ByVal tip As ToolTip, ByVal target As Control, ByVal text As String)
        tip.SetToolTip(target, text)
    End Sub
End Class

''' <summary>The Calculate button.</summary>
Friend NotInheritable Class ZCO
    Friend Shared Function A(ByVal window As AM) As Button
        Return window.btnCalc
    End Function
End Class

''' <summary>The Reset button.</summary>
Friend NotInheritable Class OCO
    Friend Shared Function A(ByVal window As AM) As Button
        Return window.btnReset
    End Function
End Class

''' <summary>The notes box, as the target of its help tooltip.</summary>
Friend NotInheritable Class ZCL
    Friend Shared Function A(ByVal window As AM) As RichTextBox
        Return window.Notes
    End Function
End Class

''' <summary>Control.Created: the window has been created and not yet destroyed.</summary>
Friend NotInheritable Class LLA
    Friend Shared Function A(ByVal window As Form) As Boolean
        Return window.Created
    End Function
End Class

''' <summary>Control.Visible get.</summary>
Friend NotInheritable Class SLN
    Friend Shared Function A(ByVal window As Form) As Boolean
        Return window.Visible
    End Function
End Class

''' <summary>Form.Show().</summary>
Friend NotInheritable Class OLA
    Friend Shared Sub A(ByVal window As Form)
        window.Show()
    End Sub
End Class

''' <summary>Form.Activate.</summary>
Friend NotInheritable Class TDA
    Friend Shared Sub W(ByVal window As Form)
        window.Activate()
    End Sub
End Class

#End Region
