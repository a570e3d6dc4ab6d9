Imports DevExpress.XtraNavBar

Partial Public Class frmClientesPerfil

    ''' <summary>
    ''' Each filter whose check box is off is sent as 0; the date filters send a flag of 1 with
    ''' their two dates.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wn_pessoa As Integer = 0
        Dim wn_sexo As Integer = 0
        Dim wn_ecivil As Integer = 0
        Dim wn_mes As Integer = 0
        ' The month goes out twice, as the number and as the text that strzeron builds with a
        ' width of 2.
        Dim wc_mes As String = ""
        Dim wn_grupo1 As Integer = 0
        Dim wn_grupo2 As Integer = 0
        Dim wn_compra As Integer = 0
        Dim wn_marca As Integer = 0
        Dim wn_genero As Integer = 0
        Dim wn_categoria As Integer = 0
        Dim wn_tamanho As Integer = 0
        ' The date variables default to Today and are sent even when their flag stays 0.
        Dim wd_inicio As Date = Today
        Dim wd_final As Date = Today
        Dim wn_cadastro As Integer = 0
        Dim wd_iniciocadastro As Date = Today
        Dim wd_finalcadastro As Date = Today
        ' tbCategoria carries the checked category codes to the server in one Integer column named
        ' codigo. It is sent on every search, and it is empty when the filter is off.
        Dim tbCategoria As New DataTable("categoria")
        tbCategoria.Columns.Add("codigo", GetType(Integer))

        If rPessoa.Checked Then wn_pessoa = cPessoa.EditValue
        If rSexo.Checked Then wn_sexo = cSexo.EditValue
        If rEcivil.Checked Then wn_ecivil = cEcivil.EditValue
        If rMes.Checked Then
            wn_mes = cMes.EditValue
            wc_mes = strzeron(cMes.EditValue, 2)
        End If
        If rGrupo1.Checked Then wn_grupo1 = cGrupo1.EditValue
        If rGrupo2.Checked Then wn_grupo2 = cGrupo2.EditValue
        If rCompra.Checked Then
            wn_compra = 1
            wd_inicio = data_sem_hora(dtInicioCompra.DateTime)
            wd_final = data_sem_hora(dtFinalCompra.DateTime)
        End If
        If rMarca.Checked Then wn_marca = cMarca.EditValue
        If rGenero.Checked Then wn_genero = cGenero.EditValue
        If rCategoria.Checked Then
            ' Each checked value becomes one row, and the flag turns 1 only if at least one item
            ' is checked. With rCategoria on and two items checked, two rows are sent and
            ' wn_categoria is 1. With none checked, it stays 0 and categories do not filter.
            For Each wcod In cCategoriaMultipla.Properties.Items.GetCheckedValues
                tbCategoria.Rows.Add(wcod)
            Next
            If tbCategoria.Rows.Count > 0 Then wn_categoria = 1
        End If
        If rTamanho.Checked Then wn_tamanho = cTamanho.EditValue
        If rCadastro.Checked Then
            wn_cadastro = 1
            wd_iniciocadastro = data_sem_hora(dtInicioCadastro.DateTime)
            wd_finalcadastro = data_sem_hora(dtFinalCadastro.DateTime)
        End If

        ' Rows are cleared before the query, so a failed query leaves the grid empty instead of
        ' showing the old list.
        tbClientes.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal, and any other type calls the SOAP client from
            ' criar_obj_web(0). Both take the same 20 arguments in the same order, so a change to
            ' the filter list must be made in both calls. rEmailCadastrado is passed as a plain
            ' Boolean, with no editor value behind it.
            If wc_tipoacesso = "D" Then
                tbClientes = WebServiceLocal.frmClientesPerfil_Filtrar(wn_wregcliente, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_mes, wn_grupo1, wn_grupo2,
                                                                       rEmailCadastrado.Checked, wn_compra, wn_marca, wn_genero, wn_categoria, wn_tamanho,
                                                                       wd_inicio, wd_final, wn_cadastro, wd_iniciocadastro, wd_finalcadastro, tbCategoria)
            Else
                Dim WS As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbClientes = WS.frmClientesPerfil_Filtrar(wn_wregcliente, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_mes, wn_grupo1, wn_grupo2,
                                                          rEmailCadastrado.Checked, wn_compra, wn_marca, wn_genero, wn_categoria, wn_tamanho,
                                                          wd_inicio, wd_final, wn_cadastro, wd_iniciocadastro, wd_finalcadastro, tbCategoria)
            End If
            fechar_aguardando()

            ' When tb_Vazia flags the result, the binding source keeps its earlier table object,
            ' whose rows were cleared above.
            If tb_Vazia(tbClientes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ' Rebinding is needed because the call replaced tbClientes with a new table object.
            ClientesBindingSource.DataSource = tbClientes
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' Opens the customer form for editing, passing the code, the edit mode and this form's
        ' Name through stCliente.
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        stCliente.sovisualizar = False
        stCliente.nomeform = Me.Name
        frmCadastroCliente.ShowDialog()
    End Sub

    Private Sub navLista_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The list is rebuilt from every row of tbClientes in table order, not in the grid's sort
        ' or filter order. AndAlso keeps a DBNull from reaching the string comparison. Each kept
        ' email gets ";" and a line break, so rows A, empty, B give "A;", newline, "B;", newline.
        wc_listaemail = ""
        For i = 0 To tbClientes.Rows.Count - 1
            Dim row As DataRow = tbClientes.Rows(i)
            If Not IsDBNull(row("email")) AndAlso row("email") <> "" Then
                wc_listaemail = wc_listaemail & row("email") & ";" & vbCrLf
            End If
        Next
        wc_nomeform = Me.Name
        frmListaEmail.ShowDialog()
    End Sub

    Private Sub navResumo_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navResumo.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmClientesResumo.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Printing is skipped when the current result has no rows.
        If tbClientes.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Lista Clientes", True)
    End Sub

End Class
