''' <summary>
''' Shows the price-change history of the model held in stModelo in a grid. On load, the labels show
''' the model and brand. Then carrega_datasets describes a query in six DataTables, fetches the rows
''' and binds them to the grid. Rows come from the local service or from a remote SOAP client,
''' depending on wc_tipoacesso. If loading fails, the form disposes itself; the print and exit links
''' act on the same grid and form.
''' </summary>
Public Class frmHistoricoPrecoModeloCor
    ''' <summary>
    ''' Replaced by each fetch result and used as the binding source's data.
    ''' </summary>
    Dim tbPreco As New DataTable

    Private Sub frmHistoricoPrecoModeloCor_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca

        ' A failed load disposes the form during Load, so it never shows an empty grid;
        ' carrega_datasets has already shown the error.
        If carrega_datasets() = False Then
            Dispose()
        Else
            ' Expanding only after binding makes the groups exist first.
            GridView1.ExpandAllGroups()
        End If
    End Sub

    Public Function carrega_datasets() As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbSelect As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        ' Gives the six tables their structure; this must run before the inserts below add rows to
        ' them.
        Call tabelas_SELECT_criar(tbTabelas, tbSelect, tbJoin, tbWhere, tbOrder, tbGroup)

        Call tabelas_SELECT_inserirtabela(tbTabelas, "evolucaopreco", "evolucaopreco", 0)
        Call tabelas_SELECT_inserircampos(tbSelect, "evolucaopreco", "usuario.descricao as descricao_usuario")
        Call tabelas_SELECT_inserircampos(tbSelect, "evolucaopreco", "evolucaoprecotipo.descricao as descricao_tipo")
        Call tabelas_SELECT_inserircampos(tbSelect, "evolucaopreco", "evolucaopreco.dataaltera")
        Call tabelas_SELECT_inserircampos(tbSelect, "evolucaopreco", "evolucaopreco.precocusto")
        Call tabelas_SELECT_inserircampos(tbSelect, "evolucaopreco", "evolucaopreco.precovenda")
        Call tabelas_SELECT_inserircampos(tbSelect, "evolucaopreco", "modelo_cor.cor_aux")

        Call tabelas_SELECT_inserirjoin(tbJoin, "evolucaopreco", "inner join modelo_cor on evolucaopreco.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoin, "evolucaopreco", "inner join usuario on evolucaopreco.cod_usuario=usuario.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoin, "evolucaopreco", "inner join evolucaoprecotipo on evolucaopreco.cod_tipo=evolucaoprecotipo.codigo")

        ' The only filter is equality on the model code.
        Call tabelas_SELECT_inserirwhere(tbWhere, "evolucaopreco", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")
        ' Sorts by cor_aux, then change date, then record code, which breaks ties between changes
        ' on the same date.
        Call tabelas_SELECT_inserirorder(tbOrder, "evolucaopreco", "cor_aux")
        Call tabelas_SELECT_inserirorder(tbOrder, "evolucaopreco", "dataaltera")
        Call tabelas_SELECT_inserirorder(tbOrder, "evolucaopreco", "evolucaopreco.codigo")

        tbPreco.Rows.Clear()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPreco = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbSelect, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim rc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                rc = criar_obj_web(0)
                tbPreco = rc.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbSelect, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            Call fechar_aguardando()
            ' An empty result counts as a failure, so a model with no price history also closes
            ' the form.
            If tb_Vazia(tbPreco) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            HistoricoprecoBindingSource.DataSource = tbPreco
            Return True
        Catch ex As Exception
            ' Closes the waiting indicator before the message box so it does not stay open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title includes the model description.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Histórico de Alteração de Preço - Modelo: " & stModelo.descr_modelo, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
