Imports System.IO
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Management
Imports System.Text
Imports Microsoft.VisualBasic.FileIO
Imports System.Net.NetworkInformation
Imports TextResources

Namespace ImpellerStress
''' <summary>
''' Binds the program to one machine through registration keys and to a time window through
''' registry-stored activation codes, and also encrypts or decrypts files with a password.
''' RunStartup runs ValidateAgainstDrives, then CheckRegistryLicense, and reads the shared
''' LicenseState fields they set, such as RegistrationStatus, ActivationCode and ActivationCheck, to
''' decide whether to exit. A machine or install identifier is turned into the expected key by
''' HashKeyPrimary or HashKeySecondary, and either form is accepted. Dates are stored as hex text by
''' EncodeDate and read back by DecodeDate, then checked against the local clock and against
''' GetNetworkTime. CryptStream derives an AES key and IV from the password.
''' </summary>
Public Module LicenseGuard

    ''' <summary>
    ''' The order matters. The first ValidateAgainstDrives pass loads ActivationCode and
    ''' ActivationCheck from the key file, and CheckRegistryLicense relies on those when the
    ''' registry holds no activation. A RegistrationStatus of 2 from either pass leads to
    ''' Application.Exit.
    ''' </summary>
    Public Sub RunStartup()

        Dim temp As DateTime = DateTime.UtcNow

        'server time is in coordinated universal time so use UTC now to compare.

        'Check dates
        LicenseState.ScanMode = 0
        ' ScanMode 0 makes ValidateAgainstDrives list the identifiers in TextBox2 and read the
        ' existing key file before it falls back to the registration dialog.
        ValidateAgainstDrives(LicenseState.ScanMode)

        If LicenseState.RegistrationStatus = 2 Then
            Application.Exit()

        End If

        CheckRegistryLicense()
        ' A False result covers every failed registry case: missing or mismatched values, a
        ' missing or moved-back run stamp, or an expired key. The drive check then reruns with
        ' ScanMode 1, which skips the key file and goes straight to the dialog.
        If CheckRegistryLicense() = False Then
            LicenseState.ScanMode = 1
            ValidateAgainstDrives(LicenseState.ScanMode)
        End If

        If LicenseState.RegistrationStatus = 2 Then
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' The WMI identifier is shown in TextBox2 so the user can quote it. The key is valid if it
    ''' equals either hashed form of that identifier, and UsesSecondaryKey records which form
    ''' matched.
    ''' </summary>
    Public Sub CheckKeyFile()
        Registration1.TextBox2.Text = QueryWmiString()

        Dim uniqueMachineName1 As String = HashKeyPrimary(QueryWmiString())
        Dim uniqueMachineName2 As String = HashKeySecondary(QueryWmiString())

        Dim filePath As String = LicenseState.KeyFilePath


        ' Only the first line of the key file is compared. An exact match with either hash ends
        ' the method without showing the dialog.
        If File.Exists(filePath) Then  'see if there is already a saved registration key
            Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
            Dim m As String = sr.ReadLine()
            If m = uniqueMachineName1 Or m = uniqueMachineName2 Then  'file exists so keep old key
                If m = uniqueMachineName2 Then LicenseState.UsesSecondaryKey = 1
                Exit Sub
            End If
            sr.Close()

        Else   'get registration key from user

        End If

        ' This dialog is reached when the key file is missing, or when its first line matches
        ' neither hash.
        Dim x = Registration1.ShowDialog()  'display registration key submit form

        If x = Windows.Forms.DialogResult.OK Then 'key was submitted so evaluate

            ' When the typed key matches, the old key file is replaced. The new file holds the
            ' primary hash even when the secondary form was typed, so later runs match on the
            ' primary form.
            If Registration1.TextBox1.Text = uniqueMachineName1 Or Registration1.TextBox1.Text = uniqueMachineName2 Then 'user provided correct key
                If Registration1.TextBox1.Text = uniqueMachineName2 Then LicenseState.UsesSecondaryKey = 1
                If File.Exists(filePath) Then 'key has already been saved
                    File.Delete(filePath)
                End If
                MsgBox(StringTable.GetText212(), vbOKOnly, StringTable.GetText213())
                Using fs As FileStream = File.Create(filePath)
                    Dim info As Byte() = New UTF8Encoding(True).GetBytes(uniqueMachineName1)
                    ' Add text to file
                    fs.Write(info, 0, info.Length)
                End Using
                Exit Sub

            Else 'user provided wrong key so close software
                MsgBox(StringTable.GetText214(), vbOKOnly, StringTable.GetText215())
                ' End stops the process immediately, so a wrong key never returns to the caller.
                Form1.Close()
                End

            End If

        Else
            ' Any dialog result other than OK also ends the process.
            Form1.Close()
            End

        End If

        MsgBox(StringTable.GetText214(), vbOKOnly, StringTable.GetText215())
        Form1.Close()

    End Sub

    ''' <summary>
    ''' f selects the mode: 0 lists identifiers in TextBox2 and reads the existing key file, while 1
    ''' skips the file and prompts for a key. The result is reported through
    ''' LicenseState.RegistrationStatus, where 1 means accepted and 2 means the program should
    ''' close. On a successful re-entry the method restarts the application instead.
    ''' </summary>
    Public Sub ValidateAgainstDrives(ByRef f As Integer)

        'compare against the number you are provided within the text boxes on the form.

        'create a reference table of drive numbers that represent the drive letters of the system
        Dim driveLetter(100) As String
        ' Entries in driveLetter are indexed from 1, and index 0 is left empty. Only slots 1 to
        ' 100 exist, so a larger distinct count would overflow the array.
        Dim drivearray As String() = IO.Directory.GetLogicalDrives
        Dim driveCount As Integer

        'Check if new key file exists
        Dim keyFolder As String = LicenseState.KeyFolderPath
        Dim tempfile As String = LicenseState.KeyFilePath
        Dim d1, d2, d3, d4, d5 As Integer

        'Change list of drives
        d1 = 0  'count of drives
        d2 = 0
        d3 = 0
        d4 = 0
        d5 = 0

        Dim us As String
        Dim us1 As String

        ' The first pass only counts the logical drives into d1. That count lets the second pass
        ' detect which entry is last.
        For Each s As String In drivearray
            d1 = d1 + 1
        Next

        ' Each drive's identifier is compared with all earlier positions 1 to d2-1. On a match, d2
        ' is stepped back and GoTo leaves both the While and the rest of the body, so duplicates
        ' take no slot.
        For Each s As String In drivearray
            'compare current serial number with serial numbers for other drives
            d2 = d2 + 1  'checks the current drive
            ' Worked example with three drives: d1 = 3. The first drive gives d2 = 1 and no
            ' comparison. Its value is appended with the separator text and its hash is stored in
            ' driveLetter(1). The second drive gives d2 = 2 and is compared with index 1; if they
            ' are equal, d2 drops back to 1 and that drive is skipped.
            If d2 > 1 Then
                d4 = d2 - 1 'total number of older drives
                d3 = 1
                While d3 <= d4
                    If QueryWmiStringIndexed(d2) = QueryWmiStringIndexed(d3) Then
                        d2 -= 1
                        GoTo DontAdd
                    End If
                    d3 += 1
                End While
            End If

            ' The separator text is left off only when d2 equals the raw count d1. If any
            ' duplicate was skipped earlier, d2 stays below d1 and every appended entry gets the
            ' separator.
            If d2 = d1 Then 'the current drive is the last drive
                If f = 0 Then
                    Registration1.TextBox2.AppendText(QueryWmiStringIndexed(d2))
                End If

                driveLetter(d2) = HashKeyPrimary(QueryWmiStringIndexed(d2))
            Else 'we are not on the last drive
                If f = 0 Then
                    Registration1.TextBox2.AppendText(QueryWmiStringIndexed(d2) & StringTable.GetText216())
                End If

                driveLetter(d2) = HashKeyPrimary(QueryWmiStringIndexed(d2))
            End If
DontAdd:
        Next


        driveCount = d2 'total number of drives

        ' us and us1 are the two accepted hashed forms of the whole-machine identifier. Each
        ' key-file field is compared with both.
        us = HashKeyPrimary(QueryWmiString())  'make sure that the main serial number is coded as well
        us1 = HashKeySecondary(QueryWmiString())

        ' Without the key folder, the code goes straight to M8. There it shows the closing prompt
        ' and sets status 2, so no key can be entered.
        If Not Directory.Exists(keyFolder) Then
            MsgBox(StringTable.GetText217(), MsgBoxStyle.OkOnly, StringTable.GetText218())
            GoTo M8
        End If

        ' In mode 1 this empty branch skips the key-file read and falls through to the dialog.
        If f = 1 Then

        ElseIf File.Exists(tempfile) Then  'see if there is already a saved registration key

            ' Only the first row is parsed: the loop closes the reader and leaves after one pass.
            ' Field 1 becomes ActivationCode and field 2 becomes ActivationCheck, for later
            ' checking by CheckRegistryLicense. Any field equal to us or us1 accepts the machine.
            ' For example, a row with fields A, B and H, where H equals us, sets d5 to 1, 2 and 3
            ' in turn, stores A and B, and sets status 1 at H.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(tempfile)
                MyReader.TextFieldType = FieldType.Delimited
                MyReader.SetDelimiters(StringTable.GetText204())
                MyReader.HasFieldsEnclosedInQuotes = True
                ' An empty key file has no data, so this loop never runs. Control then falls
                ' through to the registration dialog.
                While Not MyReader.EndOfData

                    Dim currentRow As String() = MyReader.ReadFields()
                    Dim currentField As String

                    For Each currentField In currentRow
                        d5 += 1

                        If d5 = 1 Then
                            LicenseState.ActivationCode = currentField
                        End If
                        If d5 = 2 Then
                            LicenseState.ActivationCheck = currentField
                        End If


                        'd5 counts the field values in the current row. Pick up when the current field's value matches us or us1.
                        If (currentField = us) Or (currentField = us1) Then  'file exists so keep old key

                            If (currentField = us1) Then
                                LicenseState.UsesSecondaryKey = 1
                            End If
                            LicenseState.RegistrationStatus = 1
                            Exit Sub

                        End If
                    Next
                    'after checking the first row close the reader so that the file will open again for writing.

                    MyReader.Close()
                    Exit While

                End While
            End Using

        Else   'get registration key from user


        End If

        ' This dialog is reached when the first row held no matching field, or when the file was
        ' empty or skipped.
        Dim x = Registration1.ShowDialog() 'display registration key submit form

        If (x = Windows.Forms.DialogResult.OK) Then 'key was submitted so evaluate
            ' d5 is reset so that field numbering restarts for the newly entered text. Otherwise
            ' the first field would not be stored as ActivationCode.
            d5 = 0
            ' The text typed in TextBox1 replaces the key file verbatim and is then parsed with
            ' the same rules. A valid entry can therefore carry an activation code, its check and
            ' the machine hash as delimited fields of one line.
            If (File.Exists(tempfile)) Then
                File.Delete(tempfile)
            End If
            Using fs As FileStream = File.Create(tempfile)
                Dim info As Byte() = New UTF8Encoding(True).GetBytes(Registration1.TextBox1.Text)
                ' Add text to file
                fs.Write(info, 0, info.Length)
            End Using
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(tempfile)
                MyReader.TextFieldType = FieldType.Delimited
                MyReader.SetDelimiters(StringTable.GetText204())
                MyReader.HasFieldsEnclosedInQuotes = True
                While Not MyReader.EndOfData

                    Dim currentRow As String() = MyReader.ReadFields()
                    Dim currentField As String

                    For Each currentField In currentRow
                        d5 += 1

                        If d5 = 1 Then
                            LicenseState.ActivationCode = currentField
                        End If
                        If d5 = 2 Then
                            LicenseState.ActivationCheck = currentField
                        End If


                        If (currentField = us) Or (currentField = us1) Then  'reregistration not needed, keep the key

                            If (currentField = us1) Then
                                LicenseState.UsesSecondaryKey = 1
                            End If
                            ' On a match the application restarts, so startup runs again against
                            ' the newly written file.
                            MsgBox(StringTable.GetText219(), vbOKOnly, StringTable.GetText218())
                            LicenseState.RegistrationStatus = 1

                            'restart main
                            Application.Restart()
                            Exit Sub
                        End If
                    Next


                    'only want to read the first line of the key file
                    MyReader.Close()

                    ' A first row without a matching field closes the program with status 2. The
                    ' key file keeps the rejected text.
                    MsgBox(StringTable.GetText220(), vbOKOnly, StringTable.GetText218())
                    LicenseState.RegistrationStatus = 2
                    Exit Sub

                End While

            End Using

        Else
            ' Cancelling the dialog sets status 2 and ends the process at once.
            LicenseState.RegistrationStatus = 2
            End
        End If

' Besides the missing-folder jump, this label is also reached when the entered text left the file
' empty, because the parsing loop then never runs.
M8:
        'show another prompt forcing closure of the software
        MsgBox(StringTable.GetText220(), vbOKOnly, StringTable.GetText218())
        LicenseState.RegistrationStatus = 2

    End Sub

    ''' <summary>
    ''' The identifier here is a per-install GUID kept in a file in the startup folder and created
    ''' on first run. Only the primary hash of it is accepted as the registration key, and the saved
    ''' key file must hold that hash on its first line.
    ''' </summary>
    Public Sub EnsureInstallId()


        Dim filepath As String = Application.StartupPath & StringTable.GetText221()
        Dim m As String


        If File.Exists(filepath) Then  'see if there is already a saved installation id

            Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filepath)

            ' Only the first line of an existing file is used as the install ID.
            m = sr.ReadLine()

            sr.Close()

        Else
            m = Guid.NewGuid().ToString

            Using fs As FileStream = File.Create(filepath)
                Dim info As Byte() = New UTF8Encoding(True).GetBytes(m)
                ' Add text to file
                fs.Write(info, 0, info.Length)
            End Using

        End If

        ' An ID equal to the StringTable text this module uses as its initial and cleared value is
        ' rejected, and the process ends.
        If m = StringTable.GetText49() Then
            MsgBox(StringTable.GetText214(), vbOKOnly, StringTable.GetText215())
            Form1.Close()
            End
        End If

        Registration1.TextBox2.Text = m
        Dim userEntry As String
        userEntry = HashKeyPrimary(m)

        Dim filepath2 As String = LicenseState.KeyFilePath

        If File.Exists(filepath2) Then  'see if there is already a saved registration key
            Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filepath2)

            Dim m2 As String

            m2 = sr.ReadLine()

            ' A saved key equal to the primary hash of the ID skips the dialog.
            If (m2 = userEntry) Then  'file exists so keep old key

                Exit Sub

            End If

            sr.Close()  'if the registration key is not validated then close the file afterwards.

        Else

        End If

        Dim x = Registration1.ShowDialog()

        If (x = Windows.Forms.DialogResult.OK) Then 'key was submitted so evaluate
            ' Unlike CheckKeyFile, only the primary hash is accepted here.
            If (Registration1.TextBox1.Text = userEntry) Then 'user provided correct key

                'write key to file for user
                If (File.Exists(filepath2)) Then 'key has already been saved
                    File.Delete(filepath2)
                End If
                MsgBox(StringTable.GetText212(), vbOKOnly, StringTable.GetText213())
                ' The hash is written rather than the typed text, though the two are equal at this
                ' point.
                Using fs As FileStream = File.Create(filepath2)
                    Dim info As Byte() = New UTF8Encoding(True).GetBytes(userEntry)
                    ' Add text to file
                    fs.Write(info, 0, info.Length)
                End Using

            Else 'user provided wrong key so close software

                MsgBox(StringTable.GetText214(), vbOKOnly, StringTable.GetText215())
                Form1.Close()
                End
            End If

        Else
            Form1.Close()

            End
        End If
    End Sub

    ''' <summary>
    ''' This follows the same flow as EnsureInstallId, but the identifier is the physical address
    ''' returned by GetMacAddress. Only its primary hash is accepted.
    ''' </summary>
    Public Sub VerifyActivationKey()
        Registration1.TextBox2.Text = CStr(GetMacAddress())
        Dim userEntry As String
        userEntry = HashKeyPrimary(CStr(GetMacAddress()))
        Dim filepath2 As String = LicenseState.KeyFilePath

        If File.Exists(filepath2) Then  'see if there is already a saved registration key
            Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filepath2)

            Dim m2 As String

            m2 = sr.ReadLine()

            ' A first line that equals the hash of the current address skips the dialog. A changed
            ' adapter address therefore asks for a new key.
            If m2 = userEntry Then  'file exists so keep old key

                Exit Sub

            End If

            sr.Close()

        Else
            'they will be prompted by the new window shortly.
        End If

        Dim x = Registration1.ShowDialog()

        If x = Windows.Forms.DialogResult.OK Then 'key was submitted so evaluate

            If Registration1.TextBox1.Text = userEntry Then  'user provided correct key

                If File.Exists(filepath2) Then 'key has already been saved
                    File.Delete(filepath2)
                End If
                MsgBox(StringTable.GetText212(), vbOKOnly, StringTable.GetText213())
                Using fs As FileStream = File.Create(filepath2)
                    Dim info As Byte() = New UTF8Encoding(True).GetBytes(userEntry)
                    ' Add text to file
                    fs.Write(info, 0, info.Length)
                End Using

            Else
                MsgBox(StringTable.GetText214(), vbOKOnly, StringTable.GetText215())
                Form1.Close()
                End
            End If
        Else
            Form1.Close()
            End
        End If
    End Sub

    ''' <summary>
    ''' Returns the physical address of the second entry in the list GetAllNetworkInterfaces
    ''' returns, as hex digits with no separators. With fewer than two interfaces, the index throws.
    ''' </summary>
    Public Function GetMacAddress() As Object
        Dim nics As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
        Return nics(1).GetPhysicalAddress().ToString()
    End Function

    ''' <summary>
    ''' The result is 32 characters in 8 groups of 4, joined by the separator text. SHA-256 of the
    ''' input's ASCII bytes gives 32 bytes, and each byte's value selects one character from the
    ''' lookup string. Characters outside ASCII are turned into '?' before hashing, so such inputs
    ''' can collide.
    ''' </summary>
    Public Function HashKeyPrimary(ByVal word As String) As String
        Dim s, s1, hex As String

        s = StringTable.GetText49()
        s1 = StringTable.GetText49()
        hex = StringTable.GetText222()
        Dim x As New SHA256Managed()
        Dim chars As New ASCIIEncoding

        Dim output As Byte() = x.ComputeHash(chars.GetBytes(word))
        Dim i, j As Integer
        j = 0
        For i = 0 To output.Length - 1 'hex the input string
            ' The later Substring(i, 2) step depends on each byte producing exactly two hex
            ' characters here.
            s = s & output(i).ToString(StringTable.GetText223())
        Next

        For i = 0 To s.Length - 1 Step 2
            ' The byte value, from 0 to 255, is used as an index into the lookup string. That
            ' string must therefore hold at least 256 characters, or high byte values throw.
            s1 = s1 & hex.Substring(Integer.Parse(s.Substring(i, 2), System.Globalization.NumberStyles.AllowHexSpecifier), 1)
            j += 1
            ' j counts bytes. A separator follows bytes 4, 8 and so on up to 28, but not byte 32,
            ' because at i = 62 the test i < 62 fails. That gives 7 separators in all.
            If j Mod 4 = 0 And i < s.Length - 2 Then s1 = s1 & StringTable.GetText224()
        Next

        Return s1

    End Function

    ''' <summary>
    ''' The algorithm is the same as HashKeyPrimary but uses a different lookup string. The same
    ''' input therefore gives a different string of the same shape, and callers accept either form.
    ''' </summary>
    Public Function HashKeySecondary(ByVal word As String) As String
        Dim s, s1, hex As String

        s = StringTable.GetText49()
        s1 = StringTable.GetText49()
        hex = StringTable.GetText225()
        Dim x As New SHA256Managed()
        Dim chars As New ASCIIEncoding

        Dim output As Byte() = x.ComputeHash(chars.GetBytes(word))
        Dim i, j As Integer
        j = 0
        For i = 0 To output.Length - 1 'hex the input string
            s = s & output(i).ToString(StringTable.GetText223())
        Next

        For i = 0 To s.Length - 1 Step 2
            s1 = s1 & hex.Substring(Integer.Parse(s.Substring(i, 2), System.Globalization.NumberStyles.AllowHexSpecifier), 1)
            j += 1
            If j Mod 4 = 0 And i < s.Length - 2 Then s1 = s1 & StringTable.GetText224()
        Next

        Return s1

    End Function

    ''' <summary>
    ''' Reads the install-ID file that EnsureInstallId uses, or creates it with a new GUID when it
    ''' is missing.
    ''' </summary>
    Public Sub LoadInstallId(ByVal r As String)

        Dim s As String
        Dim filePath As String = Application.StartupPath & StringTable.GetText221()
        If File.Exists(filePath) Then 'id has already been saved
            Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
            s = sr.ReadLine()
            sr.Close()
            r = s
        Else
            s = Guid.NewGuid().ToString
            r = s

            Using fs As FileStream = File.Create(filePath)
                Dim info As Byte() = New UTF8Encoding(True).GetBytes(s)
                ' Add text to file
                fs.Write(info, 0, info.Length)
            End Using
        End If

    End Sub

    ''' <summary>
    ''' r is a 1-based position in the GetLogicalDrives order, printed to the console as the array
    ''' is filled. The drive at that position is queried through a late-bound COM object whose
    ''' ProgID and member names come from StringTable. When the flag property reads false, -1 is
    ''' formatted instead of the number.
    ''' </summary>
    Public Function GetDriveSerial(ByVal r As Integer) As String

        Dim lDriveLetter As Integer
        Dim driveLetter(100) As String
        Dim lDriveLetters As Integer
        'drivearray is an array that represents all the drives that are attached to your computer
        Dim drivearray As String() = System.IO.Directory.GetLogicalDrives

        Dim i As Integer = 0
        For Each s As String In drivearray
            i = i + 1
            driveLetter(i) = s
            Console.WriteLine(i & StringTable.GetText226() & driveLetter(i))
        Next

        lDriveLetters = i  'total number of drives

        Dim driveObject As Object = CreateObject(StringTable.GetText227(), StringTable.GetText49())
        ' CallByName resolves the member names at run time. An r outside 1 to the drive count
        ' passes Nothing as the drive path.
        Dim driveInfo As Object = CallByName(driveObject, StringTable.GetText228(), CallType.Get, CallByName(driveObject, StringTable.GetText229(), CallType.Get, driveLetter(r)))

        If CBool(CallByName(driveInfo, StringTable.GetText230(), CallType.Get)) Then
            lDriveLetter = CInt(CallByName(driveInfo, StringTable.GetText231(), CallType.Get))
        Else
            lDriveLetter = -1
        End If
        driveInfo = Nothing

        Return lDriveLetter.ToString(StringTable.GetText223())

    End Function

    ''' <summary>
    ''' Runs the WMI query text from StringTable and returns the named property of the last object
    ''' the query yields. When the query returns nothing, the initial text is returned.
    ''' </summary>
    Public Function QueryWmiStringIndexed(ByVal lDriveLetter As Integer) As String

        Dim sSerialNumber As String
        sSerialNumber = StringTable.GetText49()

        Dim diskSearch As SelectQuery = New SelectQuery(StringTable.GetText232())
        Dim searchProcedure As ManagementObjectSearcher = New ManagementObjectSearcher(diskSearch)

        Dim dk As ManagementObject = New ManagementObject()

        For Each dk In searchProcedure.Get()
            ' A null property value makes ToString throw here.
            sSerialNumber = dk(StringTable.GetText233()).ToString()
        Next

        Return sSerialNumber


    End Function

    ''' <summary>
    ''' This is the same query as QueryWmiStringIndexed. Its result is the machine identifier that
    ''' CheckKeyFile and ValidateAgainstDrives hash into us and us1.
    ''' </summary>
    Public Function QueryWmiString() As String
        Dim sSerialNumber As String
        sSerialNumber = StringTable.GetText49()

        Dim diskSearch As SelectQuery = New SelectQuery(StringTable.GetText232())
        Dim searchProcedure As ManagementObjectSearcher = New ManagementObjectSearcher(diskSearch)

        Dim dk As ManagementObject = New ManagementObject()

        For Each dk In searchProcedure.Get()
            sSerialNumber = dk(StringTable.GetText233()).ToString()
        Next

        Return sSerialNumber

    End Function

    ''' <summary>
    ''' Works like GetDriveSerial but resolves the drive from Application.StartupPath, so no drive
    ''' table is built.
    ''' </summary>
    Public Function GetStartupDriveSerial() As String

        Dim lDriveLetter As Integer

        Dim driveObject As Object = CreateObject(StringTable.GetText227(), StringTable.GetText49())
        Dim driveInfo As Object = CallByName(driveObject, StringTable.GetText228(), CallType.Get, CallByName(driveObject, StringTable.GetText229(), CallType.Get, Application.StartupPath))

        If CBool(CallByName(driveInfo, StringTable.GetText230(), CallType.Get)) Then
            lDriveLetter = CInt(CallByName(driveInfo, StringTable.GetText231(), CallType.Get))
        Else
            lDriveLetter = -1
        End If
        driveInfo = Nothing

        Return lDriveLetter.ToString(StringTable.GetText223())

    End Function

    ''' <summary>
    ''' Three registry values under one key hold the activation state: the activation code, its
    ''' check, and an encoded run stamp. The check must equal either hash of the code. The code's
    ''' first three characters give the validity days, and the rest is an EncodeDate date. Returns
    ''' True only when the stored activation is consistent, the clock has not moved behind the
    ''' stamp, and the key has not expired. When the registry is empty, it tries to install the code
    ''' read from the key file instead.
    ''' </summary>
    Public Function CheckRegistryLicense() As Boolean

        Dim Expirydate As DateTime
        Dim RegValue As String
        RegValue = LicenseState.KeyFilePath
        Dim RegValue1 As String
        Dim RegValue2 As String
        Dim RegValue4 As String

        RegValue1 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText235(), Nothing)
        RegValue2 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText236(), Nothing)
        ' In VB, comparing a String with Nothing treats an empty string as equal, so an empty
        ' registry value counts as missing here.
        If (RegValue1 <> Nothing) And (RegValue2 <> Nothing) Then
            ' When the key file exists and supplied both fields, those fields overwrite the
            ' registry pair. The checks that follow still use RegValue1 and RegValue2 as they were
            ' read before this rewrite.
            If (File.Exists(RegValue)) And (LicenseState.ActivationCode <> StringTable.GetText49()) And (LicenseState.ActivationCheck <> StringTable.GetText49()) Then
                'If the file exists but the registry doesn't then the user may have uninstalled the software (accidentally).
                'When file exists but registry items are incorrect then create registry key
                My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), LicenseState.ActivationCode)
                My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), LicenseState.ActivationCheck)

            End If

            If (HashKeyPrimary(RegValue1) <> RegValue2) And (HashKeySecondary(RegValue1) <> RegValue2) Then
                Form3.Close()
                Return False

            End If

            ' A valid pair with no run stamp clears the pair, and the next run then goes down the
            ' activation path.
            RegValue4 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText237(), Nothing)

            If RegValue4 = Nothing Then
                My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), StringTable.GetText49())
                My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), StringTable.GetText49())
                Return False

            End If

            RegValue4 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText237(), Nothing)
            Expirydate = DecodeDate(RegValue4)

            ' The stamp may be at most 24 hours ahead of the clock. Example: a stamp from
            ' yesterday at 10:00, checked today at 09:00, gives -23 hours, so the check passes and
            ' the stamp is moved to now. If the clock was set back two days, the difference is +48
            ' hours and the warning is shown.
            If (Expirydate - Now()).TotalHours < 24 Then
                My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText237(), EncodeDate(Now))
            Else
                'warn the user about a changed system time.
                Dim temp2 As String

                temp2 = MsgBox(StringTable.GetText238(), MsgBoxStyle.YesNo, StringTable.GetText239())

                ' Answering Yes clears the pair. Both answers return False.
                If temp2 = vbYes Then
                    My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), StringTable.GetText49())
                    My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), StringTable.GetText49())

                End If
                Return False
            End If

            'the first three characters hold the validity days, the rest holds the encoded start date.
            LicenseState.PurchaseDate = DecodeDate(RegValue1.Substring(3))
            LicenseState.ValidityDays = CInt(RegValue1.Substring(0, 3))
            If LicenseState.ValidityDays = 999 Then
                Return True
            End If
            'As a variation we will encode 800 + days.
            If LicenseState.ValidityDays > 800 And LicenseState.ValidityDays < 900 Then
                LicenseState.ValidityDays = LicenseState.ValidityDays - 800
            End If

            ' The check fails when whole days since purchase exceed the limit, or when the
            ' purchase date lies in the future. With a 30-day key, day 30 still passes and day 31
            ' fails.
            If ((Now() - LicenseState.PurchaseDate).Days > LicenseState.ValidityDays) Or ((Now() - LicenseState.PurchaseDate).Days < 0) Then
                Return False
            End If

        End If

        ' When only one of the pair is present, both are cleared and the result is False.
        If (RegValue1 = Nothing) And (RegValue2 <> Nothing) Then  'invalid registry indicates possible hacking or hard drive change so request validation key again.
            My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), StringTable.GetText49())
            My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), StringTable.GetText49())
            Return False
        End If

        If (RegValue1 <> Nothing) And (RegValue2 = Nothing) Then  'invalid registry indicates possible hacking or hard drive change so request validation key again.
            My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), StringTable.GetText49())
            My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), StringTable.GetText49())
            Return False
        End If

        ' With an empty registry, the ActivationCode and ActivationCheck taken from the key file
        ' by ValidateAgainstDrives are tried. The code's date must lie within 24 hours of the
        ' network time. On success the registry is written and the method falls through to True
        ' without checking validity days.
        If (RegValue1 = Nothing) And (RegValue2 = Nothing) Then

            If HashKeyPrimary(LicenseState.ActivationCode) = LicenseState.ActivationCheck Or HashKeySecondary(LicenseState.ActivationCode) = LicenseState.ActivationCheck Then
                ' GetNetworkTime parses a UTC reading, while the run stamp stored below uses local
                ' Now.
                If Math.Abs((DecodeDate(LicenseState.ActivationCode.Substring(3)) - GetNetworkTime(True)).TotalHours) < 24 Then
                    My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), LicenseState.ActivationCode)
                    My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), LicenseState.ActivationCheck)
                    My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText237(), EncodeDate(Now))
                    MsgBox(StringTable.GetText240())
                    Form3.Close()
                Else
                    'alert the user as to why the software cannot be unlocked.
                    MsgBox(StringTable.GetText241())
                    LicenseState.ActivationCode = StringTable.GetText49()
                    LicenseState.ActivationCheck = StringTable.GetText49()
                    Return False
                End If
            Else
                ' A hash mismatch clears the in-memory activation fields, so a later call in the
                ' same session cannot reuse them.
                LicenseState.ActivationCode = StringTable.GetText49()
                LicenseState.ActivationCheck = StringTable.GetText49()
                Form3.Close()
                Return False
            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' TextBox2 holds the activation code and TextBox3 its check. The code's date must be within 24
    ''' hours of the network time, so a code works only around the day it was issued. The registry
    ''' is then written, and the key's validity is checked with the same 999 and 800-offset rules as
    ''' CheckRegistryLicense.
    ''' </summary>
    Public Sub ActivateLicense()


        MsgBox(StringTable.GetText242())
        Dim x = Form3.ShowDialog()


        If x = Windows.Forms.DialogResult.OK Then
            If (Form3.TextBox2.Text <> StringTable.GetText49()) And (Form3.TextBox3.Text <> StringTable.GetText49()) Then
                If (HashKeyPrimary(Form3.TextBox2.Text) = Form3.TextBox3.Text) Or (HashKeySecondary(Form3.TextBox2.Text) = Form3.TextBox3.Text) Then
                    'convert registration key to system date and save in registry.
                    If Math.Abs((DecodeDate(Form3.TextBox2.Text.Substring(3)) - GetNetworkTime()).TotalHours) < 24 Then
                        My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), Form3.TextBox2.Text)
                        My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), Form3.TextBox3.Text)
                        My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText237(), EncodeDate(Now))
                        MsgBox(StringTable.GetText240())
                    Else
                        'Alert the user as to why the software will not start
                        MsgBox(StringTable.GetText243())
                        Form3.TextBox2.Text = StringTable.GetText49()
                        Form3.TextBox3.Text = StringTable.GetText49()
                        Application.Exit()
                    End If

                    ' The failed time check clears TextBox2, so this test sends that case to
                    ' Application.Exit instead of parsing an empty code.
                    If Form3.TextBox2.Text <> StringTable.GetText49() Then
                        LicenseState.PurchaseDate = DecodeDate(Form3.TextBox2.Text.Substring(3))
                        LicenseState.ValidityDays = CInt(Form3.TextBox2.Text.Substring(0, 3))
                    Else
                        Application.Exit()
                    End If

                    If LicenseState.ValidityDays = 999 Then

                        MsgBox(StringTable.GetText240())
                    Else
                        If LicenseState.ValidityDays > 800 And LicenseState.ValidityDays < 900 Then
                            LicenseState.ValidityDays = LicenseState.ValidityDays - 800

                        End If
                        ' TotalDays is fractional, unlike the Days used in CheckRegistryLicense.
                        ' With a 30-day key, 30.5 days after purchase fails here.
                        If (Now() - LicenseState.PurchaseDate).TotalDays > LicenseState.ValidityDays Or (Now() - LicenseState.PurchaseDate).TotalDays < 0 Then
                            MsgBox(StringTable.GetText244())
                            Application.Exit()
                        Else
                            MsgBox(StringTable.GetText240())
                        End If

                    End If

                    Form3.Close()

                Else
                    'the key is not accepted by the program
                    Application.Exit()

                End If
            Else
                'don't allow the user to key invalid data.
                Application.Exit()
            End If

        Else
            'don't allow the user to skip the program
            Application.Exit()

        End If
        ' Cancel already reached the outer Else above. This second test calls Application.Exit
        ' again for that result.
        If x = Windows.Forms.DialogResult.Cancel Then
            Application.Exit()
        End If

    End Sub


    ''' <summary>
    ''' Formats the date with the StringTable pattern, then writes each character's code point as
    ''' hex. DecodeDate reads the result back as two hex digits per character, so '2' (code point
    ''' 50) becomes 32.
    ''' </summary>
    Public Function EncodeDate(ByVal date1 As DateTime) As String

        Dim temp0 As String
        temp0 = date1.ToString(StringTable.GetText245())
        Dim s2 As String
        ' Int64.Parse throws unless the formatted date is all digits. The date pattern must
        ' therefore produce a plain number.
        s2 = Int64.Parse(temp0).ToString(StringTable.GetText246())
        Dim stringBuilder_0 As String
        stringBuilder_0 = String.Empty
        Dim i As Integer
        For i = 0 To temp0.Length - 1
            Dim charasint As Integer
            charasint = Char.ConvertToUtf32(temp0, i)
            Dim charashex As String
            charashex = charasint.ToString(StringTable.GetText246())
            stringBuilder_0 += charashex
        Next

        Return stringBuilder_0

    End Function

    ''' <summary>
    ''' Reads the string two characters at a time as hex code points, rebuilds the formatted date,
    ''' and parses it with the application culture. Any parse error, including an odd length that
    ''' makes the last Substring throw, jumps to m1, which returns the fixed fallback date from
    ''' StringTable.
    ''' </summary>
    Public Function DecodeDate(ByVal s As String) As DateTime

        Dim u As String
        u = String.Empty
        Dim i As Integer
        'only looking at even characters
        For i = 0 To s.Length - 1 Step 2
            Dim relaventstring As String
            relaventstring = s.Substring(i, 2)
            ' The error handler is only armed once the loop runs. An empty input skips the loop,
            ' so ParseExact's error reaches the caller.
            On Error GoTo m1
            Dim intmp As Integer
            intmp = Int32.Parse(relaventstring, Globalization.NumberStyles.AllowHexSpecifier)
            Dim s4 As String
            s4 = Char.ConvertFromUtf32(intmp)
            u += s4

        Next
        Return DateTime.ParseExact(u, StringTable.GetText245(), My.Application.Culture)
m1:
        Return DateTime.ParseExact(StringTable.GetText247(), StringTable.GetText245(), Nothing)
    End Function

    ''' <summary>
    ''' Makes up to two daytime-protocol connections on TCP port 13, each to one of two StringTable
    ''' hosts chosen at random, so the same host can be picked twice. The reply is parsed by fixed
    ''' offsets, and a reply that is too short or lacks the marker text is ignored. When no attempt
    ''' parses, DateTime.Today is returned.
    ''' </summary>
    Public Function GetNetworkTime(Optional ByVal default_nist As Boolean = True) As DateTime

        Dim ns As StreamReader
        Dim r As New Random(DateTime.Now.Millisecond)
        Dim dt As DateTime = DateTime.Today

        Dim serverreply As String = String.Empty
        'creates an empty string for writing the date into.
        Dim tArray(1) As String
        tArray(0) = StringTable.GetText248()
        tArray(1) = StringTable.GetText249()


        Dim x As Integer
        For x = 0 To 1
            Try
                ns = New StreamReader((New TcpClient(tArray(r.Next(0, tArray.Length)), 13)).GetStream())
                serverreply = ns.ReadToEnd()
                ns.Close()

                ' The length must exceed 47 so that Substring(38, 9) stays inside the reply.
                If (((serverreply.Length) > 47)) Then

                    If serverreply.Substring(38, 9).Equals(StringTable.GetText250()) Then
                        ' Get the Modified Julian Date.
                        Dim mjd As Integer = Integer.Parse(serverreply.Substring(1, 5))
                        Dim yr As Integer = Integer.Parse(serverreply.Substring(7, 2))
                        Dim mo As Integer = Integer.Parse(serverreply.Substring(10, 2))
                        Dim dy As Integer = Integer.Parse(serverreply.Substring(13, 2))
                        Dim hh As Integer = Integer.Parse(serverreply.Substring(16, 2))
                        Dim mm As Integer = Integer.Parse(serverreply.Substring(19, 2))
                        Dim ss As Integer = Integer.Parse(serverreply.Substring(22, 2))
                        ' 51544 is the Modified Julian Date of 1 January 2000, so later dates get
                        ' 2000 added to the two-digit year.
                        If mjd > 51544 Then
                            yr += 2000
                        Else
                            yr += 1999
                        End If
                        dt = New DateTime(yr, mo, dy, hh, mm, ss)
                        If (default_nist) Then

                        End If
                        Exit For
                    End If
                End If
            Catch ex As Exception
                ' A failure on the first attempt is silent. A failure on the second shows a
                ' message and calls Application.Exit, and dt is still returned.
                If x = 1 Then
                    MsgBox(StringTable.GetText251())
                    Application.Exit()
                End If
            End Try

        Next
        Return dt
    End Function

    ''' <summary>
    ''' Uses the same registry values as CheckRegistryLicense. Here the run stamp may be ahead of
    ''' the clock by at most 2 whole days. The stamp is refreshed before the validity check, and
    ''' with an empty registry the user is asked for a code, whose date must be within 2 whole days
    ''' of network time.
    ''' </summary>
    Public Function CheckTrialStatus() As Boolean

        Dim RegValue1 As String
        Dim RegValue2 As String
        Dim UserExpiryDate As DateTime

        RegValue1 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText235(), Nothing)
        RegValue2 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText236(), Nothing)

        If (RegValue1 <> Nothing) And (RegValue2 <> Nothing) Then

            If (HashKeyPrimary(RegValue1) <> RegValue2) And (HashKeySecondary(RegValue1) <> RegValue2) Then
                Form3.Close()
                Return False

            End If

            Dim RegValue4 As String
            RegValue4 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText237(), Nothing)

            If RegValue4 = Nothing Then
                Return False

            End If

            RegValue4 = My.Computer.Registry.GetValue(StringTable.GetText234(), StringTable.GetText237(), Nothing)
            UserExpiryDate = DecodeDate(RegValue4)

            ' Days truncates, so a stamp up to just under 3 days ahead still passes this test.
            If ((UserExpiryDate - Now()).Days > 2) Then
                Return False

            End If

            If ((UserExpiryDate - Now()).Hours > 24) Then
                Return False

            End If

            ' The stamp is moved to now before expiry is checked, so an expired key still
            ' refreshes the stamp.
            My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText237(), EncodeDate(Now))
            LicenseState.PurchaseDate = DecodeDate(RegValue1.Substring(3))
            LicenseState.ValidityDays = CInt(RegValue1.Substring(0, 3))

            If LicenseState.ValidityDays = 999 Then
                Return True
            End If

            'As a variation we will encode 800 + days.
            If LicenseState.ValidityDays > 800 Then
                LicenseState.ValidityDays = LicenseState.ValidityDays - 800
            End If

            If ((Now() - LicenseState.PurchaseDate).Days > LicenseState.ValidityDays) Or ((Now() - LicenseState.PurchaseDate).Days < 0) Then
                Return False
            End If

        End If
        If (RegValue1 = Nothing) And (RegValue2 <> Nothing) Then
            Return False

        End If

        If (RegValue1 <> Nothing) And (RegValue2 = Nothing) Then
            Return False

        End If

        If (RegValue1 = Nothing) And (RegValue2 = Nothing) Then
            'ask the user to input their key.
            Dim x = Form3.ShowDialog()

            If x = Windows.Forms.DialogResult.OK Then
                If (HashKeyPrimary(Form3.TextBox2.Text) = Form3.TextBox3.Text) Or (HashKeySecondary(Form3.TextBox2.Text) = Form3.TextBox3.Text) Then
                    'convert registration key to system date and save in registry.
                    If Math.Abs((DecodeDate(Form3.TextBox2.Text.Substring(3)) - GetNetworkTime()).Days) > 2 Then
                        MsgBox(StringTable.GetText252())
                        Form3.TextBox2.Text = StringTable.GetText49()
                        Form3.TextBox3.Text = StringTable.GetText49()
                        Return False
                    Else

                        ' A code accepted here is written with a fresh stamp. The method then
                        ' returns True without checking the code's validity days.
                        My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText235(), Form3.TextBox2.Text)
                        My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText236(), Form3.TextBox3.Text)
                        My.Computer.Registry.SetValue(StringTable.GetText234(), StringTable.GetText237(), EncodeDate(Now))
                        Form3.Close()

                    End If

                Else
                    Form3.Close()
                    Return False
                End If

            End If
            If x = Windows.Forms.DialogResult.Cancel Then
                Form3.Close()
                Return False
            End If
        End If

        Return True

    End Function

    Public Sub EncryptFile(password As String, filetoencrypt As String, outputfile As String)
        CryptFile(password, filetoencrypt, outputfile, True)
    End Sub

    Public Sub DecryptFile(password As String, filetoencrypt As String, outputfile As String)
        CryptFile(password, filetoencrypt, outputfile, False)
    End Sub

    ''' <summary>
    ''' The output file is created or truncated before any data is processed. A failed run therefore
    ''' leaves a partial or empty output file.
    ''' </summary>
    Public Sub CryptFile(password As String, filetoencrypt As String, outputfile As String, encrypt As Boolean)
        Using userinputstream As New FileStream(filetoencrypt, FileMode.Open, FileAccess.Read)
            Using encryptedfile As New FileStream(outputfile, FileMode.Create, FileAccess.Write)
                CryptStream(password, userinputstream, encryptedfile, encrypt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Streams the input through an AES encryptor or decryptor into the output in 1024-byte reads.
    ''' Errors are not rethrown; LicenseState.CryptError is set to 1 instead.
    ''' </summary>
    Public Sub CryptStream(password As String, encryptedfilestream As Stream, memoryoutputstream1 As Stream, encrypt As Boolean)
        Dim value = New System.Security.Cryptography.AesCryptoServiceProvider()
        Dim valid_key_size As Integer = 0
        Dim desired_key_size As Integer = 1024 'AES.

        ' The search counts down one bit at a time from 1024 to the largest size AES accepts,
        ' which is 256, so that size is always chosen.
        While (desired_key_size >= 1)
            If value.ValidKeySize(desired_key_size) Then
                valid_key_size = desired_key_size
                Exit While
            End If
            desired_key_size = (desired_key_size + (-1))
        End While

        Debug.Assert((valid_key_size > 0))
        Console.WriteLine(StringTable.GetText253() & valid_key_size)
        ' AES has a 128-bit block, so the derived IV is 16 bytes.
        Dim block_size_in_bits As Integer = value.BlockSize
        Dim key_byte As Byte() = Nothing
        Dim iv_bytes As Byte() = Nothing
        Dim salt_bytes As Byte()
        salt_bytes = New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0}


        ' The same password and salt always derive the same key and IV. That is what lets
        ' DecryptFile reverse EncryptFile.
        Generatekeyandivfrompassword(password, salt_bytes, valid_key_size, block_size_in_bits, key_byte, iv_bytes)

        Dim tform_of_encryption = If(encrypt, value.CreateEncryptor(key_byte, iv_bytes), value.CreateDecryptor(key_byte, iv_bytes))
        Try
            ' Disposing the CryptoStream writes the final padded block. On decryption, a wrong
            ' password usually fails at that point, which is still inside the Try.
            Using encryptstream = New CryptoStream(memoryoutputstream1, tform_of_encryption, CryptoStreamMode.Write)
                ' The buffer holds 1025 bytes, but only the first 1024 are ever filled.
                Dim bytes As Byte() = New Byte(1024) {}
                While True
                    Dim bytesread As Integer = encryptedfilestream.Read(bytes, 0, 1024)
                    If bytesread = 0 Then
                        Exit While
                    End If
                    encryptstream.Write(bytes, 0, bytesread)
                End While
            End Using
        Catch ex As Exception
            LicenseState.CryptError = 1
        End Try
        tform_of_encryption.Dispose()
    End Sub

    'Generate key from a password with salt
    Private Sub Generatekeyandivfrompassword(password As String, salt_bytes As Byte(), desired_keysize_bits As Integer, block_size_bits As Integer, ByRef key_byte As Byte(), ByRef iv_bytes As Byte())
        ' PBKDF2 with 1000 iterations. Successive GetBytes calls continue the same output stream,
        ' so the IV is the 16 bytes that follow the 32-byte key, and swapping the two calls would
        ' change both values.
        Dim rfc2898class = New System.Security.Cryptography.Rfc2898DeriveBytes(password, salt_bytes, 1000)
        key_byte = rfc2898class.GetBytes(CInt(desired_keysize_bits / 8)) 'bits to bytes conversion.
        iv_bytes = rfc2898class.GetBytes(CInt(block_size_bits / 8))
    End Sub
End Module
End Namespace
