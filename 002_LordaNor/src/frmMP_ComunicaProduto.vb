' Loads a queue of marketplace models and lets the user send each pending one. On load, a two-row
' lookup maps False to "Pendente" and True to "Transmitido". carregar_dataset then builds a SELECT
' description through the tabelas_SELECT_* helpers and runs it either locally or through the web
' service. The result is stored in tbFila and bound to the grid. The send link walks tbFila, calls
' atualizar_produto_completo_plugg for each unsent row and marks the ones that succeed.
Imports Newtonsoft.Json

Public Class frmMP_ComunicaProduto
    ''' <summary>
    ''' Shared state: carregar_dataset fills it and navComunicar reads it and updates its enviado
    ''' column. It stays empty until a load succeeds.
    ''' </summary>
    Dim tbFila As New DataTable
    Private Sub frmMP_ComunicaProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The option defaults to "N" and is shown only to the VELMEREX user.
        Me.optSoFotos.EditValue = "N"
        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
            Me.optSoFotos.Visible = True
        Else
            Me.optSoFotos.Visible = False
        End If
        ' Clearing first keeps the fixed indexes 0 and 1 valid if Load runs again.
        Me.DsMarketplace.fila_enviado.Rows.Clear()
        Me.DsMarketplace.fila_enviado.Rows.Add()
        Me.DsMarketplace.fila_enviado.Rows(0)("codigo") = False
        Me.DsMarketplace.fila_enviado.Rows(0)("descricao") = "Pendente"
        Me.DsMarketplace.fila_enviado.Rows.Add()
        Me.DsMarketplace.fila_enviado.Rows(1)("codigo") = True
        Me.DsMarketplace.fila_enviado.Rows(1)("descricao") = "Transmitido"

        'CARREGAR FILA
        If Not carregar_dataset() Then
            ' The error was already shown inside carregar_dataset, so the form simply closes.
            Me.Dispose()
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        Dim td_Tabelas As New DataTable("tabelas")
        Dim td_Campos As New DataTable("campos")
        Dim td_join As New DataTable("join")
        Dim td_where As New DataTable("where")
        Dim td_order As New DataTable("order")
        Dim td_group As New DataTable("group")
        ' Creates the six empty descriptor tables that the calls below fill with tables, fields,
        ' filter and sort order.
        tabelas_SELECT_criar(td_Tabelas, td_Campos, td_join, td_where, td_order, td_group)
        'TABELAS

        tabelas_SELECT_inserirtabela(td_Tabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(td_Campos, "mp_modelo", "mp_modelo.cod_modelo")
        tabelas_SELECT_inserircampos(td_Campos, "mp_modelo", "mp_modelo.codigo as cod_modelomp")
        ' A constant False column, so every loaded row starts as pending. The send loop flips it
        ' to True.
        tabelas_SELECT_inserircampos(td_Campos, "mp_modelo", "cast(0 as bit) as enviado")
        tabelas_SELECT_inserircampos(td_Campos, "mp_modelo", "mp_modelo.produtomp")
        tabelas_SELECT_inserircampos(td_Campos, "mp_modelo", "mp_modelo.marca")
        tabelas_SELECT_inserircampos(td_Campos, "mp_modelo", "mp_modelo.usarskuantigo")
        tabelas_SELECT_inserircampos(td_Campos, "mp_modelo", "mp_modelo.skuantigo")
        'WHERES
        tabelas_SELECT_inserirwhere(td_where, "mp_modelo", "mp_modelo.atualizado", "Bit", 0, Today, "", 0, False, "=")
        'ORDER
        tabelas_SELECT_inserirorder(td_order, "mp_modelo", "mp_modelo.marca")
        tabelas_SELECT_inserirorder(td_order, "mp_modelo", "mp_modelo.produtomp")
        Try
            exibir_aguardando()
            ' Access type "D" queries through the local WebServiceLocal. Any other value goes
            ' through the SOAP client returned by criar_obj_web(0).
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbFila = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, td_Tabelas, td_Campos, td_where, td_join, td_order, td_group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbFila = ws.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, td_Tabelas, td_Campos, td_where, td_join, td_order, td_group)
            End If
            fechar_aguardando()
            ' An empty result counts as failure. Load then disposes the form, so an empty queue
            ' closes it.
            If tb_Vazia(tbFila) Then
                erro_comum("Não foi possível processar consulta.")
                carregar_dataset = False
                Exit Function
            End If
            Me.FilaprodutoBindingSource.DataSource = tbFila
            carregar_dataset = True
        Catch ex As Exception
            ' Hides the waiting indicator on the error path too, since the line above it was
            ' skipped.
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function

    Private Sub navComunicar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navComunicar.LinkClicked
        If tbFila.Rows.Count = 0 Then
            Exit Sub
        End If
        If Not confirma("Comunicação", "Confirma o envio dos produtos ?") = True Then
            Exit Sub
        End If
        Me.ProgressBarControl1.EditValue = 0
        Me.ProgressBarControl1.Properties.Step = 1
        Me.ProgressBarControl1.Properties.PercentView = True
        ' The bar steps only on successful sends. With 10 rows of which 3 fail, it stops at 70%.
        Me.ProgressBarControl1.Properties.Maximum = tbFila.Rows.Count
        Me.ProgressBarControl1.Properties.Minimum = 0
        Dim wIni As Integer, wCod As Integer, wCodMP As Integer
        For wIni = 0 To tbFila.Rows.Count - 1
            With tbFila.Rows(wIni)
                If .Item("enviado") = False Then
                    wCod = .Item("cod_modelo")
                    wCodMP = .Item("cod_modelomp")
                    ' Rows that fail keep enviado False, so clicking again retries only those
                    ' rows.
                    If atualizar_produto_completo_plugg(wCod, wCodMP, False) = True Then
                        .Item("enviado") = True
                        ' Commits the change so the row is not left marked as modified.
                        .AcceptChanges()
                        Me.GridControl1.Refresh()
                        Me.GridControl1.RefreshDataSource()
                        Me.ProgressBarControl1.PerformStep()
                        Me.ProgressBarControl1.Update()
                    End If
                End If
            End With
        Next
    End Sub
    ''' <summary>
    ''' Blocks the calling thread for one second and returns True whatever code is passed.
    ''' </summary>
    Public Function transmitir_produto_marketplace(ByVal wn_codigomp As Integer) As Boolean
        Threading.Thread.Sleep(1000)
        transmitir_produto_marketplace = True
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
