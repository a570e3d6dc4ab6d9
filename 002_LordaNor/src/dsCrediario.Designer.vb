Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCrediario"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet
    
    Private tableclientes As clientesDataTable
    
    Private tableclientes_tiporesidencia As clientes_tiporesidenciaDataTable
    
    Private tableclientes_escolaridade As clientes_escolaridadeDataTable
    
    Private tableclientes_nacionalidade As clientes_nacionalidadeDataTable
    
    Private tablecompleta_cep As completa_cepDataTable
    
    Private tableclientes_enderecos As clientes_enderecosDataTable
    
    Private tablea_endereco As a_enderecoDataTable
    
    Private tablea_fone As a_foneDataTable
    
    Private tableclientes_fones As clientes_fonesDataTable
    
    Private tableclientes_internet As clientes_internetDataTable
    
    Private tableclientes_renda As clientes_rendaDataTable
    
    Private tableclientes_tiporenda As clientes_tiporendaDataTable
    
    Private tableclientes_tipocomprovarenda As clientes_tipocomprovarendaDataTable
    
    Private tableclientes_tipotrabalho As clientes_tipotrabalhoDataTable
    
    Private tablecred_faixascore As cred_faixascoreDataTable
    
    Private tablecred_aumentoliquidacao As cred_aumentoliquidacaoDataTable
    
    Private tablecred_planos As cred_planosDataTable
    
    Private tableloja As lojaDataTable
    
    Private tablecred_faixasrenda As cred_faixasrendaDataTable
    
    Private tableanalise_campos As analise_camposDataTable
    
    Private tableclientes_statuscrediario As clientes_statuscrediarioDataTable
    
    Private tablecred_analise As cred_analiseDataTable
    
    Private tablecred_origem As cred_origemDataTable
    
    Private tablecred_planosc As cred_planoscDataTable
    
    Private tablecred_planoss As cred_planossDataTable
    
    Private tablecred_parametros As cred_parametrosDataTable
    
    Private tablecred_faixajuros As cred_faixajurosDataTable
    
    Private tablecred_faixaacordoparcelado As cred_faixaacordoparceladoDataTable
    
    Private tablecred_faixaacordoavista As cred_faixaacordoavistaDataTable
    
    Private tablecred_parcela As cred_parcelaDataTable
    
    Private tablecred_contrato As cred_contratoDataTable
    
    Private tablecred_statusparcela As cred_statusparcelaDataTable
    
    Private tablerestricoes As restricoesDataTable
    
    Private tablecred_status As cred_statusDataTable
    
    Private tablecred_planosacordo As cred_planosacordoDataTable
    
    Private tablecontratos_acordo As contratos_acordoDataTable
    
    Private tablecontratos_do_acordo As contratos_do_acordoDataTable
    
    Private tablecred_tipochamado As cred_tipochamadoDataTable
    
    Private tablecred_statuschamado As cred_statuschamadoDataTable
    
    Private tablechamados_cliente As chamados_clienteDataTable
    
    Private tablechamados_adm As chamados_admDataTable
    
    Private tableclientes_fones1 As clientes_fones1DataTable
    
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
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("clientes_tiporesidencia")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_tiporesidenciaDataTable(ds.Tables("clientes_tiporesidencia")))
            End If
            If (Not (ds.Tables("clientes_escolaridade")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_escolaridadeDataTable(ds.Tables("clientes_escolaridade")))
            End If
            If (Not (ds.Tables("clientes_nacionalidade")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_nacionalidadeDataTable(ds.Tables("clientes_nacionalidade")))
            End If
            If (Not (ds.Tables("completa_cep")) Is Nothing) Then
                MyBase.Tables.Add(New completa_cepDataTable(ds.Tables("completa_cep")))
            End If
            If (Not (ds.Tables("clientes_enderecos")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_enderecosDataTable(ds.Tables("clientes_enderecos")))
            End If
            If (Not (ds.Tables("a_endereco")) Is Nothing) Then
                MyBase.Tables.Add(New a_enderecoDataTable(ds.Tables("a_endereco")))
            End If
            If (Not (ds.Tables("a_fone")) Is Nothing) Then
                MyBase.Tables.Add(New a_foneDataTable(ds.Tables("a_fone")))
            End If
            If (Not (ds.Tables("clientes_fones")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_fonesDataTable(ds.Tables("clientes_fones")))
            End If
            If (Not (ds.Tables("clientes_internet")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_internetDataTable(ds.Tables("clientes_internet")))
            End If
            If (Not (ds.Tables("clientes_renda")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_rendaDataTable(ds.Tables("clientes_renda")))
            End If
            If (Not (ds.Tables("clientes_tiporenda")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_tiporendaDataTable(ds.Tables("clientes_tiporenda")))
            End If
            If (Not (ds.Tables("clientes_tipocomprovarenda")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_tipocomprovarendaDataTable(ds.Tables("clientes_tipocomprovarenda")))
            End If
            If (Not (ds.Tables("clientes_tipotrabalho")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_tipotrabalhoDataTable(ds.Tables("clientes_tipotrabalho")))
            End If
            If (Not (ds.Tables("cred_faixascore")) Is Nothing) Then
                MyBase.Tables.Add(New cred_faixascoreDataTable(ds.Tables("cred_faixascore")))
            End If
            If (Not (ds.Tables("cred_aumentoliquidacao")) Is Nothing) Then
                MyBase.Tables.Add(New cred_aumentoliquidacaoDataTable(ds.Tables("cred_aumentoliquidacao")))
            End If
            If (Not (ds.Tables("cred_planos")) Is Nothing) Then
                MyBase.Tables.Add(New cred_planosDataTable(ds.Tables("cred_planos")))
            End If
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("cred_faixasrenda")) Is Nothing) Then
                MyBase.Tables.Add(New cred_faixasrendaDataTable(ds.Tables("cred_faixasrenda")))
            End If
            If (Not (ds.Tables("analise_campos")) Is Nothing) Then
                MyBase.Tables.Add(New analise_camposDataTable(ds.Tables("analise_campos")))
            End If
            If (Not (ds.Tables("clientes_statuscrediario")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_statuscrediarioDataTable(ds.Tables("clientes_statuscrediario")))
            End If
            If (Not (ds.Tables("cred_analise")) Is Nothing) Then
                MyBase.Tables.Add(New cred_analiseDataTable(ds.Tables("cred_analise")))
            End If
            If (Not (ds.Tables("cred_origem")) Is Nothing) Then
                MyBase.Tables.Add(New cred_origemDataTable(ds.Tables("cred_origem")))
            End If
            If (Not (ds.Tables("cred_planosc")) Is Nothing) Then
                MyBase.Tables.Add(New cred_planoscDataTable(ds.Tables("cred_planosc")))
            End If
            If (Not (ds.Tables("cred_planoss")) Is Nothing) Then
                MyBase.Tables.Add(New cred_planossDataTable(ds.Tables("cred_planoss")))
            End If
            If (Not (ds.Tables("cred_parametros")) Is Nothing) Then
                MyBase.Tables.Add(New cred_parametrosDataTable(ds.Tables("cred_parametros")))
            End If
            If (Not (ds.Tables("cred_faixajuros")) Is Nothing) Then
                MyBase.Tables.Add(New cred_faixajurosDataTable(ds.Tables("cred_faixajuros")))
            End If
            If (Not (ds.Tables("cred_faixaacordoparcelado")) Is Nothing) Then
                MyBase.Tables.Add(New cred_faixaacordoparceladoDataTable(ds.Tables("cred_faixaacordoparcelado")))
            End If
            If (Not (ds.Tables("cred_faixaacordoavista")) Is Nothing) Then
                MyBase.Tables.Add(New cred_faixaacordoavistaDataTable(ds.Tables("cred_faixaacordoavista")))
            End If
            If (Not (ds.Tables("cred_parcela")) Is Nothing) Then
                MyBase.Tables.Add(New cred_parcelaDataTable(ds.Tables("cred_parcela")))
            End If
            If (Not (ds.Tables("cred_contrato")) Is Nothing) Then
                MyBase.Tables.Add(New cred_contratoDataTable(ds.Tables("cred_contrato")))
            End If
            If (Not (ds.Tables("cred_statusparcela")) Is Nothing) Then
                MyBase.Tables.Add(New cred_statusparcelaDataTable(ds.Tables("cred_statusparcela")))
            End If
            If (Not (ds.Tables("restricoes")) Is Nothing) Then
                MyBase.Tables.Add(New restricoesDataTable(ds.Tables("restricoes")))
            End If
            If (Not (ds.Tables("cred_status")) Is Nothing) Then
                MyBase.Tables.Add(New cred_statusDataTable(ds.Tables("cred_status")))
            End If
            If (Not (ds.Tables("cred_planosacordo")) Is Nothing) Then
                MyBase.Tables.Add(New cred_planosacordoDataTable(ds.Tables("cred_planosacordo")))
            End If
            If (Not (ds.Tables("contratos_acordo")) Is Nothing) Then
                MyBase.Tables.Add(New contratos_acordoDataTable(ds.Tables("contratos_acordo")))
            End If
            If (Not (ds.Tables("contratos_do_acordo")) Is Nothing) Then
                MyBase.Tables.Add(New contratos_do_acordoDataTable(ds.Tables("contratos_do_acordo")))
            End If
            If (Not (ds.Tables("cred_tipochamado")) Is Nothing) Then
                MyBase.Tables.Add(New cred_tipochamadoDataTable(ds.Tables("cred_tipochamado")))
            End If
            If (Not (ds.Tables("cred_statuschamado")) Is Nothing) Then
                MyBase.Tables.Add(New cred_statuschamadoDataTable(ds.Tables("cred_statuschamado")))
            End If
            If (Not (ds.Tables("chamados_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New chamados_clienteDataTable(ds.Tables("chamados_cliente")))
            End If
            If (Not (ds.Tables("chamados_adm")) Is Nothing) Then
                MyBase.Tables.Add(New chamados_admDataTable(ds.Tables("chamados_adm")))
            End If
            If (Not (ds.Tables("clientes_fones1")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_fones1DataTable(ds.Tables("clientes_fones1")))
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
    Public ReadOnly Property clientes() As clientesDataTable
        Get
            Return Me.tableclientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_tiporesidencia() As clientes_tiporesidenciaDataTable
        Get
            Return Me.tableclientes_tiporesidencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_escolaridade() As clientes_escolaridadeDataTable
        Get
            Return Me.tableclientes_escolaridade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_nacionalidade() As clientes_nacionalidadeDataTable
        Get
            Return Me.tableclientes_nacionalidade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property completa_cep() As completa_cepDataTable
        Get
            Return Me.tablecompleta_cep
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_enderecos() As clientes_enderecosDataTable
        Get
            Return Me.tableclientes_enderecos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_endereco() As a_enderecoDataTable
        Get
            Return Me.tablea_endereco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_fone() As a_foneDataTable
        Get
            Return Me.tablea_fone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_fones() As clientes_fonesDataTable
        Get
            Return Me.tableclientes_fones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_internet() As clientes_internetDataTable
        Get
            Return Me.tableclientes_internet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_renda() As clientes_rendaDataTable
        Get
            Return Me.tableclientes_renda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_tiporenda() As clientes_tiporendaDataTable
        Get
            Return Me.tableclientes_tiporenda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_tipocomprovarenda() As clientes_tipocomprovarendaDataTable
        Get
            Return Me.tableclientes_tipocomprovarenda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_tipotrabalho() As clientes_tipotrabalhoDataTable
        Get
            Return Me.tableclientes_tipotrabalho
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_faixascore() As cred_faixascoreDataTable
        Get
            Return Me.tablecred_faixascore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_aumentoliquidacao() As cred_aumentoliquidacaoDataTable
        Get
            Return Me.tablecred_aumentoliquidacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_planos() As cred_planosDataTable
        Get
            Return Me.tablecred_planos
        End Get
    End Property
    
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
    Public ReadOnly Property cred_faixasrenda() As cred_faixasrendaDataTable
        Get
            Return Me.tablecred_faixasrenda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property analise_campos() As analise_camposDataTable
        Get
            Return Me.tableanalise_campos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_statuscrediario() As clientes_statuscrediarioDataTable
        Get
            Return Me.tableclientes_statuscrediario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_analise() As cred_analiseDataTable
        Get
            Return Me.tablecred_analise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_origem() As cred_origemDataTable
        Get
            Return Me.tablecred_origem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_planosc() As cred_planoscDataTable
        Get
            Return Me.tablecred_planosc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_planoss() As cred_planossDataTable
        Get
            Return Me.tablecred_planoss
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_parametros() As cred_parametrosDataTable
        Get
            Return Me.tablecred_parametros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_faixajuros() As cred_faixajurosDataTable
        Get
            Return Me.tablecred_faixajuros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_faixaacordoparcelado() As cred_faixaacordoparceladoDataTable
        Get
            Return Me.tablecred_faixaacordoparcelado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_faixaacordoavista() As cred_faixaacordoavistaDataTable
        Get
            Return Me.tablecred_faixaacordoavista
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_parcela() As cred_parcelaDataTable
        Get
            Return Me.tablecred_parcela
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_contrato() As cred_contratoDataTable
        Get
            Return Me.tablecred_contrato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_statusparcela() As cred_statusparcelaDataTable
        Get
            Return Me.tablecred_statusparcela
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property restricoes() As restricoesDataTable
        Get
            Return Me.tablerestricoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_status() As cred_statusDataTable
        Get
            Return Me.tablecred_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_planosacordo() As cred_planosacordoDataTable
        Get
            Return Me.tablecred_planosacordo
        End Get
    End Property
    
End Class
