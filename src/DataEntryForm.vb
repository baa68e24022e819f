''' <summary>
''' The batch data-entry screen that the Batches window opens: the user enters the batch quantity
''' and the number of bottles, and the Batches window copies them into the focused batch row. No
''' other window of the program is it under any name; only what the Batches window reads is here.
''' </summary>
Public NotInheritable Class DataEntryForm
    Inherits Form

    Friend WithEvents SpinEditBatchQuantity As New DevExpress.XtraEditors.SpinEdit()
    Friend WithEvents TextBoxTotalBottles As New TextBox()

    Public Sub New()
        Text = "Batch Data Entry"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(260, 80)
        Controls.Add(New Label With {.Text = "Batch Quantity", .Location = New Point(12, 15), .AutoSize = True})
        SpinEditBatchQuantity.SetBounds(120, 12, 125, 20)
        Controls.Add(SpinEditBatchQuantity)
        Controls.Add(New Label With {.Text = "Total Bottles", .Location = New Point(12, 47), .AutoSize = True})
        TextBoxTotalBottles.SetBounds(120, 44, 125, 20)
        Controls.Add(TextBoxTotalBottles)
    End Sub

End Class
