''' <summary>
''' Lets the user choose a cod_conta for each loja under the payment code in
''' stConcilia.codvendapagto, then sends those choices to the server. On load, carregar_dataset
''' fetches the loja, conta and existing link tables, and preencher_grid builds one grid row per
''' loja, prefilled by retornar_conta_cadastrada. The three DataTables are shared form state, so
''' carregar_dataset must run before preencher_grid. On save, only rows with a nonzero cod_conta are
''' posted, and the clear button sets a row back to 0 so that loja is left out.
''' </summary>
Public Class frmVendaPagtoConciliacaoConta
    Dim tbLojas As New DataTable
    Dim tbContas As New DataTable
    Dim tbConciliaConta As New DataTable

    Private Sub frmVendaPagtoConciliacaoConta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself and the grid is never filled.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        Else
            Call preencher_grid()
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        ' Clearing first means a repeated load starts from empty tables; the fetched tables then
        ' replace these objects.
        Call tbLojas.Rows.Clear()
        Call tbContas.Rows.Clear()
        Call tbConciliaConta.Rows.Clear()
        Call DsVenda.venda_pagtoconciliaconta.Rows.Clear()

        Try
            Call exibir_aguardando()
            ' "D" uses WebServiceLocal directly; any other value goes through a SOAP client from
            ' criar_obj_web(0) with the same arguments.
            If wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbContas = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
                tbConciliaConta = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "cp_contacorrenteconcilia", "codigo", "cod_vendapagto", stConcilia.codvendapagto)
            Else
                Dim NVR As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                NVR = criar_obj_web(0)
                tbLojas = NVR.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbContas = NVR.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
                tbConciliaConta = NVR.carrega_cadastro_padrao_int(wn_wregcliente, "cp_contacorrenteconcilia", "codigo", "cod_vendapagto", stConcilia.codvendapagto)

            End If


            Call fechar_aguardando()
            ' If tb_Vazia flags any one of the three tables, the load returns False and the form
            ' closes.
            If tb_Vazia(tbLojas) Or tb_Vazia(tbContas) Or tb_Vazia(tbConciliaConta) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLojas
            CpcontacorrenteBindingSource.DataSource = tbContas
            Return True

        Catch ex As Exception
            ' The wait indicator is closed before the error is shown, so it is not left open.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Public Function preencher_grid() As Boolean
        Dim n_itemloop As Integer
        Dim linha As DataRow
        ' Grid row i is filled from tbLojas row i, so the two tables stay index-aligned.
        For n_itemloop = 0 To tbLojas.Rows.Count - 1
            Call DsVenda.venda_pagtoconciliaconta.Rows.Add()
            linha = DsVenda.venda_pagtoconciliaconta.Rows(n_itemloop)
            linha("cod_loja") = tbLojas.Rows(n_itemloop)("codigo")
            ' For example, loja 5 with a link row (5, 12) gets 12, and a loja with no link row
            ' gets 0.
            linha("cod_conta") = retornar_conta_cadastrada(tbLojas.Rows(n_itemloop)("codigo"))
            linha = Nothing
        Next
        Return True
    End Function
    Public Function retornar_conta_cadastrada(wn_codloja As Integer) As Integer
        Dim linha As DataRow
        Dim wn_codconta As Integer = 0
        Dim n_itemloop As Integer
        ' This is a linear scan: the first row with a matching cod_loja wins, and any later
        ' duplicates are ignored.
        For n_itemloop = 0 To tbConciliaConta.Rows.Count - 1
            linha = tbConciliaConta.Rows(n_itemloop)
            If linha("cod_loja") = wn_codloja Then
                wn_codconta = linha("cod_conta")
                Exit For
            End If
            linha = Nothing
        Next
        Return wn_codconta
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not confirma("Salvar", "Pode Salvar configurações ?") Then
            Exit Sub
        End If
        ' EndEdit commits the cell still being edited, so the loop below sees its value.
        Call VendapagtoconciliacontaBindingSource.EndEdit()
        Dim wtbContas As New DataTable("contas")
        Call wtbContas.Columns.Add("cod_loja", GetType(Integer))
        Call wtbContas.Columns.Add("cod_conta", GetType(Integer))
        Dim iloop As Integer
        Dim wvf As Boolean = True
        For iloop = 0 To DsVenda.venda_pagtoconciliaconta.Rows.Count - 1
            Dim linha As DataRow
            linha = DsVenda.venda_pagtoconciliaconta.Rows(iloop)
            ' Null and 0 are both skipped; for example, grid rows (1,7), (2,0) and (3,null) send
            ' only (1,7).
            If Not IsDBNull(linha("cod_conta")) Then
                If linha("cod_conta") <> 0 Then
                    wtbContas.Rows.Add()
                    wtbContas.Rows(wtbContas.Rows.Count - 1)("cod_loja") = linha("cod_loja")
                    wtbContas.Rows(wtbContas.Rows.Count - 1)("cod_conta") = linha("cod_conta")
                End If
            End If
            linha = Nothing
        Next
        wtbContas.AcceptChanges()
        wvf = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try

                Call exibir_aguardando()
                tb = WebServiceLocal.frmVendaPagtoConciliaConta_Grava(wn_wregcliente, stConcilia.codvendapagto, wtbContas)
            Catch ex As Exception
                ' Any exception, whether from creating the client or from the call, shows the
                ' connection message and keeps the form open.
                wvf = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try

                Call exibir_aguardando()
                Dim NVR As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                NVR = criar_obj_web(0)
                tb = NVR.frmVendaPagtoConciliaConta_Grava(wn_wregcliente, stConcilia.codvendapagto, wtbContas)
            Catch ex As Exception
                wvf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If
        If Not wvf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The reply's first row carries vf and mensagem; when vf is False, the server's
            ' message is shown and the form stays open.
            If tb.Rows(0)("vf") = False Then
                Call erro_comum(tb.Rows(0)("mensagem"))
                Exit Sub
            End If
        End If
        ' The form closes only after the server confirms the save.
        Call Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If Not confirma("Sair", "Pode sair sem Salvar ?") Then
            Exit Sub
        End If
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' wn_linhadev maps the focused grid row to its data row; a cod_conta of 0 makes the save
        ' loop omit this loja.
        DsVenda.venda_pagtoconciliaconta.Rows(wn_linhadev(GridView1))("cod_conta") = 0
        DsVenda.venda_pagtoconciliaconta.AcceptChanges()
    End Sub
End Class
