Imports LordaNor.Rotinas
Public Class frmFeriados
     
    Public tbFeriado As New DataTable
    Public tbLoja As New DataTable
    Private Sub frmFeriados_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' When the initial query fails or returns nothing, the form is disposed during Load, so it
        ' closes without being shown to the user.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Builds SELECT descriptor tables for all columns of func_feriadocab with dtferiado &gt;=
    ''' today minus six months, ordered by dtferiado, then fetches holidays and active shops and
    ''' binds the holidays to the grid; returns False on any failure.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "func_feriadocab", "func_feriadocab", 0)
        tabelas_SELECT_inserircampos(campos, "func_feriadocab", "*")
        tabelas_SELECT_inserirwhere(where, "func_feriadocab", "dtferiado", "Date", 0, Today.AddMonths(-6), "", 0, False, ">=")
        tabelas_SELECT_inserirorder(order, "func_feriadocab", "dtferiado")

        ' Clearing the rows keeps stale data out if the fetch below throws, because the tables are
        ' otherwise only replaced on a successful call.
        tbFeriado.Rows.Clear()
        tbLoja.Rows.Clear()


        Try
            exibir_aguardando()
            ' Access type "D" calls the local service object directly; any other value goes
            ' through the SOAP client built by criar_obj_web(0), with the same arguments.
            If wc_tipoacesso = "D" Then
                tbFeriado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                'WEB
                Dim Client As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Client = criar_obj_web(0)
                tbFeriado = Client.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbLoja = Client.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty holiday result counts as a failure too, so having no holidays in the
            ' six-month window also closes the form; Or evaluates both checks.
            If tb_Vazia(tbFeriado) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            FuncferiadocabBindingSource.DataSource = tbFeriado

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The shared operation code ("I" here, "A" for edit) is set before the maintenance dialog
        ' opens.
        wc_operacao = "I"
        frmFeriadosManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub

        wc_operacao = "A"
        frmFeriadosManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub
        If confirma("Excluir", "Pode excluir feriado ?") = False Then Exit Sub

        ' The row index from wn_linhadev reads the holiday's codigo here, and the same index is
        ' used again below to remove the local row.
        Dim n_codigo As Integer = tbFeriado.Rows(wn_linhadev(GridView1))("codigo")

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)

        ' Detail rows keyed by cod_cabec are queued before the header row with the same code, so
        ' dependent rows are deleted first.
        tabelas_IUD_inserirtabela(tabelas, "delete", "func_feriadodet", "cod_cabec", n_codigo)
        tabelas_IUD_inserirtabela(tabelas, "delete", "func_feriadocab", "codigo", n_codigo)

        ' Starts True and is cleared only by an exception, so server errors and connection errors
        ' are reported differently.
        Dim bln_conectou_servidor As Boolean = True
        Dim retorno_servidor As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                retorno_servidor = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                bln_conectou_servidor = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Client As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Client = criar_obj_web(0)
                retorno_servidor = Client.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                bln_conectou_servidor = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not bln_conectou_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server answers with a row whose vf flag marks success and whose mensagem field
            ' holds the error text.
            If retorno_servidor.Rows(0)("vf") = False Then
                erro_comum(retorno_servidor.Rows(0)("mensagem"))
            Else
                ' The local row is removed only after the server confirms; AcceptChanges finalises
                ' the deletion, so the row does not linger as a pending change.
                tbFeriado.Rows(wn_linhadev(GridView1)).Delete()
                tbFeriado.AcceptChanges()
            End If
        End If

    End Sub

    Private Sub navLoja_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLoja.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub

        frmFeriadosLoja.ShowDialog()
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
