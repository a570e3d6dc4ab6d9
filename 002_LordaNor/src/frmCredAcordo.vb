''' <summary>
''' Builds a debt renegotiation agreement from a customer's overdue contracts. On load it fetches a
''' DataSet of tables from the server, appends status text to contract names, and recalculates each
''' installment's days late, interest and corrected values against a base date. It then lists the
''' eligible contracts in DsCrediario.contratos_acordo and totals the marked ones into the wn_tot_*
''' fields, which the nav-bar handlers read and pass to other dialogs through
''' VariaveisPublicas.stCrediario. Order matters: installment values must be recalculated before the
''' eligibility and per-contract sums read them, and totals must be rebuilt after any marking
''' change.
''' </summary>
Public Class frmCredAcordo
    ''' <summary>
    ''' Holds every table returned by the server; carregar_dataset replaces the whole object, so
    ''' nothing should keep a reference to an older table across a reload.
    ''' </summary>
    Public dsTabelas As New DataSet          'tabelas carregadas do sistema
    ''' <summary>
    ''' Date that open installments' days late are measured against; reset to the server's date on
    ''' load and replaced only by navDataBase.
    ''' </summary>
    Public wd_databasecalculo As Date = Today  'Data base que será usada para calculo
    ''' <summary>
    ''' Server date with the time removed, so whole-day differences are not thrown off by the client
    ''' clock or time of day.
    ''' </summary>
    Dim wd_datadehoje As Date = Today        'Data de hoje gerada no servidor
    ''' <summary>
    ''' Running sum of corrected values of open overdue installments, added to on every call to
    ''' atualizar_valores_parcelas.
    ''' </summary>
    Dim wn_valoratrasadocorrigido As Single
    Dim wn_valoratrasadocorrigidoavista As Single
    '
    'Total que será usado para o acordo corrigido
    Public wn_tot_orginal As Single = 0
    ''' <summary>
    ''' Totals of the marked contracts for the installment plan and the cash plan, rebuilt by
    ''' ajustar_quadro_juros and read by the handlers before opening the plan dialog.
    ''' </summary>
    Public wn_tot_juros As Single = 0
    Public wn_tot_corrigido As Single = 0
    Public wn_tot_orginalavista As Single = 0
    Public wn_tot_jurosavista As Single = 0
    Public wn_tot_corrigidoavista As Single = 0
    '
    'Guarda a cópia inicial de juros para alterar atraso
    Public wn_tot_inicialjuros As Single = 0
    ''' <summary>
    ''' Copies of the interest totals taken each time ajustar_quadro_juros recomputes them, so they
    ''' keep the calculated figures even after navJuros rebuilds the corrected totals.
    ''' </summary>
    Public wn_tot_inicialjurosavista As Single = 0
    ''' <summary>
    ''' If loading fails the form disposes itself before any grid work. The later steps depend on
    ''' this order: names are tagged, installment values are recalculated, then the eligible list
    ''' reads those recalculated columns.
    ''' </summary>
    Private Sub frmCredAcordo_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        exibir_status_no_agrupamento()
        atualizar_valores_parcelas(dsTabelas.Tables("cred_parcelaaberto"))
        mostrar_contratos_elegiveis()
        GridView2.ExpandAllGroups()
    End Sub
    ''' <summary>
    ''' Returns True only when the tables arrive and the parameter rows can be read; any exception
    ''' lands in the Catch and returns False, which makes Load close the form.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        ' Both datasets are cleared first, so a failed load leaves no rows from a previous
        ' customer on screen.
        DsCrediario.contratos_acordo.Rows.Clear()
        dsTabelas.Tables.Clear()
        '
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls the service routine in-process, while any other value goes
            ' through the SOAP client returned by Rotinas.criar_obj_web.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmCredCarregaContratosClienteParaAcordo(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stCliente.codigo)
            Else
                Dim objWebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWebService = Rotinas.criar_obj_web(0)
                dsTabelas = objWebService.frmCredCarregaContratosClienteParaAcordo(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stCliente.codigo)
            End If
            Rotinas.fechar_aguardando()
            ' An empty table set is treated as a server failure instead of letting the lookups
            ' below throw.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If
            'Pega data e hora de hoje
            wd_datadehoje = dsTabelas.Tables("datahoje").Rows(0)("hoje")
            ' Truncating to midnight makes DateDiff by day count whole calendar days; for example,
            ' a due date of the 10th against a base of the 12th gives 2.
            wd_datadehoje = Rotinas.data_sem_hora(wd_datadehoje)
            wd_databasecalculo = wd_datadehoje
            '
            'Dataset de Recebimentos
            CredparcelaBindingSource.DataSource = dsTabelas.Tables("cred_parcelaaberto")
            CredstatusparcelaBindingSource.DataSource = dsTabelas.Tables("cred_statusparcela")
            '
            'Pega os parametro para alteração de vencimento e valor parcela
            VariaveisPublicas.stCrediario.alteravencecaixa = dsTabelas.Tables("cred_parametros").Rows(0)("alteravencecaixa")
            VariaveisPublicas.stCrediario.alteravencemargem = dsTabelas.Tables("cred_parametros").Rows(0)("alteravencemargem")
            VariaveisPublicas.stCrediario.alteravalorcaixa = dsTabelas.Tables("cred_parametros").Rows(0)("alteravalorcaixa")
            VariaveisPublicas.stCrediario.alteravalormargem = dsTabelas.Tables("cred_parametros").Rows(0)("alteravalormargem")
            '
            carregar_dataset = True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function
    ''' <summary>
    ''' For each open installment, looks up its contract's codstatus and tipoacordo in cred_contrato
    ''' and appends a suffix to ncontrato so the grouped grid shows it. Only Load calls this, so
    ''' each name gets one suffix.
    ''' </summary>
    Public Function exibir_status_no_agrupamento() As Boolean
        'rotina para alterar o codigo da parcela para exibieer no agrupamento
        Dim wn_cc As Integer
        Dim wn_codstatus As Integer
        Dim wn_codstatusacordo As Integer
        '
        For wn_cc = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1
            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_cc)
                '
                'Busca status atual do contrato
                wn_codstatus = Rotinas.find_dataset_int(dsTabelas.Tables("cred_contrato"), "codigo", "codstatus", .Item("codcontrato"))
                'tipo de acordo
                wn_codstatusacordo = Rotinas.find_dataset_int(dsTabelas.Tables("cred_contrato"), "codigo", "tipoacordo", .Item("codcontrato"))
                '
                'Altera o nome do contrato com o status do acordo
                Select Case wn_codstatus
                    ' Status 1 appends the cred_status description for code 1, with "ACORDO " in
                    ' front when tipoacordo is 1. For example, "500" becomes "500 (ACORDO
                    ' <description>)".
                    Case 1
                        If wn_codstatusacordo = 1 Then
                            .Item("ncontrato") = .Item("ncontrato") & " (ACORDO " & Rotinas.find_dataset(dsTabelas.Tables("cred_status"), "codigo", "descricao", 1) & ")"
                        Else
                            .Item("ncontrato") = .Item("ncontrato") & " (" & Rotinas.find_dataset(dsTabelas.Tables("cred_status"), "codigo", "descricao", 1) & ")"
                        End If
                    ' Status 2 is marked only when the contract is itself an agreement; every
                    ' other status leaves the name unchanged.
                    Case 2
                        If wn_codstatusacordo = 1 Then
                            .Item("ncontrato") = .Item("ncontrato") & " (ACORDO)"
                        End If
                End Select
                '
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Fills diasatraso, jurosparcelado, jurosavista, valorcorrigido and valorcorrigidoavista on
    ''' each installment row, which the eligibility check and the per-contract sums read later.
    ''' </summary>
    Public Function atualizar_valores_parcelas(tbParcelas As DataTable) As Boolean
        Dim wn_cc As Integer
        Dim wn_configurajuros As Single
        Dim wn_configuradiasjuros As Integer
        Dim wn_configurainiciojuros As Integer
        Dim wn_valorcorrigido As Single = 0
        Dim wn_valorcorrigidoavista As Single = 0
        Dim wn_atraso As Integer = 0
        Dim wn_juros As Single = 0
        Dim wn_jurosavista As Single = 0
        '
        lblDataBase.Text = Rotinas.format_data(wd_databasecalculo)
        '
        wn_configurajuros = dsTabelas.Tables("cred_parametros").Rows(0)("vlmulta")
        wn_configuradiasjuros = dsTabelas.Tables("cred_parametros").Rows(0)("vldiasmulta")
        wn_configurainiciojuros = dsTabelas.Tables("cred_parametros").Rows(0)("vliniciocontagem")
        '
        'atualiaza valores
        For wn_cc = 0 To tbParcelas.Rows.Count - 1
            With tbParcelas.Rows(wn_cc)
                ' Open installments (1) count days to the base date, paid ones (2) count to their
                ' payment date, and status 3 counts none.
                Select Case .Item("codstatus")
                    Case 1
                        wn_atraso = DateDiff(DateInterval.Day, .Item("dtvencimento"), wd_databasecalculo)
                    Case 2
                        wn_atraso = DateDiff(DateInterval.Day, .Item("dtvencimento"), .Item("dtpagamento"))
                    Case 3
                        wn_atraso = 0
                End Select
                ' Installments not yet due give a negative difference, so they are clamped to zero
                ' days late.
                If wn_atraso < 0 Then wn_atraso = 0
                .Item("diasatraso") = wn_atraso
                '
                'Calcula juros da parcela
                wn_valorcorrigido = cred_rotinas.calcula_juros_parcela(.Item("codstatus"), .Item("diasatraso"), .Item("valor"), wn_configurajuros, wn_configuradiasjuros, wn_configurainiciojuros, .Item("liberamulta"), .Item("liberajuros"), dsTabelas.Tables("cred_faixajuros"))
                ' Both modes start from the same correction; they differ only through the discount
                ' band table applied below.
                wn_valorcorrigidoavista = wn_valorcorrigido
                wn_juros = wn_valorcorrigido - .Item("valor")
                wn_jurosavista = wn_valorcorrigidoavista - .Item("valor")
                If wn_juros < 0 Then wn_juros = 0
                If wn_jurosavista < 0 Then wn_jurosavista = 0
                '
                'aplica desconto para o acordo
                If wn_juros > 0 Then wn_juros = aplicar_desconto_juros_acordo(wn_juros, .Item("diasatraso"), False)
                If wn_jurosavista > 0 Then wn_jurosavista = aplicar_desconto_juros_acordo(wn_jurosavista, .Item("diasatraso"), True)
                '
                wn_juros = Math.Round(wn_juros, 2)
                wn_jurosavista = Math.Round(wn_jurosavista, 2)
                '
                'Exibe na grade
                .Item("jurosparcelado") = wn_juros
                .Item("jurosavista") = wn_jurosavista
                '
                If wn_valorcorrigido > .Item("valor") Then wn_valorcorrigido = .Item("valor") + wn_juros
                If wn_valorcorrigidoavista > .Item("valor") Then wn_valorcorrigidoavista = .Item("valor") + wn_jurosavista
                '
                'Aqui, é o único momento que vai ter duas colunas
                .Item("valorcorrigido") = wn_valorcorrigido
                .Item("valorcorrigidoavista") = wn_valorcorrigidoavista
                '
                'Aqui é pega o total que poderá pagar
                If .Item("codstatus") = 1 Then
                    If wn_atraso > 0 Then
                        wn_valoratrasadocorrigido += wn_valorcorrigido
                        wn_valoratrasadocorrigidoavista += wn_valorcorrigidoavista
                    End If
                End If
            End With
        Next
        '
        Return True
    End Function
    ''' <summary>
    ''' Selects the cash or installment band table and uses the first row whose inclusive
    ''' inicio..final range holds the days late, treating desconto as a percentage. For example,
    ''' 10.00 of interest at 45 days in a 25% band returns 7.50. With no matching band, or a zero
    ''' discount, the value comes back unchanged and unrounded.
    ''' </summary>
    Public Function aplicar_desconto_juros_acordo(wn_valor As Single, wn_atraso As Integer, wl_avista As Boolean) As Single
        Dim wn_valoratualizado As Single = wn_valor
        Dim wn_cc As Integer
        Dim wn_tabela As String
        Dim wn_desconto As Single = 0
        '
        If wl_avista = True Then
            wn_tabela = "cred_faixaacordoavista"
        Else
            wn_tabela = "cred_faixaacordoparcelado"
        End If
        '
        For wn_cc = 0 To dsTabelas.Tables(wn_tabela).Rows.Count - 1
            With dsTabelas.Tables(wn_tabela).Rows(wn_cc)
                'Vai buscar qual disconto e qual faixa que ele vai usar
                If wn_atraso >= .Item("inicio") And wn_atraso <= .Item("final") Then
                    wn_desconto = .Item("desconto")
                    Exit For
                End If
            End With
        Next
        '
        If wn_desconto = 0 Then Return wn_valor
        wn_valoratualizado = wn_valoratualizado * (1 - (wn_desconto / 100))
        '
        Return Math.Round(wn_valoratualizado, 2)
    End Function
    ''' <summary>
    ''' Rebuilds the eligible list from scratch, so every contract comes back marked and earlier
    ''' toggles are lost whenever this runs.
    ''' </summary>
    Public Function mostrar_contratos_elegiveis() As Boolean
        'valida e exibe os contratos que poderão ser usados para acordo na grade
        Dim wn_cc As Integer
        Dim wl_acordo As Boolean
        DsCrediario.contratos_acordo.Rows.Clear()
        '
        'Contratos em aberto são carregados para achar os que estão atrasados
        For wn_cc = 0 To dsTabelas.Tables("cred_contrato").Rows.Count - 1
            With dsTabelas.Tables("cred_contrato").Rows(wn_cc)
                'Faz validação do acordo com relação ao tipo de acordo
                wl_acordo = False
                'Se o tipo de acordo for normal, então entra
                If .Item("tipoacordo") = 0 Then
                    wl_acordo = True
                Else
                    'Aqui vai ser validado caso o primeiro seja acordo e se permita acordo de acordo tbm
                    If dsTabelas.Tables("cred_parametros").Rows(0)("acordodeacordo") = True Then wl_acordo = True
                End If
                If wl_acordo = True Then
                    'verifica o status do contrato
                    If .Item("codstatus") = 2 Then  'acordo com inadimplencia, somente estes serão elegiveis
                        If verifica_se_tem_parcela_atrasa_parametros(.Item("codigo")) = True Then
                            ' A blank row is added and then filled through its last index, which
                            ' is the row just added.
                            DsCrediario.contratos_acordo.Rows.Add()
                            With DsCrediario.contratos_acordo.Rows(DsCrediario.contratos_acordo.Rows.Count - 1)
                                .Item("marcar") = True
                                .Item("ncontrato") = dsTabelas.Tables("cred_contrato").Rows(wn_cc).Item("ncontrato")
                                ' These sums read the installment columns written by
                                ' atualizar_valores_parcelas, so the amounts match the current
                                ' base date only if that ran first.
                                .Item("valororiginal") = retorna_valor_original_contrato(dsTabelas.Tables("cred_contrato").Rows(wn_cc).Item("codigo"))
                                .Item("valorcorrigido") = retorna_valor_corrigido_contrato(dsTabelas.Tables("cred_contrato").Rows(wn_cc).Item("codigo"), False)
                                .Item("valorcorrigidoavista") = retorna_valor_corrigido_contrato(dsTabelas.Tables("cred_contrato").Rows(wn_cc).Item("codigo"), True)
                                .Item("jurosparcelado") = retorna_valor_juros_contrato(dsTabelas.Tables("cred_contrato").Rows(wn_cc).Item("codigo"), False)
                                .Item("jurosavista") = retorna_valor_juros_contrato(dsTabelas.Tables("cred_contrato").Rows(wn_cc).Item("codigo"), True)
                                .Item("codigo") = dsTabelas.Tables("cred_contrato").Rows(wn_cc).Item("codigo")
                            End With
                        End If
                    End If
                End If
            End With
        Next
        ' Totals are recalculated because the marked set has just been replaced.
        ajustar_quadro_juros()
        Return True
    End Function
    ''' <summary>
    ''' The vacordoparcelado parameter acts as the minimum days late. The loop returns True at the
    ''' first open installment of the contract that reaches it; for example, a threshold of 30 is
    ''' met by an installment 45 days late. A threshold of 0 lets any open installment qualify, even
    ''' one not yet due, because its days late were clamped to 0.
    ''' </summary>
    Public Function verifica_se_tem_parcela_atrasa_parametros(wn_codcontrato As Integer) As Boolean
        'Como a tabela de acordo controla se já passou os dias ela nao precisa ver o ataso
        'só preicsa ver a parcela em aberto, então vai ser definido aqui quan será o minimo para qu eo cliente consiga ter cheque e facilitar a renegociação
        Dim wn_cc As Integer
        Dim wn_codstatus As Integer = dsTabelas.Tables("cred_parametros").Rows(0)("vacordoparcelado")
        Dim wl_procurador As Boolean = False
        For wn_cc = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1
            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_cc)
                If .Item("codcontrato") = wn_codcontrato Then
                    If .Item("codstatus") = 1 Then  'como atraso é atualizado na hora de exibir o contratos, caso nao esteja vencido, elepode dar acordo antecipado
                        If .Item("diasatraso") >= wn_codstatus Then
                            wl_procurador = True
                            Exit For
                        End If
                    End If
                End If
            End With
        Next
        '
        Return wl_procurador
    End Function
    ''' <summary>
    ''' Sums the face value of the contract's open installments only; paid or status-3 rows do not
    ''' count toward the agreement.
    ''' </summary>
    Public Function retorna_valor_original_contrato(wn_codcontrato As Integer) As Single
        Dim wn_cc As Integer
        Dim wn_valor As Single = 0
        'Caso tenha valores diferentes, vai ser gerado apenas uma fatura equivalente a todos o valores
        For wn_cc = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1
            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_cc)
                If .Item("codcontrato") = wn_codcontrato Then
                    If .Item("codstatus") = 1 Then  'somente aberto

                        wn_valor += .Item("valor")
                    End If
                End If
            End With
        Next
        Return wn_valor
    End Function
    ''' <summary>
    ''' Same open-installment filter as the original sum, adding either the cash or the
    ''' installment-plan corrected column.
    ''' </summary>
    Public Function retorna_valor_corrigido_contrato(wn_codcontrato As Integer, wl_avista As Boolean) As Single
        Dim wn_cc As Integer
        Dim wn_valor As Single = 0
        '
        For wn_cc = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1
            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_cc)
                If .Item("codcontrato") = wn_codcontrato Then
                    If .Item("codstatus") = 1 Then  'somente aberto
                        If wl_avista = True Then
                            wn_valor += .Item("valorcorrigidoavista")
                        Else
                            wn_valor += .Item("valorcorrigido")
                        End If
                    End If
                End If
            End With
        Next
        '
        Return wn_valor
    End Function
    ''' <summary>
    ''' Adds the discounted and rounded interest already stored per installment; a contract with
    ''' nothing late sums to 0.
    ''' </summary>
    Public Function retorna_valor_juros_contrato(wn_codcontrato As Integer, wl_avista As Boolean) As Single
        Dim wn_cc As Integer
        Dim wn_valor As Single = 0
        '
        For wn_cc = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1
            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_cc)
                If .Item("codcontrato") = wn_codcontrato Then
                    If .Item("codstatus") = 1 Then  'somente aberto
                        If wl_avista = True Then
                            wn_valor += .Item("jurosavista")
                        Else
                            wn_valor += .Item("jurosparcelado")
                        End If
                    End If
                End If
            End With
        Next
        '
        Return wn_valor
    End Function
    ''' <summary>
    ''' Zeroes the totals, then adds up only the contract rows whose marcar is True. The original
    ''' value goes into both plans unchanged, since only interest differs between them.
    ''' </summary>
    Public Function ajustar_quadro_juros() As Boolean
        'Totaliza os contratos que estão marcados
        Dim wn_cc As Integer

        wn_tot_orginal = 0
        wn_tot_juros = 0
        wn_tot_corrigido = 0
        wn_tot_orginalavista = 0
        wn_tot_jurosavista = 0
        wn_tot_corrigidoavista = 0
        '
        For wn_cc = 0 To DsCrediario.contratos_acordo.Rows.Count - 1
            With DsCrediario.contratos_acordo.Rows(wn_cc)
                If .Item("marcar") = True Then
                    wn_tot_orginal += .Item("valororiginal")
                    wn_tot_juros += .Item("jurosparcelado")
                    wn_tot_corrigido += .Item("valorcorrigido")

                    wn_tot_orginalavista += .Item("valororiginal")
                    wn_tot_jurosavista += .Item("jurosavista")
                    wn_tot_corrigidoavista += .Item("valorcorrigidoavista")
                End If
            End With
        Next
        '
        'Ajusta caixas com valores
        lblOriginal.Text = Format(wn_tot_orginal, "n2")
        lblJuros.Text = Format(wn_tot_juros, "n2")
        lblCorrigido.Text = Format(wn_tot_corrigido, "n2")
        '
        lblOriginalavista.Text = Format(wn_tot_orginalavista, "n2")
        lblJurosavista.Text = Format(wn_tot_jurosavista, "n2")
        lblcorrigidoavista.Text = Format(wn_tot_corrigidoavista, "n2")
        '
        wn_tot_inicialjuros = wn_tot_juros
        wn_tot_inicialjurosavista = wn_tot_jurosavista
        '
        Return True
    End Function
    ''' <summary>
    ''' Refuses to open the plan dialog with no contracts or when both corrected totals are zero; an
    ''' empty marking produces the zero case.
    ''' </summary>
    Private Sub navSimular_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSimular.LinkClicked
        'Valida se tem contratos marcados
        If DsCrediario.contratos_acordo.Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "Não existem contratos que possam ser usados para acordo.")
            Exit Sub
        End If
        If wn_tot_corrigido = 0 And wn_tot_corrigidoavista = 0 Then
            Rotinas.mensagem("Atenção!", "Não existe valor para acordo.")
            Exit Sub
        End If
        ' The totals are rounded to cents before being handed to the plan dialog through the
        ' shared structure.
        VariaveisPublicas.stCrediario.valortotalacordo = Math.Round(wn_tot_corrigido, 2)
        VariaveisPublicas.stCrediario.valortotalacordoavista = Math.Round(wn_tot_corrigidoavista, 2)

        frmCredAcordoEscolherPlano.ShowDialog()
        ' A confirmed plan closes this form; a cancelled one leaves it open with the same totals.
        If VariaveisPublicas.stCrediario.confirma = True Then Me.Dispose()


    End Sub
    ''' <summary>
    ''' Asks for a new base date, prefilled with the client's Today, and on confirmation
    ''' recalculates every installment and rebuilds the list, which marks all contracts again.
    ''' </summary>
    Private Sub navDataBase_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDataBase.LinkClicked
        If DsCrediario.contratos_acordo.Rows.Count = 0 Then Exit Sub
        '
        VariaveisPublicas.stPegaData.confirma = False
        VariaveisPublicas.stPegaData.titulo = "Data Base"
        VariaveisPublicas.stPegaData.inicio = Today
        frmPegaDataUnica.ShowDialog()
        If VariaveisPublicas.stPegaData.confirma = False Then Exit Sub
        wd_databasecalculo = VariaveisPublicas.stPegaData.inicio
        '
        atualizar_valores_parcelas(dsTabelas.Tables("cred_parcelaaberto"))
        mostrar_contratos_elegiveis()
    End Sub
    Private Sub navJuros_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navJuros.LinkClicked
        If DsCrediario.contratos_acordo.Rows.Count = 0 Then Exit Sub
        If wn_tot_corrigido = 0 And wn_tot_corrigidoavista = 0 Then
            Rotinas.mensagem("Atenção!", "Não existe valor para acordo.")
            Exit Sub
        End If
        ' Needs the permission check to pass; the dialog's result comes back through the shared
        ' confirmajuros flag, reset first so a closed dialog counts as a cancel.
        If Rotinas.verifica_se_opcao_liberada(550100072) = False Then Exit Sub
        '
        VariaveisPublicas.stCrediario.confirmajuros = False
        frmCredAcordoJuros.ShowDialog()
        If VariaveisPublicas.stCrediario.confirmajuros = False Then Exit Sub
        '
        'devolve o valor calculado + original
        wn_tot_corrigido = wn_tot_orginal + wn_tot_juros

        wn_tot_corrigidoavista = wn_tot_orginalavista + wn_tot_jurosavista
        '
        'Ajusta caixas com valores
        lblOriginal.Text = Format(wn_tot_orginal, "n2")
        lblJuros.Text = Format(wn_tot_juros, "n2")
        lblCorrigido.Text = Format(wn_tot_corrigido, "n2")
        '
        lblOriginalavista.Text = Format(wn_tot_orginalavista, "n2")
        lblJurosavista.Text = Format(wn_tot_jurosavista, "n2")
        lblcorrigidoavista.Text = Format(wn_tot_corrigidoavista, "n2")
        '
    End Sub
    ''' <summary>
    ''' Has the same guards as simulation, plus its own permission check. After the value dialog
    ''' confirms, it sends the current corrected totals straight to the plan dialog without
    ''' refreshing the labels.
    ''' </summary>
    Private Sub navAlteraValor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlteraValor.LinkClicked
        If DsCrediario.contratos_acordo.Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "Não existem contratos que possam ser usados para acordo.")
            Exit Sub
        End If
        If wn_tot_corrigido = 0 And wn_tot_corrigidoavista = 0 Then
            Rotinas.mensagem("Atenção!", "Não existe valor para acordo.")
            Exit Sub
        End If
        If Rotinas.verifica_se_opcao_liberada(550100071) = False Then Exit Sub
        '
        VariaveisPublicas.stCrediario.confirmajuros = False
        frmCredAcordoAlteraValor.ShowDialog()
        If VariaveisPublicas.stCrediario.confirmajuros = False Then Exit Sub
        '
        VariaveisPublicas.stCrediario.valortotalacordo = Math.Round(wn_tot_corrigido, 2)
        VariaveisPublicas.stCrediario.valortotalacordoavista = Math.Round(wn_tot_corrigidoavista, 2)

        frmCredAcordoEscolherPlano.ShowDialog()
        If VariaveisPublicas.stCrediario.confirma = True Then Me.Dispose()

    End Sub
    ''' <summary>
    ''' Toggles the focused contract, mapped to its data row by Rotinas.wn_linhadev, and recomputes
    ''' all totals; this also drops any interest or value set through the other dialogs.
    ''' </summary>
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        If DsCrediario.contratos_acordo.Rows.Count = 0 Then Exit Sub
        If Rotinas.linha_valida(Me.GridView1) = False Then Exit Sub
        '
        With DsCrediario.contratos_acordo.Rows(Rotinas.wn_linhadev(Me.GridView1))
            If .Item("marcar") = True Then
                .Item("marcar") = False
            Else
                .Item("marcar") = True
            End If
        End With
        ajustar_quadro_juros()
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without saving anything; the shared totals in VariaveisPublicas keep whatever was
        ' last written.
        Me.Dispose()
    End Sub

End Class
