Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInventario"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInventario
    Inherits Global.System.Data.DataSet
    
    Private tablediferencas_inventario As diferencas_inventarioDataTable
    
    Private tablerelacao_inventarios As relacao_inventariosDataTable
    
    Private tableleitura As leituraDataTable
    
    Private tableagrupado As agrupadoDataTable
    
    Private tablemodelos_inventario_unb As modelos_inventario_unbDataTable
    
    Private tablediferencas As diferencasDataTable
    
    Private tableinventario_config As inventario_configDataTable
    
    Private tablemodelos_com_estoque As modelos_com_estoqueDataTable
    
    Private tablearquivos As arquivosDataTable
    
    Private tableinventario_um_modelo As inventario_um_modeloDataTable
    
    Private tableinventario_sortido As inventario_sortidoDataTable
    
    Private tablemodelos_inventario As modelos_inventarioDataTable
    
    Private tablemovimento As movimentoDataTable
    
    Private tableinventario_online As inventario_onlineDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("diferencas_inventario")) Is Nothing) Then
                MyBase.Tables.Add(New diferencas_inventarioDataTable(ds.Tables("diferencas_inventario")))
            End If
            If (Not (ds.Tables("relacao_inventarios")) Is Nothing) Then
                MyBase.Tables.Add(New relacao_inventariosDataTable(ds.Tables("relacao_inventarios")))
            End If
            If (Not (ds.Tables("leitura")) Is Nothing) Then
                MyBase.Tables.Add(New leituraDataTable(ds.Tables("leitura")))
            End If
            If (Not (ds.Tables("agrupado")) Is Nothing) Then
                MyBase.Tables.Add(New agrupadoDataTable(ds.Tables("agrupado")))
            End If
            If (Not (ds.Tables("modelos_inventario_unb")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_inventario_unbDataTable(ds.Tables("modelos_inventario_unb")))
            End If
            If (Not (ds.Tables("diferencas")) Is Nothing) Then
                MyBase.Tables.Add(New diferencasDataTable(ds.Tables("diferencas")))
            End If
            If (Not (ds.Tables("inventario_config")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_configDataTable(ds.Tables("inventario_config")))
            End If
            If (Not (ds.Tables("modelos_com_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_com_estoqueDataTable(ds.Tables("modelos_com_estoque")))
            End If
            If (Not (ds.Tables("arquivos")) Is Nothing) Then
                MyBase.Tables.Add(New arquivosDataTable(ds.Tables("arquivos")))
            End If
            If (Not (ds.Tables("inventario_um_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_um_modeloDataTable(ds.Tables("inventario_um_modelo")))
            End If
            If (Not (ds.Tables("inventario_sortido")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_sortidoDataTable(ds.Tables("inventario_sortido")))
            End If
            If (Not (ds.Tables("modelos_inventario")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_inventarioDataTable(ds.Tables("modelos_inventario")))
            End If
            If (Not (ds.Tables("movimento")) Is Nothing) Then
                MyBase.Tables.Add(New movimentoDataTable(ds.Tables("movimento")))
            End If
            If (Not (ds.Tables("inventario_online")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_onlineDataTable(ds.Tables("inventario_online")))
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
    Public ReadOnly Property diferencas_inventario() As diferencas_inventarioDataTable
        Get
            Return Me.tablediferencas_inventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relacao_inventarios() As relacao_inventariosDataTable
        Get
            Return Me.tablerelacao_inventarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property leitura() As leituraDataTable
        Get
            Return Me.tableleitura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property agrupado() As agrupadoDataTable
        Get
            Return Me.tableagrupado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelos_inventario_unb() As modelos_inventario_unbDataTable
        Get
            Return Me.tablemodelos_inventario_unb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property diferencas() As diferencasDataTable
        Get
            Return Me.tablediferencas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inventario_config() As inventario_configDataTable
        Get
            Return Me.tableinventario_config
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelos_com_estoque() As modelos_com_estoqueDataTable
        Get
            Return Me.tablemodelos_com_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property arquivos() As arquivosDataTable
        Get
            Return Me.tablearquivos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inventario_um_modelo() As inventario_um_modeloDataTable
        Get
            Return Me.tableinventario_um_modelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inventario_sortido() As inventario_sortidoDataTable
        Get
            Return Me.tableinventario_sortido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelos_inventario() As modelos_inventarioDataTable
        Get
            Return Me.tablemodelos_inventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property movimento() As movimentoDataTable
        Get
            Return Me.tablemovimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inventario_online() As inventario_onlineDataTable
        Get
            Return Me.tableinventario_online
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
        Dim cln As dsInventario = CType(MyBase.Clone,dsInventario)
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
            If (Not (ds.Tables("diferencas_inventario")) Is Nothing) Then
                MyBase.Tables.Add(New diferencas_inventarioDataTable(ds.Tables("diferencas_inventario")))
            End If
            If (Not (ds.Tables("relacao_inventarios")) Is Nothing) Then
                MyBase.Tables.Add(New relacao_inventariosDataTable(ds.Tables("relacao_inventarios")))
            End If
            If (Not (ds.Tables("leitura")) Is Nothing) Then
                MyBase.Tables.Add(New leituraDataTable(ds.Tables("leitura")))
            End If
            If (Not (ds.Tables("agrupado")) Is Nothing) Then
                MyBase.Tables.Add(New agrupadoDataTable(ds.Tables("agrupado")))
            End If
            If (Not (ds.Tables("modelos_inventario_unb")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_inventario_unbDataTable(ds.Tables("modelos_inventario_unb")))
            End If
            If (Not (ds.Tables("diferencas")) Is Nothing) Then
                MyBase.Tables.Add(New diferencasDataTable(ds.Tables("diferencas")))
            End If
            If (Not (ds.Tables("inventario_config")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_configDataTable(ds.Tables("inventario_config")))
            End If
            If (Not (ds.Tables("modelos_com_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_com_estoqueDataTable(ds.Tables("modelos_com_estoque")))
            End If
            If (Not (ds.Tables("arquivos")) Is Nothing) Then
                MyBase.Tables.Add(New arquivosDataTable(ds.Tables("arquivos")))
            End If
            If (Not (ds.Tables("inventario_um_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_um_modeloDataTable(ds.Tables("inventario_um_modelo")))
            End If
            If (Not (ds.Tables("inventario_sortido")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_sortidoDataTable(ds.Tables("inventario_sortido")))
            End If
            If (Not (ds.Tables("modelos_inventario")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_inventarioDataTable(ds.Tables("modelos_inventario")))
            End If
            If (Not (ds.Tables("movimento")) Is Nothing) Then
                MyBase.Tables.Add(New movimentoDataTable(ds.Tables("movimento")))
            End If
            If (Not (ds.Tables("inventario_online")) Is Nothing) Then
                MyBase.Tables.Add(New inventario_onlineDataTable(ds.Tables("inventario_online")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablediferencas_inventario = CType(MyBase.Tables("diferencas_inventario"),diferencas_inventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablediferencas_inventario) Is Nothing) Then
                Me.tablediferencas_inventario.InitVars
            End If
        End If
        Me.tablerelacao_inventarios = CType(MyBase.Tables("relacao_inventarios"),relacao_inventariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelacao_inventarios) Is Nothing) Then
                Me.tablerelacao_inventarios.InitVars
            End If
        End If
        Me.tableleitura = CType(MyBase.Tables("leitura"),leituraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableleitura) Is Nothing) Then
                Me.tableleitura.InitVars
            End If
        End If
        Me.tableagrupado = CType(MyBase.Tables("agrupado"),agrupadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagrupado) Is Nothing) Then
                Me.tableagrupado.InitVars
            End If
        End If
        Me.tablemodelos_inventario_unb = CType(MyBase.Tables("modelos_inventario_unb"),modelos_inventario_unbDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelos_inventario_unb) Is Nothing) Then
                Me.tablemodelos_inventario_unb.InitVars
            End If
        End If
        Me.tablediferencas = CType(MyBase.Tables("diferencas"),diferencasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablediferencas) Is Nothing) Then
                Me.tablediferencas.InitVars
            End If
        End If
        Me.tableinventario_config = CType(MyBase.Tables("inventario_config"),inventario_configDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventario_config) Is Nothing) Then
                Me.tableinventario_config.InitVars
            End If
        End If
        Me.tablemodelos_com_estoque = CType(MyBase.Tables("modelos_com_estoque"),modelos_com_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelos_com_estoque) Is Nothing) Then
                Me.tablemodelos_com_estoque.InitVars
            End If
        End If
        Me.tablearquivos = CType(MyBase.Tables("arquivos"),arquivosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearquivos) Is Nothing) Then
                Me.tablearquivos.InitVars
            End If
        End If
        Me.tableinventario_um_modelo = CType(MyBase.Tables("inventario_um_modelo"),inventario_um_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventario_um_modelo) Is Nothing) Then
                Me.tableinventario_um_modelo.InitVars
            End If
        End If
        Me.tableinventario_sortido = CType(MyBase.Tables("inventario_sortido"),inventario_sortidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventario_sortido) Is Nothing) Then
                Me.tableinventario_sortido.InitVars
            End If
        End If
        Me.tablemodelos_inventario = CType(MyBase.Tables("modelos_inventario"),modelos_inventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelos_inventario) Is Nothing) Then
                Me.tablemodelos_inventario.InitVars
            End If
        End If
        Me.tablemovimento = CType(MyBase.Tables("movimento"),movimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemovimento) Is Nothing) Then
                Me.tablemovimento.InitVars
            End If
        End If
        Me.tableinventario_online = CType(MyBase.Tables("inventario_online"),inventario_onlineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventario_online) Is Nothing) Then
                Me.tableinventario_online.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsInventario"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsInventario.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablediferencas_inventario = New diferencas_inventarioDataTable
        MyBase.Tables.Add(Me.tablediferencas_inventario)
        Me.tablerelacao_inventarios = New relacao_inventariosDataTable
        MyBase.Tables.Add(Me.tablerelacao_inventarios)
        Me.tableleitura = New leituraDataTable
        MyBase.Tables.Add(Me.tableleitura)
        Me.tableagrupado = New agrupadoDataTable
        MyBase.Tables.Add(Me.tableagrupado)
        Me.tablemodelos_inventario_unb = New modelos_inventario_unbDataTable
        MyBase.Tables.Add(Me.tablemodelos_inventario_unb)
        Me.tablediferencas = New diferencasDataTable
        MyBase.Tables.Add(Me.tablediferencas)
        Me.tableinventario_config = New inventario_configDataTable
        MyBase.Tables.Add(Me.tableinventario_config)
        Me.tablemodelos_com_estoque = New modelos_com_estoqueDataTable
        MyBase.Tables.Add(Me.tablemodelos_com_estoque)
        Me.tablearquivos = New arquivosDataTable
        MyBase.Tables.Add(Me.tablearquivos)
        Me.tableinventario_um_modelo = New inventario_um_modeloDataTable
        MyBase.Tables.Add(Me.tableinventario_um_modelo)
        Me.tableinventario_sortido = New inventario_sortidoDataTable
        MyBase.Tables.Add(Me.tableinventario_sortido)
        Me.tablemodelos_inventario = New modelos_inventarioDataTable
        MyBase.Tables.Add(Me.tablemodelos_inventario)
        Me.tablemovimento = New movimentoDataTable
        MyBase.Tables.Add(Me.tablemovimento)
        Me.tableinventario_online = New inventario_onlineDataTable
        MyBase.Tables.Add(Me.tableinventario_online)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializediferencas_inventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerelacao_inventarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeleitura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeagrupado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelos_inventario_unb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializediferencas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeinventario_config() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelos_com_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializearquivos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeinventario_um_modelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeinventario_sortido() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelos_inventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemovimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeinventario_online() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsInventario = New dsInventario
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
