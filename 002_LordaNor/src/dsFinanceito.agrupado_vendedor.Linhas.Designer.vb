Option Strict Off
Option Explicit On

Partial Public Class dsFinanceito
    Inherits Global.System.Data.DataSet
    
    Partial Public Class agrupado_vendedorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property meta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.metaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'meta' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.metaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde_totalsemtroca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.qtde_totalsemtrocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde_totalsemtroca' na tabela 'agrupado_vendedor' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.qtde_totalsemtrocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde_vendassemtroca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.qtde_vendassemtrocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde_vendassemtroca' na tabela 'agrupado_vendedor' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.qtde_vendassemtrocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pecas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.pecasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pecas' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.pecasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atendimentos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.atendimentosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atendimentos' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.atendimentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vendas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.vendasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vendas' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.vendasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_basecalculo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.valor_basecalculoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_basecalculo' na tabela 'agrupado_vendedor' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.valor_basecalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property salariobase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.salariobaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'salariobase' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.salariobaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property premio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.premioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premio' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.premioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property premioe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.premioeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premioe' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.premioeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppa' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppae() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppaeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppae' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ptm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ptmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ptm' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ptmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ptme() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ptmeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ptme' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ptmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppecas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppecasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppecas' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppecasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppecase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppecaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppecase' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppecaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property patende() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.patendeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'patende' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.patendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property patendee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.patendeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'patendee' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.patendeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pponta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppontaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pponta' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppontae() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppontaeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppontae' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppontaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ptotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ptotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ptotal' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ptotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valorpagar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.valorpagarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorpagar' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.valorpagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mediacomissao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.mediacomissaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'mediacomissao' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.mediacomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property colocacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.colocacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'colocacao' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.colocacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property percentualmeta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.percentualmetaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'percentualmeta' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.percentualmetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complemento_salarial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.complemento_salarialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'complemento_salarial' na tabela 'agrupado_vendedor' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.complemento_salarialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complemento_comissao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.complemento_comissaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'complemento_comissao' na tabela 'agrupado_vendedor' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.complemento_comissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_comissao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.valor_comissaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_comissao' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.valor_comissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_loja() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.cod_lojaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_loja' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.cod_lojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property anomes() As String
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.anomesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'anomes' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.anomesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property desconto_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.desconto_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'desconto_total' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.desconto_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isqtde_totalNull() As Boolean
            Return Me.IsNull(Me.tableagrupado_vendedor.qtde_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setqtde_totalNull()
            Me(Me.tableagrupado_vendedor.qtde_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isqtde_vendasNull() As Boolean
            Return Me.IsNull(Me.tableagrupado_vendedor.qtde_vendasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setqtde_vendasNull()
            Me(Me.tableagrupado_vendedor.qtde_vendasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_totalNull() As Boolean
            Return Me.IsNull(Me.tableagrupado_vendedor.valor_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_totalNull()
            Me(Me.tableagrupado_vendedor.valor_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_vendedorNull() As Boolean
            Return Me.IsNull(Me.tableagrupado_vendedor.cod_vendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_vendedorNull()
            Me(Me.tableagrupado_vendedor.cod_vendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_PANull() As Boolean
            Return Me.IsNull(Me.tableagrupado_vendedor.valor_PAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_PANull()
            Me(Me.tableagrupado_vendedor.valor_PAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_TMNull() As Boolean
            Return Me.IsNull(Me.tableagrupado_vendedor.valor_TMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_TMNull()
            Me(Me.tableagrupado_vendedor.valor_TMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmetaNull() As Boolean
            Return Me.IsNull(Me.tableagrupado_vendedor.metaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmetaNull()
            Me(Me.tableagrupado_vendedor.metaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
