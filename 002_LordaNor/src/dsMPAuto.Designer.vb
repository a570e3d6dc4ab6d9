'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMPAuto"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsMPAuto
    Inherits Global.System.Data.DataSet
    
    Private tablemp_autolojaatende As mp_autolojaatendeDataTable
    
    Private tablemp_autolojatransfere As mp_autolojatransfereDataTable
    
    Private tablemp_grafico_inicial As mp_grafico_inicialDataTable
    
    Private tablemp_grafico_tarefas As mp_grafico_tarefasDataTable
    
    Private tabletransferencia_multipla As transferencia_multiplaDataTable
    
    Private tablecor_multipla As cor_multiplaDataTable
    
    Private tablemodelo_completo As modelo_completoDataTable
    
    Private tablemp_contafull As mp_contafullDataTable
    
    Private tablelancar_estoque_full As lancar_estoque_fullDataTable
    
    Private tablemp_regracomissao As mp_regracomissaoDataTable
    
    Private tablemp_regrafrete As mp_regrafreteDataTable
    
    Private tableresultadomp As resultadompDataTable
    
    Private tablemp_tipoentregadeclaracao As mp_tipoentregadeclaracaoDataTable
    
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
            If (Not (ds.Tables("mp_autolojaatende")) Is Nothing) Then
                MyBase.Tables.Add(New mp_autolojaatendeDataTable(ds.Tables("mp_autolojaatende")))
            End If
            If (Not (ds.Tables("mp_autolojatransfere")) Is Nothing) Then
                MyBase.Tables.Add(New mp_autolojatransfereDataTable(ds.Tables("mp_autolojatransfere")))
            End If
            If (Not (ds.Tables("mp_grafico_inicial")) Is Nothing) Then
                MyBase.Tables.Add(New mp_grafico_inicialDataTable(ds.Tables("mp_grafico_inicial")))
            End If
            If (Not (ds.Tables("mp_grafico_tarefas")) Is Nothing) Then
                MyBase.Tables.Add(New mp_grafico_tarefasDataTable(ds.Tables("mp_grafico_tarefas")))
            End If
            If (Not (ds.Tables("transferencia_multipla")) Is Nothing) Then
                MyBase.Tables.Add(New transferencia_multiplaDataTable(ds.Tables("transferencia_multipla")))
            End If
            If (Not (ds.Tables("cor_multipla")) Is Nothing) Then
                MyBase.Tables.Add(New cor_multiplaDataTable(ds.Tables("cor_multipla")))
            End If
            If (Not (ds.Tables("modelo_completo")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_completoDataTable(ds.Tables("modelo_completo")))
            End If
            If (Not (ds.Tables("mp_contafull")) Is Nothing) Then
                MyBase.Tables.Add(New mp_contafullDataTable(ds.Tables("mp_contafull")))
            End If
            If (Not (ds.Tables("lancar_estoque_full")) Is Nothing) Then
                MyBase.Tables.Add(New lancar_estoque_fullDataTable(ds.Tables("lancar_estoque_full")))
            End If
            If (Not (ds.Tables("mp_regracomissao")) Is Nothing) Then
                MyBase.Tables.Add(New mp_regracomissaoDataTable(ds.Tables("mp_regracomissao")))
            End If
            If (Not (ds.Tables("mp_regrafrete")) Is Nothing) Then
                MyBase.Tables.Add(New mp_regrafreteDataTable(ds.Tables("mp_regrafrete")))
            End If
            If (Not (ds.Tables("resultadomp")) Is Nothing) Then
                MyBase.Tables.Add(New resultadompDataTable(ds.Tables("resultadomp")))
            End If
            If (Not (ds.Tables("mp_tipoentregadeclaracao")) Is Nothing) Then
                MyBase.Tables.Add(New mp_tipoentregadeclaracaoDataTable(ds.Tables("mp_tipoentregadeclaracao")))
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
    Public ReadOnly Property mp_autolojaatende() As mp_autolojaatendeDataTable
        Get
            Return Me.tablemp_autolojaatende
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_autolojatransfere() As mp_autolojatransfereDataTable
        Get
            Return Me.tablemp_autolojatransfere
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_grafico_inicial() As mp_grafico_inicialDataTable
        Get
            Return Me.tablemp_grafico_inicial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_grafico_tarefas() As mp_grafico_tarefasDataTable
        Get
            Return Me.tablemp_grafico_tarefas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferencia_multipla() As transferencia_multiplaDataTable
        Get
            Return Me.tabletransferencia_multipla
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cor_multipla() As cor_multiplaDataTable
        Get
            Return Me.tablecor_multipla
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
    Public ReadOnly Property mp_contafull() As mp_contafullDataTable
        Get
            Return Me.tablemp_contafull
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lancar_estoque_full() As lancar_estoque_fullDataTable
        Get
            Return Me.tablelancar_estoque_full
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_regracomissao() As mp_regracomissaoDataTable
        Get
            Return Me.tablemp_regracomissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_regrafrete() As mp_regrafreteDataTable
        Get
            Return Me.tablemp_regrafrete
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property resultadomp() As resultadompDataTable
        Get
            Return Me.tableresultadomp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mp_tipoentregadeclaracao() As mp_tipoentregadeclaracaoDataTable
        Get
            Return Me.tablemp_tipoentregadeclaracao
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
        Dim cln As dsMPAuto = CType(MyBase.Clone,dsMPAuto)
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
            If (Not (ds.Tables("mp_autolojaatende")) Is Nothing) Then
                MyBase.Tables.Add(New mp_autolojaatendeDataTable(ds.Tables("mp_autolojaatende")))
            End If
            If (Not (ds.Tables("mp_autolojatransfere")) Is Nothing) Then
                MyBase.Tables.Add(New mp_autolojatransfereDataTable(ds.Tables("mp_autolojatransfere")))
            End If
            If (Not (ds.Tables("mp_grafico_inicial")) Is Nothing) Then
                MyBase.Tables.Add(New mp_grafico_inicialDataTable(ds.Tables("mp_grafico_inicial")))
            End If
            If (Not (ds.Tables("mp_grafico_tarefas")) Is Nothing) Then
                MyBase.Tables.Add(New mp_grafico_tarefasDataTable(ds.Tables("mp_grafico_tarefas")))
            End If
            If (Not (ds.Tables("transferencia_multipla")) Is Nothing) Then
                MyBase.Tables.Add(New transferencia_multiplaDataTable(ds.Tables("transferencia_multipla")))
            End If
            If (Not (ds.Tables("cor_multipla")) Is Nothing) Then
                MyBase.Tables.Add(New cor_multiplaDataTable(ds.Tables("cor_multipla")))
            End If
            If (Not (ds.Tables("modelo_completo")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_completoDataTable(ds.Tables("modelo_completo")))
            End If
            If (Not (ds.Tables("mp_contafull")) Is Nothing) Then
                MyBase.Tables.Add(New mp_contafullDataTable(ds.Tables("mp_contafull")))
            End If
            If (Not (ds.Tables("lancar_estoque_full")) Is Nothing) Then
                MyBase.Tables.Add(New lancar_estoque_fullDataTable(ds.Tables("lancar_estoque_full")))
            End If
            If (Not (ds.Tables("mp_regracomissao")) Is Nothing) Then
                MyBase.Tables.Add(New mp_regracomissaoDataTable(ds.Tables("mp_regracomissao")))
            End If
            If (Not (ds.Tables("mp_regrafrete")) Is Nothing) Then
                MyBase.Tables.Add(New mp_regrafreteDataTable(ds.Tables("mp_regrafrete")))
            End If
            If (Not (ds.Tables("resultadomp")) Is Nothing) Then
                MyBase.Tables.Add(New resultadompDataTable(ds.Tables("resultadomp")))
            End If
            If (Not (ds.Tables("mp_tipoentregadeclaracao")) Is Nothing) Then
                MyBase.Tables.Add(New mp_tipoentregadeclaracaoDataTable(ds.Tables("mp_tipoentregadeclaracao")))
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
        Me.tablemp_autolojaatende = CType(MyBase.Tables("mp_autolojaatende"),mp_autolojaatendeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_autolojaatende) Is Nothing) Then
                Me.tablemp_autolojaatende.InitVars
            End If
        End If
        Me.tablemp_autolojatransfere = CType(MyBase.Tables("mp_autolojatransfere"),mp_autolojatransfereDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_autolojatransfere) Is Nothing) Then
                Me.tablemp_autolojatransfere.InitVars
            End If
        End If
        Me.tablemp_grafico_inicial = CType(MyBase.Tables("mp_grafico_inicial"),mp_grafico_inicialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_grafico_inicial) Is Nothing) Then
                Me.tablemp_grafico_inicial.InitVars
            End If
        End If
        Me.tablemp_grafico_tarefas = CType(MyBase.Tables("mp_grafico_tarefas"),mp_grafico_tarefasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_grafico_tarefas) Is Nothing) Then
                Me.tablemp_grafico_tarefas.InitVars
            End If
        End If
        Me.tabletransferencia_multipla = CType(MyBase.Tables("transferencia_multipla"),transferencia_multiplaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferencia_multipla) Is Nothing) Then
                Me.tabletransferencia_multipla.InitVars
            End If
        End If
        Me.tablecor_multipla = CType(MyBase.Tables("cor_multipla"),cor_multiplaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecor_multipla) Is Nothing) Then
                Me.tablecor_multipla.InitVars
            End If
        End If
        Me.tablemodelo_completo = CType(MyBase.Tables("modelo_completo"),modelo_completoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_completo) Is Nothing) Then
                Me.tablemodelo_completo.InitVars
            End If
        End If
        Me.tablemp_contafull = CType(MyBase.Tables("mp_contafull"),mp_contafullDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_contafull) Is Nothing) Then
                Me.tablemp_contafull.InitVars
            End If
        End If
        Me.tablelancar_estoque_full = CType(MyBase.Tables("lancar_estoque_full"),lancar_estoque_fullDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelancar_estoque_full) Is Nothing) Then
                Me.tablelancar_estoque_full.InitVars
            End If
        End If
        Me.tablemp_regracomissao = CType(MyBase.Tables("mp_regracomissao"),mp_regracomissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_regracomissao) Is Nothing) Then
                Me.tablemp_regracomissao.InitVars
            End If
        End If
        Me.tablemp_regrafrete = CType(MyBase.Tables("mp_regrafrete"),mp_regrafreteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_regrafrete) Is Nothing) Then
                Me.tablemp_regrafrete.InitVars
            End If
        End If
        Me.tableresultadomp = CType(MyBase.Tables("resultadomp"),resultadompDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresultadomp) Is Nothing) Then
                Me.tableresultadomp.InitVars
            End If
        End If
        Me.tablemp_tipoentregadeclaracao = CType(MyBase.Tables("mp_tipoentregadeclaracao"),mp_tipoentregadeclaracaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemp_tipoentregadeclaracao) Is Nothing) Then
                Me.tablemp_tipoentregadeclaracao.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMPAuto"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMPAuto.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablemp_autolojaatende = New mp_autolojaatendeDataTable()
        MyBase.Tables.Add(Me.tablemp_autolojaatende)
        Me.tablemp_autolojatransfere = New mp_autolojatransfereDataTable()
        MyBase.Tables.Add(Me.tablemp_autolojatransfere)
        Me.tablemp_grafico_inicial = New mp_grafico_inicialDataTable()
        MyBase.Tables.Add(Me.tablemp_grafico_inicial)
        Me.tablemp_grafico_tarefas = New mp_grafico_tarefasDataTable()
        MyBase.Tables.Add(Me.tablemp_grafico_tarefas)
        Me.tabletransferencia_multipla = New transferencia_multiplaDataTable()
        MyBase.Tables.Add(Me.tabletransferencia_multipla)
        Me.tablecor_multipla = New cor_multiplaDataTable()
        MyBase.Tables.Add(Me.tablecor_multipla)
        Me.tablemodelo_completo = New modelo_completoDataTable()
        MyBase.Tables.Add(Me.tablemodelo_completo)
        Me.tablemp_contafull = New mp_contafullDataTable()
        MyBase.Tables.Add(Me.tablemp_contafull)
        Me.tablelancar_estoque_full = New lancar_estoque_fullDataTable()
        MyBase.Tables.Add(Me.tablelancar_estoque_full)
        Me.tablemp_regracomissao = New mp_regracomissaoDataTable()
        MyBase.Tables.Add(Me.tablemp_regracomissao)
        Me.tablemp_regrafrete = New mp_regrafreteDataTable()
        MyBase.Tables.Add(Me.tablemp_regrafrete)
        Me.tableresultadomp = New resultadompDataTable()
        MyBase.Tables.Add(Me.tableresultadomp)
        Me.tablemp_tipoentregadeclaracao = New mp_tipoentregadeclaracaoDataTable()
        MyBase.Tables.Add(Me.tablemp_tipoentregadeclaracao)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_autolojaatende() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_autolojatransfere() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_grafico_inicial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_grafico_tarefas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferencia_multipla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecor_multipla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo_completo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_contafull() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelancar_estoque_full() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_regracomissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_regrafrete() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeresultadomp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemp_tipoentregadeclaracao() As Boolean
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
