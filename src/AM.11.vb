' Event handlers for a notes form with a rich text box and a context menu. Most handlers pass that
' box, fetched through MUZ.A(Me), or the menu, fetched through KXZ.A(Me), to helper calls, and
' read their numeric options from XV.W. Three click handlers share one pattern: they choose a pair
' of font getter and setter calls by comparing YUZ.A against a threshold, then rebuild the font
' with one style mask applied. Two mouse-enter handlers pair a text lookup with a PFW.A call on
' UJV.A(Me).
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private C As System.ComponentModel.IContainer

    Private Sub UsersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowBigNotes.Click
        ' The dialog is shown only after this call. It receives the box and a flag that is true
        ' when XV.W(118992) is nonzero.
        Global.A.FO.A(MUZ.A(Me), Global.A.XV.W(118992) <> 0)
        Dim dialogResult As DialogResult = Global.A.V.L.PQ.ShowDialog()
        ' This runs after the modal dialog closes, so it acts on the state the dialog left behind.
        ' The returned DialogResult is not checked, so this runs however the dialog was closed.
        VWM.A(MUZ.A(Me), GHW.A(OUZ.A(CBZ.A(Global.A.V.L.PQ))), Global.A.XV.W(118996))
        Dim focused As Boolean = QUZ.A(MUZ.A(Me))
    End Sub

    Private Sub AutoPrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Notes.ModifiedChanged
        ' Fires on each change of the notes box's Modified state, not just when it becomes true.
        ' The flag is set whenever XV.W(119000) is nonzero, whatever that state is.
        Me.FNA = (Global.A.XV.W(119000) <> 0)
    End Sub

    Private Sub FlavorCalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.MouseEnter
        QYZ.A(UJV.A(Me), Global.A.PV.A(178196))
        Global.A.PFW.A(UJV.A(Me), ZCO.A(Me), String.Empty)
    End Sub

    Private Sub PGVGCalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.MouseEnter
        QYZ.A(UJV.A(Me), Global.A.PV.A(178170))
        Global.A.PFW.A(UJV.A(Me), OCO.A(Me), String.Empty)
    End Sub

    ''' <summary>
    ''' Three outcomes: if LLA.A is false, only OLA.A runs. If LLA.A is true and SLN.A is false,
    ''' OLA.A runs and then TDA.W runs. If both are true, only TDA.W runs.
    ''' </summary>
    Private Sub UsePGtoVGAlreadyRatioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddAdditionalFlavoringToolStripMenuItem.Click
        If Global.A.LLA.A(Global.A.V.L.VM) Then
            If Not SLN.A(Global.A.V.L.VM) Then

                Global.A.OLA.A(Global.A.V.L.VM)

                Global.A.TDA.W(Global.A.V.L.VM)
                Return
            End If

            Global.A.TDA.W(Global.A.V.L.VM)
            Return
        End If
        Global.A.OLA.A(Global.A.V.L.VM)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Notes.MouseEnter
        ' Hovering does nothing unless PLA equals XV.W(119004). Unlike the other two hover
        ' handlers, this one passes a nonempty third argument.
        If Me.PLA = Global.A.XV.W(119004) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(138608))
            Global.A.PFW.A(UJV.A(Me), ZCL.A(Me), Global.A.PV.A(213119))
        End If
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        ' Shows the dialog modally and ignores its result.
        Dim dialogResult As DialogResult = Global.A.V.L.SQ.ShowDialog()
    End Sub

    Private Sub AddLiquidBaseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click

        ' A two-way branch on RUZ.A: each branch calls BUZ.A with a flag from a different XV.W
        ' entry.
        If Not RUZ.A(MUZ.A(Me)) Then
            BUZ.A(MUZ.A(Me), Global.A.XV.W(119008) <> 0)
            Return
        End If
        BUZ.A(MUZ.A(Me), Global.A.XV.W(119012) <> 0)

    End Sub

    Private Sub TestPrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles txtBold.Click
        Dim box As RichTextBox
        ' When YUZ.A exceeds the threshold, the JUZ.A/FUZ.A pair is used. Otherwise the
        ' NUZ.A/LUZ.A pair is used. In both cases, the new font is built by GZQ.A from the current
        ' font with a changed style.
        If YUZ.A(MUZ.A(Me)) > Global.A.XV.W(119016) Then
            box = MUZ.A(Me)
            ' Xor flips the mask bits, while Or only sets them. For example, with a style value of
            ' 3 and a mask of 1, Xor gives 2 and Or gives 3. KUZ.A chooses which operation is
            ' used.
            If KUZ.A(JUZ.A(box)) Then
                FUZ.A(box, GZQ.A(JUZ.A(box), CType(CInt(SYV.A(JUZ.A(box))) Xor Global.A.XV.W(119020), FontStyle)))
            Else
                FUZ.A(box, GZQ.A(JUZ.A(box), CType(CInt(SYV.A(JUZ.A(box))) Or Global.A.XV.W(119024), FontStyle)))
            End If
            box = IZJ.C
            Return
        End If
        Dim textBox As RichTextBox = MUZ.A(Me)
        If KUZ.A(NUZ.A(textBox)) Then
            LUZ.A(textBox, GZQ.A(NUZ.A(textBox), CType(CInt(SYV.A(NUZ.A(textBox))) Xor Global.A.XV.W(119028), FontStyle)))
        Else
            LUZ.A(textBox, GZQ.A(NUZ.A(textBox), CType(CInt(SYV.A(NUZ.A(textBox))) Or Global.A.XV.W(119032), FontStyle)))
        End If
        textBox = IZJ.C
    End Sub

    Private Sub ClosetestToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Dim box As RichTextBox
        If YUZ.A(MUZ.A(Me)) > Global.A.XV.W(119036) Then
            box = MUZ.A(Me)
            ' Same structure as the previous handler, but DUZ.A chooses between Xor and Or, and
            ' the masks come from other XV.W entries.
            If DUZ.A(JUZ.A(box)) Then
                FUZ.A(box, GZQ.A(JUZ.A(box), CType(CInt(SYV.A(JUZ.A(box))) Xor Global.A.XV.W(119040), FontStyle)))
            Else
                FUZ.A(box, GZQ.A(JUZ.A(box), CType(CInt(SYV.A(JUZ.A(box))) Or Global.A.XV.W(119044), FontStyle)))
            End If
            box = IZJ.C
            Return
        End If
        Dim textBox As RichTextBox = MUZ.A(Me)
        If DUZ.A(NUZ.A(textBox)) Then
            LUZ.A(textBox, GZQ.A(NUZ.A(textBox), CType(CInt(SYV.A(NUZ.A(textBox))) Xor Global.A.XV.W(119048), FontStyle)))
        Else
            LUZ.A(textBox, GZQ.A(NUZ.A(textBox), CType(CInt(SYV.A(NUZ.A(textBox))) Or Global.A.XV.W(119052), FontStyle)))
        End If
        textBox = IZJ.C
    End Sub

    Private Sub UnderlineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Dim box As RichTextBox
        If YUZ.A(MUZ.A(Me)) > Global.A.XV.W(119056) Then
            box = MUZ.A(Me)
            ' Here UUZ.A picks Xor or Or on the current style. As in the two handlers above, the
            ' branch on YUZ.A decides which getter and setter pair is used.
            If UUZ.A(JUZ.A(box)) Then
                FUZ.A(box, GZQ.A(JUZ.A(box), CType(CInt(SYV.A(JUZ.A(box))) Xor Global.A.XV.W(119060), FontStyle)))
            Else
                FUZ.A(box, GZQ.A(JUZ.A(box), CType(CInt(SYV.A(JUZ.A(box))) Or Global.A.XV.W(119064), FontStyle)))
            End If
            box = IZJ.C
            Return
        End If
        Dim textBox As RichTextBox = MUZ.A(Me)
        If UUZ.A(NUZ.A(textBox)) Then
            LUZ.A(textBox, GZQ.A(NUZ.A(textBox), CType(CInt(SYV.A(NUZ.A(textBox))) Xor Global.A.XV.W(119068), FontStyle)))
        Else
            LUZ.A(textBox, GZQ.A(NUZ.A(textBox), CType(CInt(SYV.A(NUZ.A(textBox))) Or Global.A.XV.W(119072), FontStyle)))
        End If
        textBox = IZJ.C
    End Sub

    Private Sub tabs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' TUZ.A runs on the menu before either position-based call.
        TUZ.A(KXZ.A(Me))
        Dim menu As ContextMenuStrip = KXZ.A(Me)
        Dim cursorPoint As Point = GUZ.A()
        Global.A.ILW.S(menu, QZQ.A(cursorPoint))
        Dim menu2 As ContextMenuStrip = KXZ.A(Me)
        ' The cursor is read again, so YLW.S gets the position at the time of its call. The point
        ' is passed through SZQ.A instead of QZQ.A.
        cursorPoint = GUZ.A()
        Global.A.YLW.S(menu2, SZQ.A(cursorPoint))
    End Sub

End Class
