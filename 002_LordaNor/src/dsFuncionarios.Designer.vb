Partial Public Class dsFuncionarios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class func_cadastroDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_cadastroRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property tipologradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipologradouro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property logradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogradouro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property complementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property fonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property bairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbairro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cod_ccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property dtregistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtregistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property optValeTransporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptValeTransporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property optBloqueioVMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptBloqueioVM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VMlimiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVMlimite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property limitehoraextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlimitehoraextra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property tituloeleitorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntituloeleitor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As func_cadastroRow
            Get
                Return CType(Me.Rows(index),func_cadastroRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event func_cadastroRowChanging As func_cadastroRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event func_cadastroRowChanged As func_cadastroRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event func_cadastroRowDeleting As func_cadastroRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event func_cadastroRowDeleted As func_cadastroRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addfunc_cadastroRow(ByVal row As func_cadastroRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addfunc_cadastroRow( _
                    ByVal nome As String,  _
                    ByVal cod_lojatrabalho As Integer,  _
                    ByVal cod_lojaregistro As Integer,  _
                    ByVal cod_funcao As Integer,  _
                    ByVal cod_vendedor As Integer,  _
                    ByVal cod_horario As Integer,  _
                    ByVal cod_status As Integer,  _
                    ByVal cod_tipo As Integer,  _
                    ByVal cod_sexo As Integer,  _
                    ByVal cod_ecivil As Integer,  _
                    ByVal cod_escolaridade As Integer,  _
                    ByVal salario As Decimal,  _
                    ByVal nascimento As Date,  _
                    ByVal admissao As Date,  _
                    ByVal demissao As Date,  _
                    ByVal motivodemissao As String,  _
                    ByVal pensaoalimenticia As Boolean,  _
                    ByVal cpf As String,  _
                    ByVal rg_numero As String,  _
                    ByVal rg_data As Date,  _
                    ByVal carteiratrabalho As String,  _
                    ByVal pis As String,  _
                    ByVal nomepai As String,  _
                    ByVal nomemae As String,  _
                    ByVal naturalidade As String,  _
                    ByVal obs As String,  _
                    ByVal cep As String,  _
                    ByVal tipologradouro As String,  _
                    ByVal logradouro As String,  _
                    ByVal numero As String,  _
                    ByVal complemento As String,  _
                    ByVal cidade As String,  _
                    ByVal estado As String,  _
                    ByVal email As String,  _
                    ByVal fones As String,  _
                    ByVal bairro As String,  _
                    ByVal cod_cc As Integer,  _
                    ByVal dtregistro As Date,  _
                    ByVal optValeTransporte As Boolean,  _
                    ByVal optBloqueioVM As Boolean,  _
                    ByVal VMlimite As Decimal,  _
                    ByVal limitehoraextra As Integer,  _
                    ByVal tituloeleitor As String) As func_cadastroRow
            Dim rowfunc_cadastroRow As func_cadastroRow = CType(Me.NewRow,func_cadastroRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nome, cod_lojatrabalho, cod_lojaregistro, cod_funcao, cod_vendedor, cod_horario, cod_status, cod_tipo, cod_sexo, cod_ecivil, cod_escolaridade, salario, nascimento, admissao, demissao, motivodemissao, pensaoalimenticia, cpf, rg_numero, rg_data, carteiratrabalho, pis, nomepai, nomemae, naturalidade, obs, cep, tipologradouro, logradouro, numero, complemento, cidade, estado, email, fones, bairro, cod_cc, dtregistro, optValeTransporte, optBloqueioVM, VMlimite, limitehoraextra, tituloeleitor}
            rowfunc_cadastroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfunc_cadastroRow)
            Return rowfunc_cadastroRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As func_cadastroRow
            Return CType(Me.Rows.Find(New Object() {codigo}),func_cadastroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As func_cadastroDataTable = CType(MyBase.Clone,func_cadastroDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New func_cadastroDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncod_lojatrabalho = MyBase.Columns("cod_lojatrabalho")
            Me.columncod_lojaregistro = MyBase.Columns("cod_lojaregistro")
            Me.columncod_funcao = MyBase.Columns("cod_funcao")
            Me.columncod_vendedor = MyBase.Columns("cod_vendedor")
            Me.columncod_horario = MyBase.Columns("cod_horario")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columncod_tipo = MyBase.Columns("cod_tipo")
            Me.columncod_sexo = MyBase.Columns("cod_sexo")
            Me.columncod_ecivil = MyBase.Columns("cod_ecivil")
            Me.columncod_escolaridade = MyBase.Columns("cod_escolaridade")
            Me.columnsalario = MyBase.Columns("salario")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnadmissao = MyBase.Columns("admissao")
            Me.columndemissao = MyBase.Columns("demissao")
            Me.columnmotivodemissao = MyBase.Columns("motivodemissao")
            Me.columnpensaoalimenticia = MyBase.Columns("pensaoalimenticia")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columnrg_numero = MyBase.Columns("rg_numero")
            Me.columnrg_data = MyBase.Columns("rg_data")
            Me.columncarteiratrabalho = MyBase.Columns("carteiratrabalho")
            Me.columnpis = MyBase.Columns("pis")
            Me.columnnomepai = MyBase.Columns("nomepai")
            Me.columnnomemae = MyBase.Columns("nomemae")
            Me.columnnaturalidade = MyBase.Columns("naturalidade")
            Me.columnobs = MyBase.Columns("obs")
            Me.columncep = MyBase.Columns("cep")
            Me.columntipologradouro = MyBase.Columns("tipologradouro")
            Me.columnlogradouro = MyBase.Columns("logradouro")
            Me.columnnumero = MyBase.Columns("numero")
            Me.columncomplemento = MyBase.Columns("complemento")
            Me.columncidade = MyBase.Columns("cidade")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnemail = MyBase.Columns("email")
            Me.columnfones = MyBase.Columns("fones")
            Me.columnbairro = MyBase.Columns("bairro")
            Me.columncod_cc = MyBase.Columns("cod_cc")
            Me.columndtregistro = MyBase.Columns("dtregistro")
            Me.columnoptValeTransporte = MyBase.Columns("optValeTransporte")
            Me.columnoptBloqueioVM = MyBase.Columns("optBloqueioVM")
            Me.columnVMlimite = MyBase.Columns("VMlimite")
            Me.columnlimitehoraextra = MyBase.Columns("limitehoraextra")
            Me.columntituloeleitor = MyBase.Columns("tituloeleitor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncod_lojatrabalho = New Global.System.Data.DataColumn("cod_lojatrabalho", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_lojatrabalho)
            Me.columncod_lojaregistro = New Global.System.Data.DataColumn("cod_lojaregistro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_lojaregistro)
            Me.columncod_funcao = New Global.System.Data.DataColumn("cod_funcao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_funcao)
            Me.columncod_vendedor = New Global.System.Data.DataColumn("cod_vendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_vendedor)
            Me.columncod_horario = New Global.System.Data.DataColumn("cod_horario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_horario)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columncod_tipo = New Global.System.Data.DataColumn("cod_tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tipo)
            Me.columncod_sexo = New Global.System.Data.DataColumn("cod_sexo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sexo)
            Me.columncod_ecivil = New Global.System.Data.DataColumn("cod_ecivil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ecivil)
            Me.columncod_escolaridade = New Global.System.Data.DataColumn("cod_escolaridade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_escolaridade)
            Me.columnsalario = New Global.System.Data.DataColumn("salario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalario)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnadmissao = New Global.System.Data.DataColumn("admissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmissao)
            Me.columndemissao = New Global.System.Data.DataColumn("demissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndemissao)
            Me.columnmotivodemissao = New Global.System.Data.DataColumn("motivodemissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivodemissao)
            Me.columnpensaoalimenticia = New Global.System.Data.DataColumn("pensaoalimenticia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpensaoalimenticia)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columnrg_numero = New Global.System.Data.DataColumn("rg_numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrg_numero)
            Me.columnrg_data = New Global.System.Data.DataColumn("rg_data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrg_data)
            Me.columncarteiratrabalho = New Global.System.Data.DataColumn("carteiratrabalho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarteiratrabalho)
            Me.columnpis = New Global.System.Data.DataColumn("pis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpis)
            Me.columnnomepai = New Global.System.Data.DataColumn("nomepai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomepai)
            Me.columnnomemae = New Global.System.Data.DataColumn("nomemae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomemae)
            Me.columnnaturalidade = New Global.System.Data.DataColumn("naturalidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaturalidade)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columncep = New Global.System.Data.DataColumn("cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncep)
            Me.columntipologradouro = New Global.System.Data.DataColumn("tipologradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipologradouro)
            Me.columnlogradouro = New Global.System.Data.DataColumn("logradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogradouro)
            Me.columnnumero = New Global.System.Data.DataColumn("numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero)
            Me.columncomplemento = New Global.System.Data.DataColumn("complemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplemento)
            Me.columncidade = New Global.System.Data.DataColumn("cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidade)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnfones = New Global.System.Data.DataColumn("fones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfones)
            Me.columnbairro = New Global.System.Data.DataColumn("bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairro)
            Me.columncod_cc = New Global.System.Data.DataColumn("cod_cc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cc)
            Me.columndtregistro = New Global.System.Data.DataColumn("dtregistro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtregistro)
            Me.columnoptValeTransporte = New Global.System.Data.DataColumn("optValeTransporte", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptValeTransporte)
            Me.columnoptBloqueioVM = New Global.System.Data.DataColumn("optBloqueioVM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBloqueioVM)
            Me.columnVMlimite = New Global.System.Data.DataColumn("VMlimite", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVMlimite)
            Me.columnlimitehoraextra = New Global.System.Data.DataColumn("limitehoraextra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlimitehoraextra)
            Me.columntituloeleitor = New Global.System.Data.DataColumn("tituloeleitor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntituloeleitor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
            Me.columnnome.MaxLength = 60
            Me.columnmotivodemissao.MaxLength = 2147483647
            Me.columncpf.MaxLength = 14
            Me.columnrg_numero.MaxLength = 15
            Me.columncarteiratrabalho.MaxLength = 30
            Me.columnpis.MaxLength = 30
            Me.columnnomepai.MaxLength = 60
            Me.columnnomemae.MaxLength = 60
            Me.columnnaturalidade.MaxLength = 60
            Me.columnobs.MaxLength = 2147483647
            Me.columncep.MaxLength = 9
            Me.columntipologradouro.MaxLength = 10
            Me.columnlogradouro.MaxLength = 60
            Me.columnnumero.MaxLength = 10
            Me.columncomplemento.MaxLength = 20
            Me.columncidade.MaxLength = 40
            Me.columnestado.MaxLength = 2
            Me.columnemail.MaxLength = 60
            Me.columnfones.MaxLength = 60
            Me.columnbairro.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newfunc_cadastroRow() As func_cadastroRow
            Return CType(Me.NewRow,func_cadastroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_cadastroRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_cadastroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.func_cadastroRowChangedEvent) Is Nothing) Then
                RaiseEvent func_cadastroRowChanged(Me, New func_cadastroRowChangeEvent(CType(e.Row,func_cadastroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.func_cadastroRowChangingEvent) Is Nothing) Then
                RaiseEvent func_cadastroRowChanging(Me, New func_cadastroRowChangeEvent(CType(e.Row,func_cadastroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.func_cadastroRowDeletedEvent) Is Nothing) Then
                RaiseEvent func_cadastroRowDeleted(Me, New func_cadastroRowChangeEvent(CType(e.Row,func_cadastroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.func_cadastroRowDeletingEvent) Is Nothing) Then
                RaiseEvent func_cadastroRowDeleting(Me, New func_cadastroRowChangeEvent(CType(e.Row,func_cadastroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removefunc_cadastroRow(ByVal row As func_cadastroRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
