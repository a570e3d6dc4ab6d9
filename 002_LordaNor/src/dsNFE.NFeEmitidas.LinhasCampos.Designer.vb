Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NFeEmitidasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_ie() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_ieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_ie' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_ieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cpf' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_rg() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_rgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_rg' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_rgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cep() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_cepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cep' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_cepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_tipologradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_tipologradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_tipologradouro' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_tipologradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_logradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_logradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_logradouro' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_logradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_numero' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_complemento() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_complementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_complemento' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_complementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_bairro() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_bairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_bairro' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_bairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_cidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cidade' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_cidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_estado' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_email' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d_cidadeibge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.d_cidadeibgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'd_cidadeibge' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.d_cidadeibgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtdvolumes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.qtdvolumesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdvolumes' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.qtdvolumesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property infCpl() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.infCplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'infCpl' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.infCplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_frete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_freteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_frete' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_freteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_desconto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_descontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_desconto' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_descontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_produtos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_produtosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_produtos' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_produtosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_icms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_icmsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_icms' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_icmsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_ipi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_ipiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_ipi' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_ipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_pis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_pisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_pis' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_pisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_cofins() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_cofinsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_cofins' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_cofinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_notaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_nota' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_notaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mensagemsefaz() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.mensagemsefazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'mensagemsefaz' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.mensagemsefazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigosefaz() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.codigosefazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigosefaz' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.codigosefazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property chaveacesso() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.chaveacessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveacesso' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.chaveacessoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property especie() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.especieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'especie' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.especieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pesol() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.pesolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pesol' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.pesolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pesob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.pesobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pesob' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.pesobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_bc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_bcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_bc' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_bcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property voutras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.voutrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'voutras' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.voutrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tot_ibpt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.tot_ibptColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tot_ibpt' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.tot_ibptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_pedidomp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.cod_pedidompColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_pedidomp' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.cod_pedidompColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property geradaemloja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.geradaemlojaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'geradaemloja' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.geradaemlojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property novopadrao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.novopadraoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'novopadrao' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.novopadraoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xmlsat() As String
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.xmlsatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'xmlsat' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.xmlsatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNFeEmitidas.cod_tipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipo' na tabela 'NFeEmitidas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNFeEmitidas.cod_tipoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
