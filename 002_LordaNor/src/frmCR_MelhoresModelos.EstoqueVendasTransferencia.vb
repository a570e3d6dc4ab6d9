' Navigation and toolbar handlers for the best-models grid form. Each detail action first checks
' that a grid row is selected, then copies that row's model code and descriptions into the shared
' stModelo structure. Date ranges go into stPegaData or stTransferenciaAuto, and only then is the
' next dialog opened. That order matters because the dialogs are opened without arguments, so the
' shared structures are the only data handed to them. The remaining handlers print the grid, close
' the form, or save and delete this form's grid layout, keyed by the form's name.
Partial Public Class frmCR_MelhoresModelos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navEstoqueVendas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoqueVendas.LinkClicked

        ' Stops before any shared state is touched when linha_valida rejects the grid's current
        ' row.
        If Not linha_valida(GridView1) Then Exit Sub

        ' wn_linhadev gives the row index used to look up tbMelhores_modelos, so the copied fields
        ' match the row the user picked.
        With tbMelhores_modelos.Rows.Item(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With

        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.inicio2 = dtInicio.DateTime
        stPegaData.final2 = dtFinal.DateTime
        ' The first two ranges repeat the form's date filter. The third runs from today to 60 days
        ' later.
        stPegaData.inicio3 = Today
        stPegaData.final3 = Today.AddDays(60)
        ' Reset before the dialog so an earlier True cannot carry over. The grouped form opens
        ' only if confirma is True afterwards.
        stPegaData.confirma = False

        frmPedeDatasConsultaCompleta.ShowDialog()

        If stPegaData.confirma Then

            ' Disposing the default instance makes the next reference build a new form, so nothing
            ' from an earlier opening remains.
            frmEstoqueVendasComprasAgrupado.Dispose()
            frmEstoqueVendasComprasAgrupado.ShowDialog()

        End If

    End Sub

    Private Sub navDataRecebimento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDataRecebimento.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        With tbMelhores_modelos.Rows.Item(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With

        ' Stores this form's name in the shared wc_nomeform before the dialog opens.
        wc_nomeform = MyBase.Name

        frmAlteraDataUltimo.ShowDialog()

    End Sub

    Private Sub navTransferencia_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTransferencia.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        With tbMelhores_modelos.Rows.Item(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With

        ' The transfer form receives the same start and end dates as this form's filter.
        stTransferenciaAuto.dtgiro1 = dtInicio.DateTime
        stTransferenciaAuto.dtgiro2 = dtFinal.DateTime

        frmTransferenciaEstoque.Dispose()
        frmTransferenciaEstoque.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' With the radio value 1 and a spin value of 10, the title becomes "10 Melhores Modelos -
        ' Marca " followed by the lookup's text.
        If RadioGroup1.EditValue = 1 Then
            botao_imprimir(GridControl1, GridView1, SpinEdit1.Value & " Melhores Modelos - Marca " & LookUpEdit1.Text, True)
        Else
            botao_imprimir(GridControl1, GridView1, SpinEdit1.Value & " Melhores Modelos", True)
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        MyBase.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, MyBase.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(MyBase.Name, True)
    End Sub

End Class
