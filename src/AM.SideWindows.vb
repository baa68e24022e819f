Partial Public NotInheritable Class AM

    ''' <summary>
    ''' The flavour row (1 to 20) whose fields the inventory pick-list UA fills with the chosen
    ''' ingredient. Nothing in the main window's built code sets it yet.
    ''' </summary>
    Public ActiveIngredientIndex As Integer

End Class
