''' <summary>
''' Edits one provision. Load fetches its header from cp_provisaocab, its instalments from
''' cp_provisaodet for stPagarNota.codnota, and the cost-centre and subgroup lists for the two
''' lookups. When no header row comes back, a blank one is added so that salvar always has a Rows(0)
''' to fill. The parcel link clears tbTitulo, records this form's name in wc_nomeform, opens
''' frmProvisoesLancarParcelamento and then refreshes the grid. Saving checks the instalments and
''' lookups, copies the screen values and derived totals into the header, sends both tables to the
''' server, and reports success back through stPagarNota.
''' </summary>
Public Class frmProvisoesLancar

    ''' <summary>
    ''' Public, so code outside this form can reach the instalment rows bound to GridControl1.
    ''' </summary>
    Public tbTitulo As New DataTable
    Dim tbCabecalho As New DataTable
    Dim tbCentroCusto As New DataTable
    Dim tbSubgrupo As New DataTable

    Private Sub frmProvisoesLancar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The save link is shown only when the caller's stPagarNota allows it.
        navSalvar.Visible = stPagarNota.exibirsalvar
        ' If loading fails, the form disposes itself and Load stops before tbCabecalho is read.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' When codnota matches no header, a single empty row is added, because salvar writes
        ' straight to Rows(0).
        If tbCabecalho.Rows.Count > 0 Then
            txtObs.Text = tbCabecalho.Rows(0).Item("obs").ToString
            CalcEdit3.Value = tbCabecalho.Rows(0).Item("vlliquido")
            lookCentroCusto.EditValue = tbCabecalho.Rows(0).Item("cod_ccusto")
            lookSubgrupo.EditValue = tbCabecalho.Rows(0).Item("cod_subgrupo")
        Else
            tbCabecalho.Rows.Add()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Val turns codnota into a number, and a non-numeric codnota becomes 0.
                tbCabecalho = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "cp_provisaocab", "codigo", "codigo", Val(stPagarNota.codnota))
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbCabecalho = ws.carrega_cadastro_padrao_int(wn_wregcliente, "cp_provisaocab", "codigo", "codigo", Val(stPagarNota.codnota))
            End If
            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "cp_provisaodet", "nparcela", "cod_nota", Val(stPagarNota.codnota))
                tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
                tbSubgrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_subgrupo", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTitulo = ws.carrega_cadastro_padrao_int(wn_wregcliente, "cp_provisaodet", "nparcela", "cod_nota", Val(stPagarNota.codnota))
                tbCentroCusto = ws.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
                tbSubgrupo = ws.carrega_cadastro_padrao(wn_wregcliente, "cp_subgrupo", "descricao")
            End If
            fechar_aguardando()
            ' Only a missing schema counts as failure. A header or instalment table with columns
            ' but no rows is accepted, which is how a provision with no saved data loads.
            If tbCabecalho.Columns.Count = 0 Or tbTitulo.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbTitulo
            lookCentroCusto.Properties.DataSource = tbCentroCusto
            lookSubgrupo.Properties.DataSource = tbSubgrupo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navParcelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navParcelar.LinkClicked
        wc_nomeform = Me.Name
        ' Old instalments are discarded before the dialog opens. If nothing is added back, saving
        ' is blocked by the empty-instalments check.
        tbTitulo.Rows.Clear()
        frmProvisoesLancarParcelamento.ShowDialog()
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' The checks run in order and stop at the first failure. A lookup value of 0 counts as
        ' nothing selected.
        If tbTitulo.Rows.Count = 0 Then
            mensagem("Atenção!", "Informe as parcelas da provisão.")
            Exit Sub
        End If
        If lookCentroCusto.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o CENTRO DE CUSTO.")
            Exit Sub
        End If
        If lookSubgrupo.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta.")
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma gravação da provisão ?") Then Exit Sub
        ' The form closes only when the save succeeds. Otherwise it stays open with what was
        ' entered.
        If salvar() Then Me.Dispose()
    End Sub

    Function salvar() As Boolean
        ' DataTable XML serialisation needs a table name, so both tables are named before they are
        ' sent.
        tbCabecalho.TableName = "cabecalho"
        tbTitulo.TableName = "titulos"
        tbCabecalho.Rows(0).Item("vlliquido") = CalcEdit3.Value
        ' qtdparcelas is the instalment row count, so twelve instalment rows store 12.
        tbCabecalho.Rows(0).Item("qtdparcelas") = tbTitulo.Rows.Count
        tbCabecalho.Rows(0).Item("cod_ccusto") = lookCentroCusto.EditValue
        tbCabecalho.Rows(0).Item("cod_subgrupo") = lookSubgrupo.EditValue
        ' cod_grupo is not chosen on screen. It is taken from the chosen subgroup's row in
        ' tbSubgrupo.
        tbCabecalho.Rows(0).Item("cod_grupo") = find_dataset_int(tbSubgrupo, "codigo", "cod_grupo", lookSubgrupo.EditValue)
        tbCabecalho.Rows(0).Item("obs") = Trim(txtObs.Text)
        ' tipodc defaults to "D" only when empty, so a value already loaded with the header is
        ' kept.
        If tbCabecalho.Rows(0).Item("tipodc").ToString = "" Then tbCabecalho.Rows(0).Item("tipodc") = "D"
        ' The first and last due dates are the min and max over all instalments. For instalments
        ' due in months 1, 2 and 3, the month-1 date is first and the month-3 date is last.
        tbCabecalho.Rows(0).Item("dtprimeirovencimento") = tbTitulo.Compute("min(dtvencimento)", "")
        tbCabecalho.Rows(0).Item("dtultimovencimento") = tbTitulo.Compute("max(dtvencimento)", "")
        ' wl_servidor keeps a connection failure apart from a refusal reported by the server.
        Dim wl_servidor As Boolean = True
        Dim tbRet As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRet = WebServiceLocal.frmProvisoesLancar_Salvar(wn_wregcliente, Val(stPagarNota.codnota), tbCabecalho, tbTitulo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRet = ws.frmProvisoesLancar_Salvar(wn_wregcliente, Val(stPagarNota.codnota), tbCabecalho, tbTitulo)
            End If
        Catch ex As Exception
            wl_servidor = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' vf False means the server rejected the save, and mensagem carries its reason.
        If tbRet.Rows(0).Item("vf") = False Then
            erro_comum(tbRet.Rows(0).Item("mensagem"))
            Return False
        End If
        ' Both flags tell the caller that a save happened, and codnota is replaced by the code the
        ' server returned.
        wl_confirma = True
        stPagarNota.confirma = True
        stPagarNota.codnota = tbRet.Rows(0).Item("codigo")
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing without saving leaves stPagarNota's confirma flag as it was.
        Me.Dispose()
    End Sub

End Class
