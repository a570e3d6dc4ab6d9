Option Strict Off
Option Explicit On

Partial Public Class dsEstoque
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablegrade_loja_cor = CType(MyBase.Tables("grade_loja_cor"),grade_loja_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrade_loja_cor) Is Nothing) Then
                Me.tablegrade_loja_cor.InitVars
            End If
        End If
        Me.tableestoque_por_modelocor_loja = CType(MyBase.Tables("estoque_por_modelocor_loja"),estoque_por_modelocor_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_por_modelocor_loja) Is Nothing) Then
                Me.tableestoque_por_modelocor_loja.InitVars
            End If
        End If
        Me.tableestoque = CType(MyBase.Tables("estoque"),estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque) Is Nothing) Then
                Me.tableestoque.InitVars
            End If
        End If
        Me.tabletamanhos_disponiveis = CType(MyBase.Tables("tamanhos_disponiveis"),tamanhos_disponiveisDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanhos_disponiveis) Is Nothing) Then
                Me.tabletamanhos_disponiveis.InitVars
            End If
        End If
        Me.tableloja = CType(MyBase.Tables("loja"),lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja) Is Nothing) Then
                Me.tableloja.InitVars
            End If
        End If
        Me.tablemodelo_cor = CType(MyBase.Tables("modelo_cor"),modelo_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor) Is Nothing) Then
                Me.tablemodelo_cor.InitVars
            End If
        End If
        Me.tableestoque_marca = CType(MyBase.Tables("estoque_marca"),estoque_marcaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_marca) Is Nothing) Then
                Me.tableestoque_marca.InitVars
            End If
        End If
        Me.tableexportar_estoque = CType(MyBase.Tables("exportar_estoque"),exportar_estoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexportar_estoque) Is Nothing) Then
                Me.tableexportar_estoque.InitVars
            End If
        End If
        Me.tabletransferencias = CType(MyBase.Tables("transferencias"),transferenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferencias) Is Nothing) Then
                Me.tabletransferencias.InitVars
            End If
        End If
        Me.tabletransferencia_auto = CType(MyBase.Tables("transferencia_auto"),transferencia_autoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferencia_auto) Is Nothing) Then
                Me.tabletransferencia_auto.InitVars
            End If
        End If
        Me.tableexportar_estoque2 = CType(MyBase.Tables("exportar_estoque2"),exportar_estoque2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableexportar_estoque2) Is Nothing) Then
                Me.tableexportar_estoque2.InitVars
            End If
        End If
        Me.tableestoque_por_modelocor_loja_vendas = CType(MyBase.Tables("estoque_por_modelocor_loja_vendas"),estoque_por_modelocor_loja_vendasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_por_modelocor_loja_vendas) Is Nothing) Then
                Me.tableestoque_por_modelocor_loja_vendas.InitVars
            End If
        End If
        Me.tableestoque_vendas_compras = CType(MyBase.Tables("estoque_vendas_compras"),estoque_vendas_comprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_vendas_compras) Is Nothing) Then
                Me.tableestoque_vendas_compras.InitVars
            End If
        End If
        Me.tableestoque_vendas_compras_agrupado = CType(MyBase.Tables("estoque_vendas_compras_agrupado"),estoque_vendas_compras_agrupadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_vendas_compras_agrupado) Is Nothing) Then
                Me.tableestoque_vendas_compras_agrupado.InitVars
            End If
        End If
        Me.tablegiro_modelo = CType(MyBase.Tables("giro_modelo"),giro_modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegiro_modelo) Is Nothing) Then
                Me.tablegiro_modelo.InitVars
            End If
        End If
        Me.tablerecebe_estqoue = CType(MyBase.Tables("recebe_estqoue"),recebe_estqoueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecebe_estqoue) Is Nothing) Then
                Me.tablerecebe_estqoue.InitVars
            End If
        End If
        Me.tablecores_disponiveis = CType(MyBase.Tables("cores_disponiveis"),cores_disponiveisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecores_disponiveis) Is Nothing) Then
                Me.tablecores_disponiveis.InitVars
            End If
        End If
        Me.tablefaltas1 = CType(MyBase.Tables("faltas1"),faltas1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablefaltas1) Is Nothing) Then
                Me.tablefaltas1.InitVars
            End If
        End If
        Me.tablefaltas2 = CType(MyBase.Tables("faltas2"),faltas2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablefaltas2) Is Nothing) Then
                Me.tablefaltas2.InitVars
            End If
        End If
        Me.tableexportar_estoque3 = CType(MyBase.Tables("exportar_estoque3"),exportar_estoque3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableexportar_estoque3) Is Nothing) Then
                Me.tableexportar_estoque3.InitVars
            End If
        End If
        Me.tableparametros = CType(MyBase.Tables("parametros"),parametrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparametros) Is Nothing) Then
                Me.tableparametros.InitVars
            End If
        End If
        Me.tablealerta_movimento = CType(MyBase.Tables("alerta_movimento"),alerta_movimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealerta_movimento) Is Nothing) Then
                Me.tablealerta_movimento.InitVars
            End If
        End If
        Me.tableestoque_final_drasalin = CType(MyBase.Tables("estoque_final_drasalin"),estoque_final_drasalinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestoque_final_drasalin) Is Nothing) Then
                Me.tableestoque_final_drasalin.InitVars
            End If
        End If
        Me.relationGrade = Me.Relations("Grade")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsEstoque"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsEstoque.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablegrade_loja_cor = New grade_loja_corDataTable()
        MyBase.Tables.Add(Me.tablegrade_loja_cor)
        Me.tableestoque_por_modelocor_loja = New estoque_por_modelocor_lojaDataTable()
        MyBase.Tables.Add(Me.tableestoque_por_modelocor_loja)
        Me.tableestoque = New estoqueDataTable()
        MyBase.Tables.Add(Me.tableestoque)
        Me.tabletamanhos_disponiveis = New tamanhos_disponiveisDataTable()
        MyBase.Tables.Add(Me.tabletamanhos_disponiveis)
        Me.tableloja = New lojaDataTable()
        MyBase.Tables.Add(Me.tableloja)
        Me.tablemodelo_cor = New modelo_corDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor)
        Me.tableestoque_marca = New estoque_marcaDataTable()
        MyBase.Tables.Add(Me.tableestoque_marca)
        Me.tableexportar_estoque = New exportar_estoqueDataTable()
        MyBase.Tables.Add(Me.tableexportar_estoque)
        Me.tabletransferencias = New transferenciasDataTable()
        MyBase.Tables.Add(Me.tabletransferencias)
        Me.tabletransferencia_auto = New transferencia_autoDataTable()
        MyBase.Tables.Add(Me.tabletransferencia_auto)
        Me.tableexportar_estoque2 = New exportar_estoque2DataTable()
        MyBase.Tables.Add(Me.tableexportar_estoque2)
        Me.tableestoque_por_modelocor_loja_vendas = New estoque_por_modelocor_loja_vendasDataTable()
        MyBase.Tables.Add(Me.tableestoque_por_modelocor_loja_vendas)
        Me.tableestoque_vendas_compras = New estoque_vendas_comprasDataTable()
        MyBase.Tables.Add(Me.tableestoque_vendas_compras)
        Me.tableestoque_vendas_compras_agrupado = New estoque_vendas_compras_agrupadoDataTable()
        MyBase.Tables.Add(Me.tableestoque_vendas_compras_agrupado)
        Me.tablegiro_modelo = New giro_modeloDataTable()
        MyBase.Tables.Add(Me.tablegiro_modelo)
        Me.tablerecebe_estqoue = New recebe_estqoueDataTable()
        MyBase.Tables.Add(Me.tablerecebe_estqoue)
        Me.tablecores_disponiveis = New cores_disponiveisDataTable()
        MyBase.Tables.Add(Me.tablecores_disponiveis)
        Me.tablefaltas1 = New faltas1DataTable()
        MyBase.Tables.Add(Me.tablefaltas1)
        Me.tablefaltas2 = New faltas2DataTable()
        MyBase.Tables.Add(Me.tablefaltas2)
        Me.tableexportar_estoque3 = New exportar_estoque3DataTable()
        MyBase.Tables.Add(Me.tableexportar_estoque3)
        Me.tableparametros = New parametrosDataTable()
        MyBase.Tables.Add(Me.tableparametros)
        Me.tablealerta_movimento = New alerta_movimentoDataTable()
        MyBase.Tables.Add(Me.tablealerta_movimento)
        Me.tableestoque_final_drasalin = New estoque_final_drasalinDataTable()
        MyBase.Tables.Add(Me.tableestoque_final_drasalin)
        Me.relationGrade = New Global.System.Data.DataRelation("Grade", New Global.System.Data.DataColumn() {Me.tablefaltas1.codigo_modelocorColumn}, New Global.System.Data.DataColumn() {Me.tablefaltas2.cod_modelocorColumn}, false)
        Me.Relations.Add(Me.relationGrade)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegrade_loja_cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_por_modelocor_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetamanhos_disponiveis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo_cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_marca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeexportar_estoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferencias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferencia_auto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeexportar_estoque2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_por_modelocor_loja_vendas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_vendas_compras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_vendas_compras_agrupado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegiro_modelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerecebe_estqoue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecores_disponiveis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefaltas1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefaltas2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeexportar_estoque3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeparametros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializealerta_movimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestoque_final_drasalin() As Boolean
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
        Dim ds As dsEstoque = New dsEstoque()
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
    Partial Public Class grade_loja_corDataTable
        Inherits Global.System.Data.TypedTableBase(Of grade_loja_corRow)
        
        Private columncor_aux As Global.System.Data.DataColumn
        
        Private columnfantasia As Global.System.Data.DataColumn
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columncod_modelocor As Global.System.Data.DataColumn
        
        Private columnalerta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "grade_loja_cor"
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
        Public ReadOnly Property cor_auxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor_aux
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfantasia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_modelocorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_modelocor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property alertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalerta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As grade_loja_corRow
            Get
                Return CType(Me.Rows(index),grade_loja_corRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_loja_corRowChanging As grade_loja_corRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_loja_corRowChanged As grade_loja_corRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_loja_corRowDeleting As grade_loja_corRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event grade_loja_corRowDeleted As grade_loja_corRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addgrade_loja_corRow(ByVal row As grade_loja_corRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addgrade_loja_corRow(ByVal cor_aux As String, ByVal fantasia As String, ByVal codigo As Integer, ByVal cod_modelocor As Integer, ByVal alerta As Integer) As grade_loja_corRow
            Dim rowgrade_loja_corRow As grade_loja_corRow = CType(Me.NewRow,grade_loja_corRow)
            Dim columnValuesArray() As Object = New Object() {cor_aux, fantasia, codigo, cod_modelocor, alerta}
            rowgrade_loja_corRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgrade_loja_corRow)
            Return rowgrade_loja_corRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As grade_loja_corDataTable = CType(MyBase.Clone,grade_loja_corDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
