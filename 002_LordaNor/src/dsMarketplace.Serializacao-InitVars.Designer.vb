Partial Public Class dsMarketplace
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produtos_pedido_fotos() As produtos_pedido_fotosDataTable
        Get
            Return Me.tableprodutos_pedido_fotos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property danfe_etiqueta() As danfe_etiquetaDataTable
        Get
            Return Me.tabledanfe_etiqueta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property atrelamento_produtos() As atrelamento_produtosDataTable
        Get
            Return Me.tableatrelamento_produtos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comparacao_precos() As comparacao_precosDataTable
        Get
            Return Me.tablecomparacao_precos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property conferencia_itens() As conferencia_itensDataTable
        Get
            Return Me.tableconferencia_itens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ver_preco() As ver_precoDataTable
        Get
            Return Me.tablever_preco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qtd_itens_pedido() As qtd_itens_pedidoDataTable
        Get
            Return Me.tableqtd_itens_pedido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_contacanal() As mp_contacanalDataTable
        Get
            Return Me.tablemp_contacanal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_contafull() As mp_contafullDataTable
        Get
            Return Me.tablemp_contafull
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsMarketplace = CType(MyBase.Clone,dsMarketplace)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("genero")) Is Nothing) Then
                MyBase.Tables.Add(New generoDataTable(ds.Tables("genero")))
            End If
            If (Not (ds.Tables("mp_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New mp_modeloDataTable(ds.Tables("mp_modelo")))
            End If
            If (Not (ds.Tables("modelo_completo")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_completoDataTable(ds.Tables("modelo_completo")))
            End If
            If (Not (ds.Tables("mp_material")) Is Nothing) Then
                MyBase.Tables.Add(New mp_materialDataTable(ds.Tables("mp_material")))
            End If
            If (Not (ds.Tables("mp_materialext")) Is Nothing) Then
                MyBase.Tables.Add(New mp_materialextDataTable(ds.Tables("mp_materialext")))
            End If
            If (Not (ds.Tables("mp_fechamento")) Is Nothing) Then
                MyBase.Tables.Add(New mp_fechamentoDataTable(ds.Tables("mp_fechamento")))
            End If
            If (Not (ds.Tables("mp_estilo")) Is Nothing) Then
                MyBase.Tables.Add(New mp_estiloDataTable(ds.Tables("mp_estilo")))
            End If
            If (Not (ds.Tables("mp_modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New mp_modelo_corDataTable(ds.Tables("mp_modelo_cor")))
            End If
            If (Not (ds.Tables("mp_atrib01")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib01DataTable(ds.Tables("mp_atrib01")))
            End If
            If (Not (ds.Tables("mp_atrib02")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib02DataTable(ds.Tables("mp_atrib02")))
            End If
            If (Not (ds.Tables("mp_atrib04")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib04DataTable(ds.Tables("mp_atrib04")))
            End If
            If (Not (ds.Tables("mp_atrib05")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib05DataTable(ds.Tables("mp_atrib05")))
            End If
            If (Not (ds.Tables("mp_atrib06")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib06DataTable(ds.Tables("mp_atrib06")))
            End If
            If (Not (ds.Tables("mp_atrib07")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib07DataTable(ds.Tables("mp_atrib07")))
            End If
            If (Not (ds.Tables("mp_atrib08")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib08DataTable(ds.Tables("mp_atrib08")))
            End If
            If (Not (ds.Tables("mp_atrib03")) Is Nothing) Then
                MyBase.Tables.Add(New mp_atrib03DataTable(ds.Tables("mp_atrib03")))
            End If
            If (Not (ds.Tables("fila_produto")) Is Nothing) Then
                MyBase.Tables.Add(New fila_produtoDataTable(ds.Tables("fila_produto")))
            End If
            If (Not (ds.Tables("fila_enviado")) Is Nothing) Then
                MyBase.Tables.Add(New fila_enviadoDataTable(ds.Tables("fila_enviado")))
            End If
            If (Not (ds.Tables("atualizar_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New atualizar_estoqueDataTable(ds.Tables("atualizar_estoque")))
            End If
            If (Not (ds.Tables("atualizar_precos")) Is Nothing) Then
                MyBase.Tables.Add(New atualizar_precosDataTable(ds.Tables("atualizar_precos")))
            End If
            If (Not (ds.Tables("grupo")) Is Nothing) Then
                MyBase.Tables.Add(New grupoDataTable(ds.Tables("grupo")))
            End If
            If (Not (ds.Tables("mp_pedido")) Is Nothing) Then
                MyBase.Tables.Add(New mp_pedidoDataTable(ds.Tables("mp_pedido")))
            End If
            If (Not (ds.Tables("mp_pedidoitem")) Is Nothing) Then
                MyBase.Tables.Add(New mp_pedidoitemDataTable(ds.Tables("mp_pedidoitem")))
            End If
            If (Not (ds.Tables("mp_statuspedido")) Is Nothing) Then
                MyBase.Tables.Add(New mp_statuspedidoDataTable(ds.Tables("mp_statuspedido")))
            End If
            If (Not (ds.Tables("mp_canal")) Is Nothing) Then
                MyBase.Tables.Add(New mp_canalDataTable(ds.Tables("mp_canal")))
            End If
            If (Not (ds.Tables("mp_statuspedidohistorico")) Is Nothing) Then
                MyBase.Tables.Add(New mp_statuspedidohistoricoDataTable(ds.Tables("mp_statuspedidohistorico")))
            End If
            If (Not (ds.Tables("loja_estoque_pai")) Is Nothing) Then
                MyBase.Tables.Add(New loja_estoque_paiDataTable(ds.Tables("loja_estoque_pai")))
            End If
            If (Not (ds.Tables("loja_estoque_filho")) Is Nothing) Then
                MyBase.Tables.Add(New loja_estoque_filhoDataTable(ds.Tables("loja_estoque_filho")))
            End If
            If (Not (ds.Tables("produtos_pedido")) Is Nothing) Then
                MyBase.Tables.Add(New produtos_pedidoDataTable(ds.Tables("produtos_pedido")))
            End If
            If (Not (ds.Tables("escolher_cortamanho")) Is Nothing) Then
                MyBase.Tables.Add(New escolher_cortamanhoDataTable(ds.Tables("escolher_cortamanho")))
            End If
            If (Not (ds.Tables("mp_devolucao")) Is Nothing) Then
                MyBase.Tables.Add(New mp_devolucaoDataTable(ds.Tables("mp_devolucao")))
            End If
            If (Not (ds.Tables("lista_pedidos")) Is Nothing) Then
                MyBase.Tables.Add(New lista_pedidosDataTable(ds.Tables("lista_pedidos")))
            End If
            If (Not (ds.Tables("vendas_markeplace")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_markeplaceDataTable(ds.Tables("vendas_markeplace")))
            End If
            If (Not (ds.Tables("preco_por_canal")) Is Nothing) Then
                MyBase.Tables.Add(New preco_por_canalDataTable(ds.Tables("preco_por_canal")))
            End If
            If (Not (ds.Tables("produtos_pedido_fotos")) Is Nothing) Then
                MyBase.Tables.Add(New produtos_pedido_fotosDataTable(ds.Tables("produtos_pedido_fotos")))
            End If
            If (Not (ds.Tables("danfe_etiqueta")) Is Nothing) Then
                MyBase.Tables.Add(New danfe_etiquetaDataTable(ds.Tables("danfe_etiqueta")))
            End If
            If (Not (ds.Tables("atrelamento_produtos")) Is Nothing) Then
                MyBase.Tables.Add(New atrelamento_produtosDataTable(ds.Tables("atrelamento_produtos")))
            End If
            If (Not (ds.Tables("comparacao_precos")) Is Nothing) Then
                MyBase.Tables.Add(New comparacao_precosDataTable(ds.Tables("comparacao_precos")))
            End If
            If (Not (ds.Tables("conferencia_itens")) Is Nothing) Then
                MyBase.Tables.Add(New conferencia_itensDataTable(ds.Tables("conferencia_itens")))
            End If
            If (Not (ds.Tables("ver_preco")) Is Nothing) Then
                MyBase.Tables.Add(New ver_precoDataTable(ds.Tables("ver_preco")))
            End If
            If (Not (ds.Tables("qtd_itens_pedido")) Is Nothing) Then
                MyBase.Tables.Add(New qtd_itens_pedidoDataTable(ds.Tables("qtd_itens_pedido")))
            End If
            If (Not (ds.Tables("mp_contacanal")) Is Nothing) Then
                MyBase.Tables.Add(New mp_contacanalDataTable(ds.Tables("mp_contacanal")))
            End If
            If (Not (ds.Tables("mp_contafull")) Is Nothing) Then
                MyBase.Tables.Add(New mp_contafullDataTable(ds.Tables("mp_contafull")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablegenero = CType(MyBase.Tables("genero"),generoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegenero) Is Nothing) Then
                Me.tablegenero.InitVars
            End If
        End If
        Me.tablemp_modelo = CType(MyBase.Tables("mp_modelo"),mp_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_modelo) Is Nothing) Then
                Me.tablemp_modelo.InitVars
            End If
        End If
        Me.tablemodelo_completo = CType(MyBase.Tables("modelo_completo"),modelo_completoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_completo) Is Nothing) Then
                Me.tablemodelo_completo.InitVars
            End If
        End If
        Me.tablemp_material = CType(MyBase.Tables("mp_material"),mp_materialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_material) Is Nothing) Then
                Me.tablemp_material.InitVars
            End If
        End If
        Me.tablemp_materialext = CType(MyBase.Tables("mp_materialext"),mp_materialextDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_materialext) Is Nothing) Then
                Me.tablemp_materialext.InitVars
            End If
        End If
        Me.tablemp_fechamento = CType(MyBase.Tables("mp_fechamento"),mp_fechamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_fechamento) Is Nothing) Then
                Me.tablemp_fechamento.InitVars
            End If
        End If
        Me.tablemp_estilo = CType(MyBase.Tables("mp_estilo"),mp_estiloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_estilo) Is Nothing) Then
                Me.tablemp_estilo.InitVars
            End If
        End If
        Me.tablemp_modelo_cor = CType(MyBase.Tables("mp_modelo_cor"),mp_modelo_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_modelo_cor) Is Nothing) Then
                Me.tablemp_modelo_cor.InitVars
            End If
        End If
        Me.tablemp_atrib01 = CType(MyBase.Tables("mp_atrib01"),mp_atrib01DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib01) Is Nothing) Then
                Me.tablemp_atrib01.InitVars
            End If
        End If
        Me.tablemp_atrib02 = CType(MyBase.Tables("mp_atrib02"),mp_atrib02DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib02) Is Nothing) Then
                Me.tablemp_atrib02.InitVars
            End If
        End If
        Me.tablemp_atrib04 = CType(MyBase.Tables("mp_atrib04"),mp_atrib04DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib04) Is Nothing) Then
                Me.tablemp_atrib04.InitVars
            End If
        End If
        Me.tablemp_atrib05 = CType(MyBase.Tables("mp_atrib05"),mp_atrib05DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib05) Is Nothing) Then
                Me.tablemp_atrib05.InitVars
            End If
        End If
        Me.tablemp_atrib06 = CType(MyBase.Tables("mp_atrib06"),mp_atrib06DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib06) Is Nothing) Then
                Me.tablemp_atrib06.InitVars
            End If
        End If
        Me.tablemp_atrib07 = CType(MyBase.Tables("mp_atrib07"),mp_atrib07DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib07) Is Nothing) Then
                Me.tablemp_atrib07.InitVars
            End If
        End If
        Me.tablemp_atrib08 = CType(MyBase.Tables("mp_atrib08"),mp_atrib08DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib08) Is Nothing) Then
                Me.tablemp_atrib08.InitVars
            End If
        End If
        Me.tablemp_atrib03 = CType(MyBase.Tables("mp_atrib03"),mp_atrib03DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_atrib03) Is Nothing) Then
                Me.tablemp_atrib03.InitVars
            End If
        End If
        Me.tablefila_produto = CType(MyBase.Tables("fila_produto"),fila_produtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefila_produto) Is Nothing) Then
                Me.tablefila_produto.InitVars
            End If
        End If
        Me.tablefila_enviado = CType(MyBase.Tables("fila_enviado"),fila_enviadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefila_enviado) Is Nothing) Then
                Me.tablefila_enviado.InitVars
            End If
        End If
        Me.tableatualizar_estoque = CType(MyBase.Tables("atualizar_estoque"),atualizar_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableatualizar_estoque) Is Nothing) Then
                Me.tableatualizar_estoque.InitVars
            End If
        End If
        Me.tableatualizar_precos = CType(MyBase.Tables("atualizar_precos"),atualizar_precosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableatualizar_precos) Is Nothing) Then
                Me.tableatualizar_precos.InitVars
            End If
        End If
        Me.tablegrupo = CType(MyBase.Tables("grupo"),grupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrupo) Is Nothing) Then
                Me.tablegrupo.InitVars
            End If
        End If
        Me.tablemp_pedido = CType(MyBase.Tables("mp_pedido"),mp_pedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_pedido) Is Nothing) Then
                Me.tablemp_pedido.InitVars
            End If
        End If
        Me.tablemp_pedidoitem = CType(MyBase.Tables("mp_pedidoitem"),mp_pedidoitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_pedidoitem) Is Nothing) Then
                Me.tablemp_pedidoitem.InitVars
            End If
        End If
        Me.tablemp_statuspedido = CType(MyBase.Tables("mp_statuspedido"),mp_statuspedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_statuspedido) Is Nothing) Then
                Me.tablemp_statuspedido.InitVars
            End If
        End If
        Me.tablemp_canal = CType(MyBase.Tables("mp_canal"),mp_canalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_canal) Is Nothing) Then
                Me.tablemp_canal.InitVars
            End If
        End If
        Me.tablemp_statuspedidohistorico = CType(MyBase.Tables("mp_statuspedidohistorico"),mp_statuspedidohistoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_statuspedidohistorico) Is Nothing) Then
                Me.tablemp_statuspedidohistorico.InitVars
            End If
        End If
        Me.tableloja_estoque_pai = CType(MyBase.Tables("loja_estoque_pai"),loja_estoque_paiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja_estoque_pai) Is Nothing) Then
                Me.tableloja_estoque_pai.InitVars
            End If
        End If
        Me.tableloja_estoque_filho = CType(MyBase.Tables("loja_estoque_filho"),loja_estoque_filhoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja_estoque_filho) Is Nothing) Then
                Me.tableloja_estoque_filho.InitVars
            End If
        End If
        Me.tableprodutos_pedido = CType(MyBase.Tables("produtos_pedido"),produtos_pedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprodutos_pedido) Is Nothing) Then
                Me.tableprodutos_pedido.InitVars
            End If
        End If
        Me.tableescolher_cortamanho = CType(MyBase.Tables("escolher_cortamanho"),escolher_cortamanhoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableescolher_cortamanho) Is Nothing) Then
                Me.tableescolher_cortamanho.InitVars
            End If
        End If
        Me.tablemp_devolucao = CType(MyBase.Tables("mp_devolucao"),mp_devolucaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_devolucao) Is Nothing) Then
                Me.tablemp_devolucao.InitVars
            End If
        End If
        Me.tablelista_pedidos = CType(MyBase.Tables("lista_pedidos"),lista_pedidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelista_pedidos) Is Nothing) Then
                Me.tablelista_pedidos.InitVars
            End If
        End If
        Me.tablevendas_markeplace = CType(MyBase.Tables("vendas_markeplace"),vendas_markeplaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_markeplace) Is Nothing) Then
                Me.tablevendas_markeplace.InitVars
            End If
        End If
        Me.tablepreco_por_canal = CType(MyBase.Tables("preco_por_canal"),preco_por_canalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepreco_por_canal) Is Nothing) Then
                Me.tablepreco_por_canal.InitVars
            End If
        End If
        Me.tableprodutos_pedido_fotos = CType(MyBase.Tables("produtos_pedido_fotos"),produtos_pedido_fotosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprodutos_pedido_fotos) Is Nothing) Then
                Me.tableprodutos_pedido_fotos.InitVars
            End If
        End If
        Me.tabledanfe_etiqueta = CType(MyBase.Tables("danfe_etiqueta"),danfe_etiquetaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledanfe_etiqueta) Is Nothing) Then
                Me.tabledanfe_etiqueta.InitVars
            End If
        End If
        Me.tableatrelamento_produtos = CType(MyBase.Tables("atrelamento_produtos"),atrelamento_produtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableatrelamento_produtos) Is Nothing) Then
                Me.tableatrelamento_produtos.InitVars
            End If
        End If
        Me.tablecomparacao_precos = CType(MyBase.Tables("comparacao_precos"),comparacao_precosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomparacao_precos) Is Nothing) Then
                Me.tablecomparacao_precos.InitVars
            End If
        End If
        Me.tableconferencia_itens = CType(MyBase.Tables("conferencia_itens"),conferencia_itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconferencia_itens) Is Nothing) Then
                Me.tableconferencia_itens.InitVars
            End If
        End If
        Me.tablever_preco = CType(MyBase.Tables("ver_preco"),ver_precoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablever_preco) Is Nothing) Then
                Me.tablever_preco.InitVars
            End If
        End If
        Me.tableqtd_itens_pedido = CType(MyBase.Tables("qtd_itens_pedido"),qtd_itens_pedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqtd_itens_pedido) Is Nothing) Then
                Me.tableqtd_itens_pedido.InitVars
            End If
        End If
        Me.tablemp_contacanal = CType(MyBase.Tables("mp_contacanal"),mp_contacanalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_contacanal) Is Nothing) Then
                Me.tablemp_contacanal.InitVars
            End If
        End If
        Me.tablemp_contafull = CType(MyBase.Tables("mp_contafull"),mp_contafullDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_contafull) Is Nothing) Then
                Me.tablemp_contafull.InitVars
            End If
        End If
        Me.relationItensPedido = Me.Relations("ItensPedido")
        Me.relationLojaEstoqueItem = Me.Relations("LojaEstoqueItem")
    End Sub
    
End Class
