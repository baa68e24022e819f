''' <summary>
''' Edits in a larger view the rich text of the Notes box on the AM form. On load it copies that RTF
''' in, and both the OK button and closing the form copy BigNotes' RTF back, so edits carry over
''' however the window is closed. Toolbar handlers toggle bold, italic, strikeout and underline, set
''' font and colour, insert images through the clipboard, stamp text at the caret, print and save.
''' Each formatting handler acts on the selection when text is selected, and otherwise on the whole
''' control's font or fore colour. PasteButt is set only while the colour popup is open, so colour
''' changes reach the text only when the user picks them.
''' </summary>
Public Class PQ
    Public Shared NotesPlaceHolder As String
    ''' <summary>
    ''' PasteButt is True between the colour editor's Popup and Closed events.
    ''' ColorEdit1_ColorChanged applies colours only while it is set, so the update made in
    ''' BigNotes_SelectionChanged does not recolour text.
    ''' </summary>
    Public PasteButt As Object

    Private Sub PQ_FormClosing(ByVal _Sender As Object, ByVal E As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Resetting Modified first makes the read below report only whether this assignment
        ' changed the Notes box.
        My.Forms.AM.Notes.Modified = False
        ' This runs on every close, whether through Button1, Escape or the window's close box, so
        ' the AM Notes box always receives the edited RTF.
        My.Forms.AM.Notes.Rtf = BigNotes.Rtf
        Dim bb As Boolean = My.Forms.AM.Notes.Modified
    End Sub

    Private Sub PQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'transfer tmp 
        BigNotes.Rtf = My.Forms.AM.Notes.Rtf
        ' This puts the caret after the last character with an empty selection; for example, 120
        ' characters of text gives a caret at offset 120.
        BigNotes.Select(Len(My.Forms.AM.Notes.Text), 0)
        ' Pressing Escape clicks Button3.
        Me.CancelButton = Button3
        OV.UA(My.Forms.AM)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The RTF is copied now, and Close then raises FormClosing, which copies the same RTF once
        ' more.
        My.Forms.AM.Notes.Rtf = BigNotes.Rtf
        Me.Close()
    End Sub

    Private Sub txtBold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBold.Click
        ' With text selected only the selection is restyled; otherwise the control's Font is
        ' replaced.
        If BigNotes.SelectionLength > 0 Then
            With BigNotes
                ' SelectionFont is Nothing when the selection spans more than one font, so mixed
                ' selections are left unchanged.
                If .SelectionFont Is Nothing Then Exit Sub
                If .SelectionFont.Bold Then
                    ' Xor clears Bold because it is known to be set, and the other style bits are
                    ' kept: Bold|Italic (1|2=3) Xor Bold (1) gives Italic (2).
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Xor FontStyle.Bold)
                Else
                    ' Or adds Bold while keeping italic, underline and strikeout.
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Or FontStyle.Bold)
                End If
            End With
        Else
            With BigNotes
                If .Font.Bold Then
                    .Font = New Font(.Font, .Font.Style Xor FontStyle.Bold)
                Else
                    .Font = New Font(.Font, .Font.Style Or FontStyle.Bold)
                End If
            End With
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        If BigNotes.SelectionLength > 0 Then
            With BigNotes
                ' This is the same mixed-font guard as in the bold handler.
                If .SelectionFont Is Nothing Then Exit Sub
                If .SelectionFont.Italic Then
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Xor FontStyle.Italic)
                Else
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Or FontStyle.Italic)
                End If
            End With
        Else
            With BigNotes
                If .Font.Italic Then
                    .Font = New Font(.Font, .Font.Style Xor FontStyle.Italic)
                Else
                    .Font = New Font(.Font, .Font.Style Or FontStyle.Italic)
                End If
            End With
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.Click
        If BigNotes.SelectionLength > 0 Then
            With BigNotes
                If .SelectionFont Is Nothing Then Exit Sub
                If .SelectionFont.Strikeout Then
                    ' Xor removes only the strikeout bit: Strikeout|Bold (8|1=9) Xor 8 leaves Bold
                    ' (1).
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Xor FontStyle.Strikeout)
                Else
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Or FontStyle.Strikeout)
                End If
            End With
        Else
            With BigNotes
                If .Font.Strikeout Then
                    .Font = New Font(.Font, .Font.Style Xor FontStyle.Strikeout)
                Else
                    .Font = New Font(.Font, .Font.Style Or FontStyle.Strikeout)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' This toggles Underline (value 4) with the same selection-or-whole-control rule as the other
    ''' style buttons.
    ''' </summary>
    Private Sub Button14_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)
        If BigNotes.SelectionLength > 0 Then
            With BigNotes
                If .SelectionFont.Underline Then
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Xor FontStyle.Underline)
                Else
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Or FontStyle.Underline)
                End If
            End With
        Else
            With BigNotes
                If .Font.Underline Then
                    .Font = New Font(.Font, .Font.Style Xor FontStyle.Underline)
                Else
                    .Font = New Font(.Font, .Font.Style Or FontStyle.Underline)
                End If
            End With
        End If

    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Each click flips ReadOnly, locking or unlocking typing in the notes.
        If BigNotes.ReadOnly = True Then
            BigNotes.ReadOnly = False
        Else
            BigNotes.ReadOnly = True
        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Printing goes ahead only when the dialog returns OK, and RTFPrint is handed the control
        ' itself, so it receives the current formatted content.
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        If result <> DialogResult.OK Then
            Exit Sub
        End If
        RichTextPrint.RTFPrint(BigNotes, True, Nothing, Nothing)
    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' The menu is shown first and then moved, so its top-left corner ends at the screen mouse
        ' position read in this handler.
        ContextMenuStrip1.Show()
        ContextMenuStrip1.Left = MousePosition.X
        ContextMenuStrip1.Top = MousePosition.Y
    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        Dim NormalFont As Font = New Font("Microsoft Sans Serif", 8.25!)
        ' FontDialog1 is seeded with the font of the selection, or of the whole control when
        ' nothing is selected, so the dialog opens on what is about to change.
        If BigNotes.SelectionLength > 0 Then
            If BigNotes.SelectionFont Is NormalFont Then
                FontDialog1.Font = New Font("Microsoft Sans Serif", 8.25!)
            Else
                FontDialog1.Font = BigNotes.SelectionFont
            End If
        Else
            If BigNotes.Font Is NormalFont Then
                FontDialog1.Font = New Font("Microsoft Sans Serif", 8.25!)
            Else
                FontDialog1.Font = BigNotes.Font
            End If

        End If

        ' Cancelling leaves the text untouched. On OK, the same selection-or-whole split applies
        ' both the font and the colour from the dialog.
        If FontDialog1.ShowDialog <> DialogResult.OK Then Exit Sub
        If BigNotes.SelectionLength > 0 Then
            Me.BigNotes.SelectionFont = FontDialog1.Font
            Me.BigNotes.SelectionColor = FontDialog1.Color
        Else
            Me.BigNotes.Font = FontDialog1.Font
            Me.BigNotes.ForeColor = FontDialog1.Color
        End If
    End Sub

    Private Sub ResetToDefaultsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetToDefaultsToolStripMenuItem.Click
        ' Only the control's Font is reset, to regular 8.25-point Microsoft Sans Serif, and
        ' colours set earlier stay.
        Me.BigNotes.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular)
    End Sub

    Private Sub BigNotes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BigNotes.TextChanged
        ' Any text change sets FNA on the AM form, including the RTF copy made in PQ_Load.
        My.Forms.AM.FNA = True
    End Sub

    Private Sub BigNotes_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles BigNotes.LinkClicked

        ' LinkText is passed to Process.Start, so the shell opens it with whatever handler is
        ' registered; a web address, for example, opens in the default browser.
        Dim goto_link As Process = Process.Start(e.LinkText)
    End Sub

    Private Sub BigNotes_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BigNotes.SelectionChanged
        ' This keeps the colour editor showing the colour at the caret. Because PasteButt is False
        ' outside the popup, the assignment does not feed back into the text.
        ColorEdit1.Color = BigNotes.SelectionColor
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        SaveFileDialog1.Title = "Save Notes"
        ' When AM's TLA is set, only RTF is offered, and the save below always writes rich text.
        If My.Forms.AM.TLA Then
            SaveFileDialog1.Filter = "Rich Text Files (*.rtf)|*.rtf"
        Else
            SaveFileDialog1.Filter = "Rich Text Files (*.rtf)|*.rtf|Text Files (*.txt)|*.txt"
        End If
        ' The dialog starts in a named folder under My Documents when that folder exists, and in
        ' the application's folder otherwise.
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Juice Grinder") Then
            SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Juice Grinder"
        Else
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
        End If
        Dim result As DialogResult = SaveFileDialog1.ShowDialog()
        If result <> DialogResult.Cancel AndAlso result = DialogResult.OK Then
            If My.Forms.AM.TLA Then
                BigNotes.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
            ElseIf SaveFileDialog1.FilterIndex = 1 Then
                BigNotes.SaveFile(SaveFileDialog1.FileName)
            Else
                BigNotes.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            End If
        End If
    End Sub

    Private Sub ColorEdit1_ColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorEdit1.ColorChanged
        ' Only picks made in the open popup recolour text: selected text gets SelectionColor, and
        ' otherwise the whole control's ForeColor changes.
        If PasteButt = True Then
            If BigNotes.SelectionLength > 0 Then
                BigNotes.SelectionColor = ColorEdit1.Color
            Else
                BigNotes.ForeColor = ColorEdit1.Color
            End If
        End If
    End Sub

    Private Sub ColorEdit1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorEdit1.Popup
        PasteButt = True
    End Sub

    Private Sub ColorEdit1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorEdit1.Closed
        PasteButt = False
    End Sub

    Private Sub ColorEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorEdit1.EditValueChanged
        ' The tooltip shows Color.ToString, for example "Color [Red]" for a named colour.
        ColorEdit1.ToolTip = ColorEdit1.Color.ToString()
    End Sub

    Private Sub NotesInsImg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotesInsImg.Click
        OpenNotesImg.Filter = "Image Files (*.bmp;*.jpg;*.jpeg;*.gif;*.png)|*.bmp;*.jpg;*.jpeg;*.gif;*.png"
        OpenNotesImg.Multiselect = False

        ' The whole clipboard is saved first because the image is inserted through the clipboard,
        ' and it is put back at the end after success or failure.
        Dim cvp As IDataObject = Clipboard.GetDataObject
        Try
            If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Juice Grinder") Then

                OpenNotesImg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Juice Grinder"
            Else
                OpenNotesImg.InitialDirectory = My.Application.Info.DirectoryPath
            End If
            If OpenNotesImg.ShowDialog() = DialogResult.OK Then
                ' Multiselect is off, so this loop runs at most once.
                For Each ImgFile As String In OpenNotesImg.FileNames
                    ' Using disposes the image after pasting, which releases the lock on the file
                    ' that Image.FromFile holds. Paste inserts at the caret.
                    Using Img As Image = Image.FromFile(ImgFile)
                        Clipboard.SetImage(Img)
                        BigNotes.Paste()
                    End Using
                Next
            End If
        Catch ex As Exception
            ' Errors from loading or pasting are logged and shown, and control still reaches the
            ' clipboard restore below.
            Utilities.LogError("An error occurred while inserting an image into the notes.", ex)
            Dim response As MsgBoxResult = MsgBox("Unable to insert the image: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        Clipboard.SetDataObject(cvp)
    End Sub

    Private Sub InsertDateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertDateToolStripMenuItem.Click
        ' The caret is remembered and the selection is collapsed there, so selected text is kept
        ' rather than replaced. The caret then moves past the insert; for example, caret 10 and an
        ' 8-character date leave it at 18.
        Dim i As Integer = BigNotes.SelectionStart
        Dim F As String = DateTime.Now.ToShortDateString
        BigNotes.Select(i, 0)
        BigNotes.SelectedText = F
        BigNotes.SelectionStart = i + Len(F)
    End Sub

    Private Sub InsertTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertTimeToolStripMenuItem.Click
        Dim i As Integer = BigNotes.SelectionStart
        Dim F As String = DateTime.Now.ToShortTimeString
        BigNotes.Select(i, 0)
        BigNotes.SelectedText = F
        BigNotes.SelectionStart = i + Len(F)
    End Sub

    Private Sub InsertDateTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertDateTimeToolStripMenuItem.Click
        Dim i As Integer = BigNotes.SelectionStart
        ' CStr of a Date gives the current culture's general date and time form.
        Dim F As String = CStr(DateTime.Now)
        BigNotes.Select(i, 0)
        BigNotes.SelectedText = F
        BigNotes.SelectionStart = i + Len(F)
    End Sub

    Private Sub InsertRecipeNameToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertRecipeNameToolStripMenuItem.Click
        Dim i As Integer = BigNotes.SelectionStart
        ' This inserts the current text of AM's txtRecName box, using the same caret steps as the
        ' date insert.
        Dim F As String = My.Forms.AM.txtRecName.Text
        BigNotes.Select(i, 0)
        BigNotes.SelectedText = F
        BigNotes.SelectionStart = i + Len(F)

    End Sub

    Private Sub btnNotesExtraFeatures_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNotesExtraFeatures.Click
        ' ContextMenuStripText opens at the screen mouse position, both on a click and, below, on
        ' hovering over the button.
        Me.ContextMenuStripText.Show(MousePosition)

    End Sub

    Private Sub btnNotesExtraFeatures_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNotesExtraFeatures.MouseEnter
        Me.ContextMenuStripText.Show(MousePosition)
    End Sub
End Class
