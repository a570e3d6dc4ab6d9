''' <summary>
''' Shows how one marketplace product maps to parent and child SKUs, and lets the user change the
''' parent SKU. On load it describes two result tables: the model rows joined through color, product
''' and size, and the old child SKUs for the model. It fetches them into dsTabelas through either
''' the local service or the SOAP client, depending on wc_tipoacesso. It then fills the header
''' labels, derives sku_pai and sku_filho for each row, and binds the grid. Both nav links save
''' through salvar_alteracao_sku_pai and close the form on success, and every handler relies on
''' dsTabelas having been loaded.
''' </summary>
Public Class frmMP_ProdutosAtrelamento
    ''' <summary>
    ''' Replaced as a whole by the server result in carrega_dataset; its "mp_modelo" and
    ''' "mp_filhoantigo" tables are what the derivation and the nav handlers read.
    ''' </summary>
    Dim dsTabelas As New DataSet

    Private Sub frmMP_ProdutosAtrelamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim vf As Boolean = True

        ' On failure carrega_dataset has already shown its message, so the form disposes itself
        ' during Load and is never shown.
        vf = carrega_dataset()
        If vf = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Returns False after showing an error on an empty result, a missing model or any exception,
    ''' and True once labels and grid are filled.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' Carregar Tabelas e campos para select
        Dim dtTabelas As New DataTable("tabelas")
        Dim dtCampos As New DataTable("campos")
        Dim dtJoin As New DataTable("join")
        Dim dtWhere As New DataTable("where")
        Dim dtOrder As New DataTable("order")
        Dim dtGroup As New DataTable("group")
        ' Each insert call below tags its row with the name "mp_modelo" or "mp_filhoantigo", and
        ' that same name is later used to read the matching table from dsTabelas.
        Rotinas.tabelas_SELECT_criar(dtTabelas, dtCampos, dtJoin, dtWhere, dtOrder, dtGroup)

        Rotinas.tabelas_SELECT_inserirtabela(dtTabelas, "mp_modelo", "mp_modelo", 0)
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "modelo.ncm")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo.produtomp")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo.marca")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo.usarskuantigo")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo.cod_modelo")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo_cor.cormp")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo_cor.skucorantigo")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "produto.codbarras")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "produto.codEAN")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "tamanho.descricao as descricao_tamanho")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo.usarskuantigo")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "mp_modelo.skuantigo")
        ' These two empty varchar columns make the returned table already carry sku_pai and
        ' sku_filho, which preencher_pai_filho writes into row by row.
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "cast('' as varchar) as sku_pai")
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_modelo", "cast('' as varchar) as sku_filho")
        Rotinas.tabelas_SELECT_inserirjoin(dtJoin, "mp_modelo", "inner join modelo on mp_modelo.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(dtJoin, "mp_modelo", "inner join mp_modelo_cor on mp_modelo_cor.cod_modelomp=mp_modelo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(dtJoin, "mp_modelo", "inner join produto on produto.cod_modelocor=mp_modelo_cor.cod_modelocor")
        Rotinas.tabelas_SELECT_inserirjoin(dtJoin, "mp_modelo", "inner join tamanho on tamanho.codigo=produto.cod_tamanho")
        ' Model rows are filtered by stMarketPlace.codmodelomp, while the old-child table below is
        ' filtered by stMarketPlace.codmodelo, so both must be set before the form opens.
        Rotinas.tabelas_SELECT_inserirwhere(dtWhere, "mp_modelo", "mp_modelo.codigo", "Int", stMarketPlace.codmodelomp, Today, "", 0, False, "=")
        ' Sorting by color and then size order is the order the grid shows the rows in.
        Rotinas.tabelas_SELECT_inserirorder(dtOrder, "mp_modelo", "cormp")
        Rotinas.tabelas_SELECT_inserirorder(dtOrder, "mp_modelo", "tamanho.ordem")

        Rotinas.tabelas_SELECT_inserirtabela(dtTabelas, "mp_filhoantigo", "mp_filhoantigo", 0)
        Rotinas.tabelas_SELECT_inserircampos(dtCampos, "mp_filhoantigo", "*")
        Rotinas.tabelas_SELECT_inserirwhere(dtWhere, "mp_filhoantigo", "cod_modelo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        Try
            exibir_aguardando()
            ' "D" uses the in-process WebServiceLocal and anything else uses the SOAP client;
            ' salvar_alteracao_sku_pai branches the same way.
            If wc_tipoacesso = "D" Then
                ' LOCAL
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)
            Else
                ' SITE LordaNor
                Dim service As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                service = criar_obj_web(0)
                dsTabelas = service.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)
            End If
            ' The wait indicator is closed before the checks so it does not stay up behind the
            ' error dialogs; the Catch closes it for the exception path.
            fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If dsTabelas.Tables("mp_modelo").Rows.Count = 0 Then
                erro_comum("Cadastro de produto não encontrado.")
                Return False
            End If

            ' The header uses only the first row, because the filter on one mp_modelo code gives
            ' every row the same model fields.
            lblDescricao.Text = dsTabelas.Tables("mp_modelo").Rows(0).Item("produtomp")
            lblMarca.Text = dsTabelas.Tables("mp_modelo").Rows(0).Item("marca")
            lblNCM.Text = dsTabelas.Tables("mp_modelo").Rows(0).Item("ncm")
            ' The SKU columns are filled before binding, so the grid shows them from the start.
            preencher_pai_filho()
            AtrelamentoprodutosBindingSource.DataSource = dsTabelas.Tables("mp_modelo")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' For each row, usarskuantigo False gives sku_pai = cod_modelo. When it is True, the marker
    ''' value "NETV_COR_DIFERENTE" takes the per-color skucorantigo and any other value takes
    ''' skuantigo itself; for example, True with skuantigo "ABC" gives sku_pai "ABC". It always
    ''' returns True.
    ''' </summary>
    Function preencher_pai_filho() As Boolean
        Dim i As Integer
        For i = 0 To dsTabelas.Tables("mp_modelo").Rows.Count - 1
            Dim rowItem As DataRow = dsTabelas.Tables("mp_modelo").Rows(i)

            If rowItem("usarskuantigo") = True Then
                ' usar sku padrao antigo
                If rowItem("skuantigo") = "NETV_COR_DIFERENTE" Then
                    ' cada pai e cor deve ter o respectivo sku pai antigo
                    rowItem("sku_pai") = rowItem("skucorantigo")
                Else
                    rowItem("sku_pai") = rowItem("skuantigo")
                End If
            Else
                rowItem("sku_pai") = rowItem("cod_modelo")
            End If
            ' The child SKU depends on the product barcode, so sizes of the same color get
            ' different values.
            rowItem("sku_filho") = retorna_sku_filho(rowItem("codbarras"))
        Next
        Return True
    End Function
    ''' <summary>
    ''' Searches mp_filhoantigo row by row and returns the skuantigo of the first row whose
    ''' codbarras matches. When no row matches it returns the barcode itself, so barcode X with no
    ''' old entry gives sku_filho X.
    ''' </summary>
    Function retorna_sku_filho(wc_codbarras As String) As String
        Dim resultado As String = wc_codbarras

        Dim i As Integer
        For i = 0 To dsTabelas.Tables("mp_filhoantigo").Rows.Count - 1
            Dim rowItem As DataRow = dsTabelas.Tables("mp_filhoantigo").Rows(i)

            If rowItem("codbarras") = wc_codbarras Then
                resultado = rowItem("skuantigo")
                Exit For
            End If

        Next

        Return resultado
    End Function

    Private Sub navAlterarPai_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterarPai.LinkClicked
        ' With no model rows there is nothing to change.
        If dsTabelas.Tables("mp_modelo").Rows.Count = 0 Then
            Exit Sub
        End If

        ' Cleared first, so an empty value after the picker dialog closes is treated as the user
        ' choosing nothing.
        stMarketPlace.skuantigo = ""
        frmMP_PegaSKUPaiAntigo.ShowDialog()
        If stMarketPlace.skuantigo = "" Then
            Exit Sub
        End If

        If confirma("Salvar", "Deseja utilizar SKU " & stMarketPlace.skuantigo & " para este produto ?") = False Then Exit Sub

        ' True with the picked SKU switches the product to the old parent SKU; on success the form
        ' closes instead of reloading its now outdated data.
        If salvar_alteracao_sku_pai(True, stMarketPlace.skuantigo) = True Then
            mensagem("Atenção!", "Atualização efetuada com sucesso. Utilize a rotina de COMUNICAÇÃO DE PRODUTO para atualizar o catálogo.")
            Me.Dispose()
        End If
    End Sub

    Private Sub navSkuLordaNor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSkuLordaNor.LinkClicked
        If dsTabelas.Tables("mp_modelo").Rows.Count = 0 Then
            Exit Sub
        End If

        ' Only the first row's flag is checked, since every row carries the same
        ' mp_modelo.usarskuantigo.
        If dsTabelas.Tables("mp_modelo").Rows(0)("usarskuantigo") = False Then
            mensagem("Atenção!", "Este produto já está utilizando SKU pai no padrão LordaNor.")
            Exit Sub
        End If

        If confirma("Salvar", "Deseja utilizar SKU padrão LordaNor para este produto ?") = False Then Exit Sub

        ' False with an empty SKU switches the product back to the standard parent SKU.
        If salvar_alteracao_sku_pai(False, "") = True Then
            mensagem("Atenção!", "Atualização efetuada com sucesso. Utilize a rotina de COMUNICAÇÃO DE PRODUTO para atualizar o catálogo.")
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Sends the marketplace model code, flag and SKU to the same service chosen by wc_tipoacesso.
    ''' Any exception in either branch is reported only as a connection failure; otherwise the first
    ''' returned row's "vf" and "mensagem" decide the result.
    ''' </summary>
    Function salvar_alteracao_sku_pai(wl_usarskuantigo As Boolean, wc_skuantigo As String) As Boolean
        Dim vf As Boolean = True
        Dim dtRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = WebServiceLocal.frmMP_AlteracaoSkuPai(wn_wregcliente, stMarketPlace.codmodelomp, wl_usarskuantigo, wc_skuantigo)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim service As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                service = criar_obj_web(0)
                dtRetorno = service.frmMP_AlteracaoSkuPai(wn_wregcliente, stMarketPlace.codmodelomp, wl_usarskuantigo, wc_skuantigo)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server can refuse the change, and then its own message is shown.
        If dtRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True

    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title is built from the description and brand labels filled at load.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Atrelamento de Produto Marketplace - " & lblDescricao.Text & " - " & lblMarca.Text, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        ' Each group control button copies its label's current text to the clipboard.
        My.Computer.Clipboard.SetText(lblDescricao.Text)
    End Sub

    Private Sub GroupControl3_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl3.CustomButtonClick
        My.Computer.Clipboard.SetText(lblMarca.Text)
    End Sub

    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        My.Computer.Clipboard.SetText(lblNCM.Text)
    End Sub
End Class
