' Loads the lookup data and saved grid layouts that the store order form needs when it opens, then
' shows an initial order list. Load restores both grid layouts, calls carrega_dataset to fill the
' shared dsTabelas from either a local service or the SOAP retaguarda service, and closes the form
' if that fails. Only after dsTabelas is filled does it set the store selector, list orders
' through carregar_pedidos and enable the advanced group from the parameters row. The two buttons
' reload the order list with different first arguments.
Imports System.Data.Sql
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Web.Script.Serialization
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraReports.Design
Imports RestSharp

Partial Public Class frmMP_PedidosLoja
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmMP_PedidosLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The second grid's layout is stored under the form name plus "2", so the two grids keep
        ' separate layouts.
        Call Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)
        Call Rotinas.carregar_layout_grid(Me.GridView2, Me.Name & "2")

        ' Everything after this reads dsTabelas, so the form is disposed before any of that runs
        ' when loading fails.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' A store code other than the type's default locks the selector to the user's own store;
        ' otherwise the combo starts on the first store row returned.
        If stUsuario.cod_loja <> Nothing Then
            Me.optLoja.EditValue = 1
            Me.optLoja.Enabled = False
            Me.cmbLoja.Enabled = False
            Me.cmbLoja.EditValue = stUsuario.cod_loja
        Else
            Me.optLoja.EditValue = 2
            Me.optLoja.Enabled = True
            Me.cmbLoja.Enabled = False
            Me.cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0)("codigo")
        End If
        Call carregar_pedidos(5, 0)

        Me.grupoAvancado.Enabled = False
        ' The advanced options depend on the mp_avancado flag in the first row of mp_parametros.
        If dsTabelas.Tables("mp_parametros").Rows(0)("mp_avancado") = True Then
            Me.grupoAvancado.Enabled = True
        End If


    End Sub
    ''' <summary>
    ''' Describes one multi-table SELECT through six DataTables, runs it and fills dsTabelas and the
    ''' form's binding sources. It returns False after showing a message when nothing comes back,
    ''' when the default virtual store is unset, or on any exception.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        Dim ctTabelas As New DataTable("tabelas")
        Dim ctCampos As New DataTable("campos")
        Dim ctJoin As New DataTable("join")
        Dim ctWhere As New DataTable("where")
        Dim ctOrder As New DataTable("order")
        Dim ctGroup As New DataTable("group")

        ' The structure tables must be created before tables, fields and ordering are added to
        ' them.
        Call tabelas_SELECT_criar(ctTabelas, ctCampos, ctJoin, ctWhere, ctOrder, ctGroup)

        Call tabelas_SELECT_inserirtabela(ctTabelas, "mp_statuspedido", "mp_statuspedido", 0)
        Call tabelas_SELECT_inserircampos(ctCampos, "mp_statuspedido", "*")
        Call tabelas_SELECT_inserirorder(ctOrder, "mp_statuspedido", "descricao")

        Call tabelas_SELECT_inserirtabela(ctTabelas, "mp_canal", "mp_canal", 0)
        Call tabelas_SELECT_inserircampos(ctCampos, "mp_canal", "*")

        Call tabelas_SELECT_inserirtabela(ctTabelas, "a_estado", "a_estado", 0)
        Call tabelas_SELECT_inserircampos(ctCampos, "a_estado", "*")

        Call tabelas_SELECT_inserirtabela(ctTabelas, "mp_parametros", "mp_parametros", 0)
        Call tabelas_SELECT_inserircampos(ctCampos, "mp_parametros", "*")

        Call tabelas_SELECT_inserirtabela(ctTabelas, "loja", "loja", 0)
        ' Only the code and trade name of each store are requested, and only three columns of
        ' cb_parametros.
        Call tabelas_SELECT_inserircampos(ctCampos, "loja", "codigo")
        Call tabelas_SELECT_inserircampos(ctCampos, "loja", "fantasia")

        Call tabelas_SELECT_inserirtabela(ctTabelas, "mp_pickparametros", "mp_pickparametros", 0)
        Call tabelas_SELECT_inserircampos(ctCampos, "mp_pickparametros", "*")

        Call tabelas_SELECT_inserirtabela(ctTabelas, "cb_parametros", "cb_parametros", 0)
        Call tabelas_SELECT_inserircampos(ctCampos, "cb_parametros", "usuario,senha,enviosmslocal")

        Dim wr As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

        Try
            Call exibir_aguardando()
            ' Access type "D" queries the local service object; any other value goes through the
            ' web service client.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, ctTabelas, ctCampos, ctWhere, ctJoin, ctOrder, ctGroup)
            Else
                wr = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wr = criar_obj_web(0)
                dsTabelas = wr.select_tabelas_padrao(wn_wregcliente, ctTabelas, ctCampos, ctWhere, ctJoin, ctOrder, ctGroup)
            End If
            Call fechar_aguardando()

            ' A result with no tables is treated as a failed load.
            If dsTabelas.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            If IsDBNull(dsTabelas.Tables("mp_parametros").Rows(0)("cod_lojavirtual")) Then
                Call erro_comum("Loja Virtual padrão não configurada.")
                Return False
            End If


            MpstatuspedidoBindingSource.DataSource = dsTabelas.Tables("mp_statuspedido")
            MpcanalBindingSource.DataSource = dsTabelas.Tables("mp_canal")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")


            ' tbCanalAux gets one row per channel at the same index. A blank or null
            ' nometabelasku, such as "  ", is stored as "items".
            tbCanalAux.Columns.Clear()
            tbCanalAux.Columns.Add("descricaomp", GetType(String))
            tbCanalAux.Columns.Add("nometabelasku", GetType(String))

            For i As Integer = 0 To dsTabelas.Tables("mp_canal").Rows.Count - 1
                Dim dr As DataRow = dsTabelas.Tables("mp_canal").Rows(i)
                tbCanalAux.Rows.Add()
                tbCanalAux.Rows(i).Item("descricaomp") = dr("descricaomp")
                If IsDBNull(dr("nometabelasku")) OrElse Trim(dr("nometabelasku")) = "" Then
                    tbCanalAux.Rows(i).Item("nometabelasku") = "items"
                Else
                    tbCanalAux.Rows(i).Item("nometabelasku") = dr("nometabelasku")
                End If
                dr = Nothing
            Next
        Catch ex As Exception
            ' The wait indicator is closed here as well, so it does not stay open after a failure.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Reloads the orders with the same arguments used when the form opens.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Call carregar_pedidos(5, 0)
    End Sub

    ''' <summary>
    ''' Same reload, but with 6 as the first argument.
    ''' </summary>
    Private Sub cmdEnviadosHoje_Click(sender As Object, e As EventArgs) Handles cmdEnviadosHoje.Click
        Call carregar_pedidos(6, 0)
    End Sub
End Class
