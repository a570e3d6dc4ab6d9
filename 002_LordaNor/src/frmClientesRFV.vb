' A form that lists customers with their purchase totals over a chosen date range. On load it
' fetches the marital-status, sex, state, customer and store tables in one request and binds them
' to the grid and its lookups. Clicking the query button describes an aggregated SELECT over
' venda_cabec joined to clientes as a set of DataTables and sends it to the server. The result
' replaces the grid's data source. tbClientes holds that result, and the side-bar actions read
' their rows from it using the grid's focused row.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI

Public Class frmClientesRFV
    ''' <summary>
    ''' Holds the lookup tables returned at load, looked up by table name.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Starts empty and is replaced by each query result; the navigation handlers index into it.
    ''' </summary>
    Public tbClientes As DataTable = New DataTable
    Dim tbMeses As DataTable = New DataTable
    ''' <summary>
    ''' Filled by navLista with the email list just before frmListaEmail is opened.
    ''' </summary>
    Public wc_listaemail As String

    Private Sub frmClientesPerfil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores the grid layout saved under this form's name, the same key used by
        ' cmdSalvarLayout and cmdExcluirLayout.
        carregar_layout_grid(GridView1, Me.Name)

        ' The default period is the current month, from its first to its last day.
        dtRFV1.DateTime = primeiro_dia(Today)
        dtRFV2.DateTime = ultimo_dia(Today)

        rEmailRFV.Checked = False

        ' If the lookup tables cannot be loaded, the form disposes itself instead of opening
        ' without data.
        If Not carregar_dataset() Then Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True only after every binding source has been assigned; any failure shows a message
    ''' and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim tbpedido As dsApoio.TabelasSelectDataTable = New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(tbpedido, "clientes_ecivil", "clientes_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "a_estado", "a_estado", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "clientes", "clientes", "*", "codigo", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")

        ' Clears any earlier tables so that a failed reload cannot leave stale lookups behind.
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" uses the local service object; any other value goes through the SOAP
            ' client, and both return the same DataSet shape.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbpedido)
            Else
                Dim WebServ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServ = criar_obj_web(0)
                dsTabelas = WebServ.carrega_lista_tabelas(wn_wregcliente, tbpedido)
            End If

            fechar_aguardando()

            ' A DataSet with no tables is the server's way of signalling failure, so it is treated
            ' as an error.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            '-----------------------------------------------------------------------------------
            ' 3 . Carrega tabela  clientes
            '-----------------------------------------------------------------------------------
            ClientesRFVBindingSource.DataSource = dsTabelas.Tables("clientes")

            '-----------------------------------------------------------------------------------
            ' 4 . Carrega tabela  de estados civil do cliente
            '-----------------------------------------------------------------------------------
            ClientesecivilBindingSource.DataSource = dsTabelas.Tables("clientes_ecivil")

            '-----------------------------------------------------------------------------------
            ' 6 . Carrega tabela  de sexo
            '-----------------------------------------------------------------------------------
            AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")

            '-----------------------------------------------------------------------------------
            ' 8 . Carrega tabela  de loja
            '-----------------------------------------------------------------------------------
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, because the exception may be thrown
            ' before the normal close runs.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        Dim email As Boolean = False
        Dim wc_celular As Boolean = False
        ' The two dates are read from the pickers and sent as the inclusive limits of dtvenda.
        Dim wd_inicial As Date = dtRFV1.DateTime
        Dim wd_Final As Date = dtRFV2.DateTime

        If rEmailRFV.Checked Then email = True
        If rCelularRFV.Checked Then wc_celular = True

        ' Empties the previous result before the query runs; on success the variable is replaced
        ' by the returned table.
        tbClientes.Rows.Clear()
        ' Array (descrição, alias,tipo de JOIN)
        Dim wc_tabelas As New DataTable("tabelas")
        Dim wc_campos As New DataTable("campos")
        Dim wc_join As New DataTable("join")
        Dim wc_where As New DataTable("where")
        Dim wc_order As New DataTable("order")
        Dim wc_group As New DataTable("group")
        tabelas_SELECT_criar(wc_tabelas, wc_campos, wc_join, wc_where, wc_order, wc_group)

        ' venda_cabec is the base table, and every field, join, condition and group below is
        ' tagged with it.
        tabelas_SELECT_inserirtabela(wc_tabelas, "venda_cabec", "venda_cabec", 0)

        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "max(venda_cabec.dtvenda) as dtultimacompra")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "count(venda_cabec.codigo) as qtdetotal")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "sum(venda_cabec.vlliquido) as valortotal")
        ' The IIF guards against division by zero; for example, 3 sales totalling 300 give a
        ' ticketmedio of 100.
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "iif(count(venda_cabec.codigo)=0,0,sum(venda_cabec.vlliquido) /count(venda_cabec.codigo)) as ticketmedio")
        ' Days are counted from the last purchase to the server's current date, not to the end of
        ' the chosen range; a last sale 10 days ago gives 10.
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "DATEDIFF(day,max(venda_cabec.dtvenda),getdate()) as diasnaocompra")

        ' Each non-aggregated customer column listed here must also appear in the GROUP BY list
        ' below, or the grouped SQL is invalid; add to both lists together.
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.codigo")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.nome")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.codsexo")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.codecivil")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.nascimento")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.diames")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.email")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.fonecelular")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.cod_lojacadastro")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.datacadastroincial")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.datacadastro")
        tabelas_SELECT_inserircampos(wc_campos, "venda_cabec", "clientes.cpf")


        ' Because this is an inner join, only customers with at least one sale in the period
        ' appear in the result.
        tabelas_SELECT_inserirjoin(wc_join, "venda_cabec", "inner join clientes on venda_cabec.codcliente=clientes.codigo")

        tabelas_SELECT_inserirwhere(wc_where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wd_inicial, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wc_where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wd_Final, "", 0, False, "<=")
        ' These filters are added only when their option is checked, placing a "<>" condition on
        ' the email or mobile column; with the option off, customers lacking that contact stay in
        ' the list.
        If email Then tabelas_SELECT_inserirwhere(wc_where, "venda_cabec", "clientes.email", "String", 0, Today, "", 0, False, "<>")
        If wc_celular Then tabelas_SELECT_inserirwhere(wc_where, "venda_cabec", "clientes.fonecelular", "String", 0, Today, "", 0, False, "<>")

        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.codigo")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.nome")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.codsexo")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.codecivil")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.nascimento")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.diames")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.email")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.fonecelular")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.cod_lojacadastro")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.datacadastroincial")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.datacadastro")
        tabelas_SELECT_inserirgroup(wc_group, "venda_cabec", "clientes.cpf")

        ' Customers who bought most recently come first.
        tabelas_SELECT_inserirorder(wc_order, "venda_cabec", "max(venda_cabec.dtvenda) desc")

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbClientes = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
            Else
                Dim WebServ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServ = criar_obj_web(0)
                tbClientes = WebServ.select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
            End If
            fechar_aguardando()

            ' An empty result is reported as an error, and the grid's binding is left unchanged.
            If tb_Vazia(tbClientes) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' The grid switches from the full customer table loaded at startup to the aggregated
            ' query result.
            ClientesRFVBindingSource.DataSource = tbClientes

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try


    End Sub


    Private Sub navCompras_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCompras.LinkClicked
        ' Exibe todas as compras do cliente

        If Not linha_valida(GridView1) Then Exit Sub


        ' wn_linhadev converts the grid's focused row into an index into tbClientes, and the
        ' selected customer is passed to the dialog through the shared stCliente.
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1)).Item("nome")
        ' The purchase dialog starts with the current month as its search range, whatever period
        ' was queried here.
        stCliente.iniciobuscacompa = primeiro_dia(Today)
        stCliente.finalbuscacompa = ultimo_dia(Today)
        stCliente.consultacompracontrato = False

        frmBuscaComprasCliente.ShowDialog()

    End Sub

    Private Sub navLista_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' Exibe Lista de emails para exportação ou cópia, utiliazando otextbox
        wc_listaemail = ""
        ' Builds one entry per non-null, non-empty email, each ending in ";" plus CRLF; two emails
        ' E1 and E2 give "E1;" CRLF "E2;" CRLF.
        For i = 0 To tbClientes.Rows.Count - 1
            Dim row As DataRow = tbClientes.Rows(i)
            If IsDBNull(row("email")) = False Then
                If row("email") <> "" Then
                    wc_listaemail = wc_listaemail & row("email") & ";" & vbCrLf
                End If
            End If
        Next
        ' Tells the list form which form opened it.
        wc_nomeform = "frmClientesRFV"
        frmListaEmail.ShowDialog()

    End Sub

    Private Sub navResumo_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navResumo.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        Dim rowview As DataRow

        ' Only the customer code is passed through stCliente to the summary dialog.
        rowview = tbClientes.Rows(wn_linhadev(GridView1))
        stCliente.codigo = rowview("codigo")

        rowview = Nothing

        frmClientesResumo.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' Printing is skipped when the last query returned no rows.
        If tbClientes.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Lista Clientes", True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Me.Dispose()
    End Sub


    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current grid layout under this form's name so it is restored on the next load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
