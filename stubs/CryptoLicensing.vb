' Stand-in for LogicNP CryptoLicensing, which can't be had here. It validates no licence: every
' licence it holds stays unvalidated, so each licence check of the program stays in force.
' Only the members the program uses are here.
Namespace LogicNP.CryptoLicensing

    Public Enum LicenseStatus
        Valid
        NotValidated
        Expired
    End Enum

    Public Class CryptoLicense
        Implements IDisposable

        Public ReadOnly Property Status As LicenseStatus = LicenseStatus.NotValidated

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Where a licence is kept.</summary>
    Public Enum LicenseStorageMode
        ToFile
    End Enum

    Partial Public Class CryptoLicense

        Public Sub New()
        End Sub

        ''' <summary>A licence kept in storage (a licence file's path), checked with the product's validation key.</summary>
        Public Sub New(storageMode As LicenseStorageMode, path As String, validationKey As String)
        End Sub

        ''' <summary>Reads the stored licence: none is read here, so it stays unvalidated.</summary>
        Public Function Load() As Boolean
            Return False
        End Function
    End Class

End Namespace
