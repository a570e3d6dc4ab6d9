'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsFolha"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsFolha
    Inherits Global.System.Data.DataSet
    
    Private tablefunc_feriadocab As func_feriadocabDataTable
    
    Private tablefunc_feriadodet As func_feriadodetDataTable
    
    Private tableloja_marcar As loja_marcarDataTable
    
    Private tablefunc_hrextra As func_hrextraDataTable
    
    Private tablecomissoes As comissoesDataTable
    
    Private tableconsulta_horaextra As consulta_horaextraDataTable
    
    Private tablelancar_vale As lancar_valeDataTable
    
    Private tabletiporecibopagto As tiporecibopagtoDataTable
    
    Private tablefechamento_recibo As fechamento_reciboDataTable
    
    Private tablelancar_13salario As lancar_13salarioDataTable
    
    Private tableeditar_recibo As editar_reciboDataTable
    
    Private tableimprecibo As impreciboDataTable
    
    Private tablerptReciboCab As rptReciboCabDataTable
    
    Private tablerptReciboDet As rptReciboDetDataTable
    
    Private tableliberar_impressao As liberar_impressaoDataTable
    
    Private tablemeses As mesesDataTable
    
    Private tablecapa_loja As capa_lojaDataTable
    
    Private tabledespesas As despesasDataTable
    
    Private relationrptReciboCab_rptReciboDet As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            If (Not (ds.Tables("func_feriadocab")) Is Nothing) Then
                MyBase.Tables.Add(New func_feriadocabDataTable(ds.Tables("func_feriadocab")))
            End If
            If (Not (ds.Tables("func_feriadodet")) Is Nothing) Then
                MyBase.Tables.Add(New func_feriadodetDataTable(ds.Tables("func_feriadodet")))
            End If
            If (Not (ds.Tables("loja_marcar")) Is Nothing) Then
                MyBase.Tables.Add(New loja_marcarDataTable(ds.Tables("loja_marcar")))
            End If
            If (Not (ds.Tables("func_hrextra")) Is Nothing) Then
                MyBase.Tables.Add(New func_hrextraDataTable(ds.Tables("func_hrextra")))
            End If
            If (Not (ds.Tables("comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesDataTable(ds.Tables("comissoes")))
            End If
            If (Not (ds.Tables("consulta_horaextra")) Is Nothing) Then
                MyBase.Tables.Add(New consulta_horaextraDataTable(ds.Tables("consulta_horaextra")))
            End If
            If (Not (ds.Tables("lancar_vale")) Is Nothing) Then
                MyBase.Tables.Add(New lancar_valeDataTable(ds.Tables("lancar_vale")))
            End If
            If (Not (ds.Tables("tiporecibopagto")) Is Nothing) Then
                MyBase.Tables.Add(New tiporecibopagtoDataTable(ds.Tables("tiporecibopagto")))
            End If
            If (Not (ds.Tables("fechamento_recibo")) Is Nothing) Then
                MyBase.Tables.Add(New fechamento_reciboDataTable(ds.Tables("fechamento_recibo")))
            End If
            If (Not (ds.Tables("lancar_13salario")) Is Nothing) Then
                MyBase.Tables.Add(New lancar_13salarioDataTable(ds.Tables("lancar_13salario")))
            End If
            If (Not (ds.Tables("editar_recibo")) Is Nothing) Then
                MyBase.Tables.Add(New editar_reciboDataTable(ds.Tables("editar_recibo")))
            End If
            If (Not (ds.Tables("imprecibo")) Is Nothing) Then
                MyBase.Tables.Add(New impreciboDataTable(ds.Tables("imprecibo")))
            End If
            If (Not (ds.Tables("rptReciboCab")) Is Nothing) Then
                MyBase.Tables.Add(New rptReciboCabDataTable(ds.Tables("rptReciboCab")))
            End If
            If (Not (ds.Tables("rptReciboDet")) Is Nothing) Then
                MyBase.Tables.Add(New rptReciboDetDataTable(ds.Tables("rptReciboDet")))
            End If
            If (Not (ds.Tables("liberar_impressao")) Is Nothing) Then
                MyBase.Tables.Add(New liberar_impressaoDataTable(ds.Tables("liberar_impressao")))
            End If
            If (Not (ds.Tables("meses")) Is Nothing) Then
                MyBase.Tables.Add(New mesesDataTable(ds.Tables("meses")))
            End If
            If (Not (ds.Tables("capa_loja")) Is Nothing) Then
                MyBase.Tables.Add(New capa_lojaDataTable(ds.Tables("capa_loja")))
            End If
            If (Not (ds.Tables("despesas")) Is Nothing) Then
                MyBase.Tables.Add(New despesasDataTable(ds.Tables("despesas")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property func_feriadocab() As func_feriadocabDataTable
        Get
            Return Me.tablefunc_feriadocab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property func_feriadodet() As func_feriadodetDataTable
        Get
            Return Me.tablefunc_feriadodet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja_marcar() As loja_marcarDataTable
        Get
            Return Me.tableloja_marcar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property func_hrextra() As func_hrextraDataTable
        Get
            Return Me.tablefunc_hrextra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoes() As comissoesDataTable
        Get
            Return Me.tablecomissoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property consulta_horaextra() As consulta_horaextraDataTable
        Get
            Return Me.tableconsulta_horaextra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lancar_vale() As lancar_valeDataTable
        Get
            Return Me.tablelancar_vale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiporecibopagto() As tiporecibopagtoDataTable
        Get
            Return Me.tabletiporecibopagto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fechamento_recibo() As fechamento_reciboDataTable
        Get
            Return Me.tablefechamento_recibo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lancar_13salario() As lancar_13salarioDataTable
        Get
            Return Me.tablelancar_13salario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property editar_recibo() As editar_reciboDataTable
        Get
            Return Me.tableeditar_recibo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property imprecibo() As impreciboDataTable
        Get
            Return Me.tableimprecibo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptReciboCab() As rptReciboCabDataTable
        Get
            Return Me.tablerptReciboCab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptReciboDet() As rptReciboDetDataTable
        Get
            Return Me.tablerptReciboDet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property liberar_impressao() As liberar_impressaoDataTable
        Get
            Return Me.tableliberar_impressao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property meses() As mesesDataTable
        Get
            Return Me.tablemeses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property capa_loja() As capa_lojaDataTable
        Get
            Return Me.tablecapa_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property despesas() As despesasDataTable
        Get
            Return Me.tabledespesas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsFolha = CType(MyBase.Clone,dsFolha)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("func_feriadocab")) Is Nothing) Then
                MyBase.Tables.Add(New func_feriadocabDataTable(ds.Tables("func_feriadocab")))
            End If
            If (Not (ds.Tables("func_feriadodet")) Is Nothing) Then
                MyBase.Tables.Add(New func_feriadodetDataTable(ds.Tables("func_feriadodet")))
            End If
            If (Not (ds.Tables("loja_marcar")) Is Nothing) Then
                MyBase.Tables.Add(New loja_marcarDataTable(ds.Tables("loja_marcar")))
            End If
            If (Not (ds.Tables("func_hrextra")) Is Nothing) Then
                MyBase.Tables.Add(New func_hrextraDataTable(ds.Tables("func_hrextra")))
            End If
            If (Not (ds.Tables("comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesDataTable(ds.Tables("comissoes")))
            End If
            If (Not (ds.Tables("consulta_horaextra")) Is Nothing) Then
                MyBase.Tables.Add(New consulta_horaextraDataTable(ds.Tables("consulta_horaextra")))
            End If
            If (Not (ds.Tables("lancar_vale")) Is Nothing) Then
                MyBase.Tables.Add(New lancar_valeDataTable(ds.Tables("lancar_vale")))
            End If
            If (Not (ds.Tables("tiporecibopagto")) Is Nothing) Then
                MyBase.Tables.Add(New tiporecibopagtoDataTable(ds.Tables("tiporecibopagto")))
            End If
            If (Not (ds.Tables("fechamento_recibo")) Is Nothing) Then
                MyBase.Tables.Add(New fechamento_reciboDataTable(ds.Tables("fechamento_recibo")))
            End If
            If (Not (ds.Tables("lancar_13salario")) Is Nothing) Then
                MyBase.Tables.Add(New lancar_13salarioDataTable(ds.Tables("lancar_13salario")))
            End If
            If (Not (ds.Tables("editar_recibo")) Is Nothing) Then
                MyBase.Tables.Add(New editar_reciboDataTable(ds.Tables("editar_recibo")))
            End If
            If (Not (ds.Tables("imprecibo")) Is Nothing) Then
                MyBase.Tables.Add(New impreciboDataTable(ds.Tables("imprecibo")))
            End If
            If (Not (ds.Tables("rptReciboCab")) Is Nothing) Then
                MyBase.Tables.Add(New rptReciboCabDataTable(ds.Tables("rptReciboCab")))
            End If
            If (Not (ds.Tables("rptReciboDet")) Is Nothing) Then
                MyBase.Tables.Add(New rptReciboDetDataTable(ds.Tables("rptReciboDet")))
            End If
            If (Not (ds.Tables("liberar_impressao")) Is Nothing) Then
                MyBase.Tables.Add(New liberar_impressaoDataTable(ds.Tables("liberar_impressao")))
            End If
            If (Not (ds.Tables("meses")) Is Nothing) Then
                MyBase.Tables.Add(New mesesDataTable(ds.Tables("meses")))
            End If
            If (Not (ds.Tables("capa_loja")) Is Nothing) Then
                MyBase.Tables.Add(New capa_lojaDataTable(ds.Tables("capa_loja")))
            End If
            If (Not (ds.Tables("despesas")) Is Nothing) Then
                MyBase.Tables.Add(New despesasDataTable(ds.Tables("despesas")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablefunc_feriadocab = CType(MyBase.Tables("func_feriadocab"),func_feriadocabDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefunc_feriadocab) Is Nothing) Then
                Me.tablefunc_feriadocab.InitVars
            End If
        End If
        Me.tablefunc_feriadodet = CType(MyBase.Tables("func_feriadodet"),func_feriadodetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefunc_feriadodet) Is Nothing) Then
                Me.tablefunc_feriadodet.InitVars
            End If
        End If
        Me.tableloja_marcar = CType(MyBase.Tables("loja_marcar"),loja_marcarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja_marcar) Is Nothing) Then
                Me.tableloja_marcar.InitVars
            End If
        End If
        Me.tablefunc_hrextra = CType(MyBase.Tables("func_hrextra"),func_hrextraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefunc_hrextra) Is Nothing) Then
                Me.tablefunc_hrextra.InitVars
            End If
        End If
        Me.tablecomissoes = CType(MyBase.Tables("comissoes"),comissoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoes) Is Nothing) Then
                Me.tablecomissoes.InitVars
            End If
        End If
        Me.tableconsulta_horaextra = CType(MyBase.Tables("consulta_horaextra"),consulta_horaextraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconsulta_horaextra) Is Nothing) Then
                Me.tableconsulta_horaextra.InitVars
            End If
        End If
        Me.tablelancar_vale = CType(MyBase.Tables("lancar_vale"),lancar_valeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelancar_vale) Is Nothing) Then
                Me.tablelancar_vale.InitVars
            End If
        End If
        Me.tabletiporecibopagto = CType(MyBase.Tables("tiporecibopagto"),tiporecibopagtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiporecibopagto) Is Nothing) Then
                Me.tabletiporecibopagto.InitVars
            End If
        End If
        Me.tablefechamento_recibo = CType(MyBase.Tables("fechamento_recibo"),fechamento_reciboDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefechamento_recibo) Is Nothing) Then
                Me.tablefechamento_recibo.InitVars
            End If
        End If
        Me.tablelancar_13salario = CType(MyBase.Tables("lancar_13salario"),lancar_13salarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelancar_13salario) Is Nothing) Then
                Me.tablelancar_13salario.InitVars
            End If
        End If
        Me.tableeditar_recibo = CType(MyBase.Tables("editar_recibo"),editar_reciboDataTable)
        If (initTable = true) Then
            If (Not (Me.tableeditar_recibo) Is Nothing) Then
                Me.tableeditar_recibo.InitVars
            End If
        End If
        Me.tableimprecibo = CType(MyBase.Tables("imprecibo"),impreciboDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimprecibo) Is Nothing) Then
                Me.tableimprecibo.InitVars
            End If
        End If
        Me.tablerptReciboCab = CType(MyBase.Tables("rptReciboCab"),rptReciboCabDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptReciboCab) Is Nothing) Then
                Me.tablerptReciboCab.InitVars
            End If
        End If
        Me.tablerptReciboDet = CType(MyBase.Tables("rptReciboDet"),rptReciboDetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptReciboDet) Is Nothing) Then
                Me.tablerptReciboDet.InitVars
            End If
        End If
        Me.tableliberar_impressao = CType(MyBase.Tables("liberar_impressao"),liberar_impressaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableliberar_impressao) Is Nothing) Then
                Me.tableliberar_impressao.InitVars
            End If
        End If
        Me.tablemeses = CType(MyBase.Tables("meses"),mesesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemeses) Is Nothing) Then
                Me.tablemeses.InitVars
            End If
        End If
        Me.tablecapa_loja = CType(MyBase.Tables("capa_loja"),capa_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecapa_loja) Is Nothing) Then
                Me.tablecapa_loja.InitVars
            End If
        End If
        Me.tabledespesas = CType(MyBase.Tables("despesas"),despesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledespesas) Is Nothing) Then
                Me.tabledespesas.InitVars
            End If
        End If
        Me.relationrptReciboCab_rptReciboDet = Me.Relations("rptReciboCab_rptReciboDet")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsFolha"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsFolha.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefunc_feriadocab = New func_feriadocabDataTable()
        MyBase.Tables.Add(Me.tablefunc_feriadocab)
        Me.tablefunc_feriadodet = New func_feriadodetDataTable()
        MyBase.Tables.Add(Me.tablefunc_feriadodet)
        Me.tableloja_marcar = New loja_marcarDataTable()
        MyBase.Tables.Add(Me.tableloja_marcar)
        Me.tablefunc_hrextra = New func_hrextraDataTable()
        MyBase.Tables.Add(Me.tablefunc_hrextra)
        Me.tablecomissoes = New comissoesDataTable()
        MyBase.Tables.Add(Me.tablecomissoes)
        Me.tableconsulta_horaextra = New consulta_horaextraDataTable()
        MyBase.Tables.Add(Me.tableconsulta_horaextra)
        Me.tablelancar_vale = New lancar_valeDataTable()
        MyBase.Tables.Add(Me.tablelancar_vale)
        Me.tabletiporecibopagto = New tiporecibopagtoDataTable()
        MyBase.Tables.Add(Me.tabletiporecibopagto)
        Me.tablefechamento_recibo = New fechamento_reciboDataTable()
        MyBase.Tables.Add(Me.tablefechamento_recibo)
        Me.tablelancar_13salario = New lancar_13salarioDataTable()
        MyBase.Tables.Add(Me.tablelancar_13salario)
        Me.tableeditar_recibo = New editar_reciboDataTable()
        MyBase.Tables.Add(Me.tableeditar_recibo)
        Me.tableimprecibo = New impreciboDataTable()
        MyBase.Tables.Add(Me.tableimprecibo)
        Me.tablerptReciboCab = New rptReciboCabDataTable()
        MyBase.Tables.Add(Me.tablerptReciboCab)
        Me.tablerptReciboDet = New rptReciboDetDataTable()
        MyBase.Tables.Add(Me.tablerptReciboDet)
        Me.tableliberar_impressao = New liberar_impressaoDataTable()
        MyBase.Tables.Add(Me.tableliberar_impressao)
        Me.tablemeses = New mesesDataTable()
        MyBase.Tables.Add(Me.tablemeses)
        Me.tablecapa_loja = New capa_lojaDataTable()
        MyBase.Tables.Add(Me.tablecapa_loja)
        Me.tabledespesas = New despesasDataTable()
        MyBase.Tables.Add(Me.tabledespesas)
        Me.relationrptReciboCab_rptReciboDet = New Global.System.Data.DataRelation("rptReciboCab_rptReciboDet", New Global.System.Data.DataColumn() {Me.tablerptReciboCab.codfuncColumn}, New Global.System.Data.DataColumn() {Me.tablerptReciboDet.codfuncColumn}, false)
        Me.Relations.Add(Me.relationrptReciboCab_rptReciboDet)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializefunc_feriadocab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializefunc_feriadodet() As Boolean
        Return false
    End Function
    
End Class
