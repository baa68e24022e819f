''' <summary>
''' The cost entry screen that the Batches window opens: the user enters a batch's costs, markup
''' and marked-up prices, and the Batches window copies them into the focused cost row. No other
''' window of the program is it under any name; only what the Batches window reads is here.
''' </summary>
Public NotInheritable Class EnterCostScreen
    Inherits Form

    Friend WithEvents TextEditRawMaterialCost As New DevExpress.XtraEditors.TextEdit()
    Friend WithEvents TextEditBulkProductionCost As New DevExpress.XtraEditors.TextEdit()
    Friend WithEvents TextEditFinishingOpsCost As New DevExpress.XtraEditors.TextEdit()
    Friend WithEvents TextEditTotalOpsCost As New DevExpress.XtraEditors.TextEdit()
    Friend WithEvents SpinEditMarkup As New DevExpress.XtraEditors.SpinEdit()
    Friend WithEvents TextEditMarkedUpBatch As New DevExpress.XtraEditors.TextEdit()
    Friend WithEvents TextEditMarkedUpBottle As New DevExpress.XtraEditors.TextEdit()

    Public Sub New()
        Text = "Enter Costs"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Dim boxes As Control() = {TextEditRawMaterialCost, TextEditBulkProductionCost, TextEditFinishingOpsCost, TextEditTotalOpsCost, SpinEditMarkup, TextEditMarkedUpBatch, TextEditMarkedUpBottle}
        Dim captions As String() = {"Raw Material Cost", "Bulk Production Cost", "Finishing Ops Cost", "Total Ops Cost", "Markup", "Marked Up Batch", "Marked Up Bottle"}
        For i As Integer = 0 To boxes.Length - 1
            Controls.Add(New Label With {.Text = captions(i), .Location = New Point(12, 15 + 32 * i), .AutoSize = True})
            boxes(i).SetBounds(150, 12 + 32 * i, 125, 20)
            Controls.Add(boxes(i))
        Next
        ClientSize = New Size(290, 20 + 32 * boxes.Length)
    End Sub

End Class
