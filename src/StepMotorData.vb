''' <summary>
''' The Step Motor data that the Step Motor Testing window SM charts: twenty named steps, each
''' with its step count, and four stall values, as text boxes the user fills in.
''' </summary>
Public NotInheritable Class StepMotorData
    Inherits System.Windows.Forms.Form

    Friend ReadOnly TextBoxStepName1 As New TextBox()
    Friend ReadOnly TextBoxStepName2 As New TextBox()
    Friend ReadOnly TextBoxStepName3 As New TextBox()
    Friend ReadOnly TextBoxStepName4 As New TextBox()
    Friend ReadOnly TextBoxStepName5 As New TextBox()
    Friend ReadOnly TextBoxStepName6 As New TextBox()
    Friend ReadOnly TextBoxStepName7 As New TextBox()
    Friend ReadOnly TextBoxStepName8 As New TextBox()
    Friend ReadOnly TextBoxStepName9 As New TextBox()
    Friend ReadOnly TextBoxStepName10 As New TextBox()
    Friend ReadOnly TextBoxStepName11 As New TextBox()
    Friend ReadOnly TextBoxStepName12 As New TextBox()
    Friend ReadOnly TextBoxStepName13 As New TextBox()
    Friend ReadOnly TextBoxStepName14 As New TextBox()
    Friend ReadOnly TextBoxStepName15 As New TextBox()
    Friend ReadOnly TextBoxStepName16 As New TextBox()
    Friend ReadOnly TextBoxStepName17 As New TextBox()
    Friend ReadOnly TextBoxStepName18 As New TextBox()
    Friend ReadOnly TextBoxStepName19 As New TextBox()
    Friend ReadOnly TextBoxStepName20 As New TextBox()
    Friend ReadOnly TextBoxStep1 As New TextBox()
    Friend ReadOnly TextBoxStep2 As New TextBox()
    Friend ReadOnly TextBoxStep3 As New TextBox()
    Friend ReadOnly TextBoxStep4 As New TextBox()
    Friend ReadOnly TextBoxStep5 As New TextBox()
    Friend ReadOnly TextBoxStep6 As New TextBox()
    Friend ReadOnly TextBoxStep7 As New TextBox()
    Friend ReadOnly TextBoxStep8 As New TextBox()
    Friend ReadOnly TextBoxStep9 As New TextBox()
    Friend ReadOnly TextBoxStep10 As New TextBox()
    Friend ReadOnly TextBoxStep11 As New TextBox()
    Friend ReadOnly TextBoxStep12 As New TextBox()
    Friend ReadOnly TextBoxStep13 As New TextBox()
    Friend ReadOnly TextBoxStep14 As New TextBox()
    Friend ReadOnly TextBoxStep15 As New TextBox()
    Friend ReadOnly TextBoxStep16 As New TextBox()
    Friend ReadOnly TextBoxStep17 As New TextBox()
    Friend ReadOnly TextBoxStep18 As New TextBox()
    Friend ReadOnly TextBoxStep19 As New TextBox()
    Friend ReadOnly TextBoxStep20 As New TextBox()
    Friend ReadOnly TextBoxStall1 As New TextBox()
    Friend ReadOnly TextBoxStall2 As New TextBox()
    Friend ReadOnly TextBoxStall3 As New TextBox()
    Friend ReadOnly TextBoxStall4 As New TextBox()

    Public Sub New()
        Dim names As TextBox() = {TextBoxStepName1, TextBoxStepName2, TextBoxStepName3, TextBoxStepName4, TextBoxStepName5,
                                  TextBoxStepName6, TextBoxStepName7, TextBoxStepName8, TextBoxStepName9, TextBoxStepName10,
                                  TextBoxStepName11, TextBoxStepName12, TextBoxStepName13, TextBoxStepName14, TextBoxStepName15,
                                  TextBoxStepName16, TextBoxStepName17, TextBoxStepName18, TextBoxStepName19, TextBoxStepName20}
        Dim steps As TextBox() = {TextBoxStep1, TextBoxStep2, TextBoxStep3, TextBoxStep4, TextBoxStep5,
                                  TextBoxStep6, TextBoxStep7, TextBoxStep8, TextBoxStep9, TextBoxStep10,
                                  TextBoxStep11, TextBoxStep12, TextBoxStep13, TextBoxStep14, TextBoxStep15,
                                  TextBoxStep16, TextBoxStep17, TextBoxStep18, TextBoxStep19, TextBoxStep20}
        Dim stalls As TextBox() = {TextBoxStall1, TextBoxStall2, TextBoxStall3, TextBoxStall4}
        SuspendLayout()
        ' Two columns of ten steps: the step's name, then its count.
        For i As Integer = 0 To 19
            Dim x As Integer = 12 + (i \ 10) * 300
            Dim y As Integer = 12 + (i Mod 10) * 28
            Controls.Add(New Label With {.Text = "Step " & (i + 1), .Location = New Point(x, y + 3), .AutoSize = True})
            names(i).SetBounds(x + 60, y, 150, 22)
            names(i).Name = "TextBoxStepName" & (i + 1)
            steps(i).SetBounds(x + 215, y, 60, 22)
            steps(i).Name = "TextBoxStep" & (i + 1)
            Controls.Add(names(i))
            Controls.Add(steps(i))
        Next
        ' One row of the four stall values below them.
        For i As Integer = 0 To 3
            Dim x As Integer = 12 + i * 150
            Controls.Add(New Label With {.Text = "Stall " & (i + 1), .Location = New Point(x, 307), .AutoSize = True})
            stalls(i).SetBounds(x + 60, 304, 60, 22)
            stalls(i).Name = "TextBoxStall" & (i + 1)
            Controls.Add(stalls(i))
        Next
        ClientSize = New Size(612, 340)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Step Motor Data"
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
