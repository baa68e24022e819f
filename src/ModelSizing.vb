' Computes how much concentrate, or how much diluent, to add to an existing volume so its
' percentage reaches a target, and shows the amount rounded to two places. Button1 reads the three
' inputs and first tries adding concentrate; if that would need a negative amount, it switches to
' the diluent case. The load handler binds Enter and Escape to the two buttons.
Imports A.V.L

Public NotInheritable Class ModelSizing
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim InvalidInput As Boolean = False
        Dim CurrentFraction As Decimal = Me.CurrentPct.Value / 100D
        Dim ExistingAmount As Decimal = Me.ExistingMl.Value
        Dim DesiredFraction As Decimal = Me.DesiredPct.Value / 100D
        Dim AddAmount As New Decimal(0)
        If DesiredFraction <> 1D Then
            ' Solves (c·V + x)/(V + x) = d for an added amount x of pure concentrate; e.g. c=0.2,
            ' d=0.5, V=100 gives (50−20)/0.5 = 60, and 80/160 = 0.5. A 100% target has no finite
            ' answer, so it is flagged invalid.
            AddAmount = (DesiredFraction * ExistingAmount - CurrentFraction * ExistingAmount) / (1D - DesiredFraction)
        Else
            InvalidInput = True
        End If
        Dim AddingConcentrate As Boolean = True
        If AddAmount < 0D Then
            AddingConcentrate = False
            ' Flipping both fractions treats the diluent as the concentrate; c=0.5, d=0.2, V=100
            ' first yields −37.5, then (80−50)/0.2 = 150, and 50/250 = 0.2.
            CurrentFraction = 1D - CurrentFraction
            DesiredFraction = 1D - DesiredFraction
            If DesiredFraction <> 1D Then
                AddAmount = (DesiredFraction * ExistingAmount - CurrentFraction * ExistingAmount) / (1D - DesiredFraction)
            Else
                InvalidInput = True
            End If
        End If
        ' If the amount is still negative after the flip, no amount reaches the target.
        If AddAmount < 0D Then
            InvalidInput = True
        End If
        If InvalidInput Then
            Dim Result As MsgBoxResult = MsgBox("", MsgBoxStyle.OkOnly, Application.ProductName)
            Me.DesiredPct.Value = 0D
        Else
            If Not AddingConcentrate Then
                Me.AddWhat.Text = ""
            Else
                Me.AddWhat.Text = "mL"
            End If
            Me.AddThis.Text = CStr(Math.Round(AddAmount, 2)) & ""
            ' This second result is the amount multiplied by NumericUpDown1's value.
            Me.AddThisG.Text = CStr(Math.Round(AddAmount * Me.NumericUpDown1.Value, 2)) & ""
        End If
    End Sub

    Private Sub ModelSizing_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.DisableEnterKey Then
            If e.KeyChar = ChrW(13) Then
                ' Replacing a carriage return with NUL swallows Enter when the setting asks for
                ' it.
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub ModelSizing_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Enter then runs the calculation and Escape closes the form.
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        If My.Settings.ScaleResizableForms Then
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.PerformAutoScale()
        End If
    End Sub

    Private Sub ExistingMl_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExistingMl.TextChanged
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("", Me, "")
        Cursor.Clip = New Rectangle(798, 209, 503, 125)
    End Sub
End Class
