Partial Public Class dsCompra
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablegrade_letra = CType(MyBase.Tables("grade_letra"),grade_letraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrade_letra) Is Nothing) Then
                Me.tablegrade_letra.InitVars
            End If
        End If
        Me.tablemodelo_cor = CType(MyBase.Tables("modelo_cor"),modelo_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor) Is Nothing) Then
                Me.tablemodelo_cor.InitVars
            End If
        End If
        Me.tablegrade_loja = CType(MyBase.Tables("grade_loja"),grade_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrade_loja) Is Nothing) Then
                Me.tablegrade_loja.InitVars
            End If
        End If
        Me.tableletras = CType(MyBase.Tables("letras"),letrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableletras) Is Nothing) Then
                Me.tableletras.InitVars
            End If
        End If
        Me.tablepedcompra = CType(MyBase.Tables("pedcompra"),pedcompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra) Is Nothing) Then
                Me.tablepedcompra.InitVars
            End If
        End If
        Me.tablepedcompra_item = CType(MyBase.Tables("pedcompra_item"),pedcompra_itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_item) Is Nothing) Then
                Me.tablepedcompra_item.InitVars
            End If
        End If
        Me.tablepedcompra_status = CType(MyBase.Tables("pedcompra_status"),pedcompra_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_status) Is Nothing) Then
                Me.tablepedcompra_status.InitVars
            End If
        End If
        Me.tablepedcompra_consulta = CType(MyBase.Tables("pedcompra_consulta"),pedcompra_consultaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_consulta) Is Nothing) Then
                Me.tablepedcompra_consulta.InitVars
            End If
        End If
        Me.tabletamanhos_incluir = CType(MyBase.Tables("tamanhos_incluir"),tamanhos_incluirDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanhos_incluir) Is Nothing) Then
                Me.tabletamanhos_incluir.InitVars
            End If
        End If
        Me.tablepedcompra_item_ajustes = CType(MyBase.Tables("pedcompra_item_ajustes"),pedcompra_item_ajustesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_item_ajustes) Is Nothing) Then
                Me.tablepedcompra_item_ajustes.InitVars
            End If
        End If
        Me.tablepedcompra_recebecabec = CType(MyBase.Tables("pedcompra_recebecabec"),pedcompra_recebecabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_recebecabec) Is Nothing) Then
                Me.tablepedcompra_recebecabec.InitVars
            End If
        End If
        Me.tablepedcompra_recebeitens = CType(MyBase.Tables("pedcompra_recebeitens"),pedcompra_recebeitensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_recebeitens) Is Nothing) Then
                Me.tablepedcompra_recebeitens.InitVars
            End If
        End If
        Me.tablemodelo = CType(MyBase.Tables("modelo"),modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo) Is Nothing) Then
                Me.tablemodelo.InitVars
            End If
        End If
        Me.tablepedcompra_statusrecebe = CType(MyBase.Tables("pedcompra_statusrecebe"),pedcompra_statusrecebeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_statusrecebe) Is Nothing) Then
                Me.tablepedcompra_statusrecebe.InitVars
            End If
        End If
        Me.tablepedcompra_recebeitensvisualizar = CType(MyBase.Tables("pedcompra_recebeitensvisualizar"),pedcompra_recebeitensvisualizarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_recebeitensvisualizar) Is Nothing) Then
                Me.tablepedcompra_recebeitensvisualizar.InitVars
            End If
        End If
        Me.tablemetas_loja_compra = CType(MyBase.Tables("metas_loja_compra"),metas_loja_compraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemetas_loja_compra) Is Nothing) Then
                Me.tablemetas_loja_compra.InitVars
            End If
        End If
        Me.tablepedcompra_avisoloja = CType(MyBase.Tables("pedcompra_avisoloja"),pedcompra_avisolojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_avisoloja) Is Nothing) Then
                Me.tablepedcompra_avisoloja.InitVars
            End If
        End If
        Me.tablecomprador = CType(MyBase.Tables("comprador"),compradorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomprador) Is Nothing) Then
                Me.tablecomprador.InitVars
            End If
        End If
        Me.tablecota_comprador = CType(MyBase.Tables("cota_comprador"),cota_compradorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecota_comprador) Is Nothing) Then
                Me.tablecota_comprador.InitVars
            End If
        End If
        Me.tablelistaparafornecedor = CType(MyBase.Tables("listaparafornecedor"),listaparafornecedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelistaparafornecedor) Is Nothing) Then
                Me.tablelistaparafornecedor.InitVars
            End If
        End If
        Me.tabletamanhos = CType(MyBase.Tables("tamanhos"),tamanhosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanhos) Is Nothing) Then
                Me.tabletamanhos.InitVars
            End If
        End If
        Me.tabletipo_pedido = CType(MyBase.Tables("tipo_pedido"),tipo_pedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletipo_pedido) Is Nothing) Then
                Me.tabletipo_pedido.InitVars
            End If
        End If
        Me.relationFK__pedcompra__cod_p__1BC821DD = Me.Relations("FK__pedcompra__cod_p__1BC821DD")
        Me.relationFK__pedcompra__cod_s__29221CFB = Me.Relations("FK__pedcompra__cod_s__29221CFB")
        Me.relationNVRI_PEDCOMPRAITEM_PEDCOMPRA_RE_NVRF = Me.Relations("NVRI_PEDCOMPRAITEM_PEDCOMPRA_RE_NVRF")
        Me.relationNVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF = Me.Relations("NVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF")
        Me.relationNVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF = Me.Relations("NVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF")
        Me.relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF = Me.Relations("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF")
        Me.relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1 = Me.Relations("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1")
        Me.relationNVRI_PEDCOMPRA_FORNECEDOR_RE_NVRF = Me.Relations("NVRI_PEDCOMPRA_FORNECEDOR_RE_NVRF")
        Me.relationFK__pedcompra__cod_s__351DDF8C = Me.Relations("FK__pedcompra__cod_s__351DDF8C")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCompra"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCompra.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablegrade_letra = New grade_letraDataTable()
        MyBase.Tables.Add(Me.tablegrade_letra)
        Me.tablemodelo_cor = New modelo_corDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor)
        Me.tablegrade_loja = New grade_lojaDataTable()
        MyBase.Tables.Add(Me.tablegrade_loja)
        Me.tableletras = New letrasDataTable()
        MyBase.Tables.Add(Me.tableletras)
        Me.tablepedcompra = New pedcompraDataTable()
        MyBase.Tables.Add(Me.tablepedcompra)
        Me.tablepedcompra_item = New pedcompra_itemDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_item)
        Me.tablepedcompra_status = New pedcompra_statusDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_status)
        Me.tablepedcompra_consulta = New pedcompra_consultaDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_consulta)
        Me.tabletamanhos_incluir = New tamanhos_incluirDataTable()
        MyBase.Tables.Add(Me.tabletamanhos_incluir)
        Me.tablepedcompra_item_ajustes = New pedcompra_item_ajustesDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_item_ajustes)
        Me.tablepedcompra_recebecabec = New pedcompra_recebecabecDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_recebecabec)
        Me.tablepedcompra_recebeitens = New pedcompra_recebeitensDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_recebeitens)
        Me.tablemodelo = New modeloDataTable()
        MyBase.Tables.Add(Me.tablemodelo)
        Me.tablepedcompra_statusrecebe = New pedcompra_statusrecebeDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_statusrecebe)
        Me.tablepedcompra_recebeitensvisualizar = New pedcompra_recebeitensvisualizarDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_recebeitensvisualizar)
        Me.tablemetas_loja_compra = New metas_loja_compraDataTable()
        MyBase.Tables.Add(Me.tablemetas_loja_compra)
        Me.tablepedcompra_avisoloja = New pedcompra_avisolojaDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_avisoloja)
        Me.tablecomprador = New compradorDataTable()
        MyBase.Tables.Add(Me.tablecomprador)
        Me.tablecota_comprador = New cota_compradorDataTable()
        MyBase.Tables.Add(Me.tablecota_comprador)
        Me.tablelistaparafornecedor = New listaparafornecedorDataTable()
        MyBase.Tables.Add(Me.tablelistaparafornecedor)
        Me.tabletamanhos = New tamanhosDataTable()
        MyBase.Tables.Add(Me.tabletamanhos)
        Me.tabletipo_pedido = New tipo_pedidoDataTable()
        MyBase.Tables.Add(Me.tabletipo_pedido)
        Me.relationFK__pedcompra__cod_p__1BC821DD = New Global.System.Data.DataRelation("FK__pedcompra__cod_p__1BC821DD", New Global.System.Data.DataColumn() {Me.tablepedcompra.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra_item.cod_pedcompraColumn}, false)
        Me.Relations.Add(Me.relationFK__pedcompra__cod_p__1BC821DD)
        Me.relationFK__pedcompra__cod_s__29221CFB = New Global.System.Data.DataRelation("FK__pedcompra__cod_s__29221CFB", New Global.System.Data.DataColumn() {Me.tablepedcompra_status.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra.cod_statusColumn}, false)
        Me.Relations.Add(Me.relationFK__pedcompra__cod_s__29221CFB)
        Me.relationNVRI_PEDCOMPRAITEM_PEDCOMPRA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_PEDCOMPRAITEM_PEDCOMPRA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablepedcompra.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra_item_ajustes.cod_pedcompraColumn}, false)
        Me.Relations.Add(Me.relationNVRI_PEDCOMPRAITEM_PEDCOMPRA_RE_NVRF)
        Me.relationNVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablepedcompra.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra_recebecabec.cod_pedcompraColumn}, false)
        Me.Relations.Add(Me.relationNVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF)
        Me.relationNVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF = New Global.System.Data.DataRelation("NVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablepedcompra_recebecabec.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra_recebeitens.cod_recebecabecColumn}, false)
        Me.Relations.Add(Me.relationNVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF)
        Me.relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF = New Global.System.Data.DataRelation("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablemodelo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra_item.cod_modeloColumn}, false)
        Me.Relations.Add(Me.relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF)
        Me.relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1 = New Global.System.Data.DataRelation("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1", New Global.System.Data.DataColumn() {Me.tablemodelo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra_item_ajustes.cod_modeloColumn}, false)
        Me.Relations.Add(Me.relationNVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1)
        Me.relationNVRI_PEDCOMPRA_FORNECEDOR_RE_NVRF = New Global.System.Data.DataRelation("NVRI_PEDCOMPRA_FORNECEDOR_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablepedcompra_consulta.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra.cod_fornecedorColumn}, false)
        Me.Relations.Add(Me.relationNVRI_PEDCOMPRA_FORNECEDOR_RE_NVRF)
        Me.relationFK__pedcompra__cod_s__351DDF8C = New Global.System.Data.DataRelation("FK__pedcompra__cod_s__351DDF8C", New Global.System.Data.DataColumn() {Me.tablepedcompra_status.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablepedcompra.cod_statusrecebeColumn}, false)
        Me.Relations.Add(Me.relationFK__pedcompra__cod_s__351DDF8C)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegrade_letra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo_cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegrade_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeletras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_item() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_consulta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetamanhos_incluir() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_item_ajustes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_recebecabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_recebeitens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_statusrecebe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_recebeitensvisualizar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemetas_loja_compra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_avisoloja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomprador() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecota_comprador() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelistaparafornecedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetamanhos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetipo_pedido() As Boolean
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
        Dim ds As dsCompra = New dsCompra()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class grade_letraDataTable
        Inherits Global.System.Data.TypedTableBase(Of grade_letraRow)
        
        Private columnordem As Global.System.Data.DataColumn
        
        Private columncod_tamanho As Global.System.Data.DataColumn
        
        Private columntamanho As Global.System.Data.DataColumn
        
        Private columncampoA As Global.System.Data.DataColumn
        
        Private columncampoB As Global.System.Data.DataColumn
        
        Private columncampoC As Global.System.Data.DataColumn
        
        Private columncampoD As Global.System.Data.DataColumn
        
        Private columncampoE As Global.System.Data.DataColumn
        
        Private columncampoF As Global.System.Data.DataColumn
        
        Private columncampoG As Global.System.Data.DataColumn
        
        Private columncampoH As Global.System.Data.DataColumn
        
        Private columncampoI As Global.System.Data.DataColumn
        
        Private columncampoJ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "grade_letra"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ordemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tamanhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tamanho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tamanhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamanho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campoJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampoJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As grade_letraRow
            Get
                Return CType(Me.Rows(index),grade_letraRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_letraRowChanging As grade_letraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_letraRowChanged As grade_letraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_letraRowDeleting As grade_letraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_letraRowDeleted As grade_letraRowChangeEventHandler
        
    End Class
    
End Class
