' Stand-in for LogicNP CryptoLicensing, which can't be had here. It validates no licence: every
' licence it holds stays unvalidated, so each licence check of the program stays in force.
' Only the members the program uses are here.
Namespace LogicNP.CryptoLicensing

    Public Enum LicenseStatus
        Valid
        NotValidated
    End Enum

    Public Class CryptoLicense
        Implements IDisposable

        Public ReadOnly Property Status As LicenseStatus = LicenseStatus.NotValidated

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
