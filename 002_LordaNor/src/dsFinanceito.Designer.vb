'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsFinanceito"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsFinanceito
    Inherits Global.System.Data.DataSet
    
    Private tableprevisao_pedidos As previsao_pedidosDataTable
    
    Private tableprevisao_pedidos_grafico As previsao_pedidos_graficoDataTable
    
    Private tablecomissoes As comissoesDataTable
    
    Private tablecomissoes_detalhe As comissoes_detalheDataTable
    
    Private tablesped_fiscal As sped_fiscalDataTable
    
    Private tablepremios As premiosDataTable
    
    Private tableagrupado_vendedor As agrupado_vendedorDataTable
    
    Private tablevista_prazo As vista_prazoDataTable
    
    Private tablevista_prazo_loja As vista_prazo_lojaDataTable
    
    Private tableconsulta_conciliacao As consulta_conciliacaoDataTable
    
    Private tableprevisao_pedido_mes As previsao_pedido_mesDataTable
    
    Private tablepedido_cabec As pedido_cabecDataTable
    
    Private tablepedido_item As pedido_itemDataTable
    
    Private tablevenda_parcelasstatus As venda_parcelasstatusDataTable
    
    Private tablebaixaestornoconciliacao As baixaestornoconciliacaoDataTable
    
    Private tablevenda_grupo_dib As venda_grupo_dibDataTable
    
    Private tablepedido_produto As pedido_produtoDataTable
    
    Private tablecomissoes_calculo As comissoes_calculoDataTable
    
    Private relationItensPedido As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("previsao_pedidos")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_pedidosDataTable(ds.Tables("previsao_pedidos")))
            End If
            If (Not (ds.Tables("previsao_pedidos_grafico")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_pedidos_graficoDataTable(ds.Tables("previsao_pedidos_grafico")))
            End If
            If (Not (ds.Tables("comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesDataTable(ds.Tables("comissoes")))
            End If
            If (Not (ds.Tables("comissoes_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New comissoes_detalheDataTable(ds.Tables("comissoes_detalhe")))
            End If
            If (Not (ds.Tables("sped_fiscal")) Is Nothing) Then
                MyBase.Tables.Add(New sped_fiscalDataTable(ds.Tables("sped_fiscal")))
            End If
            If (Not (ds.Tables("premios")) Is Nothing) Then
                MyBase.Tables.Add(New premiosDataTable(ds.Tables("premios")))
            End If
            If (Not (ds.Tables("agrupado_vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New agrupado_vendedorDataTable(ds.Tables("agrupado_vendedor")))
            End If
            If (Not (ds.Tables("vista_prazo")) Is Nothing) Then
                MyBase.Tables.Add(New vista_prazoDataTable(ds.Tables("vista_prazo")))
            End If
            If (Not (ds.Tables("vista_prazo_loja")) Is Nothing) Then
                MyBase.Tables.Add(New vista_prazo_lojaDataTable(ds.Tables("vista_prazo_loja")))
            End If
            If (Not (ds.Tables("consulta_conciliacao")) Is Nothing) Then
                MyBase.Tables.Add(New consulta_conciliacaoDataTable(ds.Tables("consulta_conciliacao")))
            End If
            If (Not (ds.Tables("previsao_pedido_mes")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_pedido_mesDataTable(ds.Tables("previsao_pedido_mes")))
            End If
            If (Not (ds.Tables("pedido_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_cabecDataTable(ds.Tables("pedido_cabec")))
            End If
            If (Not (ds.Tables("pedido_item")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_itemDataTable(ds.Tables("pedido_item")))
            End If
            If (Not (ds.Tables("venda_parcelasstatus")) Is Nothing) Then
                MyBase.Tables.Add(New venda_parcelasstatusDataTable(ds.Tables("venda_parcelasstatus")))
            End If
            If (Not (ds.Tables("baixaestornoconciliacao")) Is Nothing) Then
                MyBase.Tables.Add(New baixaestornoconciliacaoDataTable(ds.Tables("baixaestornoconciliacao")))
            End If
            If (Not (ds.Tables("venda_grupo_dib")) Is Nothing) Then
                MyBase.Tables.Add(New venda_grupo_dibDataTable(ds.Tables("venda_grupo_dib")))
            End If
            If (Not (ds.Tables("pedido_produto")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_produtoDataTable(ds.Tables("pedido_produto")))
            End If
            If (Not (ds.Tables("comissoes_calculo")) Is Nothing) Then
                MyBase.Tables.Add(New comissoes_calculoDataTable(ds.Tables("comissoes_calculo")))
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
    Public ReadOnly Property previsao_pedidos() As previsao_pedidosDataTable
        Get
            Return Me.tableprevisao_pedidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property previsao_pedidos_grafico() As previsao_pedidos_graficoDataTable
        Get
            Return Me.tableprevisao_pedidos_grafico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoes() As comissoesDataTable
        Get
            Return Me.tablecomissoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoes_detalhe() As comissoes_detalheDataTable
        Get
            Return Me.tablecomissoes_detalhe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sped_fiscal() As sped_fiscalDataTable
        Get
            Return Me.tablesped_fiscal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property premios() As premiosDataTable
        Get
            Return Me.tablepremios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property agrupado_vendedor() As agrupado_vendedorDataTable
        Get
            Return Me.tableagrupado_vendedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vista_prazo() As vista_prazoDataTable
        Get
            Return Me.tablevista_prazo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vista_prazo_loja() As vista_prazo_lojaDataTable
        Get
            Return Me.tablevista_prazo_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property consulta_conciliacao() As consulta_conciliacaoDataTable
        Get
            Return Me.tableconsulta_conciliacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property previsao_pedido_mes() As previsao_pedido_mesDataTable
        Get
            Return Me.tableprevisao_pedido_mes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedido_cabec() As pedido_cabecDataTable
        Get
            Return Me.tablepedido_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedido_item() As pedido_itemDataTable
        Get
            Return Me.tablepedido_item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_parcelasstatus() As venda_parcelasstatusDataTable
        Get
            Return Me.tablevenda_parcelasstatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property baixaestornoconciliacao() As baixaestornoconciliacaoDataTable
        Get
            Return Me.tablebaixaestornoconciliacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_grupo_dib() As venda_grupo_dibDataTable
        Get
            Return Me.tablevenda_grupo_dib
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedido_produto() As pedido_produtoDataTable
        Get
            Return Me.tablepedido_produto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoes_calculo() As comissoes_calculoDataTable
        Get
            Return Me.tablecomissoes_calculo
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
        Dim cln As dsFinanceito = CType(MyBase.Clone,dsFinanceito)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("previsao_pedidos")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_pedidosDataTable(ds.Tables("previsao_pedidos")))
            End If
            If (Not (ds.Tables("previsao_pedidos_grafico")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_pedidos_graficoDataTable(ds.Tables("previsao_pedidos_grafico")))
            End If
            If (Not (ds.Tables("comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesDataTable(ds.Tables("comissoes")))
            End If
            If (Not (ds.Tables("comissoes_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New comissoes_detalheDataTable(ds.Tables("comissoes_detalhe")))
            End If
            If (Not (ds.Tables("sped_fiscal")) Is Nothing) Then
                MyBase.Tables.Add(New sped_fiscalDataTable(ds.Tables("sped_fiscal")))
            End If
            If (Not (ds.Tables("premios")) Is Nothing) Then
                MyBase.Tables.Add(New premiosDataTable(ds.Tables("premios")))
            End If
            If (Not (ds.Tables("agrupado_vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New agrupado_vendedorDataTable(ds.Tables("agrupado_vendedor")))
            End If
            If (Not (ds.Tables("vista_prazo")) Is Nothing) Then
                MyBase.Tables.Add(New vista_prazoDataTable(ds.Tables("vista_prazo")))
            End If
            If (Not (ds.Tables("vista_prazo_loja")) Is Nothing) Then
                MyBase.Tables.Add(New vista_prazo_lojaDataTable(ds.Tables("vista_prazo_loja")))
            End If
            If (Not (ds.Tables("consulta_conciliacao")) Is Nothing) Then
                MyBase.Tables.Add(New consulta_conciliacaoDataTable(ds.Tables("consulta_conciliacao")))
            End If
            If (Not (ds.Tables("previsao_pedido_mes")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_pedido_mesDataTable(ds.Tables("previsao_pedido_mes")))
            End If
            If (Not (ds.Tables("pedido_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_cabecDataTable(ds.Tables("pedido_cabec")))
            End If
            If (Not (ds.Tables("pedido_item")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_itemDataTable(ds.Tables("pedido_item")))
            End If
            If (Not (ds.Tables("venda_parcelasstatus")) Is Nothing) Then
                MyBase.Tables.Add(New venda_parcelasstatusDataTable(ds.Tables("venda_parcelasstatus")))
            End If
            If (Not (ds.Tables("baixaestornoconciliacao")) Is Nothing) Then
                MyBase.Tables.Add(New baixaestornoconciliacaoDataTable(ds.Tables("baixaestornoconciliacao")))
            End If
            If (Not (ds.Tables("venda_grupo_dib")) Is Nothing) Then
                MyBase.Tables.Add(New venda_grupo_dibDataTable(ds.Tables("venda_grupo_dib")))
            End If
            If (Not (ds.Tables("pedido_produto")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_produtoDataTable(ds.Tables("pedido_produto")))
            End If
            If (Not (ds.Tables("comissoes_calculo")) Is Nothing) Then
                MyBase.Tables.Add(New comissoes_calculoDataTable(ds.Tables("comissoes_calculo")))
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
        Me.tableprevisao_pedidos = CType(MyBase.Tables("previsao_pedidos"),previsao_pedidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprevisao_pedidos) Is Nothing) Then
                Me.tableprevisao_pedidos.InitVars
            End If
        End If
        Me.tableprevisao_pedidos_grafico = CType(MyBase.Tables("previsao_pedidos_grafico"),previsao_pedidos_graficoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprevisao_pedidos_grafico) Is Nothing) Then
                Me.tableprevisao_pedidos_grafico.InitVars
            End If
        End If
        Me.tablecomissoes = CType(MyBase.Tables("comissoes"),comissoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoes) Is Nothing) Then
                Me.tablecomissoes.InitVars
            End If
        End If
        Me.tablecomissoes_detalhe = CType(MyBase.Tables("comissoes_detalhe"),comissoes_detalheDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoes_detalhe) Is Nothing) Then
                Me.tablecomissoes_detalhe.InitVars
            End If
        End If
        Me.tablesped_fiscal = CType(MyBase.Tables("sped_fiscal"),sped_fiscalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesped_fiscal) Is Nothing) Then
                Me.tablesped_fiscal.InitVars
            End If
        End If
        Me.tablepremios = CType(MyBase.Tables("premios"),premiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepremios) Is Nothing) Then
                Me.tablepremios.InitVars
            End If
        End If
        Me.tableagrupado_vendedor = CType(MyBase.Tables("agrupado_vendedor"),agrupado_vendedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagrupado_vendedor) Is Nothing) Then
                Me.tableagrupado_vendedor.InitVars
            End If
        End If
        Me.tablevista_prazo = CType(MyBase.Tables("vista_prazo"),vista_prazoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevista_prazo) Is Nothing) Then
                Me.tablevista_prazo.InitVars
            End If
        End If
        Me.tablevista_prazo_loja = CType(MyBase.Tables("vista_prazo_loja"),vista_prazo_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevista_prazo_loja) Is Nothing) Then
                Me.tablevista_prazo_loja.InitVars
            End If
        End If
        Me.tableconsulta_conciliacao = CType(MyBase.Tables("consulta_conciliacao"),consulta_conciliacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconsulta_conciliacao) Is Nothing) Then
                Me.tableconsulta_conciliacao.InitVars
            End If
        End If
        Me.tableprevisao_pedido_mes = CType(MyBase.Tables("previsao_pedido_mes"),previsao_pedido_mesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprevisao_pedido_mes) Is Nothing) Then
                Me.tableprevisao_pedido_mes.InitVars
            End If
        End If
        Me.tablepedido_cabec = CType(MyBase.Tables("pedido_cabec"),pedido_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedido_cabec) Is Nothing) Then
                Me.tablepedido_cabec.InitVars
            End If
        End If
        Me.tablepedido_item = CType(MyBase.Tables("pedido_item"),pedido_itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedido_item) Is Nothing) Then
                Me.tablepedido_item.InitVars
            End If
        End If
        Me.tablevenda_parcelasstatus = CType(MyBase.Tables("venda_parcelasstatus"),venda_parcelasstatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_parcelasstatus) Is Nothing) Then
                Me.tablevenda_parcelasstatus.InitVars
            End If
        End If
        Me.tablebaixaestornoconciliacao = CType(MyBase.Tables("baixaestornoconciliacao"),baixaestornoconciliacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebaixaestornoconciliacao) Is Nothing) Then
                Me.tablebaixaestornoconciliacao.InitVars
            End If
        End If
        Me.tablevenda_grupo_dib = CType(MyBase.Tables("venda_grupo_dib"),venda_grupo_dibDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_grupo_dib) Is Nothing) Then
                Me.tablevenda_grupo_dib.InitVars
            End If
        End If
        Me.tablepedido_produto = CType(MyBase.Tables("pedido_produto"),pedido_produtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedido_produto) Is Nothing) Then
                Me.tablepedido_produto.InitVars
            End If
        End If
        Me.tablecomissoes_calculo = CType(MyBase.Tables("comissoes_calculo"),comissoes_calculoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoes_calculo) Is Nothing) Then
                Me.tablecomissoes_calculo.InitVars
            End If
        End If
        Me.relationItensPedido = Me.Relations("ItensPedido")
    End Sub
    
End Class
