Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' TripleDES over the given key text (SHA1 of the key, cut to the key and block sizes); Base64 out.
''' </summary>
Public NotInheritable Class Simple3Des
    Private TripleDes As New TripleDESCryptoServiceProvider

    Sub New(ByVal key As String)
        TripleDes.Key = ZkratHash(key, TripleDes.KeySize \ 8)
        TripleDes.IV = ZkratHash("", TripleDes.BlockSize \ 8)
    End Sub

    Private Function ZkratHash(ByVal key As String, ByVal delka As Integer) As Byte()
        Dim hash() As Byte = New SHA1CryptoServiceProvider().ComputeHash(Encoding.Unicode.GetBytes(key))
        ReDim Preserve hash(delka - 1)
        Return hash
    End Function

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim data() As Byte = Encoding.Unicode.GetBytes(plaintext)
        Return Convert.ToBase64String(TripleDes.CreateEncryptor().TransformFinalBlock(data, 0, data.Length))
    End Function

    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim data() As Byte = Convert.FromBase64String(encryptedtext)
        Return Encoding.Unicode.GetString(TripleDes.CreateDecryptor().TransformFinalBlock(data, 0, data.Length))
    End Function

    ''' <summary>
    ''' The text between the first "zacatek" and the next "konec" after it.
    ''' </summary>
    Public Function betwen_string(ByVal text As String, ByVal zacatek As String, ByVal konec As String) As String
        Dim od As Integer = text.IndexOf(zacatek) + zacatek.Length
        Return text.Substring(od, text.IndexOf(konec, od) - od)
    End Function
End Class
