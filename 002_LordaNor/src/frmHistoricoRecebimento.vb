' Shows the receipt history of one purchase order, for the supplier and order held in stFornecedor
' and stPedido. carrega_dataset loads the store, user and receipt-header tables either through
' WebServiceLocal or through a client built by criar_obj_web, and binds them to the grid's binding
' sources. The detail and edit actions copy the selected header row into stRecebimento and open a
' modal form. Afterwards they read shared state back: wl_exclusaocabecrecebeitens triggers a
' reload of the headers only, while stRecebimento.confirma writes the edited invoice fields into
' the row.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Public Class frmHistoricoRecebimento

    Dim tbLoja As New DataTable
    Dim tbUsuario As New DataTable
    Public tbPedcompra_recebecabec As New DataTable

    Private Sub frmHistoricoRecebimento_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Restores the grid layout stored under this form's name, the same key that
        ' cmdSalvarLayout and cmdExcluirLayout use.
        carregar_layout_grid(Me.GridView1, Me.Name)

        Me.LabelControl1.Text = stFornecedor.fantasia
        Me.LabelControl2.Text = stPedido.codigopedido

        ' If loading fails, the form is disposed before it is shown; carrega_dataset has already
        ' displayed the error.
        If carrega_dataset(False) = False Then
            Me.Dispose()
            Exit Sub
        End If

        Me.GridView1.ExpandAllGroups()

    End Sub

    ''' <summary>
    ''' With wl_sohistorico True, only the receipt headers are reloaded, and the store and user
    ''' tables keep their rows and bindings. With False, all three tables are reloaded. On an
    ''' exception, any tables cleared above stay empty and the function returns False.
    ''' </summary>
    Public Function carrega_dataset(wl_sohistorico As Boolean) As Boolean

        If wl_sohistorico = False Then
            Me.tbLoja.Rows.Clear()
            Me.tbUsuario.Rows.Clear()
        End If

        Me.tbPedcompra_recebecabec.Rows.Clear()

        Try

            exibir_aguardando()

            ' "D" selects the WebServiceLocal path; any other value goes through the remote
            ' client.
            If wc_tipoacesso = "D" Then
                If wl_sohistorico = False Then
                    tbLoja = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")
                    tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                End If
                tbPedcompra_recebecabec = WebServiceLocal.dsCompra_pedcompra_recebecabec_pedcompra(wn_wregcliente, stPedido.codigo)
            Else
                Dim WSLordaNorLocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSLordaNorLocal = criar_obj_web(0)
                If wl_sohistorico = False Then
                    tbLoja = WSLordaNorLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")
                    tbUsuario = WSLordaNorLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                End If
                tbPedcompra_recebecabec = WSLordaNorLocal.dsCompra_pedcompra_recebecabec_pedcompra(wn_wregcliente, stPedido.codigo)
            End If

            ' The wait indicator is closed here and in the Catch, so it is closed whether or not a
            ' service call throws.
            fechar_aguardando()

            If wl_sohistorico = False Then
                LojaBindingSource.DataSource = tbLoja
                UsuarioBindingSource.DataSource = tbUsuario
            End If
            ' The binding sources are reassigned because the service calls return new DataTable
            ' objects instead of filling the existing ones.
            PedcomprarecebecabecBindingSource.DataSource = tbPedcompra_recebecabec

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navDetalhes_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDetalhes.LinkClicked

        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        wl_exclusaocabecrecebeitens = False

        With tbPedcompra_recebecabec.Rows(wn_linhadev(Me.GridView1))
            stRecebimento.fornecedor = Me.LabelControl1.Text
            stRecebimento.pedido = Me.LabelControl2.Text
            stRecebimento.chave_recebecabec = .Item("codigo")
            stRecebimento.nota = .Item("numeronf")
            stRecebimento.loja_fantasia = find_dataset(tbLoja, "codigo", "fantasia", .Item("cod_loja"))
            stRecebimento.cod_loja = .Item("cod_loja")

            ' The stock store falls back to the receiving store when cod_lojaestoque is DBNull.
            ' For example, cod_loja 3 with a null cod_lojaestoque gives stock store 3 and that
            ' store's fantasia.
            Dim wn_cod_lojaestoque As Integer = .Item("cod_loja")
            If IsDBNull(.Item("cod_lojaestoque")) = False Then
                wn_cod_lojaestoque = .Item("cod_lojaestoque")
            End If
            stRecebimento.loja_fantasiaestoque = find_dataset(tbLoja, "codigo", "fantasia", wn_cod_lojaestoque)
            stRecebimento.cod_lojaestoque = wn_cod_lojaestoque
        End With

        stRecebimento.botoes_correcao = True

        frmHistoricoRecebimentoDetalhe.ShowDialog()

        ' The flag is cleared before the dialog opens, so a reload happens only when the detail
        ' form set it. Only the headers are refetched, then the groups are expanded as on load.
        If wl_exclusaocabecrecebeitens = True Then
            carrega_dataset(True)
            Me.GridView1.ExpandAllGroups()
        End If

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(Me.GridControl1, Me.GridView1, "Histórico de Recebimento. Pedido nº: " + stPedido.codigopedido, False)
    End Sub

    Private Sub navAlterarDados_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterarDados.LinkClicked

        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        With tbPedcompra_recebecabec.Rows(wn_linhadev(Me.GridView1))
            stRecebimento.fornecedor = Me.LabelControl1.Text
            stRecebimento.pedido = Me.LabelControl2.Text
            stRecebimento.chave_recebecabec = .Item("codigo")
            stRecebimento.nota = .Item("numeronf")
            stRecebimento.serie = .Item("serienf")
            stRecebimento.emissao = .Item("emissaonf")
            stRecebimento.valornf = .Item("valornf")

            stRecebimento.loja_fantasia = find_dataset(tbLoja, "codigo", "fantasia", .Item("cod_loja"))
            stRecebimento.cod_loja = .Item("cod_loja")
        End With

        ' confirma is reset first, so closing the dialog without confirming leaves the row
        ' untouched.
        stRecebimento.confirma = False

        frmHistoricoRecebimentoAlterar.ShowDialog()

        If stRecebimento.confirma = True Then
            With tbPedcompra_recebecabec.Rows(wn_linhadev(Me.GridView1))
                .Item("numeronf") = stRecebimento.nota
                .Item("serienf") = stRecebimento.serie
                .Item("emissaonf") = stRecebimento.emissao
                .Item("valornf") = stRecebimento.valornf
                ' AcceptChanges marks the updated local row as unchanged; nothing in this method
                ' sends the values to a service.
                .AcceptChanges()
            End With
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form; the loaded tables are not kept for a later opening.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
