''' <summary>
''' Lets the user pick a cash register for the sale selected in frmOperacoesVenda and transfer that
''' sale to it. On load, carrega_datasets builds a query description for venda_caixa rows of the
''' current store, newest opening first, and fetches it through WebServiceLocal or the SOAP client,
''' depending on wc_tipoacesso. The result is kept in tbCaixas and bound to the grid. Clicking
''' navSelecionar reads the chosen register and the sale's codes and asks the server to transfer the
''' sale. On success it updates the sale's row in frmOperacoesVenda and closes the form.
''' </summary>
Public Class frmEscolherCaixa
    Dim tbCaixas As New DataTable

    Private Sub frmEscolherCaixa_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If the registers can't be loaded, the form is disposed right away, so it never shows an
        ' empty grid.
        If carrega_datasets() = False Then Me.Dispose()
    End Sub

    Function carrega_datasets() As Boolean
        '*****************************************************************************
        'carregar caixa
        '*****************************************************************************
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' The six DataTables are filled through Rotinas and then passed together to
        ' select_tabelas_padrao_unica as the query description.
        Rotinas.tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)
        Rotinas.tabelas_SELECT_inserirtabela(tbtabelas, "venda_caixa", "venda_caixa", 30)

        Rotinas.tabelas_SELECT_inserircampos(tbcampos, "venda_caixa", "*")

        ' Only registers whose cod_loja equals the store code in stEscolherForma are listed.
        Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "venda_caixa", "cod_loja", "Int", VariaveisPublicas.stEscolherForma.codigoloja, Today, "", 0, False, "=")

        Rotinas.tabelas_SELECT_inserirorder(tborder, "venda_caixa", "dtabre desc")

        tbCaixas.Rows.Clear()


        Try
            Call Rotinas.exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal. Any other value goes through the SOAP
            ' client returned by criar_obj_web(0). The same split is used again when the transfer
            ' is made.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbCaixas = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)

            Else
                Dim ws_RetaguardaOnline = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_RetaguardaOnline = Rotinas.criar_obj_web(0)
                tbCaixas = ws_RetaguardaOnline.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            Rotinas.fechar_aguardando()
            ' An empty result counts as a load failure, so Load disposes the form.
            If Rotinas.tb_Vazia(tbCaixas) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CaixadiaBindingSource.DataSource = tbCaixas


        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then Exit Sub

        If Rotinas.confirma("Transferir", "Confirma a transferência da venda para o caixa selecionado ?") = False Then
            Exit Sub
        End If

        Dim wn_cod_caixa As Integer
        Dim wc_estacao As String
        Dim wd_dtabre As Date

        ' This relies on the index from wn_linhadev addressing tbCaixas rows directly, the table
        ' the grid is bound to.
        wn_cod_caixa = tbCaixas.Rows(Rotinas.wn_linhadev(GridView1))("codigo")
        wc_estacao = tbCaixas.Rows(Rotinas.wn_linhadev(GridView1))("estacao")
        wd_dtabre = tbCaixas.Rows(Rotinas.wn_linhadev(GridView1))("dtabre")


        Dim dr As DataRow
        Dim wn_cod_pedido As Integer
        Dim wn_cod_tipo As Integer

        ' The sale comes from the selected row of frmOperacoesVenda's tbVenda, so that form must
        ' be open with a valid row selected.
        dr = frmOperacoesVenda.tbVenda.Rows(Rotinas.wn_linhadev(frmOperacoesVenda.GridView1))
        wn_cod_pedido = dr("codigo")
        wn_cod_tipo = dr("cod_tipo")
        dr = Nothing


        Dim lb_retorno As Boolean

        'Transfere o caixa da venda para o caixa selecionado

        lb_retorno = True
        Dim tbretorno As New DataTable

        ' lb_retorno becomes False only when the call throws. A refusal from the server arrives
        ' instead in the vf and mensagem columns.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Call Rotinas.exibir_aguardando()
                tbretorno = WebServiceLocal.transferir_caixa(VariaveisPublicas.wn_wregcliente, wn_cod_pedido, wn_cod_caixa, wc_estacao, wd_dtabre, wn_cod_tipo)
            Catch ex As Exception
                lb_retorno = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Call Rotinas.exibir_aguardando()
                Dim ws_RetaguardaOnline = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_RetaguardaOnline = Rotinas.criar_obj_web(0)
                tbretorno = ws_RetaguardaOnline.transferir_caixa(VariaveisPublicas.wn_wregcliente, wn_cod_pedido, wn_cod_caixa, wc_estacao, wd_dtabre, wn_cod_tipo)
            Catch ex As Exception
                lb_retorno = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        End If

        If lb_retorno = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row holds the outcome. When vf is False, its mensagem is shown and
        ' the form stays open.
        If tbretorno.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tbretorno.Rows(0)("mensagem"))
        Else
            Dim dr1 As DataRow

            dr1 = frmOperacoesVenda.tbVenda.Rows(Rotinas.wn_linhadev(frmOperacoesVenda.GridView1))

            ' The sale row takes the register's station, and its sale date becomes the register's
            ' opening date.
            dr1("estacao") = wc_estacao
            dr1("dtvenda") = wd_dtabre

            ' AcceptChanges marks the row Unchanged, so these local edits are not treated as
            ' pending changes.
            dr1.AcceptChanges()
            dr1 = Nothing

            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without transferring anything.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
