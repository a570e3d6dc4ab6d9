Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCadastros"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCadastros
    Inherits Global.System.Data.DataSet
    
    Private tableloja As lojaDataTable
    
    Private tableformapagto As formapagtoDataTable
    
    Private tableloja_marcar As loja_marcarDataTable
    
    Private tablestatus_geral As status_geralDataTable
    
    Private tablevendedor As vendedorDataTable
    
    Private tableparametros As parametrosDataTable
    
    Private tableloja_comunica As loja_comunicaDataTable
    
    Private tableloja_resumo As loja_resumoDataTable
    
    Private tableformapagto_dias As formapagto_diasDataTable
    
    Private tableocorrencia_loja As ocorrencia_lojaDataTable
    
    Private tablevendedor_tipo As vendedor_tipoDataTable
    
    Private tablelistaprodutos As listaprodutosDataTable
    
    Private tablevendedor_grupo As vendedor_grupoDataTable
    
    Private relationNVRI_VENDEDOR_LOJA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_VENDEDOR_LOJA_RE_NVRF1 As Global.System.Data.DataRelation
    
    Private relationNVRI_VENDEDOR_LOJA_RE_NVRF2 As Global.System.Data.DataRelation
    
    Private relationNVRI_VENDEDOR_LOJA_RE_NVRF3 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("formapagto")) Is Nothing) Then
                MyBase.Tables.Add(New formapagtoDataTable(ds.Tables("formapagto")))
            End If
            If (Not (ds.Tables("loja_marcar")) Is Nothing) Then
                MyBase.Tables.Add(New loja_marcarDataTable(ds.Tables("loja_marcar")))
            End If
            If (Not (ds.Tables("status_geral")) Is Nothing) Then
                MyBase.Tables.Add(New status_geralDataTable(ds.Tables("status_geral")))
            End If
            If (Not (ds.Tables("vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New vendedorDataTable(ds.Tables("vendedor")))
            End If
            If (Not (ds.Tables("parametros")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosDataTable(ds.Tables("parametros")))
            End If
            If (Not (ds.Tables("loja_comunica")) Is Nothing) Then
                MyBase.Tables.Add(New loja_comunicaDataTable(ds.Tables("loja_comunica")))
            End If
            If (Not (ds.Tables("loja_resumo")) Is Nothing) Then
                MyBase.Tables.Add(New loja_resumoDataTable(ds.Tables("loja_resumo")))
            End If
            If (Not (ds.Tables("formapagto_dias")) Is Nothing) Then
                MyBase.Tables.Add(New formapagto_diasDataTable(ds.Tables("formapagto_dias")))
            End If
            If (Not (ds.Tables("ocorrencia_loja")) Is Nothing) Then
                MyBase.Tables.Add(New ocorrencia_lojaDataTable(ds.Tables("ocorrencia_loja")))
            End If
            If (Not (ds.Tables("vendedor_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New vendedor_tipoDataTable(ds.Tables("vendedor_tipo")))
            End If
            If (Not (ds.Tables("listaprodutos")) Is Nothing) Then
                MyBase.Tables.Add(New listaprodutosDataTable(ds.Tables("listaprodutos")))
            End If
            If (Not (ds.Tables("vendedor_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New vendedor_grupoDataTable(ds.Tables("vendedor_grupo")))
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
    Public ReadOnly Property loja() As lojaDataTable
        Get
            Return Me.tableloja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property formapagto() As formapagtoDataTable
        Get
            Return Me.tableformapagto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja_marcar() As loja_marcarDataTable
        Get
            Return Me.tableloja_marcar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property status_geral() As status_geralDataTable
        Get
            Return Me.tablestatus_geral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendedor() As vendedorDataTable
        Get
            Return Me.tablevendedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametros() As parametrosDataTable
        Get
            Return Me.tableparametros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja_comunica() As loja_comunicaDataTable
        Get
            Return Me.tableloja_comunica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja_resumo() As loja_resumoDataTable
        Get
            Return Me.tableloja_resumo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property formapagto_dias() As formapagto_diasDataTable
        Get
            Return Me.tableformapagto_dias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ocorrencia_loja() As ocorrencia_lojaDataTable
        Get
            Return Me.tableocorrencia_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendedor_tipo() As vendedor_tipoDataTable
        Get
            Return Me.tablevendedor_tipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listaprodutos() As listaprodutosDataTable
        Get
            Return Me.tablelistaprodutos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendedor_grupo() As vendedor_grupoDataTable
        Get
            Return Me.tablevendedor_grupo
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
        Dim cln As dsCadastros = CType(MyBase.Clone,dsCadastros)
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
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("formapagto")) Is Nothing) Then
                MyBase.Tables.Add(New formapagtoDataTable(ds.Tables("formapagto")))
            End If
            If (Not (ds.Tables("loja_marcar")) Is Nothing) Then
                MyBase.Tables.Add(New loja_marcarDataTable(ds.Tables("loja_marcar")))
            End If
            If (Not (ds.Tables("status_geral")) Is Nothing) Then
                MyBase.Tables.Add(New status_geralDataTable(ds.Tables("status_geral")))
            End If
            If (Not (ds.Tables("vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New vendedorDataTable(ds.Tables("vendedor")))
            End If
            If (Not (ds.Tables("parametros")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosDataTable(ds.Tables("parametros")))
            End If
            If (Not (ds.Tables("loja_comunica")) Is Nothing) Then
                MyBase.Tables.Add(New loja_comunicaDataTable(ds.Tables("loja_comunica")))
            End If
            If (Not (ds.Tables("loja_resumo")) Is Nothing) Then
                MyBase.Tables.Add(New loja_resumoDataTable(ds.Tables("loja_resumo")))
            End If
            If (Not (ds.Tables("formapagto_dias")) Is Nothing) Then
                MyBase.Tables.Add(New formapagto_diasDataTable(ds.Tables("formapagto_dias")))
            End If
            If (Not (ds.Tables("ocorrencia_loja")) Is Nothing) Then
                MyBase.Tables.Add(New ocorrencia_lojaDataTable(ds.Tables("ocorrencia_loja")))
            End If
            If (Not (ds.Tables("vendedor_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New vendedor_tipoDataTable(ds.Tables("vendedor_tipo")))
            End If
            If (Not (ds.Tables("listaprodutos")) Is Nothing) Then
                MyBase.Tables.Add(New listaprodutosDataTable(ds.Tables("listaprodutos")))
            End If
            If (Not (ds.Tables("vendedor_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New vendedor_grupoDataTable(ds.Tables("vendedor_grupo")))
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
        Me.tableloja = CType(MyBase.Tables("loja"),lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja) Is Nothing) Then
                Me.tableloja.InitVars
            End If
        End If
        Me.tableformapagto = CType(MyBase.Tables("formapagto"),formapagtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformapagto) Is Nothing) Then
                Me.tableformapagto.InitVars
            End If
        End If
        Me.tableloja_marcar = CType(MyBase.Tables("loja_marcar"),loja_marcarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja_marcar) Is Nothing) Then
                Me.tableloja_marcar.InitVars
            End If
        End If
        Me.tablestatus_geral = CType(MyBase.Tables("status_geral"),status_geralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestatus_geral) Is Nothing) Then
                Me.tablestatus_geral.InitVars
            End If
        End If
        Me.tablevendedor = CType(MyBase.Tables("vendedor"),vendedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendedor) Is Nothing) Then
                Me.tablevendedor.InitVars
            End If
        End If
        Me.tableparametros = CType(MyBase.Tables("parametros"),parametrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparametros) Is Nothing) Then
                Me.tableparametros.InitVars
            End If
        End If
        Me.tableloja_comunica = CType(MyBase.Tables("loja_comunica"),loja_comunicaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja_comunica) Is Nothing) Then
                Me.tableloja_comunica.InitVars
            End If
        End If
        Me.tableloja_resumo = CType(MyBase.Tables("loja_resumo"),loja_resumoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja_resumo) Is Nothing) Then
                Me.tableloja_resumo.InitVars
            End If
        End If
        Me.tableformapagto_dias = CType(MyBase.Tables("formapagto_dias"),formapagto_diasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformapagto_dias) Is Nothing) Then
                Me.tableformapagto_dias.InitVars
            End If
        End If
        Me.tableocorrencia_loja = CType(MyBase.Tables("ocorrencia_loja"),ocorrencia_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableocorrencia_loja) Is Nothing) Then
                Me.tableocorrencia_loja.InitVars
            End If
        End If
        Me.tablevendedor_tipo = CType(MyBase.Tables("vendedor_tipo"),vendedor_tipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendedor_tipo) Is Nothing) Then
                Me.tablevendedor_tipo.InitVars
            End If
        End If
        Me.tablelistaprodutos = CType(MyBase.Tables("listaprodutos"),listaprodutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelistaprodutos) Is Nothing) Then
                Me.tablelistaprodutos.InitVars
            End If
        End If
        Me.tablevendedor_grupo = CType(MyBase.Tables("vendedor_grupo"),vendedor_grupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendedor_grupo) Is Nothing) Then
                Me.tablevendedor_grupo.InitVars
            End If
        End If
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF = Me.Relations("NVRI_VENDEDOR_LOJA_RE_NVRF")
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF1 = Me.Relations("NVRI_VENDEDOR_LOJA_RE_NVRF1")
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF2 = Me.Relations("NVRI_VENDEDOR_LOJA_RE_NVRF2")
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF3 = Me.Relations("NVRI_VENDEDOR_LOJA_RE_NVRF3")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCadastros"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsTeste.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableloja = New lojaDataTable()
        MyBase.Tables.Add(Me.tableloja)
        Me.tableformapagto = New formapagtoDataTable()
        MyBase.Tables.Add(Me.tableformapagto)
        Me.tableloja_marcar = New loja_marcarDataTable()
        MyBase.Tables.Add(Me.tableloja_marcar)
        Me.tablestatus_geral = New status_geralDataTable()
        MyBase.Tables.Add(Me.tablestatus_geral)
        Me.tablevendedor = New vendedorDataTable()
        MyBase.Tables.Add(Me.tablevendedor)
        Me.tableparametros = New parametrosDataTable()
        MyBase.Tables.Add(Me.tableparametros)
        Me.tableloja_comunica = New loja_comunicaDataTable()
        MyBase.Tables.Add(Me.tableloja_comunica)
        Me.tableloja_resumo = New loja_resumoDataTable()
        MyBase.Tables.Add(Me.tableloja_resumo)
        Me.tableformapagto_dias = New formapagto_diasDataTable()
        MyBase.Tables.Add(Me.tableformapagto_dias)
        Me.tableocorrencia_loja = New ocorrencia_lojaDataTable()
        MyBase.Tables.Add(Me.tableocorrencia_loja)
        Me.tablevendedor_tipo = New vendedor_tipoDataTable()
        MyBase.Tables.Add(Me.tablevendedor_tipo)
        Me.tablelistaprodutos = New listaprodutosDataTable()
        MyBase.Tables.Add(Me.tablelistaprodutos)
        Me.tablevendedor_grupo = New vendedor_grupoDataTable()
        MyBase.Tables.Add(Me.tablevendedor_grupo)
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_VENDEDOR_LOJA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableloja.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablevendedor.cod_lojaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF)
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF1 = New Global.System.Data.DataRelation("NVRI_VENDEDOR_LOJA_RE_NVRF1", New Global.System.Data.DataColumn() {Me.tableloja_marcar.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablevendedor.cod_lojaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF1)
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF2 = New Global.System.Data.DataRelation("NVRI_VENDEDOR_LOJA_RE_NVRF2", New Global.System.Data.DataColumn() {Me.tableloja_resumo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablevendedor.cod_lojaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF2)
        Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF3 = New Global.System.Data.DataRelation("NVRI_VENDEDOR_LOJA_RE_NVRF3", New Global.System.Data.DataColumn() {Me.tableloja_comunica.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablevendedor.cod_lojaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_VENDEDOR_LOJA_RE_NVRF3)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeformapagto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja_marcar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializestatus_geral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeparametros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja_comunica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja_resumo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeformapagto_dias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeocorrencia_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendedor_tipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelistaprodutos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendedor_grupo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
