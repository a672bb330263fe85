Imports Microsoft.Win32
Imports System.Security.Cryptography

Module rc2

    Private Structure CurrentDate
        Public Day As String
        Public Month As String
        Public Year As String
    End Structure

    Private DES As New TripleDESCryptoServiceProvider
    Private MD5 As New MD5CryptoServiceProvider


    Public Function LIRE_CLE() As Boolean
        Return Principale.mblnFullVersion

    End Function
    ''' <summary>
    ''' Reads the trial and licence state from the current user's Software subkey and sets the
    ''' Principale flags. Trial start day, month and year are stored encrypted under the value names
    ''' UserSettings, operatingsystem and GUID, as CreateRegKeys writes them. Enable set to "1" ends
    ''' the trial on later runs.
    ''' </summary>
    Public Sub btnApplicationStatus()

        Dim RegKey As RegistryKey
        ' Opens Software writable and creates the subkey so that it exists. The key is then
        ' reopened read-only for the reads below.
        RegKey = Registry.CurrentUser.OpenSubKey("Software", True)
        RegKey = RegKey.CreateSubKey(Principale.kstrRegSubKeyName)
        RegKey = Registry.CurrentUser.OpenSubKey("Software\\" & Principale.kstrRegSubKeyName)

        Dim sUserSettings As String = RegKey.GetValue("UserSettings", "").ToString()
        Dim soperatingsystem As String = RegKey.GetValue("operatingsystem", "").ToString()
        Dim sGUID As String = RegKey.GetValue("GUID", "").ToString()
        Dim sUserid As String = RegKey.GetValue("USERID", "").ToString()
        Dim SLOCALPATH As String = RegKey.GetValue("LOCALPATH", "").ToString()
        Dim scompid As String = RegKey.GetValue("CompID", "").ToString()
        Dim sEnable As String = RegKey.GetValue("Enable", "").ToString()

        RegKey.Close()

        ' On first run the encrypted start date is written. The local variables stay empty, so the
        ' decrypts and DiffDate below fall back to their failure results for this run.
        If sUserSettings = "" Then CreateRegKeys(Principale.txtPassPhrase)
        sUserSettings = Decrypt(Principale.txtPassPhrase, sUserSettings)
        soperatingsystem = Decrypt(Principale.txtPassPhrase, soperatingsystem)
        sGUID = Decrypt(Principale.txtPassPhrase, sGUID)

        ' DiffDate returns 0 when the stored parts cannot be parsed, so a missing or unreadable
        ' date counts as no days used.
        Principale.mintUsedTrialDays = DiffDate(sUserSettings, soperatingsystem, sGUID)
        ' Example: with a trial period of 30 and a start 31 days ago, 31 > 30 ends the trial and
        ' persists Enable = "1".
        If DiffDate(sUserSettings, soperatingsystem, sGUID) > Principale.mintTrialPeriod Then
            Principale.mblnInTrial = False
            RegKey = Registry.CurrentUser.OpenSubKey("Software", True)
            RegKey = RegKey.CreateSubKey(Principale.kstrRegSubKeyName)

            RegKey.SetValue("Enable", "1")

            RegKey.Close()

        End If

        ' VB compares Nothing as equal to "", so a failed decrypt of the month also skips this
        ' check.
        If soperatingsystem <> "" Then
            ' Builds the stored start date from year (GUID), month (operatingsystem) and day
            ' (UserSettings). A start date later than now ends the trial.
            Dim HackingSus As New Date(Convert.ToInt32(sGUID), Convert.ToInt32(soperatingsystem), Convert.ToInt32(sUserSettings))

            If (HackingSus > Date.Now) Then
                Principale.mblnInTrial = False
                RegKey = Registry.CurrentUser.OpenSubKey("Software", True)
                RegKey = RegKey.CreateSubKey(Principale.kstrRegSubKeyName)

                RegKey.SetValue("Enable", "1")

                RegKey.Close()

            End If
        End If

        ' sEnable was read before this run's writes, so it only reflects a flag left by an earlier
        ' run.
        If sEnable = "1" Then Principale.mblnInTrial = False

        If sUserid = "" Then Return
        Dim suUserID As String = Decrypt(Principale.txtPassPhrase, sUserid)
        Dim suLocalPath As String = Decrypt(Principale.txtPassPhrase, SLOCALPATH)
        ' Reading serial 

        Dim strmatchSerial As String = sUserid
        ' Keeps the first 16 characters, which must match the decrypted LOCALPATH value for the
        ' full-version path.
        strmatchSerial = strmatchSerial.Remove(16, strmatchSerial.Length - 16)

        If strmatchSerial = Decrypt(Principale.txtPassPhrase, SLOCALPATH) Then


            ' Compares ciphertexts, so it relies on Encrypt giving the same hex for the same
            ' passphrase and motherboard ID each time.
            If Encrypt(Principale.txtPassPhrase, cHardware.GetMotherBoardID().Trim().ToString()) = scompid Then

                Principale.mblnInTrial = False
                Principale.mblnFullVersion = True

                ' Each insert shifts later positions by one. For example, 16 characters become
                ' groups of four joined by dashes.
                suLocalPath = suLocalPath.Insert(4, "-")
                suLocalPath = suLocalPath.Insert(8, "-")
                suLocalPath = suLocalPath.Insert(12, "-")


                Principale.mblnFullVersion = True

                RegKey = Registry.CurrentUser.OpenSubKey("Software", True)
                RegKey = RegKey.CreateSubKey(Principale.kstrRegSubKeyName)
                ' Clears Enable so that a registered install is not left marked as expired.
                RegKey.SetValue("Enable", "")

                RegKey.Close()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Example: 30 total days and 12 used gives "You have 18 days remaining…". With 30 used, the
    ''' trial has expired.
    ''' </summary>
    Private Function DisplayApplicationStatus(ByVal pDaysUsed As Integer, ByVal pTotalDays As Integer) As String

        If pTotalDays < 0 Then
            Return "An error has occurred! The author has alloted you a trial period less than zero days, which is impossible. Please contact the author and tell him/her of this error."
        Else
            If pDaysUsed >= pTotalDays Then
                Return "Your trial has expired!"
            Else
                Return "You have " & (pTotalDays - pDaysUsed).ToString() + " days remaining in your free trial period."
            End If
        End If
    End Function

    Private Sub CreateRegKeys(ByVal pPassPhrase As String)
        Try
            ' Each date part is stored as its own encrypted string rather than as one date value.
            Dim CurrentDate As CurrentDate

            CurrentDate.Day = Date.Now.Day.ToString()
            CurrentDate.Month = Date.Now.Month.ToString()
            CurrentDate.Year = Date.Now.Year.ToString()

            CurrentDate.Day = Encrypt(pPassPhrase, CurrentDate.Day)
            CurrentDate.Month = Encrypt(pPassPhrase, CurrentDate.Month)
            CurrentDate.Year = Encrypt(pPassPhrase, CurrentDate.Year)

            Dim regKey As RegistryKey

            regKey = Registry.CurrentUser.OpenSubKey("Software", True)
            regKey = regKey.CreateSubKey(Principale.kstrRegSubKeyName)

            regKey.SetValue("UserSettings", CurrentDate.Day)
            regKey.SetValue("operatingsystem", CurrentDate.Month)
            regKey.SetValue("GUID", CurrentDate.Year)

            ' Any failure here is swallowed, leaving the values empty for the next run.
            regKey.Close()
        Catch
        End Try
    End Sub

    Private Function DiffDate(ByVal OrigDay As String, ByVal OrigMonth As String, ByVal OrigYear As String) As Integer
        Try
            Dim d As New Date(Convert.ToInt32(OrigYear), Convert.ToInt32(OrigMonth), Convert.ToInt32(OrigDay))
            ' d has no time part, so a start date of today gives 0 days.
            Return Convert.ToInt32(DateDiff(DateInterval.Day, d, Date.Now))
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' The licence file lives next to the executable. CreateLicense and TestLicense use the same
    ''' path.
    ''' </summary>
    Public Sub DeleteLicense()
        Dim s As String

        s = Application.StartupPath & "\license.dat"

        System.IO.File.Delete(s)

    End Sub


    Public Sub CreateLicense(ByVal License As String)
        Dim s As String
        s = Application.StartupPath & "\license.dat"

        System.IO.File.WriteAllText(s, License)
    End Sub


    Public Function TestLicense() As Boolean
        Dim s As String
        s = Application.StartupPath & "\license.dat"
        Dim License As String

        Dim Found As Boolean = False

        If System.IO.File.Exists(s) Then
            Dim f As System.IO.StreamReader = New System.IO.StreamReader(s)

            License = f.ReadLine()
            f.Close()

            ' Only the first line of the file is compared. It must equal the dashed key derived
            ' from the hash code of the baseboard serial string.
            If License = KeyGenerator(GetSystemSerialNumber.GetHashCode.ToString(), "12GFD458NGF", "HKQNZUBBDW") Then
                Found = True
            End If

        End If

        Return Found

    End Function

    Public Function GetSystemSerialNumber() As String
        Dim objWMIService As Object
        Dim objItem As Object
        ' Uses late-bound WMI through the default namespace. Every Win32_BaseBoard instance adds
        ' its serial number to the result.
        objWMIService = GetObject("WinMgmts:")
        'variable to store the serial number.
        Dim SN As String = ""
        Dim objItems As Object = objWMIService.InstancesOf("Win32_BaseBoard")
        For Each objItem In objItems
            'retrieve the serial number
            SN &= ", " & objItem.SerialNumber
        Next

        ' Drops the leading ", ". For example, ", A, B" becomes "A, B". No boards gives "".
        If (SN.Length > 0) Then
            'remove the starting comma.
            SN = SN.Substring(2)
        End If
        'send the serial number
        Return SN
    End Function


    Public Function GetDriveSerialNumber() As String
        Dim fso3 As Object
        Dim drv3 As Object
        Dim Hex As Long
        fso3 = CreateObject("Scripting.FileSystemObject")
        drv3 = fso3.GetDrive(fso3.GetDriveName(System.AppDomain.CurrentDomain.BaseDirectory))
        With drv3
            ' A drive that is not ready yields -1, which Hex renders as "FFFFFFFFFFFFFFFF".
            If .IsReady Then
                Hex = .SerialNumber
                '=> Get the Serial Number of the application's drive
            Else
                Hex = -1
            End If
        End With
        drv3 = Nothing
        fso3 = Nothing

        Return CStr(Conversion.Hex(Hex)) '=> Return the Serial Number in Hexadecimal format
    End Function

    Public Function MD5Hash(ByVal value As String) As Byte()
        ' ASCII encoding turns non-ASCII characters into '?', so such inputs can hash alike.
        Return MD5.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(value))
    End Function

    Public Function Encryptions(ByVal StringInput As String, ByVal Key As String) As String

        ' The 16-byte MD5 digest is used directly as the TripleDES key. ECB mode encrypts each
        ' block on its own, and the ciphertext is returned as Base64.
        DES.Key = MD5Hash(Key)
        DES.Mode = CipherMode.ECB
        Dim Buffer As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(StringInput)
        Return Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function
    Public Function KeyGenerator(ByVal Text As String, ByVal key As String, ByVal key2 As String) As String

        ' Takes the hex of the text's hash code. For example, a hex of "1A2B3C4D" yields
        ' "1A2B-1A2B-3C4D-3C4D". The hex needs at least eight digits, or Substring(4, 4) throws.
        Dim firstgen As String = CStr(Conversion.Hex(Text.GetHashCode())).ToString
        '=> First Key generated
        Dim secondgen As String = CStr(Conversion.Hex(Text.GetHashCode())).ToString
        '=> Second Key generated
        Dim final1 As String = (firstgen.Substring(0, 4) + "-" + secondgen.Substring(0, 4))
        '=> First block of key
        Dim final2 As String = (firstgen.Substring(4, 4) + "-" + secondgen.Substring(4, 4))
        '=> Second block of key
        Return final1 + "-" + final2 '=> Return the final Key

    End Function

    Private Function Encrypt(ByRef pPassPhrase As String, ByVal pTextToEncrypt As String) As String

        ' The passphrase is ByRef, so truncating it to 16 characters can be written back to the
        ' caller's variable.
        If pPassPhrase.Length > 16 Then pPassPhrase = pPassPhrase.Substring(0, 16)

        ' Blank or whitespace-only input returns "" without encrypting.
        If pTextToEncrypt.Trim.Length = 0 Then Return String.Empty
        Dim key As New Encryption.Data(pPassPhrase)
        Dim crypt As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
        Dim encryptedData As Encryption.Data = crypt.Encrypt(New Encryption.Data(pTextToEncrypt), key)
        ' Returned as hex, which is the form Decrypt reads back through data.Hex.
        Return encryptedData.ToHex()


    End Function

    Private Function Decrypt(ByRef pPassPhrase As String, ByVal pHexStream As String) As String

        Try
            Dim crypt As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
            Dim data As New Encryption.Data
            data.Hex = pHexStream
            Dim decryptedData As Encryption.Data = crypt.Decrypt(data, New Encryption.Data(pPassPhrase))

            Return decryptedData.Text
        Catch
            ' Any failure, such as bad hex or the wrong passphrase, returns Nothing instead of
            ' throwing.
            Return Nothing
        End Try
    End Function

End Module
