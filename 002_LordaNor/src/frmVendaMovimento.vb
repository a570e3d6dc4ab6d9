' Lists sale movement types in a grid, alongside lookup tables for sale type and general status.
' The tables are read either through local module functions or through a SOAP web service client,
' depending on the global access mode. On load all three tables are filled and bound, and the form
' disposes itself if that fails. Navigation links open the maintenance dialog for insert or edit,
' and open the status dialog. They pass state through the globals wc_operacao and wl_confirma, and
' block rows whose IDmovimento is non-empty.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmVendaMovimento

    Dim tbvenda_tipo As New DataTable
    Dim tbstatus_geral As New DataTable
    ''' <summary>
    ''' Holds the grid's rows; the handlers index it with the value wn_linhadev returns for
    ''' GridView1.
    ''' </summary>
    Public tbvenda_movimento As New DataTable

    Private Sub frmVendaMovimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing during Load keeps the form from staying open with empty or partial grids.
        If Not carregar_dataset() Then
            Call Me.Dispose()
        End If
    End Sub

    Public Function carregar_dataset() As Boolean

        ' Rows are cleared first, so a loader that throws leaves the tables empty rather than
        ' stale. On success each variable is replaced by the returned table.
        tbvenda_tipo.Rows.Clear()
        tbstatus_geral.Rows.Clear()
        tbvenda_movimento.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access mode "D" calls the local loaders; any other value goes through the web client
            ' built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbvenda_tipo = carrega_cadastro_padrao(wn_wregcliente, "venda_tipo", "codigo")
                tbstatus_geral = carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbvenda_movimento = carrega_cadastro_padrao_2order(wn_wregcliente, "venda_movimento", "*", "cod_tipo", "descricao", "")
            Else
                Dim objCliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objCliente = criar_obj_web(0)
                tbvenda_tipo = objCliente.carrega_cadastro_padrao(wn_wregcliente, "venda_tipo", "codigo")
                tbstatus_geral = objCliente.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbvenda_movimento = objCliente.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_movimento", "*", "cod_tipo", "descricao", "")
            End If
            fechar_aguardando()
            ' Uses Or rather than OrElse, so all three checks run. An empty table of any kind
            ' fails the load, including an empty movement list.
            If tb_Vazia(tbvenda_tipo) Or tb_Vazia(tbstatus_geral) Or tb_Vazia(tbvenda_movimento) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Binding happens only after all three tables pass the emptiness check.
            VendatipoBindingSource.DataSource = tbvenda_tipo
            StatusgeralBindingSource.DataSource = tbstatus_geral
            VendamovimentoBindingSource.DataSource = tbvenda_movimento
            Return True
        Catch ex As Exception
            ' Closes the wait indicator on failure too, so it never stays visible after an
            ' exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reloads only the movement table with the same query as carregar_dataset, leaving the lookup
    ''' bindings as they were. An empty result counts as failure.
    ''' </summary>
    Public Function carregar_venda_movimento() As Boolean

        tbvenda_movimento.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbvenda_movimento = carrega_cadastro_padrao_2order(wn_wregcliente, "venda_movimento", "*", "cod_tipo", "descricao", "")
            Else
                Dim objCliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objCliente = criar_obj_web(0)
                tbvenda_movimento = objCliente.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_movimento", "*", "cod_tipo", "descricao", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbvenda_movimento) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            VendamovimentoBindingSource.DataSource = tbvenda_movimento
            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navNovoTipo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovoTipo.LinkClicked

        wc_operacao = "I"
        wl_confirma = False
        ' The globals are set before the modal dialog opens. The grid is reloaded only if
        ' wl_confirma is True once it closes.
        frmVendaMovimentoManutencao.ShowDialog()
        If wl_confirma Then
            Call carregar_venda_movimento()
        End If

    End Sub

    Private Sub navAlteraTipo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlteraTipo.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        If stUsuario.descricao <> "VELMEREX" Then
            Dim row As DataRow = tbvenda_movimento.Rows(wn_linhadev(GridView1))
            ' A non-empty IDmovimento marks a type the system reserves, so editing is refused; the
            ' VELMEREX user skips this check.
            If row("IDmovimento") <> "" Then
                Call mensagem("Atenção!", "Este tipo de movimento não pode ser alterado.")
                Exit Sub
            End If
        End If
        wc_operacao = "A"
        wl_confirma = False
        ' Unlike insert, no reload follows this dialog, whatever wl_confirma holds afterwards.
        frmVendaMovimentoManutencao.ShowDialog()

    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        Dim row As DataRow = tbvenda_movimento.Rows(wn_linhadev(GridView1))
        ' Same reserved-type check as editing, but here it applies to every user.
        If row("IDmovimento") <> "" Then
            Call mensagem("Atenção!", "Este tipo de movimento não pode ser alterado.")
            Exit Sub
        End If
        frmVendaMovimentoStatus.ShowDialog()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Call Me.Dispose()

    End Sub
End Class
