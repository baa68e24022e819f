' Stand-in for LogicNP CryptoLicensing, which can't be had here. It validates no licence: a
' stored licence never loads, a licence code can't be verified (its status is SignatureInvalid)
' and a licence is never saved, so each licence check of the program stays in force.
' Only the members the program uses are here.
Imports System.Security.Cryptography
Imports System.Text

Namespace LogicNP.CryptoLicensing

    Public Enum LicenseStatus
        Valid
        NotValidated
        Expired
        ExecutionsExceeded
        MachineCodeInvalid
        SignatureInvalid
        UsageDaysExceeded
        ActivationFailed
        CumulativeRunTimeExceeded
        CustomValidationFailed
        DateRollbackDetected
        Deactivated
        EvaluationExpired
        EvaluationlTampered
        GenericFailure
        InstancesExceeded
        RunTimeExceeded
        SerialCodeInvalid
        ServiceNotFound
        UniqueUsageDaysExceeded
        UsageModeInvalid
    End Enum

    Public Enum LicenseStorageMode
        None
        ToFile
        ToRegistry
    End Enum

    Public Enum LicenseFeatures
        Feature1 = 1
        Feature2 = 2
        Feature3 = 4
        Feature4 = 8
    End Enum

    Public Class CryptoLicense
        Implements IDisposable

        Public Sub New()
        End Sub

        Public Sub New(storageMode As LicenseStorageMode, path As String, validationKey As String)
            Me.StorageMode = storageMode
            Me.Path = path
            Me.ValidationKey = validationKey
        End Sub

        Public Property StorageMode As LicenseStorageMode
        Public Property Path As String
        Public Property ValidationKey As String
        Public Property LicenseCode As String = ""
        Public ReadOnly Property DateExpires As Date = Date.MaxValue
        Public ReadOnly Property HasDateExpires As Boolean

        ' No licence is verified: without a code it is not validated, a code is refused.
        Public ReadOnly Property Status As LicenseStatus
            Get
                Return If(String.IsNullOrEmpty(LicenseCode), LicenseStatus.NotValidated, LicenseStatus.SignatureInvalid)
            End Get
        End Property

        ' A stored licence is never taken: nothing loads.
        Public Function Load() As Boolean
            Return False
        End Function

        Public Function Save() As Boolean
            Return False
        End Function

        ' Removes the stored licence file, if there is one.
        Public Function Remove() As Boolean
            If StorageMode <> LicenseStorageMode.ToFile OrElse Not IO.File.Exists(Path) Then Return False
            IO.File.Delete(Path)
            Return True
        End Function

        Public Function IsEvaluationLicense() As Boolean
            Return False
        End Function

        Public Function IsFeaturePresent(feature As LicenseFeatures, checkValid As Boolean) As Boolean
            Return False
        End Function

        Public Function GetUserDataFieldValue(field As String, separator As String) As String
            Return ""
        End Function

        ' A code for this machine, from its name and the user's.
        Public Function GetLocalMachineCodeAsString() As String
            Using sha As SHA1 = SHA1.Create()
                Dim hash As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(Environment.MachineName & "|" & Environment.UserName))
                Return Convert.ToBase64String(hash, 0, 12)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace LogicNP.CryptoLicensing

    Partial Public Class CryptoLicense
        ' No licence's signature is verified: none is taken as valid.
        Public Function ValidateSignature() As Boolean
            Return False
        End Function
    End Class

End Namespace
