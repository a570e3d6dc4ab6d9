Option Strict Off
Option Explicit On

Partial Public Class dsMarketplace
    Inherits Global.System.Data.DataSet
    
    Partial Public Class mp_pedidoDataTable
        Inherits Global.System.Data.TypedTableBase(Of mp_pedidoRow)
        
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
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idpluggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidplugg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property original_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoriginal_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtcompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtcompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtintegracaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtintegracao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_canalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_canal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlsubtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlsubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlfreteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfrete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vldescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vltotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvltotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fcpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfcpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fnomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fenderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfendereco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fnumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfnumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fcomplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfcomplemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fbairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfbairro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fcidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfcidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property festadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fcepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfcep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fdddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfddd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ffoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnffone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property enomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eenderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneendereco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property enumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ecomplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecomplemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ebairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnebairro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ecidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eestadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ecepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property edddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneddd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property efoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnefone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_loja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_lojadestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_lojadestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mov_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmov_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mov_usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmov_usuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mov_lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmov_loja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mov_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmov_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mov_obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmov_obs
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As mp_pedidoRow
            Get
                Return CType(Me.Rows(index),mp_pedidoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event mp_pedidoRowChanging As mp_pedidoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event mp_pedidoRowChanged As mp_pedidoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event mp_pedidoRowDeleting As mp_pedidoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event mp_pedidoRowDeleted As mp_pedidoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addmp_pedidoRow(ByVal row As mp_pedidoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addmp_pedidoRow( _
                    ByVal idplugg As String,  _
                    ByVal original_id As String,  _
                    ByVal dtcompra As Date,  _
                    ByVal dtintegracao As Date,  _
                    ByVal cod_canal As Integer,  _
                    ByVal cod_status As Integer,  _
                    ByVal vlsubtotal As Decimal,  _
                    ByVal vlfrete As Decimal,  _
                    ByVal vldesconto As Decimal,  _
                    ByVal vltotal As Decimal,  _
                    ByVal fcpf As String,  _
                    ByVal fnome As String,  _
                    ByVal fendereco As String,  _
                    ByVal fnumero As String,  _
                    ByVal fcomplemento As String,  _
                    ByVal fbairro As String,  _
                    ByVal fcidade As String,  _
                    ByVal festado As String,  _
                    ByVal fcep As String,  _
                    ByVal fddd As String,  _
                    ByVal ffone As String,  _
                    ByVal enome As String,  _
                    ByVal eendereco As String,  _
                    ByVal enumero As String,  _
                    ByVal ecomplemento As String,  _
                    ByVal ebairro As String,  _
                    ByVal ecidade As String,  _
                    ByVal eestado As String,  _
                    ByVal ecep As String,  _
                    ByVal eddd As String,  _
                    ByVal efone As String,  _
                    ByVal cod_loja As Integer,  _
                    ByVal cod_lojadestino As Integer,  _
                    ByVal mov_data As Date,  _
                    ByVal mov_usuario As Integer,  _
                    ByVal mov_loja As Integer,  _
                    ByVal mov_status As Integer,  _
                    ByVal mov_obs As String) As mp_pedidoRow
            Dim rowmp_pedidoRow As mp_pedidoRow = CType(Me.NewRow,mp_pedidoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idplugg, original_id, dtcompra, dtintegracao, cod_canal, cod_status, vlsubtotal, vlfrete, vldesconto, vltotal, fcpf, fnome, fendereco, fnumero, fcomplemento, fbairro, fcidade, festado, fcep, fddd, ffone, enome, eendereco, enumero, ecomplemento, ebairro, ecidade, eestado, ecep, eddd, efone, cod_loja, cod_lojadestino, mov_data, mov_usuario, mov_loja, mov_status, mov_obs}
            rowmp_pedidoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmp_pedidoRow)
            Return rowmp_pedidoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As mp_pedidoRow
            Return CType(Me.Rows.Find(New Object() {codigo}),mp_pedidoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As mp_pedidoDataTable = CType(MyBase.Clone,mp_pedidoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mp_pedidoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnidplugg = MyBase.Columns("idplugg")
            Me.columnoriginal_id = MyBase.Columns("original_id")
            Me.columndtcompra = MyBase.Columns("dtcompra")
            Me.columndtintegracao = MyBase.Columns("dtintegracao")
            Me.columncod_canal = MyBase.Columns("cod_canal")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columnvlsubtotal = MyBase.Columns("vlsubtotal")
            Me.columnvlfrete = MyBase.Columns("vlfrete")
            Me.columnvldesconto = MyBase.Columns("vldesconto")
            Me.columnvltotal = MyBase.Columns("vltotal")
            Me.columnfcpf = MyBase.Columns("fcpf")
            Me.columnfnome = MyBase.Columns("fnome")
            Me.columnfendereco = MyBase.Columns("fendereco")
            Me.columnfnumero = MyBase.Columns("fnumero")
            Me.columnfcomplemento = MyBase.Columns("fcomplemento")
            Me.columnfbairro = MyBase.Columns("fbairro")
            Me.columnfcidade = MyBase.Columns("fcidade")
            Me.columnfestado = MyBase.Columns("festado")
            Me.columnfcep = MyBase.Columns("fcep")
            Me.columnfddd = MyBase.Columns("fddd")
            Me.columnffone = MyBase.Columns("ffone")
            Me.columnenome = MyBase.Columns("enome")
            Me.columneendereco = MyBase.Columns("eendereco")
            Me.columnenumero = MyBase.Columns("enumero")
            Me.columnecomplemento = MyBase.Columns("ecomplemento")
            Me.columnebairro = MyBase.Columns("ebairro")
            Me.columnecidade = MyBase.Columns("ecidade")
            Me.columneestado = MyBase.Columns("eestado")
            Me.columnecep = MyBase.Columns("ecep")
            Me.columneddd = MyBase.Columns("eddd")
            Me.columnefone = MyBase.Columns("efone")
            Me.columncod_loja = MyBase.Columns("cod_loja")
            Me.columncod_lojadestino = MyBase.Columns("cod_lojadestino")
            Me.columnmov_data = MyBase.Columns("mov_data")
            Me.columnmov_usuario = MyBase.Columns("mov_usuario")
            Me.columnmov_loja = MyBase.Columns("mov_loja")
            Me.columnmov_status = MyBase.Columns("mov_status")
            Me.columnmov_obs = MyBase.Columns("mov_obs")
        End Sub
        
    End Class
    
End Class
