' Handles the store user's credit-analysis actions for a customer: entering a down payment for a
' chosen credit plan, running a credit analysis and saving its result. The analysis path depends
' on the "tipocalculo" parameter. It can use a Boa Vista/ACSP query, either online or typed in
' from a terminal, the customer's income, or fixed parameter limits. Every path leaves
' restriction, score, raw responses and the two limits (limitec, limites) in the shared
' stCrediario state. gravar_nova_analise then sends that state to the server, mirrors it into the
' local cred_analise table and refreshes the limit and plan displays. Each server call goes either
' directly through WebServiceLocal or through a SOAP client, chosen by wc_tipoacesso.
Imports LordaNor.webLordaNorRetaguarda

Partial Public Class frmCredAnaliseCredito
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Asks for a down payment on the plan selected in GridView3, checks it against the plan's
    ''' minimum, then recalculates installments through calcular_parcelamento.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Rotinas.linha_valida(GridView3) = False Then Exit Sub
        Dim wn_linha As DataRow
        ' wn_linhadev converts the grid's row position into the index of the row in cred_planosc.
        wn_linha = DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))
        ' Prefills the dialog with the plan's stored down payment. The dialog reports the typed
        ' value and confirmation back through stCrediario.
        stCrediario.pegaentrada = CType(wn_linha("vlentrada"), Single)
        stCrediario.confirmaentrada = False
        wn_linha = Nothing
        frmCredPegaEntrada.ShowDialog()
        If stCrediario.confirmaentrada = False Then Exit Sub
        If stCrediario.pegaentrada > vlcomprac.EditValue Then
            mensagem("Atenção!", "Valor da entrada não pode ser maior que o valor da compra.")
            Exit Sub
        End If
        Dim wn_valorcompra, wn_entradaminima, wn_diferencalimite As Single
        wn_diferencalimite = 0
        wn_valorcompra = Math.Round(vlcomprac.Value, 2)
        ' Only the part of the purchase above limitec is counted. A purchase equal to or below the
        ' limit leaves the difference at 0.
        If wn_valorcompra <> wn_limitec Then
            If wn_valorcompra > wn_limitec Then
                wn_diferencalimite = wn_valorcompra - wn_limitec
                wn_diferencalimite = Math.Round(wn_diferencalimite, 2)
            End If
        End If
        wn_entradaminima = 0.0
        ' The minimum down payment is pentrada percent of the purchase when the purchase fits
        ' within the limit. Otherwise it is pentrada percent of the limit plus the whole excess.
        ' Example: purchase 1200, limitec 1000, pentrada 10 gives 1000*10/100 + 200 = 300.
        If wn_diferencalimite = 0 Then
            wn_entradaminima = Math.Round((vlcomprac.EditValue * DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))("pentrada")) / 100, 2)
        Else
            wn_entradaminima = Math.Round(((wn_limitec * DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))("pentrada")) / 100), 2)
            wn_entradaminima = wn_entradaminima + wn_diferencalimite
        End If
        wn_entradaminima = Math.Round(wn_entradaminima, 2)
        ' One unit of tolerance is allowed. With a minimum of 300, an entry of 299 is accepted and
        ' 298.99 is rejected.
        If stCrediario.pegaentrada < wn_entradaminima - 1 Then
            mensagem("Atenção!", "Entrada deve ser de pelo menos R$ " + Format(wn_entradaminima, "n2") + " para este plano.")
            Exit Sub
        End If
        ' The True argument and the trailing 1 are passed unchanged to calcular_parcelamento. The
        ' plan row index is recomputed from the grid.
        calcular_parcelamento(True, stCrediario.pegaentrada, wn_linhadev(GridView3), 1)
    End Sub

    ''' <summary>
    ''' Any change to the purchase amount disables cmdEscolherC. Nothing in this code enables it
    ''' again.
    ''' </summary>
    Private Sub vlcomprac_EditValueChanged(sender As Object, e As EventArgs) Handles vlcomprac.EditValueChanged
        cmdEscolherC.Enabled = False
    End Sub

    Private Sub vlcompras_EditValueChanged(sender As Object, e As EventArgs) Handles vlcompras.EditValueChanged
        cmdEscolherS.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs one credit analysis and records it only when a path completes (wb_confirma). Results
    ''' from earlier analyses are cleared first, so a path that sets nothing leaves restriction,
    ''' score and limits at zero.
    ''' </summary>
    Private Sub cmdAnalise_Click(sender As Object, e As EventArgs) Handles cmdAnalise.Click
        stCrediario.pegarestricao = 0
        stCrediario.pegascore = 0
        stCrediario.acsp_restricao = ""
        stCrediario.acsp_score = ""
        stCrediario.limitec = 0
        stCrediario.limites = 0
        ' origemanalise starts as 1 and each completed path overwrites it with its own code (2 to
        ' 5).
        stCrediario.origemanalise = 1 'origem da análise - 1 - manual - 2 - consulta online boa vista - 3 consulta terminal boa vista - 4 renda - 5 parametros
        Dim wb_confirma As Boolean = False
        ' Only the first cred_parametros row is read. A tipocalculo other than 1, 2 or 3 matches
        ' no case, so nothing is saved.
        Select Case dsTabelas.Tables("cred_parametros").Rows(0)("tipocalculo")
            Case 1 'consulta terminal score do Boa Vista
                Dim wn_codloja As Integer = find_dataset_int(dsTabelas.Tables("loja"), "codigo", "boavistaintegrado", cmbLoja.EditValue)
                ' A 0 from the store lookup sends the flow to the typed-in score dialog. That
                ' dialog fills confirmascore, pegarestricao and pegascore.
                If wn_codloja = 0 Then 'boavista off line
                    stCrediario.confirmascore = False
                    frmCredPegaScore.ShowDialog()
                    If stCrediario.confirmascore = True Then
                        ' A reported restriction forces both limits to 0. Otherwise the limits
                        ' come from the score bands.
                        If stCrediario.pegarestricao = 1 Then
                            stCrediario.limitec = 0
                            stCrediario.limites = 0
                        Else
                            determinar_limites(1, stCrediario.pegascore, 0)
                        End If
                        wb_confirma = True
                        stCrediario.origemanalise = 3
                    End If
                Else
                    If confirma("Atenção!", "Confirma consulta na Base de Dados Boa Vista/ACSP ?") = False Then Exit Sub
                    Dim wb_resp As Boolean
                    wb_resp = consultar_boa_vista_online()
                    ' On a failed query the method exits without saving. The online query has
                    ' already reset the limits, so a restriction leaves them at 0.
                    If wb_resp Then
                        If stCrediario.pegarestricao = 0 Then 'Existe restrição então nãão consulto o score
                            determinar_limites(1, stCrediario.pegascore, 0)
                        End If
                        stCrediario.origemanalise = 2 'consulta online 
                        wb_confirma = True
                    Else
                        Exit Sub
                    End If
                End If
            Case 2 'renda
                ' The income is taken from the first clientes_renda row.
                determinar_limites(2, 0, dsTabelas.Tables("clientes_renda").Rows(0)("vlrendatotal"))
                stCrediario.origemanalise = 4
                wb_confirma = True
            Case 3 'determinar
                determinar_limites(3, 0, 0)
                stCrediario.origemanalise = 5
                wb_confirma = True
        End Select
        If wb_confirma Then
            gravar_nova_analise()
            ' The button stays disabled after a saved analysis, so at most one analysis is
            ' recorded per enable.
            cmdAnalise.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the restriction query and, only when no restriction is found, the score query.
    ''' pegarestricao is preset to 1, so a failed restriction query leaves the customer marked as
    ''' restricted.
    ''' </summary>
    Public Function consultar_boa_vista_online() As Boolean
        stCrediario.pegarestricao = 1
        stCrediario.pegascore = 0
        stCrediario.acsp_restricao = ""
        stCrediario.acsp_score = ""
        stCrediario.limitec = 0
        stCrediario.limites = 0
        If consultar_boa_vista_restricao() = False Then Return False
        If stCrediario.pegarestricao = 0 Then 'não existe restrição para consultar o score
            If consultar_boa_vista_score() = False Then Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Queries Boa Vista for restrictions on the first customer's CPF, using the first store row's
    ''' credentials. It returns False on a connection error or when the server's vf flag is False.
    ''' On success it sets pegarestricao and keeps the raw message.
    ''' </summary>
    Public Function consultar_boa_vista_restricao() As Boolean
        Dim wb_resp = True
        Dim wtabela_retorno As New DataTable
        '-------------------------------------------------
        'pegando as informacoes da loja
        '-------------------------------------------------
        Dim wc_cpf As String = dsTabelas.Tables("clientes").Rows(0)("cpf")
        Dim wc_usuario As String = dsTabelas.Tables("loja").Rows(0)("boavistausuario")
        Dim wc_senha As String = dsTabelas.Tables("loja").Rows(0)("boavistasenha")
        Dim wc_resposta As String
        If wc_tipoacesso = "D" Then
            ' The wait indicator is closed in Finally, so it disappears even when the call throws.
            ' Any exception becomes the single connection-failure message below.
            Try
                exibir_aguardando()
                wtabela_retorno = WebServiceLocal.BoaVistaConsultaRestricao(wc_cpf, wc_usuario, wc_senha)
            Catch ex As Exception
                wb_resp = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New ServiceNVRetaguardaSoapClient
                ' The SOAP client actually used is the one returned by criar_obj_web(0).
                ws = criar_obj_web(0)
                wtabela_retorno = ws.BoaVistaConsultaRestricao(wc_cpf, wc_usuario, wc_senha)
            Catch ex As Exception
                wb_resp = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wb_resp = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server reply is a table whose first row carries a success flag (vf) and a text
        ' (mensagem). On failure mensagem holds the error.
        If wtabela_retorno.Rows(0)("vf") = False Then
            erro_comum(wtabela_retorno.Rows(0)("mensagem"))
            Return False
        End If
        ' valida_retorno_boavista_restricao interprets the raw text. Only the result "S" marks a
        ' restriction.
        wc_resposta = valida_retorno_boavista_restricao(wtabela_retorno.Rows(0)("mensagem"))
        If wc_resposta = "S" Then 'existe restrição
            mensagem("Atenção!", "Cliente com restrição. Consulte os detalhes da análise.")
            stCrediario.pegarestricao = 1
        Else
            stCrediario.pegarestricao = 0
        End If
        ' The raw reply is stored whether or not a restriction was found, so it can be saved with
        ' the analysis.
        stCrediario.acsp_restricao = wtabela_retorno.Rows(0)("mensagem")
        Return True
    End Function
    ''' <summary>
    ''' Same request and reply handling as the restriction query, but the parsed score goes to
    ''' pegascore and the raw text to acsp_score.
    ''' </summary>
    Public Function consultar_boa_vista_score() As Boolean
        Dim wb_resp = True
        Dim wtabela_retorno As New DataTable
        '-------------------------------------------------
        'pegando as informacoes da loja
        '-------------------------------------------------
        Dim wc_cpf As String = dsTabelas.Tables("clientes").Rows(0)("cpf")
        Dim wc_usuario As String = dsTabelas.Tables("loja").Rows(0)("boavistausuario")
        Dim wc_senha As String = dsTabelas.Tables("loja").Rows(0)("boavistasenha")
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtabela_retorno = WebServiceLocal.BoaVistaConsultaScore(wc_cpf, wc_usuario, wc_senha)
            Catch ex As Exception
                wb_resp = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                wtabela_retorno = ws.BoaVistaConsultaScore(wc_cpf, wc_usuario, wc_senha)
            Catch ex As Exception
                wb_resp = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wb_resp = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If wtabela_retorno.Rows(0)("vf") = False Then
            erro_comum(wtabela_retorno.Rows(0)("mensagem"))
            Return False
        End If
        stCrediario.pegascore = valida_retorno_boavista_score(wtabela_retorno.Rows(0)("mensagem"))
        stCrediario.acsp_score = wtabela_retorno.Rows(0)("mensagem")
        Return True
    End Function
    ''' <summary>
    ''' Sets limitec and limites from the source selected by wn_tipoconsulta, then raises both by a
    ''' percentage taken from the pre-analysis figures. When no band matches, the limits keep their
    ''' prior values. Callers reset those values to 0 before the call.
    ''' </summary>
    Public Function determinar_limites(wn_tipoconsulta As Integer, wn_score As Integer, wn_renda As Single) As Boolean
        Dim wn_l1c As Single
        Dim wn_l1s As Single
        Dim wn_l2c As Single
        Dim wn_l2s As Single
        Dim wn_aumentoliquidacao As Single
        Dim wn_valorfinanciado As Integer
        Dim wn_contador As Integer
        Select Case wn_tipoconsulta
            Case 1 'score
                ' The first band whose inclusive inicio..final range contains the score wins.
                ' wn_primeirasegundacompra = 1 selects the l1 columns; any other value selects the
                ' l2 columns.
                For wn_contador = 0 To dsTabelas.Tables("cred_faixascore").Rows.Count - 1
                    With dsTabelas.Tables("cred_faixascore").Rows(wn_contador)
                        If wn_score >= .Item("inicio") And wn_score <= .Item("final") Then
                            If wn_primeirasegundacompra = 1 Then
                                stCrediario.limitec = .Item("l1com")
                                stCrediario.limites = .Item("l1sem")
                            Else
                                stCrediario.limitec = .Item("l2com")
                                stCrediario.limites = .Item("l2sem")
                            End If
                            Exit For
                        End If
                    End With
                Next wn_contador
            Case 2 'renda
                For wn_contador = 0 To dsTabelas.Tables("cred_faixasrenda").Rows.Count - 1
                    With dsTabelas.Tables("cred_faixasrenda").Rows(wn_contador)
                        If wn_renda >= .Item("inicio") And wn_renda <= .Item("final") Then
                            If wn_primeirasegundacompra = 1 Then
                                ' Each limit is a percentage of the income. Example: income 2000
                                ' and percentual1c 30 give limitec 600.00.
                                wn_l1c = Math.Round((wn_renda * .Item("percentual1c")) / 100, 2)
                                stCrediario.limitec = wn_l1c
                                wn_l1s = Math.Round((wn_renda * .Item("percentual1s")) / 100, 2)
                                stCrediario.limites = wn_l1s
                            Else
                                wn_l2c = Math.Round((wn_renda * .Item("percentual2c")) / 100, 2)
                                stCrediario.limitec = wn_l2c
                                wn_l2s = Math.Round((wn_renda * .Item("percentual2s")) / 100, 2)
                                stCrediario.limites = wn_l2s
                            End If
                            Exit For
                        End If
                    End With
                Next wn_contador
            Case 3 'determinar limite
                ' wn_contador has not been assigned in this branch, so it is 0 and the first
                ' parameter row is read.
                With dsTabelas.Tables("cred_parametros").Rows(wn_contador)
                    If wn_primeirasegundacompra = 1 Then
                        stCrediario.limitec = .Item("limite1c")
                        stCrediario.limites = .Item("limite1s")
                    Else
                        stCrediario.limitec = .Item("limite2c")
                        stCrediario.limites = .Item("limite2s")
                    End If
                End With
        End Select
        ' When the first pre-analysis value is zero or negative, no increase is applied.
        wn_valorfinanciado = pegar_valor_preananlise(3, "I")
        If wn_valorfinanciado > 0 Then
            Dim wn_maiormaxatraso As Single
            wn_maiormaxatraso = pegar_valor_preananlise(10, "D")
            wn_aumentoliquidacao = 0
            For wn_contador = 0 To dsTabelas.Tables("cred_aumentoliquidacao").Rows.Count - 1
                With dsTabelas.Tables("cred_aumentoliquidacao").Rows(wn_contador)
                    ' Only the first band containing the financed value is considered. The loop
                    ' stops there even when the highest max delay exceeds the band's maxatraso,
                    ' and in that case the increase stays 0.
                    If wn_valorfinanciado >= .Item("inicio") And wn_valorfinanciado <= .Item("final") Then
                        If wn_maiormaxatraso <= .Item("maxatraso") Then
                            wn_aumentoliquidacao = .Item("aumento")
                        End If
                        Exit For
                    End If
                End With
            Next wn_contador
            If wn_aumentoliquidacao <> 0 Then
                'ajusto os limites
                stCrediario.limitec = stCrediario.limitec + ((stCrediario.limitec * wn_aumentoliquidacao) / 100)
                stCrediario.limitec = Math.Round(stCrediario.limitec, 2)
                stCrediario.limites = stCrediario.limites + ((stCrediario.limites * wn_aumentoliquidacao) / 100)
                stCrediario.limites = Math.Round(stCrediario.limites, 2)
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Inserts the current stCrediario analysis into cred_analise on the server. On success it
    ''' rebuilds the local single-row cred_analise table and refreshes the dependent displays. On
    ''' failure the local table and displays are left untouched.
    ''' </summary>
    Public Function gravar_nova_analise() As Boolean
        Dim wb_resp = True
        Dim wtabela_retorno As New DataTable
        ' The raw Boa Vista texts are filtered through caracteres_validos_string before being sent
        ' and stored.
        stCrediario.acsp_restricao = caracteres_validos_string(stCrediario.acsp_restricao)
        stCrediario.acsp_score = caracteres_validos_string(stCrediario.acsp_score)
        Dim wtabelas As New DataTable("tabelas")
        Dim wcampos As New DataTable("campos")
        tabelas_IUD_criar(wtabelas, wcampos)
        tabelas_IUD_inserirtabela(wtabelas, "insert", "cred_analise", "", 0)
        ' Each field passes its value in the argument slot that matches its declared type: Int in
        ' the fifth, Date in the sixth, String in the seventh and Decimal in the eighth. The other
        ' slots carry fillers.
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "data", "Date", 0, wd_datadehoje, "", 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "codcli", "Int", stCliente.codigo, Today(), "", 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "codloja", "Int", cmbLoja.EditValue, Today(), "", 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "codusuario", "Int", stUsuario.codigo, Today(), "", 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "codorigem", "Int", stCrediario.origemanalise, Today(), "", 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "restricao", "Int", stCrediario.pegarestricao, Today(), "", 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "score", "Int", stCrediario.pegascore, Today(), "", 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "acsp_restricao", "String", 0, Today(), stCrediario.acsp_restricao, 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "acsp_score", "String", 0, Today(), stCrediario.acsp_score, 0, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "limitec", "Decimal", 0, Today(), "", stCrediario.limitec, False)
        tabelas_IUD_inserircampo(wcampos, "cred_analise", "limites", "Decimal", 0, Today(), "", stCrediario.limites, False)
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The last three arguments name the table, its key column "codigo" and a 0. The
                ' reply's first row returns the new codigo.
                wtabela_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wtabelas, wcampos, "cred_analise", "codigo", 0)
            Catch ex As Exception
                wb_resp = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                wtabela_retorno = ws.atualizar_tabelas_padrao(wn_wregcliente, wtabelas, wcampos, "cred_analise", "codigo", 0)
            Catch ex As Exception
                wb_resp = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wb_resp = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If wtabela_retorno.Rows(0)("vf") = False Then
            erro_comum(wtabela_retorno.Rows(0)("mensagem"))
            Return False
        End If
        'dou um clear para evitar a criação de outra linha na tabela
        dsTabelas.Tables("cred_analise").Rows.Clear()
        ' The local copy mirrors the saved values, with usuario_descricao added for display.
        dsTabelas.Tables("cred_analise").Rows.Add()
        With dsTabelas.Tables("cred_analise").Rows(0)
            .Item("codigo") = wtabela_retorno.Rows(0)("codigo")
            .Item("data") = wd_datadehoje
            .Item("codcli") = stCliente.codigo
            .Item("codloja") = cmbLoja.EditValue
            .Item("codusuario") = stUsuario.codigo
            .Item("codorigem") = stCrediario.origemanalise
            .Item("restricao") = stCrediario.pegarestricao
            .Item("score") = stCrediario.pegascore
            .Item("acsp_restricao") = stCrediario.acsp_restricao
            .Item("acsp_score") = stCrediario.acsp_score
            .Item("limitec") = stCrediario.limitec
            .Item("limites") = stCrediario.limites
            .Item("usuario_descricao") = stUsuario.descricao
        End With
        ' The refresh order matters: fields are shown first, then the pre-analysis checks run, and
        ' only then are the limits and available plans redrawn from the new row.
        exibir_campos()
        consistir_pre_analise()
        'carregar os limites
        exibir_limites_planos()
        exibir_planos_disponiveis()
        Return True
    End Function

End Class
