''' <summary>
''' Lets the user pick defect items and group them under the defect row currently selected in
''' frmDefeitosFornecedor. On load, that row's code is stored and carrega_dataset fetches store
''' summaries plus every defect item with status 3 and quantity above zero. The Marcar and Desmarcar
''' links tick or clear items brand by brand. On Confirma, consiste_campos totals the ticked
''' quantities, ticked items and their distinct defect headers go to frmAgruparEnvios_Salvar, and
''' the returned code is written back into the parent row. tbDefeitos_selecionar and
''' wn_codigodefeitoagrupado are the state shared by these steps.
''' </summary>
Public Class frmAgruparEnvios
    Dim tbLojaResumo As New DataTable
    Dim tbDefeitos_selecionar As New DataTable
    ''' <summary>
    ''' Code of the parent defect row, read once at load and sent with every save so the server
    ''' knows which grouped defect receives the items.
    ''' </summary>
    Dim wn_codigodefeitoagrupado As Integer

    Private Sub frmAgruparEnvios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wr_defeito As DataRow
        ' Uses the focused row of the parent form's grid; the save at the end resolves the same
        ' row again, so the parent selection must not move while this form is open.
        wr_defeito = frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))
        wn_codigodefeitoagrupado = wr_defeito("codigo")
        LabelControl3.Text = stFornecedor.fantasia
        ' If loading fails the form disposes itself from inside Load, after erro_comum has shown
        ' the reason.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            GridView1.CollapseAllGroups()
        End If
    End Sub
    Function carrega_dataset() As Boolean
        Dim tb_selecaotabela = New DataTable("tabelas")
        Dim tb_selecaocampos = New DataTable("campos")
        Dim tb_selecaojoin = New DataTable("join")
        Dim tb_selecaowhere = New DataTable("where")
        Dim tb_selecaoorder = New DataTable("order")
        Dim tb_selecaogroup = New DataTable("group")

        ' The six description tables are filled by helpers and passed whole to
        ' select_tabelas_padrao_unica; note the call passes where before join, unlike the order
        ' they are created here.
        tabelas_SELECT_criar(tb_selecaotabela, tb_selecaocampos, tb_selecaojoin, tb_selecaowhere, tb_selecaoorder, tb_selecaogroup)
        tabelas_SELECT_inserirtabela(tb_selecaotabela, "defeito_item", "defeito_item", 0)

        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "defeito_item.codigo")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "defeito_item.cod_produto as cod_produto")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "defeito_item.qtde as qtde")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "defeito.codigo as codigo_defeito")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "defeito.dtemissao")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "defeito.dtsaida")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "defeito.cod_lojasaida")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "marca.codigo as marca_codigo")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "tamanho.descricao as tamanho_descricao")
        ' Adds an unchecked bit column to every returned row; it is the tick box that
        ' consiste_campos, navConfirma and marcar_desmarca read and write.
        tabelas_SELECT_inserircampos(tb_selecaocampos, "defeito_item", "CAST(0 AS bit) AS marcar")

        tabelas_SELECT_inserirjoin(tb_selecaojoin, "defeito_item", "inner join defeito on defeito_item.cod_defeito=defeito.codigo")
        tabelas_SELECT_inserirjoin(tb_selecaojoin, "defeito_item", "inner join produto on defeito_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tb_selecaojoin, "defeito_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tb_selecaojoin, "defeito_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tb_selecaojoin, "defeito_item", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tb_selecaojoin, "defeito_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")

        ' Only items with cod_status 3 and qtde greater than 0 are listed, so any ticked row adds
        ' a positive quantity to the total.
        tabelas_SELECT_inserirwhere(tb_selecaowhere, "defeito_item", "defeito_item.cod_status", "Int", 3, Today, "", 0.0, False, "=")
        tabelas_SELECT_inserirwhere(tb_selecaowhere, "defeito_item", "defeito_item.qtde", "Int", 0, Today, "", 0.0, False, ">")

        tabelas_SELECT_inserirorder(tb_selecaoorder, "defeito_item", "marca.descricao")
        tabelas_SELECT_inserirorder(tb_selecaoorder, "defeito_item", "modelo.descricao")

        ' Clearing only empties the old tables; both variables are replaced by whatever the
        ' service returns below.
        tbLojaResumo.Rows.Clear()
        tbDefeitos_selecionar.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls the local service object directly; any other value goes
            ' through a SOAP client built by criar_obj_web(0). The save path branches the same
            ' way.
            If wc_tipoacesso = "D" Then
                tbLojaResumo = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbDefeitos_selecionar = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_selecaotabela, tb_selecaocampos, tb_selecaowhere, tb_selecaojoin, tb_selecaoorder, tb_selecaogroup)
            Else
                ' The New instance is discarded at once in favour of the client returned by
                ' criar_obj_web.
                Dim nvproxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nvproxy = criar_obj_web(0)

                tbLojaResumo = nvproxy.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbDefeitos_selecionar = nvproxy.select_tabelas_padrao_unica(wn_wregcliente, tb_selecaotabela, tb_selecaocampos, tb_selecaowhere, tb_selecaojoin, tb_selecaoorder, tb_selecaogroup)
            End If
            fechar_aguardando()
            '******valida*******
            If tb_Vazia(tbLojaResumo) Or tb_Vazia(tbDefeitos_selecionar) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            LojaBindingSource.DataSource = tbLojaResumo
            DefeitosselecionarBindingSource.DataSource = tbDefeitos_selecionar
            carrega_dataset = True
        Catch ex As Exception
            ' The waiting indicator must be closed here too, since an exception skips the close
            ' after the calls.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Returns the sum of qtde over ticked rows, not the number of rows: ticking items with qtde 2
    ''' and 3 returns 5, which becomes the count shown in the confirmation. Zero shows a warning and
    ''' returns 0.
    ''' </summary>
    Function consiste_campos() As Integer
        Dim wn_itens As Integer
        consiste_campos = 0

        For wn_itens = 0 To tbDefeitos_selecionar.Rows.Count - 1
            With tbDefeitos_selecionar.Rows(wn_itens)
                If .Item("marcar") = True Then
                    consiste_campos = consiste_campos + .Item("qtde")
                End If
            End With
        Next
        If consiste_campos = 0 Then
            mensagem("Atenção!", "Você deve selecionar as transferencias que deseja agrupar.")
            Exit Function
        End If
    End Function

    Private Sub navConfirma_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirma.LinkClicked
        Dim wn_quantidade As Integer
        Dim wn_itens As Integer
        Dim wn_cabec As Integer
        Dim tbitens As New DataTable("itens")
        Dim tbcabec As New DataTable("cabec")
        Dim wl_existe As Boolean
        Dim wl_processando As Boolean
        Dim tb_retorno As New DataTable

        '**valida**
        wn_quantidade = consiste_campos()
        If wn_quantidade = 0 Then
            Exit Sub
        End If
        Try
            ' tbitens carries one row per ticked item with its id, product and quantity; tbcabec
            ' carries each distinct parent defect code once.
            tbitens.Columns.Add("codigo", GetType(Integer))
            tbitens.Columns.Add("cod_produto", GetType(Integer))
            tbitens.Columns.Add("qtde", GetType(Integer))
            tbcabec.Columns.Add("codigo", GetType(Integer))
            For wn_itens = 0 To tbDefeitos_selecionar.Rows.Count - 1
                With tbDefeitos_selecionar.Rows(wn_itens)
                    'salva item
                    If .Item("marcar") = True Then
                        tbitens.Rows.Add()
                        tbitens.Rows(tbitens.Rows.Count - 1).Item("codigo") = .Item("codigo")
                        tbitens.Rows(tbitens.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                        tbitens.Rows(tbitens.Rows.Count - 1).Item("qtde") = .Item("qtde")
                        '**contabiliza Cabecalho*****************
                        wl_existe = False
                        ' Linear scan that keeps header codes unique: ticked items from defects
                        ' 10, 10 and 12 give tbcabec rows 10 and 12.
                        For wn_cabec = 0 To tbcabec.Rows.Count - 1
                            If .Item("codigo_defeito") = tbcabec.Rows(wn_cabec).Item("codigo") Then
                                wl_existe = True
                                Exit For
                            End If
                        Next
                        If wl_existe = False Then
                            tbcabec.Rows.Add()
                            tbcabec.Rows(tbcabec.Rows.Count - 1).Item("codigo") = .Item("codigo_defeito")
                        End If
                    End If
                End With
            Next
        Catch ex As Exception
            erro_comum(ex.Message)
            Exit Sub
        End Try
        ' Declining the confirmation leaves both tables unsent and the form open.
        If confirma("Agrupar", "Pode agrupar " & wn_quantidade & " produto(s) ?") = False Then
            Exit Sub
        End If
        ''grava*****
        wl_processando = True
        tb_retorno = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.frmAgruparEnvios_Salvar(wn_wregcliente, wn_codigodefeitoagrupado, tbitens, tbcabec)
            Catch ex As Exception
                wl_processando = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim nvproxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nvproxy = criar_obj_web(0)
                tb_retorno = nvproxy.frmAgruparEnvios_Salvar(wn_wregcliente, wn_codigodefeitoagrupado, tbitens, tbcabec)

            Catch ex As Exception
                wl_processando = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_processando = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        '***valida*************
        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        Dim drselect As DataRow
        ' Re-resolves the parent's focused row, stores the returned codigo in its qtde_pares
        ' column and accepts the change so the parent table does not see the row as modified.
        drselect = frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))
        drselect.Item("qtde_pares") = tb_retorno.Rows(0).Item("codigo")
        drselect.AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        marcar_desmarca(True)
    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        marcar_desmarca(False)
    End Sub
    ''' <summary>
    ''' Sets the tick for every row whose brand matches the focused row: with the focus on a brand 7
    ''' item, all brand 7 items change. Returns without effect when the grid has no valid focused
    ''' row.
    ''' </summary>
    Function marcar_desmarca(wl_marca As Boolean) As Boolean
        Dim wn_itens As Integer
        Dim wn_marca As Integer
        If linha_valida(GridView1) = False Then
            Exit Function
        End If
        wn_marca = tbDefeitos_selecionar.Rows(wn_linhadev(GridView1)).Item("marca_codigo")
        For wn_itens = 0 To tbDefeitos_selecionar.Rows.Count - 1
            With tbDefeitos_selecionar.Rows(wn_itens)
                If .Item("marca_codigo") = wn_marca Then
                    .Item("marcar") = wl_marca
                End If
            End With
        Next

        ' Commits the tick changes so the rows are no longer flagged as modified.
        tbDefeitos_selecionar.AcceptChanges()
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without saving; the parent row is left untouched.
        Me.Dispose()
    End Sub
End Class
