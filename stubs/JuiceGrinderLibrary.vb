' Stand-in for JuiceGrinder.Library, a companion assembly of the product that can't be had here. The
' batch production sheet Y takes from it its localized texts (L.Strings) and the name the program
' is licensed to (CryoLicenser.NameLicensed). The texts live in that assembly's resources, which
' are not here, so reading one fails; and as the licence stand-in validates no licence, the program
' is licensed to no one.
Namespace JuiceGrinder.Library

    Public NotInheritable Class L
        ''' <summary>The localized text of the given number, with any values put in its placeholders.</summary>
        Public Shared Function Strings(number As Integer, ParamArray values As Object()) As String
            Throw New InvalidOperationException("The texts of JuiceGrinder.Library are not available; text " & number & " can't be read.")
        End Function
    End Class

    Public NotInheritable Class CryoLicenser
        ''' <summary>The name the program is licensed to: none, as no licence is valid here.</summary>
        Public Shared ReadOnly Property NameLicensed As String
            Get
                Return String.Empty
            End Get
        End Property
    End Class

End Namespace
