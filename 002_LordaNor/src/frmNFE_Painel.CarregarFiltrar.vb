' Loads the store and NF-e status lookup tables, filters NF-e header rows by issuer, emission date
' and status, or finds one by number, and starts SEFAZ emission and new-note entry. Every server
' call goes through WebServiceLocal when wc_tipoacesso is "D", and otherwise through a SOAP client
' built by criar_obj_web(0). Each query replaces the shared tbNotas and rebinds it to
' NfecabecBindingSource. The grid's row index from wn_linhadev is used directly as an index into
' tbNotas. The shared stNFE structure carries flags and results between this form, the selection
' dialogs and NFeRotinas.
Imports LordaNor.Rotinas
Imports LordaNor.VariaveisPublicas

Partial Public Class frmNFE_Painel
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmNFE_Painel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' A radio value of 1 means a single lookup choice, and filtrar_notas treats any other
        ' value as the full range, so 2 starts both filters unrestricted with their lookups
        ' disabled.
        radioEmissor.EditValue = 2
        LookUpEdit2.Enabled = False
        radioStatus.EditValue = 2
        LookUpEdit1.Enabled = False

        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        spNota.Value = 0

        ' This must run before the store preselection below, because it fills tbLojas. If it
        ' fails, the form disposes itself and skips the rest of Load.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' A user tied to a store (non-zero cod_loja) is locked to that issuer: the radio stays at
        ' 1 with the lookup disabled, so filtrar_notas always restricts cod_emissor to that store.
        If stUsuario.cod_loja <> 0 Then
            radioEmissor.EditValue = 1
            radioEmissor.Enabled = False
            LookUpEdit2.EditValue = stUsuario.cod_loja
            LookUpEdit2.Enabled = False
        Else
            ' carrega_dataset has already returned False for an empty tbLojas, so row 0 exists
            ' here.
            LookUpEdit2.EditValue = tbLojas.Rows(0)("codigo")
            radioEmissor.Enabled = True
        End If

        liberar_bloquear_botoes_ribbon(RibbonControl1)

    End Sub

#Region "Tabelas Auxiliares"
    ''' <summary>
    ''' Returns True only when both lookup tables arrive non-empty. On success it binds them to
    ''' their binding sources and preselects the first status, and on empty data or an exception it
    ''' shows an error and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbLojas.Rows.Clear()
        tbStatus.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")

            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created with New is replaced by the instance criar_obj_web returns.
                objWeb = criar_obj_web(0)

                tbLojas = objWeb.carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
                tbStatus = objWeb.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")

            End If
            fechar_aguardando()

            ' Or evaluates both checks, and either table being empty fails the load.
            If tb_Vazia(tbLojas) Or tb_Vazia(tbStatus) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLojas
            NfestatusBindingSource.DataSource = tbStatus

            LookUpEdit1.EditValue = tbStatus.Rows(0)("codigo")

            Return True

        Catch ex As Exception
            ' The wait indicator is also closed here because the exception skips the
            ' fechar_aguardando call inside the Try.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The lookup is editable only while the radio selects a single issuer, which mirrors how
    ''' filtrar_notas reads these controls; the status handler below works the same way.
    ''' </summary>
    Private Sub radioEmissor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioEmissor.SelectedIndexChanged
        If radioEmissor.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub radioStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioStatus.SelectedIndexChanged
        If radioStatus.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

#End Region

#Region "Filtra/Pesquisa Notas"
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Zero counts as no number entered.
        If spNota.Value = 0 Then
            mensagem("Atenção!", "Informe o Número da Nota.")
            Exit Sub
        End If

        carrega_notanumero(spNota.Value)

        ' carrega_notanumero clears tbNotas before its Try, so a failed request also leaves zero
        ' rows, and this message then follows the error text.
        If tbNotas.Rows.Count = 0 Then
            mensagem("Atenção!", "Número de Nota não encontrado.")
            Exit Sub
        End If

    End Sub

    Private Sub spNota_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spNota.KeyPress
        ' Enter (Chr(13)) runs the same lookup as the button, but a zero value is ignored silently
        ' instead of prompting.
        If e.KeyChar = Chr(13) Then
            If spNota.Value = 0 Then
                Exit Sub
            End If

            carrega_notanumero(spNota.Value)

            If tbNotas.Rows.Count = 0 Then
                mensagem("Atenção!", "Número de Nota não encontrado.")
                Exit Sub
            End If
        End If

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_notas()
    End Sub

    ''' <summary>
    ''' Each filter becomes an inclusive pair of &gt;= and &lt;= conditions. Example: with
    ''' radioEmissor at 1 and store 3 chosen, cod_emissor must lie between 3 and 3. Otherwise the
    ''' range 0 to 99999 applies, and status uses 0 to 10 unless one status is chosen. It returns
    ''' False after showing the error if the request throws.
    ''' </summary>
    Function filtrar_notas() As Boolean
        Dim wdt_Emissao1 As Date = dtEmissao1.DateTime
        Dim wdt_Emissao2 As Date = dtEmissao2.DateTime
        Dim wn_emissor1 As Integer = 0
        Dim wn_emissor2 As Integer = 99999
        If radioEmissor.EditValue = 1 Then
            wn_emissor1 = LookUpEdit2.EditValue
            wn_emissor2 = LookUpEdit2.EditValue
        End If
        Dim wn_Status1 As Integer = 0
        Dim wn_Status2 As Integer = 10
        If radioStatus.EditValue = 1 Then
            wn_Status1 = LookUpEdit1.EditValue
            wn_Status2 = LookUpEdit1.EditValue
        End If

        ' These six tables describe one SELECT for the server. tabelas_SELECT_criar prepares them,
        ' and the join and group tables are sent as created.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim criterio As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim groupby As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, criterio, where, order, groupby)

        tabelas_SELECT_inserirtabela(tabelas, "nfe_cabec", "nfe_cabec", 0)
        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "nfe_cabec.*")
        ' Int conditions pass their value in the fifth argument and Date conditions in the sixth,
        ' each with the comparison operator last.
        tabelas_SELECT_inserirwhere(where, "nfe_cabec", "cod_emissor", "Int", wn_emissor1, Today, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "nfe_cabec", "cod_emissor", "Int", wn_emissor2, Today, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(where, "nfe_cabec", "dtemissao", "Date", 0, wdt_Emissao1, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "nfe_cabec", "dtemissao", "Date", 0, wdt_Emissao2, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(where, "nfe_cabec", "cod_status", "Int", wn_Status1, Today, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "nfe_cabec", "cod_status", "Int", wn_Status2, Today, "", 0, False, "<=")

        tabelas_SELECT_inserirorder(order, "nfe_cabec", "nfe_cabec.nota")
        ' Clearing the table the grid is bound to empties the grid immediately. If the request
        ' then fails, the grid stays empty because the rebind below is skipped.
        tbNotas.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbNotas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, criterio, order, groupby)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                tbNotas = objWeb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, criterio, order, groupby)
            End If
            fechar_aguardando()

            NfecabecBindingSource.DataSource = tbNotas

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Replaces tbNotas with the rows whose nota column equals wn_nota. The caller learns about a
    ''' miss only through tbNotas being empty.
    ''' </summary>
    Function carrega_notanumero(wn_nota As Integer) As Boolean
        tbNotas.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbNotas = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabec", "nota", "nota", wn_nota)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                tbNotas = objWeb.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabec", "nota", "nota", wn_nota)
            End If
            fechar_aguardando()

            NfecabecBindingSource.DataSource = tbNotas

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same as carrega_notanumero but matches the codigo column. It is used to show only the
    ''' just-saved note after new-note entry.
    ''' </summary>
    Function carrega_notacodigo(wn_codnota As Integer) As Boolean
        tbNotas.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbNotas = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabec", "codigo", "codigo", wn_codnota)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                tbNotas = objWeb.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_cabec", "codigo", "codigo", wn_codnota)
            End If
            fechar_aguardando()

            NfecabecBindingSource.DataSource = tbNotas

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Writes wn_status into cod_status of the nfe_cabec row whose codigo is wn_codigo; the status
    ''' written is whatever the caller passes. It returns False with a message when the call throws
    ''' or when the server's reply row has vf False.
    ''' </summary>
    Function mudar_status_nota_para_cancelada(wn_codigo As Integer, wn_status As Integer) As Boolean

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)

        tabelas_IUD_inserirtabela(tabelas, "update", "nfe_cabec", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(campos, "nfe_cabec", "cod_status", "Int", wn_status, Today, "", 0, False)

        ' The inner Catch swallows the exception and only clears this flag, while Finally closes
        ' the wait indicator on both paths.
        Dim wl_conectou As Boolean = True
        Dim tbdeRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tbdeRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    wl_conectou = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    objWeb = criar_obj_web(0)
                    tbdeRetorno = objWeb.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    wl_conectou = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_conectou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server reports the outcome in row 0: vf is the success flag and mensagem holds the
        ' error text.
        If tbdeRetorno.Rows(0)("vf") = False Then
            erro_comum(tbdeRetorno.Rows(0)("mensagem"))
            Return False
        End If

        Return True
    End Function

    Private Sub cmdEmitirSEFAZ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEmitirSEFAZ.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Only status 2 may be emitted. A row with any other status stops here before stNFE is
        ' touched.
        If tbNotas.Rows(wn_linhadev(GridView1))("cod_status") <> 2 Then
            mensagem("Atenção!", "Apenas Notas Fiscais com Status de PRONTA podem ser emitidas.")
            Exit Sub
        End If

        ' Note numbers from 10000000 upward are rejected as provisional. For example, 10000005 is
        ' blocked, while 9999999 passes.
        If tbNotas.Rows(wn_linhadev(GridView1))("nota") >= 10000000 Then
            mensagem("Atenção!", "Esta é uma nota provisória. Entre na nota e altere a numeração para poder emitir.")
            Exit Sub
        End If

        ' stNFE carries the input and output of NFeEmitir: the note's store, CFOP and transport go
        ' in, and the fields copied back below come from it after the call.
        nota_para_stNFE()
        stNFE.wl_visualizarINI = False
        ' Only the VELMEREX user is asked whether to view the emission parameters.
        If stUsuario.descricao = "VELMEREX" Then
            If confirma("Parametros", "Deseja visualizar os parametros usados na emissão da NF-e?") Then
                stNFE.wl_visualizarINI = True
            End If
        End If
        ' confirma is reset before the call, so a value left over from an earlier dialog does not
        ' carry into this emission.
        stNFE.confirma = False

        Dim restDeRetorno As New DataTable
        restDeRetorno = NFeRotinas.NFeEmitir(stNFE.codnota, "on")
        ' On success, the values NFeEmitir left in stNFE are copied into the selected grid row.
        ' AcceptChanges then marks the row unchanged so these copies do not count as pending
        ' edits.
        If restDeRetorno.Rows(0)("vf") = True Then
            tbNotas.Rows(wn_linhadev(GridView1))("cod_status") = stNFE.codstatus
            tbNotas.Rows(wn_linhadev(GridView1))("chaveacesso") = stNFE.chaveacesso
            tbNotas.Rows(wn_linhadev(GridView1))("codigosefaz") = stNFE.codigosefaz
            tbNotas.Rows(wn_linhadev(GridView1))("mensagemsefaz") = stNFE.mensagemsefaz
            tbNotas.Rows(wn_linhadev(GridView1))("dtemissao") = stNFE.dataemissao
            tbNotas.Rows(wn_linhadev(GridView1)).AcceptChanges()
        Else
            mensagem("Erro", restDeRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Runs three dialogs in sequence: issuer list, CFOP and the note editor. Each one must set
    ''' stNFE.confirma to True for the next step to run, which is why confirma is reset before every
    ''' dialog.
    ''' </summary>
    Private Sub cmdNovaNota_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovaNota.ItemClick
        stNFE.selecionar = True
        stNFE.confirma = False
        stNFE.emissorloja = "E"
        stNFE.mostratodosemissores = False
        frmNFE_emissorlista.ShowDialog()

        If stNFE.confirma = False Then
            Exit Sub
        End If

        stNFE.selecionar = True
        stNFE.confirma = False

        frmNFE_cfop.ShowDialog()

        If stNFE.confirma = False Then
            Exit Sub
        End If

        ' Operation "I" with codnota 0 and numeronota 0 opens the note editor for a new note.
        stNFE.operacao = "I"
        stNFE.codnota = 0
        stNFE.procedencia = "N"
        stNFE.confirma = False
        stNFE.numeronota = 0

        frmNFE_Nota.ShowDialog()

        If stNFE.confirma = True Then
            ' Reloads only the confirmed note, by the codnota stNFE holds after the editor closes,
            ' so tbNotas then holds just that note.
            carrega_notacodigo(stNFE.codnota)
        End If

    End Sub

End Class
