''' <summary>
''' Form that lists the account groups from table cp_grupo and lets the user add, edit, delete and
''' reorder them. carrega_dataset fills tbGrupo and tbGrupoDRE, either directly or through the web
''' service depending on wc_tipoacesso, and binds only tbGrupo to the grid. It shares state with the
''' maintenance dialog through the globals wc_operacao and wl_confirma. Adding and reordering reload
''' both tables afterwards, while editing does not.
''' </summary>
Public Class frmCP_GrupoConta
    Public tbGrupo As New DataTable
    Public tbGrupoDRE As New DataTable
    ''' <summary>
    ''' Adding &amp;H200 to the window class style removes the close button, so the form is closed
    ''' only through navSair.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property
    Private Sub frmCP_GrupoConta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself instead of showing an empty grid.
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        tbGrupo.Rows.Clear()
        tbGrupoDRE.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" loads through the local routine; any other value loads the same two tables
            ' through the web service client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbGrupo = carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "ordem")
                tbGrupoDRE = carrega_cadastro_padrao(wn_wregcliente, "cp_grupoDRE", "ordem")
            Else
                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objNV = criar_obj_web(0)
                tbGrupo = objNV.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "ordem")
                tbGrupoDRE = objNV.carrega_cadastro_padrao(wn_wregcliente, "cp_grupoDRE", "ordem")
            End If
            fechar_aguardando()
            ' Either table being empty counts as a load failure, even though only tbGrupo is bound
            ' to the grid.
            If tb_Vazia(tbGrupo) Or tb_Vazia(tbGrupoDRE) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CpgrupoBindingSource.DataSource = tbGrupo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' wl_confirma is cleared before the dialog, so the reload runs only when the dialog sets
        ' it to True.
        wc_operacao = "I"
        wl_confirma = False
        frmCP_GrupoManutencao.ShowDialog()
        If wl_confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        wc_operacao = "A"
        frmCP_GrupoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        excluir_registro(tbGrupo, wn_linhadev(GridView1), "cp_grupo", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim ln_linha As Integer
        ' Reordering is refused while any grid filter is active.
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        ln_linha = GridView1.FocusedRowHandle
        If move_para_cima_dev(tbGrupo, "codigo", "ordem", "cp_grupo", ln_linha) Then
            carrega_dataset()
            ' Focus follows the moved record: if wn_reg_move is 3 after the move, focus goes to
            ' row handle 2.
            Me.GridView1.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub

    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' This handler checks for an empty grid and a negative focused handle itself instead of
        ' calling linha_valida.
        If Me.GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If Me.GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If Me.GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim ln_linha As Integer
        ln_linha = Me.GridView1.FocusedRowHandle
        If move_para_baixo_dev(tbGrupo, "codigo", "ordem", "cp_grupo", ln_linha) Then
            carrega_dataset()
            ' Focus moves one row below wn_reg_move, mirroring the upward move.
            Me.GridView1.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
