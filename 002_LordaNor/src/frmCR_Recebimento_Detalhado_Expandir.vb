''' <summary>
''' Loads the received-item detail rows (cor_aux, size description and received quantity) for one
''' receiving header and one model, and binds them to RecebimentoexpandirBindingSource. When the
''' form loads, carrega_dataset fills the query-description tables through Rotinas and sends them
''' either to WebServiceLocal or to a SOAP client, depending on wc_tipoacesso. If the load fails or
''' returns no rows, the form disposes itself. The header code comes from
''' frmCR_Recebimento_Detalhado.wn_codigocabec and the model from stModelo, so both must be set
''' before this form is shown.
''' </summary>
Public Class frmCR_Recebimento_Detalhado_Expandir
    Dim tbDetalhe As New DataTable
    Private Sub frmCR_Recebimento_Detalhado_Expandir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A False result disposes the form during Load, so it never stays open without data.
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub
    Function carrega_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        Rotinas.tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        Rotinas.tabelas_SELECT_inserirtabela(tabelas, "pedcompra_recebeitens", "pedcompra_recebeitens", 0)

        Rotinas.tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "cor_aux")
        Rotinas.tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "tamanho.descricao as descricao_tamanho")
        Rotinas.tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "recebido")

        Rotinas.tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")

        Rotinas.tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "cod_recebecabec", "Int", frmCR_Recebimento_Detalhado.wn_codigocabec, Today, "", 0.0F, False, "=")
        Rotinas.tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0.0F, False, "=")

        ' Rows sort by cor_aux first and then by tamanho.ordem, so sizes follow their stored order
        ' within each color.
        Rotinas.tabelas_SELECT_inserirorder(order, "pedcompra_recebeitens", "cor_aux")
        Rotinas.tabelas_SELECT_inserirorder(order, "pedcompra_recebeitens", "tamanho.ordem")

        tbDetalhe.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' The value "D" sends the query to WebServiceLocal; any other value uses the SOAP
            ' client returned by Rotinas.criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbDetalhe = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim wu_websvc_pedidos As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wu_websvc_pedidos = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbDetalhe = wu_websvc_pedidos.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            ' The waiting indicator is closed here on success and in the Catch block on an
            ' exception, so neither path leaves it open.
            Rotinas.fechar_aguardando()

            ' An empty result counts as a failure, just like an exception, and makes Load dispose
            ' the form.
            If Rotinas.tb_Vazia(tbDetalhe) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            RecebimentoexpandirBindingSource.DataSource = tbDetalhe

            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
