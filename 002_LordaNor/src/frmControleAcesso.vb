Imports System.Data.SqlClient

Public Class frmControleAcesso

    Dim tbstatus_geral As New DataTable
    Dim tbusuario_tipo As New DataTable
    Public tbusuario As New DataTable

    Private Sub frmControleAcesso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If loading fails the form disposes itself instead of opening; otherwise the nav bar's
        ' buttons are set through liberar_bloquear_botoes.
        If Not carrega_datasets() Then
            Me.Dispose()
        Else
            liberar_bloquear_botoes(NavBarControl1)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when all three tables come back non-empty and are bound. Any exception or
    ''' empty table shows a message and returns False.
    ''' </summary>
    Public Function carrega_datasets() As Boolean

        tbstatus_geral.Rows.Clear()
        tbusuario_tipo.Rows.Clear()
        tbusuario.Rows.Clear()
        Dim cm As New SqlCommand

        cm.Connection = cn
        cm.CommandText = "SELECT * FROM usuario where cod_tipo>=2 and cod_tipo<=6 and ativo=1 ORDER BY cod_loja,descricao"

        Try

            exibir_aguardando()

            ' Access type "D" loads through local helper functions. Any other value makes the same
            ' three calls through the web service client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbstatus_geral = carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbusuario_tipo = carrega_cadastro_padrao(wn_wregcliente, "usuario_tipo", "codigo")
                ' Loads only active users with cod_tipo from 20 to 60, ordered by cod_loja and
                ' then descricao.
                tbusuario = carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "*", "cod_loja", "descricao", "cod_tipo>=20 and cod_tipo<=60 and ativo=1")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbstatus_geral = ws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbusuario_tipo = ws.carrega_cadastro_padrao(wn_wregcliente, "usuario_tipo", "codigo")
                tbusuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "*", "cod_loja", "descricao", "cod_tipo>=20 and cod_tipo<=60 and ativo=1")
            End If

            ' The wait indicator is also closed in the Catch block, so it never stays open after a
            ' failure.
            fechar_aguardando()

            ' Or evaluates every operand, so all three tables are checked, and one empty table is
            ' enough to fail.
            If tb_Vazia(tbstatus_geral) Or tb_Vazia(tbusuario_tipo) Or tb_Vazia(tbusuario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' Binding sources are reassigned only after validation, so a failed load leaves
                ' the previous bindings in place.
                Me.StatusgeralBindingSource.DataSource = tbstatus_geral
                Me.UsuariotipoBindingSource.DataSource = tbusuario_tipo
                Me.UsuarioBindingSource.DataSource = tbusuario
                Return True
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navConfigurar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfigurar.LinkClicked

        ' Each nav action needs a valid selected row in GridView1 before it opens its modal
        ' dialog.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        frmControleAcessoPrincipal.ShowDialog()

    End Sub

    Private Sub navOpcoes_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navOpcoes.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        frmControleAcessoOpcao.ShowDialog()

    End Sub

    Private Sub navCopiarAcesso_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiarAcesso.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        frmControleAcessoCopiar.ShowDialog()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Exit disposes the form directly, with no confirmation.
        Me.Dispose()
    End Sub
End Class
