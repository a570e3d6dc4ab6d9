Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Partial Public Class frmClientesPerfil

    ''' <summary>
    ''' Only the customer filter starts on; every other filter starts off with its editor disabled.
    ''' </summary>
    Function posiciona_filtros() As Boolean
        ' Each single-value editor is preset to the codigo of the first row of its lookup table,
        ' so turning a filter on later starts from a real value. An empty lookup table makes
        ' Rows(0) raise an exception here.
        rPessoa.Checked = True
        ' Enabled is set directly as well as Checked, because assigning a Checked value that does
        ' not change raises no CheckedChanged event, so the handlers below would not sync the
        ' editor.
        cPessoa.Enabled = True
        cPessoa.EditValue = dsTabelas.Tables("clientes_pessoa").Rows(0).Item("codigo")

        rSexo.Checked = False
        cSexo.Enabled = False
        cSexo.EditValue = dsTabelas.Tables("a_sexo").Rows(0).Item("codigo")

        rEcivil.Checked = False
        cEcivil.Enabled = False
        cEcivil.EditValue = dsTabelas.Tables("clientes_ecivil").Rows(0).Item("codigo")

        rMes.Checked = False
        cMes.Enabled = False
        ' Months come from tbMeses, not from dsTabelas like the other lookups.
        cMes.EditValue = tbMeses.Rows(0).Item("codigo")

        rGrupo1.Checked = False
        cGrupo1.Enabled = False
        cGrupo1.EditValue = dsTabelas.Tables("clientes_grupo1").Rows(0).Item("codigo")

        rGrupo2.Checked = False
        cGrupo2.Enabled = False
        cGrupo2.EditValue = dsTabelas.Tables("clientes_grupo2").Rows(0).Item("codigo")

        rCompra.Checked = False
        dtInicioCompra.Enabled = False
        dtFinalCompra.Enabled = False
        ' The purchase dates are filled even while their editors stay disabled, so checking
        ' rCompra shows a range already built from Today.
        dtInicioCompra.DateTime = primeiro_dia(Today)
        dtFinalCompra.DateTime = ultimo_dia(Today)

        rMarca.Checked = False
        cMarca.Enabled = False
        cMarca.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")

        rGenero.Checked = False
        cGenero.Enabled = False
        cGenero.EditValue = dsTabelas.Tables("genero").Rows(0).Item("codigo")

        rCategoria.Checked = False
        ' The category list gets no preset value, so its checked items are left as they were.
        cCategoriaMultipla.Enabled = False

        rTamanho.Checked = False
        cTamanho.Enabled = False
        cTamanho.EditValue = dsTabelas.Tables("tamanho").Rows(0).Item("codigo")

        rCadastro.Checked = False
        dtInicioCadastro.Enabled = False
        dtFinalCadastro.Enabled = False
        dtInicioCadastro.DateTime = primeiro_dia(Today)
        dtFinalCadastro.DateTime = ultimo_dia(Today)

        Return True
    End Function

    ''' <summary>
    ''' Mirrors a check box state onto one editor. Taking BaseEdit lets the same helper serve every
    ''' lookup editor. The result is always True and callers ignore it.
    ''' </summary>
    Function habilita_desabilita_check(wl_val As Boolean, cCombo As BaseEdit) As Boolean
        cCombo.Enabled = wl_val
        Return True
    End Function

    ''' <summary>
    ''' Each handler enables its editor only while its box is checked, which matches
    ''' SimpleButton1_Click reading an editor only when that box is checked.
    ''' </summary>
    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub

    Private Sub rSexo_CheckedChanged(sender As Object, e As EventArgs) Handles rSexo.CheckedChanged
        habilita_desabilita_check(rSexo.Checked, cSexo)
    End Sub

    Private Sub rEcivil_CheckedChanged(sender As Object, e As EventArgs) Handles rEcivil.CheckedChanged
        habilita_desabilita_check(rEcivil.Checked, cEcivil)
    End Sub

    Private Sub rMes_CheckedChanged(sender As Object, e As EventArgs) Handles rMes.CheckedChanged
        habilita_desabilita_check(rMes.Checked, cMes)
    End Sub

    Private Sub rGrupo1_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo1.CheckedChanged
        habilita_desabilita_check(rGrupo1.Checked, cGrupo1)
    End Sub

    Private Sub rGrupo2_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo2.CheckedChanged
        habilita_desabilita_check(rGrupo2.Checked, cGrupo2)
    End Sub

    Private Sub rMarca_CheckedChanged(sender As Object, e As EventArgs) Handles rMarca.CheckedChanged
        habilita_desabilita_check(rMarca.Checked, cMarca)
    End Sub

    Private Sub rGenero_CheckedChanged(sender As Object, e As EventArgs) Handles rGenero.CheckedChanged
        habilita_desabilita_check(rGenero.Checked, cGenero)
    End Sub

    Private Sub rCategoria_CheckedChanged(sender As Object, e As EventArgs) Handles rCategoria.CheckedChanged
        habilita_desabilita_check(rCategoria.Checked, cCategoriaMultipla)
    End Sub

    Private Sub rTamanho_CheckedChanged(sender As Object, e As EventArgs) Handles rTamanho.CheckedChanged
        habilita_desabilita_check(rTamanho.Checked, cTamanho)
    End Sub

    ''' <summary>
    ''' The date filters drive two editors each, so they set Enabled directly instead of going
    ''' through habilita_desabilita_check.
    ''' </summary>
    Private Sub rCompra_CheckedChanged(sender As Object, e As EventArgs) Handles rCompra.CheckedChanged
        dtInicioCompra.Enabled = rCompra.Checked
        dtFinalCompra.Enabled = rCompra.Checked
    End Sub

    Private Sub rCadastro_CheckedChanged(sender As Object, e As EventArgs) Handles rCadastro.CheckedChanged
        dtInicioCadastro.Enabled = rCadastro.Checked
        dtFinalCadastro.Enabled = rCadastro.Checked
    End Sub

    Private Sub navCompras_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCompras.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' wn_linhadev turns the focused grid row into a tbClientes row index. Code and name are
        ' copied from that row into stCliente before the modal dialog opens.
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1)).Item("nome")
        ' The search period and the contract flag are reset on every click, so values from an
        ' earlier search do not carry over.
        stCliente.iniciobuscacompa = primeiro_dia(Today)
        stCliente.finalbuscacompa = ultimo_dia(Today)
        stCliente.consultacompracontrato = False
        frmBuscaComprasCliente.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name, the same key cmdExcluirLayout_Click uses to
        ' delete it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
