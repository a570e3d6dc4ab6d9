''' <summary>
''' Shows one read-only text built at load from globals: registration number, whether access is
''' direct ("D") or web, server, computer, series, user with type, and version; Fechar disposes the
''' form.
''' </summary>
Public Class frmInfoConexao

    Private Sub frmInfoConexao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblInfo.Text = "Registro: " & wn_wregcliente & vbCrLf &
            "Conexão: " & If(wc_tipoacesso = "D", "Direta", "Web") & vbCrLf &
            "Servidor: " & stUsuario.localconexao & vbCrLf &
            "Computador: " & stUsuario.maquina & vbCrLf &
            "Série: " & stUsuario.serie & vbCrLf &
            "Usuário: " & stUsuario.descricao & " (" & stUsuario.descr_tipo & ")" & vbCrLf &
            "Versão: " & wc_versao
    End Sub

    Private Sub cmdFechar_Click(sender As Object, e As EventArgs) Handles cmdFechar.Click
        Me.Dispose()
    End Sub

End Class
