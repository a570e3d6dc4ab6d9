' On load, the form restores its grid layout, fetches four lookup tables from the server, applies
' default filter values and runs the transfer filter. If either the load or the filter fails, the
' form disposes itself. carrega_dataset describes one SELECT as six DataTables and sends it
' together with three fixed lookups. It uses WebServiceLocal or a SOAP client, depending on
' wc_tipoacesso, and binds each result to its BindingSource.
Partial Public Class frmMP_RetiradasFull
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmMP_RetiradasFull_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        ' Exiting right after Dispose keeps the defaults below from reading Rows(0) of tables that
        ' failed to load.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Rows(0) can be read here because carrega_dataset returns False when any of its tables is
        ' empty.
        cmbConta.EditValue = tbContasFull.Rows(0)("codigo")
        cmbStatus.EditValue = tbtransferencia_status.Rows(0)("codigo")

        ' Destination and emission start at option 2 with their editors disabled, while status
        ' starts at option 1 with its combo enabled. The date range is still prefilled through
        ' Rotinas.primeiro_dia and ultimo_dia of Today.
        optDestino.EditValue = 2
        cmbConta.Enabled = False

        optEmissao.EditValue = 2
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False
        dtEmissao1.DateTime = Rotinas.primeiro_dia(Today)
        dtEmissao2.DateTime = Rotinas.ultimo_dia(Today)

        optStatus.EditValue = 1
        cmbStatus.Enabled = True

        ' Runs only after every default above is set; a False result closes the form the same way
        ' a load failure does.
        If filtrar_transferencias() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ' dataset 
    Public Function carrega_dataset() As Boolean
        ' The tables are emptied first, and the Try block then reassigns them to the server
        ' results.
        tbContasFull.Rows.Clear()
        tbtransferencia_status.Rows.Clear()
        tbusuario.Rows.Clear()

        Dim tabelas_temp As New DataTable("tabelas")
        Dim campos_temp As New DataTable("campos")
        Dim join_temp As New DataTable("join")
        Dim where_temp As New DataTable("where")
        Dim order_temp As New DataTable("order")
        Dim group_temp As New DataTable("group")
        ' tabelas_SELECT_criar prepares the six description tables; where_temp and group_temp get
        ' no rows in this method.
        Call tabelas_SELECT_criar(tabelas_temp, campos_temp, join_temp, where_temp, order_temp, group_temp)


        Call tabelas_SELECT_inserirtabela(tabelas_temp, "mp_contafull", "mp_contafull", 0)
        Call tabelas_SELECT_inserircampos(campos_temp, "mp_contafull", "mp_contafull.codigo")
        Call tabelas_SELECT_inserircampos(campos_temp, "mp_contafull", "mp_canal.descricao as descricao_canal")
        Call tabelas_SELECT_inserircampos(campos_temp, "mp_contafull", "mp_contacanal.descricao as descricao_conta")

        ' These joins supply the channel and account descriptions selected above, and the two
        ' order entries sort by channel, then by account.
        Call tabelas_SELECT_inserirjoin(join_temp, "mp_contafull", "inner join mp_contacanal on mp_contafull.cod_contacanal=mp_contacanal.codigo")
        Call tabelas_SELECT_inserirjoin(join_temp, "mp_contafull", "inner join mp_canal on mp_contacanal.cod_canal=mp_canal.codigo")

        Call tabelas_SELECT_inserirorder(order_temp, "mp_contafull", "mp_canal.descricao")
        Call tabelas_SELECT_inserirorder(order_temp, "mp_contafull", "mp_contacanal.descricao")


        Try
            exibir_aguardando()

            ' With "D" the calls go to WebServiceLocal; any other value sends the same four calls
            ' through the client from criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbContasFull = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas_temp, campos_temp, where_temp, join_temp, order_temp, group_temp)
                tbtransferencia_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferenciafull_status", "codigo")
                tbusuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim SQL As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                SQL = criar_obj_web(0)
                tbContasFull = SQL.select_tabelas_padrao_unica(wn_wregcliente, tabelas_temp, campos_temp, where_temp, join_temp, order_temp, group_temp)
                tbtransferencia_status = SQL.carrega_cadastro_padrao(wn_wregcliente, "transferenciafull_status", "codigo")
                tbusuario = SQL.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbloja = SQL.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If

            Call fechar_aguardando()

            If tb_Vazia(tbContasFull) Or tb_Vazia(tbtransferencia_status) Or tb_Vazia(tbusuario) Or tb_Vazia(tbloja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpcontafullBindingSource.DataSource = tbContasFull
            TransferenciafullstatusBindingSource.DataSource = tbtransferencia_status
            UsuarioBindingSource.DataSource = tbusuario
            LojaBindingSource.DataSource = tbloja
            carrega_dataset = True
        Catch ex As Exception
            ' The waiting indicator is also closed here, so it does not stay open when a server
            ' call throws.
            Call fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try

    End Function

End Class
