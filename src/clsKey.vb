Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.Win32

''' <summary>
''' The registration key: stored AES-encrypted as Base64 in HKEY_CURRENT_USER\Software\ElAss, and
''' checked by comparing its SHA-256 digest with the digest of the valid key.
''' </summary>
Public Class clsKey
    ''' <summary>
    ''' CreateSubKey and OpenSubKey both take this path below HKEY_CURRENT_USER, so each Windows
    ''' user has a separate stored key.
    ''' </summary>
    Private Const RegistryPfad As String = "Software\ElAss"
    Private Const RegistryWert As String = "Key"
    ''' <summary>
    ''' Uppercase hex without separators, which is the form CheckKey builds from
    ''' BitConverter.ToString once the dashes are removed.
    ''' </summary>
    Private Const KeyDigest As String = "4DC915856CFE3A8E139BC38DF181EC822E76A2A35D8B85BFD4450704CEA6B131"
    ''' <summary>
    ''' AesCrypt and AesDecrypt must use the same 32-byte key and 16-byte IV; a value written with
    ''' other bytes no longer decrypts to the same text.
    ''' </summary>
    Private ReadOnly AesKey As Byte() = {&H46, &HE0, &H14, &HED, &H8E, &HD8, &H83, &H51, &H4D, &H5F, &H6D, &H6, &H85, &H3, &HF1, &HD6,
                                         &HA7, &H1F, &H35, &HE7, &H5A, &H44, &HC0, &H74, &HCF, &H6C, &H69, &HEE, &H29, &HE4, &H5A, &H5A}
    Private ReadOnly AesIV As Byte() = {&H79, &H99, &H68, &H6A, &HD8, &H44, &HB0, &H38, &H89, &H3, &HA9, &HBE, &HF1, &H7A, &H68, &H12}

    ''' <summary>
    ''' Overwrites any earlier value, and CreateSubKey creates the path on first use. Aes.Create
    ''' defaults to CBC with PKCS7 padding, so the ciphertext is a whole number of 16-byte blocks.
    ''' </summary>
    Public Sub AesCrypt(ByVal key As String)
        Dim Daten As Byte() = Encoding.UTF8.GetBytes(key)
        Using AesAlg As Aes = Aes.Create(), Verschl As ICryptoTransform = AesAlg.CreateEncryptor(AesKey, AesIV),
              Schluessel As RegistryKey = Registry.CurrentUser.CreateSubKey(RegistryPfad)
            Schluessel.SetValue(RegistryWert, Convert.ToBase64String(Verschl.TransformFinalBlock(Daten, 0, Daten.Length)))
        End Using
    End Sub

    ''' <summary>
    ''' The stored key, or "" where nothing is stored or it does not decrypt.
    ''' </summary>
    Public Function AesDecrypt() As String
        ' Invalid Base64 and failed decryption both throw, and both end up as "" below.
        Try
            Using Schluessel As RegistryKey = Registry.CurrentUser.OpenSubKey(RegistryPfad)
                If Schluessel Is Nothing Then Return ""
                Dim Daten As Byte() = Convert.FromBase64String(CStr(Schluessel.GetValue(RegistryWert, "")))
                Using AesAlg As Aes = Aes.Create(), Entschl As ICryptoTransform = AesAlg.CreateDecryptor(AesKey, AesIV)
                    Return Encoding.UTF8.GetString(Entschl.TransformFinalBlock(Daten, 0, Daten.Length))
                End Using
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Matches only the exact text: any change in case or surrounding spaces gives a different
    ''' SHA-256 digest.
    ''' </summary>
    Public Function CheckKey(ByVal key As String) As Boolean
        If String.IsNullOrEmpty(key) Then Return False
        Using Sha As SHA256 = SHA256.Create()
            Return BitConverter.ToString(Sha.ComputeHash(Encoding.UTF8.GetBytes(key))).Replace("-", "") = KeyDigest
        End Using
    End Function
End Class
