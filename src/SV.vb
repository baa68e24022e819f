Option Compare Text

Public NotInheritable Class SV

#Region "Constructor for Calculator"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

#End Region 'Constructor

#Region "Button Event Handlers"

    ''' <summary>
    ''' Event handler for <c>Calculate</c> button.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If Val(Me.Volts.Text) > 0 Then
            If Val(Me.Ohms.Text) > 0 Then
                Me.Watts.Text = Helpers.RoundValue(CStr(Val(Me.Volts.Text) * Val(Me.Volts.Text) / Val(Me.Ohms.Text)), 2) 'Watts = ( Volts * Volts ) / Ohms
            End If
        End If

        If Val(Me.Volts.Text) > 0 Then
            If Val(Me.Amps.Text) > 0 Then
                Me.Watts.Text = Helpers.RoundValue(CStr(Val(Me.Volts.Text) * Val(Me.Amps.Text)), 2) 'Watts = Volts * Amps
            End If
        End If

        If Val(Me.Ohms.Text) > 0 Then
            If Val(Me.Amps.Text) > 0 Then
                Me.Watts.Text = Helpers.RoundValue(CStr(Val(Me.Ohms.Text) * (Val(Me.Amps.Text) * Val(Me.Amps.Text))), 2) 'Watts = Ohms * ( Amps * Amps )
            End If
        End If

        If Val(Me.Amps.Text) > 0 Then
            If Val(Me.Ohms.Text) > 0 Then
                Me.Volts.Text = Helpers.RoundValue(CStr(Val(Me.Ohms.Text) * Val(Me.Amps.Text)), 2) 'Volts = Ohms * Amps
            End If
        End If

        If Val(Me.Amps.Text) > 0 Then
            If Val(Me.Watts.Text) > 0 Then
                Me.Volts.Text = Helpers.RoundValue(CStr(Val(Me.Watts.Text) / Val(Me.Amps.Text)), 2) 'Volts = Watts / Amps
            End If
        End If

        If Val(Me.Watts.Text) > 0 Then
            If Val(Me.Ohms.Text) > 0 Then
                Me.Volts.Text = Helpers.RoundValue(CStr(Math.Sqrt(Val(Me.Watts.Text) * Val(Me.Ohms.Text))), 2) 'Volts = Sqrt( Watts * Ohms )
            End If
        End If

        If Val(Me.Volts.Text) > 0 Then
            If Val(Me.Watts.Text) > 0 Then
                Me.Ohms.Text = Helpers.RoundValue(CStr(Val(Me.Volts.Text) * Val(Me.Volts.Text) / Val(Me.Watts.Text)), 2) 'Ohms = ( Volts * Volts ) / Watts
            End If
        End If

        If Val(Me.Volts.Text) > 0 Then
            If Val(Me.Amps.Text) > 0 Then
                Me.Ohms.Text = Helpers.RoundValue(CStr(Val(Me.Volts.Text) / Val(Me.Amps.Text)), 2) 'Ohms = Volts / Amps
            End If
        End If

        If Val(Me.Watts.Text) > 0 Then
            If Val(Me.Amps.Text) > 0 Then
                Me.Ohms.Text = Helpers.RoundValue(CStr(Val(Me.Watts.Text) / (Val(Me.Amps.Text) * Val(Me.Amps.Text))), 2) 'Ohms = Watts / ( Amps * Amps )
            End If
        End If

        If Val(Me.Watts.Text) > 0 Then
            If Val(Me.Volts.Text) > 0 Then
                Me.Amps.Text = Helpers.RoundValue(CStr(Val(Me.Watts.Text) / Val(Me.Volts.Text)), 2) 'Amps = Watts / Volts
            End If
        End If

        If Val(Me.Volts.Text) > 0 Then
            If Val(Me.Ohms.Text) > 0 Then
                Me.Amps.Text = Helpers.RoundValue(CStr(Val(Me.Volts.Text) / Val(Me.Ohms.Text)), 2) 'Amps = Volts / Ohms
            End If
        End If

        If Val(Me.Watts.Text) > 0 Then
            If Val(Me.Ohms.Text) > 0 Then
                Me.Amps.Text = CStr(Math.Sqrt(Val(Me.Watts.Text) / Val(Me.Ohms.Text))) 'Amps = Sqrt( Watts / Ohms )
            End If
        End If

        Me.History.Items.Add("W" & Me.Watts.Text & "V" & Me.Volts.Text & "O" & Me.Ohms.Text & "A" & Me.Amps.Text)

    End Sub

    ''' <summary>
    ''' Event handler for <c>Clear All</c> button.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Me.Watts.Text = CStr(0)
        Me.Volts.Text = CStr(0)
        Me.Ohms.Text = CStr(0)
        Me.Amps.Text = CStr(0)

    End Sub

    ''' <summary>
    ''' Event handler for <c>Button3</c>; closes the form.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Me.Close()

    End Sub

#End Region 'Button Event Handlers

#Region "Text Event Handlers"

    ''' <summary>
    ''' Event handler for <c>Watts</c> textbox.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Watts_Text(sender As Object, e As EventArgs) Handles Watts.TextChanged

        If Me.Watts.Text = "" Then
            Me.Watts.Text = "none"
        End If

    End Sub

    ''' <summary>
    ''' Event handler for <c>Volts</c> textbox.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Volts_Text(sender As Object, e As EventArgs) Handles Volts.TextChanged

        If Me.Volts.Text = "" Then
            Me.Volts.Text = "none"
        End If

    End Sub

    ''' <summary>
    ''' Event handler for <c>Ohms</c> textbox.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Ohms_Text(sender As Object, e As EventArgs) Handles Ohms.TextChanged

        If Me.Ohms.Text = Nothing Then
            Me.Ohms.Text = "none"
        End If

    End Sub

    ''' <summary>
    ''' Event handler for <c>Amps</c> textbox.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Amps_Text(sender As Object, e As EventArgs) Handles Amps.TextChanged

        If Me.Amps.Text = "" Then
            Me.Amps.Text = "none"
        End If

    End Sub

#End Region 'Text Even Handlers

#Region "Form Event Handlers"

    ''' <summary>
    ''' Called when a key has been pressed.  Suppresses the ESC key character
    ''' when the matching setting is enabled.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Form_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        If My.Settings.SuppressEscapeKey Then
            If Asc(e.KeyChar) = Keys.Escape Then
                e.KeyChar = ChrW(0)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Event handler for the form load event.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The <c>EventArgs</c> used to handle the event.</param>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.AcceptButton = Me.Button1

        Me.CancelButton = Me.Button3

    End Sub

    ''' <summary>
    ''' Event handler for the <c>LinkLabel2</c> label control.
    ''' </summary>
    ''' <param name="sender">The object sending the event.</param>
    ''' <param name="e">The EventArgs used to handle the event.</param>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Utilities.ShowHelp("Calculators", Me, "VoltsAmpsWattsOhms")
        System.Windows.Forms.Cursor.Clip = New System.Drawing.Rectangle(0, 0, 0, 0)

    End Sub

#End Region 'Form Event Handlers

#Region "List Event Handlers"

    Private Sub History_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles History.DoubleClick

        If Me.History.Items.Count <> 0 Then
            Dim s As String = CStr(History.SelectedItem)
            If s <> "" Then
                Clipboard.SetText(s)
            End If
        Else
            Beep()
        End If

    End Sub

    Private Sub History_Hover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles History.MouseHover

        Me.History.Text = String.Empty

    End Sub

    Private Sub History_Exited(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles History.MouseLeave
    End Sub


#End Region 'List Event Handlers

#Region "Context Menu Event Handlers"

    Private Sub ClearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem.Click

        If Me.History.Items.Count <> 0 Then
            If History.SelectedItem Is Nothing Then
                MsgBox("Please select an item to clear.", MsgBoxStyle.Exclamation, String.Empty)
            Else
                History.Items.Remove(History.SelectedItem)
            End If
        Else
            Beep()
        End If

    End Sub

    Private Sub ClearAll_Click(sender As Object, e As EventArgs) Handles ClearAllToolStripMenuItem.Click

        If Me.History.Items.Count <> 0 Then
            History.Items.Clear()
        Else
            Beep()
        End If

    End Sub

#End Region 'Context Menu Event Handlers

End Class
