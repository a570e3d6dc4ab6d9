Option Strict Off
Option Explicit On

Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class relatorio_faltasRow
        Inherits Global.System.Data.DataRow
        
        Private tablerelatorio_faltas As relatorio_faltasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t12() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't12' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t13() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't13' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t14() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't14' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t15() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't15' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t16() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't16' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t17() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't17' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t18() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't18' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t19() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't19' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t20() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't20' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t21() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't21' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t22() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't22' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t23() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't23' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t24() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't24' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t25() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't25' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property t26() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.t26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 't26' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.t26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e1' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e2' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e3' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e4' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e5' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e6' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e7' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e8' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e9' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e10' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e11' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e12' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e13' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e14' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e15' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e16' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e17' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e18' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e19' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e20' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e21() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e21Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e21' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e22() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e22Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e22' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e23() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e23Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e23' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property e24() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelatorio_faltas.e24Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'e24' na tabela 'relatorio_faltas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_faltas.e24Column) = value
            End Set
        End Property
        
    End Class
    
End Class
