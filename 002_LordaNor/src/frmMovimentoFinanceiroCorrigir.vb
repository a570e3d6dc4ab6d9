' Lets the user re-enter the payment methods of one sale's financial entry while keeping its total
' unchanged. On load it finds the sale in the calling form named by VariaveisPublicas.wc_nomeform.
' It then loads the payment catalog and the sale's financial rows from the local or remote web
' service. Rows with an IDpagto or a non-provisional status are copied into DsCaixa.pagto_venda as
' locked rows and subtracted from wn_saldo. The user adds methods through frmEscolherFormaPagto or
' removes unlocked rows, each step adjusting wn_saldo, and confirming sends the new list to
' corrigir_pagamento_venda.
Imports DevExpress.XtraEditors

Public Class frmMovimentoFinanceiroCorrigir

    ''' <summary>
    ''' Filters the financial query on cod_origem; it is filled from the same "codigo" column as
    ''' wn_chaveretaguarda.
    ''' </summary>
    Private wn_codigovenda As Integer
    ''' <summary>
    ''' Sale key passed to corrigir_pagamento_venda when the correction is confirmed.
    ''' </summary>
    Private wn_chaveretaguarda As Integer
    ''' <summary>
    ''' Read from cod_tipo on load; it filters the financial query, and values up to 3 turn on the
    ''' commission calculation at confirmation.
    ''' </summary>
    Public wn_codvendatipo As Integer
    ''' <summary>
    ''' Sum of every loaded financial row, rounded to cents; the new payments must add up to exactly
    ''' this value.
    ''' </summary>
    Public wn_total As Single
    ''' <summary>
    ''' Amount still to be covered, which is wn_total minus the rows currently in
    ''' DsCaixa.pagto_venda; every add or delete updates it.
    ''' </summary>
    Public wn_saldo As Single
    Private wn_tipoes As Integer
    Dim tbVendaPagto As New DataTable
    Dim tbVendaFinanceiro As New DataTable
    ''' <summary>
    ''' Holds the DataRow objects created on load from existing records; SimpleButton1 checks this
    ''' list by reference to refuse deleting them.
    ''' </summary>
    Private wl_linhasfixas As New List(Of DataRow)


    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adding CS_NOCLOSE (&H200) to the window class disables the title-bar close button,
            ' so the form closes only through SimpleButton6 or a successful confirmation.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp

        End Get
    End Property

    ''' <summary>
    ''' Adds up "valor" over all financial rows and rounds to 2 decimals, so 10.10 + 20.20 gives
    ''' 30.3; an empty table gives 0.
    ''' </summary>
    Public Function calcular_valor_operacao() As Single
        Dim wn_total_operacao As Single = 0
        For i As Integer = 0 To tbVendaFinanceiro.Rows.Count - 1
            Dim row As DataRow = tbVendaFinanceiro.Rows(i)
            wn_total_operacao = wn_total_operacao + row("valor")
        Next

        wn_total_operacao = Math.Round(wn_total_operacao, 2)
        Return wn_total_operacao

    End Function

    Private Sub frmMovimentoFinanceiroCorrigir_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reads row 0 of the caller's tbCaixaFinanceiro, so that table must already hold at least
        ' one row.
        wn_codvendatipo = CInt(frmListagemCaixaDetalheVenda.tbCaixaFinanceiro.Rows(0).Item("cod_tipo"))

        ' Only these two callers are handled; for any other caller wn_codigovenda stays 0 and the
        ' query filters on cod_origem = 0.
        Select Case VariaveisPublicas.wc_nomeform
            Case "frmOperacoesVenda"
                Dim row As DataRow = frmOperacoesVenda.tbVenda.Rows(wn_linhadev(frmOperacoesVenda.GridView1))
                wn_codigovenda = CInt(row("codigo"))
                wn_chaveretaguarda = CInt(row("codigo"))
            Case "frmOperacoesVendaPagamento"
                Dim row As DataRow = frmOperacoesVendaPagamento.tbVenda.Rows(wn_linhadev(frmOperacoesVendaPagamento.GridView1))

                wn_codigovenda = CInt(row("codigo"))
                wn_chaveretaguarda = CInt(row("codigo"))


        End Select

        wn_tipoes = 1        'recebe

        ' carregar_tabelas_locais has already shown the error, so the form just disposes itself.
        If Not carregar_tabelas_locais() Then
            Me.Dispose()
            Exit Sub
        End If

        wn_total = calcular_valor_operacao()
        wn_saldo = wn_total

        Dim wc_retorno As String
        Dim wl_temTEF As Boolean

        Dim wn_cod_grupo As Integer = 0

        For i As Integer = 0 To tbVendaFinanceiro.Rows.Count - 1
            Dim row As DataRow = tbVendaFinanceiro.Rows(i)
            wl_temTEF = False
            ' An IDpagto registered in the catalog for this method marks the row as locked.
            wc_retorno = find_dataset(tbVendaPagto, "codigo", "IDpagto", row("cod_pagto"))
            If wc_retorno <> "" Then
                wl_temTEF = True
            End If
            ' Rows already past the provisional status are locked too; provisional rows without
            ' IDpagto are not copied and must be re-entered.
            If row("cod_statusconcilia") <> 1 Then    ' 1 = PROVISORIO
                wl_temTEF = True
            End If
            wn_cod_grupo = find_dataset(tbVendaPagto, "codigo", "cod_grupo", row("cod_pagto"))
            If wl_temTEF Then
                Me.DsCaixa.pagto_venda.Rows.Add()
                ' Rows.Add() appends at the end, so the last index is the row just created.
                Dim novo_rowpedgto As DataRow = DsCaixa.pagto_venda.Rows(DsCaixa.pagto_venda.Rows.Count - 1)

                novo_rowpedgto("cod_vendapagtogrupo") = find_dataset_int(tbVendaPagto, "codigo", "cod_grupo", CInt(tbVendaFinanceiro.Rows(i)("cod_pagto")))
                novo_rowpedgto("cod_vendapagto") = tbVendaFinanceiro.Rows(i)("cod_pagto")
                novo_rowpedgto("qtde") = tbVendaFinanceiro.Rows(i)("parcelas")
                novo_rowpedgto("valor") = tbVendaFinanceiro.Rows(i)("valor")
                novo_rowpedgto("IDpagto") = wc_retorno
                wl_linhasfixas.Add(novo_rowpedgto)
                novo_rowpedgto("TEF") = tbVendaFinanceiro.Rows(i)("TEF")
                ' Example: total 100.00 with a locked row of 40.00 leaves wn_saldo at 60.00 for
                ' the user to cover.
                wn_saldo = Math.Round(wn_saldo - tbVendaFinanceiro.Rows(i)("valor"), 2)

            End If
        Next


        cmdConfirma.Enabled = True
        SimpleButton1.Visible = True
        SimpleButton2.Visible = True

        ' A zero balance means every row was locked, so the form is left read-only.
        If wn_saldo = 0 Then        ' não tem como receber
            cmdConfirma.Enabled = False
            SimpleButton1.Visible = False
            SimpleButton2.Visible = False
            mensagem("Atenção!", "Forma de Pagamento deste lançamento não pode ser corrigido.")
        End If

        LabelControl1.Text = "R$ " & Format$(wn_total, "n2")

    End Sub

    ''' <summary>
    ''' Describes a SELECT of venda_financeiro joined to venda_pagto and venda_pagtogrupo, filtered
    ''' by sale and type and ordered by group and method description. It returns False when either
    ''' result is empty or the call throws.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean

        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim Tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, Tb_where, tb_order, tb_group)

        tabelas_SELECT_inserirtabela(tb_tabelas, "venda_financeiro", "venda_financeiro", 0)


        tabelas_SELECT_inserircampos(tb_campos, "venda_financeiro", "venda_financeiro.*")
        tabelas_SELECT_inserircampos(tb_campos, "venda_financeiro", "venda_pagtogrupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(tb_campos, "venda_financeiro", "venda_pagto.descricao as pagto_descricao")

        tabelas_SELECT_inserirjoin(tb_join, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        tabelas_SELECT_inserirjoin(tb_join, "venda_financeiro", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")


        tabelas_SELECT_inserirwhere(Tb_where, "venda_financeiro", "cod_origem", "Int", wn_codigovenda, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(Tb_where, "venda_financeiro", "cod_tipo", "Int", wn_codvendatipo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(tb_order, "venda_financeiro", "venda_pagtogrupo.descricao")
        tabelas_SELECT_inserirorder(tb_order, "venda_financeiro", "venda_pagto.descricao")

        ' Clears the pagto_venda grid first, so a reload never keeps rows from an earlier load.
        tbVendaPagto.Rows.Clear()
        tbVendaFinanceiro.Rows.Clear()
        Me.DsCaixa.pagto_venda.Rows.Clear()

        Try

            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other type goes through the SOAP
            ' client built by criar_obj_web(0).
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbVendaPagto = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagto", "codigo")
                tbVendaFinanceiro = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, Tb_where, tb_join, tb_order, tb_group)
            Else
                Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                tbVendaPagto = obj.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagto", "codigo")
                tbVendaFinanceiro = obj.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, Tb_where, tb_join, tb_order, tb_group)
            End If
            fechar_aguardando()

            ' Or evaluates both checks; an empty catalog or an empty financial result both count
            ' as a failed load.
            If tb_Vazia(tbVendaPagto) Or tb_Vazia(tbVendaFinanceiro) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If
            VendapagtoBindingSource.DataSource = tbVendaPagto
            VendafinanceiroBindingSource.DataSource = tbVendaFinanceiro
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

            Return False
        End Try

    End Function


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' A zero balance means the payments already match the total, so the dialog is not opened.
        If wn_saldo = 0 Then
            mensagem("Atenção!", "Não existe saldo a receber.")
            Exit Sub
        End If

        ' stEscolherForma is shared with the dialog; these fields are its inputs, and on return it
        ' sets confirma and the chosen method fields that incluir_forma reads.
        stEscolherForma.codunico = 0
        stEscolherForma.captionbotao = "Receber"           ' caption do botãO CONFIRMA
        stEscolherForma.confirma = False                    ' retorno
        stEscolherForma.nomeform = Me.Name
        ' Passes the remaining balance to the dialog.
        stEscolherForma.valorsaldo = wn_saldo
        stEscolherForma.mostrartroco = True
        stEscolherForma.NSU = ""
        stEscolherForma.TEF = False
        stEscolherForma.codigobandeira = ""
        frmEscolherFormaPagto.ShowDialog()

        If stEscolherForma.confirma = False Then
            Exit Sub
        End If
        ' The Boolean result is ignored; when the cash rule rejects the choice, nothing changes.
        incluir_forma()

    End Sub

    ''' <summary>
    ''' A row with an IDpagto, or one locked at load, is never removed. A TEF row only gets a warning and can still be
    ''' removed once the user confirms. Its value is then added back to the balance.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If Not linha_valida(Me.GridView2) Then
            Exit Sub

        End If

        Dim wl_temTEF As Boolean = False
        Dim wc_retorno As String
        ' Rows added by incluir_forma store stEscolherForma.IDforma here, so those with a
        ' non-empty IDforma are locked as well.
        wc_retorno = Me.DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("IDpagto")
        If wc_retorno <> "" Then
            wl_temTEF = True
        End If
        If wl_linhasfixas.Contains(Me.DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))) Then
            wl_temTEF = True
        End If

        Dim wn_cod_grupo As Integer = Me.DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("cod_vendapagtogrupo")


        If wl_temTEF Then
            mensagem("Atenção!", "Esta forma de pagamento não pode ser excluída.")
            Exit Sub
        End If

        ' This is only a warning; execution continues to the delete confirmation.
        If Me.DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("TEF") = True Then

            mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
        End If

        ' The value is read before Delete so it can be returned to the balance afterwards.
        Dim valor_pagto As Single = Me.DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("valor")

        If confirma("Excluir", "Pode excluir o pagamento de R$ " & Format$(valor_pagto, "n2") & " ?") Then
            Try
                ' baixa local
                Me.DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2)).Delete()
                ' AcceptChanges removes the deleted row from Rows, so later loops that read
                ' "valor" never touch a deleted row.
                Me.DsCaixa.pagto_venda.AcceptChanges()

            Catch ex As Exception
                erro_comum(Err.Description)
                Exit Sub
            End Try

            ' Example: with a balance of 20.00, deleting a 30.00 row brings it back to 50.00.
            wn_saldo = Math.Round(wn_saldo + valor_pagto, 2)


        End If


    End Sub

    ''' <summary>
    ''' Rejects a second payment from group 1 (cash); otherwise it appends a row with the dialog's
    ''' choice and lowers wn_saldo by its value.
    ''' </summary>
    Public Function incluir_forma() As Boolean

        Dim i As Integer
        Dim wl_excGrupo As Boolean = False

        ' vendeu mais de um pagto dinheiro
        For i = 0 To Me.DsCaixa.pagto_venda.Rows.Count - 1
            Dim row As DataRow = DsCaixa.pagto_venda.Rows(i)
            ' Locked cash rows count too, so if a cash row already exists, picking another cash
            ' method is refused.
            If row("cod_vendapagtogrupo") = 1 Then          ' dinheiro
                If stEscolherForma.cod_grupo = 1 Then       ' dinheiro
                    wl_excGrupo = True
                End If
            End If
        Next

        If wl_excGrupo Then
            mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")
            Return False
        End If

        Me.DsCaixa.pagto_venda.Rows.Add()
        Dim novo_rowpedgto As DataRow = DsCaixa.pagto_venda.Rows(DsCaixa.pagto_venda.Rows.Count - 1)

        novo_rowpedgto("cod_vendapagtogrupo") = stEscolherForma.cod_grupo
        novo_rowpedgto("cod_vendapagto") = stEscolherForma.cod_forma
        novo_rowpedgto("qtde") = stEscolherForma.parcelas
        novo_rowpedgto("valor") = stEscolherForma.valor
        novo_rowpedgto("IDpagto") = stEscolherForma.IDforma
        novo_rowpedgto("NSU") = stEscolherForma.NSU
        novo_rowpedgto("TEF") = stEscolherForma.TEF
        novo_rowpedgto("codbandeira") = stEscolherForma.codigobandeira

        ' atualiza saldo
        wn_saldo = Math.Round(wn_saldo - stEscolherForma.valor, 2)

        ' Callers learn here that the row was added; False means the cash rule rejected it.
        Return True

    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' antes de enviar

        Dim wl_confirma As Boolean
        Dim i As Integer

        Dim wn_total_pagto As Single = 0

        ' Totals the payments currently listed, locked rows included.
        For i = 0 To Me.DsCaixa.pagto_venda.Rows.Count - 1
            Dim row As DataRow = DsCaixa.pagto_venda.Rows(i)
            wn_total_pagto = wn_total_pagto + row("valor")
        Next

        wn_total_pagto = Math.Round(wn_total_pagto, 2)

        ' Both sides are rounded to cents, so 60.00 + 40.00 against a total of 100.00 passes,
        ' while 99.99 is refused.
        If wn_total <> wn_total_pagto Then
            mensagem("Atenção!", "Novo valor informado não pode ser diferente do anterior.")
            Exit Sub
        End If

        If Not confirma("Corrigir", "Confirma correção das formas de pagamento ?") Then
            Exit Sub
        End If

        exibir_aguardando()

        Dim tb_retorno As New DataTable
        Dim wd_data As Date

        ' Sale date comes from the calling form's selected row; any other caller leaves wd_data at
        ' its default.
        Select Case VariaveisPublicas.wc_nomeform
            Case "frmOperacoesVenda"
                Dim row As DataRow = frmOperacoesVenda.tbVenda.Rows(wn_linhadev(frmOperacoesVenda.GridView1))
                wd_data = CDate(row("dtvenda"))
            Case "frmOperacoesVendaPagamento"
                Dim row As DataRow = frmOperacoesVendaPagamento.tbVenda.Rows(wn_linhadev(frmOperacoesVendaPagamento.GridView1))
                wd_data = CDate(row("dtvenda"))
        End Select

        Dim tb_pagtos As New DataTable("novas_formas")
        ' Copy gives the service its own table with the schema and rows of the grid's table,
        ' replacing the empty "novas_formas" table.
        tb_pagtos = Me.DsCaixa.pagto_venda.Copy

        Dim wn_totalcomissao As Single = 0
        Dim wc_pagarcomissao As Boolean = False
        Dim wc_haspagacomissao As String = "S"
        ' For each payment, a method whose pagacomissao is "N" sets wc_pagarcomissao, and any
        ' other method adds its value to wn_totalcomissao. Example: card 70.00 (S) plus voucher
        ' 30.00 (N) gives 70.00 and True.
        If wn_codvendatipo <= 3 Then            'venda e delivery
            For i = 0 To Me.DsCaixa.pagto_venda.Rows.Count - 1
                Dim row As DataRow = DsCaixa.pagto_venda.Rows(i)
                wc_haspagacomissao = find_dataset(tbVendaPagto, "codigo", "pagacomissao", CInt(row("cod_vendapagto")))
                If wc_haspagacomissao = "N" Then
                    wc_pagarcomissao = True
                Else
                    wn_totalcomissao = wn_totalcomissao + row("valor")
                End If

            Next
        End If

        ' venda/delivery/pedido
        ' vendamesa/comanda/lancamento


        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tb_retorno = WebServiceLocal.corrigir_pagamento_venda(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stEscolherForma.codigoloja, VariaveisPublicas.stUsuario.codigo, wn_chaveretaguarda, wn_codvendatipo, wd_data, tb_pagtos, wc_pagarcomissao, wn_totalcomissao)
            Catch ex As Exception
                ' An exception leaves tb_retorno empty, which leads to the generic error below.
                wl_confirma = False
            End Try
        Else
            Try
                Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                tb_retorno = obj.corrigir_pagamento_venda(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stEscolherForma.codigoloja, VariaveisPublicas.stUsuario.codigo, wn_chaveretaguarda, wn_codvendatipo, wd_data, tb_pagtos, wc_pagarcomissao, wn_totalcomissao)

            Catch ex As Exception
                wl_confirma = False
            End Try

        End If

        fechar_aguardando()

        ' The first result row carries the success flag "vf" and, on failure, the server text in
        ' "mensagem".
        If tb_retorno.Rows.Count > 0 Then
            wl_confirma = tb_retorno.Rows(0).Item("vf")
        End If
        If wl_confirma Then
            mensagem("Atenção!", "Pagamento corrigido com sucesso.")
            ' Tells the caller that the correction was saved before this form disposes itself.
            VariaveisPublicas.stEscolherForma.confirmacorrigeforma = True
            Me.Dispose()
        ElseIf tb_retorno.Rows.Count > 0 Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
        Else
            erro_comum("Não foi possível corrigir o pagamento.")
        End If


    End Sub

    ''' <summary>
    ''' Closes without saving; along with a successful confirmation, this is the only way out since
    ''' the close button is disabled.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

End Class
