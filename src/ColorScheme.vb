''' <summary>
''' The colours the program's own controls are drawn in.
''' </summary>
Friend NotInheritable Class ColorScheme

    ''' <summary>The main colour: a line's dark half.</summary>
    Friend Shared ReadOnly PrimaryColor As Color = SystemColors.ControlDark
    ''' <summary>A line's light half.</summary>
    Friend Shared ReadOnly White As Color = Color.White

End Class
