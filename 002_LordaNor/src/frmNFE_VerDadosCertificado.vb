Imports System.Security.Cryptography.X509Certificates

Public Class frmNFE_VerDadosCertificado

    Dim tbInfo As New DataTable

    ''' <summary>
    ''' Opens the store's stored certificate (dadosPFX, Base64 of the PFX file, with senhaPFX) and
    ''' lists its holder, issuer, serial number and validity.
    ''' </summary>
    Private Sub frmNFE_VerDadosCertificado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))

        Dim certificado As X509Certificate2
        Try
            With frmNFE_emissornovo.tbEndereco.Rows(0)
                ' Trim runs before the Base64 decode, so stray spaces around the stored text do
                ' not break it, and joining the password with "" means a missing value still
                ' reaches the constructor as a string.
                certificado = New X509Certificate2(Convert.FromBase64String(Trim(.Item("dadosPFX"))), Trim(.Item("senhaPFX") & ""))
            End With
        Catch ex As Exception
            mensagem("Atenção!", "Não foi possível ler os dados do Certificado Digital.")
            ' A bad Base64 text, a wrong password or a missing row all end here, before any grid
            ' row is added. Exit Sub matters because Dispose does not end this handler, and
            ' certificado would be unset below.
            Me.Dispose()
            Exit Sub
        End Try

        ' GetNameInfo reads the subject when its second argument is False and the issuer when it
        ' is True.
        tbInfo.Rows.Add("Titular", certificado.GetNameInfo(X509NameType.SimpleName, False))
        tbInfo.Rows.Add("Emitido por", certificado.GetNameInfo(X509NameType.SimpleName, True))
        tbInfo.Rows.Add("Número de Série", certificado.SerialNumber)
        tbInfo.Rows.Add("Válido a partir de", Format(certificado.NotBefore, "dd/MM/yyyy HH:mm"))
        tbInfo.Rows.Add("Válido até", Format(certificado.NotAfter, "dd/MM/yyyy HH:mm"))
        tbInfo.Rows.Add("Assunto", certificado.Subject)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
