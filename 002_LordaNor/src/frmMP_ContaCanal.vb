''' <summary>
''' Shows the channel accounts in a grid, with lookup tables for channels and stores, all loaded
''' from the server. When the access type is "D" the data comes from the in-process WebServiceLocal;
''' otherwise it comes from a SOAP client. The insert and alter links pass the operation to the
''' maintenance dialog through the shared VariaveisPublicas flags, and reload the grid only when the
''' dialog leaves wl_confirma True. Automatic inclusion reads the distinct channel/account pairs
''' found in orders and drops blank ones and ones already in tbContaCanal. It inserts the rest one
''' at a time and then reloads, so tbContaCanal must already be loaded when it runs.
''' </summary>
Public Class frmMP_ContaCanal
    Public tbCanal As New DataTable
    Public tbContaCanal As New DataTable
    Public tbLoja As New DataTable
    Private tbAuto As New DataTable

    Private Sub frmMP_ContaCanal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load has already shown its error message, so the form disposes itself instead
        ' of opening with empty grids.
        If carrega_dataset() = False Then Me.Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean
        ' Clearing empties the current instances and the grids bound to them; the service calls
        ' below then replace the references outright with newly returned tables.
        tbCanal.Rows.Clear()
        tbContaCanal.Rows.Clear()
        tbLoja.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbCanal = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaCanal = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_contacanal", "descricao")
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
            Else
                Dim wObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wObj = Rotinas.criar_obj_web(0)
                tbCanal = wObj.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaCanal = wObj.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_contacanal", "descricao")
                tbLoja = wObj.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
            End If
            ' The wait indicator is closed before the emptiness check, so both the error path and
            ' the success path leave it closed.
            Call Rotinas.fechar_aguardando()
            ' Or evaluates all three checks, and any empty table fails the whole load, so a server
            ' with no registered accounts yet also reports this error and closes the form.
            If Rotinas.tb_Vazia(tbCanal) Or Rotinas.tb_Vazia(tbContaCanal) Or Rotinas.tb_Vazia(tbLoja) Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Binding happens only after all three tables loaded; on failure the binding sources
            ' keep pointing at the tables cleared above.
            MpcanalBindingSource.DataSource = tbCanal
            MpcontacanalBindingSource.DataSource = tbContaCanal
            LojaBindingSource.DataSource = tbLoja
            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The flag is reset first so that a stale True from an earlier dialog cannot trigger a
        ' reload; "I" tells the shared state this is an insert.
        VariaveisPublicas.wl_confirma = False
        VariaveisPublicas.wc_operacao = "I"
        frmMP_ContaCanalManutencao.ShowDialog()
        If VariaveisPublicas.wl_confirma = True Then Call carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Alter needs a valid selected grid row; otherwise nothing happens.
        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If
        VariaveisPublicas.wl_confirma = False
        VariaveisPublicas.wc_operacao = "A"
        frmMP_ContaCanalManutencao.ShowDialog()
        If VariaveisPublicas.wl_confirma = True Then Call carrega_dataset()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Deletion is delegated with the selected row's index, the table and its key and
        ' description columns; no reload follows here, unlike insert and alter.
        Call RotinasDados.excluir_registro(tbContaCanal, Rotinas.wn_linhadev(GridView1), "mp_contacanal", "codigo", "descricao", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub navInclusaoAutomatica_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navInclusaoAutomatica.LinkClicked
        If Rotinas.confirma("Inclusão", "Confirma o cadastro automático das contas disponíveis ?") = True Then
            If carrega_dataset_automatico() = False Then Exit Sub
            ' Walking backwards keeps the indices of rows not yet visited stable while rows are
            ' deleted.
            For wCount As Integer = tbAuto.Rows.Count - 1 To 0 Step -1
                With tbAuto.Rows(wCount)
                    ' OrElse short-circuits, so Trim never runs on a DBNull account.
                    If IsDBNull(.Item("conta_canal")) OrElse Trim(.Item("conta_canal")) = "" Then
                        .Delete()
                    Else
                        ' Order accounts are matched against the description column; e.g. an order
                        ' row with channel 3 and account "ABC" is dropped if tbContaCanal holds
                        ' cod_canal 3 with descricao "ABC".
                        If conta_ja_cadastrada(.Item("cod_canal"), .Item("conta_canal")) = True Then .Delete()
                    End If
                End With
            Next
            ' Commits the deletions so the count and the insert loop see only the kept rows;
            ' reading a deleted row's Item would throw.
            tbAuto.AcceptChanges()
            If tbAuto.Rows.Count = 0 Then
                Call Rotinas.mensagem("Atenção!", "Não existem contas disponíveis para cadastro.")
            Else
                For wCount As Integer = 0 To tbAuto.Rows.Count - 1
                    With tbAuto.Rows(wCount)
                        ' Each pair is inserted separately and the Boolean result is not checked,
                        ' so the reload afterwards is what shows which accounts were actually
                        ' added.
                        Call incluir_contas_auto(.Item("cod_canal"), .Item("conta_canal"))
                    End With
                Next
                Call carrega_dataset()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Describes a SELECT of cod_canal and conta_canal from mp_pedido, grouped by both, so each
    ''' distinct pair comes back once; the join, where and order tables stay empty.
    ''' </summary>
    Public Function carrega_dataset_automatico() As Boolean
        Dim tabelasSQL As New DataTable("tabelas")
        Dim camposSQL As New DataTable("campos")
        Dim joinSQL As New DataTable("join")
        Dim whereSQL As New DataTable("where")
        Dim orderSQL As New DataTable("order")
        Dim groupbySQL As New DataTable("group")
        Call Rotinas.tabelas_SELECT_criar(tabelasSQL, camposSQL, joinSQL, whereSQL, orderSQL, groupbySQL)
        Call Rotinas.tabelas_SELECT_inserirtabela(tabelasSQL, "mp_pedido", "mp_pedido", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(camposSQL, "mp_pedido", "cod_canal")
        Call Rotinas.tabelas_SELECT_inserircampos(camposSQL, "mp_pedido", "conta_canal")
        Call Rotinas.tabelas_SELECT_inserirgroup(groupbySQL, "mp_pedido", "cod_canal")
        Call Rotinas.tabelas_SELECT_inserirgroup(groupbySQL, "mp_pedido", "conta_canal")

        tbAuto.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbAuto = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelasSQL, camposSQL, whereSQL, joinSQL, orderSQL, groupbySQL)
            Else
                Dim wObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wObj = Rotinas.criar_obj_web(0)
                tbAuto = wObj.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelasSQL, camposSQL, whereSQL, joinSQL, orderSQL, groupbySQL)
            End If
            Call Rotinas.fechar_aguardando()
            ' If no orders exist, the result is treated as a load failure and automatic inclusion
            ' stops.
            If Rotinas.tb_Vazia(tbAuto) Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Does a linear scan of tbContaCanal as last loaded; And evaluates both comparisons on every
    ''' row until a match ends the loop.
    ''' </summary>
    Public Function conta_ja_cadastrada(wn_canal As Integer, wc_descricao As String) As Boolean

        Dim wl_ret As Boolean = False
        For wCount As Integer = 0 To tbContaCanal.Rows.Count - 1
            With tbContaCanal.Rows(wCount)
                If .Item("cod_canal") = wn_canal And
                    .Item("descricao") = wc_descricao Then
                    wl_ret = True
                    Exit For
                End If
            End With
        Next
        Return wl_ret
    End Function
    ''' <summary>
    ''' Describes a single insert into mp_contacanal with the account as descricao, the channel
    ''' code, and a fixed store code.
    ''' </summary>
    Public Function incluir_contas_auto(wn_canal As Integer, wc_descricao As String) As Boolean
        Dim tabelasIUD As New DataTable("tabelas")
        Dim camposIUD As New DataTable("campos")
        Call Rotinas.tabelas_IUD_criar(tabelasIUD, camposIUD)
        Call Rotinas.tabelas_IUD_inserirtabela(tabelasIUD, "insert", "mp_contacanal", "", 0)
        Call Rotinas.tabelas_IUD_inserircampo(camposIUD, "mp_contacanal", "descricao", "String", 0, Today, wc_descricao, 0.0F, False)
        Call Rotinas.tabelas_IUD_inserircampo(camposIUD, "mp_contacanal", "cod_canal", "Int", wn_canal, Today, "", 0.0F, False)
        Call Rotinas.tabelas_IUD_inserircampo(camposIUD, "mp_contacanal", "cod_lojaemissaonfe", "Int", -123456789, Today, "", 0.0F, False)

        ' The result starts True and becomes False only when the call throws; the table returned
        ' in buf is not examined.
        Dim wl_ret As Boolean = True
        Dim buf As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                buf = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelasIUD, camposIUD, "", "", 0)
            Catch ex As Exception
                wl_ret = False
            Finally
                ' Finally closes the wait indicator on both paths; the exception itself is not
                ' shown to the user.
                Call Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wObj = Rotinas.criar_obj_web(0)
                buf = wObj.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelasIUD, camposIUD, "", "", 0)
            Catch ex As Exception
                wl_ret = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        End If
        Return wl_ret
    End Function
End Class
