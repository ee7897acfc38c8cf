Imports System.Security.Cryptography
Imports System.Text

''' <summary>TripleDES encryption of text with a key phrase; the cipher text is Base64.</summary>
Public NotInheritable Class Simple3DES

    ''' <summary>
    ''' The one provider keeps the key and IV for the life of the object; EncryptData and
    ''' DecryptData each build a new transform from them.
    ''' </summary>
    Private ReadOnly tripleDes As New TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        ' KeySize and BlockSize are in bits, so dividing by 8 gives bytes: with the default
        ' 192-bit key, the key is the first 24 of the 32 bytes of the phrase's SHA-256 hash.
        tripleDes.Key = TruncateHash(key, tripleDes.KeySize \ 8)
        tripleDes.IV = TruncateHash("", tripleDes.BlockSize \ 8)
    End Sub

    Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Dim hash As Byte() = New SHA256Managed().ComputeHash(Encoding.Unicode.GetBytes(key))
        ' ReDim Preserve keeps the first length bytes and drops the rest.
        ReDim Preserve hash(length - 1)
        Return hash
    End Function

    Public Function EncryptData(ByVal plaintext As String) As String
        ' Encoding.Unicode is UTF-16, two bytes per character; DecryptData needs the same encoding
        ' and key phrase to get the text back.
        Dim bytes As Byte() = Encoding.Unicode.GetBytes(plaintext)
        Return Convert.ToBase64String(tripleDes.CreateEncryptor().TransformFinalBlock(bytes, 0, bytes.Length))
    End Function

    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim bytes As Byte() = Convert.FromBase64String(encryptedtext)
        Return Encoding.Unicode.GetString(tripleDes.CreateDecryptor().TransformFinalBlock(bytes, 0, bytes.Length))
    End Function

End Class
