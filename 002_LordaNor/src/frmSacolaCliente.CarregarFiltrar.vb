' Lists sacolas filtered by store, status and date, and opens related dialogs for the selected
' row. On load, the grid layout is restored and carregar_dataset fetches the lookup tables; if
' that fails the form closes, otherwise filter defaults are set. The option handlers enable or
' disable the editor that belongs to each filter. filtrar_sacolas reads those filters, queries the
' server, fills in a percentage for status 3 rows and binds tbSacolas to the grid. The toolbar
' actions read the focused row of tbSacolas and pass values to other forms through
' VariaveisPublicas.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class frmSacolaCliente
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmSacolaCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' If the lookup tables cannot be loaded, the form disposes itself before any filter
        ' defaults are set.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' Option value 2 leaves the store and status filters off, since filtrar_sacolas only reads
        ' a combo when its option is 1. The date filter starts on.
        optLoja.EditValue = 2
        cmbLoja.Enabled = False


        optTipoData.EditValue = 1
        optData.EditValue = 1
        dtVence1.Enabled = True
        dtVence2.Enabled = True

        optStatus.EditValue = 2
        cmbStatus.Enabled = False

        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)

        ' A user with a nonzero cod_loja is fixed to that store: the option is forced to 1 and
        ' both it and the combo are disabled. A value of 0 lets the user choose.
        If VariaveisPublicas.stUsuario.cod_loja <> 0 Then
            optLoja.EditValue = 1
            optLoja.Enabled = False
            cmbLoja.Enabled = False

            cmbLoja.EditValue = VariaveisPublicas.stUsuario.cod_loja
        Else
            optLoja.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Sends four select requests (table, column list, order field) in one call and binds each
    ''' returned table. Returns False when no tables come back or on any exception, and the waiting
    ''' indicator is closed on both paths.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tb As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tb, "sacola_status", "sacola_status", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        inserir_pedido_select(tb, "usuario", "usuario", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "vendedor", "vendedor", "codigo,descricao", "", 0, "", 0, "codigo", "", "")


        dsTabelas.Tables.Clear()

        Try
            rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other type uses the SOAP client
            ' from criar_obj_web, which replaces the instance created by New.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tb)
            Else
                Dim wbServidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbServidor = criar_obj_web(0)
                dsTabelas = wbServidor.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tb)

            End If
            rotinas.fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            SacolastatusBindingSource.DataSource = dsTabelas.Tables("sacola_status")
            UsuarioBindingSource.DataSource = dsTabelas.Tables("usuario")
            VendedorBindingSource.DataSource = dsTabelas.Tables("vendedor")

            ' Preselects the first loja and sacola_status rows. If either table is empty this
            ' throws, and the Catch returns False.
            cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")
            cmbStatus.EditValue = dsTabelas.Tables("sacola_status").Rows(0).Item("codigo")
            Return True

        Catch ex As Exception
            rotinas.fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub optData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optData.SelectedIndexChanged
        If optData.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        If optStatus.EditValue = 1 Then
            cmbStatus.Enabled = True
        Else
            cmbStatus.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        filtrar_sacolas()

    End Sub

    ''' <summary>
    ''' Nothing for an Integer is 0, so an omitted customer code is sent as 0. wn_loja and wn_status
    ''' also stay 0 when their option is not 1.
    ''' </summary>
    Function filtrar_sacolas(Optional wn_codcliente As Integer = Nothing) As Boolean
        Dim wn_loja As Integer = Nothing
        Dim wn_status As Integer = Nothing
        Dim wl_seldata As Boolean = False
        ' The date type and both dates are always read and sent. wl_seldata is the only flag
        ' telling the server whether the date range applies.
        Dim wn_tipodata As Integer = optTipoData.EditValue
        Dim wdt_vence1 As Date = dtVence1.DateTime
        Dim wdt_vence2 As Date = dtVence2.DateTime

        If optLoja.EditValue = 1 Then
            wn_loja = cmbLoja.EditValue
        End If

        If optStatus.EditValue = 1 Then
            wn_status = cmbStatus.EditValue
        End If

        If optData.EditValue = 1 Then
            wl_seldata = True
        End If

        ' Rows are cleared before the query, so if the query fails or throws, the bound table
        ' shows no rows.
        tbSacolas.Rows.Clear()
        Try
            rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbSacolas = WebServiceLocal.dsSacolas_Painel(VariaveisPublicas.wn_wregcliente, wn_loja, wn_status, wl_seldata, wn_tipodata, wdt_vence1, wdt_vence2, wn_codcliente)
            Else
                Dim wbServidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbServidor = criar_obj_web(5)
                tbSacolas = wbServidor.dsSacolas_Painel(VariaveisPublicas.wn_wregcliente, wn_loja, wn_status, wl_seldata, wn_tipodata, wdt_vence1, wdt_vence2, wn_codcliente)
            End If
            rotinas.fechar_aguardando()

            ' An empty result is reported as an error and returns False without rebinding the
            ' grid.
            If Rotinas.tb_Vazia(tbSacolas) Then
                rotinas.erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            Dim i As Integer
            For i = 0 To tbSacolas.Rows.Count - 1
                With tbSacolas.Rows(i)
                    ' For status 3 rows, resultado is valorretorno as a percentage of valorsaida,
                    ' rounded to 2 places. For example, 150 returned from 200 sent gives 75.
                    If .Item("cod_status") = 3 Then
                        'SACOLA EFETIVADA
                        .Item("resultado") = Math.Round(.Item("valorretorno") * 100 / .Item("valorsaida"), 2)
                    End If
                End With
            Next

            SacolacabecBindingSource.DataSource = tbSacolas

        Catch ex As Exception
            rotinas.fechar_aguardando()
            rotinas.erro_comum(ex.Message)
        End Try

        ' Reached after a caught exception too, so the function returns True in that case as well.
        Return True
    End Function

    Private Sub cmdItensEnviados_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdItensEnviados.ItemClick
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If

        frmSacolaItens.ShowDialog()

    End Sub


    Private Sub cmdVenda_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVenda.ItemClick
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If

        ' Only status 3 rows that have a non-null cod_venda go on to open the sale detail dialog.
        With tbSacolas.Rows(wn_linhadev(Me.GridView1))
            If .Item("cod_status") <> 3 Then
                'SACOLA EFETIVADA
                mensagem("Atenção!", "Venda só existe para casos de Sacola EFETIVADA.")
                Exit Sub
            End If

            If IsDBNull(.Item("cod_venda")) Then
                mensagem("Atenção!", "Esta sacola não possui venda relacionada.")
                Exit Sub
            End If

        End With

        VariaveisPublicas.wc_nomeform = Me.Name
        frmListagemCaixaDetalheVenda.ShowDialog()


    End Sub

    Private Sub cmdCadastroCliente_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCadastroCliente.ItemClick
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If

        ' The customer code of the focused row reaches the dialog through the shared stCliente.
        VariaveisPublicas.stCliente.codigo = tbSacolas.Rows(wn_linhadev(Me.GridView1))("codcliente")
        VariaveisPublicas.wc_nomeform = Me.Name
        frmFichaClienteCrediario.ShowDialog()

    End Sub

    Private Sub cmdSacolasCliente_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSacolasCliente.ItemClick

        ' confirma is reset first, so the filter runs only if the customer dialog sets it to True.
        ' The store, status and date filters still apply alongside that customer code.
        VariaveisPublicas.stCliente.confirma = False
        VariaveisPublicas.stCliente.nomeform = "frmSacolaCliente"
        frmClientesCadastro.ShowDialog()
        If VariaveisPublicas.stCliente.confirma = False Then
            Exit Sub
        End If

        filtrar_sacolas(VariaveisPublicas.stCliente.codigo)

    End Sub


    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Prints the grid as currently shown, under the title "Sacolas para Cliente".
        botao_imprimir(GridControl1, GridView1, "Sacolas para Cliente", True)

    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(Me.GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)

    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it; on load failure, carregar_dataset's caller does the same.
        Me.Dispose()

    End Sub
End Class
