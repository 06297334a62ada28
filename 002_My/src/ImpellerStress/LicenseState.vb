Imports System.IO

Namespace ImpellerStress

    ''' <summary>
    ''' The state the licence check (LicenseGuard) reads and sets: scan mode, registration status
    ''' (1 registered, 2 refused), the key folder and file, the activation code and check (empty
    ''' until read from the key file), and the licence start date and validity days.
    ''' </summary>
    Public NotInheritable Class LicenseState
        Public Shared ScanMode As Integer
        Public Shared RegistrationStatus As Integer
        Public Shared KeyFolderPath As String = Application.StartupPath
        Public Shared KeyFilePath As String = Path.Combine(KeyFolderPath, "licence.key")
        Public Shared UsesSecondaryKey As Integer
        Public Shared ActivationCode As String = ""
        Public Shared ActivationCheck As String = ""
        Public Shared PurchaseDate As Date
        Public Shared ValidityDays As Integer
        Public Shared CryptError As Integer
    End Class

End Namespace
