Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class nfe_itensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_cofins_valorNull()
            Me(Me.tablenfe_itens.P_cofins_valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsreducaobaseNull() As Boolean
            Return Me.IsNull(Me.tablenfe_itens.reducaobaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetreducaobaseNull()
            Me(Me.tablenfe_itens.reducaobaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbaseicmsunitarioNull() As Boolean
            Return Me.IsNull(Me.tablenfe_itens.baseicmsunitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbaseicmsunitarioNull()
            Me(Me.tablenfe_itens.baseicmsunitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbaseicmstotalNull() As Boolean
            Return Me.IsNull(Me.tablenfe_itens.baseicmstotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbaseicmstotalNull()
            Me(Me.tablenfe_itens.baseicmstotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvoutrasNull() As Boolean
            Return Me.IsNull(Me.tablenfe_itens.voutrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvoutrasNull()
            Me(Me.tablenfe_itens.voutrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvl_ibptNull() As Boolean
            Return Me.IsNull(Me.tablenfe_itens.vl_ibptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvl_ibptNull()
            Me(Me.tablenfe_itens.vl_ibptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsorigemprodutoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_itens.origemprodutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetorigemprodutoNull()
            Me(Me.tablenfe_itens.origemprodutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodEANnotaNull() As Boolean
            Return Me.IsNull(Me.tablenfe_itens.codEANnotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodEANnotaNull()
            Me(Me.tablenfe_itens.codEANnotaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class nfe_refRow
        Inherits Global.System.Data.DataRow
        
        Private tablenfe_ref As nfe_refDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_ref = CType(Me.Table,nfe_refDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablenfe_ref.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablenfe_ref.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_cabec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_ref.cod_cabecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cabec' na tabela 'nfe_ref' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_ref.cod_cabecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_ref.referenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'referencia' na tabela 'nfe_ref' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_ref.referenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property refECF() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_ref.refECFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'refECF' na tabela 'nfe_ref' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_ref.refECFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nECF() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_ref.nECFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nECF' na tabela 'nfe_ref' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_ref.nECFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nCOO() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_ref.nCOOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nCOO' na tabela 'nfe_ref' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_ref.nCOOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_cabecNull() As Boolean
            Return Me.IsNull(Me.tablenfe_ref.cod_cabecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_cabecNull()
            Me(Me.tablenfe_ref.cod_cabecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsreferenciaNull() As Boolean
            Return Me.IsNull(Me.tablenfe_ref.referenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetreferenciaNull()
            Me(Me.tablenfe_ref.referenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrefECFNull() As Boolean
            Return Me.IsNull(Me.tablenfe_ref.refECFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrefECFNull()
            Me(Me.tablenfe_ref.refECFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnECFNull() As Boolean
            Return Me.IsNull(Me.tablenfe_ref.nECFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnECFNull()
            Me(Me.tablenfe_ref.nECFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnCOONull() As Boolean
            Return Me.IsNull(Me.tablenfe_ref.nCOOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnCOONull()
            Me(Me.tablenfe_ref.nCOOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class nfe_cfopRow
        Inherits Global.System.Data.DataRow
        
        Private tablenfe_cfop As nfe_cfopDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_cfop = CType(Me.Table,nfe_cfopDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablenfe_cfop.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablenfe_cfop.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property natureza() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.naturezaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'natureza' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.naturezaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property devolucao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.devolucaoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'devolucao' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.devolucaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_icms_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_icms_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_icms_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_icms_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_icms_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_icms_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_icms_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_icms_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_ipi_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_ipi_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_ipi_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_ipi_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_ipi_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_ipi_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_ipi_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_ipi_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_pis_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_pis_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_pis_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_pis_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_pis_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_pis_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_pis_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_pis_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_cofins_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_cofins_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_cofins_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_cofins_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property N_cofins_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.N_cofins_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'N_cofins_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.N_cofins_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_icms_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_icms_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_icms_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_icms_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_icms_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_icms_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_icms_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_icms_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_ipi_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_ipi_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_ipi_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_ipi_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_ipi_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_ipi_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_ipi_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_ipi_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_pis_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_pis_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_pis_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_pis_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_pis_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_pis_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_pis_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_pis_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_cofins_aliquota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_cofins_aliquotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_cofins_aliquota' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_cofins_aliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_cofins_cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cfop.S_cofins_cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'S_cofins_cst' na tabela 'nfe_cfop' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cfop.S_cofins_cstColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
