' A client credit-analysis form that loads the client's credit history and the credit settings
' from the server, then turns them into a list of rows summarising the client's credit profile. On
' Load, carregar_dataset must succeed first, because it fills dsTabelas and wd_datadehoje, which
' exibir_campos reads to count contracts and installments and to measure lateness. exibir_campos
' writes each figure through inserir_linha_campos into DsCrediario.analise_campos. The first- or
' second-purchase flag is set next, then the pre-analysis check runs, then the limits and plans
' are shown, and finally the store combo is set. The window class style is also changed, using the
' CP_NOCLOSE_BUTTON flag, when the form is created.
Partial Public Class frmCredAnaliseCredito
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            ' CreateParams is read when the window handle is created, so the extra class style is
            ' in place before the form is first shown.
            Dim Params As CreateParams = MyBase.CreateParams
            Params.ClassStyle = Params.ClassStyle Or CP_NOCLOSE_BUTTON
            Return Params
        End Get
    End Property
    Private Sub frmCredAnaliseCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wn_pa12 As Integer
        ' Reset before loading, so that a failed load leaves the cheque-control flag False.
        wl_controlecheque = False
        ' carregar o dataset de clientes, movimento e fechamento caixa
        If Not carregar_dataset() Then
            ' If loading fails, the form is disposed at once and none of the later steps run
            ' against an empty dsTabelas.
            Me.Dispose()
            Exit Sub
        End If
        cmdEscolherC.Enabled = False
        cmdEscolherS.Enabled = False
        ' Both limits are zeroed before exibir_limites_planos and exibir_planos_disponiveis run,
        ' and the choose buttons stay disabled until something else enables them.
        wn_limitec = 0
        wn_limites = 0
        exibir_campos()
        ' verificando se é a 1a ou 2a compra do lcliente
        wn_pa12 = pegar_valor_preananlise(3, "I")
        ' A zero result from pegar_valor_preananlise(3, "I") marks a first purchase (1), and any
        ' other value marks a second purchase (2). The flag is set before consistir_pre_analise
        ' and the plan displays run.
        If wn_pa12 = 0 Then
            wn_primeirasegundacompra = 1
        Else
            wn_primeirasegundacompra = 2
        End If
        Me.consistir_pre_analise()

        exibir_limites_planos()
        exibir_planos_disponiveis()

        ' verificar se a loja foi definida para o usuário
        If stUsuario.cod_loja <> 0 Then
            ' A user tied to a store is locked to that store. Otherwise the combo defaults to the
            ' cadastre store of the client row selected in frmClientesCrediario's grid, and the
            ' user can still change it.
            cmbLoja.EditValue = stUsuario.cod_loja
            cmbLoja.Enabled = False
        Else
            cmbLoja.EditValue = frmClientesCrediario.tbClientes.Rows(Rotinas.wn_linhadev(frmClientesCrediario.GridView1))("cod_lojacadastro")
            cmbLoja.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Queues every select into one request table, fetches all of them in one server call, and
    ''' binds the results. It returns False on an empty result or on any exception, so the caller
    ''' can abandon the form.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim tb As New dsApoio.TabelasSelectDataTable
        ' Results are read back later by table name, so renaming a request here means changing
        ' every matching Tables(...) lookup.
        Rotinas.inserir_pedido_select(tb, "clientes", "clientes", "*", "codigo", stCliente.codigo, "", 0, "codigo", "", "")
        ' An aggregate with isnull and no grouping still returns one row, so Rows(0) exists with 0
        ' when the client has no income records.
        Rotinas.inserir_pedido_select(tb, "clientes_renda", "clientes_renda", "isnull(sum(valor),0) as vlrendatotal", "codcli", stCliente.codigo, "", 0, "", "", "")
        ' carregar todas as parcelas
        Rotinas.inserir_pedido_select(tb, "cred_contrato", "cred_contrato", "codigo,codstatus,tipoacordo,vlcompra,vltotal,dtemissao", "codcli", stCliente.codigo, "", 0, "", "", "")
        ' Installments have no client column of their own here; they are filtered by joining
        ' cred_contrato and matching its codcli.
        Rotinas.inserir_pedido_select(tb, "cred_parcela", "cred_parcela", "cred_parcela.codigo,cred_parcela.dtvencimento,cred_parcela.valor,cred_parcela.dtpagamento,cred_parcela.codstatus,cred_parcela.tipoentrada", "cred_contrato.codcli", stCliente.codigo, "", 0, "", "cred_contrato on cred_contrato.codigo=cred_parcela.codcontrato", "")
        Rotinas.inserir_pedido_select(tb, "cred_parametros", "cred_parametros", "*", "", 0, "", 0, "", "", "")

        Rotinas.inserir_pedido_select(tb, "cred_faixascore", "cred_faixascore", "*", "", 0, "", 0, "", "", "")
        Rotinas.inserir_pedido_select(tb, "cred_aumentoliquidacao", "cred_aumentoliquidacao", "*", "", 0, "", 0, "", "", "")
        ' Only plans with codstatus 1 are loaded, sorted by number of installments.
        Rotinas.inserir_pedido_select(tb, "cred_planos", "cred_planos", "*", "codstatus", 1, "", 0, "qtdparcelas", "", "")

        Rotinas.inserir_pedido_select(tb, "cred_faixasrenda", "cred_faixasrenda", "*", "", 0, "", 0, "", "", "")
        ' Fetches only the newest analysis (top 1 by codigo descending), together with the
        ' describing user's name.
        Rotinas.inserir_pedido_select(tb, "cred_analise", "cred_analise", "top 1 cred_analise.*,usuario.descricao as usuario_descricao", "codcli", stCliente.codigo, "", 0, "codigo desc", "usuario on cred_analise.codusuario=usuario.codigo", "")

        Rotinas.inserir_pedido_select(tb, "cred_origem", "cred_origem", "*", "", 0, "", 0, "", "", "")

        Rotinas.inserir_pedido_select(tb, "loja", "loja", "codigo,fantasia,boavistaintegrado,boavistausuario,boavistasenha", "", 0, "", 0, "", "", "")
        Rotinas.inserir_pedido_select(tb, "status_geral", "status_geral", "*", "", 0, "", 0, "", "", "")
        ' The server's current date is fetched, so lateness is measured against server time rather
        ' than the workstation clock.
        Rotinas.inserir_pedido_select(tb, "", "datahoje", "GETDATE() as hoje", "", 0, "", 0, "", "", "")
        Rotinas.inserir_pedido_select(tb, "digital_tipodoc", "digital_tipodoc", "*", "tipo", 3, "", 0, "codigo", "", "")

        Rotinas.inserir_pedido_select(tb, "digital_crediario", "digital_crediario", "*", "cod_cliente", stCliente.codigo, "", 0, "codigo", "", "")

        ' Cleared before the request, so tables from an earlier load do not remain.
        dsTabelas.Tables.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal; any other value goes through the SOAP client
            ' returned by Rotinas.criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tb)
            Else
                Dim ws_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ws_web = Rotinas.criar_obj_web(0)
                dsTabelas = ws_web.carrega_lista_tabelas(wn_wregcliente, tb)
            End If
            Rotinas.fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' carregando tabelas em databinding
            CredanaliseBindingSource.DataSource = dsTabelas.Tables("cred_analise")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            CredorigemBindingSource.DataSource = dsTabelas.Tables("cred_origem")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            wd_datadehoje = dsTabelas.Tables("datahoje").Rows(0)("hoje")
            ' The time part is removed, so that DateDiff in days against a due date counts whole
            ' calendar days.
            wd_datadehoje = Rotinas.data_sem_hora(wd_datadehoje)

            ' Reads Rows(0) with no count check. If cred_parametros comes back empty, the
            ' exception is caught below and the load returns False.
            If dsTabelas.Tables("cred_parametros").Rows(0)("controlecheque") Then
                wl_controlecheque = True
            Else
                wl_controlecheque = False
            End If

            stCrediario.alteravencecaixa = dsTabelas.Tables("cred_parametros").Rows(0)("alteravencecaixa")
            stCrediario.alteravencemargem = dsTabelas.Tables("cred_parametros").Rows(0)("alteravencemargem")
            stCrediario.alteravalorcaixa = dsTabelas.Tables("cred_parametros").Rows(0)("alteravalorcaixa")
            stCrediario.alteravalormargem = dsTabelas.Tables("cred_parametros").Rows(0)("alteravalormargem")

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Rebuilds analise_campos from the loaded tables, with one row per figure. It depends on
    ''' carregar_dataset having set dsTabelas and wd_datadehoje.
    ''' </summary>
    Public Function exibir_campos() As Boolean
        Dim wn_qtdatrasoa As Integer = 0
        Dim wn_qtdatraso As Integer = 0
        Dim wn_vlaberto As Single = 0
        Dim wn_vlatraso As Single = 0

        Dim wn_qtddiasatraso As Integer
        Dim wn_qtddiasatrasom As Integer = 0
        Dim wn_qtddiasatrasog As Integer = 0
        Dim wn_qtddiasatrasol As Integer = 0
        Dim wn_maioratrasoc As Integer = 0
        Dim wn_mediaatrasoc As Single = 0

        Dim wn_novoacordoabertos As Integer = 0

        Dim wn_vlmaiorcompra As Single = 0
        Dim wn_vlmaiorfinanciado As Single = 0
        Dim wd_vencimento As Date
        Dim wd_pagamento As Date

        ' Cleared first, so that calling this again does not duplicate rows.
        DsCrediario.analise_campos.Rows.Clear()

        ' EXIBINDO IDADE
        With dsTabelas.Tables("clientes").Rows(0)
            If IsDBNull(.Item("nascimento")) Then
                inserir_linha_campos(1, "IDADE", "NÃO INFORMADO NO CADASTRO", 0, 0, True)
            Else
                wn_qtdatrasoa = Rotinas.calcula_idade(.Item("nascimento"))
                ' wn_qtdatrasoa holds the age here and is reused as a counter further down.
                inserir_linha_campos(1, "IDADE", wn_qtdatrasoa & " ANOS", wn_qtdatrasoa, 0, True)
            End If
        End With

        ' EXIBINDO RENDA
        With dsTabelas.Tables("clientes_renda").Rows(0)
            inserir_linha_campos(2, "RENDA TOTAL", "R$ " & Format(.Item("vlrendatotal"), "n2"), 0, .Item("vlrendatotal"), True)
        End With

        ' EXIBINDO DADOS DE ATRASO, ETC
        wn_qtdatrasoa = 0
        ' Both counters are reset here, because wn_qtdatrasoa still holds the age.
        wn_qtdatraso = 0
        For i = 0 To dsTabelas.Tables("cred_contrato").Rows.Count - 1
            With dsTabelas.Tables("cred_contrato").Rows(i)
                ' Status 4 is counted under the liquidated label and status 2 under the open
                ' label. Open contracts with tipoacordo 1 are also counted as open agreements.
                If .Item("codstatus") = 4 Then wn_qtdatrasoa = wn_qtdatrasoa + 1
                If .Item("codstatus") = 2 Then
                    wn_qtdatraso = wn_qtdatraso + 1
                    If .Item("tipoacordo") = 1 Then wn_novoacordoabertos = wn_novoacordoabertos + 1
                End If
                ' verificando valor mais alto financiado
                If .Item("tipoacordo") = 0 Then
                    If .Item("vlcompra") > wn_vlmaiorcompra Then
                        wn_vlmaiorcompra = .Item("vlcompra")
                    End If
                    If .Item("vltotal") > wn_vlmaiorfinanciado Then
                        wn_vlmaiorfinanciado = .Item("vltotal")
                    End If
                End If
            End With
        Next

        inserir_linha_campos(3, "QUANTIDADE DE CONTRATOS LIQUIDADOS", wn_qtdatrasoa, wn_qtdatrasoa, 0, True)
        inserir_linha_campos(4, "QUANTIDADE DE CONTRATOS EM ABERTO", wn_qtdatraso, wn_qtdatraso, 0, True)

        wn_qtdatrasoa = 0
        wn_qtdatraso = 0
        wn_vlaberto = 0
        wn_vlatraso = 0
        For i = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(i)
                ' Only installments with tipoentrada 0 are considered; the others are ignored
                ' entirely.
                If .Item("tipoentrada") = 0 Then
                    ' PEGANDO AS QUE ESTÃO EM ABERTO
                    If .Item("codstatus") = 1 Then
                        wn_qtdatrasoa = wn_qtdatrasoa + 1
                        wn_vlaberto = wn_vlaberto + .Item("valor")

                        ' PEGANDO OS DADOS QUE ESTÃO EM ATRASO
                        wd_vencimento = .Item("dtvencimento")
                        ' A positive day count means the installment is overdue. One due today
                        ' gives 0 and counts as open but not late.
                        wn_qtddiasatraso = DateDiff(DateInterval.Day, wd_vencimento, wd_datadehoje)
                        If wn_qtddiasatraso > 0 Then
                            wn_qtdatraso = wn_qtdatraso + 1
                            wn_vlatraso = wn_vlatraso + .Item("valor")
                            ' The maximum in wn_qtddiasatrasom comes only from open overdue
                            ' installments, while wn_maioratrasoc also takes paid ones.
                            If wn_qtddiasatraso > wn_qtddiasatrasom Then wn_qtddiasatrasom = wn_qtddiasatraso

                            ' pegando a media
                            wn_qtddiasatrasol = wn_qtddiasatrasol + wn_qtddiasatraso
                            wn_qtddiasatrasog = wn_qtddiasatrasog + 1
                            If wn_qtddiasatraso > wn_maioratrasoc Then
                                wn_maioratrasoc = wn_qtddiasatraso
                            End If
                        End If
                    Else
                        ' PEGANDO OS DADOS DAS QUE FORAM PAGAS
                        If .Item("codstatus") = 2 Then
                            wd_vencimento = .Item("dtvencimento")
                            wd_pagamento = .Item("dtpagamento")
                            ' A paid installment always adds 1 to the average's denominator, but
                            ' its days are added to the sum only when it was paid late. Early
                            ' payment gives a negative value, which is dropped.
                            wn_qtddiasatraso = DateDiff(DateInterval.Day, wd_vencimento, wd_pagamento)
                            If wn_qtddiasatraso > 0 Then
                                wn_qtddiasatrasol = wn_qtddiasatrasol + wn_qtddiasatraso
                                If wn_qtddiasatraso > wn_maioratrasoc Then
                                    wn_maioratrasoc = wn_qtddiasatraso
                                End If
                            End If
                            wn_qtddiasatrasog = wn_qtddiasatrasog + 1
                        End If
                    End If
                End If
            End With
        Next

        ' calculando media
        If wn_qtddiasatrasog = 0 Then
            wn_mediaatrasoc = 0
        Else
            ' For example, with one open installment 10 days late, one paid 4 days late and one
            ' paid on time, the average is (10+4)/3 = 4.67.
            wn_mediaatrasoc = Math.Round(wn_qtddiasatrasol / wn_qtddiasatrasog, 2)
        End If

        inserir_linha_campos(5, "QUANTIDADE DE PARCELAS EM ABERTO", wn_qtdatrasoa, wn_qtdatrasoa, 0, True)
        inserir_linha_campos(6, "VALOR DE PARCELAS EM ABERTO", "R$ " & Format(wn_vlaberto, "n2"), 0, wn_vlaberto, True)
        inserir_linha_campos(7, "QUANTIDADE DE PARCELAS EM ATRASO", wn_qtdatraso, wn_qtdatraso, 0, True)
        inserir_linha_campos(8, "VALOR DE PARCELAS EM ATRASO", "R$ " & Format(wn_vlatraso, "n2"), 0, wn_vlatraso, True)
        inserir_linha_campos(9, "DIAS DE ATRASO", wn_qtddiasatrasom, wn_qtddiasatrasom, 0, True)
        inserir_linha_campos(10, "MÉDIA DE ATRASO", Format(wn_mediaatrasoc, "n2"), 0, wn_mediaatrasoc, True)
        inserir_linha_campos(11, "MAIOR ATRASO DO CLIENTE", wn_maioratrasoc, wn_maioratrasoc, 0, True)
        ' This row appears only when there are open agreements, so the id sequence can skip 12.
        If wn_novoacordoabertos > 0 Then
            inserir_linha_campos(12, "ACORDOS ABERTOS", wn_novoacordoabertos, wn_novoacordoabertos, 0, True)
        End If

        inserir_linha_campos(13, "MAIOR COMPRA DO CLIENTE", "R$ " & Format(wn_vlmaiorcompra, "n2"), 0, wn_vlmaiorcompra, True)
        inserir_linha_campos(14, "MAIOR FINANCIAMENTO DO CLIENTE", "R$ " & Format(wn_vlmaiorfinanciado, "n2"), 0, wn_vlmaiorfinanciado, True)

        Return True
    End Function
    ''' <summary>
    ''' Appends one row to analise_campos. id orders the figure, conteudo is its display text, and
    ''' valorint and valordec carry its numeric value. Every call in this form passes aprovado as
    ''' True, and the function always returns True.
    ''' </summary>
    Public Function inserir_linha_campos(ByVal wn_id As Integer, ByVal wc_descricao As String, ByVal wc_conteudo As String,
                                         ByVal wn_valorint As Integer, ByVal wn_valordec As Single, ByVal wl_aprovado As Boolean) As Boolean
        DsCrediario.analise_campos.Rows.Add()
        ' The new row is read back by last index, which is the row just added.
        With DsCrediario.analise_campos.Rows(DsCrediario.analise_campos.Rows.Count - 1)
            .Item("aprovado") = wl_aprovado
            .Item("id") = wn_id
            .Item("descricao") = wc_descricao
            .Item("conteudo") = wc_conteudo
            .Item("valorint") = wn_valorint
            .Item("valordec") = wn_valordec
        End With
        Return True
    End Function

End Class
