' Lets the user pick an ingredient from a DevExpress grid filled with the IngredientsInventory
' table, then copies that row's values into controls on the AM form. Form_Load chooses the
' database file from AM.LFA, connects the table adapter to it and fills the dataset, or closes the
' dialog if the file is missing or loading fails. btnInsert_Click reads the focused grid row and
' its dataset row, writes name, manufacturer, Percent and PG/VG values into AM controls selected
' by AM.ActiveIngredientIndex, then closes. Double-clicking the grid runs the same insert, and a
' custom row filter keeps four named products visible.
Option Compare Text

Public NotInheritable Class UA
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' LFA 1 reads the path from AM.UOA, and 2 and 3 read it from AM.NFA; any other value loads
    ''' nothing, leaving the grid empty. Each case logs, shows a message and closes the form when
    ''' the file is missing or the fill throws.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case My.Forms.AM.LFA
            Case 1
                ' The file is checked before connecting, so a missing database gives a warning
                ' instead of an exception from the adapter.
                If My.Computer.FileSystem.FileExists(CStr(AM.UOA & "")) Then
                    Try
                        Me.IngredientsInventoryTableAdapter1.Connection.ConnectionString = CStr("" & AM.UOA & "")
                        Me.IngredientsInventoryTableAdapter1.Fill(Me.InvDBDataset1.IngredientsInventory)
                    Catch ex As Exception
                        Utilities.LogError("", ex)
                        MsgBox("" & ex.Message, MsgBoxStyle.Critical)
                        Me.Close()
                    End Try
                Else
                    Helpers.LogInfo("")
                    MsgBox("", MsgBoxStyle.Exclamation)
                    Me.Close()
                End If
            ' Cases 2 and 3 run the same code against the same path.
            Case 2
                If My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "") Then
                    Try
                        Me.IngredientsInventoryTableAdapter1.Connection.ConnectionString = "" & My.Forms.AM.NFA & ""
                        Me.IngredientsInventoryTableAdapter1.Fill(Me.InvDBDataset1.IngredientsInventory)
                    Catch ex As Exception
                        Utilities.LogError("", ex)
                        MsgBox("" & ex.Message, MsgBoxStyle.Critical)
                        Me.Close()
                    End Try
                Else
                    Helpers.LogInfo("")
                    MsgBox("", MsgBoxStyle.Exclamation)
                    Me.Close()
                End If
            Case 3
                If My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "") Then
                    Try
                        Me.IngredientsInventoryTableAdapter1.Connection.ConnectionString = "" & My.Forms.AM.NFA & ""
                        Me.IngredientsInventoryTableAdapter1.Fill(Me.InvDBDataset1.IngredientsInventory)
                    Catch ex As Exception
                        Utilities.LogError("", ex)
                        MsgBox("" & ex.Message, MsgBoxStyle.Critical)
                        Me.Close()
                    End Try
                Else
                    Helpers.LogInfo("")
                    MsgBox("", MsgBoxStyle.Exclamation)
                    Me.Close()
                End If
        End Select

        ' When WMA is set, the form can be resized down to 600 by 500, can only grow
        ' automatically, and gets DPI scaling; otherwise it is a fixed dialog that sizes itself to
        ' its contents.
        If My.Forms.AM.WMA Then
            Me.AutoSize = False
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            Resizer1.MinimumSize = New Size(600, 500)
            Resizer1.Enabled = True
            Utilities.ApplyDpiScaling(Me)
        Else
            Me.AutoSize = True
            Resizer1.Enabled = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If

        ' Enter runs the insert and Escape closes the dialog through Button1.
        Me.AcceptButton = btnInsert
        Me.CancelButton = Button1
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        If GridView1.SelectedRowsCount <= 0 Then
            MsgBox("Error. Cannot insert record without selecting a record to start from first")
            Exit Sub
        End If
        ' The grid's row handle follows the view's sorted and filtered order, while the dataset's
        ' Rows collection follows source order, so the handle is converted before indexing the
        ' dataset below.
        Dim RowHandle As Integer = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
        Dim CurrUnit As Decimal = 0
        Dim CurrDensity As Decimal = 0
        Dim UnitControlName As String = String.Empty
        Dim DensityControlName As String = String.Empty
        Dim UnitComboBoxName As String = String.Empty
        Dim DensityComboBoxName As String = String.Empty
        Dim TaxExempt As String = String.Empty
        Dim LabelID As String = String.Empty


        Dim currEnum As Integer = 0
        ' Each target control is looked up by a name ending in the active ingredient index, so
        ' only the row the main window reports as active is written.
        currEnum = My.Forms.AM.ActiveIngredientIndex
        UnitControlName = "" & currEnum.ToString()
        DensityControlName = "" & currEnum.ToString()
        UnitComboBoxName = "" & currEnum.ToString()
        DensityComboBoxName = "" & currEnum.ToString()
        TaxExempt = "" & currEnum.ToString()
        LabelID = "" & currEnum.ToString()

        ' If a looked-up control does not exist, setting its Text throws. The Catch then logs it,
        ' shows the message and leaves the dialog open.
        Try
            Dim CurUnitBox As TextBox = DirectCast(My.Forms.AM.GroupBox2.Controls(UnitControlName), TextBox)
            Dim CurDensityBox As TextBox = DirectCast(My.Forms.AM.GroupBox2.Controls(DensityControlName), TextBox)
            Dim CurUnitDesc As TextBox = DirectCast(My.Forms.AM.GroupBox2.Controls(UnitComboBoxName), TextBox)
            Dim CurDensityDesc As TextBox = DirectCast(My.Forms.AM.GroupBox2.Controls(DensityComboBoxName), TextBox)
            Dim CurTaxExempt As CheckBox = DirectCast(My.Forms.AM.GroupBox2.Controls(TaxExempt), CheckBox)
            Dim CurTotalLbl As Label = DirectCast(My.Forms.AM.GroupBox3.Controls(LabelID), Label)

            ' The ingredient name goes to both the AM text box and the AM label.
            CurUnitBox.Text = GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, "IngredientName")
            CurTotalLbl.Text = GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, "IngredientName")

            If Not IsDBNull(GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, "Manufacturer")) Then
                CurUnitBox.Tag = GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, "Manufacturer")
            Else
                CurUnitBox.Tag = ""
            End If

            ' A null Percent becomes an empty string, so the density box keeps whatever text it
            ' already had.
            Dim ConvertedDensity As Object
            If Not IsDBNull(Me.InvDBDataset1.Tables("IngredientsInventory").Rows(RowHandle).Item("Percent")) Then
                ConvertedDensity = Me.InvDBDataset1.Tables("IngredientsInventory").Rows(RowHandle).Item("Percent")
            Else
                ConvertedDensity = ""
            End If

            If ConvertedDensity.ToString <> "" And ConvertedDensity <> Nothing Then
                CurDensityBox.Text = CStr(ConvertedDensity)
            End If

            ' A null PG or VG value counts as zero, like a null Percent above.
            CurrUnit = CDec(If(IsDBNull(Me.InvDBDataset1.Tables("IngredientsInventory").Rows(RowHandle).Item("PGPct")), 0, Me.InvDBDataset1.Tables("IngredientsInventory").Rows(RowHandle).Item("PGPct")))
            CurrDensity = CDec(If(IsDBNull(Me.InvDBDataset1.Tables("IngredientsInventory").Rows(RowHandle).Item("VGPct")), 0, Me.InvDBDataset1.Tables("IngredientsInventory").Rows(RowHandle).Item("VGPct")))

            ' Zero values leave the matching AM box unchanged. For example, PGPct 70 and a null
            ' VGPct write "70" to the unit box, leave the density box untouched and check the
            ' checkbox.
            If CurrUnit = 0 Then
                CurrUnit = 0
            Else
                CurUnitDesc.Text = CStr(CurrUnit)
            End If

            If CurrDensity = 0 Then
                CurrDensity = 0
            Else
                CurDensityDesc.Text = CStr(CurrDensity)
            End If

            ' The checkbox is checked when either PG or VG is nonzero and cleared only when both
            ' are zero.
            If CurrUnit = 0 And CurrDensity = 0 Then
                CurTaxExempt.Checked = False
            Else
                CurTaxExempt.Checked = True
            End If

        Catch ex As Exception
            Utilities.LogError("", ex)
            MsgBox("error." & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

            Exit Sub

        End Try
        ' Reached only when every write succeeded; after an error the dialog stays open so another
        ' row can be chosen.
        Me.Close()


    End Sub

    ''' <summary>
    ''' A double-click goes through the button's handler, so it gets the same selection check and
    ''' error handling.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        btnInsert.PerformClick()
    End Sub

    ''' <summary>
    ''' For rows whose IngredientName matches one of these four values, the row is forced visible,
    ''' and marking it handled bypasses the grid's own filter. Every other row is left to normal
    ''' filtering. Option Compare Text makes these comparisons case-insensitive. The row is read
    ''' through e.ListSourceRow, which indexes the underlying DataView rather than the view's
    ''' display order.
    ''' </summary>
    Private Sub GridView1_RowFilter(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowFilterEventArgs) Handles GridView1.CustomRowFilter
        Dim view As DataView = CType(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).DataSource, DataView)
        If CStr(view.Item(e.ListSourceRow).Item("IngredientName")) = "Tartaric Acid Powder 25kg" Then
            e.Visible = True
            e.Handled = True
        End If
        If CStr(view.Item(e.ListSourceRow).Item("IngredientName")) = "Tartaric Acid Powder 10kg" Then
            e.Visible = True
            e.Handled = True
        End If
        If CStr(view.Item(e.ListSourceRow).Item("IngredientName")) = "Lactic Acid Powder 25kg" Then
            e.Visible = True
            e.Handled = True
        End If
        If CStr(view.Item(e.ListSourceRow).Item("IngredientName")) = "Lactic Acid Powder 1kg" Then
            e.Visible = True
            e.Handled = True
        End If
    End Sub

    Private Sub InvList_Click(sender As Object, e As EventArgs) Handles InvList.Click

    End Sub

    ''' <summary>
    ''' Closes without touching any AM control.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
