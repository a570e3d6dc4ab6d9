Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCaixa"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCaixa
    Inherits Global.System.Data.DataSet
    
    Private tablecaixa_dia As caixa_diaDataTable
    
    Private tablecaixa_detalhe As caixa_detalheDataTable
    
    Private tablecaixa_detalhe_outras As caixa_detalhe_outrasDataTable
    
    Private tablecaixa_financeiro As caixa_financeiroDataTable
    
    Private tablecaixa_produtos As caixa_produtosDataTable
    
    Private tablecaixa_movimento As caixa_movimentoDataTable
    
    Private tablevenda_pagtogrupo As venda_pagtogrupoDataTable
    
    Private tablevenda_pagto As venda_pagtoDataTable
    
    Private tablepagamentos As pagamentosDataTable
    
    Private tablerecebimentos As recebimentosDataTable
    
    Private tableoperacoes_venda As operacoes_vendaDataTable
    
    Private tablecaixa_detalhado As caixa_detalhadoDataTable
    
    Private tablepagto_venda As pagto_vendaDataTable
    
    Private tableestacao As estacaoDataTable
    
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
            If (Not (ds.Tables("caixa_dia")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_diaDataTable(ds.Tables("caixa_dia")))
            End If
            If (Not (ds.Tables("caixa_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_detalheDataTable(ds.Tables("caixa_detalhe")))
            End If
            If (Not (ds.Tables("caixa_detalhe_outras")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_detalhe_outrasDataTable(ds.Tables("caixa_detalhe_outras")))
            End If
            If (Not (ds.Tables("caixa_financeiro")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_financeiroDataTable(ds.Tables("caixa_financeiro")))
            End If
            If (Not (ds.Tables("caixa_produtos")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_produtosDataTable(ds.Tables("caixa_produtos")))
            End If
            If (Not (ds.Tables("caixa_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_movimentoDataTable(ds.Tables("caixa_movimento")))
            End If
            If (Not (ds.Tables("venda_pagtogrupo")) Is Nothing) Then
                MyBase.Tables.Add(New venda_pagtogrupoDataTable(ds.Tables("venda_pagtogrupo")))
            End If
            If (Not (ds.Tables("venda_pagto")) Is Nothing) Then
                MyBase.Tables.Add(New venda_pagtoDataTable(ds.Tables("venda_pagto")))
            End If
            If (Not (ds.Tables("pagamentos")) Is Nothing) Then
                MyBase.Tables.Add(New pagamentosDataTable(ds.Tables("pagamentos")))
            End If
            If (Not (ds.Tables("recebimentos")) Is Nothing) Then
                MyBase.Tables.Add(New recebimentosDataTable(ds.Tables("recebimentos")))
            End If
            If (Not (ds.Tables("operacoes_venda")) Is Nothing) Then
                MyBase.Tables.Add(New operacoes_vendaDataTable(ds.Tables("operacoes_venda")))
            End If
            If (Not (ds.Tables("caixa_detalhado")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_detalhadoDataTable(ds.Tables("caixa_detalhado")))
            End If
            If (Not (ds.Tables("pagto_venda")) Is Nothing) Then
                MyBase.Tables.Add(New pagto_vendaDataTable(ds.Tables("pagto_venda")))
            End If
            If (Not (ds.Tables("estacao")) Is Nothing) Then
                MyBase.Tables.Add(New estacaoDataTable(ds.Tables("estacao")))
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
    Public ReadOnly Property caixa_dia() As caixa_diaDataTable
        Get
            Return Me.tablecaixa_dia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_detalhe() As caixa_detalheDataTable
        Get
            Return Me.tablecaixa_detalhe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_detalhe_outras() As caixa_detalhe_outrasDataTable
        Get
            Return Me.tablecaixa_detalhe_outras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_financeiro() As caixa_financeiroDataTable
        Get
            Return Me.tablecaixa_financeiro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_produtos() As caixa_produtosDataTable
        Get
            Return Me.tablecaixa_produtos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_movimento() As caixa_movimentoDataTable
        Get
            Return Me.tablecaixa_movimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_pagtogrupo() As venda_pagtogrupoDataTable
        Get
            Return Me.tablevenda_pagtogrupo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_pagto() As venda_pagtoDataTable
        Get
            Return Me.tablevenda_pagto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pagamentos() As pagamentosDataTable
        Get
            Return Me.tablepagamentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recebimentos() As recebimentosDataTable
        Get
            Return Me.tablerecebimentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property operacoes_venda() As operacoes_vendaDataTable
        Get
            Return Me.tableoperacoes_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_detalhado() As caixa_detalhadoDataTable
        Get
            Return Me.tablecaixa_detalhado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pagto_venda() As pagto_vendaDataTable
        Get
            Return Me.tablepagto_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estacao() As estacaoDataTable
        Get
            Return Me.tableestacao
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
        Dim cln As dsCaixa = CType(MyBase.Clone,dsCaixa)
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
            If (Not (ds.Tables("caixa_dia")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_diaDataTable(ds.Tables("caixa_dia")))
            End If
            If (Not (ds.Tables("caixa_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_detalheDataTable(ds.Tables("caixa_detalhe")))
            End If
            If (Not (ds.Tables("caixa_detalhe_outras")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_detalhe_outrasDataTable(ds.Tables("caixa_detalhe_outras")))
            End If
            If (Not (ds.Tables("caixa_financeiro")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_financeiroDataTable(ds.Tables("caixa_financeiro")))
            End If
            If (Not (ds.Tables("caixa_produtos")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_produtosDataTable(ds.Tables("caixa_produtos")))
            End If
            If (Not (ds.Tables("caixa_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_movimentoDataTable(ds.Tables("caixa_movimento")))
            End If
            If (Not (ds.Tables("venda_pagtogrupo")) Is Nothing) Then
                MyBase.Tables.Add(New venda_pagtogrupoDataTable(ds.Tables("venda_pagtogrupo")))
            End If
            If (Not (ds.Tables("venda_pagto")) Is Nothing) Then
                MyBase.Tables.Add(New venda_pagtoDataTable(ds.Tables("venda_pagto")))
            End If
            If (Not (ds.Tables("pagamentos")) Is Nothing) Then
                MyBase.Tables.Add(New pagamentosDataTable(ds.Tables("pagamentos")))
            End If
            If (Not (ds.Tables("recebimentos")) Is Nothing) Then
                MyBase.Tables.Add(New recebimentosDataTable(ds.Tables("recebimentos")))
            End If
            If (Not (ds.Tables("operacoes_venda")) Is Nothing) Then
                MyBase.Tables.Add(New operacoes_vendaDataTable(ds.Tables("operacoes_venda")))
            End If
            If (Not (ds.Tables("caixa_detalhado")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_detalhadoDataTable(ds.Tables("caixa_detalhado")))
            End If
            If (Not (ds.Tables("pagto_venda")) Is Nothing) Then
                MyBase.Tables.Add(New pagto_vendaDataTable(ds.Tables("pagto_venda")))
            End If
            If (Not (ds.Tables("estacao")) Is Nothing) Then
                MyBase.Tables.Add(New estacaoDataTable(ds.Tables("estacao")))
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
        Me.tablecaixa_dia = CType(MyBase.Tables("caixa_dia"),caixa_diaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_dia) Is Nothing) Then
                Me.tablecaixa_dia.InitVars
            End If
        End If
        Me.tablecaixa_detalhe = CType(MyBase.Tables("caixa_detalhe"),caixa_detalheDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_detalhe) Is Nothing) Then
                Me.tablecaixa_detalhe.InitVars
            End If
        End If
        Me.tablecaixa_detalhe_outras = CType(MyBase.Tables("caixa_detalhe_outras"),caixa_detalhe_outrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_detalhe_outras) Is Nothing) Then
                Me.tablecaixa_detalhe_outras.InitVars
            End If
        End If
        Me.tablecaixa_financeiro = CType(MyBase.Tables("caixa_financeiro"),caixa_financeiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_financeiro) Is Nothing) Then
                Me.tablecaixa_financeiro.InitVars
            End If
        End If
        Me.tablecaixa_produtos = CType(MyBase.Tables("caixa_produtos"),caixa_produtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_produtos) Is Nothing) Then
                Me.tablecaixa_produtos.InitVars
            End If
        End If
        Me.tablecaixa_movimento = CType(MyBase.Tables("caixa_movimento"),caixa_movimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_movimento) Is Nothing) Then
                Me.tablecaixa_movimento.InitVars
            End If
        End If
        Me.tablevenda_pagtogrupo = CType(MyBase.Tables("venda_pagtogrupo"),venda_pagtogrupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_pagtogrupo) Is Nothing) Then
                Me.tablevenda_pagtogrupo.InitVars
            End If
        End If
        Me.tablevenda_pagto = CType(MyBase.Tables("venda_pagto"),venda_pagtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_pagto) Is Nothing) Then
                Me.tablevenda_pagto.InitVars
            End If
        End If
        Me.tablepagamentos = CType(MyBase.Tables("pagamentos"),pagamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepagamentos) Is Nothing) Then
                Me.tablepagamentos.InitVars
            End If
        End If
        Me.tablerecebimentos = CType(MyBase.Tables("recebimentos"),recebimentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecebimentos) Is Nothing) Then
                Me.tablerecebimentos.InitVars
            End If
        End If
        Me.tableoperacoes_venda = CType(MyBase.Tables("operacoes_venda"),operacoes_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoperacoes_venda) Is Nothing) Then
                Me.tableoperacoes_venda.InitVars
            End If
        End If
        Me.tablecaixa_detalhado = CType(MyBase.Tables("caixa_detalhado"),caixa_detalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_detalhado) Is Nothing) Then
                Me.tablecaixa_detalhado.InitVars
            End If
        End If
        Me.tablepagto_venda = CType(MyBase.Tables("pagto_venda"),pagto_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepagto_venda) Is Nothing) Then
                Me.tablepagto_venda.InitVars
            End If
        End If
        Me.tableestacao = CType(MyBase.Tables("estacao"),estacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestacao) Is Nothing) Then
                Me.tableestacao.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCaixa"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCaixa.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecaixa_dia = New caixa_diaDataTable()
        MyBase.Tables.Add(Me.tablecaixa_dia)
        Me.tablecaixa_detalhe = New caixa_detalheDataTable()
        MyBase.Tables.Add(Me.tablecaixa_detalhe)
        Me.tablecaixa_detalhe_outras = New caixa_detalhe_outrasDataTable()
        MyBase.Tables.Add(Me.tablecaixa_detalhe_outras)
        Me.tablecaixa_financeiro = New caixa_financeiroDataTable()
        MyBase.Tables.Add(Me.tablecaixa_financeiro)
        Me.tablecaixa_produtos = New caixa_produtosDataTable()
        MyBase.Tables.Add(Me.tablecaixa_produtos)
        Me.tablecaixa_movimento = New caixa_movimentoDataTable()
        MyBase.Tables.Add(Me.tablecaixa_movimento)
        Me.tablevenda_pagtogrupo = New venda_pagtogrupoDataTable()
        MyBase.Tables.Add(Me.tablevenda_pagtogrupo)
        Me.tablevenda_pagto = New venda_pagtoDataTable()
        MyBase.Tables.Add(Me.tablevenda_pagto)
        Me.tablepagamentos = New pagamentosDataTable()
        MyBase.Tables.Add(Me.tablepagamentos)
        Me.tablerecebimentos = New recebimentosDataTable()
        MyBase.Tables.Add(Me.tablerecebimentos)
        Me.tableoperacoes_venda = New operacoes_vendaDataTable()
        MyBase.Tables.Add(Me.tableoperacoes_venda)
        Me.tablecaixa_detalhado = New caixa_detalhadoDataTable()
        MyBase.Tables.Add(Me.tablecaixa_detalhado)
        Me.tablepagto_venda = New pagto_vendaDataTable()
        MyBase.Tables.Add(Me.tablepagto_venda)
        Me.tableestacao = New estacaoDataTable()
        MyBase.Tables.Add(Me.tableestacao)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_dia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_detalhe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_detalhe_outras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_financeiro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_produtos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_movimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_pagtogrupo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_pagto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepagamentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerecebimentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeoperacoes_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_detalhado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepagto_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestacao() As Boolean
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
