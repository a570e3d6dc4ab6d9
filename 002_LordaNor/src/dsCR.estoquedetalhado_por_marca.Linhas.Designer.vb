Option Strict Off
Option Explicit On

Partial Public Class dsCR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class recebimento_diaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecebimento_dia = CType(Me.Table,recebimento_diaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde_total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerecebimento_dia.qtde_totalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde_total' na tabela 'recebimento_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecebimento_dia.qtde_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property custo_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerecebimento_dia.custo_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'custo_total' na tabela 'recebimento_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecebimento_dia.custo_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerecebimento_dia.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'recebimento_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecebimento_dia.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isqtde_totalNull() As Boolean
            Return Me.IsNull(Me.tablerecebimento_dia.qtde_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setqtde_totalNull()
            Me(Me.tablerecebimento_dia.qtde_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscusto_totalNull() As Boolean
            Return Me.IsNull(Me.tablerecebimento_dia.custo_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcusto_totalNull()
            Me(Me.tablerecebimento_dia.custo_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablerecebimento_dia.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdataNull()
            Me(Me.tablerecebimento_dia.dataColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vendas_diaRow
        Inherits Global.System.Data.DataRow
        
        Private tablevendas_dia As vendas_diaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevendas_dia = CType(Me.Table,vendas_diaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtvenda() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevendas_dia.dtvendaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvenda' na tabela 'vendas_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendas_dia.dtvendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_venda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevendas_dia.total_vendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'total_venda' na tabela 'vendas_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendas_dia.total_vendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtvendaNull() As Boolean
            Return Me.IsNull(Me.tablevendas_dia.dtvendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtvendaNull()
            Me(Me.tablevendas_dia.dtvendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istotal_vendaNull() As Boolean
            Return Me.IsNull(Me.tablevendas_dia.total_vendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settotal_vendaNull()
            Me(Me.tablevendas_dia.total_vendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class estoquedetalhado_por_marcaRow
        Inherits Global.System.Data.DataRow
        
        Private tableestoquedetalhado_por_marca As estoquedetalhado_por_marcaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableestoquedetalhado_por_marca = CType(Me.Table,estoquedetalhado_por_marcaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_estoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.total_estoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'total_estoque' na tabela 'estoquedetalhado_por_marca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.total_estoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cor_aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.cor_auxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cor_aux' na tabela 'estoquedetalhado_por_marca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.cor_auxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property precovenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.precovendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'precovenda' na tabela 'estoquedetalhado_por_marca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.precovendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property precocusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.precocustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'precocusto' na tabela 'estoquedetalhado_por_marca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.precocustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtrecebeult() As Date
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.dtrecebeultColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtrecebeult' na tabela 'estoquedetalhado_por_marca' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.dtrecebeultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property marca_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.marca_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'marca_descricao' na tabela 'estoquedetalhado_por_marca' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.marca_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property modelo_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.modelo_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'modelo_descricao' na tabela 'estoquedetalhado_por_marca' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.modelo_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property genero_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.genero_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'genero_descricao' na tabela 'estoquedetalhado_por_marca' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.genero_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property categoria_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.categoria_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'categoria_descricao' na tabela 'estoquedetalhado_por_marca'"& _ 
                            " é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.categoria_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo_modelo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.codigo_modeloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo_modelo' na tabela 'estoquedetalhado_por_marca' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.codigo_modeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo_modelocor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.codigo_modelocorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo_modelocor' na tabela 'estoquedetalhado_por_marca' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.codigo_modelocorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property precovendainicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.precovendainicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'precovendainicial' na tabela 'estoquedetalhado_por_marca' é"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.precovendainicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fantasia() As String
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.fantasiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fantasia' na tabela 'estoquedetalhado_por_marca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.fantasiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vendas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableestoquedetalhado_por_marca.vendasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vendas' na tabela 'estoquedetalhado_por_marca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableestoquedetalhado_por_marca.vendasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istotal_estoqueNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.total_estoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settotal_estoqueNull()
            Me(Me.tableestoquedetalhado_por_marca.total_estoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscor_auxNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.cor_auxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcor_auxNull()
            Me(Me.tableestoquedetalhado_por_marca.cor_auxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprecovendaNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.precovendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprecovendaNull()
            Me(Me.tableestoquedetalhado_por_marca.precovendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprecocustoNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.precocustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprecocustoNull()
            Me(Me.tableestoquedetalhado_por_marca.precocustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtrecebeultNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.dtrecebeultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtrecebeultNull()
            Me(Me.tableestoquedetalhado_por_marca.dtrecebeultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismarca_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.marca_descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmarca_descricaoNull()
            Me(Me.tableestoquedetalhado_por_marca.marca_descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismodelo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.modelo_descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmodelo_descricaoNull()
            Me(Me.tableestoquedetalhado_por_marca.modelo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgenero_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.genero_descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgenero_descricaoNull()
            Me(Me.tableestoquedetalhado_por_marca.genero_descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscategoria_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.categoria_descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcategoria_descricaoNull()
            Me(Me.tableestoquedetalhado_por_marca.categoria_descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscodigo_modeloNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.codigo_modeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcodigo_modeloNull()
            Me(Me.tableestoquedetalhado_por_marca.codigo_modeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscodigo_modelocorNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.codigo_modelocorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcodigo_modelocorNull()
            Me(Me.tableestoquedetalhado_por_marca.codigo_modelocorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprecovendainicialNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.precovendainicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprecovendainicialNull()
            Me(Me.tableestoquedetalhado_por_marca.precovendainicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfantasiaNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.fantasiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfantasiaNull()
            Me(Me.tableestoquedetalhado_por_marca.fantasiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvendasNull() As Boolean
            Return Me.IsNull(Me.tableestoquedetalhado_por_marca.vendasColumn)
        End Function
        
    End Class
    
End Class
