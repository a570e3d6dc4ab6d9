''' <summary>
''' Shows the items of a purchase order for the current store and records how many of each are being
''' received now. The load path fills the form-level table tb through a query description sent to
''' either WebServiceLocal or a SOAP client, depending on wc_tipoacesso, and binds it to the grid.
''' The user fills the computed receber column by typing or with the fill and clear commands, and
''' RowUpdated caps each row at its open balance. The confirm command then runs a date dialog and a
''' details dialog, builds the DsRecebimento tables from tb, and sends copies of them with tbLoja's
''' stock store code to recebimento_pedido. tbLoja is fetched once at load and read again only at
''' confirmation.
''' </summary>
Public Class frmReceber

    Public tb As DataTable = New DataTable
    Private tbLoja As DataTable = New DataTable

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adds &amp;H200 to the existing class style bits with Or, so the base styles are kept and the
    ''' title-bar close box is disabled; the form leaves only through its own Dispose calls.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmReceber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Order code and supplier name come from the shared stPedido and stFornecedor structures,
        ' which must be filled before the form is shown.
        LabelControl1.Text = stPedido.codigopedido
        LabelControl2.Text = stFornecedor.fantasia

        Dim rt As Boolean = True

        ' When loading fails, the form is disposed before any grid column is touched.
        rt = carrega_pedidos_receber()
        If rt Then
            verifica_enable_botoes()
        Else
            Me.Dispose()
            Exit Sub
        End If

        ' The descricao column is grouped only when at least two consecutive rows share a model
        ' description; groups start collapsed.
        If verifica_agrupar() Then
            GridView1.Columns.Item("descricao").Group()
        Else
            GridView1.Columns.Item("descricao").UnGroup()
        End If
        GridView1.CollapseAllGroups()

    End Sub

    ''' <summary>
    ''' Describes a SELECT as a set of small tables (tables, fields, joins, filters, order) and lets
    ''' the service build and run it. Returns False after showing an error when the call throws or
    ''' either result fails tb_Vazia. On success tb becomes the grid's data source.
    ''' </summary>
    Public Function carrega_pedidos_receber() As Boolean
        Dim rt As Boolean = True

        '//tabelas para montar o select 
        Dim tabelas As DataTable = New DataTable("tabelas")
        Dim campos As DataTable = New DataTable("campos")
        Dim join As DataTable = New DataTable("join")
        Dim where As DataTable = New DataTable("where")
        Dim order As DataTable = New DataTable("order")
        Dim group As DataTable = New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "pedcompra_item", "pedcompra_item", 0)

        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.ncm")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.qtde")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.recebido")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.codigo")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.cod_produto")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "produto.cod_modelocor")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.cod_modelo")
        ' Every row arrives with receber = 0; this is the editable column the user fills and the
        ' one the later steps read.
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "0 as receber")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo_cor.precovenda")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo_cor.precovendainicial")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.cod_grupo")
        ' A second copy of qtde, so preparar_dataset_recebimento can tell whether qtde was changed
        ' after loading.
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.qtde as qtde_inicial")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "produto.atribuido")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "produto.codproprio")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.precocusto as precocusto_pedido")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.precovenda as precovenda_pedido")

        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join produto on pedcompra_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo")

        ' Both filters use =, so only the items of this order (stPedido.codigo) for this store
        ' (stLoja.codigo) are returned.
        tabelas_SELECT_inserirwhere(where, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(where, "pedcompra_item", "cod_loja", "Int", stLoja.codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(order, "pedcompra_item", "pedcompra_item.codigo")
        ' Rows are ordered by item code and then by size order, which keeps the sizes of one item
        ' together.
        tabelas_SELECT_inserirorder(order, "pedcompra_item", "tamanho.ordem")

        exibir_aguardando()
        ' Both branches call the same two service methods; only the endpoint differs. Any
        ' exception is swallowed into rt = False and reported after the wait indicator closes.
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                ' The store's LojaMovEstoque value is read here and used at confirmation as
                ' tbLoja.Rows(0); the emptiness check below is what makes row 0 exist there.
                tbLoja = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, "select LojaMovEstoque from loja where codigo=@pvalor", stLoja.codigo)
            Catch ex As Exception
                rt = False
            End Try
        Else
            Try
                Dim wk As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wk = criar_obj_web(0)
                tb = wk.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbLoja = wk.carrega_cadastro_query_int(wn_wregcliente, "select LojaMovEstoque from loja where codigo=@pvalor", stLoja.codigo)
            Catch ex As Exception
                rt = False
            End Try
        End If
        fechar_aguardando()

        If Not rt Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If tb_Vazia(tb) Or tb_Vazia(tbLoja) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        GridControl1.DataSource = tb
        Return True

    End Function

    ''' <summary>
    ''' Scans tb in load order and returns True as soon as two adjacent rows have the same
    ''' descricao. Example: descricao A, B, B gives True at the third row; A, B, A gives False
    ''' because equal values are not adjacent.
    ''' </summary>
    Public Function verifica_agrupar() As Boolean
        Dim i As Integer
        Dim vQtd As Integer = 2
        Dim iQtdAtual As Integer = 0
        Dim vGrupo As String = ""
        Dim vRet As Boolean = False
        For i = 0 To tb.Rows.Count - 1
            Dim myrow As DataRow = tb.Rows(i)
            If vGrupo <> myrow.Item("descricao") Then
                vGrupo = myrow.Item("descricao")
                iQtdAtual = 0
            End If
            iQtdAtual = iQtdAtual + 1
            If iQtdAtual >= vQtd Then
                vRet = True
                Exit For
            End If
            myrow = Nothing
        Next

        Return vRet
    End Function

    ''' <summary>
    ''' Open balance per row is qtde - recebido. When any row has a positive balance, the receive
    ''' commands are shown and receber is editable; otherwise the notice panel is shown and
    ''' everything is locked. cmdSair later reads the notice panel's visibility. The return value is
    ''' always True.
    ''' </summary>
    Public Function verifica_enable_botoes()
        Dim i As Integer
        Dim possui_saldo As Boolean = False
        For i = 0 To tb.Rows.Count - 1
            Dim myrow As DataRow = tb.Rows(i)
            If (myrow.Item("qtde") - myrow.Item("recebido")) > 0 Then
                possui_saldo = True
                Exit For
            End If
            myrow = Nothing
        Next
        If possui_saldo Then
            fraAviso.Visible = False
            cmdEfetivar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            cmdReceberTudo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            cmdReceberCor.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            GridView1.Columns.Item("receber").OptionsColumn.AllowEdit = True
            GridView1.Columns.Item("receber").OptionsColumn.AllowFocus = True
        Else
            fraAviso.Visible = True
            cmdEfetivar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            cmdReceberTudo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            cmdReceberCor.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            GridView1.Columns.Item("receber").OptionsColumn.AllowEdit = False
            GridView1.Columns.Item("receber").OptionsColumn.AllowFocus = False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds modelos_ncm with one row per distinct cod_modelo that is being received (receber
    ''' not 0) and whose ncm is null or only blanks. Example: three rows of the same model, two with
    ''' receber 2 and empty ncm, give one row. The stored ncm is the raw value, so it can be null.
    ''' On exception it reports Err.Description and returns False, which stops the confirmation.
    ''' </summary>
    Public Function modelos_sem_ncm() As Boolean
        DsRecebimento.modelos_ncm.Rows.Clear()

        Try
            Dim i As Integer
            Dim j As Integer
            Dim marcar As Boolean
            Dim vncm As String
            For i = 0 To tb.Rows.Count - 1
                Dim myrow As DataRow = tb.Rows(i)
                If IsDBNull(myrow("ncm")) Then
                    vncm = ""
                Else
                    vncm = Trim(myrow("ncm"))
                End If
                If myrow.Item("receber") <> 0 And vncm = "" Then
                    marcar = True
                    For j = 0 To DsRecebimento.modelos_ncm.Rows.Count - 1
                        If myrow("cod_modelo") = DsRecebimento.modelos_ncm.Rows(j).Item("codigo") Then
                            marcar = False
                            Exit For
                        End If
                    Next
                    If marcar Then
                        DsRecebimento.modelos_ncm.Rows.Add()
                        Dim mymodelo As DataRow = DsRecebimento.modelos_ncm.Rows(DsRecebimento.modelos_ncm.Rows.Count - 1)
                        mymodelo.Item("codigo") = tb.Rows(i).Item("cod_modelo")
                        mymodelo.Item("descricao") = tb.Rows(i).Item("descricao")
                        mymodelo.Item("ncm") = tb.Rows(i).Item("ncm")
                        mymodelo = Nothing
                    End If
                End If
                myrow = Nothing
            Next
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sums receber over rows of the given model/colour, skipping null and non-positive values.
    ''' Example: receber 3, 0 and 2 for the same cod_modelocor gives 5.
    ''' </summary>
    Public Function retorna_qtd_modelocor(wn_codmodelocor As Integer) As Integer
        Dim retorno As Integer = 0

        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            Dim myrow As DataRow = tb.Rows(i)
            If myrow.Item("cod_modelocor") = wn_codmodelocor Then
                If Not IsDBNull(myrow.Item("receber")) Then
                    If myrow.Item("receber") > 0 Then
                        retorno = retorno + myrow.Item("receber")
                    End If
                End If
            End If
            myrow = Nothing
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Rebuilds both outgoing tables from tb. receber_modelos gets one row per distinct
    ''' cod_modelocor with a nonzero receber, priced from the first such row's order prices and
    ''' totalled by retorna_qtd_modelocor. Each inner search is linear, so the work grows with rows
    ''' times distinct models.
    ''' </summary>
    Public Function preparar_dataset_recebimento() As Boolean
        DsRecebimento.receber_modelos.Rows.Clear()
        DsRecebimento.receber_itens.Rows.Clear()

        Try
            Dim i As Integer
            Dim j As Integer
            Dim marcar As Boolean
            For i = 0 To tb.Rows.Count - 1
                Dim myrow As DataRow = tb.Rows(i)
                If myrow.Item("receber") <> 0 Then
                    marcar = True
                    For j = 0 To DsRecebimento.receber_modelos.Rows.Count - 1
                        If myrow("cod_modelocor") = DsRecebimento.receber_modelos.Rows(j).Item("codigo") Then
                            marcar = False
                            Exit For
                        End If
                    Next
                    If marcar Then
                        DsRecebimento.receber_modelos.Rows.Add()
                        Dim mymodelo As DataRow = DsRecebimento.receber_modelos.Rows(DsRecebimento.receber_modelos.Rows.Count - 1)
                        mymodelo.Item("codigo") = tb.Rows(i).Item("cod_modelocor")
                        mymodelo.Item("precovenda") = tb.Rows(i).Item("precovenda_pedido")
                        mymodelo.Item("precocusto") = tb.Rows(i).Item("precocusto_pedido")
                        mymodelo.Item("qtdmodelocor") = retorna_qtd_modelocor(tb.Rows(i).Item("cod_modelocor"))
                        mymodelo = Nothing
                    End If
                End If
                ' An item is sent when it is being received or when qtde no longer matches
                ' qtde_inicial. Its recebido field carries the quantity of this receipt only, not
                ' the cumulative amount.
                If myrow.Item("qtde") <> myrow.Item("qtde_inicial") Or myrow.Item("receber") <> 0 Then
                    DsRecebimento.receber_itens.Rows.Add()
                    Dim myitem As DataRow = DsRecebimento.receber_itens.Rows(DsRecebimento.receber_itens.Rows.Count - 1)
                    myitem.Item("codigo") = tb.Rows(i).Item("codigo")
                    myitem.Item("cod_produto") = tb.Rows(i).Item("cod_produto")
                    myitem.Item("recebido") = tb.Rows(i).Item("receber")
                    myitem.Item("cod_modelo") = tb.Rows(i).Item("cod_modelo")
                    myitem.Item("qtdepedida") = tb.Rows(i).Item("qtde")
                    myitem.Item("precocusto_pedido") = tb.Rows(i).Item("precocusto_pedido")
                    myitem.Item("precovenda_pedido") = tb.Rows(i).Item("precovenda_pedido")
                    myitem = Nothing
                End If
                myrow = Nothing
            Next
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The row handle is mapped to its data source index because grouping and sorting make grid
    ''' order differ from tb order. A value above the balance is reset to 0. Example: qtde 10,
    ''' recebido 7, typed 4 is above 3 and becomes 0.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Dim myrow As DataRow = tb.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
        If myrow.Item("receber") > (myrow.Item("qtde") - myrow.Item("recebido")) Then
            mensagem("Atenção!", "Quantidade recebida não pode ser maior que o saldo. Necessário fazer correção no pedido.")
            myrow.Item("receber") = 0
        End If
        myrow = Nothing
    End Sub

    Private Sub cmdEfetivar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEfetivar.ItemClick
        ' Pushes any cell still being edited into tb before the column summaries are read; without
        ' this the last typed value would be missed.
        GridView1.PostEditor()
        PedcomprareceberBindingSource.EndEdit()

        ' A receber total of zero means nothing was entered, so nothing is sent.
        If GridView1.Columns.Item("receber").SummaryItem.SummaryValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade que foi recebida.")
            Exit Sub
        End If

        ' confirma is cleared first, so closing the date dialog without confirming cancels the
        ' receipt.
        stPegaData.confirma = False
        stPegaData.titulo = "Data de Recebimento do Pedido na Loja"
        stPegaData.inicio = Today
        frmPegaDataUnica.ShowDialog()
        If Not stPegaData.confirma Then
            Exit Sub
        End If

        stRecebimentoLoja.confirma = False
        stRecebimentoLoja.tituloformulario = "Receber Pedido"
        stRecebimentoLoja.perguntaformulario = "Confirma recebimento do pedido ?"
        stRecebimentoLoja.labelfornecedor = LabelControl2.Text
        stRecebimentoLoja.labelpedido = LabelControl1.Text
        ' Invoice number, value and date start as 0, 0 and today; frmReceberDetalhes can change
        ' them through stRecebimentoLoja before they are sent.
        stRecebimentoLoja.numeronota = 0
        stRecebimentoLoja.valornota = 0
        stRecebimentoLoja.emissaonota = Today
        stRecebimentoLoja.nomeform = Me.Name

        ' modelos_ncm is filled before the details dialog opens, and the receipt tables are built
        ' only after it is confirmed.
        If Not modelos_sem_ncm() Then Exit Sub

        frmReceberDetalhes.ShowDialog()
        If Not stRecebimentoLoja.confirma Then Exit Sub

        If Not preparar_dataset_recebimento() Then Exit Sub

        exibir_aguardando()
        Dim rt As Boolean = True

        Dim receber_modelos As DataTable = New DataTable("receber_modelos")
        ' Copies of the dataset tables are sent, not the tables themselves.
        receber_modelos = DsRecebimento.receber_modelos.Copy
        Dim receber_itens As DataTable = New DataTable("receber_itens")
        receber_itens = DsRecebimento.receber_itens.Copy
        Dim modelos_ncm As DataTable = New DataTable("modelos_ncm")
        modelos_ncm = DsRecebimento.modelos_ncm.Copy

        ' This local tb hides the form's tb field for the rest of the method; from here on tb is
        ' the service reply, not the grid data.
        Dim tb As DataTable = New DataTable
        Dim todos As Boolean = True
        If GridView1.Columns.Item("colsaldo").SummaryItem.SummaryValue <> GridView1.Columns.Item("receber").SummaryItem.SummaryValue Then
            todos = False
        End If

        ' Safe to index row 0 only because loading returned False when tbLoja failed tb_Vazia.
        Dim codLojaMovEstoque As Integer = tbLoja.Rows(0).Item("LojaMovEstoque")

        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.recebimento_pedido(wn_wregcliente, stLoja.codigo, stPedido.codigo, stUsuario.codigo, stPedido.codigopedido, stRecebimentoLoja.numeronota, stRecebimentoLoja.valornota, stRecebimentoLoja.emissaonota, receber_modelos, receber_itens, modelos_ncm, todos, stPegaData.inicio, codLojaMovEstoque)
            Catch ex As Exception
                rt = False
            End Try
        Else
            Try
                Dim wk As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wk = criar_obj_web(0)
                tb = wk.recebimento_pedido(wn_wregcliente, stLoja.codigo, stPedido.codigo, stUsuario.codigo, stPedido.codigopedido, stRecebimentoLoja.numeronota, stRecebimentoLoja.valornota, stRecebimentoLoja.emissaonota, receber_modelos, receber_itens, modelos_ncm, todos, stPegaData.inicio, codLojaMovEstoque)

            Catch ex As Exception
                rt = False
            End Try
        End If
        fechar_aguardando()
        If Not rt Then
            erro_comum("Não foi possível conectar com servidor.")
            Exit Sub
        End If
        If tb_Vazia(tb) Then
            erro_comum("Não foi possível conectar com servidor.")
            Exit Sub
        End If
        If tb.Rows.Count = 0 Then
            erro_comum("Não foi possível conectar com servidor.")
            Exit Sub
        End If

        ' The reply's first row carries a vf success flag; when it is False, its mensagem text is
        ' shown and the form stays open.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        mensagem("Atenção!", "Recebimento efetuado com sucesso.")
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Sets receber to the open balance on every row that still has one; rows with no balance keep
    ''' their current value. Example: qtde 10, recebido 4 gives receber 6.
    ''' </summary>
    Private Sub cmdReceberTudo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceberTudo.ItemClick
        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            Dim myrow As DataRow = tb.Rows(i)
            If (myrow.Item("qtde") - myrow.Item("recebido")) > 0 Then
                myrow.Item("receber") = myrow.Item("qtde") - myrow.Item("recebido")
            End If
            myrow = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Uses the selected grid row only to pick a cod_modelocor, then fills the open balance on
    ''' every row of that model/colour, including rows hidden in collapsed groups.
    ''' </summary>
    Private Sub cmdReceberCor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceberCor.ItemClick

        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Selecione um Produto do Modelo/Cor que você quer receber.")
            Exit Sub
        End If

        Dim vdesc As String = Trim(tb.Rows(wn_linhadev(GridView1)).Item("descricao") & " - " & tb.Rows(wn_linhadev(GridView1)).Item("cor_aux"))
        Dim vcodmodelocor As Integer = tb.Rows(wn_linhadev(GridView1)).Item("cod_modelocor")

        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            Dim myrow As DataRow = tb.Rows(i)
            If vcodmodelocor = myrow.Item("cod_modelocor") Then
                If (myrow.Item("qtde") - myrow.Item("recebido")) > 0 Then
                    myrow.Item("receber") = myrow.Item("qtde") - myrow.Item("recebido")
                End If
            End If
            myrow = Nothing
        Next

    End Sub

    ''' <summary>
    ''' Resets receber to 0 on every row, including rows without a balance.
    ''' </summary>
    Private Sub cmdLimparTudo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLimparTudo.ItemClick
        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            Dim myrow As DataRow = tb.Rows(i)
            myrow.Item("receber") = 0
            myrow = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Resets receber to 0 on every row sharing the selected row's cod_modelocor.
    ''' </summary>
    Private Sub cmdLimparCor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLimparCor.ItemClick
        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Selecione um Produto do Modelo/Cor que você quer limpar.")
            Exit Sub
        End If

        Dim vcodmodelocor As Integer = tb.Rows(wn_linhadev(GridView1)).Item("cod_modelocor")

        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            Dim myrow As DataRow = tb.Rows(i)
            If vcodmodelocor = myrow.Item("cod_modelocor") Then
                myrow.Item("receber") = 0
            End If
            myrow = Nothing
        Next

    End Sub

    Private Sub cmdSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        ' With the notice panel showing there is nothing left to receive, so the form closes
        ' without asking.
        If fraAviso.Visible Then
            Me.Dispose()
            Exit Sub
        End If
        If Rotinas.confirma("Cancelar", "Pode cancelar o recebimento ?") Then
            Me.Dispose()
        End If
    End Sub

End Class
