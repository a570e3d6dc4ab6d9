' Manages the list of sales payment methods. On load it fetches four lookup tables: payment
' groups, general statuses, payment methods and the co_adm table. The source is WebServiceLocal
' when wc_tipoacesso is "D", and a SOAP client from criar_obj_web(0) otherwise; the tables are
' then bound to the form's binding sources. The navigation links open maintenance, status and
' reconciliation dialogs. These dialogs are coordinated through shared globals (wc_operacao,
' wl_confirma, stConcilia, stLoja), which each handler sets before showing a dialog and reads
' afterwards.
Imports DevExpress.XtraPdfViewer

Imports DevExpress.XtraEditors

Public Class frmVendaPagto
    Dim tbstatus_geral As New DataTable
    Dim tbvenda_pagtogrupo As New DataTable
    ''' <summary>
    ''' Public, unlike the other three tables, so it can be reached from outside the form.
    ''' </summary>
    Public tbvenda_pagto As New DataTable
    Dim tbAdquirente As New DataTable

    Private Sub frmVendaPagto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form rather than leaving it open with unbound grids.
        If Not carregar_dataset() Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when all four tables come back non-empty and no exception occurs. The
    ''' binding sources are reassigned only on that path, so a failed load leaves the previous
    ''' bindings in place.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbvenda_pagtogrupo.Rows.Clear()
        tbstatus_geral.Rows.Clear()
        tbvenda_pagto.Rows.Clear()
        tbAdquirente.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbvenda_pagtogrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "venda_pagtogrupo", "codigo")
                tbstatus_geral = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbvenda_pagto = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_pagto", "*", "cod_grupo", "descricao", "")
                tbAdquirente = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "co_adm", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is immediately replaced by the one
                ' criar_obj_web(0) returns.
                ws = criar_obj_web(0)
                tbvenda_pagtogrupo = ws.carrega_cadastro_padrao(wn_wregcliente, "venda_pagtogrupo", "codigo")
                tbstatus_geral = ws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbvenda_pagto = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_pagto", "*", "cod_grupo", "descricao", "")
                tbAdquirente = ws.carrega_cadastro_padrao(wn_wregcliente, "co_adm", "codigo")
            End If
            ' The wait indicator is closed on both the success and exception paths before
            ' erro_comum reports anything.
            fechar_aguardando()
            ' Or evaluates every tb_Vazia call. Any single empty table fails the whole load.
            If tb_Vazia(tbvenda_pagtogrupo) Or tb_Vazia(tbstatus_geral) Or tb_Vazia(tbvenda_pagto) Or tb_Vazia(tbAdquirente) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If
            Me.VendapagtogrupoBindingSource.DataSource = tbvenda_pagtogrupo
            Me.StatusgeralBindingSource.DataSource = tbstatus_geral
            Me.VendapagtoBindingSource.DataSource = tbvenda_pagto
            Me.CoadmBindingSource.DataSource = tbAdquirente


            carregar_dataset = True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try

    End Function
    ''' <summary>
    ''' Reloads only the payment-method table, but still validates the group and status tables. It
    ''' therefore relies on carregar_dataset having filled them earlier.
    ''' </summary>
    Function carregar_vendapagto() As Boolean
        tbvenda_pagto.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbvenda_pagto = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_pagto", "*", "cod_grupo", "descricao", "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbvenda_pagto = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_pagto", "*", "cod_grupo", "descricao", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbvenda_pagtogrupo) Or tb_Vazia(tbstatus_geral) Or tb_Vazia(tbvenda_pagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_vendapagto = False
                Exit Function
            End If
            Me.VendapagtoBindingSource.DataSource = tbvenda_pagto

            carregar_vendapagto = True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_vendapagto = False
        End Try

    End Function

    Private Sub navNovaForma_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovaForma.LinkClicked
        ' wl_confirma is reset so that the list is reloaded only if it is True once the dialog
        ' closes.
        wc_operacao = "I"
        wl_confirma = False
        frmVendaPagtoManutencao.ShowDialog()
        If wl_confirma Then
            carregar_vendapagto()
        End If
    End Sub

    Private Sub navAlteraForma_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlteraForma.LinkClicked
        ' Every row-based action stops here when GridView1 has no valid row selected.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        wc_operacao = "A"
        wl_confirma = False
        frmVendaPagtoManutencao.ShowDialog()

    End Sub


    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        frmVendaPagtoStatus.ShowDialog()

    End Sub

    Private Sub navConciliacao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConciliacao.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The row index comes from wn_linhadev(GridView1) and is applied to tbvenda_pagto. opcao
        ' is reset to 0 so that closing the options dialog without a choice matches no Case.
        stConcilia.codvendapagto = tbvenda_pagto.Rows(wn_linhadev(GridView1))("codigo")
        stConcilia.opcao = 0
        frmOpcoesConciliacao.ShowDialog()
        Select Case stConcilia.opcao
            Case 1 'geral
                frmVendaPagtoConciliacao.ShowDialog()
            Case 2 'conta
                frmVendaPagtoConciliacaoConta.ShowDialog()
            Case 3 'loja
                With tbvenda_pagto.Rows(wn_linhadev(GridView1))
                    ' Per-store reconciliation is refused while controleativo is False on the
                    ' selected payment method.
                    If .Item("controleativo") = False Then
                        mensagem("Atenção!", "É necessário fazer a configuração das Taxas Gerais antes de fazer por loja.")
                        Exit Sub
                    End If
                End With

                ' Flags are reset before store selection. The store reconciliation dialog opens
                ' only if stLoja.confirma comes back True.
                stLoja.confirma = False
                stLoja.selecionar = True
                frmLojasSelecionar.ShowDialog()
                If Not stLoja.confirma Then
                    Exit Sub
                End If

                frmVendaPagtoConciliacaoLoja.ShowDialog()
        End Select

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
