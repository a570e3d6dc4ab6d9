' Sets the repository form up on load: restores the grid layout, fills four lookup tables
' (manifest types, statuses, stores and parameters) from either a local service or a SOAP client,
' then empties the repository tables. The form stays open only if carrega_dataset succeeds. The
' distribution frame is enabled last, and only when verifica_distribuicao_configurada finds both a
' configured store and the automatic-manifest parameter switched on.
Imports Newtonsoft.Json

Partial Public Class frmRepositorioNFE
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmRepositorioNFE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(Me.GridView1, Me.Name)
        Me.fraDistribuicao.Enabled = False
        ' carrega_dataset has already shown its error, so a failed load just disposes the form and
        ' skips the rest of the setup.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub
        optTipoPeriodo.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        tbRepositorio.Rows.Clear()
        DsNFEConsultas.repositorio_nfe.Rows.Clear()
        ' The frame stays disabled from the start of load until this check runs.
        Me.fraDistribuicao.Enabled = verifica_distribuicao_configurada()
    End Sub
    Public Function carrega_dataset() As Boolean
        Me.tbManifesto.Rows.Clear()
        Me.tbStatus.Rows.Clear()
        Me.tbEmissor.Rows.Clear()
        Me.tbParametros.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" reads through the local service; any other value goes through the
            ' SOAP client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                Me.tbManifesto = LordaNor.WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_tipomanifesto", "codigo")
                Me.tbStatus = LordaNor.WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_status", "codigo")
                Me.tbEmissor = LordaNor.WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "arquivoINI,ativarDistribuicao,cnpj", "codigo", "")
                Me.tbParametros = LordaNor.WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "manifestarAuto", "codigo", "")
            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(criar_obj_web(0), LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                Me.tbManifesto = ws.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_tipomanifesto", "codigo")
                Me.tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_status", "codigo")
                Me.tbEmissor = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "arquivoINI,ativarDistribuicao,cnpj", "codigo", "")
                Me.tbParametros = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "manifestarAuto", "codigo", "")
            End If
            ' The wait indicator is closed before validation so it never stays on screen behind
            ' the error message.
            fechar_aguardando()
            ' The load fails if any one of the four tables is empty.
            If tb_Vazia(Me.tbManifesto) Or tb_Vazia(Me.tbStatus) Or tb_Vazia(Me.tbEmissor) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.RepositorionfestatusBindingSource.DataSource = Me.tbStatus
            Me.RepositorionfetipomanifestoBindingSource.DataSource = Me.tbManifesto
            Return True
        Catch ex As Exception
            ' An exception can occur before the wait indicator is closed, so it is closed here as
            ' well.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function verifica_distribuicao_configurada() As Boolean
        Dim lExisteINI As Boolean = False

        ' Stops at the first store with a non-empty arquivoINI and ativarDistribuicao True.
        For x As Integer = 0 To Me.tbEmissor.Rows.Count - 1
            With tbEmissor.Rows(x)
                ' Stores whose arquivoINI is null are skipped without looking at
                ' ativarDistribuicao; a null ativarDistribuicao (a store never set in the
                ' distribution list) counts as off.
                If Not IsDBNull(.Item("arquivoINI")) Then
                    If .Item("arquivoINI") <> "" And .Item("ativarDistribuicao").Equals(True) Then
                        lExisteINI = True
                        Exit For
                    End If
                End If
            End With
        Next
        If lExisteINI = True Then
            ' Only the first parameters row is read, and carrega_dataset has already rejected an
            ' empty table. For example, a qualifying store with manifestarAuto False still returns
            ' False.
            If tbParametros.Rows(0).Item("manifestarAuto") = False Then
                lExisteINI = False
            End If
        End If
        Return lExisteINI
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_repositorio()
    End Sub
End Class
