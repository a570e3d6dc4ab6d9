Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet

    Partial Public Class estoque_vendasRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Setcod_lojaNull()
            Me(Me.tableestoque_vendas.cod_lojaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsqtdestoqueNull() As Boolean
            Return Me.IsNull(Me.tableestoque_vendas.qtdestoqueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetqtdestoqueNull()
            Me(Me.tableestoque_vendas.qtdestoqueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsqtdvendaNull() As Boolean
            Return Me.IsNull(Me.tableestoque_vendas.qtdvendaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetqtdvendaNull()
            Me(Me.tableestoque_vendas.qtdvendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class previsao_versaoRow
        Inherits Global.System.Data.DataRow

        Private tableprevisao_versao As previsao_versaoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprevisao_versao = CType(Me.Table, previsao_versaoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property data() As Date
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.dataColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableprevisao_versao.dataColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property dia() As Integer
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.diaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dia' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableprevisao_versao.diaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property mes() As String
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.mesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'mes' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableprevisao_versao.mesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property semana() As String
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.semanaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'semana' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableprevisao_versao.semanaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ano() As Integer
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.anoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ano' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableprevisao_versao.anoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property contaspagar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.contaspagarColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contaspagar' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.contaspagarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property previsaopedidos() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.previsaopedidosColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'previsaopedidos' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.previsaopedidosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property taxascartoes() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.taxascartoesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'taxascartoes' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.taxascartoesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property totaldespesas() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.totaldespesasColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'totaldespesas' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.totaldespesasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property vendaprevista() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.vendaprevistaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vendaprevista' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.vendaprevistaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property valorcaixa() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.valorcaixaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorcaixa' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.valorcaixaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property valorsaldo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.valorsaldoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorsaldo' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.valorsaldoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property estoqueconsumo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.estoqueconsumoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estoqueconsumo' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.estoqueconsumoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property estoqueatual() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.estoqueatualColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estoqueatual' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.estoqueatualColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property estoquesaldo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableprevisao_versao.estoquesaldoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estoquesaldo' na tabela 'previsao_versao' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableprevisao_versao.estoquesaldoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.dataColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetdataNull()
            Me(Me.tableprevisao_versao.dataColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsdiaNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.diaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetdiaNull()
            Me(Me.tableprevisao_versao.diaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsmesNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.mesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetmesNull()
            Me(Me.tableprevisao_versao.mesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IssemanaNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.semanaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetsemanaNull()
            Me(Me.tableprevisao_versao.semanaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsanoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.anoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetanoNull()
            Me(Me.tableprevisao_versao.anoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IscontaspagarNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.contaspagarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetcontaspagarNull()
            Me(Me.tableprevisao_versao.contaspagarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsprevisaopedidosNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.previsaopedidosColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetprevisaopedidosNull()
            Me(Me.tableprevisao_versao.previsaopedidosColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IstaxascartoesNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.taxascartoesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SettaxascartoesNull()
            Me(Me.tableprevisao_versao.taxascartoesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IstotaldespesasNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.totaldespesasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SettotaldespesasNull()
            Me(Me.tableprevisao_versao.totaldespesasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsvendaprevistaNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.vendaprevistaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetvendaprevistaNull()
            Me(Me.tableprevisao_versao.vendaprevistaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsvalorcaixaNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.valorcaixaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetvalorcaixaNull()
            Me(Me.tableprevisao_versao.valorcaixaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsvalorsaldoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.valorsaldoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetvalorsaldoNull()
            Me(Me.tableprevisao_versao.valorsaldoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsestoqueconsumoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.estoqueconsumoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetestoqueconsumoNull()
            Me(Me.tableprevisao_versao.estoqueconsumoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsestoqueatualNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.estoqueatualColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetestoqueatualNull()
            Me(Me.tableprevisao_versao.estoqueatualColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsestoquesaldoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_versao.estoquesaldoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetestoquesaldoNull()
            Me(Me.tableprevisao_versao.estoquesaldoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pai_grupoRow
        Inherits Global.System.Data.DataRow

        Private tablepai_grupo As pai_grupoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepai_grupo = CType(Me.Table, pai_grupoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property codigo_pai() As String
            Get
                Try
                    Return CType(Me(Me.tablepai_grupo.codigo_paiColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo_pai' na tabela 'pai_grupo' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepai_grupo.codigo_paiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablepai_grupo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'pai_grupo' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepai_grupo.descricaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qtdestoque() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepai_grupo.qtdestoqueColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdestoque' na tabela 'pai_grupo' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablepai_grupo.qtdestoqueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qtdvendas() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepai_grupo.qtdvendasColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdvendas' na tabela 'pai_grupo' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablepai_grupo.qtdvendasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property custoestoque() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepai_grupo.custoestoqueColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'custoestoque' na tabela 'pai_grupo' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepai_grupo.custoestoqueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property custovendas() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepai_grupo.custovendasColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'custovendas' na tabela 'pai_grupo' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepai_grupo.custovendasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property valorvendas() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepai_grupo.valorvendasColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorvendas' na tabela 'pai_grupo' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepai_grupo.valorvendasColumn) = value
            End Set
        End Property
    End Class

End Class
