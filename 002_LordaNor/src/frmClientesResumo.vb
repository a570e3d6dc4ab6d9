''' <summary>
''' Loads one client's summary record when the form opens and closes the form if loading fails. The
''' load step describes a SELECT as separate tables of tables, fields, joins and filters, and sends
''' them to the server through either a local or a SOAP web service. The client's own columns come
''' back along with lookup descriptions. The single returned row is bound to the form, and one of
''' two document frames is shown based on codpessoa.
''' </summary>
Public Class frmClientesResumo

    Private Sub frmClientesResumo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing during Load means the form is never shown with empty bindings.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Holds the row returned by the server and becomes the data source of
    ''' ClienteresumoBindingSource.
    ''' </summary>
    Dim tbCliente As New DataTable
    Public Function carrega_dataset() As Boolean
        tbCliente.Rows.Clear()

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        ' The insert calls below fill these tables, while the order and group tables stay empty.
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        tabelas_SELECT_inserirtabela(tbTabelas, "clientes", "clientes", 0)

        tabelas_SELECT_inserircampos(tbCampos, "clientes", "clientes.*")
        tabelas_SELECT_inserircampos(tbCampos, "clientes", "a_ecivil.descricao as ecivil_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "clientes", "a_sexo.descricao as sexo_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "clientes", "clientes_grupo1.descricao as grupo1_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "clientes", "clientes_grupo2.descricao as grupo2_descricao")

        ' Left joins keep the client row even when a lookup code has no match, leaving that
        ' description column null.
        tabelas_SELECT_inserirjoin(tbJoin, "clientes", "left join a_ecivil on clientes.codecivil=a_ecivil.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "clientes", "left join a_sexo on clientes.codsexo=a_sexo.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "clientes", "left join clientes_grupo1 on clientes.codgrupo1=clientes_grupo1.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "clientes", "left join clientes_grupo2 on clientes.codgrupo2=clientes_grupo2.codigo")

        ' Filters on an integer equality with stCliente.codigo, so at most one client is expected.
        tabelas_SELECT_inserirwhere(tbWhere, "clientes", "clientes.codigo", "Int", stCliente.codigo, Today, "", 0, False, "=")
        Try
            exibir_aguardando()
            ' Both branches pass the same arguments, and only the service object differs.
            If wc_tipoacesso = "D" Then
                tbCliente = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente,
                      tbTabelas,
                      tbCampos,
                      tbWhere,
                      tbJoin,
                      tbOrder,
                      tbGroup)
            Else
                Dim WebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebService = criar_obj_web(0)
                tbCliente = WebService.select_tabelas_padrao_unica(wn_wregcliente,
                       tbTabelas,
                       tbCampos,
                       tbWhere,
                       tbJoin,
                       tbOrder,
                       tbGroup)
            End If

            fechar_aguardando()
            ' Returning False here makes the Load handler dispose the form.
            If tb_Vazia(tbCliente) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Only the first row is read: codpessoa 1 shows fraCPF, and any other value, such as
            ' 2, shows fraCNPJ.
            If tbCliente.Rows(0).Item("codpessoa") = 1 Then
                fraCPF.Visible = True
                fraCNPJ.Visible = False
            Else

                fraCPF.Visible = False
                fraCNPJ.Visible = True
            End If

            ClienteresumoBindingSource.DataSource = tbCliente

            Return True
        Catch ex As Exception
            ' An exception thrown by the service call skips the earlier close, so the waiting
            ' display is also closed here.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Class
