Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Public Class Encryption

#Region "Class"
    ''' <summary>
    ''' Stateless shared helpers. Decrypt can only reverse Encrypt's output when it receives the
    ''' same passPhrase, saltValue, passwordIterations, initVector and keySize, because every one of
    ''' them feeds into the key or the IV.
    ''' </summary>
    Public Class Rijndael

        ''' <summary>
        ''' Turns text into UTF-8 bytes and derives a key from the passphrase and salt. It encrypts
        ''' the bytes with Rijndael in CBC mode through a CryptoStream over a MemoryStream, then
        ''' returns the ciphertext as Base64 text.
        ''' </summary>
        Public Shared Function Encrypt( _
            ByVal plainText As String, _
            ByVal passPhrase As String, _
            ByVal saltValue As String, _
            ByVal hashAlgorithm As String, _
            ByVal passwordIterations As Integer, _
            ByVal initVector As String, _
            ByVal keySize As Integer _
            ) As String

            ' Logs entry to the method. The Finally block logs the matching exit, whether the
            ' method returns or throws.
            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

            Try
                Dim initVectorBytes As Byte()
                ' RijndaelManaged keeps its default 128-bit block, so the IV string must encode to
                ' exactly 16 ASCII bytes or CreateEncryptor throws.
                initVectorBytes = Encoding.ASCII.GetBytes(initVector)

                Dim saltValueBytes As Byte()
                ' Encoding.ASCII turns any non-ASCII character into '?', so two salts that differ
                ' only in such characters derive the same key.
                saltValueBytes = Encoding.ASCII.GetBytes(saltValue)

                Dim plainTextBytes As Byte()
                ' UTF-8 keeps every character of the input. Decrypt decodes with UTF-8 as well, so
                ' the two must stay in step.
                plainTextBytes = Encoding.UTF8.GetBytes(plainText)

                Dim password As Rfc2898DeriveBytes
                ' PBKDF2 (HMAC-SHA1 with this constructor) gives the same bytes for the same
                ' passphrase, salt and iteration count. That is how Decrypt rebuilds this key.
                password = New Rfc2898DeriveBytes(passPhrase, saltValueBytes, passwordIterations)

                Dim keyBytes As Byte()
                ' Bits to bytes: 256 / 8 = 32 key bytes. Rijndael accepts only 128, 192 or 256
                ' here.
                keyBytes = password.GetBytes(CInt(keySize / 8))

                Dim symmetricKey As RijndaelManaged
                symmetricKey = New RijndaelManaged()

                ' Padding stays at the default PKCS7, so the ciphertext is the plaintext length
                ' rounded up to the next 16 bytes. For example, 20 bytes become 32 bytes and then
                ' 44 Base64 characters; exactly 16 bytes also become 32.
                symmetricKey.Mode = CipherMode.CBC

                Dim encryptor As ICryptoTransform
                encryptor = symmetricKey.CreateEncryptor(keyBytes, initVectorBytes)

                Dim memoryStream As MemoryStream
                memoryStream = New MemoryStream()

                Dim cryptoStream As CryptoStream
                cryptoStream = New CryptoStream(memoryStream, _
                                                encryptor, _
                                                CryptoStreamMode.Write)

                cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)

                ' This must come before ToArray, or the final padded block is never written to the
                ' MemoryStream.
                cryptoStream.FlushFinalBlock()

                Dim cipherTextBytes As Byte()
                cipherTextBytes = memoryStream.ToArray()

                memoryStream.Close()
                cryptoStream.Close()

                Dim cipherText As String
                ' Base64 lets the result be stored and passed around as plain text. Decrypt
                ' reverses it with Convert.FromBase64String.
                cipherText = Convert.ToBase64String(cipherTextBytes)

                Return cipherText
            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Log.Add(ex.StackTrace + vbCrLf)
                ' A bare Throw re-raises the same exception with its original stack trace after it
                ' has been logged.
                Throw
            Finally
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            End Try

        End Function

        ''' <summary>
        ''' Mirrors Encrypt: it decodes the Base64 text, rebuilds the key the same way and reads the
        ''' plaintext bytes back through a CryptoStream in Read mode.
        ''' </summary>
        Public Shared Function Decrypt( _
            ByVal cipherText As String, _
            ByVal passPhrase As String, _
            ByVal saltValue As String, _
            ByVal hashAlgorithm As String, _
            ByVal passwordIterations As Integer, _
            ByVal initVector As String, _
            ByVal keySize As Integer _
            ) As String

            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

            Try
                Dim initVectorBytes As Byte()
                initVectorBytes = Encoding.ASCII.GetBytes(initVector)

                Dim saltValueBytes As Byte()
                saltValueBytes = Encoding.ASCII.GetBytes(saltValue)

                Dim cipherTextBytes As Byte()
                ' Text that is not valid Base64 raises a FormatException here, which is logged and
                ' rethrown.
                cipherTextBytes = Convert.FromBase64String(cipherText)

                Dim password As Rfc2898DeriveBytes
                password = New Rfc2898DeriveBytes(passPhrase, saltValueBytes, passwordIterations)

                Dim keyBytes As Byte()
                keyBytes = password.GetBytes(CInt(keySize / 8))

                Dim symmetricKey As RijndaelManaged
                symmetricKey = New RijndaelManaged()

                symmetricKey.Mode = CipherMode.CBC

                Dim decryptor As ICryptoTransform
                decryptor = symmetricKey.CreateDecryptor(keyBytes, initVectorBytes)

                Dim memoryStream As MemoryStream
                memoryStream = New MemoryStream(cipherTextBytes)

                Dim cryptoStream As CryptoStream
                cryptoStream = New CryptoStream(memoryStream, _
                                                decryptor, _
                                                CryptoStreamMode.Read)

                Dim plainTextBytes As Byte()
                ' ReDim with an upper bound of n gives n + 1 elements. After padding is removed
                ' the plaintext is always shorter than the ciphertext, so the buffer is big
                ' enough.
                ReDim plainTextBytes(cipherTextBytes.Length)

                Dim decryptedByteCount As Integer
                ' Read returns how many plaintext bytes it produced. Only that many are decoded
                ' below, so the spare zero bytes at the end of the buffer are ignored.
                decryptedByteCount = cryptoStream.Read(plainTextBytes, 0, plainTextBytes.Length)

                memoryStream.Close()
                cryptoStream.Close()

                Dim plainText As String
                plainText = Encoding.UTF8.GetString(plainTextBytes, 0, decryptedByteCount)

                Return plainText
            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Log.Add(ex.StackTrace + vbCrLf)
                Throw
            Finally
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            End Try

        End Function

    End Class
#End Region


    ''' <summary>
    ''' Encrypts a string with fixed parameters and returns Base64 text that DecryptString can
    ''' reverse.
    ''' </summary>
    Public Function EncryptString(ByVal inString) As String

        Dim readText As String
        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

        Try
            Dim passPhrase, saltValue, hashAlgorithm, initVector As String
            Dim passwordIterations As Integer
            Dim keySize As Integer

            ' inString has no declared type, so it arrives as Object and is converted to String by
            ' this assignment.
            readText = inString

            ' These values must match DecryptString exactly. Changing either set makes text
            ' encrypted earlier impossible to decrypt.
            passPhrase = "PASSPHRASE_PLACEHOLDER"
            saltValue = "SALT_PLACEHOLDER"
            hashAlgorithm = "MD5"
            passwordIterations = 3
            initVector = "IV_PLACEHOLDER16"
            keySize = 256

            Dim encryptText As String
            Log.Add("Encrypting from string of " + CStr(Len(readText)) + " characters" + vbCrLf)
            encryptText = Rijndael.Encrypt(readText, _
                                            passPhrase, _
                                            saltValue, _
                                            hashAlgorithm, _
                                            passwordIterations, _
                                            initVector, _
                                            keySize)

            ' Logs only the first 10 characters of the Base64 output rather than the whole result.
            Log.Add("Encrypting to string """ + encryptText.Substring(0, 10) + " ...""" + vbCrLf)

            ' Assigning to the function name sets the return value.
            EncryptString = encryptText

        Catch ex As Exception
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Log.Add(ex.StackTrace + vbCrLf)
            ' Rethrows so the caller sees the failure after it has been logged.
            Throw
        Finally
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
        End Try

    End Function

    ''' <summary>
    ''' Reverses EncryptString by using the same fixed parameters to recover the original text.
    ''' </summary>
    Public Function DecryptString(ByVal instring) As String
        Dim decryptText, cipherText As String
        Dim passPhrase, saltValue, hashAlgorithm, initVector As String
        ' Starts as String.Empty so the variable always holds a value before the Try block runs.
        decryptText = String.Empty
        Dim passwordIterations As Integer
        Dim keySize As Integer
        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

        Try

            cipherText = instring

            passPhrase = "PASSPHRASE_PLACEHOLDER"
            saltValue = "SALT_PLACEHOLDER"
            hashAlgorithm = "MD5"
            passwordIterations = 3
            initVector = "IV_PLACEHOLDER16"
            keySize = 256

            ' Logs a 10-character prefix of the incoming ciphertext.
            Log.Add("Decrypting from string """ + instring.substring(0, 10) + " ...""" + vbCrLf)
            decryptText = Rijndael.Decrypt(cipherText, _
                                            passPhrase, _
                                            saltValue, _
                                            hashAlgorithm, _
                                            passwordIterations, _
                                            initVector, _
                                            keySize)

            ' Logs the length of the recovered text rather than its content.
            Log.Add("Decrypting to string of " + CStr(Len(decryptText)) + " characters" + vbCrLf)
            DecryptString = decryptText


        Catch ex As Exception
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Log.Add(ex.StackTrace + vbCrLf)
            Throw
        Finally
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
        End Try

    End Function
    ''' <summary>
    ''' Reads the whole input file as text, encrypts it through EncryptString and writes the Base64
    ''' result as a text file.
    ''' </summary>
    Public Sub EncryptFile(ByVal inFileName, ByVal outFileName)
        Dim sourceString, outString As String

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

        Try
            ' If the input file is missing, this only logs the fact. Nothing is written and no
            ' exception is raised.
            If System.IO.File.Exists(inFileName) Then

                sourceString = IO.File.ReadAllText(inFileName)
                Log.Add("Encrypt from file " + inFileName + vbCrLf)
                outString = EncryptString(sourceString)

                ' WriteAllText creates the output file or overwrites one that already exists.
                IO.File.WriteAllText(outFileName, outString)
                Log.Add("Encrypt to file " + outFileName + vbCrLf)
            Else
                Log.Add("File " + inFileName + " not found" + vbCrLf)
            End If
        Catch ex As Exception
            ' Unlike the string methods, this logs the exception and does not rethrow it. A caller
            ' cannot tell failure from success except through the log, and the output file may not
            ' have been written.
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Log.Add(ex.StackTrace + vbCrLf)
        Finally
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
        End Try

    End Sub

    ''' <summary>
    ''' Reads a file written by EncryptFile, decrypts its Base64 content and writes the recovered
    ''' text to the output file.
    ''' </summary>
    Public Sub DecryptFile(ByVal inFileName, ByVal outFileName)
        Dim sourceString, outString As String

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

        Try
            If System.IO.File.Exists(inFileName) Then

                sourceString = IO.File.ReadAllText(inFileName)
                Log.Add("Decrypt from file " + inFileName + vbCrLf)
                ' Convert.FromBase64String skips whitespace, so a trailing newline added to the
                ' file does not stop decryption.
                outString = DecryptString(sourceString)

                IO.File.WriteAllText(outFileName, outString)
                Log.Add("Decrypt to file " + outFileName + vbCrLf)
            Else
                Log.Add("File " + inFileName + " not found" + vbCrLf)
            End If
        Catch ex As Exception
            ' Errors are logged and swallowed here, just as in EncryptFile.
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Log.Add(ex.StackTrace + vbCrLf)
        Finally
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
        End Try

    End Sub

End Class
