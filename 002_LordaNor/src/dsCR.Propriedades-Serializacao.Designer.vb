Option Strict Off
Option Explicit On

Partial Public Class dsCR
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_genero_estoque() As comp_genero_estoqueDataTable
        Get
            Return Me.tablecomp_genero_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_loja_venda() As comp_loja_vendaDataTable
        Get
            Return Me.tablecomp_loja_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comp_loja_estoque() As comp_loja_estoqueDataTable
        Get
            Return Me.tablecomp_loja_estoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comparativo_semestral() As comparativo_semestralDataTable
        Get
            Return Me.tablecomparativo_semestral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property metas_semestral() As metas_semestralDataTable
        Get
            Return Me.tablemetas_semestral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property giro_recebido_vendido() As giro_recebido_vendidoDataTable
        Get
            Return Me.tablegiro_recebido_vendido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recebimento_dia() As recebimento_diaDataTable
        Get
            Return Me.tablerecebimento_dia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_dia() As vendas_diaDataTable
        Get
            Return Me.tablevendas_dia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoquedetalhado_por_marca() As estoquedetalhado_por_marcaDataTable
        Get
            Return Me.tableestoquedetalhado_por_marca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property compras_agrupado() As compras_agrupadoDataTable
        Get
            Return Me.tablecompras_agrupado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property compras_agruado_detalhe() As compras_agruado_detalheDataTable
        Get
            Return Me.tablecompras_agruado_detalhe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ultimas_vendas_modelo() As ultimas_vendas_modeloDataTable
        Get
            Return Me.tableultimas_vendas_modelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ultimos_recebimentos_modelo() As ultimos_recebimentos_modeloDataTable
        Get
            Return Me.tableultimos_recebimentos_modelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property meses() As mesesDataTable
        Get
            Return Me.tablemeses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property compras_categoria() As compras_categoriaDataTable
        Get
            Return Me.tablecompras_categoria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_diarias() As vendas_diariasDataTable
        Get
            Return Me.tablevendas_diarias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_modelo_detalhado() As vendas_modelo_detalhadoDataTable
        Get
            Return Me.tablevendas_modelo_detalhado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_valores() As estoque_valoresDataTable
        Get
            Return Me.tableestoque_valores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property melhores_marcas_loja() As melhores_marcas_lojaDataTable
        Get
            Return Me.tablemelhores_marcas_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property horario_pico() As horario_picoDataTable
        Get
            Return Me.tablehorario_pico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendas_detalhadas() As vendas_detalhadasDataTable
        Get
            Return Me.tablevendas_detalhadas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoqueteorico() As estoqueteoricoDataTable
        Get
            Return Me.tableestoqueteorico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property compras_detalhado() As compras_detalhadoDataTable
        Get
            Return Me.tablecompras_detalhado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedidos_pendentes() As pedidos_pendentesDataTable
        Get
            Return Me.tablepedidos_pendentes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_geral_novo() As estoque_geral_novoDataTable
        Get
            Return Me.tableestoque_geral_novo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property compras_cotas() As compras_cotasDataTable
        Get
            Return Me.tablecompras_cotas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property compras_cotas_resumo() As compras_cotas_resumoDataTable
        Get
            Return Me.tablecompras_cotas_resumo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_numeracao() As estoque_numeracaoDataTable
        Get
            Return Me.tableestoque_numeracao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recebimento_expandir() As recebimento_expandirDataTable
        Get
            Return Me.tablerecebimento_expandir
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comparativo_anual() As comparativo_anualDataTable
        Get
            Return Me.tablecomparativo_anual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estoque_lojamarcatamanho() As estoque_lojamarcatamanhoDataTable
        Get
            Return Me.tableestoque_lojamarcatamanho
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recebimento_parcelar() As recebimento_parcelarDataTable
        Get
            Return Me.tablerecebimento_parcelar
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
        Dim cln As dsCR = CType(MyBase.Clone,dsCR)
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
    
End Class
