Option Infer Off


Imports System.IO
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports System.Text
Imports System.Globalization

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "PRO SWEET VALIDATION"
    Partial Public Class Validation
        ''' <summary>
        ''' Not read or written by any method in this class.
        ''' </summary>
        Public LicenseFilePath As String = ""
        ''' <summary>
        ''' When the WEBSERVICE_URL environment variable is unset, the two-argument If falls back to
        ''' the built-in address, and every web call in this class is sent to whatever address
        ''' results.
        ''' </summary>
        Public WebserviceUrl As String = If(Environment.GetEnvironmentVariable("WEBSERVICE_URL"), "http://licensing.example/LicenseService/LicenseValidator.asmx")
        ''' <summary>
        ''' Only CheckLicense sets these module flags, and it only ever sets them to True, so a
        ''' later check never clears a module that an earlier check enabled.
        ''' </summary>
        Public proSweet As Boolean = False
        Public InventorySweet As Boolean = False
        Public LabSweet As Boolean = False
        Public User As String = ""
        Public Pass As String = ""
        ''' <summary>
        ''' Derives a 32-byte key from the password and a fixed salt using PasswordDeriveBytes with
        ''' SHA1 and 2 iterations, then encrypts in CBC mode with a fixed 16-byte IV and returns
        ''' Base64. Decrypt must use the same password, salt, iterations and IV to reverse it. For
        ''' example, "abc" is 3 UTF-8 bytes, which is padded to one 16-byte block, giving 24 Base64
        ''' characters.
        ''' </summary>
        Public Function Encrypt(ByVal plainText As String, Optional ByVal PW As String = "") As String
            '' This function uses AES encryption with a 256 bit key to encrypt a given string this only works for key lengths of 256 bits'
            Dim EncryptPw As String = "ENCRYPTION_PASSWORD"
            ' An empty PW keeps the built-in password, so Encrypt(x) and Encrypt(x, "") produce
            ' the same ciphertext.
            If PW <> "" Then
                EncryptPw = PW
            End If
            Dim initVectorBytes As Byte()
            Dim saltValueBytes As Byte()
            Dim saltValue As String = "SALT_VALUE"
            Dim hashAlgorithm As String = "SHA1"
            Dim passwordIterations As Integer = 2
            Dim initVector As String = "INIT_VECTOR_16CH"
            Dim keySize As Integer = 256
            ' The IV string is 16 ASCII characters, which gives the 16 bytes that the 128-bit
            ' Rijndael block needs for CBC.
            initVectorBytes = Encoding.ASCII.GetBytes(initVector)
            saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
            Dim plainTextBytes As Byte() = Encoding.UTF8.GetBytes(plainText)
            Dim password As New PasswordDeriveBytes(EncryptPw, saltValueBytes,
                                                    hashAlgorithm, passwordIterations)
            ' 256 \ 8 = 32 bytes, which selects a 256-bit key.
            Dim keyBytes As Byte() = password.GetBytes(keySize \ 8)
            Dim symmetricKey As New RijndaelManaged
            symmetricKey.Mode = CipherMode.CBC
            Dim encryptor As ICryptoTransform = symmetricKey.CreateEncryptor(keyBytes, initVectorBytes)
            Dim memoryStream As New MemoryStream()
            Dim cryptoStream As New CryptoStream(memoryStream, encryptor, CryptoStreamMode.Write)
            cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
            ' Writes the final padded block, so ciphertext lengths are always whole 16-byte
            ' blocks; without this call the last block would be missing from ToArray.
            cryptoStream.FlushFinalBlock()
            Dim cipherTextBytes As Byte() = memoryStream.ToArray()
            memoryStream.Close()
            cryptoStream.Close()
            Dim cipherText As String = Convert.ToBase64String(cipherTextBytes)
            Return cipherText
        End Function
        ''' <summary>
        ''' Reverses Encrypt with identical key derivation and IV. Any failure, such as bad Base64
        ''' or a wrong password that breaks the padding, is caught and returned as "". Callers
        ''' therefore see a failed decryption as an empty string, and the "ProLicense" prefix test
        ''' then rejects it.
        ''' </summary>
        Public Function Decrypt(ByVal cipherText As String, Optional ByVal PW As String = "") As String
            '' This function uses AES encryption with a 256 bit key to decrypt a given string this only works for key lengths of 256 bits'
            Try
                Dim EncryptPw As String = "ENCRYPTION_PASSWORD"
                If PW <> "" Then
                    EncryptPw = PW
                End If
                Dim initVectorBytes As Byte()
                Dim saltValueBytes As Byte()
                Dim saltValue As String = "SALT_VALUE"
                Dim hashAlgorithm As String = "SHA1"
                Dim passwordIterations As Integer = 2
                Dim initVector As String = "INIT_VECTOR_16CH"
                Dim keySize As Integer = 256
                initVectorBytes = Encoding.ASCII.GetBytes(initVector)
                saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
                Dim cipherTextBytes As Byte() = Convert.FromBase64String(
                                                               cipherText)
                Dim password As New PasswordDeriveBytes(EncryptPw,
                                                        saltValueBytes,
                                                        hashAlgorithm,
                                                        passwordIterations)
                Dim keyBytes As Byte() = password.GetBytes(keySize \ 8)
                Dim symmetricKey As New RijndaelManaged
                symmetricKey.Mode = CipherMode.CBC
                Dim decryptor As ICryptoTransform = symmetricKey.CreateDecryptor(
                                                                    keyBytes,
                                                                    initVectorBytes)
                Dim memoryStream As New MemoryStream(cipherTextBytes)
                Dim cryptoStream As New CryptoStream(memoryStream,
                                                     decryptor,
                                                     CryptoStreamMode.Read)
                ' The buffer matches the ciphertext length because the plaintext, with padding
                ' removed, is never longer than the ciphertext; decryptedByteCount gives the real
                ' length.
                Dim plainTextBytes As Byte() = New [Byte](cipherTextBytes.Length - 1) {}
                Dim decryptedByteCount As Integer = cryptoStream.Read(plainTextBytes,
                                                                      0,
                                                                      plainTextBytes.Length)
                memoryStream.Close()
                cryptoStream.Close()
                ' Only the first decryptedByteCount bytes are decoded, so the unused tail of the
                ' buffer is ignored.
                Dim plainText As String = Encoding.UTF8.GetString(plainTextBytes,
                                                                  0,
                                                                  decryptedByteCount)
                Return plainText
            Catch
                Return ""
            End Try
        End Function
        ''' <summary>
        ''' Reads the whole file, decrypts it with the license password and requires the
        ''' "ProLicense" header line. It then parses each following line as
        ''' ModuleID|SerialKey|MMyyyy and turns on the flag for each unexpired module. It returns
        ''' True once every line parses, even when every module has expired, so entitlement is
        ''' carried by the flags rather than by the return value.
        ''' </summary>
        Private Function CheckLicense(ByVal sLicenseFile As String) As Boolean
            Dim sFileTxt As String = ""
            Dim sDecFileTxt As String = ""
            ' StreamReader needs the file to exist, and LoadCredentials creates it first; an empty
            ' file decrypts to "" and fails the header test.
            Dim objReader As New System.IO.StreamReader(sLicenseFile)
            sFileTxt = objReader.ReadToEnd()
            objReader.Close()
            objReader.Dispose()

            Try
                sDecFileTxt = Decrypt(sFileTxt, "LICENSE_FILE_PASSWORD")
            Catch
                Return False
            End Try

            If Not sDecFileTxt.StartsWith("ProLicense") Then Return False
            Dim AllLicense As New LICENSEDETAILS
            Dim licenseitemsbyline As String()
            Try
                Dim Licensebyline As String() = Split(sDecFileTxt, vbNewLine)
                ' Index 0 is the header, and the last element is whatever follows the final
                ' newline. For "ProLicense\r\nA\r\nB\r\n", Split gives four items and i runs from
                ' 1 to 2.
                For i As Integer = 1 To Licensebyline.Count - 2
                    licenseitemsbyline = Split(Licensebyline(i), "|")
                    AllLicense.ModuleID = licenseitemsbyline(0)
                    AllLicense.SerialKey = licenseitemsbyline(1)
                    ' With no day in the format, the parsed value is midnight on the first day of
                    ' the named month, so a module counts as expired from the start of that month.
                    AllLicense.ExpiryDate = DateTime.ParseExact(licenseitemsbyline(2), "MMyyyy", CultureInfo.InvariantCulture)
                    Dim isexpired As Boolean = LicenseExpired(AllLicense.ExpiryDate)
                    If isexpired = False Then
                        ' Module IDs other than these three are parsed but change no flag.
                        Select Case AllLicense.ModuleID
                            Case "1001"
                                proSweet = True
                            Case "1002"
                                InventorySweet = True
                            Case "1003"
                                LabSweet = True
                        End Select
                    End If
                Next
                Return True
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Parses the license file the same way CheckLicense does, but builds one display row per
        ''' line, holding the module name, the expiry and an "*Expired*" marker; expired modules are
        ''' still listed. It returns Nothing when the header test fails. Parsing is not wrapped in
        ''' Try, so a malformed line throws to the caller.
        ''' </summary>
        Public Function SubscriptionData(ByVal CredFile As String) As System.Collections.Generic.List(Of ListViewItem)
            Dim sFileTxt As String = ""
            Dim sDecFileTxt As String = ""
            Dim objReader As New System.IO.StreamReader(CredFile)
            sFileTxt = objReader.ReadToEnd()
            objReader.Close()
            objReader.Dispose()
            Try
                sDecFileTxt = Decrypt(sFileTxt, "LICENSE_FILE_PASSWORD")
            Catch
                Return Nothing
            End Try
            If Not sDecFileTxt.StartsWith("ProLicense") Then Return Nothing
            Dim AllLicense As New LICENSEDETAILS
            Dim licenseitemsbyline As String()
            Dim Licensebyline As String() = Split(sDecFileTxt, vbNewLine)
            Dim ValidationFinal As New List(Of ListViewItem)
            For i As Integer = 1 To Licensebyline.Count - 2
                licenseitemsbyline = Split(Licensebyline(i), "|")
                AllLicense.ModuleID = licenseitemsbyline(0)
                AllLicense.SerialKey = licenseitemsbyline(1)
                AllLicense.ExpiryDate = DateTime.ParseExact(licenseitemsbyline(2), "MMyyyy", CultureInfo.InvariantCulture)
                Dim LVI As New ListViewItem
                Dim EXP As String = ""
                ' Valid holds LicenseExpired's result, so it is True when the module has expired,
                ' and that is when the marker is set.
                Dim Valid As Boolean = LicenseExpired(AllLicense.ExpiryDate)
                If Valid Then
                    EXP = "*Expired*"
                End If
                Select Case AllLicense.ModuleID
                    Case "1001"
                        LVI.Text = "Analysis Tools"
                        ' "MM/yyy" prints the month and a year of at least three digits, which is
                        ' the full year for four-digit years. The other two cases convert the Date
                        ' implicitly, which gives the full date-time text of the current culture
                        ' instead.
                        LVI.SubItems.Add(AllLicense.ExpiryDate.ToString("MM/yyy"))
                        LVI.SubItems.Add(EXP)
                    Case "1002"
                        LVI.Text = "Inventory Module"
                        LVI.SubItems.Add(AllLicense.ExpiryDate)
                        LVI.SubItems.Add(EXP)
                    Case "1003"
                        LVI.Text = "MSR Analytics"
                        LVI.SubItems.Add(AllLicense.ExpiryDate)
                        LVI.SubItems.Add(EXP)
                End Select
                ValidationFinal.Add(LVI)
            Next
            Return ValidationFinal

        End Function
        ''' <summary>
        ''' Compares against UTC now; an expiry equal to now counts as expired.
        ''' </summary>
        Private Function LicenseExpired(ByVal ExpiryDate As DateTime) As Boolean
            If ExpiryDate > Date.UtcNow Then
                Return False
            Else
                Return True
            End If
        End Function
        ''' <summary>
        ''' Makes sure the credentials file exists, then asks the server unless Offlineonly is set.
        ''' An empty reply means offline, an error, or a branch of ValidateCredentials that returns
        ''' nothing, and it falls back to the cached file. "Invalid" fails at once. Any other reply
        ''' is written over the file and then checked. A reply of "Invalid License" is also written,
        ''' which then fails the header test, so later offline checks fail too.
        ''' </summary>
        Public Function LoadCredentials(ByVal User As String,
                                        ByVal Pass As String,
                                        ByVal CredFile As String,
                                        Optional ByVal Offlineonly As Boolean = False) As Boolean
            If File.Exists(CredFile) = False Then
                ' File.Create returns an open stream; disposing it releases the handle so the
                ' reader and WriteAllText can open the file later.
                File.Create(CredFile).Dispose()
            End If
            ''check connection
            Dim ValRecieved As String = ""
            Try
                If Offlineonly = False Then
                    ValRecieved = ValidateCredentials(User, Pass)
                End If
            Catch
                ' Any exception while contacting the server is treated as offline, so the cached
                ' license decides.
                ValRecieved = ""
            End Try
            ' ValidateCredentials returns Nothing from its "Invalid Login" and "ChangePassword"
            ' branches, and VB compares Nothing equal to "", so those cases also take this
            ' cached-file path.
            If ValRecieved = "" Then
                Return CheckLicense(CredFile)
            ElseIf ValRecieved = "Invalid" Then
                Return False
            Else
                RecreateCredentialsFile(CredFile, ValRecieved)
                Return CheckLicense(CredFile)
            End If
        End Function
        'The license lines the server returned replace the stored ones.
        Private Sub RecreateCredentialsFile(ByVal CredFile As String, ByVal Contents As String)
            File.WriteAllText(CredFile, Contents)
        End Sub
        ''' <summary>
        ''' Sends the email and password, in that order, to the ValidateCredentials method, then
        ''' interprets the reply string. A rejected login or a forced password change clears auto
        ''' sign-in and remember-password and saves the settings, so the next start does not retry
        ''' the same credentials automatically.
        ''' </summary>
        Private Function ValidateCredentials(ByVal Email As String, ByVal Password As String) As String
            Dim res As String
            Try
                Const Method As String = "ValidateCredentials"
                Const ws_namespace As String = "http://tempuri.org/"

                Dim parameters(1) As String
                parameters(0) = Email
                parameters(1) = Password
                res = CallWebService(WebserviceUrl, "WProfileData", Method, parameters)
            Catch ex As Exception
                MsgBox(ex.InnerException.Message)
            End Try
            If res = "Invalid Login" Then
                My.Settings.autosignin = False
                My.Settings.rememberpw = False
                My.Settings.Save()
                MsgBox("Invalid Login, Please recheck the credentials", MsgBoxStyle.Exclamation,
                       "Access Denied")
            ElseIf res = "ChangePassword" Then
                My.Settings.autosignin = False
                My.Settings.rememberpw = False
                My.Settings.Save()
                MsgBox("You either entered a temporary password, or your account's password was " +
                       "reset by an administrator. You must choose a new password to sign in to " +
                       "your account.", MsgBoxStyle.Exclamation, "Update password")
                ' The reset dialog opens modally, with the email fixed and the request-code button
                ' disabled, before this method returns.
                frmPWReset.txtEmail.Text = Email
                frmPWReset.txtEmail.Enabled = False
                frmPWReset.cmdRequestcode.Enabled = False
                frmPWReset.ShowDialog()
            ElseIf res = "Invalid License" Then
                Return "Invalid License"
            ElseIf res = "Invalid" Then
                Return "Invalid"
            Else
                ' Any other reply is treated as encrypted license text. Because Decrypt turns
                ' undecryptable input into "", LoadCredentials falls back to the cached file in
                ' that case.
                Return Decrypt(res, "LICENSE_FILE_PASSWORD")
            End If
        End Function
        ''' <summary>
        ''' Returns True only for an exact "Success" reply. After an exception the function ends
        ''' without a Return, so it yields the Boolean default, False.
        ''' </summary>
        Public Function RPWR(ByVal Email As String) As Boolean
            Try
                Const Method As String = "RequestPasswordReset"
                Const ws_namespace As String = "http://tempuri.org/"
                Dim parameters(0) As String
                parameters(0) = Email
                Dim res As String = CallWebService(WebserviceUrl, "WProfileData", Method, parameters)
                If res = "Success" Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                MsgBox(ex.InnerException.Message)
            End Try
        End Function
        ''' <summary>
        ''' Returns the server's reply as a DataTable, or Nothing after showing a message when the
        ''' call throws.
        ''' </summary>
        Public Function LoadPersonalInfo(ByVal user As String, ByVal pass As String) As DataTable
            Try
                Const Method As String = "LoadMyProfile"
                Const ws_namespace As String = "http://tempuri.org/"
                Dim parameters(1) As String
                parameters(0) = user
                parameters(1) = pass
                Dim res As System.Data.DataTable

                res = CallWebService(WebserviceUrl, "WProfileData", Method, parameters)

                Return res
            Catch ex As Exception
                MsgBox("Error Loading Personal Information: " + ex.InnerException.Message)
            End Try
            Return Nothing
        End Function
        ''' <summary>
        ''' Sends the email, the emailed code and the new password in that order, and returns the
        ''' server's reply unchanged, or Nothing after an exception.
        ''' </summary>
        Public Function RSPW(ByVal Email As String, ByVal SecCode As String, ByVal NewP As String) As String
            Try
                Const Method As String = "ResetPasswordWithCode"
                Const ws_namespace As String = "http://tempuri.org/"
                Dim parameters(2) As String
                parameters(0) = Email
                parameters(1) = SecCode
                parameters(2) = NewP
                Dim res As String = CallWebService(WebserviceUrl, "WProfileData", Method, parameters)
                Return res
            Catch ex As Exception
                MsgBox("Error changing Password: " + ex.InnerException.Message)
            End Try
        End Function
        ''' <summary>
        ''' Same pattern as RSPW, but with the username, the old password and the new password.
        ''' </summary>
        Public Function CP(ByVal Username As String, ByVal OldPW As String, ByVal NewPW As String) As String
            Try
                Const Method As String = "ChangePassword"
                Const ws_namespace As String = "http://tempuri.org/"
                Dim parameters(2) As String
                parameters(0) = Username
                parameters(1) = OldPW
                parameters(2) = NewPW
                Dim res As String = CallWebService(WebserviceUrl, "WProfileData", Method, parameters)
                Return res
            Catch ex As Exception
                MsgBox("Error changing Password: " + ex.InnerException.Message)
            End Try
        End Function
        ''' <summary>
        ''' ProfileID is implicitly converted to a string in the parameter array, so the default
        ''' sends "-1".
        ''' </summary>
        Public Function RP(ByVal Username As String, ByVal Password As String, Optional ByVal ProfileID As Integer = -1) As DataTable
            Try
                Const Method As String = "ReadProfiles"
                Const ws_namespace As String = "http://tempuri.org/"
                Dim parameters(2) As String
                parameters(0) = Username
                parameters(1) = Password
                parameters(2) = ProfileID
                Dim res As System.Data.DataTable
                res = CallWebService(WebserviceUrl, "WProfileData", Method, parameters)
                Return res
            Catch ex As Exception
                ' Exceptions whose message is "Invalid" or "Invalid Login" are silenced; every
                ' exception path returns Nothing.
                Select Case ex.Message
                    Case "Invalid", "Invalid Login"
                    Case Else
                        MsgBox("Error Loading Your Roast Profiles" + ex.InnerException.Message)
                End Select
            End Try
        End Function
    End Class
#End Region

    ''' <summary>
    ''' Does nothing unless a device has been found. Otherwise it resizes frmEStop to 391 by 481 and
    ''' relabels its start button before showing it modally.
    ''' </summary>
    Private Sub cmdActuatorDoors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdActuatorDoors.Click
        If FoundDevice = True Then
            frmEStop.Size = New Drawing.Point(391, 481)
            frmEStop.cmdStart.Text = "Success"
            frmEStop.ShowDialog()
        End If
    End Sub
    Private Sub cmdCoolerEvac_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCoolerEvac.Click
        If FoundDevice = True Then
            ' Disabled before sending so the command cannot be issued again while this one is
            ' outstanding.
            cmdCoolerEvac.Enabled = False
            ' ConfigTimeOut runs before SendData sends CommandSent; the order of these two calls
            ' is kept as written.
            ConfigTimeOut("27960")
            SendData(CommandSent)
        End If
    End Sub
#Region "Chart Maximizer"
    'The chart under the mouse takes two thirds of the split.
    Private Sub MaximizeChart(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Integer division: a height of 600 gives 400, so the splitter sits 400 from the top when
        ' Graph sent the event, and otherwise at 200, leaving 400 below.
        Dim Big As Integer = SCMain.Height * 2 \ 3
        SCMain.SplitterDistance = If(sender Is Graph, Big, SCMain.Height - Big)
    End Sub

    ''' <summary>
    ''' Every mouse move over either chart reapplies the split; only the sender differs between the
    ''' two handlers.
    ''' </summary>
    Private Sub Graph_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Graph.MouseMove
        MaximizeChart(sender, e)
    End Sub

    Private Sub GraphP_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GraphP.MouseMove
        MaximizeChart(sender, e)
    End Sub
#End Region
End Class
