''' <summary>
''' Loads the active stores with their two stock flags into an editable grid, then sends the edited
''' flags back to the server. Both loading and saving go through either a local service object or a
''' remote SOAP client, chosen by wc_tipoacesso. The grid is bound to tbLoja, so user edits land in
''' that table, which the save handler then reads. A successful save or a failed load disposes the
''' form.
''' </summary>
Public Class frmLojasEstoqueMP
    ''' <summary>
    ''' Replaced entirely by the server result in carrega_datasets and read row by row when saving.
    ''' </summary>
    Dim tbLoja As New DataTable

    Private Sub frmLojasEstoqueMP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On a failed load the form is disposed before it is shown. Exiting here keeps the column
        ' settings below from running on a disposed form.
        If carrega_datasets() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Only the VELMEREX user may edit ok2. Both branches set the flags, so the designer
        ' defaults do not matter.
        If stUsuario.descricao = "VELMEREX" Then
            GridView1.Columns("ok2").OptionsColumn.AllowEdit = True
            GridView1.Columns("ok2").OptionsColumn.AllowFocus = True
        Else
            GridView1.Columns("ok2").OptionsColumn.AllowEdit = False
            GridView1.Columns("ok2").OptionsColumn.AllowFocus = False
        End If

    End Sub

    Function carrega_datasets() As Boolean
        tbLoja.Rows.Clear()

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)

        tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        tabelas_SELECT_inserircampos(campos, "loja", "fantasia")
        ' The aliases ok and ok2 are the column names the grid and the save handler use. Saving
        ' maps them back to usaestoquemp and emitenfemp.
        tabelas_SELECT_inserircampos(campos, "loja", "usaestoquemp AS ok")
        tabelas_SELECT_inserircampos(campos, "loja", "emitenfemp AS ok2")

        ' Restricts the query to stores whose ativo bit equals True.
        tabelas_SELECT_inserirwhere(where, "loja", "ativo", "Bit", 0, Today, "", 0, True, "=")

        tabelas_SELECT_inserirorder(order, "loja", "fantasia")

        Try
            exibir_aguardando()
            ' The value "D" uses WebServiceLocal. Any other value uses the client returned by
            ' criar_obj_web(0), which replaces the one created on the line before it.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ws = criar_obj_web(0)
                tbLoja = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()


            ' An empty result counts as a failure, so Load then disposes the form.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            Me.LojamarcarBindingSource.DataSource = tbLoja

            Return True
        Catch ex As Exception
            ' The wait indicator is closed here because the exception skipped the earlier close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If confirma("Salvar", "Pode salvar configurações ?") = False Then
            Exit Sub
        End If
        Dim contador As Integer

        Dim conecta_tipo As Boolean = True

        Dim tbPai As New DataTable
        Dim tb As New DataTable("usarestoque")

        tb.Columns.Add("codigo", GetType(System.Int32))
        tb.Columns.Add("usaestoquemp", GetType(System.Boolean))
        tb.Columns.Add("emitenfemp", GetType(System.Boolean))

        ' Each row is added in the same order it is read, so tb.Rows(contador) is always the row
        ' just added.
        For contador = 0 To tbLoja.Rows.Count - 1
            Dim linha As DataRow = tbLoja.Rows(contador)
            tb.Rows.Add()
            tb.Rows(contador).Item("codigo") = linha.Item("codigo")
            tb.Rows(contador).Item("usaestoquemp") = linha.Item("ok")
            tb.Rows(contador).Item("emitenfemp") = linha.Item("ok2")
            linha = Nothing
        Next
        tb.AcceptChanges()

        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tbPai = WebServiceLocal.frmMP_LojasUsarEstoque(wn_wregcliente, tb)
                Catch ex As Exception
                    ' Any exception, whatever its cause, is reported only as a connection failure
                    ' through conecta_tipo.
                    conecta_tipo = False
                End Try

            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                    ws = criar_obj_web(0)
                    tbPai = ws.frmMP_LojasUsarEstoque(wn_wregcliente, tb)
                Catch ex As Exception
                    conecta_tipo = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If conecta_tipo = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The reply's first row carries vf and mensagem. When vf is False, the message is shown
        ' and the form stays open so the user can retry.
        If tbPai.Rows(0).Item("vf") = False Then
            erro_comum(tbPai.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without sending any of the edits.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
