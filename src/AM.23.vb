' Fills one instructor editing panel on the form from the focused row of GridView1, after
' reloading the Instructor table into SchoolDBDataSet. TWW refills the table first; if that fails
' it reports the error and returns before any panel is touched. If the refill succeeds, the shared
' field ActivityIndex picks one of twenty panels, 0 to 19. Every panel gets the same three steps:
' its caption comes from the sender's focused value, its instructor text comes from one grid
' column, and a start column and a duration column decide whether the panel's no-time check box is
' ticked or its time boxes are filled.
Partial Public NotInheritable Class AM
    Inherits Form

    ''' <summary>
    ''' C is typed Object and its FocusedValue member is reached by late binding. A sender that
    ''' lacks that member therefore fails at run time with a missing-member error, not at compile
    ''' time. Every case below reads the focused row again through GridView1.FocusedRowHandle, so
    ''' the row shown is the one focused when each call runs.
    ''' </summary>
    Public Sub TWW(ByVal C As Object,
                                         ByVal A As System.EventArgs) 'instructor grid view edit

        Dim B = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor")

        ' Only the Fill call is inside this Try. Errors raised later, while cell values are copied
        ' into the controls, are not caught here and pass to the caller.
        Try
            Dim Filled = InstructorTableAdapter.Fill(SchoolDBDataSet.Instructor)


        Catch ex As Exception
            ' The exception goes to HandleException before the user sees it. The message box then
            ' shows the text of L(30300) followed by the exception message, as a critical message
            ' with ProgramTitle as its caption.
            HandleException(ex)
            Dim R = MsgBox(L(30300) & ex.Message, MsgBoxStyle.Critical, ProgramTitle)
            ' Returning here leaves every group box, text box and check box with its earlier
            ' contents. The panel is refreshed only after the table has been reloaded.
            Exit Sub
        End Try

        ' ActivityIndex alone chooses which panel is written. There is no Case Else, so a value
        ' below 0 or above 19 falls through and nothing on the form changes apart from the
        ' refilled table.
        Select Case ActivityIndex
            Case 0
                ' CStr turns the sender's focused value into the caption. A focused value of
                ' Nothing becomes an empty caption rather than an error.
                InstructorAGroupBox.Text = CStr(C.FocusedValue)
                Dim IC As Object
                ' A DBNull cell becomes String.Empty, so the test below never has to compare
                ' against DBNull.
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorA")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorA")
                End If

                ' Or does not short-circuit, so both comparisons run. An empty string fails the
                ' first test, and it also fails the second because Nothing compares equal to "" in
                ' this late-bound comparison. When the cell is DBNull, empty or Nothing, the text
                ' box is therefore not written and keeps whatever it showed before. For example,
                ' the value "Smith" sets the text, but an empty cell leaves the previous
                ' instructor's name in place.
                If CStr(IC) <> "" Or IC <> Nothing Then InstructorATextBox.Text = CStr(IC)


                ' The start and duration columns share the instructor column's name, with
                ' StartTime and Duration added. Both values come back as Object, so every
                ' comparison that follows is late-bound.
                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorAStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorADuration")

                ' OrElse stops after IsDBNull succeeds, so the late-bound comparison with Nothing
                ' never runs on a DBNull value. A numeric 0 also equals Nothing here, so it is
                ' simply replaced by 0.
                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                ' Both values must be zero for the no-time case. Because And evaluates both sides,
                ' each value must convert to a number. A start of 0 with a duration of 0 ticks the
                ' box, while a start of 0 with a duration of 15 goes to the Else branch.
                If StartA = 0 And DurationA = 0 Then
                    ' In this branch the start and duration text boxes are not written, so they
                    ' keep any values left from an earlier row.
                    InstructorANoTimeCheckBox.Checked = True
                Else
                    InstructorANoTimeCheckBox.Checked = False

                    ' In the Else branch both boxes are written even if one value is zero. The
                    ' example above gives a start of "0" and a duration of "15".
                    InstructorAStartTextBox.Text = CStr(StartA)

                    InstructorADurationTextBox.Text = CStr(DurationA)
                End If


            ' Case 1 repeats the steps of case 0 using the Instructor3oA columns and the matching
            ' group box, text box, check box and time boxes. IC, StartA and DurationA are declared
            ' inside each Case block, so reusing those names here does not clash.
            Case 1
                Instructor3oAGroupBox.Text = CStr(C.FocusedValue)

                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor3oA")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor3oA")
                End If

                ' As in case 0, a null or empty Instructor3oA cell leaves Instructor3oATextBox
                ' with its previous text rather than clearing it.
                If CStr(IC) <> "" Or IC <> Nothing Then Instructor3oATextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor3oAStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor3oADuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    Instructor3oANoTimeCheckBox.Checked = True
                Else
                    Instructor3oANoTimeCheckBox.Checked = False

                    Instructor3oAStartTextBox.Text = CStr(StartA)

                    Instructor3oADurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 2 reads the Instructor4W, Instructor4WStartTime and Instructor4WDuration
            ' columns into the Instructor4W controls.
            Case 2
                Instructor4WGroupBox.Text = CStr(C.FocusedValue)

                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor4W")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor4W")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then Instructor4WTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor4WStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor4WDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                ' For a start of 5 and a duration of DBNull, the duration becomes 0. The And test
                ' is then false, so the check box is cleared, the start box shows "5" and the
                ' duration box shows "0".
                If StartA = 0 And DurationA = 0 Then
                    Instructor4WNoTimeCheckBox.Checked = True
                Else
                    Instructor4WNoTimeCheckBox.Checked = False

                    Instructor4WStartTextBox.Text = CStr(StartA)

                    Instructor4WDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 3 applies the same steps to the Instructor5W columns and controls.
            Case 3
                Instructor5WGroupBox.Text = CStr(C.FocusedValue)

                Dim IC As Object
                ' The cell is read twice, once for the DBNull test and once for its value. Both
                ' reads use the row handle that is focused when each call runs.
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor5W")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor5W")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then Instructor5WTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor5WStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor5WDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    Instructor5WNoTimeCheckBox.Checked = True
                Else
                    Instructor5WNoTimeCheckBox.Checked = False

                    Instructor5WStartTextBox.Text = CStr(StartA)

                    Instructor5WDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 4 uses the Instructor6W columns and controls.
            Case 4
                Instructor6WGroupBox.Text = CStr(C.FocusedValue)

                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor6W")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor6W")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then Instructor6WTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor6WStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor6WDuration")

                ' A DBNull start becomes the Integer 0. When only the duration is set, CStr later
                ' writes "0" into the start box.
                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    Instructor6WNoTimeCheckBox.Checked = True
                Else
                    Instructor6WNoTimeCheckBox.Checked = False

                    Instructor6WStartTextBox.Text = CStr(StartA)

                    Instructor6WDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 5 uses the Instructor7W columns and controls. The caption again comes from the
            ' sender, not from the grid row.
            Case 5
                Instructor7WGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor7W")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor7W")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then Instructor7WTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor7WStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Instructor7WDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    Instructor7WNoTimeCheckBox.Checked = True
                Else
                    Instructor7WNoTimeCheckBox.Checked = False

                    Instructor7WStartTextBox.Text = CStr(StartA)

                    Instructor7WDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 6 handles the InstructorSlide columns, the InstructorSlideStartTime and
            ' InstructorSlideDuration columns, and the Slide controls, using the same steps as
            ' case 0.
            Case 6
                InstructorSlideGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSlide")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSlide")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorSlideTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSlideStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSlideDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorSlideNoTimeCheckBox.Checked = True
                Else
                    InstructorSlideNoTimeCheckBox.Checked = False

                    InstructorSlideStartTextBox.Text = CStr(StartA)

                    InstructorSlideDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 7 handles the InstructorVert columns and the Vert controls.
            Case 7
                InstructorVertGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorVert")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorVert")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorVertTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorVertStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorVertDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                ' Ticking InstructorVertNoTimeCheckBox is the only change made for a zero start
                ' and zero duration. The Vert time boxes keep their earlier text.
                If StartA = 0 And DurationA = 0 Then
                    InstructorVertNoTimeCheckBox.Checked = True
                Else
                    InstructorVertNoTimeCheckBox.Checked = False

                    InstructorVertStartTextBox.Text = CStr(StartA)

                    InstructorVertDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 8 handles the InstructorLockback columns and the Lockback controls.
            Case 8
                InstructorLockbackGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorLockback")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorLockback")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorLockbackTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorLockbackStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorLockbackDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorLockbackNoTimeCheckBox.Checked = True
                Else
                    InstructorLockbackNoTimeCheckBox.Checked = False

                    InstructorLockbackStartTextBox.Text = CStr(StartA)

                    InstructorLockbackDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 9 handles the InstructorFC columns and the FC controls.
            Case 9
                InstructorFCGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorFC")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorFC")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorFCTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorFCStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorFCDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorFCNoTimeCheckBox.Checked = True
                Else
                    InstructorFCNoTimeCheckBox.Checked = False

                    InstructorFCStartTextBox.Text = CStr(StartA)

                    InstructorFCDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 10 handles the InstructorMakeLock columns and the MakeLock controls.
            Case 10
                InstructorMakeLockGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMakeLock")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMakeLock")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorMakeLockTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMakeLockStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMakeLockDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorMakeLockNoTimeCheckBox.Checked = True
                Else
                    InstructorMakeLockNoTimeCheckBox.Checked = False

                    InstructorMakeLockStartTextBox.Text = CStr(StartA)

                    InstructorMakeLockDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 11 handles the InstructorMD columns and the MD controls.
            Case 11
                InstructorMDGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMD")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMD")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorMDTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMDStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorMDDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorMDNoTimeCheckBox.Checked = True
                Else
                    InstructorMDNoTimeCheckBox.Checked = False

                    InstructorMDStartTextBox.Text = CStr(StartA)

                    InstructorMDDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 12 handles the InstructorSRCB columns and the SRCB controls.
            Case 12
                InstructorSRCBGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSRCB")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSRCB")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorSRCBTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSRCBStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSRCBDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorSRCBNoTimeCheckBox.Checked = True
                Else
                    InstructorSRCBNoTimeCheckBox.Checked = False

                    InstructorSRCBStartTextBox.Text = CStr(StartA)

                    InstructorSRCBDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 13 handles the InstructorBike columns and the Bike controls. Column names are
            ' matched exactly, so these reads do not pick up the InstructorBikeGo columns used in
            ' case 14.
            Case 13
                InstructorBikeGroupBox.Text = CStr(C.FocusedValue)
                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBike")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBike")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorBikeTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBikeStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBikeDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorBikeNoTimeCheckBox.Checked = True
                Else
                    InstructorBikeNoTimeCheckBox.Checked = False

                    InstructorBikeStartTextBox.Text = CStr(StartA)

                    InstructorBikeDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 14 handles the InstructorBikeGo columns and the BikeGo controls, which are
            ' separate from the Bike panel of case 13.
            Case 14
                InstructorBikeGoGroupBox.Text = CStr(C.FocusedValue)
                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBikeGo")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBikeGo")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorBikeGoTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBikeGoStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBikeGoDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorBikeGoNoTimeCheckBox.Checked = True
                Else
                    InstructorBikeGoNoTimeCheckBox.Checked = False

                    InstructorBikeGoStartTextBox.Text = CStr(StartA)

                    InstructorBikeGoDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 15 handles the InstructorStraight columns and the Straight controls.
            Case 15
                InstructorStraightGroupBox.Text = CStr(C.FocusedValue)

                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorStraight")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorStraight")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorStraightTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorStraightStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorStraightDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorStraightNoTimeCheckBox.Checked = True
                Else
                    InstructorStraightNoTimeCheckBox.Checked = False

                    InstructorStraightStartTextBox.Text = CStr(StartA)

                    InstructorStraightDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 16 handles the InstructorSeat columns and the Seat controls.
            Case 16
                InstructorSeatGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSeat")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSeat")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorSeatTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSeatStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorSeatDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorSeatNoTimeCheckBox.Checked = True
                Else
                    InstructorSeatNoTimeCheckBox.Checked = False

                    InstructorSeatStartTextBox.Text = CStr(StartA)

                    InstructorSeatDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 17 handles the InstructorChallenge columns and the Challenge controls.
            Case 17
                InstructorChallengeGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorChallenge")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorChallenge")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorChallengeTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorChallengeStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorChallengeDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorChallengeNoTimeCheckBox.Checked = True
                Else
                    InstructorChallengeNoTimeCheckBox.Checked = False

                    InstructorChallengeStartTextBox.Text = CStr(StartA)

                    InstructorChallengeDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 18 handles the InstructorThread columns and the Thread controls.
            Case 18
                InstructorThreadGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorThread")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorThread")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorThreadTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorThreadStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorThreadDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                If StartA = 0 And DurationA = 0 Then
                    InstructorThreadNoTimeCheckBox.Checked = True
                Else
                    InstructorThreadNoTimeCheckBox.Checked = False

                    InstructorThreadStartTextBox.Text = CStr(StartA)

                    InstructorThreadDurationTextBox.Text = CStr(DurationA)
                End If

            ' Case 19 is the last panel. It handles the InstructorBoat columns and the Boat
            ' controls, and any ActivityIndex above 19 reaches none of these blocks.
            Case 19
                InstructorBoatGroupBox.Text = CStr(C.FocusedValue)


                Dim IC As Object
                If IsDBNull(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBoat")) = True Then
                    IC = String.Empty
                Else
                    IC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBoat")
                End If

                If CStr(IC) <> "" Or IC <> Nothing Then InstructorBoatTextBox.Text = CStr(IC)


                Dim StartA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBoatStartTime")
                Dim DurationA = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "InstructorBoatDuration")

                If IsDBNull(StartA) OrElse StartA = Nothing Then StartA = 0

                If IsDBNull(DurationA) OrElse DurationA = Nothing Then DurationA = 0

                ' As in every other case, a zero or DBNull start together with a zero or DBNull
                ' duration ticks the Boat no-time box and leaves the Boat time boxes unchanged.
                If StartA = 0 And DurationA = 0 Then
                    InstructorBoatNoTimeCheckBox.Checked = True
                Else
                    InstructorBoatNoTimeCheckBox.Checked = False

                    InstructorBoatStartTextBox.Text = CStr(StartA)

                    InstructorBoatDurationTextBox.Text = CStr(DurationA)
                End If


        End Select

    End Sub

End Class
