#Region "Imports"
Imports System
Imports System.Data
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO

#End Region


''' <summary>
''' Wraps two separate ciphers keyed from the same password, parPsw. EncryptData and DecryptData use
''' TripleDES over UTF-16 text, while AES_Encrypt and AES_Decrypt use Rijndael in ECB mode over
''' UTF-8 text. Text produced by one pair cannot be decrypted by the other.
''' </summary>
Public Class clsCrypt

#Region "Constants"


    ''' <summary>
    ''' Password from which both keys are derived. The constructor replaces it when given a
    ''' non-blank key, and the AES methods hash it again on every call.
    ''' </summary>
    Private parPsw As String = "YOUR_ENCRYPTION_KEY"
#End Region

#Region "Private fields"

    Private TripleDes As New TripleDESCryptoServiceProvider

#End Region

#Region "Private methods"

    ''' <summary>
    ''' SHA-1 of the string's UTF-16 bytes gives 20 bytes. For example, the default 192-bit
    ''' TripleDES key asks for 24 bytes and gets the 20 hash bytes plus 4 zeros. The 64-bit block
    ''' asks for 8 bytes and keeps the first 8.
    ''' </summary>
    Private Function TruncateHash(
    ByVal key As String,
    ByVal length As Integer) As Byte()

        Dim sha1 As New SHA1CryptoServiceProvider

        ' Hash the key. 
        Dim keyBytes() As Byte =
            System.Text.Encoding.Unicode.GetBytes(key)
        Dim hash() As Byte = sha1.ComputeHash(keyBytes)

        ' Truncate or pad the hash. 
        ReDim Preserve hash(length - 1)
        Return hash
    End Function
#End Region
#Region "Constructor"

    Sub New(Optional key As String = "")
        If Len(Trim(key)) > 0 Then parPsw = key

        ' Key and IV are fixed at construction, so any instance built with the same key can
        ' decrypt what another produced with EncryptData.
        TripleDes.Key = TruncateHash(parPsw, TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)

    End Sub

#End Region

#Region "Public methods"

    ''' <summary>
    ''' Encrypts the UTF-16 bytes of the text and returns Base64. FlushFinalBlock writes the last
    ''' padded block, without which the final bytes would be missing from ms.
    ''' </summary>
    Public Function EncryptData(
        ByVal plaintext As String) As String

        ' Convert the plaintext string to a byte array. 
        Dim plaintextBytes() As Byte =
            System.Text.Encoding.Unicode.GetBytes(plaintext)

        Dim ms As New System.IO.MemoryStream
        Dim encStream As New CryptoStream(ms,
            TripleDes.CreateEncryptor(),
            System.Security.Cryptography.CryptoStreamMode.Write)

        ' Write the encrypted data to the stream. 
        encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
        encStream.FlushFinalBlock()

        ' Convert the encrypted stream to a printable string. 
        Return Convert.ToBase64String(ms.ToArray)
    End Function
    ''' <summary>
    ''' Reverses EncryptData and throws, rather than returning a value, when the Base64 is malformed
    ''' or the padding check fails.
    ''' </summary>
    Public Function DecryptData(
    ByVal encryptedtext As String) As String

        ' Convert the encrypted text string to a byte array. 
        Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)

        Dim ms As New System.IO.MemoryStream
        Dim decStream As New CryptoStream(ms,
        TripleDes.CreateDecryptor(),
        System.Security.Cryptography.CryptoStreamMode.Write)

        decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
        decStream.FlushFinalBlock()

        ' Convert the plaintext stream to a string. 
        Return System.Text.Encoding.Unicode.GetString(ms.ToArray)

    End Function
#End Region
    ''' <summary>
    ''' Builds a 256-bit key from the 16-byte MD5 digest of the ASCII password; ECB mode uses no IV.
    ''' Any exception returns an empty string. A real result is never empty, because even empty
    ''' input yields one 16-byte padded block, which is 24 Base64 characters.
    ''' </summary>
    Public Function AES_Encrypt(ByVal input As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim encrypted As String = ""
        Try
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(parPsw))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = Security.Cryptography.CipherMode.ECB
            Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateEncryptor
            Dim Buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(input)
            encrypted = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return encrypted
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Mirrors AES_Encrypt with the same key construction. It returns an empty string when
    ''' decryption throws, for example on malformed Base64, and callers cannot tell that apart from
    ''' a decrypted empty string.
    ''' </summary>
    Public Function AES_Decrypt(ByVal input As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim decrypted As String = ""
        Try
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(parPsw))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = Security.Cryptography.CipherMode.ECB
            Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateDecryptor
            Dim Buffer As Byte() = Convert.FromBase64String(input)
            decrypted = System.Text.Encoding.UTF8.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return decrypted
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
