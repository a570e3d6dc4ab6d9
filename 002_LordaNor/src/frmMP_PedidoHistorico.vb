' Shows the status history of the current marketplace order in a grid. On load it restores the
' saved grid layout, then fills four tables (history, users, stores and statuses) through either
' local helper functions or the web service client, depending on the access type. If any table
' comes back empty or a call throws, an error is shown and the load path disposes the form. Each
' history row's loja column is then filled from the row's user and that user's store. After a
' confirmed include dialog, only the history table is reloaded and the cached lookup tables are
' reused.
Imports DevExpress.XtraNavBar

Public Class frmMP_PedidoHistorico
    Private tbHistorico As New DataTable
    Private tbUsuario As New DataTable
    Private tbLoja As New DataTable
    Private tbStatus As New DataTable

    Private Sub frmMP_PedidoHistorico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(Me.GridView1, Name)
        If Not carrega_dataset(True) Then
            Me.Dispose()
            Return
        End If
    End Sub
    ''' <summary>
    ''' True also reloads the user, status and store lookups, while False refreshes only the
    ''' history. Returns False after showing an error message.
    ''' </summary>
    Public Function carrega_dataset(wl_geral As Boolean) As Boolean
        If wl_geral Then
            '... limpar todas as tabelas para refazer constgrucao
            tbUsuario.Rows.Clear()
            tbStatus.Rows.Clear()
            tbLoja.Rows.Clear()
        End If
        tbHistorico.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" uses the local helper functions. Any other value sends the same queries through
            ' the web service.
            If wc_tipoacesso = "D" Then
                If wl_geral Then
                    tbUsuario = carrega_cadastro_padrao_campos(wn_wregcliente, "usuario", "codigo,descricao,cod_loja", "codigo", "")
                    tbStatus = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_statuspedido", "codigo,descricao", "codigo", "")
                    tbLoja = carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
                End If
                ' The query appends an empty varchar column named loja so completar_loja_usuario
                ' has a column to write each row's store into.
                tbHistorico = carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_statuspedidohistorico", "*,cast('' as varchar) as loja", "dtmovimento", "codigo", "cod_pedido", stMarketPlace.codpedido)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created by New is replaced by the client returned from
                ' criar_obj_web(0).
                ws = criar_obj_web(0)
                If wl_geral Then
                    tbUsuario = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "usuario", "codigo,descricao,cod_loja", "codigo", "")
                    tbStatus = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_statuspedido", "codigo,descricao", "codigo", "")
                    tbLoja = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
                End If
                tbHistorico = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_statuspedidohistorico", "*,cast('' as varchar) as loja", "dtmovimento", "codigo", "cod_pedido", stMarketPlace.codpedido)
            End If
            fechar_aguardando()
            ' An order with no history rows is treated as a load failure, just like a missing
            ' lookup table.
            If tb_Vazia(tbHistorico) Or tb_Vazia(tbUsuario) Or tb_Vazia(tbStatus) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' This must run after all tables are loaded, because the lookups read tbUsuario and
            ' tbLoja. tbLoja has no binding source and is used only here.
            Call completar_loja_usuario()
            '... atualizar os grids
            MpstatuspedidohistoricoBindingSource.DataSource = tbHistorico
            UsuarioBindingSource.DataSource = tbUsuario
            MpstatuspedidoBindingSource.DataSource = tbStatus
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Function completar_loja_usuario() As Boolean
        Dim i As Integer
        For i = 0 To tbHistorico.Rows.Count - 1
            With tbHistorico.Rows(i)
                .Item("loja") = retorna_codigo_loja(CInt(.Item("cod_usuario")))
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Scans users linearly and stops at the first match. An unknown user returns "". A null
    ''' cod_loja gives "RETAGUARDA", for example for user 5 with no store. Otherwise the store's
    ''' fantasia comes from find_dataset.
    ''' </summary>
    Function retorna_codigo_loja(wn_codusuario As Integer) As String
        Dim i As Integer
        Dim wc_ret As String = ""
        For i = 0 To tbUsuario.Rows.Count - 1
            With tbUsuario.Rows(i)
                If .Item("codigo") = wn_codusuario Then
                    If IsDBNull(.Item("cod_loja")) Then
                        wc_ret = "RETAGUARDA"
                    Else
                        wc_ret = find_dataset(tbLoja, "codigo", "fantasia", CInt(.Item("cod_loja")))
                    End If
                    Exit For
                End If
            End With
        Next
        Return wc_ret
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The shared flag is cleared first, so the history reloads only if the dialog leaves it
        ' True.
        wl_confirma = False
        frmMP_PedidoHistoricoIncluir.ShowDialog()
        If wl_confirma Then carrega_dataset(False)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is keyed by the form Name, the same key that load uses to restore it.
        salvar_layout_grid(GridView1, Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub

End Class
