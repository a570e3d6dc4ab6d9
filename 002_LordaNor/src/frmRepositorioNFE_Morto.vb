''' <summary>
''' Queries a client's invoice repository over a date range and shows the result in a grid. On load,
''' the saved grid layout is restored, the period type defaults to 1 and the dates are set from
''' today. The query button fetches a DataTable, from a local service object or from a SOAP client
''' depending on the access type, and binds it. The table is kept in a field so the copy action can
''' read the focused row's access key.
''' </summary>
Public Class frmRepositorioNFE_Morto
    ''' <summary>
    ''' Replaced by each query result; the copy action indexes into it by row position.
    ''' </summary>
    Dim tbRepositorio As New DataTable

    Private Sub frmRepositorioNFE_Morto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Me.Name)

        optTipoPeriodo.EditValue = 1

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        dtInicio.Enabled = True
        dtFinal.Enabled = True

        tbRepositorio.Rows.Clear()
        DsNFEConsultas.repositorio_nfe.Rows.Clear()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim tipo_periodo As Integer = CInt(optTipoPeriodo.EditValue)
        Dim data_inicio As DateTime = dtInicio.DateTime
        Dim dtfim As DateTime = dtFinal.DateTime

        ' Times are stripped so only the dates are sent to the service.
        data_inicio = data_sem_hora(data_inicio)
        dtfim = data_sem_hora(dtfim)

        tbRepositorio.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" uses the local service object; any other value goes through the client returned
            ' by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbRepositorio = WebServiceLocal.nfeConsulta_repositorioNFE_Morto(wn_wregcliente, data_inicio, dtfim, tipo_periodo)
            Else
                Dim webNfe As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webNfe = criar_obj_web(0)
                tbRepositorio = webNfe.nfeConsulta_repositorioNFE_Morto(wn_wregcliente, data_inicio, dtfim, tipo_periodo)
            End If

            fechar_aguardando()

            ' An empty result is reported as an error and is not bound to the grid.
            If tb_Vazia(tbRepositorio) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            RepositorionfeBindingSource.DataSource = tbRepositorio
        Catch ex As Exception
            ' The wait indicator is also closed here, because a failing call skips the close
            ' above.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navCopiar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' wn_linhadev turns the focused grid row into a row index for tbRepositorio.
        Dim chave As String = CStr(tbRepositorio.Rows(wn_linhadev(GridView1))("chaveacessonfe"))

        Clipboard.SetText(chave)
        mensagem("Copiar", "Chave de Acesso copiada.")
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Repositório NFe - Antigo", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
