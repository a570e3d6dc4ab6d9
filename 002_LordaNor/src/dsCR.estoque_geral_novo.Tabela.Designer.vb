Option Strict Off
Option Explicit On

Partial Public Class dsCR
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class estoque_geral_novoDataTable
        Inherits Global.System.Data.TypedTableBase(Of estoque_geral_novoRow)
        
        Private columntotal_estoque As Global.System.Data.DataColumn
        
        Private columncor_aux As Global.System.Data.DataColumn
        
        Private columnprecovenda As Global.System.Data.DataColumn
        
        Private columnprecocusto As Global.System.Data.DataColumn
        
        Private columndtrecebeult As Global.System.Data.DataColumn
        
        Private columnmodelo_descricao As Global.System.Data.DataColumn
        
        Private columncodigo_modelo As Global.System.Data.DataColumn
        
        Private columnunb_qtdevenda As Global.System.Data.DataColumn
        
        Private columncodigo_modelocor As Global.System.Data.DataColumn
        
        Private columnprecovendainicial As Global.System.Data.DataColumn
        
        Private columnunb_valorvenda As Global.System.Data.DataColumn
        
        Private columnunb_valorcusto As Global.System.Data.DataColumn
        
        Private columnunb_qtdrecebe As Global.System.Data.DataColumn
        
        Private columnmesano As Global.System.Data.DataColumn
        
        Private columndatarecebepedido As Global.System.Data.DataColumn
        
        Private columncod_marca As Global.System.Data.DataColumn
        
        Private columncod_grupo As Global.System.Data.DataColumn
        
        Private columncod_genero As Global.System.Data.DataColumn
        
        Private columncod_categoria As Global.System.Data.DataColumn
        
        Private columncod_subcategoria As Global.System.Data.DataColumn
        
        Private columncod_colecao As Global.System.Data.DataColumn
        
        Private columnunb_diasesgotar As Global.System.Data.DataColumn
        
        Private columnunb_qtdreceber As Global.System.Data.DataColumn
        
        Private columnunb_novoprecovenda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "estoque_geral_novo"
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
        Public ReadOnly Property total_estoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cor_auxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor_aux
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precovendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecovenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precocustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecocusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtrecebeultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtrecebeult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modelo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelo_descricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigo_modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo_modelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_qtdevendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_qtdevenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigo_modelocorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo_modelocor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precovendainicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecovendainicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_valorvendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_valorvenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_valorcustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_valorcusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_qtdrecebeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_qtdrecebe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mesanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datarecebepedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatarecebepedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_marca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_generoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_genero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_categoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_subcategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_subcategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_colecaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_colecao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_diasesgotarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_diasesgotar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_qtdreceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_qtdreceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unb_novoprecovendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_novoprecovenda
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As estoque_geral_novoRow
            Get
                Return CType(Me.Rows(index),estoque_geral_novoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event estoque_geral_novoRowChanging As estoque_geral_novoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event estoque_geral_novoRowChanged As estoque_geral_novoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event estoque_geral_novoRowDeleting As estoque_geral_novoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event estoque_geral_novoRowDeleted As estoque_geral_novoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addestoque_geral_novoRow(ByVal row As estoque_geral_novoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addestoque_geral_novoRow( _
                    ByVal total_estoque As Integer,  _
                    ByVal cor_aux As String,  _
                    ByVal precovenda As Decimal,  _
                    ByVal precocusto As Decimal,  _
                    ByVal dtrecebeult As Date,  _
                    ByVal modelo_descricao As String,  _
                    ByVal codigo_modelo As Integer,  _
                    ByVal unb_qtdevenda As Integer,  _
                    ByVal codigo_modelocor As Integer,  _
                    ByVal precovendainicial As Decimal,  _
                    ByVal unb_valorvenda As Decimal,  _
                    ByVal unb_valorcusto As Decimal,  _
                    ByVal unb_qtdrecebe As Integer,  _
                    ByVal mesano As String,  _
                    ByVal datarecebepedido As Date,  _
                    ByVal cod_marca As Integer,  _
                    ByVal cod_grupo As Integer,  _
                    ByVal cod_genero As Integer,  _
                    ByVal cod_categoria As Integer,  _
                    ByVal cod_subcategoria As Integer,  _
                    ByVal cod_colecao As Integer,  _
                    ByVal unb_diasesgotar As Integer,  _
                    ByVal unb_qtdreceber As Integer,  _
                    ByVal unb_novoprecovenda As Decimal) As estoque_geral_novoRow
            Dim rowestoque_geral_novoRow As estoque_geral_novoRow = CType(Me.NewRow,estoque_geral_novoRow)
            Dim columnValuesArray() As Object = New Object() {total_estoque, cor_aux, precovenda, precocusto, dtrecebeult, modelo_descricao, codigo_modelo, unb_qtdevenda, codigo_modelocor, precovendainicial, unb_valorvenda, unb_valorcusto, unb_qtdrecebe, mesano, datarecebepedido, cod_marca, cod_grupo, cod_genero, cod_categoria, cod_subcategoria, cod_colecao, unb_diasesgotar, unb_qtdreceber, unb_novoprecovenda}
            rowestoque_geral_novoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowestoque_geral_novoRow)
            Return rowestoque_geral_novoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As estoque_geral_novoDataTable = CType(MyBase.Clone,estoque_geral_novoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New estoque_geral_novoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntotal_estoque = MyBase.Columns("total_estoque")
            Me.columncor_aux = MyBase.Columns("cor_aux")
            Me.columnprecovenda = MyBase.Columns("precovenda")
            Me.columnprecocusto = MyBase.Columns("precocusto")
            Me.columndtrecebeult = MyBase.Columns("dtrecebeult")
            Me.columnmodelo_descricao = MyBase.Columns("modelo_descricao")
            Me.columncodigo_modelo = MyBase.Columns("codigo_modelo")
            Me.columnunb_qtdevenda = MyBase.Columns("unb_qtdevenda")
            Me.columncodigo_modelocor = MyBase.Columns("codigo_modelocor")
            Me.columnprecovendainicial = MyBase.Columns("precovendainicial")
            Me.columnunb_valorvenda = MyBase.Columns("unb_valorvenda")
            Me.columnunb_valorcusto = MyBase.Columns("unb_valorcusto")
            Me.columnunb_qtdrecebe = MyBase.Columns("unb_qtdrecebe")
            Me.columnmesano = MyBase.Columns("mesano")
            Me.columndatarecebepedido = MyBase.Columns("datarecebepedido")
            Me.columncod_marca = MyBase.Columns("cod_marca")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columncod_genero = MyBase.Columns("cod_genero")
            Me.columncod_categoria = MyBase.Columns("cod_categoria")
            Me.columncod_subcategoria = MyBase.Columns("cod_subcategoria")
            Me.columncod_colecao = MyBase.Columns("cod_colecao")
            Me.columnunb_diasesgotar = MyBase.Columns("unb_diasesgotar")
            Me.columnunb_qtdreceber = MyBase.Columns("unb_qtdreceber")
            Me.columnunb_novoprecovenda = MyBase.Columns("unb_novoprecovenda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columntotal_estoque = New Global.System.Data.DataColumn("total_estoque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_estoque)
            Me.columncor_aux = New Global.System.Data.DataColumn("cor_aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncor_aux)
            Me.columnprecovenda = New Global.System.Data.DataColumn("precovenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecovenda)
            Me.columnprecocusto = New Global.System.Data.DataColumn("precocusto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecocusto)
            Me.columndtrecebeult = New Global.System.Data.DataColumn("dtrecebeult", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtrecebeult)
            Me.columnmodelo_descricao = New Global.System.Data.DataColumn("modelo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodelo_descricao)
            Me.columncodigo_modelo = New Global.System.Data.DataColumn("codigo_modelo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_modelo)
            Me.columnunb_qtdevenda = New Global.System.Data.DataColumn("unb_qtdevenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_qtdevenda)
            Me.columncodigo_modelocor = New Global.System.Data.DataColumn("codigo_modelocor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_modelocor)
            Me.columnprecovendainicial = New Global.System.Data.DataColumn("precovendainicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecovendainicial)
            Me.columnunb_valorvenda = New Global.System.Data.DataColumn("unb_valorvenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_valorvenda)
            Me.columnunb_valorcusto = New Global.System.Data.DataColumn("unb_valorcusto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_valorcusto)
            Me.columnunb_qtdrecebe = New Global.System.Data.DataColumn("unb_qtdrecebe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_qtdrecebe)
            Me.columnmesano = New Global.System.Data.DataColumn("mesano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesano)
            Me.columndatarecebepedido = New Global.System.Data.DataColumn("datarecebepedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatarecebepedido)
            Me.columncod_marca = New Global.System.Data.DataColumn("cod_marca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_marca)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columncod_genero = New Global.System.Data.DataColumn("cod_genero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_genero)
            Me.columncod_categoria = New Global.System.Data.DataColumn("cod_categoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_categoria)
            Me.columncod_subcategoria = New Global.System.Data.DataColumn("cod_subcategoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_subcategoria)
            Me.columncod_colecao = New Global.System.Data.DataColumn("cod_colecao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_colecao)
            Me.columnunb_diasesgotar = New Global.System.Data.DataColumn("unb_diasesgotar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_diasesgotar)
            Me.columnunb_qtdreceber = New Global.System.Data.DataColumn("unb_qtdreceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_qtdreceber)
            Me.columnunb_novoprecovenda = New Global.System.Data.DataColumn("unb_novoprecovenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunb_novoprecovenda)
            Me.columntotal_estoque.ReadOnly = true
            Me.columnmodelo_descricao.MaxLength = 30
            Me.columncodigo_modelo.AutoIncrementSeed = -1
            Me.columncodigo_modelo.AutoIncrementStep = -1
            Me.columnunb_qtdevenda.DefaultValue = CType(0,Integer)
            Me.columncodigo_modelocor.AutoIncrementSeed = -1
            Me.columncodigo_modelocor.AutoIncrementStep = -1
            Me.columnunb_valorvenda.DefaultValue = CType(0,Decimal)
            Me.columnunb_qtdreceber.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newestoque_geral_novoRow() As estoque_geral_novoRow
            Return CType(Me.NewRow,estoque_geral_novoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New estoque_geral_novoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(estoque_geral_novoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent estoque_geral_novoRowChanged(Me, New estoque_geral_novoRowChangeEvent(CType(e.Row,estoque_geral_novoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent estoque_geral_novoRowChanging(Me, New estoque_geral_novoRowChangeEvent(CType(e.Row,estoque_geral_novoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent estoque_geral_novoRowDeleted(Me, New estoque_geral_novoRowChangeEvent(CType(e.Row,estoque_geral_novoRow), e.Action))
        End Sub
        
    End Class
    
End Class
