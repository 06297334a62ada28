Imports System.IO
Imports App.Resources
Imports ImpellerStress

' 005's trial check, on the suite's licence scheme (ImpellerStress.LicenseGuard, part 002): a key
' bound to this machine, entered in the registration dialog First_Activation and kept in a key
' file, and a registry licence (validity days and encoded start date, with its hash check). Where
' either is refused, LicenseStatus becomes 2 and MainForm goes on in demo mode.

Public NotInheritable Class TrialState
    Public Shared CheckFlag As Integer
    ' 1 registered, 2 refused (demo).
    Public Shared LicenseStatus As Integer
    Public Shared RegistrationDate As Date
    Public Shared AllowedDays As Integer
    Public Shared StartDate As Date
    Public Shared TrialDays As Integer
End Class

Public Module GlobalData

    ' The registration dialog's machine-identifier box, which each check fills again.
    Public ReadOnly Property ComputerProcessing As TextBox
        Get
            Return My.Forms.First_Activation.TextBox2
        End Get
    End Property

End Module

Public Module LicenseDateParser

    ' flag 0: shows this machine's identifier and accepts a saved key; otherwise, and always with
    ' flag 1, asks for the key.
    Public Sub UpdateState(ByRef flag As Integer)
        Dim machineId As String = LicenseGuard.QueryWmiString()
        Dim key1 As String = LicenseGuard.HashKeyPrimary(machineId)
        Dim key2 As String = LicenseGuard.HashKeySecondary(machineId)
        Dim keyFile As String = Path.Combine(Application.StartupPath, StringTable.LicenseKeyFile())

        If flag = 0 Then
            GlobalData.ComputerProcessing.AppendText(machineId)
            If File.Exists(keyFile) Then
                Dim saved As String = File.ReadAllText(keyFile).Trim()
                If saved = key1 Or saved = key2 Then
                    TrialState.LicenseStatus = 1
                    Exit Sub
                End If
            End If
        End If

        If My.Forms.First_Activation.ShowDialog() = DialogResult.OK Then
            Dim entered As String = My.Forms.First_Activation.TextBox1.Text.Trim()
            If entered = key1 Or entered = key2 Then
                File.WriteAllText(keyFile, entered)
                TrialState.LicenseStatus = 1
                Exit Sub
            End If
        End If
        TrialState.LicenseStatus = 2
    End Sub

    ' The registry licence: days in the first three characters (800 + days, or 999 for no
    ' limit), the encoded start date after them, and its hash beside it.
    Public Function IsDateValid() As Boolean
        Dim code As String = My.Computer.Registry.GetValue(StringTable.CachedText594(), StringTable.CachedText595(), Nothing)
        Dim check As String = My.Computer.Registry.GetValue(StringTable.CachedText594(), StringTable.LicenseCheckValue(), Nothing)
        If code Is Nothing Or check Is Nothing Then Return False
        If LicenseGuard.HashKeyPrimary(code) <> check And LicenseGuard.HashKeySecondary(code) <> check Then Return False

        TrialState.RegistrationDate = DecodeDate(code.Substring(3))
        TrialState.AllowedDays = CInt(code.Substring(0, 3))
        If TrialState.AllowedDays = 999 Then Return True
        If TrialState.AllowedDays > 800 And TrialState.AllowedDays < 900 Then
            TrialState.AllowedDays = TrialState.AllowedDays - 800
        End If
        Dim elapsed As Integer = (Now - TrialState.RegistrationDate).Days
        Return elapsed >= 0 And elapsed <= TrialState.AllowedDays
    End Function

    Public Function DecodeDate(s As String) As Date
        Return LicenseGuard.DecodeDate(s)
    End Function

    Public Function Parse(s As String) As Date
        Return DecodeDate(s)
    End Function

End Module
