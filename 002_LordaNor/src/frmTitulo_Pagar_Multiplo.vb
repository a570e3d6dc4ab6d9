''' <summary>
''' Lets the user settle several payable titles at once, using one account, payment method and
''' payment date for all of them. On load it fetches the account, payment-method,
''' statement-description and parameter tables, either through WebServiceLocal or through a SOAP
''' client, depending on VariaveisPublicas.wc_tipoacesso. It then totals the rows selected in
''' frmTitulo_Pagar.GridView1 for the header. On confirm it validates the header choices and builds
''' one "baixa" row per selected title. It sends that table in a single service call and, when the
''' first returned row has "vf" true, sets VariaveisPublicas.stPagarNota.confirma and closes. Both
''' the totals and the submission read frmTitulo_Pagar's current grid selection and its tbTitulo.
''' </summary>
Public Class frmTitulo_Pagar_Multiplo

    ''' <summary>
    ''' Filled by carrega_dataset. Accounts and payment methods feed the lookups, descriptions fill
    ''' cmbDescricao, and row 0 of tbParametros supplies descricaopadraoextrato.
    ''' </summary>
    Dim tbContaCorrente As New DataTable
    Dim tbFormaPagto As New DataTable
    Dim tbDescricaoExtrato As New DataTable
    Dim tbParametros As New DataTable

    Private Sub frmTitulo_Pagar_Multiplo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If any lookup table fails to load, the form disposes itself before computing totals or
        ' reading tbParametros.Rows(0).
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            valores_cabecalho()
            Me.dtePagamento.DateTime = Today()
            ' The account starts on frmTitulo_Pagar.wn_contaprevisa. The payment method starts at
            ' 0, which cmdConfirma_Click rejects as not selected, so the user must pick one
            ' explicitly.
            Me.LookUpEdit3.EditValue = frmTitulo_Pagar.wn_contaprevisa
            Me.LookUpEdit4.EditValue = 0
            Me.txtDocumento.Text = ""

            carregar_descricoes_extrato()
            ' A value of 1 is the automatic description mode, where cmdConfirma_Click builds each
            ' description from the title's group, subgroup and supplier. In that mode the manual
            ' description frame starts disabled, and the option group is then set to the same
            ' parameter value.
            If tbParametros.Rows(0).Item("descricaopadraoextrato") = 1 Then
                Me.fraDescricaoExtrato.Enabled = False
            Else
                Me.fraDescricaoExtrato.Enabled = True
            End If
            Me.optDescricaoExtrato.EditValue = tbParametros.Rows(0).Item("descricaopadraoextrato")

        End If
    End Sub

    Function carrega_dataset() As Boolean
        '----------------------------------------------------------------------------
        ' rotina que carrega as tabelas auxiliares no servidor
        '----------------------------------------------------------------------------

        tbContaCorrente.Rows.Clear()
        tbFormaPagto.Rows.Clear()
        tbDescricaoExtrato.Rows.Clear()
        tbParametros.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly, and any other value goes through the
            ' SOAP client. Both branches request the same four tables with identical arguments, so
            ' a change to one branch must be mirrored in the other. Accounts are filtered with
            ' "ativo=1".
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbContaCorrente = WebServiceLocal.carrega_cadastro_padrao_2order(VariaveisPublicas.wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                tbFormaPagto = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "cp_formapagto", "descricao")
                tbDescricaoExtrato = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "cp_descricaoextrato", "descricao")
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "parametros", "descricaopadraoextrato", "codigo", "")
            Else
                Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created with New is replaced at once by the client returned from
                ' Rotinas.criar_obj_web(0).
                obj = Rotinas.criar_obj_web(0)
                tbContaCorrente = obj.carrega_cadastro_padrao_2order(VariaveisPublicas.wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                tbFormaPagto = obj.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "cp_formapagto", "descricao")
                tbDescricaoExtrato = obj.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "cp_descricaoextrato", "descricao")
                tbParametros = obj.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "parametros", "descricaopadraoextrato", "codigo", "")
            End If

            Rotinas.fechar_aguardando()

            ' All four tables must have rows. Load depends on this because it reads
            ' tbParametros.Rows(0) without checking.
            If Rotinas.tb_Vazia(tbContaCorrente) Or Rotinas.tb_Vazia(tbFormaPagto) Or Rotinas.tb_Vazia(tbDescricaoExtrato) Or Rotinas.tb_Vazia(tbParametros) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Only accounts and payment methods are bound to lookups. Descriptions are copied into
            ' the combo by carregar_descricoes_extrato, and parameters are only read.
            Me.CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            Me.CpformapagtoBindingSource.DataSource = tbFormaPagto

            Return True

        Catch ex As Exception
            ' The wait indicator has to be closed here as well, because an exception skips the
            ' normal close after the service calls.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Function carregar_descricoes_extrato() As Boolean

        Me.cmbDescricao.Properties.Items.Clear()
        ' The leading empty item lets the combo start blank, which the assignment at the end
        ' selects.
        Me.cmbDescricao.Properties.Items.Add("")

        For intI = 0 To tbDescricaoExtrato.Rows.Count() - 1

            With tbDescricaoExtrato.Rows(intI)
                Me.cmbDescricao.Properties.Items.Add(.Item("descricao"))
            End With

        Next

        Me.cmbDescricao.Text = ""

        Return True

    End Function

    ''' <summary>
    ''' Sums the original, discount and interest values of the selected titles into the header
    ''' labels. Grid row handles are mapped through GetDataSourceRowIndex because they differ from
    ''' tbTitulo indices once the grid is sorted or filtered. For example, selecting 100/5/2.50 and
    ''' 50/0/1 gives original 150.00, discount 5.00 and interest 3.50.
    ''' </summary>
    Function valores_cabecalho() As Boolean

        Dim flValores_original As Decimal = 0
        Dim flValores_desconto As Decimal = 0
        Dim flValores_juros As Decimal = 0

        ' Neste For, vou somar todos os valores conforme linhas selecionadas na tela de titulo
        For intG = 0 To frmTitulo_Pagar.GridView1.RowCount() - 1

            If frmTitulo_Pagar.GridView1.IsRowSelected(intG) Then

                With frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(intG))
                    flValores_original += .Item("vloriginal")
                    flValores_desconto += .Item("vldesconto")
                    flValores_juros += .Item("vljuros")
                End With

            End If

        Next

        lblOriginal.Text = Format(flValores_original, "n2")
        lblDesconto.Text = Format(flValores_desconto, "n2")
        lblJuros.Text = Format(flValores_juros, "n2")
        ' Paid equals original minus discount plus interest. With the example above that is 150 -
        ' 5 + 3.50 = 148.50, shown with two decimals.
        lblPago.Text = Format(flValores_original - flValores_desconto + flValores_juros, "n2")

        Return True

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' deve ter sido selecionado a Conta Corrente
        If Me.LookUpEdit3.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Selecione a CONTA CORRENTE para o título.")
            Exit Sub
        End If

        ' deve ter sido selecionado a Forma de Pagamento
        If Me.LookUpEdit4.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Selecione a FORMA DE PAGAMENTO para o título.")
            Exit Sub
        End If

        ' param Baixas Retroativas
        If frmTitulo_Pagar.tbParametros.Rows(0).Item("baixa_retroativa") = False Then

            ' Data de pagamento não pode ser menor que a Data de hoje
            If Me.dtePagamento.EditValue < Today() Then
                Rotinas.mensagem("Atenção!", "Data de Pagamento não pode ser anterior a hoje.")
                Me.dtePagamento.Focus()
                Exit Sub
            End If

        End If

        ' descrição do Extrato de Conta Corrente
        If Me.optDescricaoExtrato.EditValue = 2 Then    ' manual
            Me.cmbDescricao.Text = Trim(Me.cmbDescricao.Text)
            If Me.cmbDescricao.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe a descrição do lançamento no extrato de conta corrente.")
                Exit Sub
            End If
        End If

        If Not Rotinas.confirma("Baixa Múltipla", "Confirma baixa múltipla de contas ?") Then Exit Sub

        ' The column layout expected by frmTitulo_Pagar_Multiplo_Confirma on the server. Account,
        ' payment method, payment date, user and, when given, document and description come from
        ' this form, while the rest are copied from each title. Money columns are stored as
        ' Single.
        Dim tbEnvio As New DataTable("baixa")

        tbEnvio.Columns.Add("codigo", GetType(Integer))
        tbEnvio.Columns.Add("cod_nota", GetType(Integer))
        tbEnvio.Columns.Add("cod_cc", GetType(Integer))
        tbEnvio.Columns.Add("cod_formapagto", GetType(Integer))
        tbEnvio.Columns.Add("cod_local", GetType(Integer))
        tbEnvio.Columns.Add("dtvencimento", GetType(Date))
        tbEnvio.Columns.Add("dtpagamento", GetType(Date))
        tbEnvio.Columns.Add("vloriginal", GetType(Single))
        tbEnvio.Columns.Add("vldesconto", GetType(Single))
        tbEnvio.Columns.Add("vljuros", GetType(Single))
        tbEnvio.Columns.Add("vlpago", GetType(Single))
        tbEnvio.Columns.Add("titulo", GetType(String))
        tbEnvio.Columns.Add("documento", GetType(String))
        tbEnvio.Columns.Add("automatico", GetType(String))
        tbEnvio.Columns.Add("descricao", GetType(String))
        tbEnvio.Columns.Add("cod_usuario", GetType(Integer))
        tbEnvio.Columns.Add("dtincidencia", GetType(Date))

        ' Neste For, vou adicionar cada Titulo Selecionado para ser baixado com o cabeçalho
        Me.txtDocumento.Text = Trim(Me.txtDocumento.Text)
        For intG = 0 To frmTitulo_Pagar.GridView1.RowCount() - 1

            If frmTitulo_Pagar.GridView1.IsRowSelected(intG) Then

                With frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(intG))

                    ' After Rows.Add, the new row is always addressed as the last one (Count - 1).
                    tbEnvio.Rows.Add()
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("codigo") = .Item("codigo")
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("cod_nota") = .Item("cod_nota")
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("cod_cc") = Me.LookUpEdit3.EditValue
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("cod_formapagto") = Me.LookUpEdit4.EditValue
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("cod_local") = .Item("cod_local")
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("dtvencimento") = .Item("dtvencimento")

                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("dtpagamento") = Me.dtePagamento.DateTime()

                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("vloriginal") = .Item("vloriginal")
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("vldesconto") = .Item("vldesconto")
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("vljuros") = .Item("vljuros")
                    ' The same formula as the header, applied per title. For example, 100 - 5 +
                    ' 2.50 gives 97.50.
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("vlpago") = .Item("vloriginal") - .Item("vldesconto") + .Item("vljuros")
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("titulo") = .Item("titulo")

                    If Me.txtDocumento.Text = "" Then
                        tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("documento") = .Item("documento")
                    Else
                        tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("documento") = Me.txtDocumento.Text
                    End If

                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("automatico") = .Item("automatico")

                    If Me.optDescricaoExtrato.EditValue = 1 Then
                        ' The automatic description is the trimmed group and subgroup joined by
                        ' "/", followed by a line break and the trimmed supplier description.
                        tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("descricao") = Trim(.Item("grupo_descricao")) & "/" & Trim(.Item("subgrupo_descricao")) & vbNewLine & Trim(.Item("fornecedor_descricao"))
                    Else
                        tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("descricao") = Me.cmbDescricao.Text
                    End If

                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("cod_usuario") = VariaveisPublicas.stUsuario.codigo       ' usuário logado no sistema
                    tbEnvio.Rows(tbEnvio.Rows.Count() - 1).Item("dtincidencia") = .Item("dtincidencia")

                End With

            End If

        Next

        ' blRtn records only call failures such as exceptions. A business rejection arrives in
        ' tbRtn row 0 as "vf" and "mensagem".
        Dim blRtn = True
        Dim tbRtn As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRtn = WebServiceLocal.frmTitulo_Pagar_Multiplo_Confirma(VariaveisPublicas.wn_wregcliente, tbEnvio)
            Catch ex2 As Exception
                blRtn = False
            Finally
                ' Finally closes the wait indicator whether the call returns or throws.
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = Rotinas.criar_obj_web(0)
                tbRtn = obj.frmTitulo_Pagar_Multiplo_Confirma(VariaveisPublicas.wn_wregcliente, tbEnvio)
            Catch ex2 As Exception
                blRtn = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not blRtn Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' On rejection the form stays open so the user can adjust and retry. On success the
            ' confirma flag is set before disposing, so the caller can tell that titles were
            ' settled.
            If tbRtn.Rows(0).Item("vf") = False Then
                Rotinas.erro_comum(tbRtn.Rows(0).Item("mensagem"))
            Else
                VariaveisPublicas.stPagarNota.confirma = True
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub optDescricaoExtrato_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDescricaoExtrato.SelectedIndexChanged
        ' Keeps the manual description frame in step with the option: 1 disables it and any other
        ' value enables it.
        If Me.optDescricaoExtrato.EditValue = 1 Then
            Me.fraDescricaoExtrato.Enabled = False
        Else
            Me.fraDescricaoExtrato.Enabled = True
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling closes without setting VariaveisPublicas.stPagarNota.confirma.
        Me.Dispose()
    End Sub

End Class
