''' <summary>
''' Acts as a per-ingredient converter window: each of four base liquids and twenty flavors has an
''' entry control whose value, when positive, is multiplied by 1000 and shown in a paired result
''' control prefixed with the current culture's currency symbol. Loading fills the flavor captions
''' from the shared options, puts a symbol-plus-"NA" placeholder in every result, and sizes the form
''' according to the resizing settings. Each pair has its own TextChanged handler that writes only
''' its own result control, so the pairs never affect one another. One button zeroes every entry and
''' restores the placeholders; the other closes the form.
''' </summary>
Public Class [IS]

    ''' <summary>
    ''' Read once when the form instance is created, so a culture change while the form is open is
    ''' not picked up until a new instance is made. Being Object, it is joined with &amp; into a
    ''' string, e.g. "$" &amp; 50 gives "$50" under en-US.
    ''' </summary>
    Public CurrencySymbol As Object = Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol

    ''' <summary>
    ''' Nothing entered here is stored by this class, so closing the form discards every value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When the DisableEnterKey setting is on, a carriage return reaching this handler is replaced
    ''' by the null character, so Enter is not passed on as a carriage return; every other key
    ''' passes through unchanged.
    ''' </summary>
    Private Sub IS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.DisableEnterKey Then
            If e.KeyChar = ControlChars.Cr Then e.KeyChar = vbNullChar
        End If
    End Sub

    Private Sub IS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The shared theme is applied before any caption, placeholder or sizing step below.
        Utilities.ApplyTheme(Me)

        ' CStr turns each option value into caption text; Label8 to Label17 carry flavors 1 to 10
        ' in ascending order.
        Label8.Text = CStr(Common.Globals.Options.Flavor1Name)
        Label9.Text = CStr(Common.Globals.Options.Flavor2Name)
        Label10.Text = CStr(Common.Globals.Options.Flavor3Name)
        Label11.Text = CStr(Common.Globals.Options.Flavor4Name)
        Label12.Text = CStr(Common.Globals.Options.Flavor5Name)
        Label13.Text = CStr(Common.Globals.Options.Flavor6Name)
        Label14.Text = CStr(Common.Globals.Options.Flavor7Name)
        Label15.Text = CStr(Common.Globals.Options.Flavor8Name)
        Label16.Text = CStr(Common.Globals.Options.Flavor9Name)
        Label17.Text = CStr(Common.Globals.Options.Flavor10Name)
        ' For flavors 11 to 20 the label numbers run backwards, Label27 down to Label18, so any
        ' change to a flavor caption must follow this mapping rather than the numeric order.
        Label27.Text = CStr(Common.Globals.Options.Flavor11Name)
        Label26.Text = CStr(Common.Globals.Options.Flavor12Name)
        Label25.Text = CStr(Common.Globals.Options.Flavor13Name)
        Label24.Text = CStr(Common.Globals.Options.Flavor14Name)
        Label23.Text = CStr(Common.Globals.Options.Flavor15Name)
        Label22.Text = CStr(Common.Globals.Options.Flavor16Name)
        Label21.Text = CStr(Common.Globals.Options.Flavor17Name)
        Label20.Text = CStr(Common.Globals.Options.Flavor18Name)
        Label19.Text = CStr(Common.Globals.Options.Flavor19Name)
        Label18.Text = CStr(Common.Globals.Options.Flavor20Name)

        ' Every result starts as the currency symbol followed by "NA", e.g. "$NA", and keeps it
        ' until its entry becomes positive.
        cNicMl.Text = CStr(CurrencySymbol & "NA")
        cPGMl.Text = CStr(CurrencySymbol & "NA")
        cVGMl.Text = CStr(CurrencySymbol & "NA")
        cPGAMl.Text = CStr(CurrencySymbol & "NA")

        ' The flavor results get the same placeholder as the base liquids; Button2_Click writes
        ' this same text, so the two lists must be kept in step.
        cFlav1Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav2Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav3Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav4Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav5Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav6Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav7Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav8Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav9Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav10Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav11Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav12Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav13Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav14Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav15Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav16Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav17Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav18Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav19Ml.Text = CStr(CurrencySymbol & "NA")
        cFlav20Ml.Text = CStr(CurrencySymbol & "NA")

        ' Both branches make the form auto-size to its contents, growing and shrinking with them,
        ' and both turn off maximizing and Resizer1's font resizing; they differ only in border
        ' style and scaling.
        If My.Settings.ResizableForms Then
            Me.AutoSize = True
            ' Only the resizable branch gives Resizer1 a minimum size, zero wide and 20 high.
            Resizer1.MinimumSize = New System.Drawing.Size(0, 20)
            Resizer1.FontResize = False
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
            Me.MaximizeBox = False
            ' DPI scaling happens only when ResizableForms and ScaleResizableForms are both set;
            ' the auto-scale mode is switched to Font before the shared helper runs.
            If My.Settings.ScaleResizableForms Then
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
                Utilities.ApplyDpiScaling(Me)
            End If
        Else
            ' Without ResizableForms the border style is None, so the form shows no title bar or
            ' window edges.
            Me.AutoSize = True
            Resizer1.FontResize = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If

    End Sub

    ''' <summary>
    ''' Returns the form to its loaded state: each entry is set to 0 before its result text is
    ''' reset, and if zeroing raises TextChanged the handler ignores it because 0 is not above 0, so
    ''' the placeholder is not overwritten.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.cNicL.Value = 0
        Me.cNicMl.Text = CStr(CurrencySymbol & "NA")
        Me.cPGL.Value = 0
        Me.cPGMl.Text = CStr(CurrencySymbol & "NA")
        Me.cVGL.Value = 0
        Me.cVGMl.Text = CStr(CurrencySymbol & "NA")
        Me.cPGAL.Value = 0
        Me.cPGAMl.Text = CStr(CurrencySymbol & "NA")

        ' Flavors 1 to 10 are reset pair by pair exactly like the base liquids.
        Me.cFlav1L.Value = 0
        Me.cFlav1Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav2L.Value = 0
        Me.cFlav2Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav3L.Value = 0
        Me.cFlav3Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav4L.Value = 0
        Me.cFlav4Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav5L.Value = 0
        Me.cFlav5Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav6L.Value = 0
        Me.cFlav6Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav7L.Value = 0
        Me.cFlav7Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav8L.Value = 0
        Me.cFlav8Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav9L.Value = 0
        Me.cFlav9Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav10L.Value = 0
        Me.cFlav10Ml.Text = CStr(CurrencySymbol & "NA")

        ' Flavors 11 to 20 follow the same order; the lowercase l in some entry names is harmless
        ' because Visual Basic identifiers ignore case.
        Me.cFlav11L.Value = 0
        Me.cFlav11Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav12l.Value = 0
        Me.cFlav12Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav13l.Value = 0
        Me.cFlav13Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav14l.Value = 0
        Me.cFlav14Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav15l.Value = 0
        Me.cFlav15Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav16l.Value = 0
        Me.cFlav16Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav17l.Value = 0
        Me.cFlav17Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav18l.Value = 0
        Me.cFlav18Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav19l.Value = 0
        Me.cFlav19Ml.Text = CStr(CurrencySymbol & "NA")
        Me.cFlav20l.Value = 0
        Me.cFlav20Ml.Text = CStr(CurrencySymbol & "NA")
    End Sub

    ''' <summary>
    ''' Converts the first base liquid: a positive entry is multiplied by 1000 into both Value and
    ''' Text of its result, e.g. 0.03 gives Value 30 and Text "$30" under en-US. The twenty-three
    ''' handlers below repeat this for their own pair.
    ''' </summary>
    Private Sub cNicL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cNicL.TextChanged
        ' Zero or negative entries leave the result untouched, so lowering an entry to 0 keeps the
        ' last computed figure on screen until Button2 resets it.
        If cNicL.Value > 0 Then
            ' Text is assigned after Value, so the currency-prefixed figure is what remains as the
            ' result's text.
            cNicMl.Value = cNicL.Value * 1000
            ' The product is recomputed rather than read back from cNicMl.Value, and & formats it
            ' with default number text, e.g. 1.5 becomes "1500" and 0.0125 becomes "12.5".
            cNicMl.Text = CStr(CurrencySymbol & cNicL.Value * 1000)
        End If
    End Sub

    ''' <summary>
    ''' Same conversion for the second base liquid, cPGL into cPGMl, with the same rule that
    ''' non-positive input changes nothing.
    ''' </summary>
    Private Sub cPGL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cPGL.TextChanged
        If cPGL.Value > 0 Then
            cPGMl.Value = cPGL.Value * 1000
            cPGMl.Text = CStr(CurrencySymbol & cPGL.Value * 1000)
        End If
    End Sub

    Private Sub cVGL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cVGL.TextChanged
        If cVGL.Value > 0 Then
            cVGMl.Value = cVGL.Value * 1000
            cVGMl.Text = CStr(CurrencySymbol & cVGL.Value * 1000)
        End If
    End Sub

    Private Sub cPGAL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cPGAL.TextChanged
        If cPGAL.Value > 0 Then
            cPGAMl.Value = cPGAL.Value * 1000
            cPGAMl.Text = CStr(CurrencySymbol & cPGAL.Value * 1000)
        End If
    End Sub

    ''' <summary>
    ''' Each flavor pair is wired to its own TextChanged event through Handles, so adding a flavor
    ''' needs a new control pair, caption line, placeholder line, reset lines and handler.
    ''' </summary>
    Private Sub cFlav1L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav1L.TextChanged
        If cFlav1L.Value > 0 Then
            cFlav1Ml.Value = cFlav1L.Value * 1000
            cFlav1Ml.Text = CStr(CurrencySymbol & cFlav1L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav2L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav2L.TextChanged
        If cFlav2L.Value > 0 Then
            cFlav2Ml.Value = cFlav2L.Value * 1000
            cFlav2Ml.Text = CStr(CurrencySymbol & cFlav2L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav3L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav3L.TextChanged
        If cFlav3L.Value > 0 Then
            cFlav3Ml.Value = cFlav3L.Value * 1000
            cFlav3Ml.Text = CStr(CurrencySymbol & cFlav3L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav4L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav4L.TextChanged
        If cFlav4L.Value > 0 Then
            cFlav4Ml.Value = cFlav4L.Value * 1000
            cFlav4Ml.Text = CStr(CurrencySymbol & cFlav4L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav5L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav5L.TextChanged
        If cFlav5L.Value > 0 Then
            cFlav5Ml.Value = cFlav5L.Value * 1000
            cFlav5Ml.Text = CStr(CurrencySymbol & cFlav5L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav6L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav6L.TextChanged
        If cFlav6L.Value > 0 Then
            cFlav6Ml.Value = cFlav6L.Value * 1000
            cFlav6Ml.Text = CStr(CurrencySymbol & cFlav6L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav7L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav7L.TextChanged
        If cFlav7L.Value > 0 Then
            cFlav7Ml.Value = cFlav7L.Value * 1000
            cFlav7Ml.Text = CStr(CurrencySymbol & cFlav7L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav8L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav8L.TextChanged
        If cFlav8L.Value > 0 Then
            cFlav8Ml.Value = cFlav8L.Value * 1000
            cFlav8Ml.Text = CStr(CurrencySymbol & cFlav8L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav9L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav9L.TextChanged
        If cFlav9L.Value > 0 Then
            cFlav9Ml.Value = cFlav9L.Value * 1000
            cFlav9Ml.Text = CStr(CurrencySymbol & cFlav9L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav10L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav10L.TextChanged
        If cFlav10L.Value > 0 Then
            cFlav10Ml.Value = cFlav10L.Value * 1000
            cFlav10Ml.Text = CStr(CurrencySymbol & cFlav10L.Value * 1000)
        End If
    End Sub

    Private Sub cFlav11L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav11L.TextChanged
        If cFlav11L.Value > 0 Then
            cFlav11Ml.Value = cFlav11L.Value * 1000
            cFlav11Ml.Text = CStr(CurrencySymbol & cFlav11L.Value * 1000)
        End If
    End Sub

    ''' <summary>
    ''' From flavor 12 on the entry name ends in lowercase l; since case is ignored, cFlav12l and
    ''' cFlav12L refer to the same control.
    ''' </summary>
    Private Sub cFlav12l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav12l.TextChanged
        If cFlav12l.Value > 0 Then
            cFlav12Ml.Value = cFlav12l.Value * 1000
            cFlav12Ml.Text = CStr(CurrencySymbol & cFlav12l.Value * 1000)
        End If
    End Sub

    Private Sub cFlav13l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav13l.TextChanged
        If cFlav13l.Value > 0 Then
            cFlav13Ml.Value = cFlav13l.Value * 1000
            cFlav13Ml.Text = CStr(CurrencySymbol & cFlav13l.Value * 1000)
        End If
    End Sub

    Private Sub cFlav14l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav14l.TextChanged
        If cFlav14l.Value > 0 Then
            cFlav14Ml.Value = cFlav14l.Value * 1000
            cFlav14Ml.Text = CStr(CurrencySymbol & cFlav14l.Value * 1000)
        End If
    End Sub

    Private Sub cFlav15l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav15l.TextChanged
        If cFlav15l.Value > 0 Then
            cFlav15Ml.Value = cFlav15l.Value * 1000
            cFlav15Ml.Text = CStr(CurrencySymbol & cFlav15l.Value * 1000)
        End If
    End Sub

    Private Sub cFlav16l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav16l.TextChanged
        If cFlav16l.Value > 0 Then
            cFlav16Ml.Value = cFlav16l.Value * 1000
            cFlav16Ml.Text = CStr(CurrencySymbol & cFlav16l.Value * 1000)
        End If
    End Sub

    Private Sub cFlav17l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav17l.TextChanged
        If cFlav17l.Value > 0 Then
            cFlav17Ml.Value = cFlav17l.Value * 1000
            cFlav17Ml.Text = CStr(CurrencySymbol & cFlav17l.Value * 1000)
        End If
    End Sub

    Private Sub cFlav18l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav18l.TextChanged
        If cFlav18l.Value > 0 Then
            cFlav18Ml.Value = cFlav18l.Value * 1000
            cFlav18Ml.Text = CStr(CurrencySymbol & cFlav18l.Value * 1000)
        End If
    End Sub

    Private Sub cFlav19l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav19l.TextChanged
        If cFlav19l.Value > 0 Then
            cFlav19Ml.Value = cFlav19l.Value * 1000
            cFlav19Ml.Text = CStr(CurrencySymbol & cFlav19l.Value * 1000)
        End If
    End Sub

    ''' <summary>
    ''' The last pair, flavor 20, whose caption sits in Label18 because of the reversed label
    ''' mapping in IS_Load.
    ''' </summary>
    Private Sub cFlav20l_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFlav20l.TextChanged
        If cFlav20l.Value > 0 Then
            cFlav20Ml.Value = cFlav20l.Value * 1000
            cFlav20Ml.Text = CStr(CurrencySymbol & cFlav20l.Value * 1000)
        End If
    End Sub
End Class
