Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' Shared helpers that turn a string into Base64 TripleDES ciphertext and back, using a key derived
''' from a caller-supplied part plus a fixed class constant.
''' </summary>
Public Class Senhas
    Private Const chaveSenha As String = "CHAVE_SENHA_PLACEHOLDER"
    ''' <summary>
    ''' Both methods reuse these shared instances and set Key and Mode on each call before creating
    ''' the transform.
    ''' </summary>
    Private Shared valTripleDES As New TripleDESCryptoServiceProvider
    Private Shared valMD5 As New MD5CryptoServiceProvider

    Public Shared Function calculaMD5(ByVal value As String) As Byte()
        ' ASCII encoding turns any non-ASCII character into '?' before hashing, so different
        ' inputs can give the same hash.
        Dim valBytes() As Byte = ASCIIEncoding.ASCII.GetBytes(value)
        Return valMD5.ComputeHash(valBytes)
    End Function

    Public Shared Function criptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Dim Retorno As String
        Try
            ' The 16-byte MD5 of the caller part joined with chaveSenha becomes the TripleDES key.
            ' The same wc_addchave must be passed to descriptografa.
            valTripleDES.Key = calculaMD5(wc_addchave & chaveSenha)
            valTripleDES.Mode = CipherMode.ECB
            Dim buffer() As Byte = ASCIIEncoding.ASCII.GetBytes(wc_string)
            Retorno = Convert.ToBase64String(valTripleDES.CreateEncryptor().TransformFinalBlock(buffer, 0, buffer.Length))
        Catch ex As Exception
            ' Any encryption error yields String.Empty instead of an exception.
            Retorno = String.Empty
        End Try
        Return Retorno

    End Function
    Public Shared Function descriptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Dim Retorno As String
        Try
            valTripleDES.Key = calculaMD5(wc_addchave & chaveSenha)
            valTripleDES.Mode = CipherMode.ECB
            Dim buffer() As Byte = Convert.FromBase64String(wc_string)
            ' Malformed Base64 or a padding failure, for example from a different wc_addchave,
            ' returns String.Empty.
            Retorno = ASCIIEncoding.ASCII.GetString(valTripleDES.CreateDecryptor().TransformFinalBlock(buffer, 0, buffer.Length))
        Catch ex As Exception
            Retorno = String.Empty
        End Try
        Return Retorno
    End Function
End Class
