''' <summary>
''' Lists the purchases of the customer held in stCliente over a date range that is also kept on
''' stCliente, so the range survives between openings. Load copies the name and range into the
''' controls and then queries. Refresh writes the edited range back before reloading. A selected row
''' opens the sale detail dialog after this form's name is put in the shared wc_nomeform.
''' </summary>
Public Class frmBuscaComprasCliente

    Public tbCompras As New DataTable

    Private Sub frmBuscaComprasCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblCliente.Text = stCliente.nome
        ' These are seeded from stCliente, so the range stored by the last refresh comes back on
        ' the next opening.
        dtInicio.DateTime = stCliente.iniciobuscacompa
        dtFinal.DateTime = stCliente.finalbuscacompa
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Both branches pass the same arguments, including the fixed 1000, and differ only
                ' in in-process versus SOAP access.
                tbCompras = WebServiceLocal.buscar_compras_cliente(wn_wregcliente, stCliente.codigo, 1000, dtInicio.DateTime, dtFinal.DateTime)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbCompras = ws.buscar_compras_cliente(wn_wregcliente, stCliente.codigo, 1000, dtInicio.DateTime, dtFinal.DateTime)
            End If
            fechar_aguardando()
            ' Zero columns is treated as a server failure. Zero rows just shows an empty grid.
            If tbCompras.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbCompras
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        ' The range is stored before the reload, so it persists even if the query then fails.
        stCliente.iniciobuscacompa = dtInicio.DateTime
        stCliente.finalbuscacompa = dtFinal.DateTime
        carrega_dataset()
    End Sub

    Private Sub navVenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVenda.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' wc_nomeform is shared state that other forms also write, so it is set right before each
        ' dialog opens.
        wc_nomeform = Me.Name
        frmListagemCaixaDetalheVenda.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title carries the customer name from stCliente.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Compras do Cliente: " & stCliente.nome, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
