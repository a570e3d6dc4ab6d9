''' <summary>
''' Shows the quantities received for the model selected in the stock screen's grid, summed per year
''' and month with the latest first, optionally limited to the store chosen there. On load it fills
''' the month table in DsCR, reads the selected row for the model code and caption, and sets the
''' store filter. It then describes the query as a set of DataTables and sends them to a local or
''' remote service. The result is bound through UltimosrecebimentosmodeloBindingSource.
''' </summary>
Public Class frmCR_UltimosRecebimentosModelo

    Private wn_codigomodelo As Integer
    Private wn_codigoloja As Integer
    Private tbUltimosRecebimento As New DataTable

    Private Sub frmCR_UltimosRecebimentosModelo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carrega_meses()

        Dim dr_linha As DataRow
        ' The row comes from frmCR_Estoque's table, so that form must be open with a row selected
        ' in GridView1.
        dr_linha = frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1))

        ' CR+LF puts the genre description on a second caption line.
        LabelControl1.Text = dr_linha.Item("modelo_descricao") & Chr(13) & Chr(10) & stModelo.descr_genero

        wn_codigomodelo = dr_linha.Item("codigo_modelo")

        dr_linha = Nothing

        ' An optLoja value of 1 filters by the store code from the stock form. Any other value
        ' sets 0, which carrega_dataset treats as all stores.
        If frmCR_Estoque.optLoja.EditValue = 1 Then
            wn_codigoloja = frmCR_Estoque.wn_codloja
            fraLoja.Visible = True
            LabelControl2.Text = frmCR_Estoque.cmbLoja.Text
        Else
            fraLoja.Visible = False
            wn_codigoloja = 0
        End If

        ' A failed or empty load closes the form as soon as it opens.
        If Not carrega_dataset() Then Me.Dispose()

    End Sub

    Public Function carrega_dataset() As Boolean
        Dim tb_tabela As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        ' Each call below adds one entry to these six tables. Together they describe the select
        ' passed to select_tabelas_padrao_unica.
        tabelas_SELECT_criar(tb_tabela, tb_campos, tb_join, tb_where, tb_order, tb_group)

        tabelas_SELECT_inserirtabela(tb_tabela, "pedcompra_recebeitens", "pedcompra_recebeitens", 0)

        tabelas_SELECT_inserircampos(tb_campos, "pedcompra_recebeitens", "sum(pedcompra_recebeitens.recebido) as qtd_recebida")
        tabelas_SELECT_inserircampos(tb_campos, "pedcompra_recebeitens", "month(pedcompra_recebecabec.data) as mes")
        tabelas_SELECT_inserircampos(tb_campos, "pedcompra_recebeitens", "year(pedcompra_recebecabec.data) as ano")

        tabelas_SELECT_inserirjoin(tb_join, "pedcompra_recebeitens", "inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "pedcompra_recebeitens", "inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "pedcompra_recebeitens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        ' The model is only reachable through produto and modelo_cor, so this filter depends on
        ' both joins above.
        tabelas_SELECT_inserirwhere(tb_where, "pedcompra_recebeitens", "modelo_cor.cod_modelo", "Int",
                                      wn_codigomodelo, Today, "", 0, False, "=")

        If wn_codigoloja <> 0 Then
            tabelas_SELECT_inserirwhere(tb_where, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_loja", "Int",
                                      wn_codigoloja, Today, "", 0, False, "=")
        End If

        ' Within one year, December sorts before January, and every month of a later year comes
        ' before any month of an earlier one.
        tabelas_SELECT_inserirorder(tb_order, "pedcompra_recebeitens", "year(pedcompra_recebecabec.data) desc")
        tabelas_SELECT_inserirorder(tb_order, "pedcompra_recebeitens", "month(pedcompra_recebecabec.data) desc")

        ' Grouping by year and month gives one row per month, with recebido summed over all
        ' matching items.
        tabelas_SELECT_inserirgroup(tb_group, "pedcompra_recebeitens", "year(pedcompra_recebecabec.data)")
        tabelas_SELECT_inserirgroup(tb_group, "pedcompra_recebeitens", "month(pedcompra_recebecabec.data)")

        tbUltimosRecebimento.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" queries WebServiceLocal directly. Any other type goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbUltimosRecebimento = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabela, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim ws_servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws_servico = criar_obj_web(0)

                tbUltimosRecebimento = ws_servico.select_tabelas_padrao_unica(wn_wregcliente, tb_tabela, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If

            fechar_aguardando()

            ' An empty result is reported as a load failure. The False return then makes Load
            ' dispose the form.
            If tb_Vazia(tbUltimosRecebimento) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                UltimosrecebimentosmodeloBindingSource.DataSource = tbUltimosRecebimento
            End If

            Return True
        Catch E As Exception
            ' The waiting indicator is closed on both the success and error paths.
            fechar_aguardando()
            erro_comum(E.Message)
            Return False
        End Try

    End Function

    Public Function carrega_meses() As Boolean
        ' Clearing first keeps repeated calls from duplicating the twelve months.
        Me.DsCR.meses.Rows.Clear()

        add_mes(1, "JANEIRO")
        add_mes(2, "FEVEREIRO")
        add_mes(3, "MARÇO")
        add_mes(4, "ABRIL")
        add_mes(5, "MAIO")
        add_mes(6, "JUNHO")
        add_mes(7, "JULHO")
        add_mes(8, "AGOSTO")
        add_mes(9, "SETEMBRO")
        add_mes(10, "OUTUBRO")
        add_mes(11, "NOVEMBRO")
        add_mes(12, "DEZEMBRO")

        Return True
    End Function

    Public Function add_mes(ByVal wn_codigo As Integer, ByVal wc_descricao As String) As Boolean
        Me.DsCR.meses.Rows.Add()

        ' Rows.Add() appends an empty row, so Count - 1 addresses the row just added.
        Me.DsCR.meses.Rows(Me.DsCR.meses.Rows.Count - 1)("codigo") = wn_codigo
        Me.DsCR.meses.Rows(Me.DsCR.meses.Rows.Count - 1)("descricao") = wc_descricao

        Return True
    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form without any further action.
        Me.Dispose()
    End Sub
End Class
