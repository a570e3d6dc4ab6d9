''' <summary>
''' Shows the items of one defect record so that a chosen item can be sent back to a store. When the
''' form loads, carregar_itens reads the item list, the record header with totals, the origin store
''' and the status list, using either WebServiceLocal or a SOAP client depending on wc_tipoacesso.
''' The navDevolver handler picks an item and a quantity, works out the destination store and calls
''' frmDefeitoDevolverLoja. It then copies the returned status code into the selected row of
''' frmDefeitos. The record being handled comes from the shared stDefeito.codigo, and the store name
''' and code are passed on through stOrigemDestino.
''' </summary>
Public Class frmDefeitoDevolver
    ''' <summary>
    ''' Holds one row per item of the defect, bound to the grid. The devolve handler reads the
    ''' selected row's codes and quantity from this table.
    ''' </summary>
    Public tbdefeito_incluir As New DataTable
    Private tbDefeito As New DataTable
    Private tbLoja As New DataTable
    Private tbStatus As New DataTable
    ''' <summary>
    ''' Adds the Win32 CS_NOCLOSE class style, which disables the window's close button. The form
    ''' therefore closes only through navSair or after a successful devolution.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' carregar_itens must run first, because it fills stOrigemDestino.origem_descr, which the
    ''' label below shows. On failure the form is disposed before it is ever shown to the user.
    ''' </summary>
    Private Sub frmDefeitoDevolver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carregar_itens() Then
            Me.Dispose()
            Exit Sub
        End If
        LabelControl1.Text = stOrigemDestino.origem_descr
        LabelControl3.Text = stDefeito.codigo
    End Sub

    ''' <summary>
    ''' Returns True only when all four queries succeed and none of the result tables is reported
    ''' empty by tb_Vazia. Any exception closes the wait indicator, shows its message and returns
    ''' False.
    ''' </summary>
    Function carregar_itens()
        Dim tb As New DataTable("tabelas")
        Dim tb1 As New DataTable("campos")
        Dim tb2 As New DataTable("join")
        Dim tb3 As New DataTable("where")
        Dim tb4 As New DataTable("order")
        Dim tb5 As New DataTable("group")
        ' The six tables describe one SELECT, split into its table, fields, joins, filter,
        ' ordering and grouping parts. This first set lists the defect's items, joined through
        ' produto, modelo_cor, modelo, tamanho and marca, and filtered by stDefeito.codigo.
        Call Rotinas.tabelas_SELECT_criar(tb, tb1, tb2, tb3, tb4, tb5)
        Call Rotinas.tabelas_SELECT_inserirtabela(tb, "defeito_item", "defeito_item", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "defeito_item.cod_status")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "defeito_item.codigo as codigoitemdefeito")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "produto.codbarras")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "modelo.descricao as descricao_modelo")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "modelo.codigo as codigo_modelo")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "modelo_cor.cor_aux")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "tamanho.descricao as descricao_tamanho")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "produto.codigo as cod_produto")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "qtde")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "marca.descricao as descricao_marca")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "modelo.ncm,modelo.cod_unidade,modelo.cod_categoria")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1, "defeito_item", "modelo_cor.precocusto")
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2, "defeito_item", "inner join produto on defeito_item.cod_produto=produto.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2, "defeito_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2, "defeito_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2, "defeito_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2, "defeito_item", "inner join marca on modelo.cod_marca=marca.codigo")
        Call Rotinas.tabelas_SELECT_inserirwhere(tb3, "defeito_item", "defeito_item.cod_defeito", "Int", stDefeito.codigo, Today, "", 0, False, "=")
        Call Rotinas.tabelas_SELECT_inserirorder(tb4, "defeito_item", "descricao_modelo")
        Call Rotinas.tabelas_SELECT_inserirorder(tb4, "defeito_item", "cor_aux")


        ' The second set builds the defect header row. It joins the items again so it can total
        ' the quantity and the cost.
        Dim tb_ As New DataTable("tabelas")
        Dim tb1_ As New DataTable("campos")
        Dim tb2_ As New DataTable("join")
        Dim tb3_ As New DataTable("where")
        Dim tb4_ As New DataTable("order")
        Dim tb5_ As New DataTable("group")
        Call Rotinas.tabelas_SELECT_criar(tb_, tb1_, tb2_, tb3_, tb4_, tb5_)
        Call Rotinas.tabelas_SELECT_inserirtabela(tb_, "defeito", "defeito", 0)

        ' For example, one item with qtde 2 at precocusto 10 and another with qtde 1 at precocusto
        ' 30 give qtdetotal 3 and custototal 2*10+1*30 = 50.
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "sum(defeito_item.qtde) as qtdetotal")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "sum(defeito_item.qtde * modelo_cor.precocusto) as custototal")

        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.codigo")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.dtemissao")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.dtsaida")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.usuario_emissao")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.usuario_saida")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.cod_lojasaida")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.cod_status")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.cod_origem")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.analisecliente")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.codcliente")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.cod_statusanalise")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.cod_statuspagamento")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.cod_statuscontato")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.motivo")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.valorcredito")
        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "defeito.cod_lojauso")

        Call Rotinas.tabelas_SELECT_inserircampos(tb1_, "defeito", "clientes.nome as nomecliente")

        Call Rotinas.tabelas_SELECT_inserirjoin(tb2_, "defeito", "inner join defeito_item on defeito.codigo=defeito_item.cod_defeito")
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2_, "defeito", "inner join produto on defeito_item.cod_produto=produto.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2_, "defeito", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        ' This is a left join, so a defect with no codcliente still returns its header, with
        ' nomecliente left null.
        Call Rotinas.tabelas_SELECT_inserirjoin(tb2_, "defeito", "left join clientes on defeito.codcliente=clientes.codigo")

        Call Rotinas.tabelas_SELECT_inserirwhere(tb3_, "defeito", "defeito.codigo", "Int", stDefeito.codigo, Today, "", 0, False, "=")
        Call Rotinas.tabelas_SELECT_inserirorder(tb4_, "defeito", "defeito.codigo")
        ' Each non-aggregated column in the field list is repeated here. SQL needs this so that
        ' the sums can be returned next to the header columns.
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.codigo")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.dtemissao")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.dtsaida")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.usuario_emissao")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.usuario_saida")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.cod_lojasaida")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.cod_status")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.cod_origem")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.analisecliente")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.codcliente")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.cod_statusanalise")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.cod_statuspagamento")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.cod_statuscontato")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.motivo")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.valorcredito")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "defeito.cod_lojauso")
        Call Rotinas.tabelas_SELECT_inserirgroup(tb5_, "defeito", "clientes.nome")

        tbdefeito_incluir.Rows.Clear()
        tbDefeito.Rows.Clear()
        tbLoja.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Both paths pass the where table before the join table, which matches the order
                ' of this method's parameters. The store query reads tbDefeito.Rows(0), so an
                ' empty header result raises an error here, and the Catch below handles it.
                tbdefeito_incluir = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb, tb1, tb3, tb2, tb4, tb5)
                tbDefeito = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_, tb1_, tb3_, tb2_, tb4_, tb5_)
                tbLoja = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, "select codigo,fantasia,siglaloja,LojaMovEstoque from loja where codigo=@pvalor", tbDefeito.Rows(0).Item("cod_lojasaida"))
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
            Else
                ' This client is replaced straight away by the object from
                ' Rotinas.criar_obj_web(0), and only that object makes the calls.
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = Rotinas.criar_obj_web(0)
                tbdefeito_incluir = web.select_tabelas_padrao_unica(wn_wregcliente, tb, tb1, tb3, tb2, tb4, tb5)
                tbDefeito = web.select_tabelas_padrao_unica(wn_wregcliente, tb_, tb1_, tb3_, tb2_, tb4_, tb5_)
                tbLoja = web.carrega_cadastro_query_int(wn_wregcliente, "select codigo,fantasia,siglaloja,LojaMovEstoque from loja where codigo=@pvalor", tbDefeito.Rows(0).Item("cod_lojasaida"))
                tbStatus = web.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
            End If
            Call Rotinas.fechar_aguardando()
            If tb_Vazia(tbdefeito_incluir) Or tb_Vazia(tbDefeito) Or tb_Vazia(tbLoja) Or tb_Vazia(tbStatus) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.DefeitoincluirBindingSource.DataSource = tbdefeito_incluir
            Me.defeitoBindingSource1.DataSource = tbDefeito
            Me.lojaBindingSource2.DataSource = tbLoja
            Me.DefeitostatusBindingSource.DataSource = tbStatus
            ' The store found through the header's cod_lojasaida becomes the origin. The load
            ' handler then shows its fantasia in LabelControl1.
            With tbLoja.Rows(0)
                stOrigemDestino.origem_descr = .Item("fantasia")
                stOrigemDestino.origem = .Item("codigo")
            End With
            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Devolves part or all of the selected item's quantity. It stops silently when no valid row is
    ''' selected or no quantity is chosen, and it also stops if the user declines the confirmation.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDevolver.LinkClicked
        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If
        Dim qtdedevolver As Integer = 0
        With tbdefeito_incluir.Rows(wn_linhadev(Me.GridView1))
            ' A single unit is devolved without asking. For larger quantities, confirma is reset
            ' before the dialog opens, so closing the dialog without confirming leaves
            ' qtdedevolver at 0. For example, with qtde 5 the dialog is capped at 5, and choosing
            ' 3 devolves 3.
            If .Item("qtde") = 1 Then
                qtdedevolver = 1
            Else
                stDefeito.confirma = False
                stDefeito.qtdmaxdevolve = .Item("qtde")
                frmDefeitoQtdDevolver.ShowDialog()
                If stDefeito.confirma = True Then
                    qtdedevolver = stDefeito.qtddevolve
                End If
            End If
        End With
        If qtdedevolver = 0 Then
            Exit Sub
        End If
        If confirma("Confirmar", "Confirma a devolução de " & Format(qtdedevolver, "n0") & " item(s) para a Loja ?") = False Then
            Exit Sub
        End If

        Dim codigoitemdefeito As Integer
        Dim codproduto As Integer
        Dim codmodelo As Integer
        Dim destinoloja As Integer
        With tbdefeito_incluir.Rows(wn_linhadev(Me.GridView1))
            codigoitemdefeito = .Item("codigoitemdefeito")
            codproduto = .Item("cod_produto")
            codmodelo = .Item("codigo_modelo")
        End With
        ' The destination is the header's exit store unless that store's LojaMovEstoque is
        ' nonzero. For example, with cod_lojasaida 4 and LojaMovEstoque 1 the goods go to store 1.
        ' With LojaMovEstoque 0 they go to store 4.
        destinoloja = tbDefeito.Rows(0).Item("cod_lojasaida")
        If tbLoja.Rows(0).Item("LojaMovEstoque") <> 0 Then
            destinoloja = tbLoja.Rows(0).Item("LojaMovEstoque")
        End If

        ' Stays True unless the service call throws. The Finally blocks close the wait indicator
        ' on both success and failure.
        Dim ok As Boolean = True
        Dim retornodevolve As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Call Rotinas.exibir_aguardando()
                retornodevolve = WebServiceLocal.frmDefeitoDevolverLoja(wn_wregcliente, stDefeito.codigo, codigoitemdefeito, destinoloja, codproduto, codmodelo, qtdedevolver)
            Catch ex As Exception
                ok = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Call Rotinas.exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = Rotinas.criar_obj_web(0)
                retornodevolve = web.frmDefeitoDevolverLoja(wn_wregcliente, stDefeito.codigo, codigoitemdefeito, destinoloja, codproduto, codmodelo, qtdedevolver)
            Catch ex As Exception
                ok = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        End If
        ' A thrown exception is reported as a connection failure. The exception's own message is
        ' not shown.
        If ok = False Then
            Call Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The service answers with one row: vf tells whether it succeeded, mensagem gives the
        ' reason for a refusal, and codigo holds the resulting status.
        If retornodevolve.Rows(0).Item("vf") = False Then
            Call Rotinas.erro_comum(retornodevolve.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Writes the new status into the row selected in frmDefeitos' grid, so that list shows the
        ' change without a reload. It relies on the same defect still being selected there.
        With frmDefeitos.tbDefeito.Rows(wn_linhadev(frmDefeitos.GridView1))
            .Item("cod_status") = retornodevolve.Rows(0).Item("codigo")
        End With
        Call Rotinas.mensagem("Devolução", "Devolução efetuada com sucesso!")
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the form without any devolution. With the close button disabled, this and a
    ''' successful devolution are the only ways to close it.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
