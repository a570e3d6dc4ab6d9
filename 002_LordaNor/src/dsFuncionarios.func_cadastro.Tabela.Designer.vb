Option Strict Off
Option Explicit On

Partial Public Class dsFuncionarios
    Inherits Global.System.Data.DataSet

    Partial Public Class func_cadastroDataTable
        Private columnVMlimite As Global.System.Data.DataColumn

        Private columnadmissao As Global.System.Data.DataColumn

        Private columnbairro As Global.System.Data.DataColumn

        Private columncarteiratrabalho As Global.System.Data.DataColumn

        Private columncep As Global.System.Data.DataColumn

        Private columncidade As Global.System.Data.DataColumn

        Private columncod_cc As Global.System.Data.DataColumn

        Private columncod_ecivil As Global.System.Data.DataColumn

        Private columncod_escolaridade As Global.System.Data.DataColumn

        Private columncod_funcao As Global.System.Data.DataColumn

        Private columncod_horario As Global.System.Data.DataColumn

        Private columncod_lojaregistro As Global.System.Data.DataColumn

        Private columncod_lojatrabalho As Global.System.Data.DataColumn

        Private columncod_sexo As Global.System.Data.DataColumn

        Private columncod_status As Global.System.Data.DataColumn

        Private columncod_tipo As Global.System.Data.DataColumn

        Private columncod_vendedor As Global.System.Data.DataColumn

        Private columncodigo As Global.System.Data.DataColumn

        Private columncomplemento As Global.System.Data.DataColumn

        Private columncpf As Global.System.Data.DataColumn

        Private columndemissao As Global.System.Data.DataColumn

        Private columndtregistro As Global.System.Data.DataColumn

        Private columnemail As Global.System.Data.DataColumn

        Private columnestado As Global.System.Data.DataColumn

        Private columnfones As Global.System.Data.DataColumn

        Private columnlimitehoraextra As Global.System.Data.DataColumn

        Private columnlogradouro As Global.System.Data.DataColumn

        Private columnmotivodemissao As Global.System.Data.DataColumn

        Private columnnascimento As Global.System.Data.DataColumn

        Private columnnaturalidade As Global.System.Data.DataColumn

        Private columnnome As Global.System.Data.DataColumn

        Private columnnomemae As Global.System.Data.DataColumn

        Private columnnomepai As Global.System.Data.DataColumn

        Private columnnumero As Global.System.Data.DataColumn

        Private columnobs As Global.System.Data.DataColumn

        Private columnoptBloqueioVM As Global.System.Data.DataColumn

        Private columnoptValeTransporte As Global.System.Data.DataColumn

        Private columnpensaoalimenticia As Global.System.Data.DataColumn

        Private columnpis As Global.System.Data.DataColumn

        Private columnrg_data As Global.System.Data.DataColumn

        Private columnrg_numero As Global.System.Data.DataColumn

        Private columnsalario As Global.System.Data.DataColumn

        Private columntipologradouro As Global.System.Data.DataColumn

        Private columntituloeleitor As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "func_cadastro"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property admissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmissao
            End Get
        End Property

        Public ReadOnly Property carteiratrabalhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarteiratrabalho
            End Get
        End Property

        Public ReadOnly Property cepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncep
            End Get
        End Property

        Public ReadOnly Property cod_ecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ecivil
            End Get
        End Property

        Public ReadOnly Property cod_escolaridadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_escolaridade
            End Get
        End Property

        Public ReadOnly Property cod_horarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_horario
            End Get
        End Property

        Public ReadOnly Property cod_sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sexo
            End Get
        End Property

        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property

        Public ReadOnly Property cod_tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipo
            End Get
        End Property

        Public ReadOnly Property cod_vendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_vendedor
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        Public ReadOnly Property demissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndemissao
            End Get
        End Property

        Public ReadOnly Property motivodemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmotivodemissao
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property naturalidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaturalidade
            End Get
        End Property

        Public ReadOnly Property nomemaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomemae
            End Get
        End Property

        Public ReadOnly Property nomepaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomepai
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        Public ReadOnly Property pensaoalimenticiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpensaoalimenticia
            End Get
        End Property

        Public ReadOnly Property pisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpis
            End Get
        End Property

        Public ReadOnly Property rg_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_data
            End Get
        End Property

        Public ReadOnly Property rg_numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_numero
            End Get
        End Property

        Public ReadOnly Property salarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalario
            End Get
        End Property

    End Class

    Partial Public Class func_cadastroRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefunc_cadastro = CType(Me.Table, func_cadastroDataTable)
        End Sub

    End Class

End Class
