Partial Public Class dsFuncionarios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class func_cadastroRow
        Inherits Global.System.Data.DataRow
        
        Private tablefunc_cadastro As func_cadastroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_vendedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_vendedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_vendedor' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_horario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_horarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_horario' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_horarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_tipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipo' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_sexo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_sexoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_sexo' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_ecivil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_ecivilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ecivil' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_ecivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_escolaridade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_escolaridadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_escolaridade' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_escolaridadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property salario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.salarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'salario' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.salarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nascimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.nascimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.nascimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property admissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.admissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'admissao' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.admissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property demissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.demissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'demissao' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.demissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property motivodemissao() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.motivodemissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'motivodemissao' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.motivodemissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property pensaoalimenticia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.pensaoalimenticiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pensaoalimenticia' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.pensaoalimenticiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property rg_numero() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.rg_numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'rg_numero' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.rg_numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property rg_data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.rg_dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'rg_data' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.rg_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property carteiratrabalho() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.carteiratrabalhoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'carteiratrabalho' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.carteiratrabalhoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property pis() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.pisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pis' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.pisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nomepai() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.nomepaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomepai' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.nomepaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nomemae() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.nomemaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomemae' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.nomemaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property naturalidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.naturalidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'naturalidade' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.naturalidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cep() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cep' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property tipologradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.tipologradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipologradouro' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.tipologradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property logradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.logradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'logradouro' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.logradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property numero() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numero' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property complemento() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.complementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'complemento' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.complementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cidade' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estado' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'email' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fones() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fones' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.fonesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property bairro() As String
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.bairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bairro' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.bairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_cc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.cod_ccColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cc' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.cod_ccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtregistro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.dtregistroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtregistro' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.dtregistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property optValeTransporte() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.optValeTransporteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'optValeTransporte' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.optValeTransporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property optBloqueioVM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.optBloqueioVMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'optBloqueioVM' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.optBloqueioVMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VMlimite() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.VMlimiteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VMlimite' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.VMlimiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property limitehoraextra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefunc_cadastro.limitehoraextraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'limitehoraextra' na tabela 'func_cadastro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefunc_cadastro.limitehoraextraColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
