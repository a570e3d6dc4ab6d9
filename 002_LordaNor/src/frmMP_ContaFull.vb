''' <summary>
''' Shows the "mp_contafull" records in a grid, along with the "mp_canal" and "mp_contacanal"
''' tables. All three are loaded either directly or through a SOAP client, depending on the access
''' type. Loading runs when the form loads and again after the maintenance dialog reports a
''' confirmed insert or edit. The include and edit links set wc_operacao and reset wl_confirma
''' before opening that dialog, then read wl_confirma afterwards. Deletion is handed to
''' excluir_registro with the selected grid row.
''' </summary>
Public Class frmMP_ContaFull

    Public tbCanal As DataTable = New DataTable
    Public tbContaCanal As DataTable = New DataTable
    Public tbContaFull As DataTable = New DataTable
    Private Sub frmMP_ContaFull_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If loading fails, the form disposes itself instead of showing unbound grids.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    Public Function carrega_dataset() As Boolean

        Me.tbCanal.Rows.Clear()
        Me.tbContaFull.Rows.Clear()

        Try

            exibir_aguardando()
            ' "D" selects the direct loaders; any other value routes the same three requests
            ' through the web service client.
            If wc_tipoacesso = "D" Then
                tbCanal = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaCanal = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_contacanal", "*", "codigo", "")
                tbContaFull = carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "descricao")
            Else

                Dim obj_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj_web = criar_obj_web(0)

                tbCanal = obj_web.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaCanal = obj_web.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_contacanal", "*", "codigo", "")
                tbContaFull = obj_web.carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "descricao")

            End If
            fechar_aguardando()

            ' If any one table comes back empty, the method returns False before rebinding, so the
            ' binding sources keep their earlier table objects.
            If tb_Vazia(tbCanal) Or tb_Vazia(tbContaCanal) Or tb_Vazia(tbContaFull) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpcanalBindingSource.DataSource = tbCanal
            MpcontacanalBindingSource.DataSource = tbContaCanal
            MpcontafullBindingSource.DataSource = tbContaFull

            Return True

        Catch ex As Exception
            ' The wait indicator is also closed here so that an exception does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Resetting the flag first means a dialog closed without confirming skips the reload.
        wl_confirma = False
        wc_operacao = "I"
        frmMP_ContaFullManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        wl_confirma = False
        ' "A" asks the dialog to edit, and is reached only when a valid row is selected.
        wc_operacao = "A"
        frmMP_ContaFullManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navExcluir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        excluir_registro(tbContaFull, wn_linhadev(GridView1), "mp_contafull", "codigo", "descricao", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
