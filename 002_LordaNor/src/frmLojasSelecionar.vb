''' <summary>
''' Lets the user pick one row from the "loja" table and returns it through stLoja. On Load,
''' carrega_datasets describes the query in six DataTables and fetches the rows from WebServiceLocal
''' or from a SOAP client, depending on wc_tipoacesso. It then binds the rows to the grid, and a
''' failed load disposes the form. navSelecionar copies the current row into stLoja, while navSair
''' disposes the form without touching stLoja.
''' </summary>
Public Class frmLojasSelecionar


    ''' <summary>
    ''' carrega_datasets replaces this instance with the service result instead of filling it.
    ''' </summary>
    Public tbLoja As New DataTable

    Private Sub frmLojasSelecionar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bOk As Boolean

        bOk = carrega_datasets()

        ' The error was already reported through erro_comum inside carrega_datasets, so the form
        ' just closes.
        If bOk = False Then Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty table came back and was bound. It returns False on an
    ''' empty result or on any exception.
    ''' </summary>
    Public Function carrega_datasets() As Boolean

        ' definicao basica do select que vai no webservice
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim grupo As New DataTable("group")

        ' criar tabelas basicas do select
        tabelas_SELECT_criar(tabelas, campos, join, where, order, grupo)

        ' Tabelas do filtro (incluir na ordem que devem ser abertas)
        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)

        ' Campos para retorno
        tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        tabelas_SELECT_inserircampos(campos, "loja", "fantasia")
        tabelas_SELECT_inserircampos(campos, "loja", "razao")
        tabelas_SELECT_inserircampos(campos, "loja", "siglaloja")
        tabelas_SELECT_inserircampos(campos, "loja", "inventario_inicial")

        ' where e ordenação  
        tabelas_SELECT_inserirwhere(where, "loja", "ativoretaguarda", "Bit", 0, Today, "", 0.0, True, "=")
        ' With the where row above, the query returns only rows whose ativoretaguarda bit equals
        ' True, ordered by fantasia.
        tabelas_SELECT_inserirorder(order, "loja", "fantasia")

        ' carregando no datatable 
        tbLoja.Rows.Clear()
        ' fechar_aguardando is called on the success, empty and exception paths, so the waiting
        ' indicator is always closed.
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, grupo)
            Else
                Dim webretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webretaguarda = criar_obj_web(0)
                tbLoja = webretaguarda.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, grupo)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so the grid is left unbound.
            If tb_Vazia(tbLoja) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function


    Private Sub navSelecionar_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        ' The same wn_linhadev(GridView1) index is used for all four columns, so every field comes
        ' from one row.
        With tbLoja.Rows(wn_linhadev(GridView1))
            ' confirma is set only here, so closing through navSair leaves it unchanged.
            stLoja.confirma = True
            stLoja.codigo = CInt(.Item("codigo"))
            stLoja.siglaloja = CStr(tbLoja.Rows(wn_linhadev(GridView1))("siglaloja"))
            stLoja.fantasia = CStr(tbLoja.Rows(wn_linhadev(GridView1))("fantasia"))
            stLoja.inventario_inicial = CInt(.Item("inventario_inicial"))
        End With

        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
