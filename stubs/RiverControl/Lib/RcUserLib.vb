' Stand-in for RcUserLib of the maker's RiverControl library (not served anywhere), written from
' its callers in src/. This part: the AES scheme and URL encoding that DBREQ's protocol and
' stubs/CrmServer share.
Imports System.Security.Cryptography
Imports System.Text

Namespace RiverControl
    Public Module RcUserLib

        ' AES-256-CBC with PKCS7 padding: the key is SHA-256 of the key text, the IV is MD5 of it;
        ' the cipher text travels as Base64.
        Private Function fnGetAes(strKey As String) As Aes
            Dim objAes As Aes = Aes.Create()
            Using sha As SHA256 = SHA256.Create(), md5 As MD5 = MD5.Create()
                objAes.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(strKey))
                objAes.IV = md5.ComputeHash(Encoding.UTF8.GetBytes(strKey))
            End Using
            objAes.Mode = CipherMode.CBC
            objAes.Padding = PaddingMode.PKCS7
            Return objAes
        End Function

        Public Function fnGetEncryptAES(strText As String, strKey As String) As String
            Using objAes As Aes = fnGetAes(strKey), enc As ICryptoTransform = objAes.CreateEncryptor()
                Dim bytText As Byte() = Encoding.UTF8.GetBytes(If(strText, ""))
                Return Convert.ToBase64String(enc.TransformFinalBlock(bytText, 0, bytText.Length))
            End Using
        End Function

        Public Function fnGetDecryptAES(strText As String, strKey As String) As String
            Using objAes As Aes = fnGetAes(strKey), dec As ICryptoTransform = objAes.CreateDecryptor()
                Dim bytText As Byte() = Convert.FromBase64String(strText)
                Return Encoding.UTF8.GetString(dec.TransformFinalBlock(bytText, 0, bytText.Length))
            End Using
        End Function

        Public Function fnGetUrlEncodeUtf8(strText As String) As String
            Return Uri.EscapeDataString(If(strText, ""))
        End Function

    End Module
End Namespace
