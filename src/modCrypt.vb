Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' The cipher of EncCFG.xml's values: AES with a random IV that leads the Base64 text. The three
''' variants differ only in their key, so a value must be read with the variant that wrote it.
''' </summary>
Module modCrypt

    Public Function Encrypt_100(ByVal PlainText As String) As String
        Return EncryptWith("VEAM EncCFG 100", PlainText)
    End Function

    Public Function Encrypt_110(ByVal PlainText As String) As String
        Return EncryptWith("VEAM EncCFG 110", PlainText)
    End Function

    Public Function Encrypt_120(ByVal PlainText As String) As String
        Return EncryptWith("VEAM EncCFG 120", PlainText)
    End Function

    Public Function Decrypt_100(ByVal CipherText As String) As String
        Return DecryptWith("VEAM EncCFG 100", CipherText)
    End Function

    Public Function Decrypt_110(ByVal CipherText As String) As String
        Return DecryptWith("VEAM EncCFG 110", CipherText)
    End Function

    Public Function Decrypt_120(ByVal CipherText As String) As String
        Return DecryptWith("VEAM EncCFG 120", CipherText)
    End Function

    ''' <summary>
    ''' The master key's password is no cipher's value but a salted hash: PBKDF2 (SHA-256) with a
    ''' random salt that leads the Base64 text, so the file does not give the password back.
    ''' </summary>
    Public Function HashPassword(ByVal Password As String) As String
        Dim Salt(15) As Byte
        Using Rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            Rng.GetBytes(Salt)
        End Using
        Return HashWith(Salt, Password)
    End Function

    Public Function PasswordMatches(ByVal Password As String, ByVal Stored As String) As Boolean
        Return HashWith(Convert.FromBase64String(Stored).Take(16).ToArray(), Password) = Stored
    End Function

    Private Function HashWith(ByVal Salt() As Byte, ByVal Password As String) As String
        Using Kdf As New Rfc2898DeriveBytes(Password, Salt, 10000, HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(Salt.Concat(Kdf.GetBytes(32)).ToArray())
        End Using
    End Function

    Private Function NewAes(ByVal KeyName As String) As Aes
        Dim AesAlg As Aes = Aes.Create()
        Using Sha As SHA256 = SHA256.Create()
            AesAlg.Key = Sha.ComputeHash(Encoding.UTF8.GetBytes(KeyName))
        End Using
        Return AesAlg
    End Function

    Private Function EncryptWith(ByVal KeyName As String, ByVal PlainText As String) As String
        Using AesAlg As Aes = NewAes(KeyName)
            Dim Data() As Byte = Encoding.UTF8.GetBytes(PlainText)
            Dim Cipher() As Byte = AesAlg.CreateEncryptor().TransformFinalBlock(Data, 0, Data.Length)
            Return Convert.ToBase64String(AesAlg.IV.Concat(Cipher).ToArray())
        End Using
    End Function

    ''' <summary>
    ''' A value written with another key fails its padding check or comes back as other text.
    ''' </summary>
    Private Function DecryptWith(ByVal KeyName As String, ByVal CipherText As String) As String
        Using AesAlg As Aes = NewAes(KeyName)
            Dim Data() As Byte = Convert.FromBase64String(CipherText)
            Dim Plain() As Byte = AesAlg.CreateDecryptor(AesAlg.Key, Data.Take(16).ToArray()).TransformFinalBlock(Data, 16, Data.Length - 16)
            Return Encoding.UTF8.GetString(Plain)
        End Using
    End Function

End Module
