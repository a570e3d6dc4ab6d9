''' <summary>
''' Loads a customer's cashback records from a server and binds them to the form's grid source, then
''' fills the cb_tipo lookup with two types: 1 CASHBACK and 2 CUPOM DESCONTO. The Load handler calls
''' carrega_dataset first. If that returns False, the form disposes itself before the lookup is
''' filled. The query is built as table, field, where and order DataTables, which are passed to a
''' select_tabelas_padrao_unica service call.
''' </summary>
Public Class frmOperacoesVendaCashback
    ''' <summary>
    ''' Holds the server's result rows, which replace the previous contents on each load and become
    ''' CashbackdiaBindingSource's data.
    ''' </summary>
    Dim tbCash As New DataTable

    Private Sub frmOperacoesVendaCashback_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Clearing first keeps the lookup at exactly two rows at indexes 0 and 1, even if Load
        ' runs again.
        DsCashBack.cb_tipo.Rows.Clear()
        DsCashBack.cb_tipo.Rows.Add()
        DsCashBack.cb_tipo.Rows(0).Item("codigo") = 1
        DsCashBack.cb_tipo.Rows(0).Item("descricao") = "CASHBACK"

        DsCashBack.cb_tipo.Rows.Add()
        DsCashBack.cb_tipo.Rows(1).Item("codigo") = 2
        DsCashBack.cb_tipo.Rows(1).Item("descricao") = "CUPOM DESCONTO"

    End Sub

    ''' <summary>
    ''' Returns True only when the server returns a non-empty table. Errors and empty results are
    ''' reported through erro_comum.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbCash.Rows.Clear()
        Dim tabela As New DataTable("tabelas")
        Dim tcampos As New DataTable("campos")
        Dim tjoin As New DataTable("join")
        Dim twhere As New DataTable("where")
        Dim torder As New DataTable("order")
        Dim tgroup As New DataTable("group")

        tabelas_SELECT_criar(tabela, tcampos, tjoin, twhere, torder, tgroup)

        'tabela/aba -------------------------------------------------
        tabelas_SELECT_inserirtabela(tabela, "cb_cabec", "cb_cabec", 0)
        'campos ------------------------------------------------------
        tabelas_SELECT_inserircampos(tcampos, "cb_cabec", "dtemissao")
        tabelas_SELECT_inserircampos(tcampos, "cb_cabec", "vlemissao")
        tabelas_SELECT_inserircampos(tcampos, "cb_cabec", "vlvenda")
        tabelas_SELECT_inserircampos(tcampos, "cb_cabec", "cod_tipo")

        ' The three conditions select rows for stCashBack.codigoclinte, with cod_status equal to 3
        ' and dtefetiva equal to stCashBack.dtefetiva.
        tabelas_SELECT_inserirwhere(twhere, "cb_cabec", "cod_cliente", "Int", stCashBack.codigoclinte, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(twhere, "cb_cabec", "cod_status", "Int", 3, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(twhere, "cb_cabec", "dtefetiva", "Date", 0, stCashBack.dtefetiva, "", 0, False, "=")

        tabelas_SELECT_inserirorder(torder, "cb_cabec", "codigo")

        Try
            'agarda

            exibir_aguardando()
            ' "D" sends the query through WebServiceLocal. Any other value sends the same
            ' arguments through a SOAP client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbCash = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabela, tcampos, twhere, tjoin, torder, tgroup)
            Else


                Dim ws2 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                '==================== instancia das classes de conexão WEB
                ws2 = criar_obj_web(0)
                '======================================================

                tbCash = ws2.select_tabelas_padrao_unica(wn_wregcliente, tabela, tcampos, twhere, tjoin, torder, tgroup)

            End If
            fechar_aguardando()
            'FIM agarda

            'verifica se a tabela eta vazia
            If tb_Vazia(tbCash) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CashbackdiaBindingSource.DataSource = tbCash

            Return True

        Catch ex As Exception
            ' Closes the waiting indicator on failure too, since the success path's close is
            ' skipped.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
