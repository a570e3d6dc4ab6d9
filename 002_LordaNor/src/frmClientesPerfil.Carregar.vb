' Loads the reference tables that the customer-profile form needs in one batched server request
' and binds them to the form's lookup sources. On load, the grid layout is restored first. Then
' carregar_dataset fills dsTabelas through the local service or the SOAP client, depending on
' wc_tipoacesso. If that fails, the form disposes itself before buttons and filters are set up.
' popular_meses builds the month table locally, and the two group captions come from the first row
' of clientes_configura.
Partial Public Class frmClientesPerfil
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmClientesPerfil_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        carregar_layout_grid(GridView1, Name)

        ' A False result means an error has already been shown, so the form is disposed and the
        ' button and filter setup never runs.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        liberar_bloquear_botoes(NavBarControl1)
        posiciona_filtros()

    End Sub

    Public Function carregar_dataset() As Boolean

        ' Each inserir_pedido_select call adds one request row to wtab. Its first argument is the
        ' name later used to look the table up in dsTabelas. Most requests take every column
        ' ordered by codigo.
        Dim wtab As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(wtab, "clientes_configura", "clientes_configura", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "clientes_grupo1", "clientes_grupo1", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "clientes_grupo2", "clientes_grupo2", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "clientes_ecivil", "clientes_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "clientes_pessoa", "clientes_pessoa", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "a_estado", "a_estado", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "marca", "marca", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wtab, "tamanho", "tamanho", "*", "", 0, "", 0, "codigo", "", "")

        inserir_pedido_select(wtab, "clientes", "clientes", "*", "codigo", 0, "", 0, "codigo", "", "")

        ' For loja, only codigo and fantasia are fetched, ordered by fantasia.
        inserir_pedido_select(wtab, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")

        ' Clearing first means a fetch that throws leaves no tables from an earlier load in
        ' dsTabelas.
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()
            ' "D" uses WebServiceLocal directly. Any other value goes through the client from
            ' criar_obj_web(0), which replaces the instance created by New.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, wtab)
            Else
                Dim WS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                dsTabelas = WS.carrega_lista_tabelas(wn_wregcliente, wtab)
            End If

            fechar_aguardando()

            ' An empty result counts as failure. Returning False makes the Load handler dispose
            ' the form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The month table is built before binding so that AmesesBindingSource receives twelve
            ' rows.
            popular_meses()

            Me.ClientesBindingSource.DataSource = dsTabelas.Tables("clientes")
            Me.Clientesgrupo1BindingSource.DataSource = dsTabelas.Tables("clientes_grupo1")
            Me.Clientesgrupo2BindingSource.DataSource = dsTabelas.Tables("clientes_grupo2")
            Me.ClientespessoaBindingSource.DataSource = dsTabelas.Tables("clientes_pessoa")
            Me.ClientesecivilBindingSource.DataSource = dsTabelas.Tables("clientes_ecivil")
            Me.AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
            Me.AmesesBindingSource.DataSource = tbMeses
            Me.MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            Me.GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            Me.CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            Me.TamanhoBindingSource.DataSource = dsTabelas.Tables("tamanho")
            Me.LojaBindingSource.DataSource = dsTabelas.Tables("loja")

            ' The captions come from row 0 of clientes_configura. If that table has no rows, the
            ' exception is caught below and False is returned.
            GridView1.Columns("codgrupo1").Caption = CStr(dsTabelas.Tables("clientes_configura").Rows(0)("descricaogrupo1"))
            GridView1.Columns("codgrupo2").Caption = CStr(dsTabelas.Tables("clientes_configura").Rows(0)("descricaogrupo2"))

            Me.fraGrupo1.Text = CStr(dsTabelas.Tables("clientes_configura").Rows(0)("descricaogrupo1"))
            Me.fraGrupo2.Text = CStr(dsTabelas.Tables("clientes_configura").Rows(0)("descricaogrupo2"))

            Return True

        Catch ex As Exception
            ' Any exception, including a missing table or column name, closes the waiting
            ' indicator, shows the message and fails the load.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Public Function popular_meses() As Boolean

        ' The first call creates the columns, and later calls only clear the rows. A second load
        ' therefore still yields exactly twelve rows, coded 1 to 12, not 24.
        If tbMeses.Columns.Count = 0 Then
            tbMeses.Columns.Add("codigo", GetType(Integer))
            tbMeses.Columns.Add("descricao", GetType(String))
        Else
            tbMeses.Rows.Clear()
        End If

        ' Each Rows.Add() appends an empty row that is then filled by index. Indexes 0 to 11 line
        ' up only because the table was emptied above.
        tbMeses.Rows.Add()
        tbMeses.Rows(0)("codigo") = 1
        tbMeses.Rows(0)("descricao") = "JANEIRO"

        tbMeses.Rows.Add()
        tbMeses.Rows(1)("codigo") = 2
        tbMeses.Rows(1)("descricao") = "FEVEREIRO"

        tbMeses.Rows.Add()
        tbMeses.Rows(2)("codigo") = 3
        tbMeses.Rows(2)("descricao") = "MARÇO"

        tbMeses.Rows.Add()
        tbMeses.Rows(3)("codigo") = 4
        tbMeses.Rows(3)("descricao") = "ABRIL"

        tbMeses.Rows.Add()
        tbMeses.Rows(4)("codigo") = 5
        tbMeses.Rows(4)("descricao") = "MAIO"

        tbMeses.Rows.Add()
        tbMeses.Rows(5)("codigo") = 6
        tbMeses.Rows(5)("descricao") = "JUNHO"

        tbMeses.Rows.Add()
        tbMeses.Rows(6)("codigo") = 7
        tbMeses.Rows(6)("descricao") = "JULHO"

        tbMeses.Rows.Add()
        tbMeses.Rows(7)("codigo") = 8
        tbMeses.Rows(7)("descricao") = "AGOSTO"

        tbMeses.Rows.Add()
        tbMeses.Rows(8)("codigo") = 9
        tbMeses.Rows(8)("descricao") = "SETEMBRO"

        tbMeses.Rows.Add()
        tbMeses.Rows(9)("codigo") = 10
        tbMeses.Rows(9)("descricao") = "OUTUBRO"

        tbMeses.Rows.Add()
        tbMeses.Rows(10)("codigo") = 11
        tbMeses.Rows(10)("descricao") = "NOVEMBRO"

        tbMeses.Rows.Add()
        tbMeses.Rows(11)("codigo") = 12
        tbMeses.Rows(11)("descricao") = "DEZEMBRO"

        ' There is no failure path, so the result is always True.
        Return True

    End Function

End Class
