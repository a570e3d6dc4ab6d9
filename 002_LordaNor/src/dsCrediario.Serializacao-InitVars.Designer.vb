Option Strict Off
Option Explicit On

Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contratos_acordo() As contratos_acordoDataTable
        Get
            Return Me.tablecontratos_acordo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contratos_do_acordo() As contratos_do_acordoDataTable
        Get
            Return Me.tablecontratos_do_acordo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_tipochamado() As cred_tipochamadoDataTable
        Get
            Return Me.tablecred_tipochamado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_statuschamado() As cred_statuschamadoDataTable
        Get
            Return Me.tablecred_statuschamado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chamados_cliente() As chamados_clienteDataTable
        Get
            Return Me.tablechamados_cliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chamados_adm() As chamados_admDataTable
        Get
            Return Me.tablechamados_adm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_fones1() As clientes_fones1DataTable
        Get
            Return Me.tableclientes_fones1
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
        Dim cln As dsCrediario = CType(MyBase.Clone,dsCrediario)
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
        Me.tableclientes = CType(MyBase.Tables("clientes"),clientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes) Is Nothing) Then
                Me.tableclientes.InitVars
            End If
        End If
        Me.tableclientes_tiporesidencia = CType(MyBase.Tables("clientes_tiporesidencia"),clientes_tiporesidenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_tiporesidencia) Is Nothing) Then
                Me.tableclientes_tiporesidencia.InitVars
            End If
        End If
        Me.tableclientes_escolaridade = CType(MyBase.Tables("clientes_escolaridade"),clientes_escolaridadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_escolaridade) Is Nothing) Then
                Me.tableclientes_escolaridade.InitVars
            End If
        End If
        Me.tableclientes_nacionalidade = CType(MyBase.Tables("clientes_nacionalidade"),clientes_nacionalidadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_nacionalidade) Is Nothing) Then
                Me.tableclientes_nacionalidade.InitVars
            End If
        End If
        Me.tablecompleta_cep = CType(MyBase.Tables("completa_cep"),completa_cepDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompleta_cep) Is Nothing) Then
                Me.tablecompleta_cep.InitVars
            End If
        End If
        Me.tableclientes_enderecos = CType(MyBase.Tables("clientes_enderecos"),clientes_enderecosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_enderecos) Is Nothing) Then
                Me.tableclientes_enderecos.InitVars
            End If
        End If
        Me.tablea_endereco = CType(MyBase.Tables("a_endereco"),a_enderecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_endereco) Is Nothing) Then
                Me.tablea_endereco.InitVars
            End If
        End If
        Me.tablea_fone = CType(MyBase.Tables("a_fone"),a_foneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_fone) Is Nothing) Then
                Me.tablea_fone.InitVars
            End If
        End If
        Me.tableclientes_fones = CType(MyBase.Tables("clientes_fones"),clientes_fonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_fones) Is Nothing) Then
                Me.tableclientes_fones.InitVars
            End If
        End If
        Me.tableclientes_internet = CType(MyBase.Tables("clientes_internet"),clientes_internetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_internet) Is Nothing) Then
                Me.tableclientes_internet.InitVars
            End If
        End If
        Me.tableclientes_renda = CType(MyBase.Tables("clientes_renda"),clientes_rendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_renda) Is Nothing) Then
                Me.tableclientes_renda.InitVars
            End If
        End If
        Me.tableclientes_tiporenda = CType(MyBase.Tables("clientes_tiporenda"),clientes_tiporendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_tiporenda) Is Nothing) Then
                Me.tableclientes_tiporenda.InitVars
            End If
        End If
        Me.tableclientes_tipocomprovarenda = CType(MyBase.Tables("clientes_tipocomprovarenda"),clientes_tipocomprovarendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_tipocomprovarenda) Is Nothing) Then
                Me.tableclientes_tipocomprovarenda.InitVars
            End If
        End If
        Me.tableclientes_tipotrabalho = CType(MyBase.Tables("clientes_tipotrabalho"),clientes_tipotrabalhoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_tipotrabalho) Is Nothing) Then
                Me.tableclientes_tipotrabalho.InitVars
            End If
        End If
        Me.tablecred_faixascore = CType(MyBase.Tables("cred_faixascore"),cred_faixascoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_faixascore) Is Nothing) Then
                Me.tablecred_faixascore.InitVars
            End If
        End If
        Me.tablecred_aumentoliquidacao = CType(MyBase.Tables("cred_aumentoliquidacao"),cred_aumentoliquidacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_aumentoliquidacao) Is Nothing) Then
                Me.tablecred_aumentoliquidacao.InitVars
            End If
        End If
        Me.tablecred_planos = CType(MyBase.Tables("cred_planos"),cred_planosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_planos) Is Nothing) Then
                Me.tablecred_planos.InitVars
            End If
        End If
        Me.tableloja = CType(MyBase.Tables("loja"),lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja) Is Nothing) Then
                Me.tableloja.InitVars
            End If
        End If
        Me.tablecred_faixasrenda = CType(MyBase.Tables("cred_faixasrenda"),cred_faixasrendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_faixasrenda) Is Nothing) Then
                Me.tablecred_faixasrenda.InitVars
            End If
        End If
        Me.tableanalise_campos = CType(MyBase.Tables("analise_campos"),analise_camposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableanalise_campos) Is Nothing) Then
                Me.tableanalise_campos.InitVars
            End If
        End If
        Me.tableclientes_statuscrediario = CType(MyBase.Tables("clientes_statuscrediario"),clientes_statuscrediarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_statuscrediario) Is Nothing) Then
                Me.tableclientes_statuscrediario.InitVars
            End If
        End If
        Me.tablecred_analise = CType(MyBase.Tables("cred_analise"),cred_analiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_analise) Is Nothing) Then
                Me.tablecred_analise.InitVars
            End If
        End If
        Me.tablecred_origem = CType(MyBase.Tables("cred_origem"),cred_origemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_origem) Is Nothing) Then
                Me.tablecred_origem.InitVars
            End If
        End If
        Me.tablecred_planosc = CType(MyBase.Tables("cred_planosc"),cred_planoscDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_planosc) Is Nothing) Then
                Me.tablecred_planosc.InitVars
            End If
        End If
        Me.tablecred_planoss = CType(MyBase.Tables("cred_planoss"),cred_planossDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_planoss) Is Nothing) Then
                Me.tablecred_planoss.InitVars
            End If
        End If
        Me.tablecred_parametros = CType(MyBase.Tables("cred_parametros"),cred_parametrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_parametros) Is Nothing) Then
                Me.tablecred_parametros.InitVars
            End If
        End If
        Me.tablecred_faixajuros = CType(MyBase.Tables("cred_faixajuros"),cred_faixajurosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_faixajuros) Is Nothing) Then
                Me.tablecred_faixajuros.InitVars
            End If
        End If
        Me.tablecred_faixaacordoparcelado = CType(MyBase.Tables("cred_faixaacordoparcelado"),cred_faixaacordoparceladoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_faixaacordoparcelado) Is Nothing) Then
                Me.tablecred_faixaacordoparcelado.InitVars
            End If
        End If
        Me.tablecred_faixaacordoavista = CType(MyBase.Tables("cred_faixaacordoavista"),cred_faixaacordoavistaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_faixaacordoavista) Is Nothing) Then
                Me.tablecred_faixaacordoavista.InitVars
            End If
        End If
        Me.tablecred_parcela = CType(MyBase.Tables("cred_parcela"),cred_parcelaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_parcela) Is Nothing) Then
                Me.tablecred_parcela.InitVars
            End If
        End If
        Me.tablecred_contrato = CType(MyBase.Tables("cred_contrato"),cred_contratoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_contrato) Is Nothing) Then
                Me.tablecred_contrato.InitVars
            End If
        End If
        Me.tablecred_statusparcela = CType(MyBase.Tables("cred_statusparcela"),cred_statusparcelaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_statusparcela) Is Nothing) Then
                Me.tablecred_statusparcela.InitVars
            End If
        End If
        Me.tablerestricoes = CType(MyBase.Tables("restricoes"),restricoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerestricoes) Is Nothing) Then
                Me.tablerestricoes.InitVars
            End If
        End If
        Me.tablecred_status = CType(MyBase.Tables("cred_status"),cred_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_status) Is Nothing) Then
                Me.tablecred_status.InitVars
            End If
        End If
        Me.tablecred_planosacordo = CType(MyBase.Tables("cred_planosacordo"),cred_planosacordoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_planosacordo) Is Nothing) Then
                Me.tablecred_planosacordo.InitVars
            End If
        End If
        Me.tablecontratos_acordo = CType(MyBase.Tables("contratos_acordo"),contratos_acordoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontratos_acordo) Is Nothing) Then
                Me.tablecontratos_acordo.InitVars
            End If
        End If
        Me.tablecontratos_do_acordo = CType(MyBase.Tables("contratos_do_acordo"),contratos_do_acordoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontratos_do_acordo) Is Nothing) Then
                Me.tablecontratos_do_acordo.InitVars
            End If
        End If
        Me.tablecred_tipochamado = CType(MyBase.Tables("cred_tipochamado"),cred_tipochamadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_tipochamado) Is Nothing) Then
                Me.tablecred_tipochamado.InitVars
            End If
        End If
        Me.tablecred_statuschamado = CType(MyBase.Tables("cred_statuschamado"),cred_statuschamadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_statuschamado) Is Nothing) Then
                Me.tablecred_statuschamado.InitVars
            End If
        End If
        Me.tablechamados_cliente = CType(MyBase.Tables("chamados_cliente"),chamados_clienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechamados_cliente) Is Nothing) Then
                Me.tablechamados_cliente.InitVars
            End If
        End If
        Me.tablechamados_adm = CType(MyBase.Tables("chamados_adm"),chamados_admDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechamados_adm) Is Nothing) Then
                Me.tablechamados_adm.InitVars
            End If
        End If
        Me.tableclientes_fones1 = CType(MyBase.Tables("clientes_fones1"),clientes_fones1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_fones1) Is Nothing) Then
                Me.tableclientes_fones1.InitVars
            End If
        End If
    End Sub
    
End Class
