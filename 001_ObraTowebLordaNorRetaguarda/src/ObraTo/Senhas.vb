Imports ObraTo.webLordaNorRetaguarda
Imports System.Security.Cryptography
Imports System.Text


Namespace Global.ObraTo
''' <summary>
''' Converts strings to and from Base64 TripleDES ciphertext, using a key taken from the MD5 hash of
''' a constant.
''' </summary>
Public Class Senhas
    Private Const chaveSenha As String = "CHAVE_SECRETA_AQUI"
    ''' <summary>
    ''' The shared provider instances are reused by every call. The key and mode are assigned again
    ''' on each call.
    ''' </summary>
    Private Shared valTripleDES As New TripleDESCryptoServiceProvider
    Private Shared valMD5 As New MD5CryptoServiceProvider

    ''' <summary>
    ''' Returns the 16-byte MD5 hash of the ASCII bytes, which is used directly as the TripleDES
    ''' key.
    ''' </summary>
    Public Shared Function calculaMD5(ByVal value As String) As Byte()
        Dim valor As Byte() = Encoding.ASCII.GetBytes(value)
        Return valMD5.ComputeHash(valor)
    End Function


    Public Shared Function criptografa(ByVal wc_string As String) As String
        Try
            ' The key and the value which will encrypt
            valTripleDES.Key = Senhas.calculaMD5(chaveSenha)
            valTripleDES.Mode = CipherMode.ECB

            Dim value As Byte() = Encoding.UTF8.GetBytes(wc_string)
            ' The UTF-8 bytes are encrypted in ECB mode with the provider's default padding, then
            ' Base64-encoded.
            Return Convert.ToBase64String(valTripleDES.CreateEncryptor().TransformFinalBlock(value, 0, value.Length))
        Catch ex As Exception
            ' Any failure is shown through erro_comum and returns String.Empty.
            Call erro_comum(Err.Description)
            Return String.Empty
        End Try

    End Function

    Public Shared Function descriptografa(ByVal wc_string As String) As String
        Try
            valTripleDES.Key = Senhas.calculaMD5(chaveSenha)
            valTripleDES.Mode = CipherMode.ECB

            ' transformo o string no ByteArray original
            Dim value As Byte() = Convert.FromBase64String(wc_string)
            ' Reverses criptografa. Input that is not valid Base64, or that fails to decrypt,
            ' throws and falls into the Catch.
            Return Encoding.UTF8.GetString(valTripleDES.CreateDecryptor().TransformFinalBlock(value, 0, value.Length))
        Catch ex As Exception
            Call erro_comum(Err.Description)
            Return String.Empty
        End Try
    End Function


End Class
End Namespace
