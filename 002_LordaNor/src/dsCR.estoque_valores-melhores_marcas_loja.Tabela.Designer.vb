Option Strict Off
Option Explicit On

Partial Public Class dsCR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class estoque_valoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of estoque_valoresRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqtd_estoque = MyBase.Columns("qtd_estoque")
            Me.columnvenda_estoque = MyBase.Columns("venda_estoque")
            Me.columncusto_estoque = MyBase.Columns("custo_estoque")
            Me.columncod_loja = MyBase.Columns("cod_loja")
            Me.columnmarkup_estoque = MyBase.Columns("markup_estoque")
            Me.columnqtd_vendas = MyBase.Columns("qtd_vendas")
            Me.columnvalor_vendas = MyBase.Columns("valor_vendas")
            Me.columnqtd_receber = MyBase.Columns("qtd_receber")
            Me.columnvendas_receber = MyBase.Columns("vendas_receber")
            Me.columncusto_receber = MyBase.Columns("custo_receber")
            Me.columnqtd_atrasado = MyBase.Columns("qtd_atrasado")
            Me.columnvendas_atrasado = MyBase.Columns("vendas_atrasado")
            Me.columncusto_atrasado = MyBase.Columns("custo_atrasado")
            Me.columnqtd_compras = MyBase.Columns("qtd_compras")
            Me.columnvendas_compras = MyBase.Columns("vendas_compras")
            Me.columncusto_compras = MyBase.Columns("custo_compras")
            Me.columnqtd_recebido = MyBase.Columns("qtd_recebido")
            Me.columnvendas_recebido = MyBase.Columns("vendas_recebido")
            Me.columncusto_recebido = MyBase.Columns("custo_recebido")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqtd_estoque = New Global.System.Data.DataColumn("qtd_estoque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_estoque)
            Me.columnvenda_estoque = New Global.System.Data.DataColumn("venda_estoque", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvenda_estoque)
            Me.columncusto_estoque = New Global.System.Data.DataColumn("custo_estoque", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusto_estoque)
            Me.columncod_loja = New Global.System.Data.DataColumn("cod_loja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_loja)
            Me.columnmarkup_estoque = New Global.System.Data.DataColumn("markup_estoque", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarkup_estoque)
            Me.columnqtd_vendas = New Global.System.Data.DataColumn("qtd_vendas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_vendas)
            Me.columnvalor_vendas = New Global.System.Data.DataColumn("valor_vendas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_vendas)
            Me.columnqtd_receber = New Global.System.Data.DataColumn("qtd_receber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_receber)
            Me.columnvendas_receber = New Global.System.Data.DataColumn("vendas_receber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendas_receber)
            Me.columncusto_receber = New Global.System.Data.DataColumn("custo_receber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusto_receber)
            Me.columnqtd_atrasado = New Global.System.Data.DataColumn("qtd_atrasado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_atrasado)
            Me.columnvendas_atrasado = New Global.System.Data.DataColumn("vendas_atrasado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendas_atrasado)
            Me.columncusto_atrasado = New Global.System.Data.DataColumn("custo_atrasado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusto_atrasado)
            Me.columnqtd_compras = New Global.System.Data.DataColumn("qtd_compras", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_compras)
            Me.columnvendas_compras = New Global.System.Data.DataColumn("vendas_compras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendas_compras)
            Me.columncusto_compras = New Global.System.Data.DataColumn("custo_compras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusto_compras)
            Me.columnqtd_recebido = New Global.System.Data.DataColumn("qtd_recebido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_recebido)
            Me.columnvendas_recebido = New Global.System.Data.DataColumn("vendas_recebido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendas_recebido)
            Me.columncusto_recebido = New Global.System.Data.DataColumn("custo_recebido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusto_recebido)
            Me.columnqtd_estoque.ReadOnly = true
            Me.columnvenda_estoque.ReadOnly = true
            Me.columncusto_estoque.ReadOnly = true
            Me.columnmarkup_estoque.ReadOnly = true
            Me.columnqtd_vendas.ReadOnly = true
            Me.columnvalor_vendas.ReadOnly = true
            Me.columnqtd_receber.ReadOnly = true
            Me.columnvendas_receber.ReadOnly = true
            Me.columncusto_receber.ReadOnly = true
            Me.columnqtd_atrasado.ReadOnly = true
            Me.columnvendas_atrasado.ReadOnly = true
            Me.columncusto_atrasado.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newestoque_valoresRow() As estoque_valoresRow
            Return CType(Me.NewRow,estoque_valoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New estoque_valoresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(estoque_valoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.estoque_valoresRowChangedEvent) Is Nothing) Then
                RaiseEvent estoque_valoresRowChanged(Me, New estoque_valoresRowChangeEvent(CType(e.Row,estoque_valoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.estoque_valoresRowChangingEvent) Is Nothing) Then
                RaiseEvent estoque_valoresRowChanging(Me, New estoque_valoresRowChangeEvent(CType(e.Row,estoque_valoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.estoque_valoresRowDeletedEvent) Is Nothing) Then
                RaiseEvent estoque_valoresRowDeleted(Me, New estoque_valoresRowChangeEvent(CType(e.Row,estoque_valoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.estoque_valoresRowDeletingEvent) Is Nothing) Then
                RaiseEvent estoque_valoresRowDeleting(Me, New estoque_valoresRowChangeEvent(CType(e.Row,estoque_valoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeestoque_valoresRow(ByVal row As estoque_valoresRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCR = New dsCR()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "estoque_valoresDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class melhores_marcas_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of melhores_marcas_lojaRow)
        
        Private columntotal_qtde As Global.System.Data.DataColumn
        
        Private columntotal_venda As Global.System.Data.DataColumn
        
        Private columntotal_custo As Global.System.Data.DataColumn
        
        Private columntotal_desconto As Global.System.Data.DataColumn
        
        Private columnunb_estoque As Global.System.Data.DataColumn
        
        Private columnloja_codigo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "melhores_marcas_loja"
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
        Public ReadOnly Property total_qtdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_qtde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_vendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_venda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_custoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_custo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_desconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_estoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property loja_codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloja_codigo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As melhores_marcas_lojaRow
            Get
                Return CType(Me.Rows(index),melhores_marcas_lojaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event melhores_marcas_lojaRowChanging As melhores_marcas_lojaRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event melhores_marcas_lojaRowChanged As melhores_marcas_lojaRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event melhores_marcas_lojaRowDeleting As melhores_marcas_lojaRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event melhores_marcas_lojaRowDeleted As melhores_marcas_lojaRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addmelhores_marcas_lojaRow(ByVal row As melhores_marcas_lojaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addmelhores_marcas_lojaRow(ByVal total_qtde As Integer, ByVal total_venda As Decimal, ByVal total_custo As Decimal, ByVal total_desconto As Decimal, ByVal unb_estoque As Integer, ByVal loja_codigo As Integer) As melhores_marcas_lojaRow
            Dim rowmelhores_marcas_lojaRow As melhores_marcas_lojaRow = CType(Me.NewRow,melhores_marcas_lojaRow)
            Dim columnValuesArray() As Object = New Object() {total_qtde, total_venda, total_custo, total_desconto, unb_estoque, loja_codigo}
            rowmelhores_marcas_lojaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmelhores_marcas_lojaRow)
            Return rowmelhores_marcas_lojaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As melhores_marcas_lojaDataTable = CType(MyBase.Clone,melhores_marcas_lojaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New melhores_marcas_lojaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntotal_qtde = MyBase.Columns("total_qtde")
            Me.columntotal_venda = MyBase.Columns("total_venda")
            Me.columntotal_custo = MyBase.Columns("total_custo")
            Me.columntotal_desconto = MyBase.Columns("total_desconto")
            Me.columnunb_estoque = MyBase.Columns("unb_estoque")
            Me.columnloja_codigo = MyBase.Columns("loja_codigo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columntotal_qtde = New Global.System.Data.DataColumn("total_qtde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_qtde)
            Me.columntotal_venda = New Global.System.Data.DataColumn("total_venda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_venda)
            Me.columntotal_custo = New Global.System.Data.DataColumn("total_custo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_custo)
            Me.columntotal_desconto = New Global.System.Data.DataColumn("total_desconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_desconto)
            Me.columnunb_estoque = New Global.System.Data.DataColumn("unb_estoque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_estoque)
            Me.columnloja_codigo = New Global.System.Data.DataColumn("loja_codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloja_codigo)
            Me.columntotal_qtde.ReadOnly = true
            Me.columntotal_venda.ReadOnly = true
            Me.columntotal_custo.ReadOnly = true
            Me.columntotal_desconto.ReadOnly = true
            Me.columnunb_estoque.DefaultValue = CType(0,Integer)
            Me.columnloja_codigo.AutoIncrementSeed = -1
            Me.columnloja_codigo.AutoIncrementStep = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newmelhores_marcas_lojaRow() As melhores_marcas_lojaRow
            Return CType(Me.NewRow,melhores_marcas_lojaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New melhores_marcas_lojaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(melhores_marcas_lojaRow)
        End Function
        
    End Class
    
End Class
