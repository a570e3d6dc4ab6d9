Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCR"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCR
    Inherits Global.System.Data.DataSet
    
    Private tableestoque_por_marca As estoque_por_marcaDataTable
    
    Private tablemarca As marcaDataTable
    
    Private tablemelhores_modelos As melhores_modelosDataTable
    
    Private tablemodelo_cor_geral As modelo_cor_geralDataTable
    
    Private tablerecebimento_detalhado As recebimento_detalhadoDataTable
    
    Private tablerecebimento_agrupado As recebimento_agrupadoDataTable
    
    Private tablemelhores_marcas As melhores_marcasDataTable
    
    Private tablevendas_loja As vendas_lojaDataTable
    
    Private tablevendas_vendedor As vendas_vendedorDataTable
    
    Private tablevendas_modelo As vendas_modeloDataTable
    
    Private tableagrupado_loja As agrupado_lojaDataTable
    
    Private tableagrupado_vendedor As agrupado_vendedorDataTable
    
    Private tablevendas_loja_grafico As vendas_loja_graficoDataTable
    
    Private tablegrafico_loja As grafico_lojaDataTable
    
    Private tablevendas_categoria As vendas_categoriaDataTable
    
    Private tableestoque_categoria As estoque_categoriaDataTable
    
    Private tableestoque_detalhado As estoque_detalhadoDataTable
    
    Private tablecomp_marca_venda As comp_marca_vendaDataTable
    
    Private tablecomp_marca_estoque As comp_marca_estoqueDataTable
    
    Private tablecomp_marcacategoria_venda As comp_marcacategoria_vendaDataTable
    
    Private tablecomp_marcacategoria_estoque As comp_marcacategoria_estoqueDataTable
    
    Private tablecomp_categoria_venda As comp_categoria_vendaDataTable
    
    Private tablecomp_categoria_estoque As comp_categoria_estoqueDataTable
    
    Private tablecomp_grupo_venda As comp_grupo_vendaDataTable
    
    Private tablecomp_grupo_estoque As comp_grupo_estoqueDataTable
    
    Private tablecomp_genero_venda As comp_genero_vendaDataTable
    
    Private tablecomp_genero_estoque As comp_genero_estoqueDataTable
    
    Private tablecomp_loja_venda As comp_loja_vendaDataTable
    
    Private tablecomp_loja_estoque As comp_loja_estoqueDataTable
    
    Private tablecomparativo_semestral As comparativo_semestralDataTable
    
    Private tablemetas_semestral As metas_semestralDataTable
    
    Private tablegiro_recebido_vendido As giro_recebido_vendidoDataTable
    
    Private tablerecebimento_dia As recebimento_diaDataTable
    
    Private tablevendas_dia As vendas_diaDataTable
    
    Private tableestoquedetalhado_por_marca As estoquedetalhado_por_marcaDataTable
    
    Private tablecompras_agrupado As compras_agrupadoDataTable
    
    Private tablecompras_agruado_detalhe As compras_agruado_detalheDataTable
    
    Private tableultimas_vendas_modelo As ultimas_vendas_modeloDataTable
    
    Private tableultimos_recebimentos_modelo As ultimos_recebimentos_modeloDataTable
    
    Private tablemeses As mesesDataTable
    
    Private tablecompras_categoria As compras_categoriaDataTable
    
    Private tablevendas_diarias As vendas_diariasDataTable
    
    Private tablevendas_modelo_detalhado As vendas_modelo_detalhadoDataTable
    
    Private tableestoque_valores As estoque_valoresDataTable
    
    Private tablemelhores_marcas_loja As melhores_marcas_lojaDataTable
    
    Private tablehorario_pico As horario_picoDataTable
    
    Private tablevendas_detalhadas As vendas_detalhadasDataTable
    
    Private tableestoqueteorico As estoqueteoricoDataTable
    
    Private tablecompras_detalhado As compras_detalhadoDataTable
    
    Private tablepedidos_pendentes As pedidos_pendentesDataTable
    
    Private tableestoque_geral_novo As estoque_geral_novoDataTable
    
    Private tablecompras_cotas As compras_cotasDataTable
    
    Private tablecompras_cotas_resumo As compras_cotas_resumoDataTable
    
    Private tableestoque_numeracao As estoque_numeracaoDataTable
    
    Private tablerecebimento_expandir As recebimento_expandirDataTable
    
    Private tablecomparativo_anual As comparativo_anualDataTable
    
    Private tableestoque_lojamarcatamanho As estoque_lojamarcatamanhoDataTable
    
    Private tablerecebimento_parcelar As recebimento_parcelarDataTable
    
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
            If (Not (ds.Tables("estoque_por_marca")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_por_marcaDataTable(ds.Tables("estoque_por_marca")))
            End If
            If (Not (ds.Tables("marca")) Is Nothing) Then
                MyBase.Tables.Add(New marcaDataTable(ds.Tables("marca")))
            End If
            If (Not (ds.Tables("melhores_modelos")) Is Nothing) Then
                MyBase.Tables.Add(New melhores_modelosDataTable(ds.Tables("melhores_modelos")))
            End If
            If (Not (ds.Tables("modelo_cor_geral")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_cor_geralDataTable(ds.Tables("modelo_cor_geral")))
            End If
            If (Not (ds.Tables("recebimento_detalhado")) Is Nothing) Then
                MyBase.Tables.Add(New recebimento_detalhadoDataTable(ds.Tables("recebimento_detalhado")))
            End If
            If (Not (ds.Tables("recebimento_agrupado")) Is Nothing) Then
                MyBase.Tables.Add(New recebimento_agrupadoDataTable(ds.Tables("recebimento_agrupado")))
            End If
            If (Not (ds.Tables("melhores_marcas")) Is Nothing) Then
                MyBase.Tables.Add(New melhores_marcasDataTable(ds.Tables("melhores_marcas")))
            End If
            If (Not (ds.Tables("vendas_loja")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_lojaDataTable(ds.Tables("vendas_loja")))
            End If
            If (Not (ds.Tables("vendas_vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_vendedorDataTable(ds.Tables("vendas_vendedor")))
            End If
            If (Not (ds.Tables("vendas_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_modeloDataTable(ds.Tables("vendas_modelo")))
            End If
            If (Not (ds.Tables("agrupado_loja")) Is Nothing) Then
                MyBase.Tables.Add(New agrupado_lojaDataTable(ds.Tables("agrupado_loja")))
            End If
            If (Not (ds.Tables("agrupado_vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New agrupado_vendedorDataTable(ds.Tables("agrupado_vendedor")))
            End If
            If (Not (ds.Tables("vendas_loja_grafico")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_loja_graficoDataTable(ds.Tables("vendas_loja_grafico")))
            End If
            If (Not (ds.Tables("grafico_loja")) Is Nothing) Then
                MyBase.Tables.Add(New grafico_lojaDataTable(ds.Tables("grafico_loja")))
            End If
            If (Not (ds.Tables("vendas_categoria")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_categoriaDataTable(ds.Tables("vendas_categoria")))
            End If
            If (Not (ds.Tables("estoque_categoria")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_categoriaDataTable(ds.Tables("estoque_categoria")))
            End If
            If (Not (ds.Tables("estoque_detalhado")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_detalhadoDataTable(ds.Tables("estoque_detalhado")))
            End If
            If (Not (ds.Tables("comp_marca_venda")) Is Nothing) Then
                MyBase.Tables.Add(New comp_marca_vendaDataTable(ds.Tables("comp_marca_venda")))
            End If
            If (Not (ds.Tables("comp_marca_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New comp_marca_estoqueDataTable(ds.Tables("comp_marca_estoque")))
            End If
            If (Not (ds.Tables("comp_marcacategoria_venda")) Is Nothing) Then
                MyBase.Tables.Add(New comp_marcacategoria_vendaDataTable(ds.Tables("comp_marcacategoria_venda")))
            End If
            If (Not (ds.Tables("comp_marcacategoria_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New comp_marcacategoria_estoqueDataTable(ds.Tables("comp_marcacategoria_estoque")))
            End If
            If (Not (ds.Tables("comp_categoria_venda")) Is Nothing) Then
                MyBase.Tables.Add(New comp_categoria_vendaDataTable(ds.Tables("comp_categoria_venda")))
            End If
            If (Not (ds.Tables("comp_categoria_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New comp_categoria_estoqueDataTable(ds.Tables("comp_categoria_estoque")))
            End If
            If (Not (ds.Tables("comp_grupo_venda")) Is Nothing) Then
                MyBase.Tables.Add(New comp_grupo_vendaDataTable(ds.Tables("comp_grupo_venda")))
            End If
            If (Not (ds.Tables("comp_grupo_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New comp_grupo_estoqueDataTable(ds.Tables("comp_grupo_estoque")))
            End If
            If (Not (ds.Tables("comp_genero_venda")) Is Nothing) Then
                MyBase.Tables.Add(New comp_genero_vendaDataTable(ds.Tables("comp_genero_venda")))
            End If
            If (Not (ds.Tables("comp_genero_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New comp_genero_estoqueDataTable(ds.Tables("comp_genero_estoque")))
            End If
            If (Not (ds.Tables("comp_loja_venda")) Is Nothing) Then
                MyBase.Tables.Add(New comp_loja_vendaDataTable(ds.Tables("comp_loja_venda")))
            End If
            If (Not (ds.Tables("comp_loja_estoque")) Is Nothing) Then
                MyBase.Tables.Add(New comp_loja_estoqueDataTable(ds.Tables("comp_loja_estoque")))
            End If
            If (Not (ds.Tables("comparativo_semestral")) Is Nothing) Then
                MyBase.Tables.Add(New comparativo_semestralDataTable(ds.Tables("comparativo_semestral")))
            End If
            If (Not (ds.Tables("metas_semestral")) Is Nothing) Then
                MyBase.Tables.Add(New metas_semestralDataTable(ds.Tables("metas_semestral")))
            End If
            If (Not (ds.Tables("giro_recebido_vendido")) Is Nothing) Then
                MyBase.Tables.Add(New giro_recebido_vendidoDataTable(ds.Tables("giro_recebido_vendido")))
            End If
            If (Not (ds.Tables("recebimento_dia")) Is Nothing) Then
                MyBase.Tables.Add(New recebimento_diaDataTable(ds.Tables("recebimento_dia")))
            End If
            If (Not (ds.Tables("vendas_dia")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_diaDataTable(ds.Tables("vendas_dia")))
            End If
            If (Not (ds.Tables("estoquedetalhado_por_marca")) Is Nothing) Then
                MyBase.Tables.Add(New estoquedetalhado_por_marcaDataTable(ds.Tables("estoquedetalhado_por_marca")))
            End If
            If (Not (ds.Tables("compras_agrupado")) Is Nothing) Then
                MyBase.Tables.Add(New compras_agrupadoDataTable(ds.Tables("compras_agrupado")))
            End If
            If (Not (ds.Tables("compras_agruado_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New compras_agruado_detalheDataTable(ds.Tables("compras_agruado_detalhe")))
            End If
            If (Not (ds.Tables("ultimas_vendas_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New ultimas_vendas_modeloDataTable(ds.Tables("ultimas_vendas_modelo")))
            End If
            If (Not (ds.Tables("ultimos_recebimentos_modelo")) Is Nothing) Then
                MyBase.Tables.Add(New ultimos_recebimentos_modeloDataTable(ds.Tables("ultimos_recebimentos_modelo")))
            End If
            If (Not (ds.Tables("meses")) Is Nothing) Then
                MyBase.Tables.Add(New mesesDataTable(ds.Tables("meses")))
            End If
            If (Not (ds.Tables("compras_categoria")) Is Nothing) Then
                MyBase.Tables.Add(New compras_categoriaDataTable(ds.Tables("compras_categoria")))
            End If
            If (Not (ds.Tables("vendas_diarias")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_diariasDataTable(ds.Tables("vendas_diarias")))
            End If
            If (Not (ds.Tables("vendas_modelo_detalhado")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_modelo_detalhadoDataTable(ds.Tables("vendas_modelo_detalhado")))
            End If
            If (Not (ds.Tables("estoque_valores")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_valoresDataTable(ds.Tables("estoque_valores")))
            End If
            If (Not (ds.Tables("melhores_marcas_loja")) Is Nothing) Then
                MyBase.Tables.Add(New melhores_marcas_lojaDataTable(ds.Tables("melhores_marcas_loja")))
            End If
            If (Not (ds.Tables("horario_pico")) Is Nothing) Then
                MyBase.Tables.Add(New horario_picoDataTable(ds.Tables("horario_pico")))
            End If
            If (Not (ds.Tables("vendas_detalhadas")) Is Nothing) Then
                MyBase.Tables.Add(New vendas_detalhadasDataTable(ds.Tables("vendas_detalhadas")))
            End If
            If (Not (ds.Tables("estoqueteorico")) Is Nothing) Then
                MyBase.Tables.Add(New estoqueteoricoDataTable(ds.Tables("estoqueteorico")))
            End If
            If (Not (ds.Tables("compras_detalhado")) Is Nothing) Then
                MyBase.Tables.Add(New compras_detalhadoDataTable(ds.Tables("compras_detalhado")))
            End If
            If (Not (ds.Tables("pedidos_pendentes")) Is Nothing) Then
                MyBase.Tables.Add(New pedidos_pendentesDataTable(ds.Tables("pedidos_pendentes")))
            End If
            If (Not (ds.Tables("estoque_geral_novo")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_geral_novoDataTable(ds.Tables("estoque_geral_novo")))
            End If
            If (Not (ds.Tables("compras_cotas")) Is Nothing) Then
                MyBase.Tables.Add(New compras_cotasDataTable(ds.Tables("compras_cotas")))
            End If
            If (Not (ds.Tables("compras_cotas_resumo")) Is Nothing) Then
                MyBase.Tables.Add(New compras_cotas_resumoDataTable(ds.Tables("compras_cotas_resumo")))
            End If
            If (Not (ds.Tables("estoque_numeracao")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_numeracaoDataTable(ds.Tables("estoque_numeracao")))
            End If
            If (Not (ds.Tables("recebimento_expandir")) Is Nothing) Then
                MyBase.Tables.Add(New recebimento_expandirDataTable(ds.Tables("recebimento_expandir")))
            End If
            If (Not (ds.Tables("comparativo_anual")) Is Nothing) Then
                MyBase.Tables.Add(New comparativo_anualDataTable(ds.Tables("comparativo_anual")))
            End If
            If (Not (ds.Tables("estoque_lojamarcatamanho")) Is Nothing) Then
                MyBase.Tables.Add(New estoque_lojamarcatamanhoDataTable(ds.Tables("estoque_lojamarcatamanho")))
            End If
            If (Not (ds.Tables("recebimento_parcelar")) Is Nothing) Then
                MyBase.Tables.Add(New recebimento_parcelarDataTable(ds.Tables("recebimento_parcelar")))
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
    Public ReadOnly Property estoque_por_marca() As estoque_por_marcaDataTable
        Get
            Return Me.tableestoque_por_marca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property marca() As marcaDataTable
        Get
            Return Me.tablemarca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property melhores_modelos() As melhores_modelosDataTable
        Get
            Return Me.tablemelhores_modelos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo_cor_geral() As modelo_cor_geralDataTable
        Get
            Return Me.tablemodelo_cor_geral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recebimento_detalhado() As recebimento_detalhadoDataTable
        Get
            Return Me.tablerecebimento_detalhado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recebimento_agrupado() As recebimento_agrupadoDataTable
        Get
            Return Me.tablerecebimento_agrupado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property melhores_marcas() As melhores_marcasDataTable
        Get
            Return Me.tablemelhores_marcas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_loja() As vendas_lojaDataTable
        Get
            Return Me.tablevendas_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_vendedor() As vendas_vendedorDataTable
        Get
            Return Me.tablevendas_vendedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_modelo() As vendas_modeloDataTable
        Get
            Return Me.tablevendas_modelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property agrupado_loja() As agrupado_lojaDataTable
        Get
            Return Me.tableagrupado_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property agrupado_vendedor() As agrupado_vendedorDataTable
        Get
            Return Me.tableagrupado_vendedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_loja_grafico() As vendas_loja_graficoDataTable
        Get
            Return Me.tablevendas_loja_grafico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grafico_loja() As grafico_lojaDataTable
        Get
            Return Me.tablegrafico_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_categoria() As vendas_categoriaDataTable
        Get
            Return Me.tablevendas_categoria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_categoria() As estoque_categoriaDataTable
        Get
            Return Me.tableestoque_categoria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_detalhado() As estoque_detalhadoDataTable
        Get
            Return Me.tableestoque_detalhado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_marca_venda() As comp_marca_vendaDataTable
        Get
            Return Me.tablecomp_marca_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_marca_estoque() As comp_marca_estoqueDataTable
        Get
            Return Me.tablecomp_marca_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_marcacategoria_venda() As comp_marcacategoria_vendaDataTable
        Get
            Return Me.tablecomp_marcacategoria_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_marcacategoria_estoque() As comp_marcacategoria_estoqueDataTable
        Get
            Return Me.tablecomp_marcacategoria_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_categoria_venda() As comp_categoria_vendaDataTable
        Get
            Return Me.tablecomp_categoria_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_categoria_estoque() As comp_categoria_estoqueDataTable
        Get
            Return Me.tablecomp_categoria_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_grupo_venda() As comp_grupo_vendaDataTable
        Get
            Return Me.tablecomp_grupo_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_grupo_estoque() As comp_grupo_estoqueDataTable
        Get
            Return Me.tablecomp_grupo_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_genero_venda() As comp_genero_vendaDataTable
        Get
            Return Me.tablecomp_genero_venda
        End Get
    End Property
    
End Class
