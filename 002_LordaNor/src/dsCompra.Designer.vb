'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCompra"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCompra
    Inherits Global.System.Data.DataSet
    
    Private tablegrade_letra As grade_letraDataTable
    
    Private tablemodelo_cor As modelo_corDataTable
    
    Private tablegrade_loja As grade_lojaDataTable
    
    Private tableletras As letrasDataTable
    
    Private tablepedcompra As pedcompraDataTable
    
    Private tablepedcompra_item As pedcompra_itemDataTable
    
    Private tablepedcompra_status As pedcompra_statusDataTable
    
    Private tablepedcompra_consulta As pedcompra_consultaDataTable
    
    Private tabletamanhos_incluir As tamanhos_incluirDataTable
    
    Private tablepedcompra_item_ajustes As pedcompra_item_ajustesDataTable
    
    Private tablepedcompra_recebecabec As pedcompra_recebecabecDataTable
    
    Private tablepedcompra_recebeitens As pedcompra_recebeitensDataTable
    
    Private tablemodelo As modeloDataTable
    
    Private tablepedcompra_statusrecebe As pedcompra_statusrecebeDataTable
    
    Private tablepedcompra_recebeitensvisualizar As pedcompra_recebeitensvisualizarDataTable
    
    Private tablemetas_loja_compra As metas_loja_compraDataTable
    
    Private tablepedcompra_avisoloja As pedcompra_avisolojaDataTable
    
    Private tablecomprador As compradorDataTable
    
    Private tablecota_comprador As cota_compradorDataTable
    
    Private tablelistaparafornecedor As listaparafornecedorDataTable
    
    Private tabletamanhos As tamanhosDataTable
    
    Private tabletipo_pedido As tipo_pedidoDataTable
    
    Private relationFK__pedcompra__cod_p__1BC821DD As Global.System.Data.DataRelation
    
    Private relationFK__pedcompra__cod_s__29221CFB As Global.System.Data.DataRelation
    
    Private relationNVRI_PEDCOMPRAITEM_PEDCOMPRA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1 As Global.System.Data.DataRelation
    
    Private relationNVRI_PEDCOMPRA_FORNECEDOR_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationFK__pedcompra__cod_s__351DDF8C As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("grade_letra")) Is Nothing) Then
                MyBase.Tables.Add(New grade_letraDataTable(ds.Tables("grade_letra")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("grade_loja")) Is Nothing) Then
                MyBase.Tables.Add(New grade_lojaDataTable(ds.Tables("grade_loja")))
            End If
            If (Not (ds.Tables("letras")) Is Nothing) Then
                MyBase.Tables.Add(New letrasDataTable(ds.Tables("letras")))
            End If
            If (Not (ds.Tables("pedcompra")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompraDataTable(ds.Tables("pedcompra")))
            End If
            If (Not (ds.Tables("pedcompra_item")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_itemDataTable(ds.Tables("pedcompra_item")))
            End If
            If (Not (ds.Tables("pedcompra_status")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_statusDataTable(ds.Tables("pedcompra_status")))
            End If
            If (Not (ds.Tables("pedcompra_consulta")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_consultaDataTable(ds.Tables("pedcompra_consulta")))
            End If
            If (Not (ds.Tables("tamanhos_incluir")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhos_incluirDataTable(ds.Tables("tamanhos_incluir")))
            End If
            If (Not (ds.Tables("pedcompra_item_ajustes")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_item_ajustesDataTable(ds.Tables("pedcompra_item_ajustes")))
            End If
            If (Not (ds.Tables("pedcompra_recebecabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebecabecDataTable(ds.Tables("pedcompra_recebecabec")))
            End If
            If (Not (ds.Tables("pedcompra_recebeitens")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebeitensDataTable(ds.Tables("pedcompra_recebeitens")))
            End If
            If (Not (ds.Tables("modelo")) Is Nothing) Then
                MyBase.Tables.Add(New modeloDataTable(ds.Tables("modelo")))
            End If
            If (Not (ds.Tables("pedcompra_statusrecebe")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_statusrecebeDataTable(ds.Tables("pedcompra_statusrecebe")))
            End If
            If (Not (ds.Tables("pedcompra_recebeitensvisualizar")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebeitensvisualizarDataTable(ds.Tables("pedcompra_recebeitensvisualizar")))
            End If
            If (Not (ds.Tables("metas_loja_compra")) Is Nothing) Then
                MyBase.Tables.Add(New metas_loja_compraDataTable(ds.Tables("metas_loja_compra")))
            End If
            If (Not (ds.Tables("pedcompra_avisoloja")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_avisolojaDataTable(ds.Tables("pedcompra_avisoloja")))
            End If
            If (Not (ds.Tables("comprador")) Is Nothing) Then
                MyBase.Tables.Add(New compradorDataTable(ds.Tables("comprador")))
            End If
            If (Not (ds.Tables("cota_comprador")) Is Nothing) Then
                MyBase.Tables.Add(New cota_compradorDataTable(ds.Tables("cota_comprador")))
            End If
            If (Not (ds.Tables("listaparafornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New listaparafornecedorDataTable(ds.Tables("listaparafornecedor")))
            End If
            If (Not (ds.Tables("tamanhos")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhosDataTable(ds.Tables("tamanhos")))
            End If
            If (Not (ds.Tables("tipo_pedido")) Is Nothing) Then
                MyBase.Tables.Add(New tipo_pedidoDataTable(ds.Tables("tipo_pedido")))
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
    Public ReadOnly Property grade_letra() As grade_letraDataTable
        Get
            Return Me.tablegrade_letra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo_cor() As modelo_corDataTable
        Get
            Return Me.tablemodelo_cor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grade_loja() As grade_lojaDataTable
        Get
            Return Me.tablegrade_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property letras() As letrasDataTable
        Get
            Return Me.tableletras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra() As pedcompraDataTable
        Get
            Return Me.tablepedcompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_item() As pedcompra_itemDataTable
        Get
            Return Me.tablepedcompra_item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_status() As pedcompra_statusDataTable
        Get
            Return Me.tablepedcompra_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_consulta() As pedcompra_consultaDataTable
        Get
            Return Me.tablepedcompra_consulta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tamanhos_incluir() As tamanhos_incluirDataTable
        Get
            Return Me.tabletamanhos_incluir
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_item_ajustes() As pedcompra_item_ajustesDataTable
        Get
            Return Me.tablepedcompra_item_ajustes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_recebecabec() As pedcompra_recebecabecDataTable
        Get
            Return Me.tablepedcompra_recebecabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_recebeitens() As pedcompra_recebeitensDataTable
        Get
            Return Me.tablepedcompra_recebeitens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo() As modeloDataTable
        Get
            Return Me.tablemodelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_statusrecebe() As pedcompra_statusrecebeDataTable
        Get
            Return Me.tablepedcompra_statusrecebe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_recebeitensvisualizar() As pedcompra_recebeitensvisualizarDataTable
        Get
            Return Me.tablepedcompra_recebeitensvisualizar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property metas_loja_compra() As metas_loja_compraDataTable
        Get
            Return Me.tablemetas_loja_compra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_avisoloja() As pedcompra_avisolojaDataTable
        Get
            Return Me.tablepedcompra_avisoloja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comprador() As compradorDataTable
        Get
            Return Me.tablecomprador
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cota_comprador() As cota_compradorDataTable
        Get
            Return Me.tablecota_comprador
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listaparafornecedor() As listaparafornecedorDataTable
        Get
            Return Me.tablelistaparafornecedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tamanhos() As tamanhosDataTable
        Get
            Return Me.tabletamanhos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipo_pedido() As tipo_pedidoDataTable
        Get
            Return Me.tabletipo_pedido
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
        Dim cln As dsCompra = CType(MyBase.Clone,dsCompra)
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
            If (Not (ds.Tables("grade_letra")) Is Nothing) Then
                MyBase.Tables.Add(New grade_letraDataTable(ds.Tables("grade_letra")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("grade_loja")) Is Nothing) Then
                MyBase.Tables.Add(New grade_lojaDataTable(ds.Tables("grade_loja")))
            End If
            If (Not (ds.Tables("letras")) Is Nothing) Then
                MyBase.Tables.Add(New letrasDataTable(ds.Tables("letras")))
            End If
            If (Not (ds.Tables("pedcompra")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompraDataTable(ds.Tables("pedcompra")))
            End If
            If (Not (ds.Tables("pedcompra_item")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_itemDataTable(ds.Tables("pedcompra_item")))
            End If
            If (Not (ds.Tables("pedcompra_status")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_statusDataTable(ds.Tables("pedcompra_status")))
            End If
            If (Not (ds.Tables("pedcompra_consulta")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_consultaDataTable(ds.Tables("pedcompra_consulta")))
            End If
            If (Not (ds.Tables("tamanhos_incluir")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhos_incluirDataTable(ds.Tables("tamanhos_incluir")))
            End If
            If (Not (ds.Tables("pedcompra_item_ajustes")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_item_ajustesDataTable(ds.Tables("pedcompra_item_ajustes")))
            End If
            If (Not (ds.Tables("pedcompra_recebecabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebecabecDataTable(ds.Tables("pedcompra_recebecabec")))
            End If
            If (Not (ds.Tables("pedcompra_recebeitens")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebeitensDataTable(ds.Tables("pedcompra_recebeitens")))
            End If
            If (Not (ds.Tables("modelo")) Is Nothing) Then
                MyBase.Tables.Add(New modeloDataTable(ds.Tables("modelo")))
            End If
            If (Not (ds.Tables("pedcompra_statusrecebe")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_statusrecebeDataTable(ds.Tables("pedcompra_statusrecebe")))
            End If
            If (Not (ds.Tables("pedcompra_recebeitensvisualizar")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebeitensvisualizarDataTable(ds.Tables("pedcompra_recebeitensvisualizar")))
            End If
            If (Not (ds.Tables("metas_loja_compra")) Is Nothing) Then
                MyBase.Tables.Add(New metas_loja_compraDataTable(ds.Tables("metas_loja_compra")))
            End If
            If (Not (ds.Tables("pedcompra_avisoloja")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_avisolojaDataTable(ds.Tables("pedcompra_avisoloja")))
            End If
            If (Not (ds.Tables("comprador")) Is Nothing) Then
                MyBase.Tables.Add(New compradorDataTable(ds.Tables("comprador")))
            End If
            If (Not (ds.Tables("cota_comprador")) Is Nothing) Then
                MyBase.Tables.Add(New cota_compradorDataTable(ds.Tables("cota_comprador")))
            End If
            If (Not (ds.Tables("listaparafornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New listaparafornecedorDataTable(ds.Tables("listaparafornecedor")))
            End If
            If (Not (ds.Tables("tamanhos")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhosDataTable(ds.Tables("tamanhos")))
            End If
            If (Not (ds.Tables("tipo_pedido")) Is Nothing) Then
                MyBase.Tables.Add(New tipo_pedidoDataTable(ds.Tables("tipo_pedido")))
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
    
End Class
