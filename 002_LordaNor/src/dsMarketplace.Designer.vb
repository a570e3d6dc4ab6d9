'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMarketplace"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsMarketplace
    Inherits Global.System.Data.DataSet
    
    Private tablegenero As generoDataTable
    
    Private tablemp_modelo As mp_modeloDataTable
    
    Private tablemodelo_completo As modelo_completoDataTable
    
    Private tablemp_material As mp_materialDataTable
    
    Private tablemp_materialext As mp_materialextDataTable
    
    Private tablemp_fechamento As mp_fechamentoDataTable
    
    Private tablemp_estilo As mp_estiloDataTable
    
    Private tablemp_modelo_cor As mp_modelo_corDataTable
    
    Private tablemp_atrib01 As mp_atrib01DataTable
    
    Private tablemp_atrib02 As mp_atrib02DataTable
    
    Private tablemp_atrib04 As mp_atrib04DataTable
    
    Private tablemp_atrib05 As mp_atrib05DataTable
    
    Private tablemp_atrib06 As mp_atrib06DataTable
    
    Private tablemp_atrib07 As mp_atrib07DataTable
    
    Private tablemp_atrib08 As mp_atrib08DataTable
    
    Private tablemp_atrib03 As mp_atrib03DataTable
    
    Private tablefila_produto As fila_produtoDataTable
    
    Private tablefila_enviado As fila_enviadoDataTable
    
    Private tableatualizar_estoque As atualizar_estoqueDataTable
    
    Private tableatualizar_precos As atualizar_precosDataTable
    
    Private tablegrupo As grupoDataTable
    
    Private tablemp_pedido As mp_pedidoDataTable
    
    Private tablemp_pedidoitem As mp_pedidoitemDataTable
    
    Private tablemp_statuspedido As mp_statuspedidoDataTable
    
    Private tablemp_canal As mp_canalDataTable
    
    Private tablemp_statuspedidohistorico As mp_statuspedidohistoricoDataTable
    
    Private tableloja_estoque_pai As loja_estoque_paiDataTable
    
    Private tableloja_estoque_filho As loja_estoque_filhoDataTable
    
    Private tableprodutos_pedido As produtos_pedidoDataTable
    
    Private tableescolher_cortamanho As escolher_cortamanhoDataTable
    
    Private tablemp_devolucao As mp_devolucaoDataTable
    
    Private tablelista_pedidos As lista_pedidosDataTable
    
    Private tablevendas_markeplace As vendas_markeplaceDataTable
    
    Private tablepreco_por_canal As preco_por_canalDataTable
    
    Private tableprodutos_pedido_fotos As produtos_pedido_fotosDataTable
    
    Private tabledanfe_etiqueta As danfe_etiquetaDataTable
    
    Private tableatrelamento_produtos As atrelamento_produtosDataTable
    
    Private tablecomparacao_precos As comparacao_precosDataTable
    
    Private tableconferencia_itens As conferencia_itensDataTable
    
    Private tablever_preco As ver_precoDataTable
    
    Private tableqtd_itens_pedido As qtd_itens_pedidoDataTable
    
    Private tablemp_contacanal As mp_contacanalDataTable
    
    Private tablemp_contafull As mp_contafullDataTable
    
    Private relationItensPedido As Global.System.Data.DataRelation
    
    Private relationLojaEstoqueItem As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property genero() As generoDataTable
        Get
            Return Me.tablegenero
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_modelo() As mp_modeloDataTable
        Get
            Return Me.tablemp_modelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo_completo() As modelo_completoDataTable
        Get
            Return Me.tablemodelo_completo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_material() As mp_materialDataTable
        Get
            Return Me.tablemp_material
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_materialext() As mp_materialextDataTable
        Get
            Return Me.tablemp_materialext
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_fechamento() As mp_fechamentoDataTable
        Get
            Return Me.tablemp_fechamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_estilo() As mp_estiloDataTable
        Get
            Return Me.tablemp_estilo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_modelo_cor() As mp_modelo_corDataTable
        Get
            Return Me.tablemp_modelo_cor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib01() As mp_atrib01DataTable
        Get
            Return Me.tablemp_atrib01
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib02() As mp_atrib02DataTable
        Get
            Return Me.tablemp_atrib02
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib04() As mp_atrib04DataTable
        Get
            Return Me.tablemp_atrib04
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib05() As mp_atrib05DataTable
        Get
            Return Me.tablemp_atrib05
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib06() As mp_atrib06DataTable
        Get
            Return Me.tablemp_atrib06
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib07() As mp_atrib07DataTable
        Get
            Return Me.tablemp_atrib07
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib08() As mp_atrib08DataTable
        Get
            Return Me.tablemp_atrib08
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_atrib03() As mp_atrib03DataTable
        Get
            Return Me.tablemp_atrib03
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fila_produto() As fila_produtoDataTable
        Get
            Return Me.tablefila_produto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fila_enviado() As fila_enviadoDataTable
        Get
            Return Me.tablefila_enviado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property atualizar_estoque() As atualizar_estoqueDataTable
        Get
            Return Me.tableatualizar_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property atualizar_precos() As atualizar_precosDataTable
        Get
            Return Me.tableatualizar_precos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grupo() As grupoDataTable
        Get
            Return Me.tablegrupo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_pedido() As mp_pedidoDataTable
        Get
            Return Me.tablemp_pedido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_pedidoitem() As mp_pedidoitemDataTable
        Get
            Return Me.tablemp_pedidoitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_statuspedido() As mp_statuspedidoDataTable
        Get
            Return Me.tablemp_statuspedido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_canal() As mp_canalDataTable
        Get
            Return Me.tablemp_canal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_statuspedidohistorico() As mp_statuspedidohistoricoDataTable
        Get
            Return Me.tablemp_statuspedidohistorico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja_estoque_pai() As loja_estoque_paiDataTable
        Get
            Return Me.tableloja_estoque_pai
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja_estoque_filho() As loja_estoque_filhoDataTable
        Get
            Return Me.tableloja_estoque_filho
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produtos_pedido() As produtos_pedidoDataTable
        Get
            Return Me.tableprodutos_pedido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property escolher_cortamanho() As escolher_cortamanhoDataTable
        Get
            Return Me.tableescolher_cortamanho
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_devolucao() As mp_devolucaoDataTable
        Get
            Return Me.tablemp_devolucao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lista_pedidos() As lista_pedidosDataTable
        Get
            Return Me.tablelista_pedidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_markeplace() As vendas_markeplaceDataTable
        Get
            Return Me.tablevendas_markeplace
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property preco_por_canal() As preco_por_canalDataTable
        Get
            Return Me.tablepreco_por_canal
        End Get
    End Property
    
End Class
