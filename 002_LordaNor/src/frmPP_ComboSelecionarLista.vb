''' <summary>
''' A dialog that loads the lists of one combo (keyed by stPromocao.codcabec) into GridView2 and
''' runs in the mode set by stPromocao.operacao: "P" picks a single list, and "L" edits descriptions
''' and values and saves them. Results go back through shared state: stPromocao.codlista, descrlista
''' and confirma when picking, and wl_confirma plus the caller's frmPR_Combos.tbCombos row when
''' saving. Load calls carregar_dataset first. Saving runs consiste_combo, which sets
''' wn_valortotalcombo before navSalvar compares it with stPromocao.valorcombo. Server calls run
''' locally or through the SOAP client, depending on wc_tipoacesso.
''' </summary>
Public Class frmPP_ComboSelecionarLista
    ''' <summary>
    ''' Bound to the grid through PrcombolistaBindingSource, so a row index taken from GridView2 via
    ''' wn_linhadev is used directly on this table.
    ''' </summary>
    Dim tbLista As New DataTable
    ''' <summary>
    ''' Rounded sum of valorlista written by consiste_combo; it is 0 until that runs.
    ''' </summary>
    Dim wn_valortotalcombo As Single = 0
    Private Sub frmPP_ComboSelecionarLista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form before it is shown, and the error message has already
        ' been displayed.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' Any operacao other than "L" or "P" leaves the buttons and columns as the designer set
        ' them.
        Select Case stPromocao.operacao
            Case "L"
                navSalvar.Visible = True
                navSelecionar.Visible = False
                GridView2.Columns("descricao").OptionsColumn.AllowEdit = True
                GridView2.Columns("descricao").OptionsColumn.AllowFocus = True

                GridView2.Columns("valorlista").OptionsColumn.AllowEdit = True
                GridView2.Columns("valorlista").OptionsColumn.AllowFocus = True
            Case "P"
                navSalvar.Visible = False
                navSelecionar.Visible = True
                GridView2.Columns("descricao").OptionsColumn.AllowEdit = False
                GridView2.Columns("descricao").OptionsColumn.AllowFocus = False

                GridView2.Columns("valorlista").OptionsColumn.AllowEdit = False
                GridView2.Columns("valorlista").OptionsColumn.AllowFocus = False
        End Select

        If stPromocao.operacao = "P" Then
            ' With only one list there is nothing to choose, so it is returned at once and the
            ' dialog closes without user input.
            If tbLista.Rows.Count = 1 Then
                stPromocao.codlista = tbLista.Rows(0)("codigo")
                stPromocao.descrlista = tbLista.Rows(0)("descricao")
                stPromocao.confirma = True
                Me.Dispose()
                Exit Sub
            End If
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        tbLista.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" calls the routine in-process, and any other value goes through the web service.
            ' The client created by New is replaced by the one from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLista = carrega_cadastro_padrao_int(wn_wregcliente, "pr_combolista", "codigo", "cod_cabec", stPromocao.codcabec)
            Else
                Dim wp_obj_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wp_obj_web = criar_obj_web(0)
                tbLista = wp_obj_web.carrega_cadastro_padrao_int(wn_wregcliente, "pr_combolista", "codigo", "cod_cabec", stPromocao.codcabec)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so Load closes the form.
            If tb_Vazia(tbLista) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            PrcombolistaBindingSource.DataSource = tbLista
            Return True
        Catch ex As Exception
            ' Repeated here because an exception skips the call above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        stPromocao.codlista = tbLista.Rows(wn_linhadev(GridView2))("codigo")
        stPromocao.descrlista = tbLista.Rows(wn_linhadev(GridView2))("descricao")
        stPromocao.confirma = True
        Me.Dispose()


    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        stPromocao.confirma = False
        Me.Dispose()
    End Sub
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits the cell being edited into tbLista so that consiste_combo and the copy below see
        ' the latest values.
        PrcombolistaBindingSource.EndEdit()
        GridView2.PostEditor()
        If Not consiste_combo() Then Exit Sub
        If Not confirma("Salvar", "Pode salvar alterações ?") Then Exit Sub
        ' Sends only codigo, descricao and valorlista. AcceptChanges then marks every copied row
        ' as unchanged.
        Dim tbLista_alt As New DataTable("modelos")
        tbLista_alt.Columns.Add("codigo", GetType(System.Int32))
        tbLista_alt.Columns.Add("descricao", GetType(System.String))
        tbLista_alt.Columns.Add("valorlista", GetType(System.Single))

        Dim wn_ind As Integer
        For wn_ind = 0 To tbLista.Rows.Count - 1
            Dim wp_dr_lista As DataRow = tbLista.Rows(wn_ind)
            tbLista_alt.Rows.Add()
            tbLista_alt.Rows(wn_ind)("codigo") = wp_dr_lista("codigo")
            tbLista_alt.Rows(wn_ind)("descricao") = wp_dr_lista("descricao")
            tbLista_alt.Rows(wn_ind)("valorlista") = wp_dr_lista("valorlista")

            wp_dr_lista = Nothing
        Next
        tbLista_alt.AcceptChanges()
        ' A value of 0 means the combo total is unchanged. For example, if valorcombo is 30 and
        ' the lists sum to 10 + 15, then 25 is sent.
        Dim wn_novovlr_combo As Single = 0
        If wn_valortotalcombo <> stPromocao.valorcombo Then
            wn_novovlr_combo = wn_valortotalcombo
        End If

        ' Any exception from either path clears this flag. The user then sees a connection message
        ' and the dialog stays open.
        Dim wl_chamadaservidor_ok As Boolean = True
        Dim wp_dt_ret As New DataTable
        If wc_tipoacesso = "D" Then '===================== Dedicado
            Try
                exibir_aguardando()
                wp_dt_ret = frmPR_EditarListaCombo(wn_wregcliente, stPromocao.codcabec, wn_novovlr_combo, tbLista_alt)
            Catch ex As Exception
                wl_chamadaservidor_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wp_obj_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wp_obj_web = criar_obj_web(0)
                wp_dt_ret = wp_obj_web.frmPR_EditarListaCombo(wn_wregcliente, stPromocao.codcabec, wn_novovlr_combo, tbLista_alt)
            Catch ex As Exception
                wl_chamadaservidor_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_chamadaservidor_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The server answers with a row whose vf flag marks success. When it is False, its
            ' mensagem is shown and nothing is closed.
            If wp_dt_ret.Rows(0)("vf") = False Then
                erro_comum(wp_dt_ret.Rows(0)("mensagem"))
                Exit Sub
            Else
                ' Mirrors the new total into the calling grid's selected row, and AcceptChanges
                ' keeps it from showing as a pending edit.
                If wn_novovlr_combo <> 0 Then
                    frmPR_Combos.tbCombos.Rows(wn_linhadev(frmPR_Combos.GridView1))("valortotal") = wn_novovlr_combo
                    frmPR_Combos.tbCombos.Rows(wn_linhadev(frmPR_Combos.GridView1)).AcceptChanges()
                End If
            End If
        End If
        wl_confirma = True
        Me.Dispose()


    End Sub
    Public Function consiste_combo() As Boolean
        Dim wn_ind As Integer
        Dim wn_valortotallista As Single = 0
        Dim wl_preenchimento_ok As Boolean = False
        ' Sums the values and trims each description in place. The loop stops at the first blank
        ' description, with the flag set to True.
        For wn_ind = 0 To tbLista.Rows.Count - 1
            Dim wp_lista As DataRow = tbLista.Rows(wn_ind)
            wn_valortotallista += wp_lista("valorlista")
            wp_lista("descricao") = Trim(wp_lista("descricao"))
            If wp_lista("descricao") = "" Then
                wl_preenchimento_ok = True
                Exit For
            End If
            wp_lista = Nothing
        Next


        If wl_preenchimento_ok Then
            mensagem("Atenção!", "Informe a descrição de cada lista.")
            Return False
        End If
        ' Rounds to two decimals, so 12.333 + 7.111 = 19.444 gives 19.44.
        wn_valortotalcombo = CSng(Math.Round(wn_valortotallista, 2))
        ' If the user declines to change the combo total, validation fails and nothing is saved.
        ' If they accept, navSalvar sends this sum as the new total.
        If wn_valortotalcombo <> stPromocao.valorcombo Then
            If Not confirma("Valor", "Valor da somatória das listas diferente do valor total do Combo. Deseja alterar o valor total do Combo ?") Then
                Return False
            End If
        End If
        Return True
    End Function
End Class
