Option Strict Off
Option Explicit On

Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property foneresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfoneres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fonecomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfonecom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datacadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatacadastro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datacadastroincialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatacadastroincial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rg_numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_numero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rg_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rg_orgaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_orgao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cptserieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncptserie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomeconjugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeconjuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cpfconjugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpfconjuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomepaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomepai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomemaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomemae
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_statuscrediarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_statuscrediario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_nacionalidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_nacionalidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naturalcidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaturalcidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naturalestadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaturalestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_escolaridadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_escolaridade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tiporesidenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tiporesidencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property temporesidenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntemporesidencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valoraluguelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaloraluguel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfantasia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property contatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nascconjugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascconjuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtdfilhosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdfilhos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property obscrediarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobscrediario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property foneamigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfoneamigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomeamigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeamigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property contatocomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontatocom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property celvalidadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncelvalidado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtcelvalidacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtcelvalidacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codcelvalidadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcelvalidado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As clientesRow
            Get
                Return CType(Me.Rows(index),clientesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddclientesRow(ByVal row As clientesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddclientesRow( _
                    ByVal nome As String,  _
                    ByVal codpessoa As Integer,  _
                    ByVal cpf As String,  _
                    ByVal cnpj As String,  _
                    ByVal codsexo As Integer,  _
                    ByVal codecivil As Integer,  _
                    ByVal codgrupo1 As Integer,  _
                    ByVal codgrupo2 As Integer,  _
                    ByVal nascimento As Date,  _
                    ByVal diames As String,  _
                    ByVal cep As String,  _
                    ByVal tipologradouro As String,  _
                    ByVal logradouro As String,  _
                    ByVal numero As String,  _
                    ByVal complemento As String,  _
                    ByVal bairro As String,  _
                    ByVal cidade As String,  _
                    ByVal estado As String,  _
                    ByVal fonecelular As String,  _
                    ByVal foneres As String,  _
                    ByVal fonecom As String,  _
                    ByVal email As String,  _
                    ByVal datacadastro As Date,  _
                    ByVal obs As String,  _
                    ByVal datacadastroincial As Date,  _
                    ByVal rg_numero As String,  _
                    ByVal rg_data As Date,  _
                    ByVal rg_orgao As String,  _
                    ByVal cpt As String,  _
                    ByVal cptserie As String,  _
                    ByVal nomeconjuge As String,  _
                    ByVal cpfconjuge As String,  _
                    ByVal nomepai As String,  _
                    ByVal nomemae As String,  _
                    ByVal cod_statuscrediario As Integer,  _
                    ByVal cod_nacionalidade As Integer,  _
                    ByVal naturalcidade As String,  _
                    ByVal naturalestado As String,  _
                    ByVal cod_escolaridade As Integer,  _
                    ByVal cod_tiporesidencia As Integer,  _
                    ByVal temporesidencia As String,  _
                    ByVal valoraluguel As Decimal,  _
                    ByVal fantasia As String,  _
                    ByVal contato As String,  _
                    ByVal nascconjuge As Date,  _
                    ByVal qtdfilhos As Integer,  _
                    ByVal obscrediario As String,  _
                    ByVal foneamigo As String,  _
                    ByVal nomeamigo As String,  _
                    ByVal contatocom As String,  _
                    ByVal celvalidado As Boolean,  _
                    ByVal dtcelvalidacao As Date,  _
                    ByVal codcelvalidado As Integer) As clientesRow
            Dim rowclientesRow As clientesRow = CType(Me.NewRow,clientesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nome, codpessoa, cpf, cnpj, codsexo, codecivil, codgrupo1, codgrupo2, nascimento, diames, cep, tipologradouro, logradouro, numero, complemento, bairro, cidade, estado, fonecelular, foneres, fonecom, email, datacadastro, obs, datacadastroincial, rg_numero, rg_data, rg_orgao, cpt, cptserie, nomeconjuge, cpfconjuge, nomepai, nomemae, cod_statuscrediario, cod_nacionalidade, naturalcidade, naturalestado, cod_escolaridade, cod_tiporesidencia, temporesidencia, valoraluguel, fantasia, contato, nascconjuge, qtdfilhos, obscrediario, foneamigo, nomeamigo, contatocom, celvalidado, dtcelvalidacao, codcelvalidado}
            rowclientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowclientesRow)
            Return rowclientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As clientesRow
            Return CType(Me.Rows.Find(New Object() {codigo}),clientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clientesDataTable = CType(MyBase.Clone,clientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clientesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncodpessoa = MyBase.Columns("codpessoa")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncodsexo = MyBase.Columns("codsexo")
            Me.columncodecivil = MyBase.Columns("codecivil")
            Me.columncodgrupo1 = MyBase.Columns("codgrupo1")
            Me.columncodgrupo2 = MyBase.Columns("codgrupo2")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columndiames = MyBase.Columns("diames")
            Me.columncep = MyBase.Columns("cep")
            Me.columntipologradouro = MyBase.Columns("tipologradouro")
            Me.columnlogradouro = MyBase.Columns("logradouro")
            Me.columnnumero = MyBase.Columns("numero")
            Me.columncomplemento = MyBase.Columns("complemento")
            Me.columnbairro = MyBase.Columns("bairro")
            Me.columncidade = MyBase.Columns("cidade")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnfonecelular = MyBase.Columns("fonecelular")
            Me.columnfoneres = MyBase.Columns("foneres")
            Me.columnfonecom = MyBase.Columns("fonecom")
            Me.columnemail = MyBase.Columns("email")
            Me.columndatacadastro = MyBase.Columns("datacadastro")
            Me.columnobs = MyBase.Columns("obs")
            Me.columndatacadastroincial = MyBase.Columns("datacadastroincial")
            Me.columnrg_numero = MyBase.Columns("rg_numero")
            Me.columnrg_data = MyBase.Columns("rg_data")
            Me.columnrg_orgao = MyBase.Columns("rg_orgao")
            Me.columncpt = MyBase.Columns("cpt")
            Me.columncptserie = MyBase.Columns("cptserie")
            Me.columnnomeconjuge = MyBase.Columns("nomeconjuge")
            Me.columncpfconjuge = MyBase.Columns("cpfconjuge")
            Me.columnnomepai = MyBase.Columns("nomepai")
            Me.columnnomemae = MyBase.Columns("nomemae")
            Me.columncod_statuscrediario = MyBase.Columns("cod_statuscrediario")
            Me.columncod_nacionalidade = MyBase.Columns("cod_nacionalidade")
            Me.columnnaturalcidade = MyBase.Columns("naturalcidade")
            Me.columnnaturalestado = MyBase.Columns("naturalestado")
            Me.columncod_escolaridade = MyBase.Columns("cod_escolaridade")
            Me.columncod_tiporesidencia = MyBase.Columns("cod_tiporesidencia")
            Me.columntemporesidencia = MyBase.Columns("temporesidencia")
            Me.columnvaloraluguel = MyBase.Columns("valoraluguel")
            Me.columnfantasia = MyBase.Columns("fantasia")
            Me.columncontato = MyBase.Columns("contato")
            Me.columnnascconjuge = MyBase.Columns("nascconjuge")
            Me.columnqtdfilhos = MyBase.Columns("qtdfilhos")
            Me.columnobscrediario = MyBase.Columns("obscrediario")
            Me.columnfoneamigo = MyBase.Columns("foneamigo")
            Me.columnnomeamigo = MyBase.Columns("nomeamigo")
            Me.columncontatocom = MyBase.Columns("contatocom")
            Me.columncelvalidado = MyBase.Columns("celvalidado")
            Me.columndtcelvalidacao = MyBase.Columns("dtcelvalidacao")
            Me.columncodcelvalidado = MyBase.Columns("codcelvalidado")
        End Sub
        
    End Class
    
End Class
