''' <summary>
''' Lets the user search transfer records by origin store, destination store, emission date range
''' and status, or by a single code, and then pick rows to send back to frmNFE_Nota or open one for
''' printing. On load it fetches and binds the lookup tables, sets default filters and runs a first
''' search; if either step fails, the form disposes itself. Each radio group set to 1 enables its
''' editor, and filtrar_transferencias turns it into a condition in the query it builds. Every
''' server call goes to WebServiceLocal when wc_tipoacesso is "D", and otherwise to a SOAP client
''' from criar_obj_web(0).
''' </summary>
Public Class frmTransferenciasNFE

    Dim tbloja As New DataTable
    Dim tbtransferencia_status As New DataTable
    Dim tbusuario As New DataTable
    Dim tbtransferencia_origem As New DataTable
    ''' <summary>
    ''' Holds the grid's current result set. navSelecionar and navImprimir index it by data-source
    ''' row, so it must stay the table bound to TransferenciaBindingSource.
    ''' </summary>
    Dim tbtransferencia As New DataTable

    Private Sub frmTransferenciasNFE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Layouts are keyed by Me.Name, the same key the save and delete layout buttons use.
        carregar_layout_grid(GridView1, Me.Name)

        ' Returning here keeps the code below from reading Rows(0) of lookup tables that failed to
        ' load.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Defaults: origin is fixed to stNFE.codigodestino. Destination is preselected with the
        ' first store but disabled by optDestino 2. The emission dates are prefilled with the
        ' current month but switched off.
        LookUpEdit1.EditValue = stNFE.codigodestino
        LookUpEdit2.EditValue = tbloja.Rows(0).Item("codigo")
        LookUpEdit3.EditValue = tbtransferencia_status.Rows(0).Item("codigo")
        optOrigem.EditValue = 1
        LookUpEdit1.Enabled = True
        optDestino.EditValue = 2
        LookUpEdit2.Enabled = False
        optEmissao.EditValue = 2
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        optStatus.EditValue = 1
        LookUpEdit3.Enabled = True
        ' The first search filters on status code 3, which replaces the value taken from the first
        ' status row.
        LookUpEdit3.EditValue = 3
        If filtrar_transferencias() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Runs only after both the lookup load and the first search have succeeded.
        liberar_bloquear_botoes(NavBarControl1)
    End Sub

    ''' <summary>
    ''' Returns False after showing erro_comum when any lookup table comes back empty or a service
    ''' call throws. The binding sources are only assigned on success.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' Clearing empties the old tables. The service calls below then replace each reference
        ' with a new table.
        tbloja.Rows.Clear()
        tbtransferencia_status.Rows.Clear()
        tbusuario.Rows.Clear()
        tbtransferencia_origem.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                'carrega lista de lojas
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)

                'carrega lista de transferencia_status
                tbtransferencia_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferencia_status", "codigo")

                'carrega lista de usuário order por loja e descripcao
                tbusuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")

                'carrega lista de transferencia_origem
                tbtransferencia_origem = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferencia_origem", "codigo")

            Else

                Dim wslordanor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created on the line above is replaced right away by the client that
                ' criar_obj_web(0) returns.
                wslordanor = criar_obj_web(0)

                'carrega lista de lojas
                tbloja = wslordanor.dsCadastros_loja_resumo_todas(wn_wregcliente)

                'carrega lista de transferencia_status
                tbtransferencia_status = wslordanor.carrega_cadastro_padrao(wn_wregcliente, "transferencia_status", "codigo")

                'carrega lista de usuário order por loja e descripcao
                tbusuario = wslordanor.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")

                'carrega lista de transferencia_origem
                tbtransferencia_origem = wslordanor.carrega_cadastro_padrao(wn_wregcliente, "transferencia_origem", "codigo")

            End If
            ' Closed on both the success and the empty-table paths. The Catch block closes it when
            ' a call throws.
            fechar_aguardando()

            ' Or, unlike OrElse, evaluates all four checks. Any empty table aborts before binding,
            ' so the combo boxes keep their previous data.
            If tb_Vazia(tbloja) Or tb_Vazia(tbtransferencia_status) Or tb_Vazia(tbusuario) Or tb_Vazia(tbtransferencia_origem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbloja
            TransferenciastatusBindingSource.DataSource = tbtransferencia_status
            UsuarioBindingSource.DataSource = tbusuario
            TransferenciaorigemBindingSource.DataSource = tbtransferencia_origem

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Converts each enabled filter into WHERE rows and sends the query description to
    ''' select_tabelas_padrao_unica. The result replaces the grid source.
    ''' </summary>
    Public Function filtrar_transferencias() As Boolean
        tbtransferencia.Rows.Clear()

        Dim wn_lojaori1 As Integer = 0
        Dim wn_lojaori2 As Integer = 999999999
        If optOrigem.EditValue = 1 Then
            wn_lojaori1 = LookUpEdit1.EditValue
            wn_lojaori2 = LookUpEdit1.EditValue
        End If

        Dim wn_lojades1 As Integer = 0
        Dim wn_lojades2 As Integer = 999999999
        If optDestino.EditValue = 1 Then
            wn_lojades1 = LookUpEdit2.EditValue
            wn_lojades2 = LookUpEdit2.EditValue
        End If

        Dim ws_dtemissao1 As Date = "01/01/1980"
        Dim ws_dtemissao2 As Date = "01/01/2075"
        If optEmissao.EditValue = 1 Then
            ws_dtemissao1 = dtEmissao1.DateTime
            ws_dtemissao2 = dtEmissao2.DateTime
        End If

        Dim wn_status1 As Integer = 0
        Dim wn_status2 As Integer = 999999999
        If optStatus.EditValue = 1 Then
            wn_status1 = LookUpEdit3.EditValue
            wn_status2 = LookUpEdit3.EditValue
        End If

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' Initializes the six description tables. They are then filled with the source table, all
        ' columns (*), conditions and ordering.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "transferencia", "transferencia", 0)
        tabelas_SELECT_inserircampos(campos, "transferencia", "*")
        If optOrigem.EditValue = 1 Then
            ' Int conditions pass the value in the integer argument and Today in the date
            ' argument. Date conditions do the reverse and pass 0.
            tabelas_SELECT_inserirwhere(where, "transferencia", "cod_lojasaida", "Int", wn_lojaori1, Today, "", 0, False, "=")
        End If
        If optDestino.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(where, "transferencia", "cod_lojaentrada", "Int", wn_lojades1, Today, "", 0, False, "=")
        End If
        If optEmissao.EditValue = 1 Then
            ' Emission is the only range filter. The two picker dates become inclusive bounds (>=
            ' and <=) on dtemissao.
            tabelas_SELECT_inserirwhere(where, "transferencia", "dtemissao", "Date", 0, ws_dtemissao1, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(where, "transferencia", "dtemissao", "Date", 0, ws_dtemissao2, "", 0, False, "<=")
        End If
        If optStatus.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(where, "transferencia", "cod_status", "Int", wn_status1, Today, "", 0, False, "=")
        End If
        ' Results come back ordered by codigo.
        tabelas_SELECT_inserirorder(order, "transferencia", "codigo")
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                'carrega lista de pedidos por período dt emissão e ordem de codigo
                tbtransferencia = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)

            Else

                Dim wslordanor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wslordanor = criar_obj_web(0)

                'carrega lista de pedidos por período dt emissão e ordem de codigo
                tbtransferencia = wslordanor.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)

            End If
            fechar_aguardando()

            If tb_Vazia(tbloja) Or tb_Vazia(tbtransferencia_status) Or tb_Vazia(tbusuario) Or tb_Vazia(tbtransferencia_origem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' An empty result is still bound and simply leaves the grid empty.
            TransferenciaBindingSource.DataSource = tbtransferencia
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Loads only the transfer whose codigo equals wn_codigo and ignores every radio filter. The
    ''' loaded row replaces the grid contents.
    ''' </summary>
    Public Function filtrar_transferencias_codigo(wn_codigo As Integer) As Boolean
        tbtransferencia.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                'carrega lista de pedidos por código
                tbtransferencia = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "transferencia", "codigo", "codigo", wn_codigo)

            Else

                Dim wslordanor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wslordanor = criar_obj_web(0)

                'carrega lista de pedidos por código
                tbtransferencia = wslordanor.carrega_cadastro_padrao_int(wn_wregcliente, "transferencia", "codigo", "codigo", wn_codigo)

            End If
            fechar_aguardando()

            If tb_Vazia(tbloja) Or tb_Vazia(tbtransferencia_status) Or tb_Vazia(tbusuario) Or tb_Vazia(tbtransferencia_origem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TransferenciaBindingSource.DataSource = tbtransferencia
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub optOrigem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optOrigem.SelectedIndexChanged
        ' Toggling an option only enables or disables its editor. The search runs again only
        ' through SimpleButton5.
        LookUpEdit1.Enabled = IIf(optOrigem.EditValue = 1, True, False)
    End Sub

    Private Sub optDestino_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDestino.SelectedIndexChanged
        LookUpEdit2.Enabled = IIf(optDestino.EditValue = 1, True, False)
    End Sub

    ''' <summary>
    ''' Both date pickers follow the same option, so the range is either fully on or fully off.
    ''' </summary>
    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        dtEmissao1.Enabled = IIf(optEmissao.EditValue = 1, True, False)
        dtEmissao2.Enabled = IIf(optEmissao.EditValue = 1, True, False)
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        LookUpEdit3.Enabled = IIf(optStatus.EditValue = 1, True, False)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The Boolean result is ignored, because erro_comum has already reported any failure.
        filtrar_transferencias()
    End Sub

    ''' <summary>
    ''' Copies the codigo of every selected grid row into frmNFE_Nota.tbListaTransferencia, then
    ''' closes this form.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked


        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' The column is added only once, so repeated selections reuse the same schema. Clearing
        ' the rows means the list reflects only this selection.
        If frmNFE_Nota.tbListaTransferencia.Columns.Count = 0 Then
            frmNFE_Nota.tbListaTransferencia.Columns.Add("codigo", GetType(Integer))
        End If
        frmNFE_Nota.tbListaTransferencia.Rows.Clear()

        ' GetDataSourceRowIndex maps a grid position back to tbtransferencia. For example, if
        ' sorting shows the third record at position 0, the mapped index is 2.
        For wn_linha As Integer = 0 To GridView1.RowCount - 1
            'se linha selecionada
            If GridView1.IsRowSelected(wn_linha) = True Then
                Dim tbRow As DataRow
                tbRow = tbtransferencia.Rows(GridView1.GetDataSourceRowIndex(wn_linha))

                frmNFE_Nota.tbListaTransferencia.Rows.Add()
                frmNFE_Nota.tbListaTransferencia.Rows(frmNFE_Nota.tbListaTransferencia.Rows.Count - 1).Item("codigo") = tbRow("codigo")

                tbRow = Nothing
            End If
        Next
        ' Marks the added rows as Unchanged before the form closes.
        frmNFE_Nota.tbListaTransferencia.AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked


        If linha_valida(GridView1) = False Then
            Exit Sub
        End If


        Dim tbrow As DataRow
        ' The row comes from wn_linhadev(GridView1) rather than from the selection loop used by
        ' navSelecionar.
        tbrow = tbtransferencia.Rows(wn_linhadev(GridView1))
        stTransferencia.confirma = False
        stTransferencia.codigo = tbrow("codigo")
        ' confirma is reset and the code and operation are placed in stTransferencia, which
        ' frmTransferenciaIncluir receives through that shared structure.
        stTransferencia.operacao = "P"
        tbrow = Nothing

        ' Opened modally, so this form waits until the dialog closes.
        frmTransferenciaIncluir.ShowDialog()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' Convert.ToInt32 rounds the spin's Decimal value to the nearest integer, with ties going
        ' to even.
        filtrar_transferencias_codigo(Convert.ToInt32(spinTransferencia.Value))
    End Sub

    Private Sub spinTransferencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spinTransferencia.KeyPress
        ' Pressing Enter in the spin box runs the same code lookup as SimpleButton2.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            filtrar_transferencias_codigo(Convert.ToInt32(spinTransferencia.Value))
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under Me.Name, the key that the Load handler reads back.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout saved under this form's name.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
