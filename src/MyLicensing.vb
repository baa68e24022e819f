Imports LogicNP.CryptoLicensing

Namespace MyLicensing

    ''' <summary>
    ''' The program's licence state.
    ''' </summary>
    Friend NotInheritable Class Licensing

        ''' <summary>
        ''' True while no licence validates: the program then runs as a demo.
        ''' </summary>
        Friend Shared ReadOnly Property IsDemo As Boolean
            Get
                Using license As New CryptoLicense()
                    Return license.Status <> LicenseStatus.Valid
                End Using
            End Get
        End Property

    End Class

End Namespace
