' A form that collects ingredients into a BindingList shown in a grid and refreshes the mix
' readouts from the shared Ingredient object after every add or remove. On Calculate, it works out
' how many mL of PG/VG or of nicotine base to add to reach the desired nicotine level. Calculate
' is enabled only while the grid has rows.
Imports System.ComponentModel

Public NotInheritable Class QA
    ''' <summary>
    ''' Bound as the grid's DataSource, so adding or removing items here also updates the grid's
    ''' rows.
    ''' </summary>
    Private IngredientsList As New BindingList(Of NA)
    ''' <summary>
    ''' A single instance that NA.SetValues refills in place on each RedefineText; btnCalculate and
    ''' both calculation methods read it.
    ''' </summary>
    Dim Ingredient As NA = New NA

    Public Sub New()
        InitializeComponent()
        dtaGrid.AutoGenerateColumns = False
        dtaGrid.DataSource = IngredientsList
        ' Runs the PG clamp once so the initial PG and VG values already sum to 100 or less.
        numPGPct_ValueChanged(Nothing, EventArgs.Empty)
        ' The list is still empty here, so this leaves Calculate disabled until the first row
        ' arrives.
        IngredientsForm_AutoTextFix()
        RedefineText()
    End Sub

    Private Sub QA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The resizable layout unlocks sizing and applies DPI scaling only when that is also
        ' enabled. Otherwise the form auto-sizes as a fixed dialog.
        If My.Settings.ResizableForms Then
            Me.AutoSize = False
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            Resizer1.MinimumWindowSize = New Size(387, 337)
            Resizer1.Enabled = True
            If My.Settings.ScaleResizableForms Then
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
                Utilities.ApplyDpiScaling(Me)
            End If
        Else
            Me.AutoSize = True
            Resizer1.Enabled = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim TempIngredient As New NA(txtIngName.Text, numNicLevel.Value, numPGPct.Value, numVGPct.Value, numVolML.Value)
        IngredientsList.Add(TempIngredient)
        RedefineText()
    End Sub

    Private Sub RedefineText()
        ' Every readout below comes from Ingredient, so this refill must run first.
        NA.SetValues(Ingredient, IngredientsList)
        txtNicLevel.Text = Ingredient.Nicotine.ToString("n3")
        txtPGLevel.Text = Ingredient.PG.ToString("n1")
        txtVGLevel.Text = Ingredient.VG.ToString("n1")
        txtVolMl.Text = Ingredient.Volume.ToString("n3")
        ' Mono raises no RowsAdded for rows that come from the bound list, so the Calculate
        ' button follows the list here too.
        IngredientsForm_AutoTextFix()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click

        ' The order matters. A lower target means diluting. An equal target only gets a notice. A
        ' higher target is possible only when the base is stronger than the target. Anything else
        ' ends in the error branch.
        If numDesiredNicMg.Value < Ingredient.Nicotine Then
            WarningTimerDec()
        ElseIf numDesiredNicMg.Value = Ingredient.Nicotine Then
            Dim MyIgnore As DialogResult = MessageBox.Show("The desired ending nicotine is the same as the current.  Limited valid results.", "Calculator", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        ElseIf numChgNicBaseMl.Value > numDesiredNicMg.Value Then
            WarningTimerInc()
        Else
            Dim MyIgnore As DialogResult = MessageBox.Show("You entered the ending nic level higher than the nic base added, thus the results are not possible.", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Exit Sub
        End If


    End Sub

    Private Sub IngredientsForm_AutoTextFix()
        If dtaGrid.Rows.Count = 0 Then
            btnCalculate.Enabled = False
        Else
            btnCalculate.Enabled = True
        End If
    End Sub



    Private Sub numPGPct_ValueChanged(sender As Object, e As EventArgs) Handles numPGPct.ValueChanged
        ' Example: with PG at 70, entering VG 50 makes the sum 120, so the handler resets VG to
        ' 30. Setting VG fires that handler again, but the sum is now 100, so it stops there.
        If (numPGPct.Value + numVGPct.Value) > 100 Then
            numVGPct.Value = (100 - numPGPct.Value)
        End If
    End Sub

    Private Sub numVGPct_ValueChanged(sender As Object, e As EventArgs) Handles numVGPct.ValueChanged
        If (numPGPct.Value + numVGPct.Value) > 100 Then
            numPGPct.Value = (100 - numVGPct.Value)
        End If
    End Sub

    Private Sub WarningTimerDec()
        Try
            ' This works out to V × (current − desired) / desired. For 30 mL at 6 mg aiming for 3
            ' mg, that is (90 − 180) / −3 = 30 mL of PG/VG. A desired level of 0 divides the
            ' Decimal by zero and lands in the first Catch.
            Dim CalcdResult As Decimal = ((numDesiredNicMg.Value * Ingredient.Volume) - (Ingredient.Nicotine * Ingredient.Volume)) / (0 - numDesiredNicMg.Value)
            txtAddNicBaseMl.Text = "0.0"
            txtAddPGorVG.Text = CalcdResult.ToString("n3")
        Catch dx As DivideByZeroException
            MsgBox("Change to decrease nic level entered translates to infinity, which does not work." & vbNewLine & vbNewLine & "Please see the log file for more information.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Something didnt work.  More info about this error is in the log file.", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WarningTimerInc()
        Dim CalcdNicAmount As Decimal

        ' Nicotine base of strength numChgNicBaseMl raises the mix to the desired level: V ×
        ' (desired − current) / (base − desired).
        CalcdNicAmount = ((numDesiredNicMg.Value * Ingredient.Volume) - (Ingredient.Nicotine * Ingredient.Volume)) / (numChgNicBaseMl.Value - numDesiredNicMg.Value)
        txtAddNicBaseMl.Text = CalcdNicAmount.ToString("n3")
        txtAddPGorVG.Text = "0.0"

    End Sub

    Private Sub dtaGrid_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dtaGrid.RowsAdded
        IngredientsForm_AutoTextFix()
    End Sub

    Private Sub dtaGrid_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dtaGrid.RowsRemoved
        IngredientsForm_AutoTextFix()
    End Sub

    Private Sub dtaGrid_SelectionChanged(sender As Object, e As EventArgs) Handles dtaGrid.SelectionChanged
        If dtaGrid.SelectedRows.Count > 0 Then
            btnRemove.Enabled = True

        Else
            btnRemove.Enabled = False
        End If
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If dtaGrid.SelectedRows.Count <> 0 Then

            ' The selected row's DataBoundItem is the NA object itself, so removing it from the
            ' list also removes the row through the binding.
            Dim z As Boolean = IngredientsList.Remove(DirectCast(dtaGrid.SelectedRows(0).DataBoundItem, NA))
            ' Recomputes the totals from the smaller list and updates Calculate's enabled state to
            ' match.
            RedefineText()
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("confusion", Me, "go")
    End Sub
End Class
