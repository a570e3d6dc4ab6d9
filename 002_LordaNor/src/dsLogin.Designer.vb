Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsLogin"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsLogin
    Inherits Global.System.Data.DataSet
    
    Private tableusuario As usuarioDataTable
    
    Private tableusuario_tipo As usuario_tipoDataTable
    
    Private tablecontrole As controleDataTable
    
    Private tablelicencas As licencasDataTable
    
    Private tablelicenca As licencaDataTable
    
    Private tablecomputadores As computadoresDataTable
    
    Private tableacesso_principal As acesso_principalDataTable
    
    Private tableacesso_opcao As acesso_opcaoDataTable
    
    Private tableusuario_representante As usuario_representanteDataTable
    
    Private tablerepresentante_marca As representante_marcaDataTable
    
    Private tableacesso_listaopcoes As acesso_listaopcoesDataTable
    
    Private tableacesso_listabotoes As acesso_listabotoesDataTable
    
    Private tableacesso_personalizado As acesso_personalizadoDataTable
    
    Private relationNVRI_USUARIO_TIPO_RE_NVRF As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("usuario")) Is Nothing) Then
                MyBase.Tables.Add(New usuarioDataTable(ds.Tables("usuario")))
            End If
            If (Not (ds.Tables("usuario_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New usuario_tipoDataTable(ds.Tables("usuario_tipo")))
            End If
            If (Not (ds.Tables("controle")) Is Nothing) Then
                MyBase.Tables.Add(New controleDataTable(ds.Tables("controle")))
            End If
            If (Not (ds.Tables("licencas")) Is Nothing) Then
                MyBase.Tables.Add(New licencasDataTable(ds.Tables("licencas")))
            End If
            If (Not (ds.Tables("licenca")) Is Nothing) Then
                MyBase.Tables.Add(New licencaDataTable(ds.Tables("licenca")))
            End If
            If (Not (ds.Tables("computadores")) Is Nothing) Then
                MyBase.Tables.Add(New computadoresDataTable(ds.Tables("computadores")))
            End If
            If (Not (ds.Tables("acesso_principal")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_principalDataTable(ds.Tables("acesso_principal")))
            End If
            If (Not (ds.Tables("acesso_opcao")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_opcaoDataTable(ds.Tables("acesso_opcao")))
            End If
            If (Not (ds.Tables("usuario_representante")) Is Nothing) Then
                MyBase.Tables.Add(New usuario_representanteDataTable(ds.Tables("usuario_representante")))
            End If
            If (Not (ds.Tables("representante_marca")) Is Nothing) Then
                MyBase.Tables.Add(New representante_marcaDataTable(ds.Tables("representante_marca")))
            End If
            If (Not (ds.Tables("acesso_listaopcoes")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_listaopcoesDataTable(ds.Tables("acesso_listaopcoes")))
            End If
            If (Not (ds.Tables("acesso_listabotoes")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_listabotoesDataTable(ds.Tables("acesso_listabotoes")))
            End If
            If (Not (ds.Tables("acesso_personalizado")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_personalizadoDataTable(ds.Tables("acesso_personalizado")))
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
    Public ReadOnly Property usuario() As usuarioDataTable
        Get
            Return Me.tableusuario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property usuario_tipo() As usuario_tipoDataTable
        Get
            Return Me.tableusuario_tipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property controle() As controleDataTable
        Get
            Return Me.tablecontrole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property licencas() As licencasDataTable
        Get
            Return Me.tablelicencas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property licenca() As licencaDataTable
        Get
            Return Me.tablelicenca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property computadores() As computadoresDataTable
        Get
            Return Me.tablecomputadores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_principal() As acesso_principalDataTable
        Get
            Return Me.tableacesso_principal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_opcao() As acesso_opcaoDataTable
        Get
            Return Me.tableacesso_opcao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property usuario_representante() As usuario_representanteDataTable
        Get
            Return Me.tableusuario_representante
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property representante_marca() As representante_marcaDataTable
        Get
            Return Me.tablerepresentante_marca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_listaopcoes() As acesso_listaopcoesDataTable
        Get
            Return Me.tableacesso_listaopcoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_listabotoes() As acesso_listabotoesDataTable
        Get
            Return Me.tableacesso_listabotoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_personalizado() As acesso_personalizadoDataTable
        Get
            Return Me.tableacesso_personalizado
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
        Dim cln As dsLogin = CType(MyBase.Clone,dsLogin)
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
            If (Not (ds.Tables("usuario")) Is Nothing) Then
                MyBase.Tables.Add(New usuarioDataTable(ds.Tables("usuario")))
            End If
            If (Not (ds.Tables("usuario_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New usuario_tipoDataTable(ds.Tables("usuario_tipo")))
            End If
            If (Not (ds.Tables("controle")) Is Nothing) Then
                MyBase.Tables.Add(New controleDataTable(ds.Tables("controle")))
            End If
            If (Not (ds.Tables("licencas")) Is Nothing) Then
                MyBase.Tables.Add(New licencasDataTable(ds.Tables("licencas")))
            End If
            If (Not (ds.Tables("licenca")) Is Nothing) Then
                MyBase.Tables.Add(New licencaDataTable(ds.Tables("licenca")))
            End If
            If (Not (ds.Tables("computadores")) Is Nothing) Then
                MyBase.Tables.Add(New computadoresDataTable(ds.Tables("computadores")))
            End If
            If (Not (ds.Tables("acesso_principal")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_principalDataTable(ds.Tables("acesso_principal")))
            End If
            If (Not (ds.Tables("acesso_opcao")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_opcaoDataTable(ds.Tables("acesso_opcao")))
            End If
            If (Not (ds.Tables("usuario_representante")) Is Nothing) Then
                MyBase.Tables.Add(New usuario_representanteDataTable(ds.Tables("usuario_representante")))
            End If
            If (Not (ds.Tables("representante_marca")) Is Nothing) Then
                MyBase.Tables.Add(New representante_marcaDataTable(ds.Tables("representante_marca")))
            End If
            If (Not (ds.Tables("acesso_listaopcoes")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_listaopcoesDataTable(ds.Tables("acesso_listaopcoes")))
            End If
            If (Not (ds.Tables("acesso_listabotoes")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_listabotoesDataTable(ds.Tables("acesso_listabotoes")))
            End If
            If (Not (ds.Tables("acesso_personalizado")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_personalizadoDataTable(ds.Tables("acesso_personalizado")))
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
        Me.tableusuario = CType(MyBase.Tables("usuario"),usuarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuario) Is Nothing) Then
                Me.tableusuario.InitVars
            End If
        End If
        Me.tableusuario_tipo = CType(MyBase.Tables("usuario_tipo"),usuario_tipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuario_tipo) Is Nothing) Then
                Me.tableusuario_tipo.InitVars
            End If
        End If
        Me.tablecontrole = CType(MyBase.Tables("controle"),controleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontrole) Is Nothing) Then
                Me.tablecontrole.InitVars
            End If
        End If
        Me.tablelicencas = CType(MyBase.Tables("licencas"),licencasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelicencas) Is Nothing) Then
                Me.tablelicencas.InitVars
            End If
        End If
        Me.tablelicenca = CType(MyBase.Tables("licenca"),licencaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelicenca) Is Nothing) Then
                Me.tablelicenca.InitVars
            End If
        End If
        Me.tablecomputadores = CType(MyBase.Tables("computadores"),computadoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomputadores) Is Nothing) Then
                Me.tablecomputadores.InitVars
            End If
        End If
        Me.tableacesso_principal = CType(MyBase.Tables("acesso_principal"),acesso_principalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_principal) Is Nothing) Then
                Me.tableacesso_principal.InitVars
            End If
        End If
        Me.tableacesso_opcao = CType(MyBase.Tables("acesso_opcao"),acesso_opcaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_opcao) Is Nothing) Then
                Me.tableacesso_opcao.InitVars
            End If
        End If
        Me.tableusuario_representante = CType(MyBase.Tables("usuario_representante"),usuario_representanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuario_representante) Is Nothing) Then
                Me.tableusuario_representante.InitVars
            End If
        End If
        Me.tablerepresentante_marca = CType(MyBase.Tables("representante_marca"),representante_marcaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerepresentante_marca) Is Nothing) Then
                Me.tablerepresentante_marca.InitVars
            End If
        End If
        Me.tableacesso_listaopcoes = CType(MyBase.Tables("acesso_listaopcoes"),acesso_listaopcoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_listaopcoes) Is Nothing) Then
                Me.tableacesso_listaopcoes.InitVars
            End If
        End If
        Me.tableacesso_listabotoes = CType(MyBase.Tables("acesso_listabotoes"),acesso_listabotoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_listabotoes) Is Nothing) Then
                Me.tableacesso_listabotoes.InitVars
            End If
        End If
        Me.tableacesso_personalizado = CType(MyBase.Tables("acesso_personalizado"),acesso_personalizadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_personalizado) Is Nothing) Then
                Me.tableacesso_personalizado.InitVars
            End If
        End If
        Me.relationNVRI_USUARIO_TIPO_RE_NVRF = Me.Relations("NVRI_USUARIO_TIPO_RE_NVRF")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsLogin"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLogin.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableusuario = New usuarioDataTable
        MyBase.Tables.Add(Me.tableusuario)
        Me.tableusuario_tipo = New usuario_tipoDataTable
        MyBase.Tables.Add(Me.tableusuario_tipo)
        Me.tablecontrole = New controleDataTable
        MyBase.Tables.Add(Me.tablecontrole)
        Me.tablelicencas = New licencasDataTable
        MyBase.Tables.Add(Me.tablelicencas)
        Me.tablelicenca = New licencaDataTable
        MyBase.Tables.Add(Me.tablelicenca)
        Me.tablecomputadores = New computadoresDataTable
        MyBase.Tables.Add(Me.tablecomputadores)
        Me.tableacesso_principal = New acesso_principalDataTable
        MyBase.Tables.Add(Me.tableacesso_principal)
        Me.tableacesso_opcao = New acesso_opcaoDataTable
        MyBase.Tables.Add(Me.tableacesso_opcao)
        Me.tableusuario_representante = New usuario_representanteDataTable
        MyBase.Tables.Add(Me.tableusuario_representante)
        Me.tablerepresentante_marca = New representante_marcaDataTable
        MyBase.Tables.Add(Me.tablerepresentante_marca)
        Me.tableacesso_listaopcoes = New acesso_listaopcoesDataTable
        MyBase.Tables.Add(Me.tableacesso_listaopcoes)
        Me.tableacesso_listabotoes = New acesso_listabotoesDataTable
        MyBase.Tables.Add(Me.tableacesso_listabotoes)
        Me.tableacesso_personalizado = New acesso_personalizadoDataTable
        MyBase.Tables.Add(Me.tableacesso_personalizado)
        Me.relationNVRI_USUARIO_TIPO_RE_NVRF = New Global.System.Data.DataRelation("NVRI_USUARIO_TIPO_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableusuario_tipo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableusuario.cod_tipoColumn}, false)
        Me.Relations.Add(Me.relationNVRI_USUARIO_TIPO_RE_NVRF)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeusuario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeusuario_tipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecontrole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelicencas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelicenca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomputadores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeacesso_principal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeacesso_opcao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeusuario_representante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerepresentante_marca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeacesso_listaopcoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeacesso_listabotoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeacesso_personalizado() As Boolean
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
        Dim ds As dsLogin = New dsLogin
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
