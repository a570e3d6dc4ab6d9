Option Strict Off
Option Explicit On

Partial Public Class dsCompra
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pedcompra_item_ajustesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_corNull()
            Me(Me.tablepedcompra_item_ajustes.cod_corColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_tamanhoNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_item_ajustes.cod_tamanhoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_tamanhoNull()
            Me(Me.tablepedcompra_item_ajustes.cod_tamanhoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprecocustobrutoNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_item_ajustes.precocustobrutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprecocustobrutoNull()
            Me(Me.tablepedcompra_item_ajustes.precocustobrutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmarcarNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_item_ajustes.marcarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmarcarNull()
            Me(Me.tablepedcompra_item_ajustes.marcarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pedcompra_recebecabecRow
        Inherits Global.System.Data.DataRow
        
        Private tablepedcompra_recebecabec As pedcompra_recebecabecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepedcompra_recebecabec = CType(Me.Table,pedcompra_recebecabecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablepedcompra_recebecabec.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_loja() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.cod_lojaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_loja' na tabela 'pedcompra_recebecabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.cod_lojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_pedcompra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.cod_pedcompraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_pedcompra' na tabela 'pedcompra_recebecabec' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.cod_pedcompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'pedcompra_recebecabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property usuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.usuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'usuario' na tabela 'pedcompra_recebecabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numeronf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.numeronfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numeronf' na tabela 'pedcompra_recebecabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.numeronfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valornf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.valornfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valornf' na tabela 'pedcompra_recebecabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.valornfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property emissaonf() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.emissaonfColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emissaonf' na tabela 'pedcompra_recebecabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.emissaonfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtdrecebida() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebecabec.qtdrecebidaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdrecebida' na tabela 'pedcompra_recebecabec' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebecabec.qtdrecebidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedcompraRow() As pedcompraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF")),pedcompraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_lojaNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.cod_lojaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_lojaNull()
            Me(Me.tablepedcompra_recebecabec.cod_lojaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_pedcompraNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.cod_pedcompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_pedcompraNull()
            Me(Me.tablepedcompra_recebecabec.cod_pedcompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdataNull()
            Me(Me.tablepedcompra_recebecabec.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsusuarioNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.usuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetusuarioNull()
            Me(Me.tablepedcompra_recebecabec.usuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnumeronfNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.numeronfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnumeronfNull()
            Me(Me.tablepedcompra_recebecabec.numeronfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvalornfNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.valornfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvalornfNull()
            Me(Me.tablepedcompra_recebecabec.valornfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsemissaonfNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.emissaonfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetemissaonfNull()
            Me(Me.tablepedcompra_recebecabec.emissaonfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqtdrecebidaNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebecabec.qtdrecebidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqtdrecebidaNull()
            Me(Me.tablepedcompra_recebecabec.qtdrecebidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getpedcompra_recebeitensRows() As pedcompra_recebeitensRow()
            If (Me.Table.ChildRelations("NVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF") Is Nothing) Then
                Return New pedcompra_recebeitensRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF")),pedcompra_recebeitensRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pedcompra_recebeitensRow
        Inherits Global.System.Data.DataRow
        
        Private tablepedcompra_recebeitens As pedcompra_recebeitensDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepedcompra_recebeitens = CType(Me.Table,pedcompra_recebeitensDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablepedcompra_recebeitens.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablepedcompra_recebeitens.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_recebecabec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebeitens.cod_recebecabecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_recebecabec' na tabela 'pedcompra_recebeitens' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebeitens.cod_recebecabecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_produto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebeitens.cod_produtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produto' na tabela 'pedcompra_recebeitens' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebeitens.cod_produtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recebido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_recebeitens.recebidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'recebido' na tabela 'pedcompra_recebeitens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_recebeitens.recebidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedcompra_recebecabecRow() As pedcompra_recebecabecRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF")),pedcompra_recebecabecRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_recebecabecNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebeitens.cod_recebecabecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_recebecabecNull()
            Me(Me.tablepedcompra_recebeitens.cod_recebecabecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_produtoNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebeitens.cod_produtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_produtoNull()
            Me(Me.tablepedcompra_recebeitens.cod_produtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrecebidoNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_recebeitens.recebidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrecebidoNull()
            Me(Me.tablepedcompra_recebeitens.recebidoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class modeloRow
        Inherits Global.System.Data.DataRow
        
        Private tablemodelo As modeloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemodelo = CType(Me.Table,modeloDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablemodelo.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablemodelo.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_marca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemodelo.cod_marcaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_marca' na tabela 'modelo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelo.cod_marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodelo.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'modelo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelo.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_marcaNull() As Boolean
            Return Me.IsNull(Me.tablemodelo.cod_marcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_marcaNull()
            Me(Me.tablemodelo.cod_marcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablemodelo.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablemodelo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getpedcompra_itemRows() As pedcompra_itemRow()
            If (Me.Table.ChildRelations("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF") Is Nothing) Then
                Return New pedcompra_itemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF")),pedcompra_itemRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getpedcompra_item_ajustesRows() As pedcompra_item_ajustesRow()
            If (Me.Table.ChildRelations("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1") Is Nothing) Then
                Return New pedcompra_item_ajustesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF1")),pedcompra_item_ajustesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pedcompra_statusrecebeRow
        Inherits Global.System.Data.DataRow
        
        Private tablepedcompra_statusrecebe As pedcompra_statusrecebeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepedcompra_statusrecebe = CType(Me.Table,pedcompra_statusrecebeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablepedcompra_statusrecebe.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablepedcompra_statusrecebe.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedcompra_statusrecebe.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'pedcompra_statusrecebe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepedcompra_statusrecebe.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablepedcompra_statusrecebe.descricaoColumn)
        End Function
        
    End Class
    
End Class
