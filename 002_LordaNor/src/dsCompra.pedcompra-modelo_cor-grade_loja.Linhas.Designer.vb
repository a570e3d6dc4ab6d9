Option Strict Off
Option Explicit On

Partial Public Class dsCompra
  Inherits Global.System.Data.DataSet
  
  Public Class letrasRow
      Inherits Global.System.Data.DataRow
      
      Private tableletras As letrasDataTable
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
          MyBase.New(rb)
          Me.tableletras = CType(Me.Table,letrasDataTable)
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property letra() As String
          Get
              Try 
                  Return CType(Me(Me.tableletras.letraColumn),String)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'letra' na tabela 'letras' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tableletras.letraColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IsletraNull() As Boolean
          Return Me.IsNull(Me.tableletras.letraColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetletraNull()
          Me(Me.tableletras.letraColumn) = Global.System.Convert.DBNull
      End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class pedcompraRow
      Inherits Global.System.Data.DataRow
      
      Private tablepedcompra As pedcompraDataTable
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
          MyBase.New(rb)
          Me.tablepedcompra = CType(Me.Table,pedcompraDataTable)
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property codigo() As Integer
          Get
              Return CType(Me(Me.tablepedcompra.codigoColumn),Integer)
          End Get
          Set
              Me(Me.tablepedcompra.codigoColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property usuario() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.usuarioColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'usuario' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.usuarioColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cod_fornecedor() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.cod_fornecedorColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_fornecedor' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.cod_fornecedorColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cod_formapagto() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.cod_formapagtoColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_formapagto' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.cod_formapagtoColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property dtemissao() As Date
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.dtemissaoColumn),Date)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.dtemissaoColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property dtentrega() As Date
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.dtentregaColumn),Date)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtentrega' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.dtentregaColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property vltotal() As Decimal
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.vltotalColumn),Decimal)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vltotal' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.vltotalColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property qtde() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.qtdeColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.qtdeColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property recebido() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.recebidoColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'recebido' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.recebidoColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property saldo() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.saldoColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'saldo' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.saldoColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cod_status() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.cod_statusColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.cod_statusColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property desc1() As Decimal
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.desc1Column),Decimal)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'desc1' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.desc1Column) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property desc2() As Decimal
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.desc2Column),Decimal)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'desc2' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.desc2Column) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property desc3() As Decimal
          Get
              Try 
                  Return CType(Me(Me.tablepedcompra.desc3Column),Decimal)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'desc3' na tabela 'pedcompra' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablepedcompra.desc3Column) = value
          End Set
      End Property
      
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Public Class modelo_corRow
      Inherits Global.System.Data.DataRow
      
      Private tablemodelo_cor As modelo_corDataTable
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
          MyBase.New(rb)
          Me.tablemodelo_cor = CType(Me.Table,modelo_corDataTable)
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cod_modelo() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablemodelo_cor.cod_modeloColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_modelo' na tabela 'modelo_cor' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablemodelo_cor.cod_modeloColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cod_modelocor() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablemodelo_cor.cod_modelocorColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_modelocor' na tabela 'modelo_cor' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablemodelo_cor.cod_modelocorColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cod_cor() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablemodelo_cor.cod_corColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cor' na tabela 'modelo_cor' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablemodelo_cor.cod_corColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cor_aux() As String
          Get
              Try 
                  Return CType(Me(Me.tablemodelo_cor.cor_auxColumn),String)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cor_aux' na tabela 'modelo_cor' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablemodelo_cor.cor_auxColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Iscod_modeloNull() As Boolean
          Return Me.IsNull(Me.tablemodelo_cor.cod_modeloColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Setcod_modeloNull()
          Me(Me.tablemodelo_cor.cod_modeloColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Iscod_modelocorNull() As Boolean
          Return Me.IsNull(Me.tablemodelo_cor.cod_modelocorColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Setcod_modelocorNull()
          Me(Me.tablemodelo_cor.cod_modelocorColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Iscod_corNull() As Boolean
          Return Me.IsNull(Me.tablemodelo_cor.cod_corColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Setcod_corNull()
          Me(Me.tablemodelo_cor.cod_corColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Iscor_auxNull() As Boolean
          Return Me.IsNull(Me.tablemodelo_cor.cor_auxColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Setcor_auxNull()
          Me(Me.tablemodelo_cor.cor_auxColumn) = Global.System.Convert.DBNull
      End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Public Class grade_lojaRow
      Inherits Global.System.Data.DataRow
      
      Private tablegrade_loja As grade_lojaDataTable
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
          MyBase.New(rb)
          Me.tablegrade_loja = CType(Me.Table,grade_lojaDataTable)
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property cod_loja() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablegrade_loja.cod_lojaColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_loja' na tabela 'grade_loja' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablegrade_loja.cod_lojaColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property qtde() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablegrade_loja.qtdeColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde' na tabela 'grade_loja' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablegrade_loja.qtdeColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property letra() As String
          Get
              Try 
                  Return CType(Me(Me.tablegrade_loja.letraColumn),String)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'letra' na tabela 'grade_loja' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablegrade_loja.letraColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property total() As Integer
          Get
              Try 
                  Return CType(Me(Me.tablegrade_loja.totalColumn),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("O valor da coluna 'total' na tabela 'grade_loja' é DBNull.", e)
              End Try
          End Get
          Set
              Me(Me.tablegrade_loja.totalColumn) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Iscod_lojaNull() As Boolean
          Return Me.IsNull(Me.tablegrade_loja.cod_lojaColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Setcod_lojaNull()
          Me(Me.tablegrade_loja.cod_lojaColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IsqtdeNull() As Boolean
          Return Me.IsNull(Me.tablegrade_loja.qtdeColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetqtdeNull()
          Me(Me.tablegrade_loja.qtdeColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IsletraNull() As Boolean
          Return Me.IsNull(Me.tablegrade_loja.letraColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetletraNull()
          Me(Me.tablegrade_loja.letraColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IstotalNull() As Boolean
          Return Me.IsNull(Me.tablegrade_loja.totalColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SettotalNull()
          Me(Me.tablegrade_loja.totalColumn) = Global.System.Convert.DBNull
      End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class grade_letraRow
      Inherits Global.System.Data.DataRow
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoCNull()
          Me(Me.tablegrade_letra.campoCColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IscampoDNull() As Boolean
          Return Me.IsNull(Me.tablegrade_letra.campoDColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoDNull()
          Me(Me.tablegrade_letra.campoDColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IscampoENull() As Boolean
          Return Me.IsNull(Me.tablegrade_letra.campoEColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoENull()
          Me(Me.tablegrade_letra.campoEColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IscampoFNull() As Boolean
          Return Me.IsNull(Me.tablegrade_letra.campoFColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoFNull()
          Me(Me.tablegrade_letra.campoFColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IscampoGNull() As Boolean
          Return Me.IsNull(Me.tablegrade_letra.campoGColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoGNull()
          Me(Me.tablegrade_letra.campoGColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IscampoHNull() As Boolean
          Return Me.IsNull(Me.tablegrade_letra.campoHColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoHNull()
          Me(Me.tablegrade_letra.campoHColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IscampoINull() As Boolean
          Return Me.IsNull(Me.tablegrade_letra.campoIColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoINull()
          Me(Me.tablegrade_letra.campoIColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function IscampoJNull() As Boolean
          Return Me.IsNull(Me.tablegrade_letra.campoJColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub SetcampoJNull()
          Me(Me.tablegrade_letra.campoJColumn) = Global.System.Convert.DBNull
      End Sub
  End Class
  
End Class
