''' <summary>
''' Shows the items of the discount request selected in frmAutorizacaoDesconto's grid. On load,
''' carrega_dataset reads that row's codigo and describes a SELECT through six helper tables
''' (tables, fields, joins, filter, order, group). It runs the SELECT either through WebServiceLocal
''' or through a SOAP client, depending on wc_tipoacesso. The rows are then bound to
''' DescontoitensBindingSource. If the result is empty or an exception occurs, an error is shown and
''' the form disposes itself.
''' </summary>
Public Class frmAutorizacaoDescontoItens

    ''' <summary>
    ''' Holds the query result. Each load replaces it, and the binding source points at the new
    ''' table.
    ''' </summary>
    Dim tbDescontoItens As New DataTable
    Private Sub frmAutorizacaoDescontoItens_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    Public Function carrega_dataset() As Boolean


        tbDescontoItens.Rows.Clear()


        ' Requires a current row in frmAutorizacaoDesconto.GridView1. The index comes from
        ' wn_linhadev and is used to look up tbdesconto_aprovacao_exibe.
        Dim drDesconto As Data.DataRow = frmAutorizacaoDesconto.tbdesconto_aprovacao_exibe.Rows(wn_linhadev(frmAutorizacaoDesconto.GridView1))
        Dim wcodigo As Integer = drDesconto("codigo")
        drDesconto = Nothing

        Dim tbtabelas As New Data.DataTable("tabelas")
        Dim tbcampos As New Data.DataTable("campos")
        Dim tbjoin As New Data.DataTable("join")
        Dim tbwhere As New Data.DataTable("where")
        Dim tborder As New Data.DataTable("order")
        Dim tbgroup As New Data.DataTable("group")
        ' Creates the structure of all six tables before any row is inserted. The group table
        ' stays empty but is still passed to the query.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "desconto_itens", "desconto_itens", 0)

        tabelas_SELECT_inserircampos(tbcampos, "desconto_itens", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbcampos, "desconto_itens", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbcampos, "desconto_itens", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbcampos, "desconto_itens", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(tbcampos, "desconto_itens", "desconto_itens.vlliquido,desconto_itens.qtde")

        tabelas_SELECT_inserirjoin(tbjoin, "desconto_itens", "inner join produto on desconto_itens.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "desconto_itens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "desconto_itens", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "desconto_itens", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "desconto_itens", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")


        ' Limits the items to those whose cod_cabec equals the selected request's codigo.
        tabelas_SELECT_inserirwhere(tbwhere, "desconto_itens", "desconto_itens.cod_cabec", "Int", wcodigo, Today, "", 0, False, "=")


        tabelas_SELECT_inserirorder(tborder, "desconto_itens", "modelo.descricao")

        Try
            exibir_aguardando()
            ' "D" uses WebServiceLocal; any other value goes through the retaguarda SOAP service.
            If wc_tipoacesso = "D" Then
                tbDescontoItens = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim ws_NVRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws_NVRetaguarda = criar_obj_web(0)

                tbDescontoItens = ws_NVRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)


            End If

            fechar_aguardando()

            ' An empty result counts as a failure, so a request with no items closes the form with
            ' an error.
            If tb_Vazia(tbDescontoItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            DescontoitensBindingSource.DataSource = tbDescontoItens

            Return True
        Catch ex As Exception
            ' Closes the waiting indicator here too, so it does not stay open after an exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
