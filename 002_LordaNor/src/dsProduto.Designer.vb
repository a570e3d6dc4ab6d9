Partial Public Class dsProduto
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("categoria")) Is Nothing) Then
                MyBase.Tables.Add(New categoriaDataTable(ds.Tables("categoria")))
            End If
            If (Not (ds.Tables("colecao")) Is Nothing) Then
                MyBase.Tables.Add(New colecaoDataTable(ds.Tables("colecao")))
            End If
            If (Not (ds.Tables("cor")) Is Nothing) Then
                MyBase.Tables.Add(New corDataTable(ds.Tables("cor")))
            End If
            If (Not (ds.Tables("estoque")) Is Nothing) Then
                MyBase.Tables.Add(New estoqueDataTable(ds.Tables("estoque")))
            End If
            If (Not (ds.Tables("genero")) Is Nothing) Then
                MyBase.Tables.Add(New generoDataTable(ds.Tables("genero")))
            End If
            If (Not (ds.Tables("grade")) Is Nothing) Then
                MyBase.Tables.Add(New gradeDataTable(ds.Tables("grade")))
            End If
            If (Not (ds.Tables("gradetamanho")) Is Nothing) Then
                MyBase.Tables.Add(New gradetamanhoDataTable(ds.Tables("gradetamanho")))
            End If
            If (Not (ds.Tables("grupo")) Is Nothing) Then
                MyBase.Tables.Add(New grupoDataTable(ds.Tables("grupo")))
            End If
            If (Not (ds.Tables("modelo")) Is Nothing) Then
                MyBase.Tables.Add(New modeloDataTable(ds.Tables("modelo")))
            End If
            If (Not (ds.Tables("produto")) Is Nothing) Then
                MyBase.Tables.Add(New produtoDataTable(ds.Tables("produto")))
            End If
            If (Not (ds.Tables("subcategoria")) Is Nothing) Then
                MyBase.Tables.Add(New subcategoriaDataTable(ds.Tables("subcategoria")))
            End If
            If (Not (ds.Tables("tamanho")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhoDataTable(ds.Tables("tamanho")))
            End If
            If (Not (ds.Tables("unidade")) Is Nothing) Then
                MyBase.Tables.Add(New unidadeDataTable(ds.Tables("unidade")))
            End If
            If (Not (ds.Tables("gradeaux")) Is Nothing) Then
                MyBase.Tables.Add(New gradeauxDataTable(ds.Tables("gradeaux")))
            End If
            If (Not (ds.Tables("coraux")) Is Nothing) Then
                MyBase.Tables.Add(New corauxDataTable(ds.Tables("coraux")))
            End If
            If (Not (ds.Tables("tamanhoaux")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhoauxDataTable(ds.Tables("tamanhoaux")))
            End If
            If (Not (ds.Tables("modelo_cor_aux")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_cor_auxDataTable(ds.Tables("modelo_cor_aux")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("marca")) Is Nothing) Then
                MyBase.Tables.Add(New marcaDataTable(ds.Tables("marca")))
            End If
            If (Not (ds.Tables("tamanho_do_produto")) Is Nothing) Then
                MyBase.Tables.Add(New tamanho_do_produtoDataTable(ds.Tables("tamanho_do_produto")))
            End If
            If (Not (ds.Tables("atribuir_codbarras")) Is Nothing) Then
                MyBase.Tables.Add(New atribuir_codbarrasDataTable(ds.Tables("atribuir_codbarras")))
            End If
            If (Not (ds.Tables("produto_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New produto_modeloDataTable(ds.Tables("produto_modelo")))
            End If
            If (Not (ds.Tables("tamanho_por_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New tamanho_por_modeloDataTable(ds.Tables("tamanho_por_modelo")))
            End If
            If (Not (ds.Tables("tamanho_do_produto_ok")) Is Nothing) Then
                MyBase.Tables.Add(New tamanho_do_produto_okDataTable(ds.Tables("tamanho_do_produto_ok")))
            End If
            If (Not (ds.Tables("regime_entrada")) Is Nothing) Then
                MyBase.Tables.Add(New regime_entradaDataTable(ds.Tables("regime_entrada")))
            End If
            If (Not (ds.Tables("preco_loja")) Is Nothing) Then
                MyBase.Tables.Add(New preco_lojaDataTable(ds.Tables("preco_loja")))
            End If
            If (Not (ds.Tables("codigoslordanor")) Is Nothing) Then
                MyBase.Tables.Add(New codigoslordanorDataTable(ds.Tables("codigoslordanor")))
            End If
            If (Not (ds.Tables("codigosproprios")) Is Nothing) Then
                MyBase.Tables.Add(New codigospropriosDataTable(ds.Tables("codigosproprios")))
            End If
            If (Not (ds.Tables("modelo_foto")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_fotoDataTable(ds.Tables("modelo_foto")))
            End If
            If (Not (ds.Tables("historicopreco")) Is Nothing) Then
                MyBase.Tables.Add(New historicoprecoDataTable(ds.Tables("historicopreco")))
            End If
            If (Not (ds.Tables("historicoprecoperiodo")) Is Nothing) Then
                MyBase.Tables.Add(New historicoprecoperiodoDataTable(ds.Tables("historicoprecoperiodo")))
            End If
            If (Not (ds.Tables("alteracao_preco")) Is Nothing) Then
                MyBase.Tables.Add(New alteracao_precoDataTable(ds.Tables("alteracao_preco")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecategoria = CType(MyBase.Tables("categoria"),categoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecategoria) Is Nothing) Then
                Me.tablecategoria.InitVars
            End If
        End If
        Me.tablecolecao = CType(MyBase.Tables("colecao"),colecaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecolecao) Is Nothing) Then
                Me.tablecolecao.InitVars
            End If
        End If
        Me.tablecor = CType(MyBase.Tables("cor"),corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecor) Is Nothing) Then
                Me.tablecor.InitVars
            End If
        End If
        Me.tableestoque = CType(MyBase.Tables("estoque"),estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque) Is Nothing) Then
                Me.tableestoque.InitVars
            End If
        End If
        Me.tablegenero = CType(MyBase.Tables("genero"),generoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegenero) Is Nothing) Then
                Me.tablegenero.InitVars
            End If
        End If
        Me.tablegrade = CType(MyBase.Tables("grade"),gradeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrade) Is Nothing) Then
                Me.tablegrade.InitVars
            End If
        End If
        Me.tablegradetamanho = CType(MyBase.Tables("gradetamanho"),gradetamanhoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegradetamanho) Is Nothing) Then
                Me.tablegradetamanho.InitVars
            End If
        End If
        Me.tablegrupo = CType(MyBase.Tables("grupo"),grupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrupo) Is Nothing) Then
                Me.tablegrupo.InitVars
            End If
        End If
        Me.tablemodelo = CType(MyBase.Tables("modelo"),modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo) Is Nothing) Then
                Me.tablemodelo.InitVars
            End If
        End If
        Me.tableproduto = CType(MyBase.Tables("produto"),produtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduto) Is Nothing) Then
                Me.tableproduto.InitVars
            End If
        End If
        Me.tablesubcategoria = CType(MyBase.Tables("subcategoria"),subcategoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesubcategoria) Is Nothing) Then
                Me.tablesubcategoria.InitVars
            End If
        End If
        Me.tabletamanho = CType(MyBase.Tables("tamanho"),tamanhoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanho) Is Nothing) Then
                Me.tabletamanho.InitVars
            End If
        End If
        Me.tableunidade = CType(MyBase.Tables("unidade"),unidadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableunidade) Is Nothing) Then
                Me.tableunidade.InitVars
            End If
        End If
        Me.tablegradeaux = CType(MyBase.Tables("gradeaux"),gradeauxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegradeaux) Is Nothing) Then
                Me.tablegradeaux.InitVars
            End If
        End If
        Me.tablecoraux = CType(MyBase.Tables("coraux"),corauxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoraux) Is Nothing) Then
                Me.tablecoraux.InitVars
            End If
        End If
        Me.tabletamanhoaux = CType(MyBase.Tables("tamanhoaux"),tamanhoauxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanhoaux) Is Nothing) Then
                Me.tabletamanhoaux.InitVars
            End If
        End If
        Me.tablemodelo_cor_aux = CType(MyBase.Tables("modelo_cor_aux"),modelo_cor_auxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor_aux) Is Nothing) Then
                Me.tablemodelo_cor_aux.InitVars
            End If
        End If
        Me.tablemodelo_cor = CType(MyBase.Tables("modelo_cor"),modelo_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor) Is Nothing) Then
                Me.tablemodelo_cor.InitVars
            End If
        End If
        Me.tablemarca = CType(MyBase.Tables("marca"),marcaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemarca) Is Nothing) Then
                Me.tablemarca.InitVars
            End If
        End If
        Me.tabletamanho_do_produto = CType(MyBase.Tables("tamanho_do_produto"),tamanho_do_produtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanho_do_produto) Is Nothing) Then
                Me.tabletamanho_do_produto.InitVars
            End If
        End If
        Me.tableatribuir_codbarras = CType(MyBase.Tables("atribuir_codbarras"),atribuir_codbarrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableatribuir_codbarras) Is Nothing) Then
                Me.tableatribuir_codbarras.InitVars
            End If
        End If
        Me.tableproduto_modelo = CType(MyBase.Tables("produto_modelo"),produto_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduto_modelo) Is Nothing) Then
                Me.tableproduto_modelo.InitVars
            End If
        End If
        Me.tabletamanho_por_modelo = CType(MyBase.Tables("tamanho_por_modelo"),tamanho_por_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanho_por_modelo) Is Nothing) Then
                Me.tabletamanho_por_modelo.InitVars
            End If
        End If
        Me.tabletamanho_do_produto_ok = CType(MyBase.Tables("tamanho_do_produto_ok"),tamanho_do_produto_okDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanho_do_produto_ok) Is Nothing) Then
                Me.tabletamanho_do_produto_ok.InitVars
            End If
        End If
        Me.tableregime_entrada = CType(MyBase.Tables("regime_entrada"),regime_entradaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableregime_entrada) Is Nothing) Then
                Me.tableregime_entrada.InitVars
            End If
        End If
        Me.tablepreco_loja = CType(MyBase.Tables("preco_loja"),preco_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepreco_loja) Is Nothing) Then
                Me.tablepreco_loja.InitVars
            End If
        End If
        Me.tablecodigoslordanor = CType(MyBase.Tables("codigoslordanor"),codigoslordanorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecodigoslordanor) Is Nothing) Then
                Me.tablecodigoslordanor.InitVars
            End If
        End If
        Me.tablecodigosproprios = CType(MyBase.Tables("codigosproprios"),codigospropriosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecodigosproprios) Is Nothing) Then
                Me.tablecodigosproprios.InitVars
            End If
        End If
        Me.tablemodelo_foto = CType(MyBase.Tables("modelo_foto"),modelo_fotoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_foto) Is Nothing) Then
                Me.tablemodelo_foto.InitVars
            End If
        End If
        Me.tablehistoricopreco = CType(MyBase.Tables("historicopreco"),historicoprecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehistoricopreco) Is Nothing) Then
                Me.tablehistoricopreco.InitVars
            End If
        End If
        Me.tablehistoricoprecoperiodo = CType(MyBase.Tables("historicoprecoperiodo"),historicoprecoperiodoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehistoricoprecoperiodo) Is Nothing) Then
                Me.tablehistoricoprecoperiodo.InitVars
            End If
        End If
        Me.tablealteracao_preco = CType(MyBase.Tables("alteracao_preco"),alteracao_precoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealteracao_preco) Is Nothing) Then
                Me.tablealteracao_preco.InitVars
            End If
        End If
        Me.relationFK__estoque__cod_pro__4E88ABD4 = Me.Relations("FK__estoque__cod_pro__4E88ABD4")
        Me.relationFK__gradetama__cod_g__38996AB5 = Me.Relations("FK__gradetama__cod_g__38996AB5")
        Me.relationFK__gradetama__cod_t__398D8EEE = Me.Relations("FK__gradetama__cod_t__398D8EEE")
        Me.relationFK__modelo__cod_cate__4222D4EF = Me.Relations("FK__modelo__cod_cate__4222D4EF")
        Me.relationFK__modelo__cod_cole__440B1D61 = Me.Relations("FK__modelo__cod_cole__440B1D61")
        Me.relationFK__modelo__cod_gene__412EB0B6 = Me.Relations("FK__modelo__cod_gene__412EB0B6")
        Me.relationFK__modelo__cod_grup__403A8C7D = Me.Relations("FK__modelo__cod_grup__403A8C7D")
        Me.relationFK__modelo__cod_subc__4316F928 = Me.Relations("FK__modelo__cod_subc__4316F928")
        Me.relationFK__modelo__cod_unid__44FF419A = Me.Relations("FK__modelo__cod_unid__44FF419A")
        Me.relationFK__produto__cod_tam__4AB81AF0 = Me.Relations("FK__produto__cod_tam__4AB81AF0")
        Me.relationFK__produto__cod_mod__5224328E = Me.Relations("FK__produto__cod_mod__5224328E")
        Me.relationFK__modelo__cod_marc__7849DB76 = Me.Relations("FK__modelo__cod_marc__7849DB76")
        Me.relationFK__modelo_co__cod_c__503BEA1C = Me.Relations("FK__modelo_co__cod_c__503BEA1C")
        Me.relationModelo_Cor = Me.Relations("Modelo_Cor")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsProduto"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsProduto.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecategoria = New categoriaDataTable()
        MyBase.Tables.Add(Me.tablecategoria)
        Me.tablecolecao = New colecaoDataTable()
        MyBase.Tables.Add(Me.tablecolecao)
        Me.tablecor = New corDataTable()
        MyBase.Tables.Add(Me.tablecor)
        Me.tableestoque = New estoqueDataTable()
        MyBase.Tables.Add(Me.tableestoque)
        Me.tablegenero = New generoDataTable()
        MyBase.Tables.Add(Me.tablegenero)
        Me.tablegrade = New gradeDataTable()
        MyBase.Tables.Add(Me.tablegrade)
        Me.tablegradetamanho = New gradetamanhoDataTable()
        MyBase.Tables.Add(Me.tablegradetamanho)
        Me.tablegrupo = New grupoDataTable()
        MyBase.Tables.Add(Me.tablegrupo)
        Me.tablemodelo = New modeloDataTable()
        MyBase.Tables.Add(Me.tablemodelo)
        Me.tableproduto = New produtoDataTable()
        MyBase.Tables.Add(Me.tableproduto)
        Me.tablesubcategoria = New subcategoriaDataTable()
        MyBase.Tables.Add(Me.tablesubcategoria)
        Me.tabletamanho = New tamanhoDataTable()
        MyBase.Tables.Add(Me.tabletamanho)
        Me.tableunidade = New unidadeDataTable()
        MyBase.Tables.Add(Me.tableunidade)
        Me.tablegradeaux = New gradeauxDataTable()
        MyBase.Tables.Add(Me.tablegradeaux)
        Me.tablecoraux = New corauxDataTable()
        MyBase.Tables.Add(Me.tablecoraux)
        Me.tabletamanhoaux = New tamanhoauxDataTable()
        MyBase.Tables.Add(Me.tabletamanhoaux)
        Me.tablemodelo_cor_aux = New modelo_cor_auxDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor_aux)
        Me.tablemodelo_cor = New modelo_corDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor)
        Me.tablemarca = New marcaDataTable()
        MyBase.Tables.Add(Me.tablemarca)
        Me.tabletamanho_do_produto = New tamanho_do_produtoDataTable()
        MyBase.Tables.Add(Me.tabletamanho_do_produto)
        Me.tableatribuir_codbarras = New atribuir_codbarrasDataTable()
        MyBase.Tables.Add(Me.tableatribuir_codbarras)
        Me.tableproduto_modelo = New produto_modeloDataTable()
        MyBase.Tables.Add(Me.tableproduto_modelo)
        Me.tabletamanho_por_modelo = New tamanho_por_modeloDataTable()
        MyBase.Tables.Add(Me.tabletamanho_por_modelo)
        Me.tabletamanho_do_produto_ok = New tamanho_do_produto_okDataTable()
        MyBase.Tables.Add(Me.tabletamanho_do_produto_ok)
        Me.tableregime_entrada = New regime_entradaDataTable()
        MyBase.Tables.Add(Me.tableregime_entrada)
        Me.tablepreco_loja = New preco_lojaDataTable()
        MyBase.Tables.Add(Me.tablepreco_loja)
        Me.tablecodigoslordanor = New codigoslordanorDataTable()
        MyBase.Tables.Add(Me.tablecodigoslordanor)
        Me.tablecodigosproprios = New codigospropriosDataTable()
        MyBase.Tables.Add(Me.tablecodigosproprios)
        Me.tablemodelo_foto = New modelo_fotoDataTable()
        MyBase.Tables.Add(Me.tablemodelo_foto)
        Me.tablehistoricopreco = New historicoprecoDataTable()
        MyBase.Tables.Add(Me.tablehistoricopreco)
        Me.tablehistoricoprecoperiodo = New historicoprecoperiodoDataTable()
        MyBase.Tables.Add(Me.tablehistoricoprecoperiodo)
        Me.tablealteracao_preco = New alteracao_precoDataTable()
        MyBase.Tables.Add(Me.tablealteracao_preco)
        Me.relationFK__estoque__cod_pro__4E88ABD4 = New Global.System.Data.DataRelation("FK__estoque__cod_pro__4E88ABD4", New Global.System.Data.DataColumn() {Me.tableproduto.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableestoque.cod_produtoColumn}, false)
        Me.Relations.Add(Me.relationFK__estoque__cod_pro__4E88ABD4)
        Me.relationFK__gradetama__cod_g__38996AB5 = New Global.System.Data.DataRelation("FK__gradetama__cod_g__38996AB5", New Global.System.Data.DataColumn() {Me.tablegrade.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablegradetamanho.cod_gradeColumn}, false)
        Me.Relations.Add(Me.relationFK__gradetama__cod_g__38996AB5)
        Me.relationFK__gradetama__cod_t__398D8EEE = New Global.System.Data.DataRelation("FK__gradetama__cod_t__398D8EEE", New Global.System.Data.DataColumn() {Me.tabletamanho.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablegradetamanho.cod_tamanhoColumn}, false)
        Me.Relations.Add(Me.relationFK__gradetama__cod_t__398D8EEE)
        Me.relationFK__modelo__cod_cate__4222D4EF = New Global.System.Data.DataRelation("FK__modelo__cod_cate__4222D4EF", New Global.System.Data.DataColumn() {Me.tablecategoria.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo.cod_categoriaColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo__cod_cate__4222D4EF)
        Me.relationFK__modelo__cod_cole__440B1D61 = New Global.System.Data.DataRelation("FK__modelo__cod_cole__440B1D61", New Global.System.Data.DataColumn() {Me.tablecolecao.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo.cod_colecaoColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo__cod_cole__440B1D61)
        Me.relationFK__modelo__cod_gene__412EB0B6 = New Global.System.Data.DataRelation("FK__modelo__cod_gene__412EB0B6", New Global.System.Data.DataColumn() {Me.tablegenero.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo.cod_generoColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo__cod_gene__412EB0B6)
        Me.relationFK__modelo__cod_grup__403A8C7D = New Global.System.Data.DataRelation("FK__modelo__cod_grup__403A8C7D", New Global.System.Data.DataColumn() {Me.tablegrupo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo.cod_grupoColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo__cod_grup__403A8C7D)
        Me.relationFK__modelo__cod_subc__4316F928 = New Global.System.Data.DataRelation("FK__modelo__cod_subc__4316F928", New Global.System.Data.DataColumn() {Me.tablesubcategoria.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo.cod_subcategoriaColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo__cod_subc__4316F928)
        Me.relationFK__modelo__cod_unid__44FF419A = New Global.System.Data.DataRelation("FK__modelo__cod_unid__44FF419A", New Global.System.Data.DataColumn() {Me.tableunidade.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo.cod_unidadeColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo__cod_unid__44FF419A)
        Me.relationFK__produto__cod_tam__4AB81AF0 = New Global.System.Data.DataRelation("FK__produto__cod_tam__4AB81AF0", New Global.System.Data.DataColumn() {Me.tabletamanho.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableproduto.cod_tamanhoColumn}, false)
        Me.Relations.Add(Me.relationFK__produto__cod_tam__4AB81AF0)
        Me.relationFK__produto__cod_mod__5224328E = New Global.System.Data.DataRelation("FK__produto__cod_mod__5224328E", New Global.System.Data.DataColumn() {Me.tablemodelo_cor.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableproduto.cod_modelocorColumn}, false)
        Me.Relations.Add(Me.relationFK__produto__cod_mod__5224328E)
        Me.relationFK__modelo__cod_marc__7849DB76 = New Global.System.Data.DataRelation("FK__modelo__cod_marc__7849DB76", New Global.System.Data.DataColumn() {Me.tablemarca.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo.cod_marcaColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo__cod_marc__7849DB76)
        Me.relationFK__modelo_co__cod_c__503BEA1C = New Global.System.Data.DataRelation("FK__modelo_co__cod_c__503BEA1C", New Global.System.Data.DataColumn() {Me.tablecor.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo_cor.cod_corColumn}, false)
        Me.Relations.Add(Me.relationFK__modelo_co__cod_c__503BEA1C)
        Me.relationModelo_Cor = New Global.System.Data.DataRelation("Modelo_Cor", New Global.System.Data.DataColumn() {Me.tablemodelo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablemodelo_cor.cod_modeloColumn}, false)
        Me.Relations.Add(Me.relationModelo_Cor)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecategoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecolecao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeestoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializegenero() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializegrade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializegradetamanho() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializegrupo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeproduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializesubcategoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetamanho() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeunidade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializegradeaux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecoraux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetamanhoaux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodelo_cor_aux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodelo_cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemarca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetamanho_do_produto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeatribuir_codbarras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeproduto_modelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetamanho_por_modelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetamanho_do_produto_ok() As Boolean
        Return false
    End Function
    
End Class
