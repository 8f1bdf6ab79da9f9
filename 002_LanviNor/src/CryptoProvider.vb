Imports System.Security.Cryptography
Imports System.Text.Encoding
Imports Convert = System.Convert

''' <summary>
''' Encrypts and decrypts strings with TripleDES and carries ciphertext as Base64 text. Every call
''' builds a fresh provider whose key is the MD5 hash of Key and whose IV is IVector, so text
''' encrypted here decrypts only with the same Key and the matching encoding variant.
''' </summary>
Public Class CryptoProvider
    ''' <summary>
    ''' Read back through EncryptionType; no member of the class assigns it again.
    ''' </summary>
    Private _encType As String = "TripleDES"
    Private _txtEnc As Byte()

    '''''''''''''''''''''' New key management '''''''''''''''''''''''''
    Private Key As String = "ENCRYPTION_KEY_PLACEHOLDER"
    ''' <summary>
    ''' Eight bytes, which is the TripleDES block size; all four methods share it, so equal
    ''' plaintext under equal Key always yields equal ciphertext.
    ''' </summary>
    Private ReadOnly IVector As Byte() = New Byte() {27, 9, 45, 27, 0, 72, 171, 54}
    Private ReadOnly _vector() As Byte = New Byte() {65, 110, 68, 26, 69, 178, 200, 219}

    ''' <summary>
    ''' Leaves Key at its field default.
    ''' </summary>
    Public Sub New()
    End Sub

    'encryption type
    Public ReadOnly Property EncryptionType() As String
        Get
            Return _encType
        End Get
    End Property

    'Encrypt given string
    Public Function EncryptStringASCII(ByVal inputString As String) As String
        ' Null and whitespace-only input throw ArgumentException before the Try, so an empty
        ' return value can only mean the encryption itself failed.
        If (inputString Is Nothing) Then
            Throw New ArgumentException("The value of inputstring is null.")
        ElseIf (inputString.Trim.Length < 1) Then
            Throw New ArgumentException("The length of inputstring must greator then one.")
        End If

        Dim cryptoService As MD5CryptoServiceProvider

        Try
            ' ASCII encoding turns every character outside 0–127 into '?', so such text does not
            ' round-trip; the UTF8 pair keeps it.
            Dim inputBytes As Byte() = ASCII.GetBytes(inputString)

            Dim objDESprovider As New TripleDESCryptoServiceProvider

            cryptoService = New MD5CryptoServiceProvider

            ' The key is hashed from the ASCII bytes of Key in all four methods, so the ASCII and
            ' UTF8 variants use the same key and differ only in how text becomes bytes.
            objDESprovider.Key = cryptoService.ComputeHash(ASCII.GetBytes(Key))
            objDESprovider.IV = IVector

            Dim objDESencrypter As ICryptoTransform = objDESprovider.CreateEncryptor

            ' Default PKCS7 padding rounds up to whole 8-byte blocks, e.g. 5 input bytes give 8
            ' cipher bytes (12 Base64 characters) and 8 input bytes give 16 (24 characters).
            Return Convert.ToBase64String(objDESencrypter.TransformFinalBlock(inputBytes, 0, inputBytes.Length))

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function
    ''' <summary>
    ''' Same steps as EncryptStringASCII, but the plaintext bytes come from UTF-8, so any Unicode
    ''' text can be recovered with DecryptStringUTF8.
    ''' </summary>
    Public Function EncryptStringUTF8(ByVal inputString As String) As String
        If (inputString Is Nothing) Then
            Throw New ArgumentException("The value of inputstring is null.")
        ElseIf (inputString.Trim.Length < 1) Then
            Throw New ArgumentException("The length of inputstring must greator then one.")
        End If

        Dim cryptoService As MD5CryptoServiceProvider

        Try
            Dim inputBytes As Byte() = UTF8.GetBytes(inputString)

            Dim objDESprovider As New TripleDESCryptoServiceProvider

            cryptoService = New MD5CryptoServiceProvider

            objDESprovider.Key = cryptoService.ComputeHash(ASCII.GetBytes(Key))
            objDESprovider.IV = IVector

            Dim objDESencrypter As ICryptoTransform = objDESprovider.CreateEncryptor

            Return Convert.ToBase64String(objDESencrypter.TransformFinalBlock(inputBytes, 0, inputBytes.Length))

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

    'Decrypt given string
    Public Function DecryptStringASCII(ByVal inputString As String) As String
        ' Reverses the encryption: Base64 decode, decrypt with the same derived key and IV, then
        ' turn the bytes back into ASCII text.
        If (inputString Is Nothing) Then
            Throw New ArgumentException("The value of inputstring is null.")
        ElseIf (inputString.Trim.Length < 1) Then
            Throw New ArgumentException("The length of inputstring must greator then one.")
        End If

        Dim cryptoService As MD5CryptoServiceProvider

        Try
            ' Malformed Base64, a different Key or bad padding all throw inside the Try and come
            ' back as String.Empty.
            Dim inputBytes As Byte() = Convert.FromBase64String(inputString)

            Dim objDESprovider As New TripleDESCryptoServiceProvider

            cryptoService = New MD5CryptoServiceProvider

            objDESprovider.Key = cryptoService.ComputeHash(ASCII.GetBytes(Key))
            objDESprovider.IV = IVector

            Dim transform As ICryptoTransform = objDESprovider.CreateDecryptor

            ' Bytes above 127, such as those from a UTF-8 encrypted non-ASCII string, decode to
            ' '?' here.
            Return ASCII.GetString(transform.TransformFinalBlock(inputBytes, 0, inputBytes.Length))

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

    Public Function DecryptStringUTF8(ByVal inputString As String) As String
        If (inputString Is Nothing) Then
            Throw New ArgumentException("The value of inputstring is null.")
        ElseIf (inputString.Trim.Length < 1) Then
            Throw New ArgumentException("The length of inputstring must greator then one.")
        End If

        Dim cryptoService As MD5CryptoServiceProvider

        Try
            Dim inputBytes As Byte() = Convert.FromBase64String(inputString)

            Dim objDESprovider As New TripleDESCryptoServiceProvider

            cryptoService = New MD5CryptoServiceProvider

            objDESprovider.Key = cryptoService.ComputeHash(ASCII.GetBytes(Key))
            objDESprovider.IV = IVector

            Dim transform As ICryptoTransform = objDESprovider.CreateDecryptor

            ' Pairs with EncryptStringUTF8; text encrypted by the ASCII variant also decodes
            ' correctly, since ASCII bytes are valid UTF-8.
            Return UTF8.GetString(transform.TransformFinalBlock(inputBytes, 0, inputBytes.Length))

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

    ''' <summary>
    ''' Length is checked after trimming and the trimmed value is stored, e.g. "  abcdefg  " trims
    ''' to 7 characters and throws. A null password fails at Trim with NullReferenceException, not
    ''' ArgumentException.
    ''' </summary>
    Public Sub New(ByVal password As String)
        If ((password.Trim.Length >= 8) And (password.Trim.Length <= 1024)) Then
            Key = password.Trim
        Else
            Throw New ArgumentException("The value of password must in between 8 - 1024.")
        End If
    End Sub
End Class
