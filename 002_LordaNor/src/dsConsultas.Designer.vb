Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsConsultas"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet
    
    Private tableevrovia As evroviaDataTable
    
    Private tabletitulos_cc As titulos_ccDataTable
    
    Private tabletitulos_ccResumo As titulos_ccResumoDataTable
    
    Private tableprevisaofinanceiraresumo As previsaofinanceiraresumoDataTable
    
    Private tableluiza As garroriaDataTable
    
    Private tableopen As openDataTable
    
    Private tableentradas_saidas_cc As entradas_saidas_ccDataTable
    
    Private tableestoquecc1 As estoquecc1DataTable
    
    Private tableestoquecctipo As estoquecctipoDataTable
    
    Private tableestoquecc2 As estoquecc2DataTable
    
    Private tableestoquecc3 As estoquecc3DataTable
    
    Private tableestoquecc4 As estoquecc4DataTable
    
    Private tableevolucaoestoquevendas As evolucaoestoquevendasDataTable
    
    Private tableestoque_movimentacao As estoque_movimentacaoDataTable
    
    Private tableestoque_vendas As estoque_vendasDataTable
    
    Private tableprevisao_versao As previsao_versaoDataTable
    
    Private tablepai_grupo As pai_grupoDataTable
    
    Private tablefilho_grupo As filho_grupoDataTable
    
    Private relationDetalheLoja As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("evrovia")) Is Nothing) Then
                MyBase.Tables.Add(New evroviaDataTable(ds.Tables("evrovia")))
            End If
            If (Not (ds.Tables("titulos_cc")) Is Nothing) Then
                MyBase.Tables.Add(New titulos_ccDataTable(ds.Tables("titulos_cc")))
            End If
            If (Not (ds.Tables("titulos_ccResumo")) Is Nothing) Then
                MyBase.Tables.Add(New titulos_ccResumoDataTable(ds.Tables("titulos_ccResumo")))
            End If
            If (Not (ds.Tables("previsaofinanceiraresumo")) Is Nothing) Then
                MyBase.Tables.Add(New previsaofinanceiraresumoDataTable(ds.Tables("previsaofinanceiraresumo")))
            End If
            If (Not (ds.Tables("garroria")) Is Nothing) Then
                MyBase.Tables.Add(New garroriaDataTable(ds.Tables("garroria")))
            End If
            If (Not (ds.Tables("open")) Is Nothing) Then
                MyBase.Tables.Add(New openDataTable(ds.Tables("open")))
            End If
            If (Not (ds.Tables("entradas_saidas_cc")) Is Nothing) Then
                MyBase.Tables.Add(New entradas_saidas_ccDataTable(ds.Tables("entradas_saidas_cc")))
            End If
            If (Not (ds.Tables("estoquecc1")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc1DataTable(ds.Tables("estoquecc1")))
            End If
            If (Not (ds.Tables("estoquecctipo")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecctipoDataTable(ds.Tables("estoquecctipo")))
            End If
            If (Not (ds.Tables("estoquecc2")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc2DataTable(ds.Tables("estoquecc2")))
            End If
            If (Not (ds.Tables("estoquecc3")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc3DataTable(ds.Tables("estoquecc3")))
            End If
            If (Not (ds.Tables("estoquecc4")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc4DataTable(ds.Tables("estoquecc4")))
            End If
            If (Not (ds.Tables("evolucaoestoquevendas")) Is Nothing) Then
                MyBase.Tables.Add(New evolucaoestoquevendasDataTable(ds.Tables("evolucaoestoquevendas")))
            End If
            If (Not (ds.Tables("estoque_movimentacao")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_movimentacaoDataTable(ds.Tables("estoque_movimentacao")))
            End If
            If (Not (ds.Tables("estoque_vendas")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_vendasDataTable(ds.Tables("estoque_vendas")))
            End If
            If (Not (ds.Tables("previsao_versao")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_versaoDataTable(ds.Tables("previsao_versao")))
            End If
            If (Not (ds.Tables("pai_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New pai_grupoDataTable(ds.Tables("pai_grupo")))
            End If
            If (Not (ds.Tables("filho_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New filho_grupoDataTable(ds.Tables("filho_grupo")))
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
    Public ReadOnly Property evrovia() As evroviaDataTable
        Get
            Return Me.tableevrovia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property titulos_cc() As titulos_ccDataTable
        Get
            Return Me.tabletitulos_cc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property titulos_ccResumo() As titulos_ccResumoDataTable
        Get
            Return Me.tabletitulos_ccResumo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property previsaofinanceiraresumo() As previsaofinanceiraresumoDataTable
        Get
            Return Me.tableprevisaofinanceiraresumo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property garroria() As garroriaDataTable
        Get
            Return Me.tableluiza
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property open() As openDataTable
        Get
            Return Me.tableopen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property entradas_saidas_cc() As entradas_saidas_ccDataTable
        Get
            Return Me.tableentradas_saidas_cc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc1() As estoquecc1DataTable
        Get
            Return Me.tableestoquecc1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecctipo() As estoquecctipoDataTable
        Get
            Return Me.tableestoquecctipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc2() As estoquecc2DataTable
        Get
            Return Me.tableestoquecc2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc3() As estoquecc3DataTable
        Get
            Return Me.tableestoquecc3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc4() As estoquecc4DataTable
        Get
            Return Me.tableestoquecc4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property evolucaoestoquevendas() As evolucaoestoquevendasDataTable
        Get
            Return Me.tableevolucaoestoquevendas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_movimentacao() As estoque_movimentacaoDataTable
        Get
            Return Me.tableestoque_movimentacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_vendas() As estoque_vendasDataTable
        Get
            Return Me.tableestoque_vendas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property previsao_versao() As previsao_versaoDataTable
        Get
            Return Me.tableprevisao_versao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pai_grupo() As pai_grupoDataTable
        Get
            Return Me.tablepai_grupo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property filho_grupo() As filho_grupoDataTable
        Get
            Return Me.tablefilho_grupo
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
        Dim cln As dsConsultas = CType(MyBase.Clone,dsConsultas)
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
            If (Not (ds.Tables("evrovia")) Is Nothing) Then
                MyBase.Tables.Add(New evroviaDataTable(ds.Tables("evrovia")))
            End If
            If (Not (ds.Tables("titulos_cc")) Is Nothing) Then
                MyBase.Tables.Add(New titulos_ccDataTable(ds.Tables("titulos_cc")))
            End If
            If (Not (ds.Tables("titulos_ccResumo")) Is Nothing) Then
                MyBase.Tables.Add(New titulos_ccResumoDataTable(ds.Tables("titulos_ccResumo")))
            End If
            If (Not (ds.Tables("previsaofinanceiraresumo")) Is Nothing) Then
                MyBase.Tables.Add(New previsaofinanceiraresumoDataTable(ds.Tables("previsaofinanceiraresumo")))
            End If
            If (Not (ds.Tables("garroria")) Is Nothing) Then
                MyBase.Tables.Add(New garroriaDataTable(ds.Tables("garroria")))
            End If
            If (Not (ds.Tables("open")) Is Nothing) Then
                MyBase.Tables.Add(New openDataTable(ds.Tables("open")))
            End If
            If (Not (ds.Tables("entradas_saidas_cc")) Is Nothing) Then
                MyBase.Tables.Add(New entradas_saidas_ccDataTable(ds.Tables("entradas_saidas_cc")))
            End If
            If (Not (ds.Tables("estoquecc1")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc1DataTable(ds.Tables("estoquecc1")))
            End If
            If (Not (ds.Tables("estoquecctipo")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecctipoDataTable(ds.Tables("estoquecctipo")))
            End If
            If (Not (ds.Tables("estoquecc2")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc2DataTable(ds.Tables("estoquecc2")))
            End If
            If (Not (ds.Tables("estoquecc3")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc3DataTable(ds.Tables("estoquecc3")))
            End If
            If (Not (ds.Tables("estoquecc4")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc4DataTable(ds.Tables("estoquecc4")))
            End If
            If (Not (ds.Tables("evolucaoestoquevendas")) Is Nothing) Then
                MyBase.Tables.Add(New evolucaoestoquevendasDataTable(ds.Tables("evolucaoestoquevendas")))
            End If
            If (Not (ds.Tables("estoque_movimentacao")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_movimentacaoDataTable(ds.Tables("estoque_movimentacao")))
            End If
            If (Not (ds.Tables("estoque_vendas")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_vendasDataTable(ds.Tables("estoque_vendas")))
            End If
            If (Not (ds.Tables("previsao_versao")) Is Nothing) Then
                MyBase.Tables.Add(New previsao_versaoDataTable(ds.Tables("previsao_versao")))
            End If
            If (Not (ds.Tables("pai_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New pai_grupoDataTable(ds.Tables("pai_grupo")))
            End If
            If (Not (ds.Tables("filho_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New filho_grupoDataTable(ds.Tables("filho_grupo")))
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
        Me.tableevrovia = CType(MyBase.Tables("evrovia"),evroviaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableevrovia) Is Nothing) Then
                Me.tableevrovia.InitVars
            End If
        End If
        Me.tabletitulos_cc = CType(MyBase.Tables("titulos_cc"),titulos_ccDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletitulos_cc) Is Nothing) Then
                Me.tabletitulos_cc.InitVars
            End If
        End If
        Me.tabletitulos_ccResumo = CType(MyBase.Tables("titulos_ccResumo"),titulos_ccResumoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletitulos_ccResumo) Is Nothing) Then
                Me.tabletitulos_ccResumo.InitVars
            End If
        End If
        Me.tableprevisaofinanceiraresumo = CType(MyBase.Tables("previsaofinanceiraresumo"),previsaofinanceiraresumoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprevisaofinanceiraresumo) Is Nothing) Then
                Me.tableprevisaofinanceiraresumo.InitVars
            End If
        End If
        Me.tableluiza = CType(MyBase.Tables("garroria"),garroriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableluiza) Is Nothing) Then
                Me.tableluiza.InitVars
            End If
        End If
        Me.tableopen = CType(MyBase.Tables("open"),openDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopen) Is Nothing) Then
                Me.tableopen.InitVars
            End If
        End If
        Me.tableentradas_saidas_cc = CType(MyBase.Tables("entradas_saidas_cc"),entradas_saidas_ccDataTable)
        If (initTable = true) Then
            If (Not (Me.tableentradas_saidas_cc) Is Nothing) Then
                Me.tableentradas_saidas_cc.InitVars
            End If
        End If
        Me.tableestoquecc1 = CType(MyBase.Tables("estoquecc1"),estoquecc1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquecc1) Is Nothing) Then
                Me.tableestoquecc1.InitVars
            End If
        End If
        Me.tableestoquecctipo = CType(MyBase.Tables("estoquecctipo"),estoquecctipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquecctipo) Is Nothing) Then
                Me.tableestoquecctipo.InitVars
            End If
        End If
        Me.tableestoquecc2 = CType(MyBase.Tables("estoquecc2"),estoquecc2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquecc2) Is Nothing) Then
                Me.tableestoquecc2.InitVars
            End If
        End If
        Me.tableestoquecc3 = CType(MyBase.Tables("estoquecc3"),estoquecc3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquecc3) Is Nothing) Then
                Me.tableestoquecc3.InitVars
            End If
        End If
        Me.tableestoquecc4 = CType(MyBase.Tables("estoquecc4"),estoquecc4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquecc4) Is Nothing) Then
                Me.tableestoquecc4.InitVars
            End If
        End If
        Me.tableevolucaoestoquevendas = CType(MyBase.Tables("evolucaoestoquevendas"),evolucaoestoquevendasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableevolucaoestoquevendas) Is Nothing) Then
                Me.tableevolucaoestoquevendas.InitVars
            End If
        End If
        Me.tableestoque_movimentacao = CType(MyBase.Tables("estoque_movimentacao"),estoque_movimentacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_movimentacao) Is Nothing) Then
                Me.tableestoque_movimentacao.InitVars
            End If
        End If
        Me.tableestoque_vendas = CType(MyBase.Tables("estoque_vendas"),estoque_vendasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_vendas) Is Nothing) Then
                Me.tableestoque_vendas.InitVars
            End If
        End If
        Me.tableprevisao_versao = CType(MyBase.Tables("previsao_versao"),previsao_versaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprevisao_versao) Is Nothing) Then
                Me.tableprevisao_versao.InitVars
            End If
        End If
        Me.tablepai_grupo = CType(MyBase.Tables("pai_grupo"),pai_grupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepai_grupo) Is Nothing) Then
                Me.tablepai_grupo.InitVars
            End If
        End If
        Me.tablefilho_grupo = CType(MyBase.Tables("filho_grupo"),filho_grupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefilho_grupo) Is Nothing) Then
                Me.tablefilho_grupo.InitVars
            End If
        End If
        Me.relationDetalheLoja = Me.Relations("DetalheLoja")
    End Sub
    
End Class
