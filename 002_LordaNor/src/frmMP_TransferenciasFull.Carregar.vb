' Loads the lookup data for a transfer-listing form, applies default filter settings and then runs
' the first filter. carrega_dataset builds a SELECT description from six DataTables and fetches
' accounts, statuses and users, either from WebServiceLocal or from a SOAP client chosen by
' wc_tipoacesso. It then binds the results to the form's binding sources. The Load handler depends
' on that call succeeding before it reads the first row of each table, and it disposes the form if
' loading or filtering fails.
Partial Public Class frmMP_TransferenciasFull
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The order matters: the layout is restored first, and the tables are loaded before any
    ''' Rows(0) is read.
    ''' </summary>
    Private Sub frmMP_TransferenciasFull_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Name)
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Rows(0) is safe here because carrega_dataset returns False whenever one of these tables
        ' is empty.
        cmbConta.EditValue = tbContasFull.Rows(0).Item("codigo")
        cmbStatus.EditValue = tbtransferencia_status.Rows(0).Item("codigo")
        ' Each option value is paired with the Enabled state of its related control: the account
        ' combo is disabled, the date pickers are disabled and the status combo is enabled.
        optDestino.EditValue = 2
        cmbConta.Enabled = False
        optEmissao.EditValue = 2
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False
        ' The date range is filled from Today even though both pickers start disabled.
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        optStatus.EditValue = 1
        cmbStatus.Enabled = True
        ' The filter runs once with these defaults, and a failure closes the form.
        If filtrar_transferencias() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tbContasFull.Rows.Clear()
        tbtransferencia_status.Rows.Clear()
        tbusuario.Rows.Clear()
        ' tabelas_SELECT_criar prepares all six tables before they are filled; the where and group
        ' tables are left without entries.
        Dim tbtabelas = New DataTable("tabelas")
        Dim tbcampos = New DataTable("campos")
        Dim tbjoin = New DataTable("join")
        Dim tbwhere = New DataTable("where")
        Dim tborder = New DataTable("order")
        Dim tbgroup = New DataTable("group")
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)
        tabelas_SELECT_inserirtabela(tbtabelas, "mp_contafull", "mp_contafull", 0)
        tabelas_SELECT_inserircampos(tbcampos, "mp_contafull", "mp_contafull.codigo")
        tabelas_SELECT_inserircampos(tbcampos, "mp_contafull", "mp_canal.descricao as descricao_canal")
        tabelas_SELECT_inserircampos(tbcampos, "mp_contafull", "mp_contacanal.descricao as descricao_conta")
        ' These joins go from the account to the channel account and then to the channel, so both
        ' descriptions can be selected and sorted by channel and then by account.
        tabelas_SELECT_inserirjoin(tbjoin, "mp_contafull", "inner join mp_contacanal on mp_contafull.cod_contacanal=mp_contacanal.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "mp_contafull", "inner join mp_canal on mp_contacanal.cod_canal=mp_canal.codigo")
        tabelas_SELECT_inserirorder(tborder, "mp_contafull", "mp_canal.descricao")
        tabelas_SELECT_inserirorder(tborder, "mp_contafull", "mp_contacanal.descricao")
        Try
            exibir_aguardando()
            ' Both branches make the same three calls, and only the service object differs.
            If wc_tipoacesso = "D" Then
                tbContasFull = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbtransferencia_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferenciafull_status", "codigo")
                tbusuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created with New is replaced by the client from criar_obj_web(0).
                ws = criar_obj_web(0)
                tbContasFull = ws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbtransferencia_status = ws.carrega_cadastro_padrao(wn_wregcliente, "transferenciafull_status", "codigo")
                tbusuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
            End If
            fechar_aguardando()
            ' Or checks all three tables, and any one empty result fails the whole load.
            If tb_Vazia(tbContasFull) Or tb_Vazia(tbtransferencia_status) Or tb_Vazia(tbusuario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpcontafullBindingSource.DataSource = tbContasFull
            TransferenciafullstatusBindingSource.DataSource = tbtransferencia_status
            UsuarioBindingSource.DataSource = tbusuario
            Return True
        Catch ex As Exception
            ' The wait indicator is also closed on an exception, so it does not stay open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
End Class
