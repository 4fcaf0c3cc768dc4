Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' One-way encoding of the program password. Options stores EncryptIt(word) in Defaults.PW1 and
''' the main form compares EncryptIt of the typed word with it; nothing decodes it.
''' </summary>
Module GARVANEXEncrypt

    ''' <summary>
    ''' SHA-256 of the word's UTF-8 bytes in Base64: 44 characters, within PW1's 50.
    ''' </summary>
    Public Function EncryptIt(ByVal TheWord As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(TheWord)))
        End Using
    End Function

End Module
