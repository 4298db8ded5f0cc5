Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' 共通鍵暗号方式による文字列の暗号化・復号化
''' </summary>
''' <remarks>鍵文字列からKey値とIV値を作成し、AESで暗号化した結果をBase64文字列で扱う</remarks>
Public Class ClsCommonKeyCryptosystem

    ''' <summary>
    ''' 文字列を暗号化する
    ''' </summary>
    Public Shared Function EncryptString(ByVal sourceString As String, ByVal password As String) As String
        ' Every call builds a new Aes from the password, and the derivation is deterministic, so
        ' the same password gives the same key and IV here and in DecryptString.
        Using aes As Aes = createAes(password)
            Dim bytesIn As Byte() = Encoding.UTF8.GetBytes(sourceString)
            Using encryptor As ICryptoTransform = aes.CreateEncryptor()
                Return Convert.ToBase64String(encryptor.TransformFinalBlock(bytesIn, 0, bytesIn.Length))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' 暗号化された文字列を復号化する
    ''' </summary>
    Public Shared Function DecryptString(ByVal sourceString As String, ByVal password As String) As String
        Using aes As Aes = createAes(password)
            Dim bytesIn As Byte() = Convert.FromBase64String(sourceString)
            Using decryptor As ICryptoTransform = aes.CreateDecryptor()
                Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(bytesIn, 0, bytesIn.Length))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' 鍵文字列からKey値とIV値を作成したAESを返す
    ''' </summary>
    Private Shared Function createAes(ByVal password As String) As Aes
        ' The salt is the password itself padded with '*' to at least 8 characters ("abc" becomes
        ' "abc*****"), since Rfc2898DeriveBytes rejects salts shorter than 8 bytes.
        Dim salt As Byte() = Encoding.UTF8.GetBytes(password.PadRight(8, "*"c))
        Dim deriveBytes As New Rfc2898DeriveBytes(password, salt, 1000)
        Dim aes As Aes = Aes.Create()
        ' Key and IV are drawn in this order from one derived byte stream, each sized as bits
        ' divided by 8 (a 256-bit key takes 32 bytes); reordering would change both and break
        ' decryption of strings already stored.
        aes.Key = deriveBytes.GetBytes(aes.KeySize \ 8)
        aes.IV = deriveBytes.GetBytes(aes.BlockSize \ 8)
        Return aes
    End Function

End Class
