''' <summary>
''' Placing and styling a window before it is shown, as the windows carried over from the first
''' version of the program call them.
''' </summary>
Friend Module FormStyle

    ''' <summary>
    ''' Centres a window on the screen that shows it and puts the focus on its main button.
    ''' </summary>
    Friend Sub CenterForm(form As Form, mainButton As Button)
        Dim area As Rectangle = Screen.FromControl(form).WorkingArea
        form.Location = New Point(area.Left + (area.Width - form.Width) \ 2, area.Top + (area.Height - form.Height) \ 2)
        mainButton.Select()
    End Sub

    ''' <summary>
    ''' Gives a window's buttons the system look, and makes the main button the one Enter presses.
    ''' </summary>
    Friend Sub StyleFormButtons(form As Form, mainButton As Button)
        For Each b As Button In form.Controls.OfType(Of Button)()
            b.UseVisualStyleBackColor = True
        Next
        form.AcceptButton = mainButton
    End Sub

End Module
