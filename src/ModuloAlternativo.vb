' Encrypts and decrypts data with AES using a key supplied by the caller, either as byte arrays or
' between MemoryStreams. Each encryption makes a fresh random IV and writes it as the first 16
' bytes of the output, followed by the ciphertext. Each decryption reads those 16 bytes back as
' the IV and then decrypts the rest, so the output of either encrypt routine can be fed to either
' decrypt routine.
Imports System.Security.Cryptography
Imports System.IO

Module ModuloAlternativo

    Public Function Encrypt(key As Byte(), unencryptedData As Byte()) As Byte()
        Using aesAlg As Aes = Aes.Create()
            Using unencrypted As MemoryStream = New MemoryStream(unencryptedData)
                Using encrypted As MemoryStream = New MemoryStream()
                    Using cStream As CryptoStream = New CryptoStream(encrypted, aesAlg.CreateEncryptor(key, aesAlg.IV), CryptoStreamMode.Write)
                        ' The IV goes to the underlying stream before any plaintext enters
                        ' cStream, so it comes ahead of the ciphertext: with the default CBC mode
                        ' and PKCS7 padding, 20 input bytes become 16 IV bytes plus 32 ciphertext
                        ' bytes, 48 in all.
                        encrypted.Write(aesAlg.IV, 0, aesAlg.IV.Length)
                        unencrypted.CopyTo(cStream)
                    End Using

                    ' This is read after cStream is disposed, because disposal writes the final
                    ' padded block; ToArray still works on the MemoryStream even though that
                    ' disposal closed it.
                    Return encrypted.ToArray()
                End Using
            End Using
        End Using
    End Function

    Public Sub EncryptStream(key As Byte(), unencrypted As MemoryStream, encrypted As MemoryStream)
        Using aesAlg As Aes = Aes.Create()
            Using cStream As CryptoStream = New CryptoStream(encrypted, aesAlg.CreateEncryptor(key, aesAlg.IV), CryptoStreamMode.Write)
                encrypted.Write(aesAlg.IV, 0, aesAlg.IV.Length)
                unencrypted.CopyTo(cStream)
            End Using
        End Using
    End Sub

    Public Sub DecryptStream(key As Byte(), encrypted As MemoryStream, unencrypted As MemoryStream)
        Using aesAlg As Aes = Aes.Create()
            Dim iv As Byte() = New Byte(15) {}
            ' The IV is read from the current position, so the caller must place encrypted at the
            ' start of the IV.
            encrypted.Read(iv, 0, 16)

            Using cStream As CryptoStream = New CryptoStream(unencrypted, aesAlg.CreateDecryptor(key, iv), CryptoStreamMode.Write)
                encrypted.CopyTo(cStream)
            End Using
        End Using
    End Sub

    Public Function Decrypt(key As Byte(), encryptedData As Byte()) As Byte()
        Using aesAlg As Aes = Aes.Create()
            Using encrypted As MemoryStream = New MemoryStream(encryptedData, 0, encryptedData.Length, writable:=False, publiclyVisible:=True)
                Using unencrypted As MemoryStream = New MemoryStream()
                    Dim iv As Byte() = New Byte(15) {}
                    encrypted.Read(iv, 0, 16)

                    Using cStream As CryptoStream = New CryptoStream(encrypted, aesAlg.CreateDecryptor(key, iv), CryptoStreamMode.Read)
                        cStream.CopyTo(unencrypted)
                    End Using

                    Return unencrypted.ToArray()
                End Using
            End Using
        End Using
    End Function
End Module
