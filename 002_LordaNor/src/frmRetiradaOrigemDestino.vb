''' <summary>
''' Lets the user pick an account as origin and a store as destination from two lookups filled at
''' load, then returns the choice through the shared stOrigemDestino structure. On load,
''' carregar_itens describes a query on mp_contafull joined to mp_contacanal, fetches stores and
''' accounts either directly or through the web service depending on wc_tipoacesso, and binds both;
''' if that fails the form disposes itself. Confirming writes codes and labels to stOrigemDestino
''' and closes, while the other button closes without setting confirma.
''' </summary>
Public Class frmRetiradaOrigemDestino
    Private tbContaFull As New DataTable
    Private tbLoja As New DataTable

    Private Sub frmRetiradaOrigemDestino_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carregar_itens() Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns True only when both tables have rows; on success each lookup is preset to its first
    ''' row's codigo.
    ''' </summary>
    Function carregar_itens()

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' The six tables describe the query piece by piece and are passed together to
        ' select_tabelas_padrao_unica.
        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "mp_contafull", "mp_contafull", 0)
        tabelas_SELECT_inserircampos(campos, "mp_contafull", "mp_contafull.codigo")
        tabelas_SELECT_inserircampos(campos, "mp_contafull", "mp_contacanal.descricao as descricao_conta")
        tabelas_SELECT_inserirjoin(join, "mp_contafull", "inner join mp_contacanal on mp_contafull.cod_contacanal=mp_contacanal.codigo")
        tabelas_SELECT_inserirorder(order, "mp_contafull", "mp_contacanal.descricao")

        tbLoja.Rows.Clear()
        tbContaFull.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" takes the local path; any other value sends the same arguments through the web
            ' service client.
            If wc_tipoacesso = "D" Then
                tbLoja = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbContaFull = select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim app As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The freshly created client is replaced by the one criar_obj_web(0) returns.
                app = criar_obj_web(0)
                tbLoja = app.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbContaFull = app.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()

            If tb_Vazia(tbLoja) Or tb_Vazia(tbContaFull) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_itens = False
            Else
                LojaBindingSource.DataSource = tbLoja
                MpcontafullBindingSource.DataSource = tbContaFull

                cmbLoja.EditValue = tbLoja.Rows(0).Item("codigo")
                cmbFull.EditValue = tbContaFull.Rows(0).Item("codigo")

                carregar_itens = True
            End If

        Catch ex As Exception
            ' Closing the waiting indicator here too keeps it from staying open when a fetch
            ' throws.
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_itens = False
        End Try
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stOrigemDestino.confirma = True
        ' origem and destino take the selected codes, while the _descr fields keep the labels
        ' shown in the lookups.
        stOrigemDestino.origem = CInt(cmbFull.EditValue)
        stOrigemDestino.destino = CInt(cmbLoja.EditValue)
        stOrigemDestino.origem_descr = cmbFull.Text
        stOrigemDestino.destino_descr = cmbLoja.Text
        Me.Dispose()
    End Sub
End Class
