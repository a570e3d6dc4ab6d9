Partial Public Class frmCredContratosCliente

    Private Sub frmCredContratosCliente_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Grid layouts are stored under the form name plus "1" for the open-instalments grid
        ' (GridView2) and "2" for the settled grid (GridView3). The save and delete layout buttons
        ' further down use the same keys.
        carregar_layout_grid(GridView2, Me.Name & "1")
        carregar_layout_grid(GridView3, Me.Name & "2")
        Me.Text = "Contratos - " & stCliente.nome
        ' The base date starts at wd_datadehoje. calcular_parcelas_abertas counts days late
        ' against this date, so the user can change it and press SimpleButton1 to recompute the
        ' grid for another day.
        dtBaseCalculo.DateTime = wd_datadehoje
        ' The protest states of frmCrediarioProtesto.
        DsCrediarioImp.auxprotesto.Rows.Clear()
        ' Each row holds a description and a code. Code 3 is the one calcular_parcelas_abertas
        ' checks when it swaps the corrected value for the negotiated protest value.
        DsCrediarioImp.auxprotesto.Rows.Add("SEM PROTESTO", 1)
        DsCrediarioImp.auxprotesto.Rows.Add("PROTESTADO - BLOQUEADO", 2)
        DsCrediarioImp.auxprotesto.Rows.Add("PROTESTADO - LIBERADO", 3)
        ' If the first load fails, the form disposes itself inside Load, so it never shows empty
        ' grids.
        If Not carregar_contratos() Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the customer's contracts with their open and paid instalments; days late of the open
    ''' ones are counted up to the base date on screen.
    ''' </summary>
    Function carregar_contratos() As Boolean
        Try
            ' The wait indicator is closed on the success path and in the Catch, so an exception
            ' from the service never leaves it open.
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal in process. Any other value builds a SOAP
            ' client with criar_obj_web(0). Both results land in dsTabelas and are used the same
            ' way afterwards.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmCredCarregaContratosCliente(wn_wregcliente, stCliente.codigo)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dsTabelas = ws.frmCredCarregaContratosCliente(wn_wregcliente, stCliente.codigo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        ' An answer with no tables counts as a failure. From here on the code reads tables by name
        ' (cred_parametros, cred_contrato, cred_parcelaaberto, cred_parcelaliquidado,
        ' cred_statusparcela), so they are expected to be present.
        If dsTabelas.Tables.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        ' This must run before the bindings are set, so that diasatraso, valorcorrigido and the
        ' summary panel are already filled when the grids read the rows.
        calcular_parcelas_abertas()

        ' Every reload rebinds the grids to the freshly received tables. This is how the actions
        ' below that call carregar_contratos show the server's current state.
        CredstatusparcelaBindingSource.DataSource = dsTabelas.Tables("cred_statusparcela")
        CredparcelaBindingSource.DataSource = dsTabelas.Tables("cred_parcelaaberto")
        CredparcelaBindingSource1.DataSource = dsTabelas.Tables("cred_parcelaliquidado")
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Reloads from the server, and the reload counts days late against the date now in
        ' dtBaseCalculo.
        carregar_contratos()
    End Sub

    Private Sub cmdVerCompras_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerCompras.ItemClick
        ' The purchase search opens on the emission day of the focused instalment's contract.
        If Not linha_valida(GridView2) Then Exit Sub
        ' The number from wn_linhadev is used directly as the row index into cred_parcelaaberto.
        ' Taking .Date drops the time, so the search range below starts and ends on the same day.
        Dim wd_emissao As Date = CDate(dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))("dtemissao")).Date
        stCliente.iniciobuscacompa = wd_emissao
        stCliente.finalbuscacompa = wd_emissao
        ' The purchase search gets its range and mode only through stCliente, so these fields must
        ' be set before ShowDialog.
        stCliente.consultacompracontrato = True
        frmBuscaComprasCliente.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs the update of one row of the table given; True when the server accepts it.
    ''' </summary>
    Function gravar_alteracao(tbPrincipal As DataTable, tbCampo As DataTable) As Boolean
        ' The server answers with a table whose first row carries vf (accepted or not) and
        ' mensagem. A connection failure shows a generic message rather than the exception text.
        Dim dt As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dt = ws.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End Try
        ' When vf is False, the server's own message is shown and the caller stops before touching
        ' local rows.
        If dt.Rows(0)("vf") = False Then
            erro_comum(dt.Rows(0)("mensagem"))
            Return False
        End If
        Return True
    End Function

    Private Sub cmdBarItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem7.ItemClick
        ' Frees the fine and the interest of the focused open instalment.
        If Not linha_valida(GridView2) Then Exit Sub
        Dim rw As DataRow = dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))
        stCrediario.ncontrato = rw("ncontrato") & ""
        stCrediario.descrparcela = rw("descrparcela") & ""
        ' DBNull is read as 0 so the dialog always gets a number to start from.
        stCrediario.liberamulta = IIf(IsDBNull(rw("liberamulta")), 0, rw("liberamulta"))
        stCrediario.liberajuros = IIf(IsDBNull(rw("liberajuros")), 0, rw("liberajuros"))
        ' confirma is reset before the dialog, so closing it without confirming leaves False and
        ' nothing is written.
        stCrediario.confirma = False
        frmCredLiberarMultaJuros.ShowDialog()
        If Not stCrediario.confirma Then Exit Sub

        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        ' tbPrincipal names an update of cred_parcela keyed by this row's codigo, and tbCampo
        ' carries the two Int columns with the dialog's values. Both go to gravar_alteracao
        ' together.
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        tabelas_IUD_inserirtabela(tbPrincipal, "update", "cred_parcela", "codigo", rw("codigo"))
        tabelas_IUD_inserircampo(tbCampo, "cred_parcela", "liberamulta", "Int", stCrediario.liberamulta, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampo, "cred_parcela", "liberajuros", "Int", stCrediario.liberajuros, Today, "", 0, False)
        If Not gravar_alteracao(tbPrincipal, tbCampo) Then Exit Sub
        ' Once the server accepts, the local row takes the new flags instead of a full reload.
        ' calcular_parcelas_abertas then recomputes the corrected values and the totals with them.
        rw("liberamulta") = stCrediario.liberamulta
        rw("liberajuros") = stCrediario.liberajuros
        calcular_parcelas_abertas()
    End Sub

    Private Sub cmdBarItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem5.ItemClick
        ' Cancels the contract of the focused open instalment. With status 2 (partly paid) only the
        ' open instalments are cancelled.
        If Not linha_valida(GridView2) Then Exit Sub
        Dim wn_contrato As Integer = dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))("codcontrato")
        ' Takes the first contract whose codigo matches. The instalment's contract must therefore
        ' be in cred_contrato, or indexing the empty result fails.
        Dim rwContrato As DataRow = dsTabelas.Tables("cred_contrato").Select("codigo=" & wn_contrato)(0)
        If Not confirma("Cancelar", "Pode cancelar o contrato " & rwContrato("ncontrato") & " ?") Then Exit Sub

        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Sends the contract's current codstatus, today's date, the current time as
                ' "HH:mm:ss" text and the contract's store.
                tb = WebServiceLocal.frmCredCancelarContrato(wn_wregcliente, wn_contrato, rwContrato("codstatus"), Today, Format(Now, "HH:mm:ss"), rwContrato("codloja"))
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb = ws.frmCredCancelarContrato(wn_wregcliente, wn_contrato, rwContrato("codstatus"), Today, Format(Now, "HH:mm:ss"), rwContrato("codloja"))
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' Reloading brings back the contract and instalments with the status set by the server.
        carregar_contratos()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' Same key as the layout loaded for GridView2 in Load.
        salvar_layout_grid(GridView2, Me.Name & "1", True)
    End Sub

    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        excluir_layout_grid(Me.Name & "1", True)
    End Sub

    Private Sub cmdSalvaLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout2.ItemClick
        salvar_layout_grid(GridView3, Me.Name & "2", True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name & "2", True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick, cmdSair2.ItemClick
        ' Both exit buttons share this handler.
        Me.Dispose()
    End Sub

End Class
