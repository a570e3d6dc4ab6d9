Option Strict Off
Option Explicit On

Partial Public Class dsFinanceito
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vista_prazoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_basecalculoNull()
            Me(Me.tablevista_prazo.valor_basecalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_porcentagemNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo.valor_porcentagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_porcentagemNull()
            Me(Me.tablevista_prazo.valor_porcentagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_cartaoNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo.valor_cartaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_cartaoNull()
            Me(Me.tablevista_prazo.valor_cartaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isporcentagem_cartaoNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo.porcentagem_cartaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setporcentagem_cartaoNull()
            Me(Me.tablevista_prazo.porcentagem_cartaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vista_prazo_lojaRow
        Inherits Global.System.Data.DataRow
        
        Private tablevista_prazo_loja As vista_prazo_lojaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevista_prazo_loja = CType(Me.Table,vista_prazo_lojaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.valor_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_total' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.valor_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_vista() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.valor_vistaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_vista' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.valor_vistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_prazo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.valor_prazoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_prazo' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.valor_prazoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_basecalculo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.valor_basecalculoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_basecalculo' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.valor_basecalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_porcentagem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.valor_porcentagemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_porcentagem' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.valor_porcentagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_cartao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.valor_cartaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_cartao' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.valor_cartaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property porcentagem_cartao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.porcentagem_cartaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'porcentagem_cartao' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.porcentagem_cartaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtvenda() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.dtvendaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvenda' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.dtvendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property estacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablevista_prazo_loja.estacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estacao' na tabela 'vista_prazo_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevista_prazo_loja.estacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_totalNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.valor_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_totalNull()
            Me(Me.tablevista_prazo_loja.valor_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_vistaNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.valor_vistaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_vistaNull()
            Me(Me.tablevista_prazo_loja.valor_vistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_prazoNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.valor_prazoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_prazoNull()
            Me(Me.tablevista_prazo_loja.valor_prazoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_basecalculoNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.valor_basecalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_basecalculoNull()
            Me(Me.tablevista_prazo_loja.valor_basecalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_porcentagemNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.valor_porcentagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_porcentagemNull()
            Me(Me.tablevista_prazo_loja.valor_porcentagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_cartaoNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.valor_cartaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_cartaoNull()
            Me(Me.tablevista_prazo_loja.valor_cartaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isporcentagem_cartaoNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.porcentagem_cartaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setporcentagem_cartaoNull()
            Me(Me.tablevista_prazo_loja.porcentagem_cartaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtvendaNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.dtvendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtvendaNull()
            Me(Me.tablevista_prazo_loja.dtvendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsestacaoNull() As Boolean
            Return Me.IsNull(Me.tablevista_prazo_loja.estacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetestacaoNull()
            Me(Me.tablevista_prazo_loja.estacaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class consulta_conciliacaoRow
        Inherits Global.System.Data.DataRow
        
        Private tableconsulta_conciliacao As consulta_conciliacaoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconsulta_conciliacao = CType(Me.Table,consulta_conciliacaoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigovenda() As Integer
            Get
                Return CType(Me(Me.tableconsulta_conciliacao.codigovendaColumn),Integer)
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.codigovendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtvenda() As Date
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.dtvendaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvenda' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.dtvendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_loja() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.cod_lojaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_loja' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.cod_lojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigofinanceiro() As Integer
            Get
                Return CType(Me(Me.tableconsulta_conciliacao.codigofinanceiroColumn),Integer)
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.codigofinanceiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_pagto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.cod_pagtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_pagto' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.cod_pagtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valorfinanceiro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.valorfinanceiroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorfinanceiro' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.valorfinanceiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_grupo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.cod_grupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_grupo' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.cod_grupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vencimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.vencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vencimento' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.vencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.nparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nparcela' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.nparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtdparcelas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.qtdparcelasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdparcelas' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.qtdparcelasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valorbruto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.valorbrutoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorbruto' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.valorbrutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property taxa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.taxaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'taxa' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.taxaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valorliquido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.valorliquidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorliquido' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.valorliquidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_conta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.cod_contaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_conta' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.cod_contaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NSU() As String
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.NSUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NSU' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.NSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsulta_conciliacao.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'consulta_conciliacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_conciliacao.cod_statusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
