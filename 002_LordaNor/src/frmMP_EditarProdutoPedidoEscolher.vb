''' <summary>
''' Loads every size-and-color product variant of the current model, with its stock total, and shows
''' them in a bound grid so the user can pick one before editing the order item's data. On load,
''' carrega_dataset describes a grouped SELECT in six DataTables, sends them to a local or web
''' service, and fills tbTamanhoCor. If loading fails the form disposes itself. Saving sets shared
''' flags in VariaveisPublicas.stMarketPlace, opens frmMP_EditarProdutoPedidoDados, and closes this
''' form only if that dialog reports its data as confirmed.
''' </summary>
Public Class frmMP_EditarProdutoPedidoEscolher


    Public tbTamanhoCor As New DataTable

    Private Sub frmMP_EditarProdutoPedidoEscolher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A False result has already shown its error message, so the form is closed instead of
        ' appearing with an empty list.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the service returned at least one row, which is then bound to
    ''' EscolhercortamanhoBindingSource; any exception or empty result gives False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        'primeiro limpar tabela 
        tbTamanhoCor.Rows.Clear()

        '******************************************************
        'montar as tabelas utilizadas para o select 
        '******************************************************
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")
        Rotinas.tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)
        '******************************************************
        'inserir as tabelas no Select 
        '******************************************************
        Rotinas.tabelas_SELECT_inserirtabela(tb_tabelas, "produto", "produto", 0)
        '******************************************************
        'inserir os campos no Select 
        '******************************************************
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "isnull(sum(estoque.qtde),0) as qtdestoque")
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "produto.codigo")
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "produto.codbarras")
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo_cor.precovenda")
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo_cor.cor_aux")
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "modelo_cor.cod_modelo")
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "tamanho.descricao as descricao_tamanho")
        Rotinas.tabelas_SELECT_inserircampos(tb_campos, "produto", "tamanho.ordem")
        '******************************************************
        'inserir os joins das tabelas 
        '******************************************************
        Rotinas.tabelas_SELECT_inserirjoin(tb_join, "produto", "inner Join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tb_join, "produto", "inner Join tamanho on produto.cod_tamanho=tamanho.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tb_join, "produto", "left Join estoque on produto.codigo=estoque.cod_produto")

        '******************************************************
        'inserir as clausulas WHERE 
        '******************************************************
        Rotinas.tabelas_SELECT_inserirwhere(tb_where, "produto", "modelo_cor.cod_modelo", "Int", VariaveisPublicas.stModelo.cod_modelo, Today, "", 0, False, "=")

        '******************************************************
        'inserir as clausulas GRUOP BY
        '******************************************************
        Rotinas.tabelas_SELECT_inserirgroup(tb_group, "produto", "produto.codigo")
        Rotinas.tabelas_SELECT_inserirgroup(tb_group, "produto", "produto.codbarras")
        Rotinas.tabelas_SELECT_inserirgroup(tb_group, "produto", "modelo_cor.precovenda")
        Rotinas.tabelas_SELECT_inserirgroup(tb_group, "produto", "modelo_cor.cor_aux")
        Rotinas.tabelas_SELECT_inserirgroup(tb_group, "produto", "modelo_cor.cod_modelo")
        Rotinas.tabelas_SELECT_inserirgroup(tb_group, "produto", "tamanho.descricao")
        Rotinas.tabelas_SELECT_inserirgroup(tb_group, "produto", "tamanho.ordem")
        '******************************************************
        'inserir as clausulas ORDER BY
        '******************************************************
        Rotinas.tabelas_SELECT_inserirorder(tb_order, "produto", "modelo_cor.cor_aux")
        Rotinas.tabelas_SELECT_inserirorder(tb_order, "produto", "tamanho.ordem")
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other type goes through the SOAP
            ' client built by criar_obj_web, with the same arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbTamanhoCor = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tbTamanhoCor = ws.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If
            Rotinas.fechar_aguardando()
            ' An empty table is treated as a load failure, so a model with no products also closes
            ' the form.
            If Rotinas.tb_Vazia(tbTamanhoCor) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            Else
                EscolhercortamanhoBindingSource.DataSource = tbTamanhoCor
            End If
            Return (True)
        Catch ex As Exception
            ' Closes the waiting indicator before showing the message, since the exception may
            ' have skipped the close above.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return (False)
        End Try

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Marks that a variant was chosen and clears the data-confirmation flag, so a value left
        ' from an earlier dialog cannot close this form.
        VariaveisPublicas.stMarketPlace.confirmoueditaescolha = True
        VariaveisPublicas.stMarketPlace.confirmoueditadados = False
        Call frmMP_EditarProdutoPedidoDados.ShowDialog()
        ' If the data dialog was not confirmed, this form stays open so another variant can be
        ' picked.
        If VariaveisPublicas.stMarketPlace.confirmoueditadados = True Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Closes without touching the stMarketPlace flags.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub
End Class
