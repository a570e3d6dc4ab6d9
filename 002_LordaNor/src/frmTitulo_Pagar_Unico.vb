' Records payment of the payable title selected in frmTitulo_Pagar's grid. Loading fetches
' checking accounts, payment methods, statement descriptions, the statement parameter and earlier
' payments with the same group, subgroup and cost center, through WebServiceLocal or the SOAP
' client depending on wc_tipoacesso. Loading then fills the labels and editors from the selected
' row. Editing the discount or interest recomputes the paid amount from the cached original value.
' Confirming validates the inputs, builds a one-row table and sends it to the server, then sets
' stPagarNota.confirma and disposes the form on success. Every step reads the selected row again,
' so the grid selection must not change while the form is open.
Imports DevExpress.XtraEditors

Public Class frmTitulo_Pagar_Unico
    Dim tbContaCorrente As New DataTable
    Dim tbFormaPagto As New DataTable
    Dim tbUltimosPagos As New DataTable
    Dim tbDescricaoExtrato As New DataTable
    Dim tbParametros As New DataTable

    ''' <summary>
    ''' Original value cached at load. acerta_valores always starts from it rather than from the
    ''' edited fields.
    ''' </summary>
    Dim wl_vloriginal As Decimal = 0

    Private Sub frmTitulo_Pagar_Unico_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On failure the form is disposed before the selected row is read, so no label is filled.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Uses the row at the index wn_linhadev returns for GridView1. carrega_dataset and
        ' cmdConfirma_Click resolve the same row the same way.
        With frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))

            wl_vloriginal = .Item("vloriginal")

            lblFornecedor.Text = .Item("fornecedor_descricao")
            lblCentroCusto.Text = .Item("ccusto_descricao")

            lblGrupo.Text = .Item("grupo_descricao")
            lblSubgrupo.Text = .Item("subgrupo_descricao")
            lblVloriginal.Text = Format(.Item("vloriginal"), "n2")
            lblVencimento.Text = Format(.Item("dtvencimento"), "d")
            lblLocal.Text = .Item("localtitulo_descricao")

            ' Setting these values raises EditValueChanged, which calls acerta_valores. That is
            ' why wl_vloriginal is assigned before this line.
            calDesconto.Value = .Item("vldesconto")
            calJuros.Value = .Item("vljuros")

            ' For example, an original value of 100.00 with a 5.00 discount and 2.00 interest
            ' gives a paid amount of 97.00.
            calPago.Value = .Item("vloriginal") - .Item("vldesconto") + .Item("vljuros")

            txtDocumento.Text = .Item("documento")

            carregar_descricoes_extrato()

            ' tbParametros has at least one row because carrega_dataset rejects an empty table. A
            ' value of 1 selects the generated description, so the custom-description frame is
            ' disabled.
            If tbParametros.Rows(0).Item("descricaopadraoextrato") = 1 Then
                fraDescricaoExtrato.Enabled = False
            Else
                fraDescricaoExtrato.Enabled = True
            End If

            optDescricaoExtrato.EditValue = tbParametros.Rows(0).Item("descricaopadraoextrato")

            ' A missing account becomes 0, which cmdConfirma_Click treats as "no account
            ' selected".
            If IsDBNull(.Item("cod_cc")) Then
                lookConta.EditValue = 0
            Else
                lookConta.EditValue = .Item("cod_cc")
            End If

        End With

        dtePagamento.DateTime = Today
        ' Starts at 0 so the user must pick a payment method before confirming.
        lookForma.EditValue = 0


    End Sub
    ''' <summary>
    ''' Fills the five tables and binds three of them, returning False after showing an error. The
    ''' Load handler disposes the form when this returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        tbContaCorrente.Rows.Clear()
        tbFormaPagto.Rows.Clear()
        tbUltimosPagos.Rows.Clear()
        tbDescricaoExtrato.Rows.Clear()
        tbParametros.Rows.Clear()

        Dim wl_grupo As Integer
        Dim wl_subgrupo As Integer
        Dim wl_ccusto As Integer


        ' These three codes of the selected title filter the earlier payments shown.
        With frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))
            wl_grupo = .Item("cod_grupo")
            wl_subgrupo = .Item("cod_subgrupo")
            wl_ccusto = .Item("cod_ccusto")
        End With

        Dim WsTabelas As New DataTable("tabelas")
        Dim WsCampos As New DataTable("campos")
        Dim WsJoin As New DataTable("join")
        Dim WsWhere As New DataTable("where")
        Dim WsOrder As New DataTable("order")
        Dim WsGroup As New DataTable("group")

        tabelas_SELECT_criar(WsTabelas, WsCampos, WsJoin, WsWhere, WsOrder, WsGroup)

        ' Describes a query for dtpagamento and vlpago from cp_titulo joined to cp_nota. It
        ' matches the three codes by equality and lists the newest payment first.
        tabelas_SELECT_inserirtabela(WsTabelas, "cp_titulo", "cp_titulo", 6)
        tabelas_SELECT_inserircampos(WsCampos, "cp_titulo", "cp_titulo.dtpagamento")
        tabelas_SELECT_inserircampos(WsCampos, "cp_titulo", "cp_titulo.vlpago")
        tabelas_SELECT_inserirjoin(WsJoin, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
        tabelas_SELECT_inserirwhere(WsWhere, "cp_titulo", "cod_grupo", "Int", wl_grupo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(WsWhere, "cp_titulo", "cod_subgrupo", "Int", wl_subgrupo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(WsWhere, "cp_titulo", "cod_ccusto", "Int", wl_ccusto, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(WsOrder, "cp_titulo", "cp_titulo.dtpagamento desc")


        Try
            exibir_aguardando()

            ' Both branches make the same five calls. The only difference is whether they go
            ' through WebServiceLocal or the client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbContaCorrente = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                tbFormaPagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "descricao")
                tbUltimosPagos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, WsTabelas, WsCampos, WsWhere, WsJoin, WsOrder, WsGroup)

                tbDescricaoExtrato = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_descricaoextrato", "descricao")
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "descricaopadraoextrato", "codigo", "")

            Else
                Dim srvLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                srvLordaNorRetaguarda = criar_obj_web(0)

                tbContaCorrente = srvLordaNorRetaguarda.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                tbFormaPagto = srvLordaNorRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "descricao")
                tbUltimosPagos = srvLordaNorRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, WsTabelas, WsCampos, WsWhere, WsJoin, WsOrder, WsGroup)
                tbDescricaoExtrato = srvLordaNorRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "cp_descricaoextrato", "descricao")
                tbParametros = srvLordaNorRetaguarda.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "descricaopadraoextrato", "codigo", "")

            End If

            fechar_aguardando()

            ' tbUltimosPagos is left out of this check, so a title group with no earlier payments
            ' still loads.
            If tb_Vazia(tbContaCorrente) Or tb_Vazia(tbFormaPagto) Or tb_Vazia(tbDescricaoExtrato) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpcontacorrenteBindingSource.DataSource = tbContaCorrente

            CpformapagtoBindingSource.DataSource = tbFormaPagto

            UltimospagamentosBindingSource.DataSource = tbUltimosPagos

            Return True

        Catch ex As Exception
            ' Closes the wait indicator here because the exception skips the call inside the Try.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Puts a blank entry first, then each description in table order. It clears the text
    ''' afterwards so nothing is preselected.
    ''' </summary>
    Public Function carregar_descricoes_extrato() As Boolean

        cmbDescricao.Properties.Items.Clear()

        cmbDescricao.Properties.Items.Add("")

        Dim wl As Integer
        For wl = 0 To tbDescricaoExtrato.Rows.Count - 1
            With tbDescricaoExtrato.Rows(wl)
                cmbDescricao.Properties.Items.Add(.Item("descricao"))
            End With
        Next

        cmbDescricao.Text = ""

        Return True

    End Function

    Private Sub calDesconto_EditValueChanged(sender As Object, e As EventArgs) Handles calDesconto.EditValueChanged
        acerta_valores()
    End Sub

    Private Sub calJuros_EditValueChanged(sender As Object, e As EventArgs) Handles calJuros.EditValueChanged
        acerta_valores()
    End Sub
    ''' <summary>
    ''' Recomputes the paid amount as original − discount + interest. For example, 200.00 − 10.00 +
    ''' 0 gives 190.00.
    ''' </summary>
    Public Function acerta_valores() As Boolean

        calPago.Value = wl_vloriginal - calDesconto.Value + calJuros.Value

        Return True

    End Function

    ''' <summary>
    ''' The checks run in order, and each one returns early with a message, so nothing is sent until
    ''' all of them pass.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If lookConta.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a CONTA CORRENTE para o título.")
            Return
        End If

        If lookForma.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a FORMA DE PAGAMENTO para o título.")
            Return
        End If

        ' Reads baixa_retroativa from frmTitulo_Pagar's parameter table, because this form's
        ' tbParametros loads only descricaopadraoextrato. When it is False, a payment date before
        ' today is refused.
        If frmTitulo_Pagar.tbParametros.Rows(0).Item("baixa_retroativa") = False Then
            If dtePagamento.EditValue < Today Then
                mensagem("Atenção!", "Data de Pagamento não pode ser anterior a hoje.")
                dtePagamento.Focus()
                Return
            End If
        End If

        ' Option 2 means a typed description. The trimmed text is written back so that the stored
        ' value has no surrounding spaces.
        If optDescricaoExtrato.EditValue = 2 Then

            cmbDescricao.Text = Trim(cmbDescricao.Text)

            If cmbDescricao.Text = "" Then
                mensagem("Atenção!", "Informe a descrição do lançamento no extrato de conta corrente.")
                Return
            End If

        End If

        ' Column layout passed to frmTitulo_Pagar_Multiplo_Confirma. Only one row is added, for
        ' the selected title.
        Dim wtbBaixa As New DataTable("baixa")

        wtbBaixa.Columns.Add("codigo", GetType(Integer))
        wtbBaixa.Columns.Add("cod_nota", GetType(Integer))
        wtbBaixa.Columns.Add("cod_cc", GetType(Integer))
        wtbBaixa.Columns.Add("cod_formapagto", GetType(Integer))
        wtbBaixa.Columns.Add("cod_local", GetType(Integer))
        wtbBaixa.Columns.Add("dtvencimento", GetType(Date))
        wtbBaixa.Columns.Add("dtpagamento", GetType(Date))
        ' The amount columns are Single, so the decimal values from the row and the editors are
        ' converted when assigned.
        wtbBaixa.Columns.Add("vloriginal", GetType(Single))
        wtbBaixa.Columns.Add("vldesconto", GetType(Single))
        wtbBaixa.Columns.Add("vljuros", GetType(Single))
        wtbBaixa.Columns.Add("vlpago", GetType(Single))
        wtbBaixa.Columns.Add("titulo", GetType(String))
        wtbBaixa.Columns.Add("documento", GetType(String))
        wtbBaixa.Columns.Add("automatico", GetType(String))
        wtbBaixa.Columns.Add("descricao", GetType(String))
        wtbBaixa.Columns.Add("cod_usuario", GetType(Integer))
        wtbBaixa.Columns.Add("dtincidencia", GetType(Date))

        With frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))

            wtbBaixa.Rows.Add()
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("codigo") = .Item("codigo")
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("cod_nota") = .Item("cod_nota")
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("cod_cc") = lookConta.EditValue
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("cod_formapagto") = lookForma.EditValue
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("cod_local") = .Item("cod_local")
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("dtvencimento") = .Item("dtvencimento")
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("dtpagamento") = dtePagamento.DateTime
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("vloriginal") = .Item("vloriginal")
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("vldesconto") = calDesconto.Value
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("vljuros") = calJuros.Value
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("vlpago") = calPago.Value
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("titulo") = .Item("titulo")
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("documento") = txtDocumento.Text
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("automatico") = .Item("automatico")
            ' Option 1 builds the description as "group/subgroup", a line break, then the
            ' supplier, each part trimmed.
            If optDescricaoExtrato.EditValue = 1 Then
                wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("descricao") = Trim(.Item("grupo_descricao")) & "/" & Trim(.Item("subgrupo_descricao")) & vbNewLine & Trim(.Item("fornecedor_descricao"))
            Else
                wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("descricao") = cmbDescricao.Text
            End If

            ' Records the logged-in user's code with the payment.
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("cod_usuario") = stUsuario.codigo
            wtbBaixa.Rows(wtbBaixa.Rows.Count - 1).Item("dtincidencia") = .Item("dtincidencia")

        End With

        Dim wsOk As Boolean = True
        Dim wsTabela As New DataTable

        ' The confirm call is routed the same way as the loading calls in carrega_dataset.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                wsTabela = WebServiceLocal.frmTitulo_Pagar_Multiplo_Confirma(wn_wregcliente, wtbBaixa)

            Catch ex As Exception
                wsOk = False
            Finally
                fechar_aguardando()
            End Try


        Else
            Try
                exibir_aguardando()
                Dim srvLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                srvLordaNorRetaguarda = criar_obj_web(0)

                wsTabela = srvLordaNorRetaguarda.frmTitulo_Pagar_Multiplo_Confirma(wn_wregcliente, wtbBaixa)

            Catch ex As Exception
                wsOk = False
            Finally
                fechar_aguardando()
            End Try


        End If

        If wsOk = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The first row of the response carries the vf success flag and the mensagem text shown on
        ' failure.
        If wsTabela.Rows(0).Item("vf") = False Then
            erro_comum(wsTabela.Rows(0).Item("mensagem"))
            Return
        End If

        ' Tells the calling code that the payment was saved. The cancel button disposes the form
        ' without setting this.
        stPagarNota.confirma = True

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Keeps the custom-description frame enabled only when the option is not 1, matching the state
    ''' set at load.
    ''' </summary>
    Private Sub optDescricaoExtrato_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDescricaoExtrato.SelectedIndexChanged
        If optDescricaoExtrato.EditValue = 1 Then
            fraDescricaoExtrato.Enabled = False
        Else
            fraDescricaoExtrato.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without sending anything, so stPagarNota.confirma is not set by this form.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
