''' <summary>
''' Lists product colour variants (modelo_cor rows) whose points are not zero, optionally limited to
''' one brand, and lets the user reset those points for one row, one brand or all brands. On load
''' the brand list is fetched into tbMarca for the lookup. The search button describes a SELECT
''' through the tabelas_SELECT_* helpers and sends it either to WebServiceLocal or to a SOAP client,
''' depending on whether wc_tipoacesso is "D". tbPontos holds the grid rows and is shared by the
''' search, reset and print handlers. Each reset calls the server first and changes tbPontos only
''' when the server's first return row reports success.
''' </summary>
Public Class frmProdutosPontuados
    ''' <summary>
    ''' Brand rows bound to MarcaBindingSource for the lookup; the server call replaces the whole
    ''' table rather than filling it.
    ''' </summary>
    Dim tbMarca As New DataTable
    ''' <summary>
    ''' Rows shown in GridView1; the reset handlers use the grid's row index directly on this table,
    ''' so it must stay the grid's data source.
    ''' </summary>
    Dim tbPontos As New DataTable
    Private Sub frmProdutosPontuados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Value 2 means all brands, which matches disabling the lookup on the next line;
        ' afterwards the SelectedIndexChanged handler keeps the two in step.
        RadioGroup1.EditValue = 2
        LookUpEdit1.Enabled = False
        tbPontos.Rows.Clear()
        '--------------------------------------------------
        If carregar_dataset() = False Then
            ' If the brand list cannot be loaded the form is disposed, so it is never used with an
            ' empty lookup.
            Me.Dispose()
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        tbMarca.Rows.Clear()
        '--------------------------------------------------------------------
        Try
            exibir_aguardando()
            ' "D" uses the in-process WebServiceLocal; any other value goes through the SOAP
            ' client returned by criar_obj_web(0), which replaces the instance created on the line
            ' before.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbMarca = ws.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            End If
            fechar_aguardando()
            ' An empty brand list counts as a failure; this check also guards the Rows(0) read
            ' below.
            If tb_Vazia(tbMarca) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '--------------------------------------------------
            MarcaBindingSource.DataSource = tbMarca
            ' Preselects the first brand so the lookup already holds a code when the user switches
            ' to a single brand.
            LookUpEdit1.EditValue = tbMarca.Rows(0).Item("codigo")
            '-------------------------------------
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, because an exception skips the close
            ' call in the Try block.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Radio value 1 means a single brand; every other value means all brands.
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Zero means no brand filter; it only takes the lookup's code when radio value 1 is
        ' selected.
        Dim wn_cod_marca As Integer = 0
        Dim tabelas, campos, join, where, order, group As DataTable
        '------------------------------------------------------
        If RadioGroup1.EditValue = 1 Then
            wn_cod_marca = LookUpEdit1.EditValue
        End If
        tabelas = New DataTable("tabelas")
        campos = New DataTable("campos")
        join = New DataTable("join")
        where = New DataTable("where")
        order = New DataTable("order")
        group = New DataTable("group")
        ' Sets up the six descriptor tables; the insert helpers below add rows to them, and the
        ' server builds the query from those rows.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "modelo_cor", "modelo_cor", 0)
        '--------------------------------------------------
        tabelas_SELECT_inserircampos(campos, "modelo_cor", "modelo_cor.codigo as modelocor_codigo")
        tabelas_SELECT_inserircampos(campos, "modelo_cor", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(campos, "modelo_cor", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(campos, "modelo_cor", "modelo_cor.cor_aux as cor_descricao")
        tabelas_SELECT_inserircampos(campos, "modelo_cor", "modelo_cor.pontos")
        '--------------------------------------
        tabelas_SELECT_inserirjoin(join, "modelo_cor", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "modelo_cor", "inner join marca on modelo.cod_marca=marca.codigo")
        '-------------------------------------
        tabelas_SELECT_inserirwhere(where, "modelo_cor", "pontos", "Int", 0, Today, "", 0, False, "<>")
        ' The brand condition is added only when a code was chosen. For example, radio 1 with
        ' brand 5 gives pontos <> 0 and modelo.cod_marca = 5.
        If wn_cod_marca <> 0 Then
            tabelas_SELECT_inserirwhere(where, "modelo_cor", "modelo.cod_marca", "Int", wn_cod_marca, Today, "", 0, False, "=")
        End If
        '-------------------------------------
        tabelas_SELECT_inserirorder(order, "modelo_cor", "marca.descricao")
        tabelas_SELECT_inserirorder(order, "modelo_cor", "modelo.descricao")
        tabelas_SELECT_inserirorder(order, "modelo_cor", "modelo_cor.cor_aux")
        '---------------------------------------------------------------------
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPontos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPontos = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            '----------------------------------
            If tb_Vazia(tbPontos) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ProdutospontuadosBindingSource.DataSource = tbPontos
            '-----------------------------------
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navLimparPontos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLimparPontos.LinkClicked
        ' Stops when no valid grid row is selected, so the row index below refers to an existing
        ' row.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim wn_cod As Integer = 0
        Dim ws As String = ""
        ' Reads the key used for the update and a model-plus-colour label for the confirmation
        ' text.
        With tbPontos.Rows(wn_linhadev(GridView1))
            wn_cod = .Item("modelocor_codigo")
            ws = .Item("modelo_descricao") & " " & .Item("cor_descricao")
        End With
        '--------------------------------------------------------------------------------------------
        If confirma("Limpar", "Pode limpar os pontos do produto " & ws & " ?") = False Then
            Exit Sub
        End If
        '----------------------------------------------------
        Dim tabela, campos As DataTable
        tabela = New DataTable("tabelas")
        campos = New DataTable("campos")
        tabelas_IUD_criar(tabela, campos)
        ' Describes an update of the modelo_cor row whose codigo equals wn_cod, and the next line
        ' sets its pontos to 0.
        tabelas_IUD_inserirtabela(tabela, "update", "modelo_cor", "codigo", wn_cod)
        tabelas_IUD_inserircampo(campos, "modelo_cor", "pontos", "Int", 0, Today, "", 0, False)
        '---------------------------------------------------------------------------------------
        Dim vf_atualiza As Boolean = True
        Dim tb_retorno_atualiza As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno_atualiza = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabela, campos, "", "", 0)
            Catch erro As Exception
                vf_atualiza = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_servidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servidor = criar_obj_web(0)
                tb_retorno_atualiza = ws_servidor.atualizar_tabelas_padrao(wn_wregcliente, tabela, campos, "", "", 0)
            Catch erro As Exception
                vf_atualiza = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf_atualiza = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a row holding a vf success flag and a mensagem text shown when
        ' vf is False.
        If tb_retorno_atualiza.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno_atualiza.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Mirrors the server change locally. AcceptChanges leaves the row unmodified, and it stays
        ' visible with 0 points until the next search reruns the pontos <> 0 filter.
        tbPontos.Rows(wn_linhadev(GridView1)).Item("pontos") = 0
        tbPontos.Rows(wn_linhadev(GridView1)).AcceptChanges()
    End Sub

    Private Sub navLimparTudo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLimparTudo.LinkClicked
        ' An empty grid means there is nothing to reset, so the server is not called.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim ws As String = ""
        ' Zero is sent when all brands are selected; the confirmation text below names the brand
        ' or says all brands to match.
        Dim wn_cod_marca As Integer = 0
        If RadioGroup1.EditValue = 1 Then
            wn_cod_marca = LookUpEdit1.EditValue
            ws = "Confirma limpeza de pontos da marca " & LookUpEdit1.Text & " ?"
        Else
            ws = "Confirma limpeza de pontos de TODAS AS MARCAS ?"
        End If
        If confirma("Limpar", ws) = False Then
            Exit Sub
        End If
        '---------------------------------------------------
        Dim vf_atualiza As Boolean = True
        Dim tb_retorno_atualiza As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno_atualiza = WebServiceLocal.frmPontos_produtos_limpar_marca(wn_wregcliente, wn_cod_marca)
            Catch erro As Exception
                vf_atualiza = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_servidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servidor = criar_obj_web(0)
                tb_retorno_atualiza = ws_servidor.frmPontos_produtos_limpar_marca(wn_wregcliente, wn_cod_marca)
            Catch erro As Exception
                vf_atualiza = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf_atualiza = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb_retorno_atualiza.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno_atualiza.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' After a reported success the whole local list is emptied rather than reloaded from the
        ' server.
        tbPontos.Rows.Clear()
        tbPontos.AcceptChanges()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The printed title includes the lookup text only when a single brand is selected.
        If RadioGroup1.EditValue = 1 Then
            botao_imprimir(GridControl1, GridView1, "Produtos Pontuados - Marca: " & LookUpEdit1.Text, False)
        Else
            botao_imprimir(GridControl1, GridView1, "Produtos Pontuados", False)
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it; the load handler uses the same call when the brand list
        ' fails.
        Me.Dispose()
    End Sub
End Class
