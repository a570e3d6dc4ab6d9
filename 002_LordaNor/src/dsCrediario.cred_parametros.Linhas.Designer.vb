Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cred_planossRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvlparcelasNull() As Boolean
            Return Me.IsNull(Me.tablecred_planoss.vlparcelasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvlparcelasNull()
            Me(Me.tablecred_planoss.vlparcelasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvtacNull() As Boolean
            Return Me.IsNull(Me.tablecred_planoss.vtacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvtacNull()
            Me(Me.tablecred_planoss.vtacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsjurosNull() As Boolean
            Return Me.IsNull(Me.tablecred_planoss.jurosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetjurosNull()
            Me(Me.tablecred_planoss.jurosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvljurosNull() As Boolean
            Return Me.IsNull(Me.tablecred_planoss.vljurosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvljurosNull()
            Me(Me.tablecred_planoss.vljurosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsliberadoNull() As Boolean
            Return Me.IsNull(Me.tablecred_planoss.liberadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetliberadoNull()
            Me(Me.tablecred_planoss.liberadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscoefprimeiraparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecred_planoss.coefprimeiraparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcoefprimeiraparcelaNull()
            Me(Me.tablecred_planoss.coefprimeiraparcelaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cred_parametrosRow
        Inherits Global.System.Data.DataRow
        
        Private tablecred_parametros As cred_parametrosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecred_parametros = CType(Me.Table,cred_parametrosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablecred_parametros.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablecred_parametros.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fidade() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.fidadeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"fidade"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.fidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vidade"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property frenda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.frendaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"frenda"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.frendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vrenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vrendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vrenda"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vrendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fatrasoaberto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.fatrasoabertoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"fatrasoaberto"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.fatrasoabertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vatrasoaberto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vatrasoabertoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vatrasoaberto"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vatrasoabertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fmaioratraso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.fmaioratrasoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"fmaioratraso"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.fmaioratrasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vmaioratraso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vmaioratrasoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vmaioratraso"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vmaioratrasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fmediaatraso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.fmediaatrasoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"fmediaatraso"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.fmediaatrasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vmediaatraso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vmediaatrasoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vmediaatraso"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vmediaatrasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipocalculo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.tipocalculoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"tipocalculo"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.tipocalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property limite1c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.limite1cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"limite1c"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.limite1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property limite1s() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.limite1sColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"limite1s"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.limite1sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property limite2c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.limite2cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"limite2c"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.limite2cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property limite2s() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.limite2sColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"limite2s"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.limite2sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property validadeconsulta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.validadeconsultaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"validadeconsulta"&"' na tabela '"&"cred_parametros"&"' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.validadeconsultaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vlmulta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vlmultaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vlmulta"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vlmultaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vldiasmulta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vldiasmultaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vldiasmulta"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vldiasmultaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vliniciocontagem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vliniciocontagemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vliniciocontagem"&"' na tabela '"&"cred_parametros"&"' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vliniciocontagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property maxvalor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.maxvalorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"maxvalor"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.maxvalorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property maxparcela() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.maxparcelaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"maxparcela"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.maxparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property minvalor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.minvalorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"minvalor"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.minvalorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property minparcela() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.minparcelaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"minparcela"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.minparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property facordoparcelado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.facordoparceladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"facordoparcelado"&"' na tabela '"&"cred_parametros"&"' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.facordoparceladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vacordoparcelado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.vacordoparceladoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"vacordoparcelado"&"' na tabela '"&"cred_parametros"&"' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.vacordoparceladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property modelocontrato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.modelocontratoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"modelocontrato"&"' na tabela '"&"cred_parametros"&"' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.modelocontratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property modeloautorizacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.modeloautorizacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"modeloautorizacao"&"' na tabela '"&"cred_parametros"&"' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.modeloautorizacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property modelocarne() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.modelocarneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"modelocarne"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.modelocarneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fimpcontrato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.fimpcontratoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"fimpcontrato"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.fimpcontratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fimpautorizacao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.fimpautorizacaoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"fimpautorizacao"&"' na tabela '"&"cred_parametros"&"' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.fimpautorizacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fimpcarne() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecred_parametros.fimpcarneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna '"&"fimpcarne"&"' na tabela '"&"cred_parametros"&"' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecred_parametros.fimpcarneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
