''' <summary>
''' Fetches the current store's online inventory readings from a web service, shows them in a grid,
''' and lets the user delete single readings on the server or import all of them into
''' frmInventario's leitura table. Load sizes the form and calls carregar_tabelas, which describes a
''' SELECT in helper DataTables and fills tbArquivo. tbArquivo is the shared state behind the grid
''' binding, the import and the delete handler. A failed load, a successful import and Cancel each
''' dispose the form; only the import also sets stInventario.carregou_online.
''' </summary>
Public Class frmCarregaOnLine
    ''' <summary>
    ''' Replaced by the table the server returns in carregar_tabelas, then read by row position in
    ''' the import and delete handlers.
    ''' </summary>
    Dim tbArquivo As New DataTable
    Private Sub frmCarregaOnLine_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form fills the primary screen minus a 50-pixel margin on each side; on a 1920x1080
        ' screen it sits at (50,50) with size 1820x980.
        Const borda = 50
        Dim tela As Rectangle = Screen.PrimaryScreen.Bounds

        Me.Location = New Point(borda, borda)
        Me.Size = New Size(tela.Width - 2 * borda, tela.Height - 2 * borda)

        ' carregar_tabelas has already shown its error when it returns False, so the form just
        ' disposes itself during Load.
        If Not carregar_tabelas() Then
            Me.Dispose()
        Else
            ' An empty result still opens the form, with the label explaining that the store has
            ' no online readings.
            If tbArquivo.Rows.Count = 0 Then
                lblLoja.Text = "NÃO EXISTEM REGISTROS ONLINE DE INVENTÁRIO PARA A LOJA: " & stLoja.fantasia
            Else
                lblLoja.Text = stLoja.fantasia
            End If
        End If

    End Sub

    ''' <summary>
    ''' Describes the query as one table, a field list, seven inner joins, a filter on the store
    ''' code and an ordering by datahora, sends it to the chosen service, and binds the result. With
    ''' no declared return type it returns the Boolean as Object; False means an error was already
    ''' shown.
    ''' </summary>
    Public Function carregar_tabelas()

        Dim tbtab As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")
        tabelas_SELECT_criar(tbtab, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtab, "inventario_online", "inventario_online", 0)
        ' The aliases chosen here (descricao_modelo, cor_aux, cod_marca and the rest) are the
        ' column names preencher_tabela_local reads, so changing one here requires the same change
        ' there.
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "inventario_online.codigo")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "usuario.descricao as descricao_usuario")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "codigolido")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "datahora")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "qtde")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "cod_produto")

        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "modelo_cor.cor_aux")

        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "modelo_cor.cod_modelo")

        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "categoria.descricao as descricao_categoria")

        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "tamanho.descricao as descricao_tamanho")

        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "modelo_cor.cod_cor")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "produto.cod_tamanho")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "inventario_online.cod_produto")

        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "produto.codbarras")
        tabelas_SELECT_inserircampos(tbcampos, "inventario_online", "produto.codproprio")

        ' Because every join is inner, a reading whose product, size, user, model colour, model,
        ' brand or category row is missing on the server is left out of the result.
        tabelas_SELECT_inserirjoin(tbjoin, "inventario_online", "inner join produto on produto.codigo=inventario_online.cod_produto")
        tabelas_SELECT_inserirjoin(tbjoin, "inventario_online", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "inventario_online", "inner join usuario on inventario_online.cod_usuario=usuario.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "inventario_online", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "inventario_online", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "inventario_online", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "inventario_online", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        ' Restricts the result to readings of the store in stLoja.codigo.
        tabelas_SELECT_inserirwhere(tbwhere, "inventario_online", "inventario_online.cod_loja", "Int", stLoja.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(tborder, "inventario_online", "inventario_online.datahora")
        tbArquivo.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" selects the local service object; any other access type goes through the SOAP
            ' client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbArquivo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtab, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                '******************************************************************************************
                Dim wcwebserviceretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcwebserviceretaguarda = criar_obj_web(0)
                tbArquivo = wcwebserviceretaguarda.select_tabelas_padrao_unica(wn_wregcliente, tbtab, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                '******************************************************************************************
            End If
            fechar_aguardando()
            ' An empty result is reported as a load failure and the grid binding is left
            ' unchanged.
            If tb_Vazia(tbArquivo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            End If
            InventarioonlineBindingSource.DataSource = tbArquivo
            Return (True)
        Catch ex As Exception
            ' The waiting indicator is closed here too, so an exception from the service does not
            ' leave it on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return (False)
        End Try

    End Function
    ''' <summary>
    ''' After confirmation the whole tbArquivo is appended to leitura. Only on success is
    ''' carregou_online set and the form closed; on failure it stays open for another try.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If Not confirma("Importar", "Pode importar aquivo OnLine ?") Then
            Exit Sub
        End If

        If preencher_tabela_local(tbArquivo) Then
            stInventario.carregou_online = True
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Appends one leitura row per source row, copying the product fields and stamping each with
    ''' lote "LOTE_ONLINE", arquivo "ONLINE" and cor_erro "0". Returns True when every row is
    ''' copied.
    ''' </summary>
    Public Function preencher_tabela_local(tb As DataTable) As Boolean

        ' Row count before the import, the rollback target: if leitura had 10 rows and the fourth
        ' copy throws, rows 11 to 13 are removed and 10 remain.
        Dim wn_inicio As Integer = frmInventario.DsInventario.leitura.Rows.Count
        Try
            For x As Integer = 0 To tb.Rows.Count - 1

                ' The row is added empty and then filled as the last row. If an assignment throws,
                ' the rows added so far are removed from leitura and False is returned.
                frmInventario.DsInventario.leitura.Rows.Add()
                With frmInventario.DsInventario.leitura.Rows(frmInventario.DsInventario.leitura.Rows.Count - 1)


                    .Item("lote") = "LOTE_ONLINE"
                    .Item("arquivo") = "ONLINE"
                    .Item("codigoleitura") = tb.Rows(x).Item("codigolido")
                    .Item("qtde") = tb.Rows(x).Item("qtde")
                    .Item("modelo") = tb.Rows(x).Item("descricao_modelo")


                    .Item("coraux") = tb.Rows(x).Item("cor_aux")
                    .Item("cod_marca") = tb.Rows(x).Item("cod_marca")
                    .Item("cod_categoria") = tb.Rows(x).Item("cod_categoria")
                    .Item("cod_grupo") = tb.Rows(x).Item("cod_grupo")
                    .Item("cod_cor") = tb.Rows(x).Item("cod_cor")
                    .Item("cod_tamanho") = tb.Rows(x).Item("cod_tamanho")
                    .Item("cod_modelo") = tb.Rows(x).Item("cod_modelo")


                    .Item("cod_produto") = tb.Rows(x).Item("cod_produto")
                    .Item("codbarras") = tb.Rows(x).Item("codbarras")
                    .Item("codproprio") = tb.Rows(x).Item("codproprio")
                    .Item("cor_erro") = "0"
                End With
            Next x
            ' Marks the imported rows as unchanged so the dataset no longer reports them as newly
            ' added.
            frmInventario.DsInventario.leitura.AcceptChanges()
            Return (True)
        Catch ex As Exception
            While frmInventario.DsInventario.leitura.Rows.Count > wn_inicio
                frmInventario.DsInventario.leitura.Rows.RemoveAt(frmInventario.DsInventario.leitura.Rows.Count - 1)
            End While
            ' The message comes from Err.Description, which holds the same exception that was
            ' caught.
            erro_comum(Err.Description)
            Return (False)
        End Try


    End Function


    ''' <summary>
    ''' Deletes the focused reading on the server first and removes it from tbArquivo only after the
    ''' server confirms, so a failed call leaves the grid unchanged.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If Not confirma("Excluir", "Confirma a exclusão da linha ?") Then
            Exit Sub
        End If

        ' The value from wn_linhadev for the focused row is used directly as a tbArquivo index, so
        ' the grid row must map to the same table row; codigo is the server key of that reading.
        Dim wnkey As Integer = tbArquivo.Rows(wn_linhadev(GridView1)).Item("codigo")

        Dim tbtab As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        tabelas_IUD_criar(tbtab, tbcampos)
        ' Describes a single delete on inventario_online where codigo equals the selected key.
        tabelas_IUD_inserirtabela(tbtab, "delete", "inventario_online", "codigo", wnkey)
        Dim wlok As Boolean = True
        Dim wtb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbtab, tbcampos, "", "", 0)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                '******************************************************************************************
                Dim wcwebserviceretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcwebserviceretaguarda = criar_obj_web(0)
                wtb = wcwebserviceretaguarda.atualizar_tabelas_padrao(wn_wregcliente, tbtab, tbcampos, "", "", 0)
                '******************************************************************************************
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try

        End If
        ' Any exception from either service is reported only as a connection failure; its text is
        ' not shown.
        If Not wlok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a row whose vf column flags success and whose mensagem column
        ' explains a refusal.
        If wtb.Rows(0).Item("vf") = False Then
            erro_comum(wtb.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Delete followed by AcceptChanges drops the row from tbArquivo entirely, so a later
        ' import no longer includes it.
        tbArquivo.Rows(wn_linhadev(GridView1)).Delete()
        tbArquivo.AcceptChanges()

    End Sub


    ''' <summary>
    ''' Closes without touching leitura or carregou_online.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub

End Class
