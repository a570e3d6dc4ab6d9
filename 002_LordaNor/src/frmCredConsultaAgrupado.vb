' Shows credit installments grouped by date, either amounts to receive or amounts received,
' depending on stCrediario.tipoconsulta. On load it fetches the store list and closes the form if
' that fails. The filter button sends the date range, the entry option and a store code to the
' server and binds the returned table to the grid. Printing reuses that same table and date range,
' so tbContratos is the state shared between filtering and printing.
Imports DevExpress.XtraReports.UI

Public Class frmCredConsultaAgrupado

    ''' <summary>
    ''' Replaced on each filter; printing reads its row count, so an empty table means nothing is
    ''' printed.
    ''' </summary>
    Public tbContratos As New DataTable
    Dim tbLoja As New DataTable

    Private Sub frmCredConsultaAgrupado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'carrega os datasets e parametros
        If carregar_dataset() = False Then
            ' Closes the form when the store list could not be loaded, so it is never left open
            ' without it.
            Dispose()
            Exit Sub
        End If

        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)

        optEntrada.EditValue = False
        ' Value 2 stands for every store. The combo stays disabled and filtrar_contratos sends
        ' store code 0.
        optLoja.EditValue = 2
        cmbLoja.Enabled = False

        ' Only "A" gives the receivable mode; any other value gives the paid mode, with the entry
        ' option shown.
        If stCrediario.tipoconsulta = "A" Then
            fraEntrada.Visible = False
            fraData.Text = "Período do Vencimento"
            GridView1.Columns("dataexibe").Caption = "Data do Vencimento"
            GridView1.Columns("valorexibe").Caption = "Valor a Receber"
            Text = "A Receber Agrupado"
        Else
            fraEntrada.Visible = True
            fraData.Text = "Período do Pagamento"
            GridView1.Columns("dataexibe").Caption = "Data do Pagamento"
            GridView1.Columns("valorexibe").Caption = "Valor Pago"
            Text = "Recebido Agrupado"
        End If

        tbContratos.Rows.Clear()

    End Sub

    Public Function carregar_dataset() As Boolean

        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()

            ' With "D" the local service object is called. Otherwise a SOAP client from
            ' criar_obj_web(0) replaces the one just created.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            Else
                Dim wsnv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                wsnv = criar_obj_web(0)
                tbLoja = wsnv.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            End If

            ' The wait dialog is closed before the result check, and again in the Catch, so it
            ' never stays open after an error.
            fechar_aguardando()

            ' An empty store table counts as failure, so the load handler disposes the form.
            If Rotinas.tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja
            ' Preselects the first store; the emptiness check above guarantees this row exists.
            cmbLoja.EditValue = tbLoja.Rows(0).Item("codigo")


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_contratos()
    End Sub

    Public Function filtrar_contratos() As Boolean

        ' Empties the grid's current table first, so a failed call leaves nothing for printing.
        tbContratos.Rows.Clear()

        Dim n_loja As Integer = 0

        ' For example, option 1 with store 5 selected sends 5; any other option sends 0.
        If optLoja.EditValue = 1 Then
            n_loja = cmbLoja.EditValue
        End If
        Try

            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbContratos = WebServiceLocal.frmContratos_ConsultaAgrupado(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, stCrediario.tipoconsulta, optEntrada.EditValue, n_loja)
            Else
                Dim wsnv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsnv = criar_obj_web(0)
                tbContratos = wsnv.frmContratos_ConsultaAgrupado(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, stCrediario.tipoconsulta, optEntrada.EditValue, n_loja)

            End If

            fechar_aguardando()

            ' An empty result is reported as a server error and returns False.
            If Rotinas.tb_Vazia(tbContratos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ConsultaagrupadoBindingSource.DataSource = tbContratos
            GridView1.Focus()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' The store combo is enabled only when filtering by a single store (value 1).
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Nothing to print until a filter has returned rows.
        If tbContratos.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim strComplemento As String

        If stCrediario.tipoconsulta = "A" Then
            ' The printed subtitle uses the same date range as the query.
            strComplemento = "Parcelas em aberto de " & format_data(dtVence1.DateTime) & " até " & format_data(dtVence2.DateTime)
        Else
            strComplemento = "Parcelas pagas de " & format_data(dtVence1.DateTime) & " até " & format_data(dtVence2.DateTime)
        End If

        botao_imprimir(GridControl1, GridView1, strComplemento, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
