Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsConciliacao"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsConciliacao
    Inherits Global.System.Data.DataSet
    
    Private tableco_adm As co_admDataTable
    
    Private tableco_arquivo As co_arquivoDataTable
    
    Private tableco_bandeira As co_bandeiraDataTable
    
    Private tableco_parcelas As co_parcelasDataTable
    
    Private tableco_statusarquivo As co_statusarquivoDataTable
    
    Private tableco_statustransacao As co_statustransacaoDataTable
    
    Private tableco_tipoarquivo As co_tipoarquivoDataTable
    
    Private tableco_transacao As co_transacaoDataTable
    
    Private tablevenda_financeiro As venda_financeiroDataTable
    
    Private tablenaoconciliados As naoconciliadosDataTable
    
    Private tableloja_detalhe As loja_detalheDataTable
    
    Private tablebaixa_parcelas As baixa_parcelasDataTable
    
    Private tablestatus_baixa As status_baixaDataTable
    
    Private tableco_admconfigura As co_admconfiguraDataTable
    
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
            If (Not (ds.Tables("co_adm")) Is Nothing) Then
                MyBase.Tables.Add(New co_admDataTable(ds.Tables("co_adm")))
            End If
            If (Not (ds.Tables("co_arquivo")) Is Nothing) Then
                MyBase.Tables.Add(New co_arquivoDataTable(ds.Tables("co_arquivo")))
            End If
            If (Not (ds.Tables("co_bandeira")) Is Nothing) Then
                MyBase.Tables.Add(New co_bandeiraDataTable(ds.Tables("co_bandeira")))
            End If
            If (Not (ds.Tables("co_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New co_parcelasDataTable(ds.Tables("co_parcelas")))
            End If
            If (Not (ds.Tables("co_statusarquivo")) Is Nothing) Then
                MyBase.Tables.Add(New co_statusarquivoDataTable(ds.Tables("co_statusarquivo")))
            End If
            If (Not (ds.Tables("co_statustransacao")) Is Nothing) Then
                MyBase.Tables.Add(New co_statustransacaoDataTable(ds.Tables("co_statustransacao")))
            End If
            If (Not (ds.Tables("co_tipoarquivo")) Is Nothing) Then
                MyBase.Tables.Add(New co_tipoarquivoDataTable(ds.Tables("co_tipoarquivo")))
            End If
            If (Not (ds.Tables("co_transacao")) Is Nothing) Then
                MyBase.Tables.Add(New co_transacaoDataTable(ds.Tables("co_transacao")))
            End If
            If (Not (ds.Tables("venda_financeiro")) Is Nothing) Then
                MyBase.Tables.Add(New venda_financeiroDataTable(ds.Tables("venda_financeiro")))
            End If
            If (Not (ds.Tables("naoconciliados")) Is Nothing) Then
                MyBase.Tables.Add(New naoconciliadosDataTable(ds.Tables("naoconciliados")))
            End If
            If (Not (ds.Tables("loja_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New loja_detalheDataTable(ds.Tables("loja_detalhe")))
            End If
            If (Not (ds.Tables("baixa_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_parcelasDataTable(ds.Tables("baixa_parcelas")))
            End If
            If (Not (ds.Tables("status_baixa")) Is Nothing) Then
                MyBase.Tables.Add(New status_baixaDataTable(ds.Tables("status_baixa")))
            End If
            If (Not (ds.Tables("co_admconfigura")) Is Nothing) Then
                MyBase.Tables.Add(New co_admconfiguraDataTable(ds.Tables("co_admconfigura")))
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
    Public ReadOnly Property co_adm() As co_admDataTable
        Get
            Return Me.tableco_adm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_arquivo() As co_arquivoDataTable
        Get
            Return Me.tableco_arquivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_bandeira() As co_bandeiraDataTable
        Get
            Return Me.tableco_bandeira
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_parcelas() As co_parcelasDataTable
        Get
            Return Me.tableco_parcelas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_statusarquivo() As co_statusarquivoDataTable
        Get
            Return Me.tableco_statusarquivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_statustransacao() As co_statustransacaoDataTable
        Get
            Return Me.tableco_statustransacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_tipoarquivo() As co_tipoarquivoDataTable
        Get
            Return Me.tableco_tipoarquivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_transacao() As co_transacaoDataTable
        Get
            Return Me.tableco_transacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_financeiro() As venda_financeiroDataTable
        Get
            Return Me.tablevenda_financeiro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property naoconciliados() As naoconciliadosDataTable
        Get
            Return Me.tablenaoconciliados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja_detalhe() As loja_detalheDataTable
        Get
            Return Me.tableloja_detalhe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property baixa_parcelas() As baixa_parcelasDataTable
        Get
            Return Me.tablebaixa_parcelas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property status_baixa() As status_baixaDataTable
        Get
            Return Me.tablestatus_baixa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property co_admconfigura() As co_admconfiguraDataTable
        Get
            Return Me.tableco_admconfigura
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
        Dim cln As dsConciliacao = CType(MyBase.Clone,dsConciliacao)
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
            If (Not (ds.Tables("co_adm")) Is Nothing) Then
                MyBase.Tables.Add(New co_admDataTable(ds.Tables("co_adm")))
            End If
            If (Not (ds.Tables("co_arquivo")) Is Nothing) Then
                MyBase.Tables.Add(New co_arquivoDataTable(ds.Tables("co_arquivo")))
            End If
            If (Not (ds.Tables("co_bandeira")) Is Nothing) Then
                MyBase.Tables.Add(New co_bandeiraDataTable(ds.Tables("co_bandeira")))
            End If
            If (Not (ds.Tables("co_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New co_parcelasDataTable(ds.Tables("co_parcelas")))
            End If
            If (Not (ds.Tables("co_statusarquivo")) Is Nothing) Then
                MyBase.Tables.Add(New co_statusarquivoDataTable(ds.Tables("co_statusarquivo")))
            End If
            If (Not (ds.Tables("co_statustransacao")) Is Nothing) Then
                MyBase.Tables.Add(New co_statustransacaoDataTable(ds.Tables("co_statustransacao")))
            End If
            If (Not (ds.Tables("co_tipoarquivo")) Is Nothing) Then
                MyBase.Tables.Add(New co_tipoarquivoDataTable(ds.Tables("co_tipoarquivo")))
            End If
            If (Not (ds.Tables("co_transacao")) Is Nothing) Then
                MyBase.Tables.Add(New co_transacaoDataTable(ds.Tables("co_transacao")))
            End If
            If (Not (ds.Tables("venda_financeiro")) Is Nothing) Then
                MyBase.Tables.Add(New venda_financeiroDataTable(ds.Tables("venda_financeiro")))
            End If
            If (Not (ds.Tables("naoconciliados")) Is Nothing) Then
                MyBase.Tables.Add(New naoconciliadosDataTable(ds.Tables("naoconciliados")))
            End If
            If (Not (ds.Tables("loja_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New loja_detalheDataTable(ds.Tables("loja_detalhe")))
            End If
            If (Not (ds.Tables("baixa_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_parcelasDataTable(ds.Tables("baixa_parcelas")))
            End If
            If (Not (ds.Tables("status_baixa")) Is Nothing) Then
                MyBase.Tables.Add(New status_baixaDataTable(ds.Tables("status_baixa")))
            End If
            If (Not (ds.Tables("co_admconfigura")) Is Nothing) Then
                MyBase.Tables.Add(New co_admconfiguraDataTable(ds.Tables("co_admconfigura")))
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
        Me.tableco_adm = CType(MyBase.Tables("co_adm"),co_admDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_adm) Is Nothing) Then
                Me.tableco_adm.InitVars
            End If
        End If
        Me.tableco_arquivo = CType(MyBase.Tables("co_arquivo"),co_arquivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_arquivo) Is Nothing) Then
                Me.tableco_arquivo.InitVars
            End If
        End If
        Me.tableco_bandeira = CType(MyBase.Tables("co_bandeira"),co_bandeiraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_bandeira) Is Nothing) Then
                Me.tableco_bandeira.InitVars
            End If
        End If
        Me.tableco_parcelas = CType(MyBase.Tables("co_parcelas"),co_parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_parcelas) Is Nothing) Then
                Me.tableco_parcelas.InitVars
            End If
        End If
        Me.tableco_statusarquivo = CType(MyBase.Tables("co_statusarquivo"),co_statusarquivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_statusarquivo) Is Nothing) Then
                Me.tableco_statusarquivo.InitVars
            End If
        End If
        Me.tableco_statustransacao = CType(MyBase.Tables("co_statustransacao"),co_statustransacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_statustransacao) Is Nothing) Then
                Me.tableco_statustransacao.InitVars
            End If
        End If
        Me.tableco_tipoarquivo = CType(MyBase.Tables("co_tipoarquivo"),co_tipoarquivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_tipoarquivo) Is Nothing) Then
                Me.tableco_tipoarquivo.InitVars
            End If
        End If
        Me.tableco_transacao = CType(MyBase.Tables("co_transacao"),co_transacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_transacao) Is Nothing) Then
                Me.tableco_transacao.InitVars
            End If
        End If
        Me.tablevenda_financeiro = CType(MyBase.Tables("venda_financeiro"),venda_financeiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_financeiro) Is Nothing) Then
                Me.tablevenda_financeiro.InitVars
            End If
        End If
        Me.tablenaoconciliados = CType(MyBase.Tables("naoconciliados"),naoconciliadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenaoconciliados) Is Nothing) Then
                Me.tablenaoconciliados.InitVars
            End If
        End If
        Me.tableloja_detalhe = CType(MyBase.Tables("loja_detalhe"),loja_detalheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja_detalhe) Is Nothing) Then
                Me.tableloja_detalhe.InitVars
            End If
        End If
        Me.tablebaixa_parcelas = CType(MyBase.Tables("baixa_parcelas"),baixa_parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebaixa_parcelas) Is Nothing) Then
                Me.tablebaixa_parcelas.InitVars
            End If
        End If
        Me.tablestatus_baixa = CType(MyBase.Tables("status_baixa"),status_baixaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestatus_baixa) Is Nothing) Then
                Me.tablestatus_baixa.InitVars
            End If
        End If
        Me.tableco_admconfigura = CType(MyBase.Tables("co_admconfigura"),co_admconfiguraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableco_admconfigura) Is Nothing) Then
                Me.tableco_admconfigura.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsConciliacao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsConciliacao.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableco_adm = New co_admDataTable()
        MyBase.Tables.Add(Me.tableco_adm)
        Me.tableco_arquivo = New co_arquivoDataTable()
        MyBase.Tables.Add(Me.tableco_arquivo)
        Me.tableco_bandeira = New co_bandeiraDataTable()
        MyBase.Tables.Add(Me.tableco_bandeira)
        Me.tableco_parcelas = New co_parcelasDataTable()
        MyBase.Tables.Add(Me.tableco_parcelas)
        Me.tableco_statusarquivo = New co_statusarquivoDataTable()
        MyBase.Tables.Add(Me.tableco_statusarquivo)
        Me.tableco_statustransacao = New co_statustransacaoDataTable()
        MyBase.Tables.Add(Me.tableco_statustransacao)
        Me.tableco_tipoarquivo = New co_tipoarquivoDataTable()
        MyBase.Tables.Add(Me.tableco_tipoarquivo)
        Me.tableco_transacao = New co_transacaoDataTable()
        MyBase.Tables.Add(Me.tableco_transacao)
        Me.tablevenda_financeiro = New venda_financeiroDataTable()
        MyBase.Tables.Add(Me.tablevenda_financeiro)
        Me.tablenaoconciliados = New naoconciliadosDataTable()
        MyBase.Tables.Add(Me.tablenaoconciliados)
        Me.tableloja_detalhe = New loja_detalheDataTable()
        MyBase.Tables.Add(Me.tableloja_detalhe)
        Me.tablebaixa_parcelas = New baixa_parcelasDataTable()
        MyBase.Tables.Add(Me.tablebaixa_parcelas)
        Me.tablestatus_baixa = New status_baixaDataTable()
        MyBase.Tables.Add(Me.tablestatus_baixa)
        Me.tableco_admconfigura = New co_admconfiguraDataTable()
        MyBase.Tables.Add(Me.tableco_admconfigura)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_adm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_arquivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_bandeira() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_parcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_statusarquivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_statustransacao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_tipoarquivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_transacao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_financeiro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenaoconciliados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja_detalhe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializebaixa_parcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializestatus_baixa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeco_admconfigura() As Boolean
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
