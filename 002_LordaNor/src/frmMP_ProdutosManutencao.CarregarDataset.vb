' Loads, in one service call, every table the product maintenance form needs for one marketplace
' model, then binds the tables to the form and fills default field values. carregar_dataset
' describes the query as six DataTables (tables, fields, joins, filters, order, grouping) whose
' rows are keyed by the result table name. It sends them to the local service or to the SOAP
' client, depending on wc_tipoacesso, and keeps the returned DataSet in dsProduto. Then it binds
' the lists, sets captions and, when editing, copies the default colour's photo links into
' tbLinksPai through inserir_foto_pai_padrao. inicializar_campos reads the same dsProduto and
' LabelControl2, so it depends on carregar_dataset having returned True first.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Text.RegularExpressions

Partial Public Class frmMP_ProdutosManutencao
    Inherits Form

    ''' <summary>
    ''' Returns True once dsProduto is loaded and the form is populated. It returns False, after
    ''' reporting through erro_comum, when the reply has no tables or when anything inside the Try
    ''' throws. The second argument of every insert helper names the result table, which ties
    ''' fields, joins, filters, order and grouping to that one table in dsProduto.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim xTabelas As New DataTable("tabelas")
        Dim xCampos As New DataTable("campos")
        Dim xJoin As New DataTable("join")
        Dim xWhere As New DataTable("where")
        Dim xOrder As New DataTable("order")
        Dim xGroup As New DataTable("group")

        ' Called before any insert helper, on the six freshly created tables, so all later rows
        ' are added to tables it has already handled.
        tabelas_SELECT_criar(xTabelas, xCampos, xJoin, xWhere, xOrder, xGroup)

        tabelas_SELECT_inserirtabela(xTabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo", "*")
        ' mp_modelo and modelo are both filtered on stMarketPlace.codmodelo, and later code reads
        ' only their first row.
        tabelas_SELECT_inserirwhere(xWhere, "mp_modelo", "cod_modelo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(xTabelas, "modelo", "modelo", 0)
        tabelas_SELECT_inserircampos(xCampos, "modelo", "*")
        tabelas_SELECT_inserirwhere(xWhere, "modelo", "codigo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_modelo_cor", "mp_modelo_cor", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "mp_modelo_cor.*")
        ' The linked photo columns are wrapped in isnull so that every link arrives as '' rather
        ' than NULL. inserir_foto_pai_padrao relies on this, because it trims the value and
        ' compares it with "".
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg01,'') as linkimg01")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg02,'') as linkimg02")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg03,'') as linkimg03")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg04,'') as linkimg04")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg05,'') as linkimg05")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg06,'') as linkimg06")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg07,'') as linkimg07")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg08,'') as linkimg08")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg09,'') as linkimg09")
        tabelas_SELECT_inserircampos(xCampos, "mp_modelo_cor", "isnull(linkimg10,'') as linkimg10")

        ' A left join keeps colours that have no photo row. Their link columns would be NULL,
        ' which the isnull aliases above turn into empty strings.
        tabelas_SELECT_inserirjoin(xJoin, "mp_modelo_cor", "left join modelo_cor_fotos on mp_modelo_cor.cod_modelocor=modelo_cor_fotos.cod_modelocor")
        ' This table is filtered on codmodelomp, not codmodelo, unlike the other model tables.
        tabelas_SELECT_inserirwhere(xWhere, "mp_modelo_cor", "cod_modelomp", "Int", stMarketPlace.codmodelomp, Today, "", 0, False, "=")
        ' Ordering by codigo keeps row positions stable. wn_linhapadraoinicial stores a row index
        ' into this table.
        tabelas_SELECT_inserirorder(xOrder, "mp_modelo_cor", "mp_modelo_cor.codigo")

        tabelas_SELECT_inserirtabela(xTabelas, "modelo_cor", "modelo_cor", 0)
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "modelo_cor.*")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg01,'') as linkimg01")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg02,'') as linkimg02")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg03,'') as linkimg03")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg04,'') as linkimg04")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg05,'') as linkimg05")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg06,'') as linkimg06")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg07,'') as linkimg07")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg08,'') as linkimg08")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg09,'') as linkimg09")
        tabelas_SELECT_inserircampos(xCampos, "modelo_cor", "isnull(linkimg10,'') as linkimg10")

        tabelas_SELECT_inserirjoin(xJoin, "modelo_cor", "left join modelo_cor_fotos on modelo_cor.codigo=modelo_cor_fotos.cod_modelocor")
        tabelas_SELECT_inserirwhere(xWhere, "modelo_cor", "cod_modelo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(xTabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(xCampos, "produto", "produto.*")
        tabelas_SELECT_inserirjoin(xJoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        ' cod_modelo belongs to modelo_cor, so this filter works only through the inner join
        ' above. Products of other models are excluded that way.
        tabelas_SELECT_inserirwhere(xWhere, "produto", "cod_modelo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(xTabelas, "tamanho", "tamanho", 0)
        tabelas_SELECT_inserircampos(xCampos, "tamanho", "tamanho.descricao")
        tabelas_SELECT_inserirjoin(xJoin, "tamanho", "inner join produto on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(xJoin, "tamanho", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        ' Lists only the sizes used by this model's products, reached through produto and then
        ' modelo_cor.
        tabelas_SELECT_inserirwhere(xWhere, "tamanho", "cod_modelo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")
        ' Grouping on descricao and ordem returns each size once. ordem has to be in the group so
        ' it can also be used in the order clause below.
        tabelas_SELECT_inserirgroup(xGroup, "tamanho", "tamanho.descricao")
        tabelas_SELECT_inserirgroup(xGroup, "tamanho", "tamanho.ordem")
        tabelas_SELECT_inserirorder(xOrder, "tamanho", "tamanho.ordem")

        tabelas_SELECT_inserirtabela(xTabelas, "marca", "marca", 0)
        tabelas_SELECT_inserircampos(xCampos, "marca", "marca.descricao")
        tabelas_SELECT_inserirjoin(xJoin, "marca", "inner join modelo on marca.codigo=modelo.cod_marca")
        ' After the join the filter is qualified as modelo.codigo, because marca has its own
        ' codigo column. The same pattern follows for genero, grupo and categoria.
        tabelas_SELECT_inserirwhere(xWhere, "marca", "modelo.codigo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(xTabelas, "genero", "genero", 0)
        tabelas_SELECT_inserircampos(xCampos, "genero", "genero.mpdescricao")
        tabelas_SELECT_inserirjoin(xJoin, "genero", "inner join modelo on genero.codigo=modelo.cod_genero")
        tabelas_SELECT_inserirwhere(xWhere, "genero", "modelo.codigo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(xTabelas, "grupo", "grupo", 0)
        tabelas_SELECT_inserircampos(xCampos, "grupo", "grupo.mpdescricao")
        tabelas_SELECT_inserirjoin(xJoin, "grupo", "inner join modelo on grupo.codigo=modelo.cod_grupo")
        tabelas_SELECT_inserirwhere(xWhere, "grupo", "modelo.codigo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(xTabelas, "categoria", "categoria", 0)
        tabelas_SELECT_inserircampos(xCampos, "categoria", "categoria.descricao")
        tabelas_SELECT_inserirjoin(xJoin, "categoria", "inner join modelo on categoria.codigo=modelo.cod_categoria")
        tabelas_SELECT_inserirwhere(xWhere, "categoria", "modelo.codigo", "Int", stMarketPlace.codmodelo, Today, "", 0, False, "=")

        ' The eight attribute tables are loaded whole, unfiltered and ordered by descricao, to
        ' feed the attribute lookups.
        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib01", "mp_atrib01", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib01", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib01", "descricao")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib02", "mp_atrib02", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib02", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib02", "descricao")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib03", "mp_atrib03", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib03", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib03", "descricao")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib04", "mp_atrib04", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib04", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib04", "descricao")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib05", "mp_atrib05", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib05", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib05", "descricao")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib06", "mp_atrib06", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib06", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib06", "descricao")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib07", "mp_atrib07", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib07", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib07", "descricao")

        tabelas_SELECT_inserirtabela(xTabelas, "mp_atrib08", "mp_atrib08", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_atrib08", "*")
        tabelas_SELECT_inserirorder(xOrder, "mp_atrib08", "descricao")

        ' mp_parametros is unfiltered. Only its first row is read, here and in inicializar_campos.
        tabelas_SELECT_inserirtabela(xTabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(xCampos, "mp_parametros", "*")

        Try

            ' The wait indicator is closed both after the call and in the Catch block, so it does
            ' not stay open when the service throws.
            exibir_aguardando()

            ' Access type "D" uses WebServiceLocal. Any other value goes through the SOAP client
            ' that criar_obj_web(0) returns. Both receive the same seven arguments.
            If wc_tipoacesso = "D" Then
                dsProduto = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, xTabelas, xCampos, xWhere, xJoin, xOrder, xGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsProduto = ws.select_tabelas_padrao(wn_wregcliente, xTabelas, xCampos, xWhere, xJoin, xOrder, xGroup)
            End If

            fechar_aguardando()

            ' A DataSet with no tables counts as failure. A DataSet that has tables but is missing
            ' one of the named tables is not caught here.
            If dsProduto.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ModelocorBindingSource.DataSource = dsProduto.Tables("modelo_cor")
            MpmodelocorBindingSource.DataSource = dsProduto.Tables("mp_modelo_cor")
            TamanhoBindingSource.DataSource = dsProduto.Tables("tamanho")
            Mpatrib01BindingSource.DataSource = dsProduto.Tables("mp_atrib01")
            Mpatrib02BindingSource.DataSource = dsProduto.Tables("mp_atrib02")
            Mpatrib03BindingSource.DataSource = dsProduto.Tables("mp_atrib03")
            Mpatrib04BindingSource.DataSource = dsProduto.Tables("mp_atrib04")
            Mpatrib05BindingSource.DataSource = dsProduto.Tables("mp_atrib05")
            Mpatrib06BindingSource.DataSource = dsProduto.Tables("mp_atrib06")
            Mpatrib07BindingSource.DataSource = dsProduto.Tables("mp_atrib07")
            Mpatrib08BindingSource.DataSource = dsProduto.Tables("mp_atrib08")

            ' Rows(0) throws when a table came back empty. That exception lands in the Catch
            ' block, so the method reports it and returns False.
            LabelControl1.Text = dsProduto.Tables("modelo").Rows(0).Item("descricao")
            LabelControl2.Text = dsProduto.Tables("marca").Rows(0).Item("descricao")

            With dsProduto.Tables("mp_parametros").Rows(0)
                fraAtrib01.Text = .Item("nomeatrib01")
                fraAtrib02.Text = .Item("nomeatrib02")
                fraAtrib03.Text = .Item("nomeatrib03")
                fraAtrib04.Text = .Item("nomeatrib04")
                fraAtrib05.Text = .Item("nomeatrib05")
                fraAtrib06.Text = .Item("nomeatrib06")
                fraAtrib07.Text = .Item("nomeatrib07")
                fraAtrib08.Text = .Item("nomeatrib08")
                ' estoqueautomatico is stored in the shared stMarketPlace structure rather than on
                ' the form, so other code can read it after loading.
                stMarketPlace.estoqueautomatico = .Item("estoqueautomatico")
            End With

            ' A frame is hidden when its caption starts with "Atributo". For example, "Atributo 3"
            ' is hidden and "Cor" stays visible; Mid on a caption shorter than 8 characters
            ' returns the whole caption.
            fraAtrib01.Visible = (Mid(fraAtrib01.Text, 1, 8) <> "Atributo")
            fraAtrib02.Visible = (Mid(fraAtrib02.Text, 1, 8) <> "Atributo")
            fraAtrib03.Visible = (Mid(fraAtrib03.Text, 1, 8) <> "Atributo")
            fraAtrib04.Visible = (Mid(fraAtrib04.Text, 1, 8) <> "Atributo")
            fraAtrib05.Visible = (Mid(fraAtrib05.Text, 1, 8) <> "Atributo")
            fraAtrib06.Visible = (Mid(fraAtrib06.Text, 1, 8) <> "Atributo")
            fraAtrib07.Visible = (Mid(fraAtrib07.Text, 1, 8) <> "Atributo")
            fraAtrib08.Visible = (Mid(fraAtrib08.Text, 1, 8) <> "Atributo")

            ' This runs only for operation "A". Every row with padrao True sets
            ' wn_linhapadraoinicial and appends its links. If several rows are marked, the last
            ' index is kept and the links of all of them are added. If none is marked,
            ' wn_linhapadraoinicial is left unchanged.
            If stMarketPlace.operacao = "A" Then
                For i As Integer = 0 To dsProduto.Tables("mp_modelo_cor").Rows.Count - 1
                    With dsProduto.Tables("mp_modelo_cor").Rows(i)
                        If .Item("padrao") = True Then
                            wn_linhapadraoinicial = i
                            inserir_foto_pai_padrao(i, "linkimg01")
                            inserir_foto_pai_padrao(i, "linkimg02")
                            inserir_foto_pai_padrao(i, "linkimg03")
                            inserir_foto_pai_padrao(i, "linkimg04")
                            inserir_foto_pai_padrao(i, "linkimg05")
                            inserir_foto_pai_padrao(i, "linkimg06")
                            inserir_foto_pai_padrao(i, "linkimg07")
                            inserir_foto_pai_padrao(i, "linkimg08")
                            inserir_foto_pai_padrao(i, "linkimg09")
                            inserir_foto_pai_padrao(i, "linkimg10")
                        End If
                    End With
                Next
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Appends one photo link from the given mp_modelo_cor row and column to tbLinksPai. Blank
    ''' links are skipped, so a default row adds between zero and ten rows. Repeated links are not
    ''' merged, and the method returns True in every case.
    ''' </summary>
    Function inserir_foto_pai_padrao(wn_linha As Integer, wc_campo As String) As Boolean

        Dim wc_linkfoto As String

        With dsProduto.Tables("mp_modelo_cor").Rows(wn_linha)
            ' Trim needs a string. The isnull aliases in the query make sure the column never
            ' holds NULL here.
            wc_linkfoto = Trim(.Item(wc_campo))
        End With

        If wc_linkfoto <> "" Then
            ' Rows.Add() with no arguments appends an empty row. The last row is then the one just
            ' added, and it gets the link.
            tbLinksPai.Rows.Add()
            tbLinksPai.Rows(tbLinksPai.Rows.Count - 1).Item("linkfoto") = wc_linkfoto
        End If

        Return True

    End Function

    ''' <summary>
    ''' Fills the editable fields with defaults taken from dsProduto. There is no Try block, so an
    ''' empty table (Rows(0)) throws back to the caller. When no exception is thrown, the method
    ''' returns True.
    ''' </summary>
    Function inicializar_campos() As Boolean

        Dim wc_descricao As String = ""
        ' padraodescricao selects the description pattern. 1 gives categoria, genero, marca,
        ' modelo; 2 gives the same without modelo; 3 gives only the model description; any other
        ' value gives "". For example, with 1 and "Tenis", "Masculino", "M", "Run", the result is
        ' "Tenis Masculino M Run".
        Dim wc_padrao_descricao As Object = dsProduto.Tables("mp_parametros").Rows(0).Item("padraodescricao")

        If wc_padrao_descricao = 1 Then
            wc_descricao = Trim(dsProduto.Tables("categoria").Rows(0).Item("descricao"))
            wc_descricao += " " + Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao"))
            wc_descricao += " " + Trim(dsProduto.Tables("marca").Rows(0).Item("descricao"))
            wc_descricao += " " + Trim(dsProduto.Tables("modelo").Rows(0).Item("descricao"))
        ElseIf wc_padrao_descricao = 2 Then
            wc_descricao = Trim(dsProduto.Tables("categoria").Rows(0).Item("descricao"))
            wc_descricao += " " + Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao"))
            wc_descricao += " " + Trim(dsProduto.Tables("marca").Rows(0).Item("descricao"))
        ElseIf wc_padrao_descricao = 3 Then
            wc_descricao = dsProduto.Tables("modelo").Rows(0).Item("descricao")
        End If

        ' Trim removes spaces only at the ends, for example those left by blank trailing parts. A
        ' blank part in the middle still leaves two spaces in a row.
        wc_descricao = Trim(wc_descricao)

        txtDescricao.Text = texto_padrao_mp(wc_descricao)

        txtModelo.Text = ""
        ' Uses the brand caption set by carregar_dataset, so that method must run first.
        txtMarca.Text = texto_padrao_mp(LabelControl2.Text)
        txtGenero.Text = dsProduto.Tables("genero").Rows(0).Item("mpdescricao")
        txtCategoria.Text = Trim(texto_padrao_mp(dsProduto.Tables("categoria").Rows(0).Item("descricao")))

        spComprimento.Value = dsProduto.Tables("mp_parametros").Rows(0).Item("comprimento")
        spLargura.Value = dsProduto.Tables("mp_parametros").Rows(0).Item("largura")
        spAltura.Value = dsProduto.Tables("mp_parametros").Rows(0).Item("altura")
        spPeso.Value = dsProduto.Tables("mp_parametros").Rows(0).Item("peso")
        spGarantia.Value = dsProduto.Tables("mp_parametros").Rows(0).Item("garantia")
        txtGarantia.Text = dsProduto.Tables("mp_parametros").Rows(0).Item("garantiadescr")

        txtCEST.Text = ""

        ' Each lookup defaults to the first row of its attribute table. Because of the ordering by
        ' descricao, that is the alphabetically first entry.
        LookUpEdit1.EditValue = dsProduto.Tables("mp_atrib01").Rows(0).Item("codigo")
        LookUpEdit2.EditValue = dsProduto.Tables("mp_atrib02").Rows(0).Item("codigo")
        LookUpEdit3.EditValue = dsProduto.Tables("mp_atrib03").Rows(0).Item("codigo")
        LookUpEdit4.EditValue = dsProduto.Tables("mp_atrib04").Rows(0).Item("codigo")
        LookUpEdit5.EditValue = dsProduto.Tables("mp_atrib05").Rows(0).Item("codigo")
        LookUpEdit6.EditValue = dsProduto.Tables("mp_atrib06").Rows(0).Item("codigo")
        LookUpEdit7.EditValue = dsProduto.Tables("mp_atrib07").Rows(0).Item("codigo")
        LookUpEdit8.EditValue = dsProduto.Tables("mp_atrib08").Rows(0).Item("codigo")

        txtDescricaoCompleta.Text = ""

        ' The first category path is grupo > genero > categoria. An empty grupo or genero is left
        ' out together with its separator. For example, "Calcados", "", "Tenis" gives "Calcados >
        ' Tenis".
        Dim wc_categoria As String = ""

        wc_categoria = Trim(dsProduto.Tables("grupo").Rows(0).Item("mpdescricao"))

        If wc_categoria <> "" Then
            wc_categoria += " > "
        End If

        If Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao")) <> "" Then
            wc_categoria += Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao")) + " > "
        End If

        wc_categoria += Trim(dsProduto.Tables("categoria").Rows(0).Item("descricao"))

        wc_categoria = texto_padrao_mp(wc_categoria)

        txtCategoria1.Text = wc_categoria

        ' The second path puts genero last: grupo > categoria > genero. For example, "Calcados",
        ' "Tenis", "Masculino" gives "Calcados > Tenis > Masculino".
        wc_categoria = Trim(dsProduto.Tables("grupo").Rows(0).Item("mpdescricao"))

        If wc_categoria <> "" Then
            wc_categoria += " > "
        End If

        wc_categoria += Trim(dsProduto.Tables("categoria").Rows(0).Item("descricao"))

        If Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao")) <> "" Then
            wc_categoria += " > " + Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao"))
        End If

        wc_categoria = texto_padrao_mp(wc_categoria)

        txtCategoria2.Text = wc_categoria

        ' The third path adds marca after grupo: grupo > marca > categoria > genero. Only grupo
        ' and genero are tested for emptiness; marca is always added with its separator.
        wc_categoria = Trim(dsProduto.Tables("grupo").Rows(0).Item("mpdescricao"))

        If wc_categoria <> "" Then
            wc_categoria += " > "
        End If

        wc_categoria += Trim(dsProduto.Tables("marca").Rows(0).Item("descricao")) + " > "
        wc_categoria += Trim(dsProduto.Tables("categoria").Rows(0).Item("descricao"))

        If Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao")) <> "" Then
            wc_categoria += " > " + Trim(dsProduto.Tables("genero").Rows(0).Item("mpdescricao"))
        End If

        wc_categoria = texto_padrao_mp(wc_categoria)

        txtCategoria3.Text = wc_categoria

        Return True

    End Function

End Class
