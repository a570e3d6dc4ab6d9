' Lists financial movements of one chosen type within a date range, for a single store or for all
' stores. On load, the form restores its grid layout and defaults the dates from Today. It then
' fetches its lookup tables in one request, sent directly or through the SOAP web service
' depending on wc_tipoacesso. The search button describes a SELECT in six DataTables, runs it
' through the same two paths and binds the result to the grid. The print, edit and layout actions
' all work on that grid.
Imports DevExpress.Utils.Frames
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraGrid.Columns

Public Class frmPagamentosLoja
    ''' <summary>
    ''' Holds the lookup tables, replaced as a whole each time carrega_dataset runs.
    ''' </summary>
    Public dsTabelas As New DataSet
    Public tbConsulta As New DataTable
    ''' <summary>
    ''' Set only after a search succeeds, so it matches the type of the rows in the grid even if
    ''' LookUpEdit1 has changed since.
    ''' </summary>
    Public wn_codtipofiltro As Integer

    ''' <summary>
    ''' Window class style bit that disables the system close button, so navSair is how the user
    ''' leaves the form.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Or keeps the base class styles and adds the no-close bit on top.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmPagamentosLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The layout is keyed by the form name, the same key used by the save and delete layout
        ' buttons.
        carregar_layout_grid(Me.GridView1, Me.Name)
        Me.dtInicio.EditValue = primeiro_dia(Today)
        Me.dtFinal.EditValue = ultimo_dia(Today)
        Me.tbConsulta.Rows.Clear()

        ' On failure the form is disposed and the Sub exits, so nothing below touches a disposed
        ' form.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Option 1 means a single store; the picker is enabled to match
        ' optLoja_SelectedIndexChanged.
        Me.optLoja.EditValue = 1
        Me.LookUpEdit2.Enabled = True
    End Sub

    Public Function carrega_dataset() As Boolean
        ' Gathers one request per lookup table (name, columns, order column), so all six are
        ' fetched in a single call.
        Dim data_filtro As New dsApoio.TabelasSelectDataTable

        '/* --<loja>--
        inserir_pedido_select(data_filtro, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        '/* FIM --<loja>--

        '/*--<venda_tipo>--
        inserir_pedido_select(data_filtro, "venda_tipo", "venda_tipo", "*", "tipovenda", 0, "", 0, "descricao", "", "")
        '/*--Fim<venda_tipo>--

        '/*--<venda_pagto>--
        inserir_pedido_select(data_filtro, "venda_pagto", "venda_pagto", "*", "", 0, "", 0, "descricao", "", "")
        '/*--Fim<venda_pagto>--

        '/*--<venda_pagtogrupo>--
        inserir_pedido_select(data_filtro, "venda_pagtogrupo", "venda_pagtogrupo", "*", "", 0, "", 0, "descricao", "", "")
        '/*--Fim<venda_pagtogrupo>--

        '/*--<venda_movimento>--
        inserir_pedido_select(data_filtro, "venda_movimento", "venda_movimento", "*", "", 0, "", 0, "descricao", "", "")
        '/*--Fim<venda_movimento>--

        '/*--<cp_subgrupo>--
        inserir_pedido_select(data_filtro, "cp_subgrupo", "cp_subgrupo", "*", "", 0, "", 0, "codigo", "", "")
        '/*FIM--<cp_subgrupo>--

        Me.dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            ' "D" calls the local routine; any other value sends the same arguments through the
            ' web service. Both return a DataSet.
            If wc_tipoacesso = "D" Then
                Me.dsTabelas = carrega_lista_tabelas(wn_wregcliente, data_filtro)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created above is replaced by the one from criar_obj_web.
                ws = criar_obj_web(0)
                Me.dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, data_filtro)
            End If
            fechar_aguardando()

            ' A DataSet with no tables is treated as a load failure.
            If Me.dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.LojaresumoBindingSource.DataSource = Me.dsTabelas.Tables("loja")
            Me.VendatipoBindingSource.DataSource = Me.dsTabelas.Tables("venda_tipo")
            Me.VendapagtogrupoBindingSource.DataSource = Me.dsTabelas.Tables("venda_pagtogrupo")
            Me.VendapagtoBindingSource.DataSource = Me.dsTabelas.Tables("venda_pagto")
            Me.VendamovimentoBindingSource.DataSource = Me.dsTabelas.Tables("venda_movimento")

            ' Defaults to the first store row. An empty loja table throws here, which the Catch
            ' turns into False.
            Me.LookUpEdit2.EditValue = Me.dsTabelas.Tables("loja").Rows(0).Item("codigo")
            ' Preselects type code 6 as the default filter.
            Me.LookUpEdit1.EditValue = 6

            Return True
        Catch ex As Exception
            ' Closes the wait indicator so it does not stay open after an exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' 0 means no store filter; it stays 0 unless optLoja is 1.
        Dim wn_codloja As Integer = 0

        ' Clears the table currently bound to the grid, so an empty or failed search leaves the
        ' grid blank.
        Me.tbConsulta.Rows.Clear()

        If Me.optLoja.EditValue = 1 Then
            wn_codloja = Me.LookUpEdit2.EditValue
        End If

        ' The six tables describe tables, fields, joins, where, order and group; group stays
        ' empty.
        Dim t As New DataTable("tabelas"), c As New DataTable("campos"), j As New DataTable("join"), w As New DataTable("where"), o As New DataTable("order"), g As New DataTable("group")
        tabelas_SELECT_criar(t, c, j, w, o, g)

        '/--<venda_financeiro>-------------------------------------------------------------------------
            tabelas_SELECT_inserirtabela(t, "venda_financeiro", "venda_financeiro", 0)

            tabelas_SELECT_inserircampos(c, "venda_financeiro", "venda_financeiro.valor as total")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "caixa_operacoes.cod_tipo")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "caixa_operacoes.codigo")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "caixa_operacoes.cod_loja")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "venda_financeiro.cod_pagto")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "venda_pagto.cod_grupo")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "caixa_operacoes.obs")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "venda_financeiro.data")
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "venda_financeiro.cod_movimento")
            ' The left join can leave cp_nota null; isnull reports 0 when the operation has no
            ' note.
            tabelas_SELECT_inserircampos(c, "venda_financeiro", "isnull(cp_nota.codigo,0) as codigo_cpnota")

            ' The inner joins drop financial rows with no matching movement, cash operation or
            ' payment; the left join keeps rows without a note.
            tabelas_SELECT_inserirjoin(j, "venda_financeiro", "inner join venda_movimento on venda_financeiro.cod_movimento=venda_movimento.codigo")
            tabelas_SELECT_inserirjoin(j, "venda_financeiro", "inner join caixa_operacoes on venda_financeiro.cod_origem=caixa_operacoes.codigo")
            tabelas_SELECT_inserirjoin(j, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
            tabelas_SELECT_inserirjoin(j, "venda_financeiro", "left join cp_nota on caixa_operacoes.codigo=cp_nota.cod_caixaoperacoes")

            ' The "Int" filters use the integer argument and the "Date" filters use the date
            ' argument; the other one is filler.
            tabelas_SELECT_inserirwhere(w, "venda_financeiro", "venda_financeiro.cod_tipo", "Int", Me.LookUpEdit1.EditValue, Today, "", 0, False, "=")
            ' Both bounds are inclusive; a range of 1 to 31 includes both the 1st and the 31st.
            tabelas_SELECT_inserirwhere(w, "venda_financeiro", "venda_financeiro.data", "Date", 0, Me.dtInicio.DateTime, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(w, "venda_financeiro", "venda_financeiro.data", "Date", 0, Me.dtFinal.DateTime, "", 0, False, "<=")

            ' Only a nonzero store code adds the store condition; otherwise all stores are
            ' returned.
            If Not wn_codloja = 0 Then
                tabelas_SELECT_inserirwhere(w, "venda_financeiro", "caixa_operacoes.cod_loja", "Int", wn_codloja, Today, "", 0, False, "=")
            End If
        '/--<fim venda_financeiro>---------------------------------------------------------------------

        tabelas_SELECT_inserirorder(o, "venda_financeiro", "venda_financeiro.data")
        tabelas_SELECT_inserirorder(o, "venda_financeiro", "caixa_operacoes.obs")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The where table is passed before the joins, in this routine's argument order.
                Me.tbConsulta = select_tabelas_padrao_unica(wn_wregcliente, t, c, w, j, o, g)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                Me.tbConsulta = ws.select_tabelas_padrao_unica(wn_wregcliente, t, c, w, j, o, g)
            End If
            fechar_aguardando()

            ' An empty result is reported as an error, and the binding still points to the cleared
            ' table.
            If tb_Vazia(Me.tbConsulta) = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            Me.CaixadetalhadoBindingSource.DataSource = Me.tbConsulta
            ' Updated only here, after the result is bound.
            Me.wn_codtipofiltro = Me.LookUpEdit1.EditValue
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The report title is built from the lookup display texts and the formatted date range.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Relatório de : " & Me.LookUpEdit1.Text & " - Loja: " & Me.LookUpEdit2.Text & " - De: " & format_data(Me.dtInicio.DateTime) & " até " & format_data(Me.dtFinal.DateTime), False)
    End Sub

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        ' Opens the editor only when the grid has a valid row selected.
        If Not linha_valida(Me.GridView1) Then Exit Sub

        ' Opens the editor modally through its default instance.
        frmPagamentosLojaEditar.ShowDialog()
    End Sub

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' The store picker is usable only for option 1, matching the check in the search button.
        If Me.optLoja.EditValue = 1 Then
            Me.LookUpEdit2.Enabled = True
        Else
            Me.LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form, which is needed because its close button is disabled.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under Me.Name, the same key the load and delete calls use.
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
