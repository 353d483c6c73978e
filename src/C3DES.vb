Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' Šifrování textu (TripleDES). Klíč i IV se odvozují z hesla, text je UTF-8, výstup Base64.
''' Soubory .rzc a .rzf i licenční klíč jdou přes tuto třídu.
''' </summary>
Public NotInheritable Class C3DES
    Private ReadOnly m_pKey As Byte()
    Private ReadOnly m_pIV As Byte()

    Public Sub New(ByVal strPassword As String)
        Using pSha As SHA256 = SHA256.Create()
            Dim pHash As Byte() = pSha.ComputeHash(Encoding.UTF8.GetBytes(strPassword))
            m_pKey = pHash.Take(24).ToArray()
            m_pIV = pHash.Skip(24).Take(8).ToArray()
        End Using
    End Sub

    Public Function EncryptData(ByVal strText As String) As String
        Return Convert.ToBase64String(pTransform(Encoding.UTF8.GetBytes(strText), True))
    End Function

    ''' <summary>Text, který není platným Base64 nebo šifrou tohoto hesla, vyhodí výjimku.</summary>
    Public Function DecryptData(ByVal strText As String) As String
        Return Encoding.UTF8.GetString(pTransform(Convert.FromBase64String(strText), False))
    End Function

    Private Function pTransform(ByVal pData As Byte(), ByVal bEncrypt As Boolean) As Byte()
        Using pDes As TripleDES = TripleDES.Create()
            Using pTransformer As ICryptoTransform = If(bEncrypt, pDes.CreateEncryptor(m_pKey, m_pIV), pDes.CreateDecryptor(m_pKey, m_pIV))
                Return pTransformer.TransformFinalBlock(pData, 0, pData.Length)
            End Using
        End Using
    End Function
End Class
