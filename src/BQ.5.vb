' Builds the form's report features: it writes a text report of the current settings to a file the
' user picks, checks the limit and margin boxes as they lose focus, saves the chart as a PNG, and
' fits resource images onto buttons. The limit pair and the margin pair are complements. Leaving
' one box rewrites its partner as 100 minus the entered value, so the two always total 100 after a
' valid edit. CurrentReport decides whether saving is allowed. The two radio handlers record the
' chosen option in OriginalParameters.
Imports System.IO
Imports System.Globalization
Partial Public NotInheritable Class BQ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saving is allowed only while this compares equal to True; otherwise the save handler shows
    ''' an information message and writes nothing.
    ''' </summary>
    Public CurrentReport As Object
    ''' <summary>
    ''' Holds 1 or 2, set by the radio handlers when their button becomes checked; nothing here
    ''' clears it.
    ''' </summary>
    Public OriginalParameters As Object

    ''' <summary>
    ''' Each report line joins a fragment from a helper function with the text of a form control, in
    ''' a fixed order. Changing the order of the WriteLine calls changes the file layout.
    ''' </summary>
    Private Sub SaveSwapReport(ByVal sender As Object, ByVal e As EventArgs)

        If Me.CurrentReport = True Then

            ' Declared outside the Try so the Finally block can reach it, and kept Nothing until
            ' the dialog is accepted.
            Dim writer As StreamWriter = Nothing
            Try

                Me.SaveReportDialog.Filter = nA()

                Dim saveResult As DialogResult = Me.SaveReportDialog.ShowDialog()
                ' Cancelling leaves through the Try, so Finally still runs; writer is still
                ' Nothing then, and no file is created.
                If saveResult <> DialogResult.OK Then Exit Sub

                ' Passing False as the append argument overwrites any existing file at the chosen
                ' path instead of adding to it.
                writer = My.Computer.FileSystem.OpenTextFileWriter(Me.SaveReportDialog.FileName, False)

                writer.WriteLine(EX())
                writer.WriteLine(yW())

                writer.WriteLine(xX() & Me.CurrentMinimum.Text & aY())
                writer.WriteLine(nX() & Me.CurrentMaximum.Text & aY())
                writer.WriteLine(eX() & Me.TxtCurrentMachines.Text & uT())
                writer.WriteLine(gX() & Me.TxtTotalMachinesLowDelta.Text)

                writer.WriteLine(wW() & Me.NumericRevisionLimit.Text & hB() & Me.OptionLimit.Text & kD())

                writer.WriteLine(String.Empty)

                writer.WriteLine(CX() & Me.RadioAccuracy.Text & FY() & Me.OptionAccuracy.Text & uT())

                writer.WriteLine(rN() & Me.NumericUnit.Text & FY() & Me.OptionUnit.Text & uT())

                writer.WriteLine(GX() & Me.NumericBuffer.Text & FY() & Me.OptionBuffer.Text & uT())

                ' With the floor box checked, twenty lines are copied from the FloorYesSettings
                ' form, each pairing a numeric box with its option box. Unchecked, a single line
                ' built from the two floor labels is written instead.
                If Me.ChckFloor.Checked Then

                    writer.WriteLine(qA() & My.Forms.FloorYesSettings.xNumericFloorYesWeight.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesWeight.Text & uT())

                    writer.WriteLine(qB() & My.Forms.FloorYesSettings.xNumericFloorYesHandle.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesHandle.Text & uT())

                    writer.WriteLine(qC() & My.Forms.FloorYesSettings.xNumericFloorYesMinimum.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesMinimum.Text & uT())

                    writer.WriteLine(qD() & My.Forms.FloorYesSettings.xNumericFloorYesAccuracy.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesAccuracy.Text & uT())

                    writer.WriteLine(qE() & My.Forms.FloorYesSettings.xNumericFloorYesUnits.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesUnits.Text & uT())

                    writer.WriteLine(qF() & My.Forms.FloorYesSettings.xNumericFloorYesBuffers.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesBuffers.Text & uT())

                    writer.WriteLine(qG() & My.Forms.FloorYesSettings.xNumericFloorYesSwitching.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesSwitching.Text & uT())

                    writer.WriteLine(qH() & My.Forms.FloorYesSettings.xNumericFloorYesShowUnits.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesShowUnits.Text & uT())

                    writer.WriteLine(qI() & My.Forms.FloorYesSettings.xNumericFloorYesRevisions.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesRevisions.Text & uT())

                    writer.WriteLine(qJ() & My.Forms.FloorYesSettings.xNumericFloorYesRotation.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesRotation.Text & uT())

                    writer.WriteLine(qK() & My.Forms.FloorYesSettings.xNumericFloorYesServiceType.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesServiceType.Text & uT())

                    writer.WriteLine(qL() & My.Forms.FloorYesSettings.xNumericFloorYesServiceDate.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesServiceDate.Text & uT())

                    writer.WriteLine(qM() & My.Forms.FloorYesSettings.xNumericFloorYesComment.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesComment.Text & uT())

                    writer.WriteLine(qN() & My.Forms.FloorYesSettings.xNumericFloorYesItem14.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesItem14.Text & uT())

                    writer.WriteLine(qO() & My.Forms.FloorYesSettings.xNumericFloorYesItem15.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesItem15.Text & uT())

                    writer.WriteLine(qP() & My.Forms.FloorYesSettings.xNumericFloorYesItem16.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesItem16.Text & uT())

                    writer.WriteLine(qQ() & My.Forms.FloorYesSettings.xNumericFloorYesItem17.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesItem17.Text & uT())

                    writer.WriteLine(qR() & My.Forms.FloorYesSettings.xNumericFloorYesItem18.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesItem18.Text & uT())

                    writer.WriteLine(qS() & My.Forms.FloorYesSettings.xNumericFloorYesItem19.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesItem19.Text & uT())

                    writer.WriteLine(qT() & My.Forms.FloorYesSettings.xNumericFloorYesItem20.Text & FY() & My.Forms.FloorYesSettings.xOptionFloorYesItem20.Text & uT())

                Else

                    writer.WriteLine(CY() & Me.LblFloorNo.Text & FY() & Me.LblFloorNoOption.Text & uT())

                End If

                writer.WriteLine(String.Empty)

                writer.WriteLine(EY())
                writer.WriteLine(gz())

                writer.WriteLine(CX() & Me.ChckBoxSwitching.Text & sM() & Me.ChckBoxStandardLabel.Text & tP())
                writer.WriteLine(rN() & Me.ChckBoxLimit.Text & sM() & Me.ChckBoxAccuracyFactor.Text & tP())
                writer.WriteLine(GX() & Me.ChckBoxBuffers.Text & sM() & Me.ChckBoxMargins.Text & tP())
                writer.WriteLine(CY() & Me.ChckBoxSqFootageLabels.Text & sM() & Me.ChckBoxCurrentMachines.Text & tP())

                writer.WriteLine(String.Empty)

                writer.WriteLine(oY() & Me.BoxRune.Text)
                ' TxtCurrentMachines is written here a second time, now paired with the ratio
                ' label.
                writer.WriteLine(nY() & Me.TxtCurrentMachines.Text & im() & Me.LblRatio.Text)
                writer.WriteLine(String.Empty)
                writer.WriteLine(hD())
                writer.WriteLine(kY() & Me.BoxStandard.Text)
                writer.WriteLine(kZ() & Me.WidthCheck.Text)
                writer.WriteLine(lA() & Me.ChckBoxLeadVisit.Text)
                writer.WriteLine(lB() & Me.ChckBoxTempPower.Text)

                writer.Close()

            Catch ex As Exception
                ' Any failure while opening or writing is logged with the exception and shown to
                ' the user; the report may then be left partly written.
                ErrorLog.Write(ex.Message, ex)
                Dim st2 As MsgBoxResult = MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                ' Closes the file when an exception skipped the earlier Close; after a normal run
                ' this second Close on the StreamWriter has no further effect.
                If writer IsNot Nothing Then writer.Close()
            End Try
        Else
            Dim st2 As MsgBoxResult = MsgBox(dJ(), MsgBoxStyle.Information)
        End If

    End Sub

#Region "Limits Section Code"
    ''' <summary>
    ''' An empty box is left as is. Non-numeric text is replaced by fO(), and values above 100 by
    ''' j(). For example, 150 becomes j(), while 100 is kept.
    ''' </summary>
    Private Sub TxtMaxLimit_Leave(sender As Object, e As EventArgs)

        If Me.CurrentMaximum.Text <> String.Empty Then
            If Not IsNumeric(Me.CurrentMaximum.Text) Then

                Me.CurrentMaximum.Text = fO()

            ElseIf CDbl(Me.CurrentMaximum.Text) > 100 Then

                Me.CurrentMaximum.Text = j()

            End If

        End If

    End Sub

    ''' <summary>
    ''' With MainOptions.AllowFractions off, any positive fractional entry is reported and replaced by A4().
    ''' </summary>
    Private Sub TxtCurrentMachines_Leave(sender As Object, e As EventArgs)

        If Me.TxtCurrentMachines.Text <> String.Empty Then
            If Not IsNumeric(Me.TxtCurrentMachines.Text) Then

                Me.TxtCurrentMachines.Text = fO()

            ElseIf CDbl(Me.TxtCurrentMachines.Text) > 0 AndAlso CDbl(Me.TxtCurrentMachines.Text) <> Fix(CDbl(Me.TxtCurrentMachines.Text)) Then

                If Not My.Forms.MainOptions.AllowFractions Then
                    Dim st2 As MsgBoxResult = MsgBox(F3(), MsgBoxStyle.Information)
                    Me.TxtCurrentMachines.Text = A4()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' After a valid entry, OptionLimit is rewritten as the complement, so the two limits total
    ''' 100. For example, 30 gives 100 - 30 = 70, and 12.5 gives 87.5.
    ''' </summary>
    Private Sub NumericRevisionLimit_Leave(sender As Object, e As EventArgs)

        If Me.NumericRevisionLimit.Text <> String.Empty Then
            If Not IsNumeric(Me.NumericRevisionLimit.Text) Then

                Me.NumericRevisionLimit.Text = fO()

            ElseIf CDbl(Me.NumericRevisionLimit.Text) > 100 Then

                Me.NumericRevisionLimit.Text = j()

            Else

                Dim remainder As String = String.Empty
                ' The suffix is added only if the box being overwritten already ended with it, so
                ' OptionLimit keeps the suffix style it had.
                If Trim(Me.OptionLimit.Text).EndsWith(pC()) Then
                    remainder = (100D - CDec(Me.NumericRevisionLimit.Text)).ToString() & pC()
                Else
                    remainder = (100D - CDec(Me.NumericRevisionLimit.Text)).ToString()
                End If
                Me.OptionLimit.Text = remainder

            End If
        End If

    End Sub

    ''' <summary>
    ''' This is the mirror of NumericRevisionLimit_Leave: a valid value here rewrites
    ''' NumericRevisionLimit as 100 minus it. For example, 40 gives 60.
    ''' </summary>
    Private Sub OptionLimit_Leave(sender As Object, e As EventArgs)

        If Me.OptionLimit.Text <> String.Empty Then
            If Not IsNumeric(Me.OptionLimit.Text) Then

                Me.OptionLimit.Text = fO()

            ElseIf CDbl(Me.OptionLimit.Text) > 100 Then

                Me.OptionLimit.Text = j()

            Else

                Dim remainder As String = String.Empty
                ' Here the suffix check reads the box about to be overwritten, which is
                ' NumericRevisionLimit, so that box keeps its own style.
                If Trim(Me.NumericRevisionLimit.Text).EndsWith(pC()) Then
                    remainder = (100D - CDec(Me.OptionLimit.Text)).ToString() & pC()
                Else
                    remainder = (100D - CDec(Me.OptionLimit.Text)).ToString()
                End If
                Me.NumericRevisionLimit.Text = remainder

            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' SaveImage is told to use PNG, so the file holds PNG data whatever extension was typed in the
    ''' dialog.
    ''' </summary>
    Private Sub SaveChartImage(ByVal sender As Object, ByVal e As EventArgs)

        Dim saveResult As DialogResult = Me.SaveChartDialog.ShowDialog()
        If saveResult = DialogResult.OK Then
            Try
                Me.ReportChart.SaveImage(Me.SaveChartDialog.FileName, Imaging.ImageFormat.Png)
            Catch ex As Exception
                ' Save failures are logged and shown with a prefixed message instead of being
                ' thrown from the click handler.
                ErrorLog.Write(eL(), ex)
                Dim st2 As MsgBoxResult = MsgBox(eM() & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The same property, named by hG(), sets both the width and the height, so the image is square
    ''' and 10 pixels smaller than that value. For example, 40 gives a 30 by 30 bitmap. A value of
    ''' 10 or less gives a size that Bitmap rejects, and with no Try the exception leaves the
    ''' handler.
    ''' </summary>
    Private Sub SetButtonImageOne(ByVal sender As Object, ByVal e As EventArgs)

        Dim original As Bitmap = New Bitmap(My.Resources.ButtonImageOne)
        Dim scaled As Bitmap = New Bitmap(original, CInt(CallByName(sender, hG(), CallType.Get) - 10), CInt(CallByName(sender, hG(), CallType.Get) - 10))
        ' The scaled bitmap is a separate image, so the resource copy can be released straight
        ' away.
        original.Dispose()
        Dim previous As Object = CallByName(sender, iM(), CallType.Get)
        CallByName(sender, iM(), CallType.Let, scaled)
        ' The old image is disposed only after the new one is assigned, so the control never shows
        ' a disposed image.
        If TypeOf previous Is IDisposable Then DirectCast(previous, IDisposable).Dispose()
        CallByName(sender, iA(), CallType.Let, ContentAlignment.MiddleLeft)

    End Sub

    ''' <summary>
    ''' Identical to SetButtonImageOne except for the resource image used.
    ''' </summary>
    Private Sub SetButtonImageTwo(ByVal sender As Object, ByVal e As EventArgs)

        Dim original As Bitmap = New Bitmap(My.Resources.ButtonImageTwo)
        Dim scaled As Bitmap = New Bitmap(original, CInt(CallByName(sender, hG(), CallType.Get) - 10), CInt(CallByName(sender, hG(), CallType.Get) - 10))
        original.Dispose()
        Dim previous As Object = CallByName(sender, iM(), CallType.Get)
        CallByName(sender, iM(), CallType.Let, scaled)
        If TypeOf previous Is IDisposable Then DirectCast(previous, IDisposable).Dispose()
        CallByName(sender, iA(), CallType.Let, ContentAlignment.MiddleLeft)

    End Sub

    ''' <summary>
    ''' Identical to SetButtonImageOne except for the resource image used.
    ''' </summary>
    Private Sub SetButtonImageThree(ByVal sender As Object, ByVal e As EventArgs)

        Dim original As Bitmap = New Bitmap(My.Resources.ButtonImageThree)
        Dim scaled As Bitmap = New Bitmap(original, CInt(CallByName(sender, hG(), CallType.Get) - 10), CInt(CallByName(sender, hG(), CallType.Get) - 10))
        original.Dispose()
        Dim previous As Object = CallByName(sender, iM(), CallType.Get)
        CallByName(sender, iM(), CallType.Let, scaled)
        If TypeOf previous Is IDisposable Then DirectCast(previous, IDisposable).Dispose()
        CallByName(sender, iA(), CallType.Let, ContentAlignment.MiddleLeft)

    End Sub

    ''' <summary>
    ''' Text at or beyond MaxLength is first reset to j(). After that, a numeric value up to 100
    ''' makes OptionPrcOfMargin its complement; for example, 25 gives 75.
    ''' </summary>
    Private Sub NumericPrcOfMargin_Leave(ByVal sender As Object, ByVal e As EventArgs)

        Dim parsedValue As Object
        Try
            If Me.NumericPrcOfMargin.TextLength >= Me.NumericPrcOfMargin.MaxLength Then
                Me.NumericPrcOfMargin.Text = j()
                Me.NumericPrcOfMargin.Value = j()
            End If

            Dim isParsed As Boolean = Double.TryParse(Me.NumericPrcOfMargin.Text, NumberStyles.Any, CultureInfo.CurrentCulture, parsedValue)

            If Me.NumericPrcOfMargin.Text <> String.Empty Then
                If Not IsNumeric(Me.NumericPrcOfMargin.Text) Then
                    Me.NumericPrcOfMargin.Text = fO()
                ElseIf Me.NumericPrcOfMargin.Value > 100 Or CDbl(Me.NumericPrcOfMargin.Text) > 100 Then
                    Me.NumericPrcOfMargin.Text = j()
                    Exit Sub
                End If

                Me.OptionPrcOfMargin.Text = CStr(100 - CDbl(Me.NumericPrcOfMargin.Text))
            End If
        Catch ex As Exception
            ' Conversion or assignment errors are logged and reported, leaving both margin boxes
            ' as they stood at that point.
            ErrorLog.Write(oE(), ex)
            Dim st2 As MsgBoxResult = MsgBox([oF]() & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' This is the mirror of NumericPrcOfMargin_Leave: a numeric value up to 100 here rewrites
    ''' NumericPrcOfMargin as 100 minus it. For example, 60 gives 40.
    ''' </summary>
    Private Sub OptionPrcOfMargin_Leave(ByVal sender As Object, ByVal e As EventArgs)

        Dim parsedValue As Object
        Try
            If Me.OptionPrcOfMargin.TextLength > Me.OptionPrcOfMargin.MaxLength Then
                Me.OptionPrcOfMargin.Value = fO()
                Me.OptionPrcOfMargin.Value = 0
            End If

            Dim isParsed As Boolean = Double.TryParse(Me.NumericPrcOfMargin.Text, NumberStyles.Any, CultureInfo.CurrentCulture, parsedValue)

            If Me.OptionPrcOfMargin.Text <> String.Empty Then
                If Not IsNumeric(Me.OptionPrcOfMargin.Text) Then
                    Me.OptionPrcOfMargin.Text = fO()
                ElseIf CDbl(Me.OptionPrcOfMargin.Text) > 100 Or Me.OptionPrcOfMargin.Value > 100 Then
                    Me.OptionPrcOfMargin.Text = j()
                    Exit Sub
                End If

                Me.NumericPrcOfMargin.Text = CStr(100 - CDbl(Me.OptionPrcOfMargin.Text))
            End If
        Catch ex As Exception
            ErrorLog.Write(oE(), ex)
            Dim st2 As MsgBoxResult = MsgBox([oF]() & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps only the first three characters after each key release, so typing 1234 leaves 123,
    ''' which is enough for 100.
    ''' </summary>
    Private Sub NumericPrcOfMargin_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)

        If Me.NumericPrcOfMargin.TextLength > 3 Then
            Me.NumericPrcOfMargin.Text = Me.NumericPrcOfMargin.Text.Substring(0, 3)
        End If

    End Sub

    ''' <summary>
    ''' Same three-character cut as NumericPrcOfMargin_KeyUp, applied to the partner box.
    ''' </summary>
    Private Sub OptionPrcOfMargin_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)

        If Me.OptionPrcOfMargin.TextLength > 3 Then
            Me.OptionPrcOfMargin.Text = Me.OptionPrcOfMargin.Text.Substring(0, 3)
        End If

    End Sub

    ''' <summary>
    ''' Same three-character cut, applied to the minimum box.
    ''' </summary>
    Private Sub CurrentMinimum_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)

        If Me.CurrentMinimum.TextLength > 3 Then
            Me.CurrentMinimum.Text = Me.CurrentMinimum.Text.Substring(0, 3)
        End If

    End Sub

    ''' <summary>
    ''' Catches text longer than MaxLength on every change, not only when focus leaves. The box is
    ''' reset to j() and its Value to 100.
    ''' </summary>
    Private Sub NumericPrcOfMargin_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

        If Me.NumericPrcOfMargin.TextLength > Me.NumericPrcOfMargin.MaxLength Then
            Me.NumericPrcOfMargin.Text = j()
            Me.NumericPrcOfMargin.Value = 100
        End If

    End Sub

    ''' <summary>
    ''' Over-long text here resets the box to fO() and its Value to 0, unlike the partner box, which
    ''' resets to 100.
    ''' </summary>
    Private Sub OptionPrcOfMargin_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

        If Me.OptionPrcOfMargin.TextLength > Me.OptionPrcOfMargin.MaxLength Then
            Me.OptionPrcOfMargin.Text = fO()
            Me.OptionPrcOfMargin.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked; the Checked test makes only the
    ''' newly checked button write its number.
    ''' </summary>
    Private Sub RadioOptionOne_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

        If Me.RadioOptionOne.Checked Then
            Me.OriginalParameters = 1
        End If

    End Sub

    Private Sub RadioOptionTwo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

        If Me.RadioOptionTwo.Checked Then
            Me.OriginalParameters = 2
        End If

    End Sub

End Class
