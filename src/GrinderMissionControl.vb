' Event handlers for a main window that show per-field tooltips, open modal dialogs, insert text
' into a note box and run background jobs. Twenty hint handlers share one tooltip component and
' differ only in which label and box they use; the TipsEnabled flag decides whether a label's Tag
' is added to its text. Dialogs are reached through My.Forms default instances and disposed after
' they close, so the next access builds a new form. The three worker jobs run on background
' threads: LoadWorker loads data, LicenseWorker warns about licence expiry and refreshes lists,
' and AlertWorker flags builds due within a day. AlertWorker sends its follow-up click back to the
' UI thread through Invoke.
Imports LogicNP.CryptoLicensing

Partial Public NotInheritable Class GrinderMissionControl : Inherits Form

    ''' <summary>
    ''' Hint for the first field, raised by an event wired elsewhere; handlers 2 to 20 repeat this
    ''' logic for their own label and box.
    ''' </summary>
    Private Sub ShowFieldHint1(ByVal sender As Object, ByVal e As EventArgs)
        ' When tips are on, the hint can carry extra text stored in the label's Tag; when they are
        ' off, the hint shows only the label text.
        If Me.TipsEnabled Then
            ' Tag is an Object, so these comparisons are late-bound, and Or evaluates both sides;
            ' if either test finds the tag unset, the plain label text is used.
            If Not (Me.FieldLabel1.Tag = "" Or Me.FieldLabel1.Tag = Nothing) Then
                ' CStr turns the late-bound concatenation with the Object-typed Tag into a String
                ' for Show; the tip is anchored to FieldBox1, not to the label.
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel1.Text & "" & Me.FieldLabel1.Tag), Me.FieldBox1)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel1.Text, Me.FieldBox1)
            End If
        Else
            ' Turning tips off does not hide the hint: the tooltip still appears, with only the
            ' label text.
            Me.HintToolTip.Show("" & Me.FieldLabel1.Text, Me.FieldBox1)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, using FieldLabel2's text and Tag and anchoring the tip to FieldBox2.
    ''' </summary>
    Private Sub ShowFieldHint2(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel2.Tag = "" Or Me.FieldLabel2.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel2.Text & "" & Me.FieldLabel2.Tag), Me.FieldBox2)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel2.Text, Me.FieldBox2)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel2.Text, Me.FieldBox2)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel3 and FieldBox3.
    ''' </summary>
    Private Sub ShowFieldHint3(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel3.Tag = "" Or Me.FieldLabel3.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel3.Text & "" & Me.FieldLabel3.Tag), Me.FieldBox3)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel3.Text, Me.FieldBox3)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel3.Text, Me.FieldBox3)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel4 and FieldBox4.
    ''' </summary>
    Private Sub ShowFieldHint4(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel4.Tag = "" Or Me.FieldLabel4.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel4.Text & "" & Me.FieldLabel4.Tag), Me.FieldBox4)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel4.Text, Me.FieldBox4)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel4.Text, Me.FieldBox4)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel5 and FieldBox5.
    ''' </summary>
    Private Sub ShowFieldHint5(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel5.Tag = "" Or Me.FieldLabel5.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel5.Text & "" & Me.FieldLabel5.Tag), Me.FieldBox5)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel5.Text, Me.FieldBox5)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel5.Text, Me.FieldBox5)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel6 and FieldBox6.
    ''' </summary>
    Private Sub ShowFieldHint6(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel6.Tag = "" Or Me.FieldLabel6.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel6.Text & "" & Me.FieldLabel6.Tag), Me.FieldBox6)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel6.Text, Me.FieldBox6)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel6.Text, Me.FieldBox6)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel7 and FieldBox7.
    ''' </summary>
    Private Sub ShowFieldHint7(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel7.Tag = "" Or Me.FieldLabel7.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel7.Text & "" & Me.FieldLabel7.Tag), Me.FieldBox7)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel7.Text, Me.FieldBox7)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel7.Text, Me.FieldBox7)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel8 and FieldBox8.
    ''' </summary>
    Private Sub ShowFieldHint8(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel8.Tag = "" Or Me.FieldLabel8.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel8.Text & "" & Me.FieldLabel8.Tag), Me.FieldBox8)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel8.Text, Me.FieldBox8)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel8.Text, Me.FieldBox8)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel9 and FieldBox9.
    ''' </summary>
    Private Sub ShowFieldHint9(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel9.Tag = "" Or Me.FieldLabel9.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel9.Text & "" & Me.FieldLabel9.Tag), Me.FieldBox9)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel9.Text, Me.FieldBox9)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel9.Text, Me.FieldBox9)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel10 and FieldBox10.
    ''' </summary>
    Private Sub ShowFieldHint10(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel10.Tag = "" Or Me.FieldLabel10.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel10.Text & "" & Me.FieldLabel10.Tag), Me.FieldBox10)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel10.Text, Me.FieldBox10)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel10.Text, Me.FieldBox10)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel11 and FieldBox11.
    ''' </summary>
    Private Sub ShowFieldHint11(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel11.Tag = "" Or Me.FieldLabel11.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel11.Text & "" & Me.FieldLabel11.Tag), Me.FieldBox11)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel11.Text, Me.FieldBox11)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel11.Text, Me.FieldBox11)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel12 and FieldBox12.
    ''' </summary>
    Private Sub ShowFieldHint12(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel12.Tag = "" Or Me.FieldLabel12.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel12.Text & "" & Me.FieldLabel12.Tag), Me.FieldBox12)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel12.Text, Me.FieldBox12)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel12.Text, Me.FieldBox12)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel13 and FieldBox13.
    ''' </summary>
    Private Sub ShowFieldHint13(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel13.Tag = "" Or Me.FieldLabel13.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel13.Text & "" & Me.FieldLabel13.Tag), Me.FieldBox13)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel13.Text, Me.FieldBox13)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel13.Text, Me.FieldBox13)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel14 and FieldBox14.
    ''' </summary>
    Private Sub ShowFieldHint14(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel14.Tag = "" Or Me.FieldLabel14.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel14.Text & "" & Me.FieldLabel14.Tag), Me.FieldBox14)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel14.Text, Me.FieldBox14)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel14.Text, Me.FieldBox14)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel15 and FieldBox15.
    ''' </summary>
    Private Sub ShowFieldHint15(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel15.Tag = "" Or Me.FieldLabel15.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel15.Text & "" & Me.FieldLabel15.Tag), Me.FieldBox15)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel15.Text, Me.FieldBox15)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel15.Text, Me.FieldBox15)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel16 and FieldBox16.
    ''' </summary>
    Private Sub ShowFieldHint16(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel16.Tag = "" Or Me.FieldLabel16.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel16.Text & "" & Me.FieldLabel16.Tag), Me.FieldBox16)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel16.Text, Me.FieldBox16)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel16.Text, Me.FieldBox16)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel17 and FieldBox17.
    ''' </summary>
    Private Sub ShowFieldHint17(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel17.Tag = "" Or Me.FieldLabel17.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel17.Text & "" & Me.FieldLabel17.Tag), Me.FieldBox17)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel17.Text, Me.FieldBox17)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel17.Text, Me.FieldBox17)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel18 and FieldBox18.
    ''' </summary>
    Private Sub ShowFieldHint18(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel18.Tag = "" Or Me.FieldLabel18.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel18.Text & "" & Me.FieldLabel18.Tag), Me.FieldBox18)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel18.Text, Me.FieldBox18)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel18.Text, Me.FieldBox18)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel19 and FieldBox19.
    ''' </summary>
    Private Sub ShowFieldHint19(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel19.Tag = "" Or Me.FieldLabel19.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel19.Text & "" & Me.FieldLabel19.Tag), Me.FieldBox19)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel19.Text, Me.FieldBox19)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel19.Text, Me.FieldBox19)
        End If
    End Sub

    ''' <summary>
    ''' Same as ShowFieldHint1, for FieldLabel20 and FieldBox20.
    ''' </summary>
    Private Sub ShowFieldHint20(ByVal sender As Object, ByVal e As EventArgs)
        If Me.TipsEnabled Then
            If Not (Me.FieldLabel20.Tag = "" Or Me.FieldLabel20.Tag = Nothing) Then
                Me.HintToolTip.Show(CStr("" & Me.FieldLabel20.Text & "" & Me.FieldLabel20.Tag), Me.FieldBox20)
            Else
                Me.HintToolTip.Show("" & Me.FieldLabel20.Text, Me.FieldBox20)
            End If
        Else
            Me.HintToolTip.Show("" & Me.FieldLabel20.Text, Me.FieldBox20)
        End If
    End Sub

    ''' <summary>
    ''' Opens the help form modally, with this window as its owner, when HelpAvailable is set;
    ''' otherwise it shows a warning box. The help form is not disposed here, so the same default
    ''' instance is reused on the next call.
    ''' </summary>
    Private Sub ShowHelp(ByVal sender As Object, ByVal e As EventArgs)
        If Me.HelpAvailable Then
            Dim result As DialogResult = My.Forms.HelpForm.ShowDialog(Me)
        Else
            Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Runs after the resize component has scaled the controls, to re-pin layout values that
    ''' scaling would otherwise change.
    ''' </summary>
    Private Sub Panel_AfterControlResize(ByVal sender As Object, ByVal e As Softgroup.NetResize.AfterControlResizeEventArgs)
        ' Resets the button strip to 40 pixels after each resize, so its height does not scale
        ' with the window.
        Me.ButtonPanel.Height = 40

        ' ColumnBox Left is measured inside GridPanel, so adding GridPanel.Left converts it to the
        ' labels' container coordinates. For example, GridPanel.Left 12 and ColumnBox1.Left 150
        ' put HeaderLabel1 at 162. This assumes the labels share GridPanel's parent.
        Me.HeaderLabel1.Left = Me.ColumnBox1.Left + Me.GridPanel.Left
        Me.HeaderLabel2.Left = Me.ColumnBox2.Left + Me.GridPanel.Left
        Me.HeaderLabel3.Left = Me.ColumnBox3.Left + Me.GridPanel.Left
        Me.HeaderLabel4.Left = Me.ColumnBox4.Left + Me.GridPanel.Left
        ' Footer labels use the same column offsets as the headers, so each footer lines up under
        ' its header.
        Me.FooterLabel1.Left = Me.ColumnBox1.Left + Me.GridPanel.Left
        Me.FooterLabel2.Left = Me.ColumnBox2.Left + Me.GridPanel.Left
        Me.FooterLabel3.Left = Me.ColumnBox3.Left + Me.GridPanel.Left
        Me.FooterLabel4.Left = Me.ColumnBox4.Left + Me.GridPanel.Left
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the options form closes; disposing the default instance afterwards
    ''' makes My.Forms build a new one next time, so no state from this session carries over.
    ''' </summary>
    Private Sub OpenOptions(ByVal sender As Object, ByVal e As EventArgs)
        Dim result As DialogResult = My.Forms.OptionsForm.ShowDialog()
        My.Forms.OptionsForm.Dispose()
    End Sub

    ''' <summary>
    ''' Same show-then-dispose pattern as OpenOptions, applied to the profiles form.
    ''' </summary>
    Private Sub OpenProfiles(ByVal sender As Object, ByVal e As EventArgs)
        Dim result As DialogResult = My.Forms.ProfilesForm.ShowDialog()
        My.Forms.ProfilesForm.Dispose()
    End Sub

    ''' <summary>
    ''' Sends this event to ActionButton1's own Click handler through PerformClick, so both triggers
    ''' run the same code.
    ''' </summary>
    Private Sub ClickActionButton1(ByVal sender As Object, ByVal e As EventArgs)
        Me.ActionButton1.PerformClick()
    End Sub

    ''' <summary>
    ''' Sends this event to ActionButton2's Click handler, like ClickActionButton1.
    ''' </summary>
    Private Sub ClickActionButton2(ByVal sender As Object, ByVal e As EventArgs)
        Me.ActionButton2.PerformClick()
    End Sub

    ''' <summary>
    ''' Raises the menu item's Click so that this trigger and the menu run the same handler.
    ''' </summary>
    Private Sub ClickActionMenuItem(ByVal sender As Object, ByVal e As EventArgs)
        Me.ActionMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Same show-then-dispose pattern as OpenOptions, applied to the history form.
    ''' </summary>
    Private Sub OpenHistory(ByVal sender As Object, ByVal e As EventArgs)
        Dim result As DialogResult = My.Forms.HistoryForm.ShowDialog()
        My.Forms.HistoryForm.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on a background thread so the window stays responsive while AppTasks.LoadData works.
    ''' </summary>
    Private Sub LoadWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        AppTasks.LoadData()
    End Sub

    ''' <summary>
    ''' Runs on a background thread. It first checks the licence deadline when CheckExpiry is set,
    ''' then refreshes the lists if AppTasks reports a change, whether or not the expiry check ran.
    ''' </summary>
    Private Sub LicenseWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        If Me.CheckExpiry Then
            ' The stored value is read with the storage mode named ToRegistry and converted with
            ' CDate. If it cannot be read as a date, the exception ends DoWork and the
            ' BackgroundWorker passes it to its completed event.
            Dim deadline As Date = CDate(ReadLicenseValue(LicenseStorageMode.ToRegistry, CStr(AppKey & ""), CStr(Me.LicenseKey)))
            ' DateDiff by Day counts calendar-day boundaries, not full 24-hour periods. For
            ' example, from 23:00 on one day to 01:00 two days later it gives 2, though only 26
            ' hours pass.
            Dim dLeft As Long = DateDiff(DateInterval.Day, Now, deadline)
            ' Exactly one day left gets its own warning. Checking this branch first keeps the
            ' value 1 out of the broader weekly branch below.
            If DateDiff(DateInterval.Day, Now, deadline) = 1 Then
                Dim one As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            ElseIf DateDiff(DateInterval.Day, Now, deadline) <= 7 Then
                Dim five As MsgBoxResult = MsgBox("" & dLeft & "", MsgBoxStyle.Information)
            End If
        End If
        ' Runs on every pass of the worker, independent of the licence check.
        If AppTasks.ListsChanged() Then
            Me.RefreshLists()
        End If
    End Sub

    ''' <summary>
    ''' Runs after the update worker finishes; if UpdateReady was set, it shows a notice and then
    ''' stops the application.
    ''' </summary>
    Private Sub UpdateWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If UpdateReady = True Then
            Dim fine As MsgBoxResult = MsgBox("", MsgBoxStyle.Information)
            End
        End If
    End Sub

    ''' <summary>
    ''' Inserts the short date at the caret in NoteTextBox. The date format follows the current
    ''' culture.
    ''' </summary>
    Private Sub InsertDate(ByVal sender As Object, ByVal e As EventArgs)
        ' The caret position is saved first because assigning Text below resets the selection.
        Dim cursorPosition As Integer = Me.NoteTextBox.SelectionStart
        Dim insertText As String = Date.Now.ToShortDateString()
        Me.NoteTextBox.Text = Me.NoteTextBox.Text.Insert(cursorPosition, insertText)
        ' Puts the caret after the inserted text. For example, caret 4 plus a 10-character date
        ' gives 14, so typing continues after the date.
        Me.NoteTextBox.SelectionStart = cursorPosition + Len(insertText)
    End Sub

    ''' <summary>
    ''' Unlike the insert helpers, this replaces all of ContentTextBox with the clipboard text. If
    ''' the clipboard holds no text, GetText returns an empty string and the box is cleared.
    ''' </summary>
    Private Sub PasteText(ByVal sender As Object, ByVal e As EventArgs)
        Me.ContentTextBox.Text = Clipboard.GetText()
    End Sub

    ''' <summary>
    ''' Same caret-preserving insert as InsertDate, using the culture's short time format.
    ''' </summary>
    Private Sub InsertTime(ByVal sender As Object, ByVal e As EventArgs)
        Dim cursorPosition As Integer = Me.NoteTextBox.SelectionStart
        Dim insertText As String = Date.Now.ToShortTimeString()
        Me.NoteTextBox.Text = Me.NoteTextBox.Text.Insert(cursorPosition, insertText)
        Me.NoteTextBox.SelectionStart = cursorPosition + Len(insertText)
    End Sub

    ''' <summary>
    ''' Same insert, using the default string conversion of the full date and time.
    ''' </summary>
    Private Sub InsertDateTime(ByVal sender As Object, ByVal e As EventArgs)
        Dim cursorPosition As Integer = Me.NoteTextBox.SelectionStart
        Dim insertText As String = CStr(Date.Now)
        Me.NoteTextBox.Text = Me.NoteTextBox.Text.Insert(cursorPosition, insertText)
        Me.NoteTextBox.SelectionStart = cursorPosition + Len(insertText)
    End Sub

    ''' <summary>
    ''' Same caret-preserving insert, copying the current text of NameTextBox into the note.
    ''' </summary>
    Private Sub InsertName(ByVal sender As Object, ByVal e As EventArgs)
        Dim cursorPosition As Integer = Me.NoteTextBox.SelectionStart
        Dim insertText As String = Me.NameTextBox.Text
        Me.NoteTextBox.Text = Me.NoteTextBox.Text.Insert(cursorPosition, insertText)
        Me.NoteTextBox.SelectionStart = cursorPosition + Len(insertText)
    End Sub

    ''' <summary>
    ''' Has an empty body, so validation never sets e.Cancel and focus can always leave the note
    ''' box.
    ''' </summary>
    Private Sub NoteValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

    ''' <summary>
    ''' The Finally block disposes the reports form even if ShowDialog throws, so the next access to
    ''' My.Forms gets a new instance.
    ''' </summary>
    Private Sub OpenReports(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim result As DialogResult = My.Forms.ReportsForm.ShowDialog(Me)
        Finally
            My.Forms.ReportsForm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a background thread. It collects the builders of builds due to finish within 24
    ''' hours, then offers to open the builds view.
    ''' </summary>
    Private Sub AlertWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim coll As Collection = New Collection()
        Dim popupMessage As MsgBoxResult
        Dim txt_BuildBy As String
        Dim ds As DataSet

        Try
            ' Rows are fetched only when HasPermission approves the current Windows user for this
            ' application key; otherwise the collection stays empty and no prompt appears.
            If HasPermission(My.User.Name, CStr(AppKey & "")) Then
                ds = New DataSet()
                Dim rowsAff As Object = FillDataSet(ds, Nothing, "", New Object() {AppKey & ""}, Nothing, Nothing, Nothing, True)
                If ds.Tables.Count > 0 Then
                    For Each r As DataRow In ds.Tables("").Rows
                        txt_BuildBy = CStr(r(""))
                        ' Finish time is the row's start date plus a number of hours from another
                        ' column. For example, a start of 08:00 plus 30 hours gives 14:00 the next
                        ' day.
                        Dim finishTime As Date = DateAdd(DateInterval.Hour, CDbl(r("")), CDate(r("")))
                        ' A negative remaining time also passes this test, so builds already past
                        ' their finish time are included. With the finish at 14:00 the next day
                        ' and the time now 15:00 on the start day, 23 hours remain and the build
                        ' is listed.
                        If finishTime.Subtract(Date.Now).TotalHours <= 24 Then
                            coll.Add(txt_BuildBy)
                        End If
                    Next
                    ds.Dispose()
                Else
                    ds.Dispose()
                End If
            End If
        Catch ex As Exception
            ' A failure is logged and shown, but the method goes on. Names collected before the
            ' error still reach the prompt below.
            AppTasks.LogError("", ex)
            Dim errorAnswer As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Critical)
        End Try

        ' The message is built by iterating the collection in insertion order. The first item
        ' starts the text, and each later item is appended after a joining piece of text.
        If coll.Count > 0 Then
            Dim alertMessage As String = String.Empty
            Dim countBuild As Integer = coll.Count
            Dim i As Integer = countBuild
            For Each item As Object In coll
                If i = countBuild Then
                    alertMessage = CStr(item)
                ElseIf i = 1 Then
                    alertMessage = CStr(alertMessage & "" & item)
                ElseIf i <> countBuild Then
                    alertMessage = CStr(alertMessage & "" & item)
                End If
                ' The counter i runs down from the item count to 1 and only picks which branch
                ' joins the next name.
                i = i - 1
            Next
            Dim tilte_Word As Object
            ' Chooses the title word by whether one build or several were found.
            If countBuild = 1 Then
                tilte_Word = ""
            Else
                tilte_Word = ""
            End If
            If countBuild <= 1 Then
                popupMessage = MsgBox(alertMessage & "" & tilte_Word & "" & "" & "" & "", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            Else
                popupMessage = MsgBox(alertMessage & "" & tilte_Word & "" & "" & "" & "", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            End If
            ' DoWork runs off the UI thread, so the menu click goes through Invoke to run on the
            ' thread that owns the form's controls.
            If popupMessage = MsgBoxResult.Yes Then
                Me.Invoke(New MethodInvoker(AddressOf Me.BuildsMenuItem.PerformClick))
            End If
        End If
    End Sub

End Class
