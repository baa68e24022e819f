''' <summary>
''' Works out, from the numeric inputs on the form, how long a stock lasts and how much is needed
''' for a chosen period. rateOfConsumption_CalculateRateFields runs three steps in a fixed order.
''' The first stores a per-day figure in TanksInLiters, and the other two read it, so they must run
''' after it. Loading the form, the Calculate button and each of the three combo boxes all rerun the
''' three steps. Each step catches its own errors, logs them under its own code and shows a message
''' box.
''' </summary>
Public NotInheritable Class IW
    ''' <summary>
    ''' Vaping rate, after the index 0 multiplier, divided by numOnHand; read only to derive
    ''' TanksInLiters.
    ''' </summary>
    Private lastLVA As Double
    ''' <summary>
    ''' Per-day amount read by CalculateTime and CalculateNicotineToPurchase; 0 makes CalculateTime
    ''' report "Won't last".
    ''' </summary>
    Private TanksInLiters As Double

    Private Sub round_calculator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Common.Globals.ShowInventory Then
            btnInsertFromInventory.Visible = True
        Else
            btnInsertFromInventory.Visible = False
        End If

        If My.Settings.ScaleResizableForms Then
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
            Utilities.ApplyDpiScaling(Me)
        End If

        ' Each assignment that changes an index fires that combo's handler, which reruns the
        ' calculations; the call below makes sure they run at least once.
        cboUsageRate.SelectedIndex = 0
        cboInvType.SelectedIndex = 0
        cboToLast.SelectedIndex = 0

        rateOfConsumption_CalculateRateFields(Nothing, EventArgs.Empty)
    End Sub

    Private Sub CalculateJuiceConsumptionPerMonth()
        Try
            Dim rate As Decimal = numVapingRate.Value

            ' Only index 0 scales the rate by 7; other indexes use it as entered.
            If cboUsageRate.SelectedIndex = 0 Then rate *= 7

            ' This is Decimal division, so a zero numOnHand throws and is caught below, and both
            ' fields keep their earlier values. Example: rate 5 at index 0 becomes 35, and 35 / 7
            ' on hand gives 5.
            lastLVA = CDbl(rate / numOnHand.Value)

            ' A zero nic level would make the Double division below non-finite, so TanksInLiters
            ' is set to 0 instead.
            If numJuiceNicLevel.Value <= 0 Then
                TanksInLiters = 0.0
                Return
            End If

            ' Continuing the example, 5 / 2 gives 2.5 per day.
            TanksInLiters = lastLVA / CDbl(numJuiceNicLevel.Value)

        Catch ex As Exception
            Utilities.LogError("Err26", ex)

            Dim bad As MsgBoxResult = MsgBox("An error occurred: " & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CalculateTime()
        Try
            If TanksInLiters = 0 Then
                labelYears.Text = "Won't last"
                labelMonths.Text = "Won't last"
                labelDays.Text = "Won't last"

                Return
            End If

            Dim lQuatity As Double = CDbl(numNiconHand.Value)

            ' Index 1 multiplies the quantity by 1000 before dividing, so 1 becomes 1000.
            If cboInvType.SelectedIndex = 1 Then lQuatity *= 1000

            ' Example: 100 on hand / 2.5 gives 40 days, 5.71 weeks, 1.33 months and 0.11 years.
            Dim nDays = lQuatity / TanksInLiters
            Dim nMonths = nDays / 30
            Dim nYears = nDays / 365
            Dim nWeeks = nDays / 7

            labelDays.Text = nDays.ToString("#,##0.00") & " Days"
            labelWeeks.Text = nWeeks.ToString("#,##0.00") & " Weeks"
            labelMonths.Text = nMonths.ToString("#,##0.00") & " Months"
            labelYears.Text = nYears.ToString("#,##0.00") & " Years"
        Catch ex As Exception
            Utilities.LogError("Err27", ex)

            Dim bad As MsgBoxResult = MsgBox("An error occurred: " & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CalculateNicotineToPurchase()
        Try
            Dim nDays = CDbl(numToLast.Value)

            ' Weeks count as 7 days, months as 30 and years as 365, the same as in CalculateTime.
            If cboToLast.SelectedIndex = 1 Then
                nDays *= 7
            ElseIf cboToLast.SelectedIndex = 2 Then
                nDays *= 30
            ElseIf cboToLast.SelectedIndex = 3 Then
                nDays *= 365
            End If

            ' Example: 2 at index 1 is 14 days, and 14 × 2.5 gives 35, shown as 35.00 ml and 0.04
            ' L.
            Dim ConsumptionForNDays = nDays * TanksInLiters
            Dim ConsumptionInML = (ConsumptionForNDays / 1000)

            lblMLNeeded.Text = ConsumptionForNDays.ToString("#,##0.00") & " ml"
            lblLNeeded.Text = ConsumptionInML.ToString("#,##0.00") & " L"
        Catch ex As Exception
            Utilities.LogError("Err28", ex)

            Dim bad As MsgBoxResult = MsgBox("An error occurred: " & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub rateOfConsumption_CalculateRateFields(sender As Object, e As EventArgs)
        ' The last two steps read TanksInLiters as written by the first, so this order must be
        ' kept.
        CalculateJuiceConsumptionPerMonth()

        CalculateTime()

        CalculateNicotineToPurchase()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        rateOfConsumption_CalculateRateFields(Nothing, EventArgs.Empty)
    End Sub

    Private Sub HelpLbl_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HelpLbl.LinkClicked
        Utilities.ShowHelp("https://help.example/calculators", Me, "Calculator Help")
        Cursor.Clip = New Rectangle(248, 10, 328, 464)
    End Sub

    Private Sub cboUsageRate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboUsageRate.SelectedIndexChanged
        rateOfConsumption_CalculateRateFields(Nothing, EventArgs.Empty)
    End Sub

    Private Sub cboInventoryType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboInvType.SelectedIndexChanged
        rateOfConsumption_CalculateRateFields(Nothing, EventArgs.Empty)
    End Sub

    Private Sub cboNewUsageRate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToLast.SelectedIndexChanged
        rateOfConsumption_CalculateRateFields(Nothing, EventArgs.Empty)
    End Sub

    Private Sub btnInsertFromInventory_Click(sender As Object, e As EventArgs) Handles btnInsertFromInventory.Click
        Try
            ' Reads the first row only; an empty table throws, and the error is logged and shown
            ' below.
            Dim vInventoryNicLevel As Object = Common.Globals.Database.Tables("MyVolume").Rows(0)(".MyDevice.Inventory.Nic_Level")

            ' A null cell leaves the current quantity unchanged. A value outside the control's
            ' range throws and is reported the same way.
            If Not IsDBNull(vInventoryNicLevel) Then
                numNiconHand.Value = CDec(vInventoryNicLevel)
            End If
        Catch ex As Exception
            Utilities.LogError("Err33", ex)

            Dim bad As MsgBoxResult = MsgBox("An error occured trying to insert from your inventory: " & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnInsertFromInventory_Resize(sender As Object, e As EventArgs) Handles btnInsertFromInventory.Resize
        ' Copies the resource image and scales it to a square 8 pixels smaller than the button's
        ' height, aligned left, so the icon follows the button's size.
        Dim vImage As Bitmap = New Bitmap(My.Resources.inventory)

        Dim vImage2 As Bitmap = New Bitmap(vImage,
            CInt(sender.Height - 8),
            CInt(sender.Height - 8))

        sender.Image = vImage2
        sender.ImageAlign = ContentAlignment.MiddleLeft
    End Sub
End Class
