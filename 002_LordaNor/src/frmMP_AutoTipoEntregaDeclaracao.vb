''' <summary>
''' Loads a channel table and a delivery-type table from the server and binds them to the form's
''' binding sources. When wc_tipoacesso is "D" it uses WebServiceLocal; otherwise it uses a SOAP
''' client from criar_obj_web(0). The insert and alter links set the shared wc_operacao flag, open
''' the maintenance dialog and reload both tables if wl_confirma comes back true. The delete link
''' passes the selected grid row to excluir_registro.
''' </summary>
Public Class frmMP_AutoTipoEntregaDeclaracao

    Public tbCanal As New DataTable
    Public tbTipoEntrega As New DataTable

    Private Sub frmMP_AutoTipoEntregaDeclaracao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failed load disposes the form during Load, so it closes instead of showing empty
        ' grids.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If

    End Sub

    Public Function carrega_dataset() As Boolean

        ' The old rows are cleared first, so if a later call throws, the bound grids show nothing
        ' rather than stale data.
        tbCanal.Rows.Clear()
        tbTipoEntrega.Rows.Clear()
        Try

            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbCanal = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbTipoEntrega = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_tipoentregadeclaracao", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbCanal = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbTipoEntrega = ws.carrega_cadastro_padrao(wn_wregcliente, "mp_tipoentregadeclaracao", "descricao")

            End If

            Call fechar_aguardando()

            ' If either table is empty, the whole load counts as failed.
            If tb_Vazia(tbCanal) Or tb_Vazia(tbTipoEntrega) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpcanalBindingSource.DataSource = tbCanal
            MptipoentregadeclaracaoBindingSource.DataSource = tbTipoEntrega

            Return True

        Catch ex As Exception
            ' The normal close of the waiting indicator is skipped when an exception is thrown, so
            ' it is closed here.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function


    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The flag is reset so that only a confirmation set during this dialog triggers the
        ' reload.
        wl_confirma = False
        wc_operacao = "I"
        frmMP_AutoTipoEntregaDeclaracaoManutencao.ShowDialog()
        If wl_confirma Then
            carrega_dataset()
        End If

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Alter and delete both stop silently unless GridView1 has a valid selected row.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        wl_confirma = False
        wc_operacao = "A"
        frmMP_AutoTipoEntregaDeclaracaoManutencao.ShowDialog()
        If wl_confirma Then
            carrega_dataset()
        End If

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        excluir_registro(tbTipoEntrega, wn_linhadev(GridView1), "mp_tipoentregadeclaracao", "codigo", "descricao", GridView1, True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
