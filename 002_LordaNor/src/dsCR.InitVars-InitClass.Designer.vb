Partial Public Class dsCR
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableestoque_por_marca = CType(MyBase.Tables("estoque_por_marca"),estoque_por_marcaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_por_marca) Is Nothing) Then
                Me.tableestoque_por_marca.InitVars
            End If
        End If
        Me.tablemarca = CType(MyBase.Tables("marca"),marcaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemarca) Is Nothing) Then
                Me.tablemarca.InitVars
            End If
        End If
        Me.tablemelhores_modelos = CType(MyBase.Tables("melhores_modelos"),melhores_modelosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemelhores_modelos) Is Nothing) Then
                Me.tablemelhores_modelos.InitVars
            End If
        End If
        Me.tablemodelo_cor_geral = CType(MyBase.Tables("modelo_cor_geral"),modelo_cor_geralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor_geral) Is Nothing) Then
                Me.tablemodelo_cor_geral.InitVars
            End If
        End If
        Me.tablerecebimento_detalhado = CType(MyBase.Tables("recebimento_detalhado"),recebimento_detalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecebimento_detalhado) Is Nothing) Then
                Me.tablerecebimento_detalhado.InitVars
            End If
        End If
        Me.tablerecebimento_agrupado = CType(MyBase.Tables("recebimento_agrupado"),recebimento_agrupadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecebimento_agrupado) Is Nothing) Then
                Me.tablerecebimento_agrupado.InitVars
            End If
        End If
        Me.tablemelhores_marcas = CType(MyBase.Tables("melhores_marcas"),melhores_marcasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemelhores_marcas) Is Nothing) Then
                Me.tablemelhores_marcas.InitVars
            End If
        End If
        Me.tablevendas_loja = CType(MyBase.Tables("vendas_loja"),vendas_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_loja) Is Nothing) Then
                Me.tablevendas_loja.InitVars
            End If
        End If
        Me.tablevendas_vendedor = CType(MyBase.Tables("vendas_vendedor"),vendas_vendedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_vendedor) Is Nothing) Then
                Me.tablevendas_vendedor.InitVars
            End If
        End If
        Me.tablevendas_modelo = CType(MyBase.Tables("vendas_modelo"),vendas_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_modelo) Is Nothing) Then
                Me.tablevendas_modelo.InitVars
            End If
        End If
        Me.tableagrupado_loja = CType(MyBase.Tables("agrupado_loja"),agrupado_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagrupado_loja) Is Nothing) Then
                Me.tableagrupado_loja.InitVars
            End If
        End If
        Me.tableagrupado_vendedor = CType(MyBase.Tables("agrupado_vendedor"),agrupado_vendedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagrupado_vendedor) Is Nothing) Then
                Me.tableagrupado_vendedor.InitVars
            End If
        End If
        Me.tablevendas_loja_grafico = CType(MyBase.Tables("vendas_loja_grafico"),vendas_loja_graficoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_loja_grafico) Is Nothing) Then
                Me.tablevendas_loja_grafico.InitVars
            End If
        End If
        Me.tablegrafico_loja = CType(MyBase.Tables("grafico_loja"),grafico_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrafico_loja) Is Nothing) Then
                Me.tablegrafico_loja.InitVars
            End If
        End If
        Me.tablevendas_categoria = CType(MyBase.Tables("vendas_categoria"),vendas_categoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_categoria) Is Nothing) Then
                Me.tablevendas_categoria.InitVars
            End If
        End If
        Me.tableestoque_categoria = CType(MyBase.Tables("estoque_categoria"),estoque_categoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_categoria) Is Nothing) Then
                Me.tableestoque_categoria.InitVars
            End If
        End If
        Me.tableestoque_detalhado = CType(MyBase.Tables("estoque_detalhado"),estoque_detalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_detalhado) Is Nothing) Then
                Me.tableestoque_detalhado.InitVars
            End If
        End If
        Me.tablecomp_marca_venda = CType(MyBase.Tables("comp_marca_venda"),comp_marca_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_marca_venda) Is Nothing) Then
                Me.tablecomp_marca_venda.InitVars
            End If
        End If
        Me.tablecomp_marca_estoque = CType(MyBase.Tables("comp_marca_estoque"),comp_marca_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_marca_estoque) Is Nothing) Then
                Me.tablecomp_marca_estoque.InitVars
            End If
        End If
        Me.tablecomp_marcacategoria_venda = CType(MyBase.Tables("comp_marcacategoria_venda"),comp_marcacategoria_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_marcacategoria_venda) Is Nothing) Then
                Me.tablecomp_marcacategoria_venda.InitVars
            End If
        End If
        Me.tablecomp_marcacategoria_estoque = CType(MyBase.Tables("comp_marcacategoria_estoque"),comp_marcacategoria_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_marcacategoria_estoque) Is Nothing) Then
                Me.tablecomp_marcacategoria_estoque.InitVars
            End If
        End If
        Me.tablecomp_categoria_venda = CType(MyBase.Tables("comp_categoria_venda"),comp_categoria_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_categoria_venda) Is Nothing) Then
                Me.tablecomp_categoria_venda.InitVars
            End If
        End If
        Me.tablecomp_categoria_estoque = CType(MyBase.Tables("comp_categoria_estoque"),comp_categoria_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_categoria_estoque) Is Nothing) Then
                Me.tablecomp_categoria_estoque.InitVars
            End If
        End If
        Me.tablecomp_grupo_venda = CType(MyBase.Tables("comp_grupo_venda"),comp_grupo_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_grupo_venda) Is Nothing) Then
                Me.tablecomp_grupo_venda.InitVars
            End If
        End If
        Me.tablecomp_grupo_estoque = CType(MyBase.Tables("comp_grupo_estoque"),comp_grupo_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_grupo_estoque) Is Nothing) Then
                Me.tablecomp_grupo_estoque.InitVars
            End If
        End If
        Me.tablecomp_genero_venda = CType(MyBase.Tables("comp_genero_venda"),comp_genero_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_genero_venda) Is Nothing) Then
                Me.tablecomp_genero_venda.InitVars
            End If
        End If
        Me.tablecomp_genero_estoque = CType(MyBase.Tables("comp_genero_estoque"),comp_genero_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_genero_estoque) Is Nothing) Then
                Me.tablecomp_genero_estoque.InitVars
            End If
        End If
        Me.tablecomp_loja_venda = CType(MyBase.Tables("comp_loja_venda"),comp_loja_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_loja_venda) Is Nothing) Then
                Me.tablecomp_loja_venda.InitVars
            End If
        End If
        Me.tablecomp_loja_estoque = CType(MyBase.Tables("comp_loja_estoque"),comp_loja_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomp_loja_estoque) Is Nothing) Then
                Me.tablecomp_loja_estoque.InitVars
            End If
        End If
        Me.tablecomparativo_semestral = CType(MyBase.Tables("comparativo_semestral"),comparativo_semestralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomparativo_semestral) Is Nothing) Then
                Me.tablecomparativo_semestral.InitVars
            End If
        End If
        Me.tablemetas_semestral = CType(MyBase.Tables("metas_semestral"),metas_semestralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemetas_semestral) Is Nothing) Then
                Me.tablemetas_semestral.InitVars
            End If
        End If
        Me.tablegiro_recebido_vendido = CType(MyBase.Tables("giro_recebido_vendido"),giro_recebido_vendidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegiro_recebido_vendido) Is Nothing) Then
                Me.tablegiro_recebido_vendido.InitVars
            End If
        End If
        Me.tablerecebimento_dia = CType(MyBase.Tables("recebimento_dia"),recebimento_diaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecebimento_dia) Is Nothing) Then
                Me.tablerecebimento_dia.InitVars
            End If
        End If
        Me.tablevendas_dia = CType(MyBase.Tables("vendas_dia"),vendas_diaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_dia) Is Nothing) Then
                Me.tablevendas_dia.InitVars
            End If
        End If
        Me.tableestoquedetalhado_por_marca = CType(MyBase.Tables("estoquedetalhado_por_marca"),estoquedetalhado_por_marcaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoquedetalhado_por_marca) Is Nothing) Then
                Me.tableestoquedetalhado_por_marca.InitVars
            End If
        End If
        Me.tablecompras_agrupado = CType(MyBase.Tables("compras_agrupado"),compras_agrupadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompras_agrupado) Is Nothing) Then
                Me.tablecompras_agrupado.InitVars
            End If
        End If
        Me.tablecompras_agruado_detalhe = CType(MyBase.Tables("compras_agruado_detalhe"),compras_agruado_detalheDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompras_agruado_detalhe) Is Nothing) Then
                Me.tablecompras_agruado_detalhe.InitVars
            End If
        End If
        Me.tableultimas_vendas_modelo = CType(MyBase.Tables("ultimas_vendas_modelo"),ultimas_vendas_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableultimas_vendas_modelo) Is Nothing) Then
                Me.tableultimas_vendas_modelo.InitVars
            End If
        End If
        Me.tableultimos_recebimentos_modelo = CType(MyBase.Tables("ultimos_recebimentos_modelo"),ultimos_recebimentos_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableultimos_recebimentos_modelo) Is Nothing) Then
                Me.tableultimos_recebimentos_modelo.InitVars
            End If
        End If
        Me.tablemeses = CType(MyBase.Tables("meses"),mesesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemeses) Is Nothing) Then
                Me.tablemeses.InitVars
            End If
        End If
        Me.tablecompras_categoria = CType(MyBase.Tables("compras_categoria"),compras_categoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompras_categoria) Is Nothing) Then
                Me.tablecompras_categoria.InitVars
            End If
        End If
        Me.tablevendas_diarias = CType(MyBase.Tables("vendas_diarias"),vendas_diariasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_diarias) Is Nothing) Then
                Me.tablevendas_diarias.InitVars
            End If
        End If
        Me.tablevendas_modelo_detalhado = CType(MyBase.Tables("vendas_modelo_detalhado"),vendas_modelo_detalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_modelo_detalhado) Is Nothing) Then
                Me.tablevendas_modelo_detalhado.InitVars
            End If
        End If
        Me.tableestoque_valores = CType(MyBase.Tables("estoque_valores"),estoque_valoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_valores) Is Nothing) Then
                Me.tableestoque_valores.InitVars
            End If
        End If
        Me.tablemelhores_marcas_loja = CType(MyBase.Tables("melhores_marcas_loja"),melhores_marcas_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemelhores_marcas_loja) Is Nothing) Then
                Me.tablemelhores_marcas_loja.InitVars
            End If
        End If
        Me.tablehorario_pico = CType(MyBase.Tables("horario_pico"),horario_picoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehorario_pico) Is Nothing) Then
                Me.tablehorario_pico.InitVars
            End If
        End If
        Me.tablevendas_detalhadas = CType(MyBase.Tables("vendas_detalhadas"),vendas_detalhadasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendas_detalhadas) Is Nothing) Then
                Me.tablevendas_detalhadas.InitVars
            End If
        End If
        Me.tableestoqueteorico = CType(MyBase.Tables("estoqueteorico"),estoqueteoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoqueteorico) Is Nothing) Then
                Me.tableestoqueteorico.InitVars
            End If
        End If
        Me.tablecompras_detalhado = CType(MyBase.Tables("compras_detalhado"),compras_detalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompras_detalhado) Is Nothing) Then
                Me.tablecompras_detalhado.InitVars
            End If
        End If
        Me.tablepedidos_pendentes = CType(MyBase.Tables("pedidos_pendentes"),pedidos_pendentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedidos_pendentes) Is Nothing) Then
                Me.tablepedidos_pendentes.InitVars
            End If
        End If
        Me.tableestoque_geral_novo = CType(MyBase.Tables("estoque_geral_novo"),estoque_geral_novoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_geral_novo) Is Nothing) Then
                Me.tableestoque_geral_novo.InitVars
            End If
        End If
        Me.tablecompras_cotas = CType(MyBase.Tables("compras_cotas"),compras_cotasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompras_cotas) Is Nothing) Then
                Me.tablecompras_cotas.InitVars
            End If
        End If
        Me.tablecompras_cotas_resumo = CType(MyBase.Tables("compras_cotas_resumo"),compras_cotas_resumoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompras_cotas_resumo) Is Nothing) Then
                Me.tablecompras_cotas_resumo.InitVars
            End If
        End If
        Me.tableestoque_numeracao = CType(MyBase.Tables("estoque_numeracao"),estoque_numeracaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_numeracao) Is Nothing) Then
                Me.tableestoque_numeracao.InitVars
            End If
        End If
        Me.tablerecebimento_expandir = CType(MyBase.Tables("recebimento_expandir"),recebimento_expandirDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecebimento_expandir) Is Nothing) Then
                Me.tablerecebimento_expandir.InitVars
            End If
        End If
        Me.tablecomparativo_anual = CType(MyBase.Tables("comparativo_anual"),comparativo_anualDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomparativo_anual) Is Nothing) Then
                Me.tablecomparativo_anual.InitVars
            End If
        End If
        Me.tableestoque_lojamarcatamanho = CType(MyBase.Tables("estoque_lojamarcatamanho"),estoque_lojamarcatamanhoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_lojamarcatamanho) Is Nothing) Then
                Me.tableestoque_lojamarcatamanho.InitVars
            End If
        End If
        Me.tablerecebimento_parcelar = CType(MyBase.Tables("recebimento_parcelar"),recebimento_parcelarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecebimento_parcelar) Is Nothing) Then
                Me.tablerecebimento_parcelar.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCR"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCR.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableestoque_por_marca = New estoque_por_marcaDataTable()
        MyBase.Tables.Add(Me.tableestoque_por_marca)
        Me.tablemarca = New marcaDataTable()
        MyBase.Tables.Add(Me.tablemarca)
        Me.tablemelhores_modelos = New melhores_modelosDataTable()
        MyBase.Tables.Add(Me.tablemelhores_modelos)
        Me.tablemodelo_cor_geral = New modelo_cor_geralDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor_geral)
        Me.tablerecebimento_detalhado = New recebimento_detalhadoDataTable()
        MyBase.Tables.Add(Me.tablerecebimento_detalhado)
        Me.tablerecebimento_agrupado = New recebimento_agrupadoDataTable()
        MyBase.Tables.Add(Me.tablerecebimento_agrupado)
        Me.tablemelhores_marcas = New melhores_marcasDataTable()
        MyBase.Tables.Add(Me.tablemelhores_marcas)
        Me.tablevendas_loja = New vendas_lojaDataTable()
        MyBase.Tables.Add(Me.tablevendas_loja)
        Me.tablevendas_vendedor = New vendas_vendedorDataTable()
        MyBase.Tables.Add(Me.tablevendas_vendedor)
        Me.tablevendas_modelo = New vendas_modeloDataTable()
        MyBase.Tables.Add(Me.tablevendas_modelo)
        Me.tableagrupado_loja = New agrupado_lojaDataTable()
        MyBase.Tables.Add(Me.tableagrupado_loja)
        Me.tableagrupado_vendedor = New agrupado_vendedorDataTable()
        MyBase.Tables.Add(Me.tableagrupado_vendedor)
        Me.tablevendas_loja_grafico = New vendas_loja_graficoDataTable()
        MyBase.Tables.Add(Me.tablevendas_loja_grafico)
        Me.tablegrafico_loja = New grafico_lojaDataTable()
        MyBase.Tables.Add(Me.tablegrafico_loja)
        Me.tablevendas_categoria = New vendas_categoriaDataTable()
        MyBase.Tables.Add(Me.tablevendas_categoria)
        Me.tableestoque_categoria = New estoque_categoriaDataTable()
        MyBase.Tables.Add(Me.tableestoque_categoria)
        Me.tableestoque_detalhado = New estoque_detalhadoDataTable()
        MyBase.Tables.Add(Me.tableestoque_detalhado)
        Me.tablecomp_marca_venda = New comp_marca_vendaDataTable()
        MyBase.Tables.Add(Me.tablecomp_marca_venda)
        Me.tablecomp_marca_estoque = New comp_marca_estoqueDataTable()
        MyBase.Tables.Add(Me.tablecomp_marca_estoque)
        Me.tablecomp_marcacategoria_venda = New comp_marcacategoria_vendaDataTable()
        MyBase.Tables.Add(Me.tablecomp_marcacategoria_venda)
        Me.tablecomp_marcacategoria_estoque = New comp_marcacategoria_estoqueDataTable()
        MyBase.Tables.Add(Me.tablecomp_marcacategoria_estoque)
        Me.tablecomp_categoria_venda = New comp_categoria_vendaDataTable()
        MyBase.Tables.Add(Me.tablecomp_categoria_venda)
        Me.tablecomp_categoria_estoque = New comp_categoria_estoqueDataTable()
        MyBase.Tables.Add(Me.tablecomp_categoria_estoque)
        Me.tablecomp_grupo_venda = New comp_grupo_vendaDataTable()
        MyBase.Tables.Add(Me.tablecomp_grupo_venda)
        Me.tablecomp_grupo_estoque = New comp_grupo_estoqueDataTable()
        MyBase.Tables.Add(Me.tablecomp_grupo_estoque)
        Me.tablecomp_genero_venda = New comp_genero_vendaDataTable()
        MyBase.Tables.Add(Me.tablecomp_genero_venda)
        Me.tablecomp_genero_estoque = New comp_genero_estoqueDataTable()
        MyBase.Tables.Add(Me.tablecomp_genero_estoque)
        Me.tablecomp_loja_venda = New comp_loja_vendaDataTable()
        MyBase.Tables.Add(Me.tablecomp_loja_venda)
        Me.tablecomp_loja_estoque = New comp_loja_estoqueDataTable()
        MyBase.Tables.Add(Me.tablecomp_loja_estoque)
        Me.tablecomparativo_semestral = New comparativo_semestralDataTable()
        MyBase.Tables.Add(Me.tablecomparativo_semestral)
        Me.tablemetas_semestral = New metas_semestralDataTable()
        MyBase.Tables.Add(Me.tablemetas_semestral)
        Me.tablegiro_recebido_vendido = New giro_recebido_vendidoDataTable()
        MyBase.Tables.Add(Me.tablegiro_recebido_vendido)
        Me.tablerecebimento_dia = New recebimento_diaDataTable()
        MyBase.Tables.Add(Me.tablerecebimento_dia)
        Me.tablevendas_dia = New vendas_diaDataTable()
        MyBase.Tables.Add(Me.tablevendas_dia)
        Me.tableestoquedetalhado_por_marca = New estoquedetalhado_por_marcaDataTable()
        MyBase.Tables.Add(Me.tableestoquedetalhado_por_marca)
        Me.tablecompras_agrupado = New compras_agrupadoDataTable()
        MyBase.Tables.Add(Me.tablecompras_agrupado)
        Me.tablecompras_agruado_detalhe = New compras_agruado_detalheDataTable()
        MyBase.Tables.Add(Me.tablecompras_agruado_detalhe)
        Me.tableultimas_vendas_modelo = New ultimas_vendas_modeloDataTable()
        MyBase.Tables.Add(Me.tableultimas_vendas_modelo)
        Me.tableultimos_recebimentos_modelo = New ultimos_recebimentos_modeloDataTable()
        MyBase.Tables.Add(Me.tableultimos_recebimentos_modelo)
        Me.tablemeses = New mesesDataTable()
        MyBase.Tables.Add(Me.tablemeses)
        Me.tablecompras_categoria = New compras_categoriaDataTable()
        MyBase.Tables.Add(Me.tablecompras_categoria)
        Me.tablevendas_diarias = New vendas_diariasDataTable()
        MyBase.Tables.Add(Me.tablevendas_diarias)
        Me.tablevendas_modelo_detalhado = New vendas_modelo_detalhadoDataTable()
        MyBase.Tables.Add(Me.tablevendas_modelo_detalhado)
        Me.tableestoque_valores = New estoque_valoresDataTable()
        MyBase.Tables.Add(Me.tableestoque_valores)
        Me.tablemelhores_marcas_loja = New melhores_marcas_lojaDataTable()
        MyBase.Tables.Add(Me.tablemelhores_marcas_loja)
        Me.tablehorario_pico = New horario_picoDataTable()
        MyBase.Tables.Add(Me.tablehorario_pico)
        Me.tablevendas_detalhadas = New vendas_detalhadasDataTable()
        MyBase.Tables.Add(Me.tablevendas_detalhadas)
        Me.tableestoqueteorico = New estoqueteoricoDataTable()
        MyBase.Tables.Add(Me.tableestoqueteorico)
        Me.tablecompras_detalhado = New compras_detalhadoDataTable()
        MyBase.Tables.Add(Me.tablecompras_detalhado)
        Me.tablepedidos_pendentes = New pedidos_pendentesDataTable()
        MyBase.Tables.Add(Me.tablepedidos_pendentes)
        Me.tableestoque_geral_novo = New estoque_geral_novoDataTable()
        MyBase.Tables.Add(Me.tableestoque_geral_novo)
        Me.tablecompras_cotas = New compras_cotasDataTable()
        MyBase.Tables.Add(Me.tablecompras_cotas)
        Me.tablecompras_cotas_resumo = New compras_cotas_resumoDataTable()
        MyBase.Tables.Add(Me.tablecompras_cotas_resumo)
        Me.tableestoque_numeracao = New estoque_numeracaoDataTable()
        MyBase.Tables.Add(Me.tableestoque_numeracao)
        Me.tablerecebimento_expandir = New recebimento_expandirDataTable()
        MyBase.Tables.Add(Me.tablerecebimento_expandir)
        Me.tablecomparativo_anual = New comparativo_anualDataTable()
        MyBase.Tables.Add(Me.tablecomparativo_anual)
        Me.tableestoque_lojamarcatamanho = New estoque_lojamarcatamanhoDataTable()
        MyBase.Tables.Add(Me.tableestoque_lojamarcatamanho)
        Me.tablerecebimento_parcelar = New recebimento_parcelarDataTable()
        MyBase.Tables.Add(Me.tablerecebimento_parcelar)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_por_marca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemarca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemelhores_modelos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo_cor_geral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerecebimento_detalhado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerecebimento_agrupado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemelhores_marcas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendas_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendas_vendedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendas_modelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeagrupado_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeagrupado_vendedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendas_loja_grafico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegrafico_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendas_categoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_categoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_detalhado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_marca_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_marca_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_marcacategoria_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_marcacategoria_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_categoria_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_categoria_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_grupo_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_grupo_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_genero_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_genero_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_loja_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomp_loja_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomparativo_semestral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemetas_semestral() As Boolean
        Return false
    End Function
    
End Class
