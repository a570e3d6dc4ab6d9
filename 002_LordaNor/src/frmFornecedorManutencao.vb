''' <summary>
''' Edits one supplier with its addresses, phones and e-mails. All four tables are loaded by
''' stFornecedor.codigo and saved together in one service call. Child rows go through shared
''' dialogs: each handler passes a row in stEnderecoLinha, stFoneLinha or stInternetLinha with an
''' operacao flag, then adds a new row to the local table when confirma comes back True or refreshes
''' the grid after a change. Nothing is sent until cmdConfirma calls gravar. gravar builds a header
''' row from the form fields, sends it with the child tables, returns the resulting codigo through
''' stFornecedor and sets wl_confirma for the list form.
''' </summary>
Public Class frmFornecedorManutencao

    Dim tbFornecedor As New DataTable
    Dim tbEndereco As New DataTable
    Dim tbFone As New DataTable
    Dim tbEmail As New DataTable

    Private Sub frmFornecedorManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        cmdConfirma.Visible = stFornecedor.mostrarbotaosalvar
        ' No row for the code means a new supplier, which defaults to pessoa 1 with purchase-order
        ' use checked. For an existing supplier, a null cod_pessoa becomes 1 and a null
        ' usarpedcompra leaves the box unchecked.
        If tbFornecedor.Rows.Count = 0 Then
            txtFantasia.Text = ""
            txtRazao.Text = ""
            optPessoa.EditValue = 1
            txtContato.Text = ""
            txtObs.Text = ""
            chkPedCompra.Checked = True
        Else
            With tbFornecedor.Rows(0)
                txtFantasia.Text = .Item("fantasia").ToString
                txtRazao.Text = .Item("razao").ToString
                optPessoa.EditValue = If(IsDBNull(.Item("cod_pessoa")), 1, .Item("cod_pessoa"))
                txtContato.Text = .Item("contato").ToString
                txtObs.Text = .Item("obs").ToString
                chkPedCompra.Checked = If(IsDBNull(.Item("usarpedcompra")), False, .Item("usarpedcompra"))
            End With
        End If
    End Sub

    ''' <summary>
    ''' Each of the four loads is a separate call, with its own SOAP client when not in "D" mode. An
    ''' exception in any of them skips the rest and goes to the Catch.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor", "codigo", "codigo", stFornecedor.codigo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbFornecedor = ws.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor", "codigo", "codigo", stFornecedor.codigo)
            End If
            If wc_tipoacesso = "D" Then
                tbEndereco = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stFornecedor.codigo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbEndereco = ws.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stFornecedor.codigo)
            End If
            If wc_tipoacesso = "D" Then
                tbFone = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_fone", "telefone", "cod_fornecedor", stFornecedor.codigo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbFone = ws.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_fone", "telefone", "cod_fornecedor", stFornecedor.codigo)
            End If
            If wc_tipoacesso = "D" Then
                tbEmail = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_email", "internet", "cod_fornecedor", stFornecedor.codigo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbEmail = ws.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_email", "internet", "cod_fornecedor", stFornecedor.codigo)
            End If
            fechar_aguardando()
            ' The whole form is refused if any one of the four tables comes back without columns.
            If tbFornecedor.Columns.Count = 0 Or tbEndereco.Columns.Count = 0 Or tbFone.Columns.Count = 0 Or tbEmail.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The grids are bound straight to the tables, so rows changed through the dialogs are
            ' the rows that gravar sends.
            GridControl1.DataSource = tbEndereco
            GridControl2.DataSource = tbFone
            GridControl3.DataSource = tbEmail
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdEndIncluir_Click(sender As Object, e As EventArgs) Handles cmdEndIncluir.Click
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        ' New addresses start in state SP. razao and pessoa are taken from what is typed on the
        ' form at the moment of the click.
        stEndereco.estado = "SP"
        stEndereco.razao = Trim(txtRazao.Text)
        stEndereco.pessoa = optPessoa.EditValue
        stEndereco.form = Me.Name
        ' NewRow gives a detached row with the table's columns. It joins tbEndereco only when the
        ' dialog confirms, so a cancel leaves the table unchanged.
        stEnderecoLinha = tbEndereco.NewRow
        ' Endereço novo vai com chave -1, que o servidor grava como inclusão.
        stEnderecoLinha.Item("chave") = -1
        frmEndereco.ShowDialog()
        If stEndereco.confirma Then tbEndereco.Rows.Add(stEnderecoLinha)
    End Sub

    Private Sub cmdEndAlterar_Click(sender As Object, e As EventArgs) Handles cmdEndAlterar.Click
        If Not linha_valida(GridView1) Then Exit Sub
        stEndereco.operacao = "A"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEndereco.razao = Trim(txtRazao.Text)
        stEndereco.pessoa = optPessoa.EditValue
        stEndereco.form = Me.Name
        ' The table's own row object is handed over and confirma is not checked afterwards, so the
        ' grid is only refreshed.
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView1))
        frmEndereco.ShowDialog()
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub cmdFoneIncluir_Click(sender As Object, e As EventArgs) Handles cmdFoneIncluir.Click
        stFone.operacao = "I"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.NewRow
        frmCrediarioFone.ShowDialog()
        If stFone.confirma Then tbFone.Rows.Add(stFoneLinha)
    End Sub

    Private Sub cmdFoneAlterar_Click(sender As Object, e As EventArgs) Handles cmdFoneAlterar.Click
        If Not linha_valida(GridView2) Then Exit Sub
        stFone.operacao = "A"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.Rows(wn_linhadev(GridView2))
        frmCrediarioFone.ShowDialog()
        GridControl2.RefreshDataSource()
    End Sub

    Private Sub cmdEmailIncluir_Click(sender As Object, e As EventArgs) Handles cmdEmailIncluir.Click
        stInternet.operacao = "I"
        stInternet.confirma = False
        stInternet.mostrartipo = True
        stInternetLinha = tbEmail.NewRow
        frmInternet.ShowDialog()
        If stInternet.confirma Then tbEmail.Rows.Add(stInternetLinha)
    End Sub

    Private Sub cmdEmailAlterar_Click(sender As Object, e As EventArgs) Handles cmdEmailAlterar.Click
        If Not linha_valida(GridView3) Then Exit Sub
        stInternet.operacao = "A"
        stInternet.confirma = False
        stInternet.mostrartipo = True
        stInternetLinha = tbEmail.Rows(wn_linhadev(GridView3))
        frmInternet.ShowDialog()
        GridControl3.RefreshDataSource()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtFantasia.Text = Trim(txtFantasia.Text)
        txtRazao.Text = Trim(txtRazao.Text)
        If txtFantasia.Text = "" Then
            mensagem("Atenção!", "Informe o nome fantasia do fornecedor.")
            txtFantasia.Focus()
            Exit Sub
        End If
        ' Example: fantasia "ABC" with a blank razao saves razao "ABC".
        If txtRazao.Text = "" Then txtRazao.Text = txtFantasia.Text
        ' On a failed save the form stays open with everything entered.
        If gravar() Then Me.Dispose()
    End Sub

    Function gravar() As Boolean
        ' Clone copies only the columns, so tbCabec gets one fresh row. Its codigo is left unset,
        ' and the key travels as the separate stFornecedor.codigo argument.
        Dim tbCabec As DataTable = tbFornecedor.Clone
        tbCabec.TableName = "fornecedor"
        tbCabec.Rows.Add()
        With tbCabec.Rows(0)
            .Item("fantasia") = txtFantasia.Text
            .Item("razao") = txtRazao.Text
            .Item("cod_pessoa") = optPessoa.EditValue
            .Item("usarpedcompra") = chkPedCompra.Checked
            .Item("contato") = Trim(txtContato.Text)
            .Item("obs") = Trim(txtObs.Text)
        End With
        ' The loaded table names are replaced by endereco, fone and email before the tables are
        ' sent.
        tbEndereco.TableName = "endereco"
        tbFone.TableName = "fone"
        tbEmail.TableName = "email"
        ' Null cells in every string column of the address rows become "". Phones and e-mails fix
        ' only named columns: codtipotelefone 1, padrao False, obs "". These edits change the live
        ' tables, so they remain even if the save fails.
        For Each dr As DataRow In tbEndereco.Rows
            For Each dc As DataColumn In tbEndereco.Columns
                If IsDBNull(dr.Item(dc)) And dc.DataType Is GetType(String) Then dr.Item(dc) = ""
            Next
        Next
        For Each dr As DataRow In tbFone.Rows
            If IsDBNull(dr.Item("codtipotelefone")) Then dr.Item("codtipotelefone") = 1
            If IsDBNull(dr.Item("obs")) Then dr.Item("obs") = ""
        Next
        For Each dr As DataRow In tbEmail.Rows
            If IsDBNull(dr.Item("padrao")) Then dr.Item("padrao") = False
            If IsDBNull(dr.Item("obs")) Then dr.Item("obs") = ""
        Next
        Dim wl_servidor As Boolean = True
        Dim tbRet As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRet = WebServiceLocal.frmFornecedorManutencao_SalvarNovo(wn_wregcliente, stFornecedor.codigo, tbCabec, tbEndereco, tbFone, tbEmail)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRet = ws.frmFornecedorManutencao_SalvarNovo(wn_wregcliente, stFornecedor.codigo, tbCabec, tbEndereco, tbFone, tbEmail)
            End If
        Catch ex As Exception
            ' Any exception, whatever its cause, is reported as a failure to reach the server.
            wl_servidor = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The reply must have at least one row. vf False shows the server's mensagem and keeps the
        ' form open.
        If tbRet.Rows(0).Item("vf") = False Then
            erro_comum(tbRet.Rows(0).Item("mensagem"))
            Return False
        End If
        ' For an include sent with codigo 0, this returns the new code to the caller.
        stFornecedor.codigo = tbRet.Rows(0).Item("codigo")
        stFornecedor.fantasia = txtFantasia.Text
        stFornecedor.confirma = True
        ' wl_confirma makes frmFornecedor reload its list after the dialog closes.
        wl_confirma = True
        Return True
    End Function

    ''' <summary>
    ''' Child rows added or changed here are dropped, since they exist only in the local tables
    ''' until gravar sends them.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
