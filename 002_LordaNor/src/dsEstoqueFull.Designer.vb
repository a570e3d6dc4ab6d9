Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsEstoqueFull"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsEstoqueFull
    Inherits Global.System.Data.DataSet
    
    Private tablegrade_loja_cor As grade_loja_corDataTable
    
    Private tablemodelo_cor As modelo_corDataTable
    
    Private tableloja As lojaDataTable
    
    Private tabletamanhos_disponiveis As tamanhos_disponiveisDataTable
    
    Private tableestoque_por_modelocor_loja As estoque_por_modelocor_lojaDataTable
    
    Private tableestoquecc1 As estoquecc1DataTable
    
    Private tableestoquecc2 As estoquecc2DataTable
    
    Private tableestoquecc3 As estoquecc3DataTable
    
    Private tableestoquecc4 As estoquecc4DataTable
    
    Private tableestoquecctipo As estoquecctipoDataTable
    
    Private tabletransferenciafull As transferenciafullDataTable
    
    Private tabletransferenciafull_status As transferenciafull_statusDataTable
    
    Private tabletransferenciafull_item As transferenciafull_itemDataTable
    
    Private tabletransferenciafull_itensexibir As transferenciafull_itensexibirDataTable
    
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
            If (Not (ds.Tables("grade_loja_cor")) Is Nothing) Then
                MyBase.Tables.Add(New grade_loja_corDataTable(ds.Tables("grade_loja_cor")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("tamanhos_disponiveis")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhos_disponiveisDataTable(ds.Tables("tamanhos_disponiveis")))
            End If
            If (Not (ds.Tables("estoque_por_modelocor_loja")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_por_modelocor_lojaDataTable(ds.Tables("estoque_por_modelocor_loja")))
            End If
            If (Not (ds.Tables("estoquecc1")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc1DataTable(ds.Tables("estoquecc1")))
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
            If (Not (ds.Tables("estoquecctipo")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecctipoDataTable(ds.Tables("estoquecctipo")))
            End If
            If (Not (ds.Tables("transferenciafull")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafullDataTable(ds.Tables("transferenciafull")))
            End If
            If (Not (ds.Tables("transferenciafull_status")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafull_statusDataTable(ds.Tables("transferenciafull_status")))
            End If
            If (Not (ds.Tables("transferenciafull_item")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafull_itemDataTable(ds.Tables("transferenciafull_item")))
            End If
            If (Not (ds.Tables("transferenciafull_itensexibir")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafull_itensexibirDataTable(ds.Tables("transferenciafull_itensexibir")))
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
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grade_loja_cor() As grade_loja_corDataTable
        Get
            Return Me.tablegrade_loja_cor
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo_cor() As modelo_corDataTable
        Get
            Return Me.tablemodelo_cor
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja() As lojaDataTable
        Get
            Return Me.tableloja
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tamanhos_disponiveis() As tamanhos_disponiveisDataTable
        Get
            Return Me.tabletamanhos_disponiveis
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_por_modelocor_loja() As estoque_por_modelocor_lojaDataTable
        Get
            Return Me.tableestoque_por_modelocor_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc1() As estoquecc1DataTable
        Get
            Return Me.tableestoquecc1
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc2() As estoquecc2DataTable
        Get
            Return Me.tableestoquecc2
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc3() As estoquecc3DataTable
        Get
            Return Me.tableestoquecc3
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecc4() As estoquecc4DataTable
        Get
            Return Me.tableestoquecc4
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquecctipo() As estoquecctipoDataTable
        Get
            Return Me.tableestoquecctipo
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferenciafull() As transferenciafullDataTable
        Get
            Return Me.tabletransferenciafull
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferenciafull_status() As transferenciafull_statusDataTable
        Get
            Return Me.tabletransferenciafull_status
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferenciafull_item() As transferenciafull_itemDataTable
        Get
            Return Me.tabletransferenciafull_item
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1021:AvoidOutParameters"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferenciafull_itensexibir() As transferenciafull_itensexibirDataTable
        Get
            Return Me.tabletransferenciafull_itensexibir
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
        Dim cln As dsEstoqueFull = CType(MyBase.Clone,dsEstoqueFull)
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
            If (Not (ds.Tables("grade_loja_cor")) Is Nothing) Then
                MyBase.Tables.Add(New grade_loja_corDataTable(ds.Tables("grade_loja_cor")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("tamanhos_disponiveis")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhos_disponiveisDataTable(ds.Tables("tamanhos_disponiveis")))
            End If
            If (Not (ds.Tables("estoque_por_modelocor_loja")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_por_modelocor_lojaDataTable(ds.Tables("estoque_por_modelocor_loja")))
            End If
            If (Not (ds.Tables("estoquecc1")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecc1DataTable(ds.Tables("estoquecc1")))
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
            If (Not (ds.Tables("estoquecctipo")) Is Nothing) Then
                MyBase.Tables.Add(New estoquecctipoDataTable(ds.Tables("estoquecctipo")))
            End If
            If (Not (ds.Tables("transferenciafull")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafullDataTable(ds.Tables("transferenciafull")))
            End If
            If (Not (ds.Tables("transferenciafull_status")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafull_statusDataTable(ds.Tables("transferenciafull_status")))
            End If
            If (Not (ds.Tables("transferenciafull_item")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafull_itemDataTable(ds.Tables("transferenciafull_item")))
            End If
            If (Not (ds.Tables("transferenciafull_itensexibir")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciafull_itensexibirDataTable(ds.Tables("transferenciafull_itensexibir")))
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
        Me.tablegrade_loja_cor = CType(MyBase.Tables("grade_loja_cor"),grade_loja_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrade_loja_cor) Is Nothing) Then
                Me.tablegrade_loja_cor.InitVars
            End If
        End If
        Me.tablemodelo_cor = CType(MyBase.Tables("modelo_cor"),modelo_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor) Is Nothing) Then
                Me.tablemodelo_cor.InitVars
            End If
        End If
        Me.tableloja = CType(MyBase.Tables("loja"),lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja) Is Nothing) Then
                Me.tableloja.InitVars
            End If
        End If
        Me.tabletamanhos_disponiveis = CType(MyBase.Tables("tamanhos_disponiveis"),tamanhos_disponiveisDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanhos_disponiveis) Is Nothing) Then
                Me.tabletamanhos_disponiveis.InitVars
            End If
        End If
        Me.tableestoque_por_modelocor_loja = CType(MyBase.Tables("estoque_por_modelocor_loja"),estoque_por_modelocor_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_por_modelocor_loja) Is Nothing) Then
                Me.tableestoque_por_modelocor_loja.InitVars
            End If
        End If
        Me.tableestoquecc1 = CType(MyBase.Tables("estoquecc1"),estoquecc1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquecc1) Is Nothing) Then
                Me.tableestoquecc1.InitVars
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
        Me.tableestoquecctipo = CType(MyBase.Tables("estoquecctipo"),estoquecctipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquecctipo) Is Nothing) Then
                Me.tableestoquecctipo.InitVars
            End If
        End If
        Me.tabletransferenciafull = CType(MyBase.Tables("transferenciafull"),transferenciafullDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferenciafull) Is Nothing) Then
                Me.tabletransferenciafull.InitVars
            End If
        End If
        Me.tabletransferenciafull_status = CType(MyBase.Tables("transferenciafull_status"),transferenciafull_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferenciafull_status) Is Nothing) Then
                Me.tabletransferenciafull_status.InitVars
            End If
        End If
        Me.tabletransferenciafull_item = CType(MyBase.Tables("transferenciafull_item"),transferenciafull_itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferenciafull_item) Is Nothing) Then
                Me.tabletransferenciafull_item.InitVars
            End If
        End If
        Me.tabletransferenciafull_itensexibir = CType(MyBase.Tables("transferenciafull_itensexibir"),transferenciafull_itensexibirDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferenciafull_itensexibir) Is Nothing) Then
                Me.tabletransferenciafull_itensexibir.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsEstoqueFull"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsEstoqueFull.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablegrade_loja_cor = New grade_loja_corDataTable()
        MyBase.Tables.Add(Me.tablegrade_loja_cor)
        Me.tablemodelo_cor = New modelo_corDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor)
        Me.tableloja = New lojaDataTable()
        MyBase.Tables.Add(Me.tableloja)
        Me.tabletamanhos_disponiveis = New tamanhos_disponiveisDataTable()
        MyBase.Tables.Add(Me.tabletamanhos_disponiveis)
        Me.tableestoque_por_modelocor_loja = New estoque_por_modelocor_lojaDataTable()
        MyBase.Tables.Add(Me.tableestoque_por_modelocor_loja)
        Me.tableestoquecc1 = New estoquecc1DataTable()
        MyBase.Tables.Add(Me.tableestoquecc1)
        Me.tableestoquecc2 = New estoquecc2DataTable()
        MyBase.Tables.Add(Me.tableestoquecc2)
        Me.tableestoquecc3 = New estoquecc3DataTable()
        MyBase.Tables.Add(Me.tableestoquecc3)
        Me.tableestoquecc4 = New estoquecc4DataTable()
        MyBase.Tables.Add(Me.tableestoquecc4)
        Me.tableestoquecctipo = New estoquecctipoDataTable()
        MyBase.Tables.Add(Me.tableestoquecctipo)
        Me.tabletransferenciafull = New transferenciafullDataTable()
        MyBase.Tables.Add(Me.tabletransferenciafull)
        Me.tabletransferenciafull_status = New transferenciafull_statusDataTable()
        MyBase.Tables.Add(Me.tabletransferenciafull_status)
        Me.tabletransferenciafull_item = New transferenciafull_itemDataTable()
        MyBase.Tables.Add(Me.tabletransferenciafull_item)
        Me.tabletransferenciafull_itensexibir = New transferenciafull_itensexibirDataTable()
        MyBase.Tables.Add(Me.tabletransferenciafull_itensexibir)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegrade_loja_cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo_cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetamanhos_disponiveis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_por_modelocor_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoquecc1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoquecc2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoquecc3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoquecc4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoquecctipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferenciafull() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferenciafull_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferenciafull_item() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferenciafull_itensexibir() As Boolean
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
