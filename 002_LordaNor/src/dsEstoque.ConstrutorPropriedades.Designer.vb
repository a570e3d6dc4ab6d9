Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsEstoque"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsEstoque
    Inherits Global.System.Data.DataSet
    
    Private tablegrade_loja_cor As grade_loja_corDataTable
    
    Private tableestoque_por_modelocor_loja As estoque_por_modelocor_lojaDataTable
    
    Private tableestoque As estoqueDataTable
    
    Private tabletamanhos_disponiveis As tamanhos_disponiveisDataTable
    
    Private tableloja As lojaDataTable
    
    Private tablemodelo_cor As modelo_corDataTable
    
    Private tableestoque_marca As estoque_marcaDataTable
    
    Private tableexportar_estoque As exportar_estoqueDataTable
    
    Private tabletransferencias As transferenciasDataTable
    
    Private tabletransferencia_auto As transferencia_autoDataTable
    
    Private tableexportar_estoque2 As exportar_estoque2DataTable
    
    Private tableestoque_por_modelocor_loja_vendas As estoque_por_modelocor_loja_vendasDataTable
    
    Private tableestoque_vendas_compras As estoque_vendas_comprasDataTable
    
    Private tableestoque_vendas_compras_agrupado As estoque_vendas_compras_agrupadoDataTable
    
    Private tablegiro_modelo As giro_modeloDataTable
    
    Private tablerecebe_estqoue As recebe_estqoueDataTable
    
    Private tablecores_disponiveis As cores_disponiveisDataTable
    
    Private tablefaltas1 As faltas1DataTable
    
    Private tablefaltas2 As faltas2DataTable
    
    Private tableexportar_estoque3 As exportar_estoque3DataTable
    
    Private tableparametros As parametrosDataTable
    
    Private tablealerta_movimento As alerta_movimentoDataTable
    
    Private tableestoque_final_drasalin As estoque_final_drasalinDataTable
    
    Private relationGrade As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("estoque_por_modelocor_loja")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_por_modelocor_lojaDataTable(ds.Tables("estoque_por_modelocor_loja")))
            End If
            If (Not (ds.Tables("estoque")) Is Nothing) Then
                MyBase.Tables.Add(New estoqueDataTable(ds.Tables("estoque")))
            End If
            If (Not (ds.Tables("tamanhos_disponiveis")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhos_disponiveisDataTable(ds.Tables("tamanhos_disponiveis")))
            End If
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("estoque_marca")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_marcaDataTable(ds.Tables("estoque_marca")))
            End If
            If (Not (ds.Tables("exportar_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New exportar_estoqueDataTable(ds.Tables("exportar_estoque")))
            End If
            If (Not (ds.Tables("transferencias")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciasDataTable(ds.Tables("transferencias")))
            End If
            If (Not (ds.Tables("transferencia_auto")) Is Nothing) Then
                MyBase.Tables.Add(New transferencia_autoDataTable(ds.Tables("transferencia_auto")))
            End If
            If (Not (ds.Tables("exportar_estoque2")) Is Nothing) Then
                MyBase.Tables.Add(New exportar_estoque2DataTable(ds.Tables("exportar_estoque2")))
            End If
            If (Not (ds.Tables("estoque_por_modelocor_loja_vendas")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_por_modelocor_loja_vendasDataTable(ds.Tables("estoque_por_modelocor_loja_vendas")))
            End If
            If (Not (ds.Tables("estoque_vendas_compras")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_vendas_comprasDataTable(ds.Tables("estoque_vendas_compras")))
            End If
            If (Not (ds.Tables("estoque_vendas_compras_agrupado")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_vendas_compras_agrupadoDataTable(ds.Tables("estoque_vendas_compras_agrupado")))
            End If
            If (Not (ds.Tables("giro_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New giro_modeloDataTable(ds.Tables("giro_modelo")))
            End If
            If (Not (ds.Tables("recebe_estqoue")) Is Nothing) Then
                MyBase.Tables.Add(New recebe_estqoueDataTable(ds.Tables("recebe_estqoue")))
            End If
            If (Not (ds.Tables("cores_disponiveis")) Is Nothing) Then
                MyBase.Tables.Add(New cores_disponiveisDataTable(ds.Tables("cores_disponiveis")))
            End If
            If (Not (ds.Tables("faltas1")) Is Nothing) Then
                MyBase.Tables.Add(New faltas1DataTable(ds.Tables("faltas1")))
            End If
            If (Not (ds.Tables("faltas2")) Is Nothing) Then
                MyBase.Tables.Add(New faltas2DataTable(ds.Tables("faltas2")))
            End If
            If (Not (ds.Tables("exportar_estoque3")) Is Nothing) Then
                MyBase.Tables.Add(New exportar_estoque3DataTable(ds.Tables("exportar_estoque3")))
            End If
            If (Not (ds.Tables("parametros")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosDataTable(ds.Tables("parametros")))
            End If
            If (Not (ds.Tables("alerta_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New alerta_movimentoDataTable(ds.Tables("alerta_movimento")))
            End If
            If (Not (ds.Tables("estoque_final_drasalin")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_final_drasalinDataTable(ds.Tables("estoque_final_drasalin")))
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
    Public ReadOnly Property grade_loja_cor() As grade_loja_corDataTable
        Get
            Return Me.tablegrade_loja_cor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_por_modelocor_loja() As estoque_por_modelocor_lojaDataTable
        Get
            Return Me.tableestoque_por_modelocor_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque() As estoqueDataTable
        Get
            Return Me.tableestoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tamanhos_disponiveis() As tamanhos_disponiveisDataTable
        Get
            Return Me.tabletamanhos_disponiveis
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
    Public ReadOnly Property modelo_cor() As modelo_corDataTable
        Get
            Return Me.tablemodelo_cor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_marca() As estoque_marcaDataTable
        Get
            Return Me.tableestoque_marca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property exportar_estoque() As exportar_estoqueDataTable
        Get
            Return Me.tableexportar_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferencias() As transferenciasDataTable
        Get
            Return Me.tabletransferencias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferencia_auto() As transferencia_autoDataTable
        Get
            Return Me.tabletransferencia_auto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property exportar_estoque2() As exportar_estoque2DataTable
        Get
            Return Me.tableexportar_estoque2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_por_modelocor_loja_vendas() As estoque_por_modelocor_loja_vendasDataTable
        Get
            Return Me.tableestoque_por_modelocor_loja_vendas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_vendas_compras() As estoque_vendas_comprasDataTable
        Get
            Return Me.tableestoque_vendas_compras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_vendas_compras_agrupado() As estoque_vendas_compras_agrupadoDataTable
        Get
            Return Me.tableestoque_vendas_compras_agrupado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property giro_modelo() As giro_modeloDataTable
        Get
            Return Me.tablegiro_modelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recebe_estqoue() As recebe_estqoueDataTable
        Get
            Return Me.tablerecebe_estqoue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cores_disponiveis() As cores_disponiveisDataTable
        Get
            Return Me.tablecores_disponiveis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property faltas1() As faltas1DataTable
        Get
            Return Me.tablefaltas1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property faltas2() As faltas2DataTable
        Get
            Return Me.tablefaltas2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property exportar_estoque3() As exportar_estoque3DataTable
        Get
            Return Me.tableexportar_estoque3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametros() As parametrosDataTable
        Get
            Return Me.tableparametros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alerta_movimento() As alerta_movimentoDataTable
        Get
            Return Me.tablealerta_movimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_final_drasalin() As estoque_final_drasalinDataTable
        Get
            Return Me.tableestoque_final_drasalin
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
        Dim cln As dsEstoque = CType(MyBase.Clone,dsEstoque)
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
            If (Not (ds.Tables("estoque_por_modelocor_loja")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_por_modelocor_lojaDataTable(ds.Tables("estoque_por_modelocor_loja")))
            End If
            If (Not (ds.Tables("estoque")) Is Nothing) Then
                MyBase.Tables.Add(New estoqueDataTable(ds.Tables("estoque")))
            End If
            If (Not (ds.Tables("tamanhos_disponiveis")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhos_disponiveisDataTable(ds.Tables("tamanhos_disponiveis")))
            End If
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("estoque_marca")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_marcaDataTable(ds.Tables("estoque_marca")))
            End If
            If (Not (ds.Tables("exportar_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New exportar_estoqueDataTable(ds.Tables("exportar_estoque")))
            End If
            If (Not (ds.Tables("transferencias")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciasDataTable(ds.Tables("transferencias")))
            End If
            If (Not (ds.Tables("transferencia_auto")) Is Nothing) Then
                MyBase.Tables.Add(New transferencia_autoDataTable(ds.Tables("transferencia_auto")))
            End If
            If (Not (ds.Tables("exportar_estoque2")) Is Nothing) Then
                MyBase.Tables.Add(New exportar_estoque2DataTable(ds.Tables("exportar_estoque2")))
            End If
            If (Not (ds.Tables("estoque_por_modelocor_loja_vendas")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_por_modelocor_loja_vendasDataTable(ds.Tables("estoque_por_modelocor_loja_vendas")))
            End If
            If (Not (ds.Tables("estoque_vendas_compras")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_vendas_comprasDataTable(ds.Tables("estoque_vendas_compras")))
            End If
            If (Not (ds.Tables("estoque_vendas_compras_agrupado")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_vendas_compras_agrupadoDataTable(ds.Tables("estoque_vendas_compras_agrupado")))
            End If
            If (Not (ds.Tables("giro_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New giro_modeloDataTable(ds.Tables("giro_modelo")))
            End If
            If (Not (ds.Tables("recebe_estqoue")) Is Nothing) Then
                MyBase.Tables.Add(New recebe_estqoueDataTable(ds.Tables("recebe_estqoue")))
            End If
            If (Not (ds.Tables("cores_disponiveis")) Is Nothing) Then
                MyBase.Tables.Add(New cores_disponiveisDataTable(ds.Tables("cores_disponiveis")))
            End If
            If (Not (ds.Tables("faltas1")) Is Nothing) Then
                MyBase.Tables.Add(New faltas1DataTable(ds.Tables("faltas1")))
            End If
            If (Not (ds.Tables("faltas2")) Is Nothing) Then
                MyBase.Tables.Add(New faltas2DataTable(ds.Tables("faltas2")))
            End If
            If (Not (ds.Tables("exportar_estoque3")) Is Nothing) Then
                MyBase.Tables.Add(New exportar_estoque3DataTable(ds.Tables("exportar_estoque3")))
            End If
            If (Not (ds.Tables("parametros")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosDataTable(ds.Tables("parametros")))
            End If
            If (Not (ds.Tables("alerta_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New alerta_movimentoDataTable(ds.Tables("alerta_movimento")))
            End If
            If (Not (ds.Tables("estoque_final_drasalin")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_final_drasalinDataTable(ds.Tables("estoque_final_drasalin")))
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
    
End Class
