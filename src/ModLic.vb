Imports LogicNP.CryptoLicensing

''' <summary>
''' The program's licence bookkeeping: where its licence is kept, and the licence codes that were
''' deactivated on this computer (kept in the registry under the program's key).
''' </summary>
Friend Module ModLic

    Private ReadOnly DeactivatedKey As String = "HKEY_CURRENT_USER\" & V.UXC & "\Deactivated"

    ''' <summary>Points a licence at the program's licence file.</summary>
    Friend Sub InitLicense(ByVal license As CryptoLicense)
        license.StorageMode = LicenseStorageMode.ToFile
        license.Path = AM.UOA & "License.lic"
    End Sub

    ''' <summary>Records the licence's code as deactivated, with the given mark.</summary>
    Friend Function SetDeactivated(ByVal license As CryptoLicense, ByVal mark As String) As Boolean
        If String.IsNullOrEmpty(license.LicenseCode) Then Return False
        My.Computer.Registry.SetValue(DeactivatedKey, license.LicenseCode, mark)
        Return True
    End Function

    ''' <summary>True when the licence's code was deactivated here with the given mark.</summary>
    Friend Function IsCodeRevoked(ByVal license As CryptoLicense, ByVal mark As String) As Boolean
        Return CStr(My.Computer.Registry.GetValue(DeactivatedKey, license.LicenseCode, Nothing)) = mark
    End Function

End Module
