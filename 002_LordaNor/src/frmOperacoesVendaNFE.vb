' Lets the user choose a store and a date range, fetches that store's sales from the back end and
' lists them in a grid. The chosen sale's code and extract number are then handed back through
' stNFE. On load, the store lookup is filled. The search button then builds a query description in
' six tables through the Rotinas helpers and sends it either to WebServiceLocal or to a SOAP
' client, depending on wc_tipoacesso. The navigation links act on the focused grid row by reading
' tbVenda, so they depend on a search having filled that table first.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Public Class frmOperacoesVendaNFE
    Dim tbLoja As New DataTable
    Public tbVenda As New DataTable

    Private Sub frmOperacoesVendaNFE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.EditValue = Today
        dtFinal.EditValue = Today
        tbVenda.Rows.Clear()
        If carrega_dataset() = False Then
            ' If the store list cannot be loaded, the form is disposed straight away, so it never
            ' opens without stores to choose from.
            Dispose()
        End If
    End Sub
    Public Function carrega_dataset() As Boolean
        ' carregar lojas
        tbLoja.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' An access type of "D" sends the request through WebServiceLocal; any other value
            ' uses the SOAP client. Both paths call the same operation with wn_wregcliente.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim csl_db As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ' The client actually used is the one returned by criar_obj_web(0), which replaces
                ' the instance created on the line above.
                csl_db = criar_obj_web(0)
                tbLoja = csl_db.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            ' The wait indicator is closed before any message is shown, and the Catch block closes
            ' it too, so it stays open neither on an empty result nor on an exception.
            fechar_aguardando()
            If Rotinas.tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                LojaresumoBindingSource.DataSource = tbLoja
                ' The store defaults to stNFE.codigodestino and stays editable. A user tied to a
                ' store, meaning a nonzero cod_loja, is forced onto that store and the lookup is
                ' locked.
                LookUpEdit2.EditValue = stNFE.codigodestino
                LookUpEdit2.Enabled = True
                If stUsuario.cod_loja <> 0 Then
                    LookUpEdit2.EditValue = stUsuario.cod_loja
                    LookUpEdit2.Enabled = False
                End If
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim di_dtinicio As Date = data_sem_hora(dtInicio.DateTime)
        Dim di_dtfinal As Date = data_sem_hora(dtFinal.DateTime)
        ' Whole days between the two dates with their time removed. For example, the 1st to the
        ' 31st of a month gives 30 and is accepted, while the 1st to the 1st of the next month
        ' after a 31-day month gives 31 and is rejected.
        Dim ni_diferenca As Integer = DateDiff(DateInterval.Day, di_dtinicio, di_dtfinal)
        If ni_diferenca > 30 Then
            mensagem("Atenção!", "Período máximo para consulta é de 30 dias.")
            Exit Sub
        End If
        Dim ni_exibirtrans As Integer = 0
        ' When stNFE.transferenciadefeito is "T", the type filter below switches from "up to 2" to
        ' "from 2 upward". Type 2 matches in both modes.
        If stNFE.transferenciadefeito = "T" Then
            ni_exibirtrans = 1
        End If
        Dim diSEL_tabelas As New DataTable("tabelas")
        Dim diSEL_campos As New DataTable("campos")
        Dim diSEL_join As New DataTable("join")
        Dim diSEL_where As New DataTable("where")
        Dim diSEL_order As New DataTable("order")
        Dim diSEL_group As New DataTable("group")
        ' Creates the empty description tables for tables, fields, joins, where, order and group.
        ' The calls that follow fill them; order and group are left empty, so the result has no
        ' explicit ordering.
        Rotinas.tabelas_SELECT_criar(diSEL_tabelas, diSEL_campos, diSEL_join, diSEL_where, diSEL_order, diSEL_group)

        Rotinas.tabelas_SELECT_inserirtabela(diSEL_tabelas, "venda_cabec", "venda_cabec", 0)
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_tipo.descricao as tipo_descricao")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "usuario.descricao as usuario_descricao")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "vendedor.descricao as vendedor_descricao")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.pedido")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.estacao")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.dtvenda")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.hrvenda")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.vlliquido")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.codigo")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.cod_tipo")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.tiposn")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.cpfcnpj")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.valemercadoria")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "venda_cabec.cod_funcionario")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "clientes.nome")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "repositoriosat.sat_chaveacesso")
        Rotinas.tabelas_SELECT_inserircampos(diSEL_campos, "venda_cabec", "repositoriosat.sat_extrato")

        Rotinas.tabelas_SELECT_inserirjoin(diSEL_join, "venda_cabec", "inner join venda_tipo on venda_cabec.cod_tipo=venda_tipo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(diSEL_join, "venda_cabec", "inner join usuario on venda_cabec.cod_usuario=usuario.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(diSEL_join, "venda_cabec", "inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo")
        ' The left join keeps sales that have no repositoriosat row. For those sales,
        ' sat_chaveacesso and sat_extrato come back as DBNull, which the link handlers check for.
        Rotinas.tabelas_SELECT_inserirjoin(diSEL_join, "venda_cabec", "left join repositoriosat on venda_cabec.codigo=repositoriosat.cod_venda")

        Rotinas.tabelas_SELECT_inserirjoin(diSEL_join, "venda_cabec", "left join clientes on venda_cabec.codcliente=clientes.codigo")

        Rotinas.tabelas_SELECT_inserirwhere(diSEL_where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, di_dtinicio, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(diSEL_where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, di_dtfinal, "", 0, False, "<=")
        ' Filters on the store currently shown in the lookup. The Date argument passed here is
        ' only a filler for an integer condition.
        Rotinas.tabelas_SELECT_inserirwhere(diSEL_where, "venda_cabec", "venda_cabec.cod_loja", "Int", CInt(LookUpEdit2.EditValue), Today, "", 0, False, "=")
        If ni_exibirtrans = 0 Then
            Rotinas.tabelas_SELECT_inserirwhere(diSEL_where, "venda_cabec", "venda_cabec.cod_tipo", "Int", 2, Today, "", 0, False, "<=")
        Else
            Rotinas.tabelas_SELECT_inserirwhere(diSEL_where, "venda_cabec", "venda_cabec.cod_tipo", "Int", 2, Today, "", 0, False, ">=")
        End If
        ' Rows are cleared before the call. On success tbVenda is replaced by the returned table,
        ' and it is this table that the grid binds to and the link handlers index.
        tbVenda.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVenda = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, diSEL_tabelas, diSEL_campos, diSEL_where, diSEL_join, diSEL_order, diSEL_group)
            Else
                Dim csl_db As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                csl_db = criar_obj_web(0)
                tbVenda = csl_db.select_tabelas_padrao_unica(wn_wregcliente, diSEL_tabelas, diSEL_campos, diSEL_where, diSEL_join, diSEL_order, diSEL_group)
            End If
            fechar_aguardando()
            ' An empty result is reported as a failed query, and the grid's data source is left
            ' unchanged.
            If Rotinas.tb_Vazia(tbVenda) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            OperacoesvendaBindingSource.DataSource = tbVenda
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navSeleciona_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSeleciona.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' The focused grid row is turned into a tbVenda index by Rotinas.wn_linhadev, so the row
        ' read here is the sale the user picked.
        Dim iROW As DataRow = tbVenda.Rows(Rotinas.wn_linhadev(GridView1))
        stNFE.codtransferencia = iROW("codigo")
        ' A sale without a repository row yields DBNull; it is stored as an empty string, so
        ' callers never receive a null extract number.
        If IsDBNull(iROW("sat_extrato")) Then
            stNFE.numeroextrato = ""
        Else
            stNFE.numeroextrato = Trim(iROW("sat_extrato"))
        End If
        iROW = Nothing
        ' Closing the form leaves the values written to stNFE in place for whoever opened it.
        Me.Dispose()
    End Sub

    Private Sub navDetalhes_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Records this form's name in the shared wc_nomeform before the detail dialog opens.
        wc_nomeform = Name
        frmListagemCaixaDetalheVenda.ShowDialog()
    End Sub

    Private Sub navCopiaChaveAcesso_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCopiaChaveAcesso.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim iROW As DataRow = tbVenda.Rows(Rotinas.wn_linhadev(GridView1))
        ' Both DBNull, coming from the left join, and a blank key are treated as "no access key",
        ' so nothing is copied in either case.
        If IsDBNull(iROW("sat_chaveacesso")) Then
            mensagem("Atenção!", "Venda não tem Chave de Acesso.")
        Else
            If Trim(iROW("sat_chaveacesso")) = "" Then
                mensagem("Atenção!", "Venda não tem Chave de Acesso.")
            Else
                My.Computer.Clipboard.SetText(iROW("sat_chaveacesso"))
                mensagem("Atenção!", "Chave de Acesso Copiada.")
                iROW = Nothing
            End If
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form without writing anything to stNFE.
        Me.Dispose()
    End Sub


End Class
