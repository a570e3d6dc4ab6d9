Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class nfe_cabecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nota() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.notaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nota' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.notaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtemissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.dtemissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.dtemissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_transportadora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.cod_transportadoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_transportadora' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.cod_transportadoraColumn) = value
            End Set
        End Property
            
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_cfop() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.cod_cfopColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cfop' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.cod_cfopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_frete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.cod_freteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_frete' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.cod_freteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.cod_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property transp_indefinido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.transp_indefinidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'transp_indefinido' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.transp_indefinidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property natop() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.natopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'natop' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.natopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_codpessoa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_codpessoaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_codpessoa' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_codpessoaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_razaonfe() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_razaonfeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_razaonfe' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_razaonfeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_cnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cnpj' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_cnpjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_ie() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_ieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_ie' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_ieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cpf' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_rg() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_rgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_rg' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_rgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cep() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_cepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cep' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_cepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_tipologradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_tipologradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_tipologradouro' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_tipologradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_logradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_logradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_logradouro' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_logradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_numero() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_numero' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_complemento() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_complementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_complemento' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_complementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_bairro() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_bairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_bairro' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_bairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_cidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cidade' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_cidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_estado() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_estado' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_email() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_email' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cidadeibge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.d_cidadeibgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cidadeibge' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.d_cidadeibgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtdvolumes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.qtdvolumesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdvolumes' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.qtdvolumesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property infCpl() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.infCplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'infCpl' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.infCplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_frete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_freteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_frete' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_freteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_desconto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_descontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_desconto' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_descontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_produtos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_produtosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_produtos' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_produtosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_icms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_icmsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_icms' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_icmsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_ipi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_ipiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_ipi' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_ipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_pis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_pisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_pis' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_pisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_cofins() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_cofinsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_cofins' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_cofinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.tot_notaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_nota' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.tot_notaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property linkpdf() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.linkpdfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'linkpdf' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.linkpdfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property linkxml() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.linkxmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'linkxml' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.linkxmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mensagemsefaz() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_cabec.mensagemsefazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'mensagemsefaz' na tabela 'nfe_cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_cabec.mensagemsefazColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
