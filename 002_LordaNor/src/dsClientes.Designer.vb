Option Strict Off
Option Explicit On

Partial Public Class dsClientes
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsClientes"
        Me.Namespace = "http://tempuri.org/dsClientes.xsd"
        MyBase.Tables.Add(New clientesDataTable)
        MyBase.Tables.Add(New clientes_pessoaDataTable)
        MyBase.Tables.Add(New a_sexoDataTable)
        MyBase.Tables.Add(New clientes_ecivilDataTable)
        MyBase.Tables.Add(New clientes_grupo1DataTable)
        MyBase.Tables.Add(New clientes_grupo2DataTable)
        MyBase.Tables.Add(New a_mesesDataTable)
        MyBase.Tables.Add(New a_estadoDataTable)
        MyBase.Tables.Add(New completa_cepDataTable)
        MyBase.Tables.Add(New clientesRFVDataTable)
        MyBase.Tables.Add(New efetividade_cadastroDataTable)
        MyBase.Tables.Add(New cliente_resumoDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property clientes() As clientesDataTable
        Get
            Return CType(MyBase.Tables("clientes"), clientesDataTable)
        End Get
    End Property

    Public ReadOnly Property clientes_pessoa() As clientes_pessoaDataTable
        Get
            Return CType(MyBase.Tables("clientes_pessoa"), clientes_pessoaDataTable)
        End Get
    End Property

    Public ReadOnly Property a_sexo() As a_sexoDataTable
        Get
            Return CType(MyBase.Tables("a_sexo"), a_sexoDataTable)
        End Get
    End Property

    Public ReadOnly Property clientes_ecivil() As clientes_ecivilDataTable
        Get
            Return CType(MyBase.Tables("clientes_ecivil"), clientes_ecivilDataTable)
        End Get
    End Property

    Public ReadOnly Property clientes_grupo1() As clientes_grupo1DataTable
        Get
            Return CType(MyBase.Tables("clientes_grupo1"), clientes_grupo1DataTable)
        End Get
    End Property

    Public ReadOnly Property clientes_grupo2() As clientes_grupo2DataTable
        Get
            Return CType(MyBase.Tables("clientes_grupo2"), clientes_grupo2DataTable)
        End Get
    End Property

    Public ReadOnly Property a_meses() As a_mesesDataTable
        Get
            Return CType(MyBase.Tables("a_meses"), a_mesesDataTable)
        End Get
    End Property

    Public ReadOnly Property a_estado() As a_estadoDataTable
        Get
            Return CType(MyBase.Tables("a_estado"), a_estadoDataTable)
        End Get
    End Property

    Public ReadOnly Property completa_cep() As completa_cepDataTable
        Get
            Return CType(MyBase.Tables("completa_cep"), completa_cepDataTable)
        End Get
    End Property

    Public ReadOnly Property clientesRFV() As clientesRFVDataTable
        Get
            Return CType(MyBase.Tables("clientesRFV"), clientesRFVDataTable)
        End Get
    End Property

    Public ReadOnly Property efetividade_cadastro() As efetividade_cadastroDataTable
        Get
            Return CType(MyBase.Tables("efetividade_cadastro"), efetividade_cadastroDataTable)
        End Get
    End Property

    Public ReadOnly Property cliente_resumo() As cliente_resumoDataTable
        Get
            Return CType(MyBase.Tables("cliente_resumo"), cliente_resumoDataTable)
        End Get
    End Property

    Public Delegate Sub clientesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientesRowChangeEvent)

    Partial Public Class clientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "clientes"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("codpessoa", GetType(Integer))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("codsexo", GetType(Integer))
            Me.Columns.Add("codecivil", GetType(Integer))
            Me.Columns.Add("codgrupo1", GetType(Integer))
            Me.Columns.Add("codgrupo2", GetType(Integer))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("diames", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("fonecelular", GetType(String))
            Me.Columns.Add("foneres", GetType(String))
            Me.Columns.Add("fonecom", GetType(String))
            Me.Columns.Add("email", GetType(String))
            Me.Columns.Add("datacadastroincial", GetType(Date))
            Me.Columns.Add("cod_lojacadastro", GetType(Integer))
            Me.Columns.Add("datacadastro", GetType(Date))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("bloqueiosms", GetType(Boolean))
            Me.Columns.Add("cod_statuscrediario", GetType(Integer))
            Me.Columns.Add("negativado", GetType(Integer))
            Me.Columns.Add("cod_usuariocadastro", GetType(Integer))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("nome")
            End Get
        End Property

        Public ReadOnly Property codpessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codpessoa")
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cpf")
            End Get
        End Property

        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cnpj")
            End Get
        End Property

        Public ReadOnly Property codsexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codsexo")
            End Get
        End Property

        Public ReadOnly Property codecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codecivil")
            End Get
        End Property

        Public ReadOnly Property codgrupo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codgrupo1")
            End Get
        End Property

        Public ReadOnly Property codgrupo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codgrupo2")
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("nascimento")
            End Get
        End Property

        Public ReadOnly Property diamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("diames")
            End Get
        End Property

        Public ReadOnly Property cepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cep")
            End Get
        End Property

        Public ReadOnly Property tipologradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("tipologradouro")
            End Get
        End Property

        Public ReadOnly Property logradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("logradouro")
            End Get
        End Property

        Public ReadOnly Property numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("numero")
            End Get
        End Property

        Public ReadOnly Property complementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("complemento")
            End Get
        End Property

        Public ReadOnly Property bairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("bairro")
            End Get
        End Property

        Public ReadOnly Property cidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cidade")
            End Get
        End Property

        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("estado")
            End Get
        End Property

        Public ReadOnly Property fonecelularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("fonecelular")
            End Get
        End Property

        Public ReadOnly Property foneresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("foneres")
            End Get
        End Property

        Public ReadOnly Property fonecomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("fonecom")
            End Get
        End Property

        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("email")
            End Get
        End Property

        Public ReadOnly Property datacadastroincialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("datacadastroincial")
            End Get
        End Property

        Public ReadOnly Property datacadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("datacadastro")
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("obs")
            End Get
        End Property

        Public ReadOnly Property cod_statuscrediarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_statuscrediario")
            End Get
        End Property

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codigo")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As clientesRow
            Get
                Return CType(Me.Rows(index), clientesRow)
            End Get
        End Property

        Public Event clientesRowChanging As clientesRowChangeEventHandler
        Public Event clientesRowChanged As clientesRowChangeEventHandler
        Public Event clientesRowDeleting As clientesRowChangeEventHandler
        Public Event clientesRowDeleted As clientesRowChangeEventHandler

        Public Function NewclientesRow() As clientesRow
            Return CType(Me.NewRow, clientesRow)
        End Function

        Public Sub AddclientesRow(ByVal row As clientesRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientesRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientesRowChanging(Me, New clientesRowChangeEvent(CType(e.Row, clientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientesRowChanged(Me, New clientesRowChangeEvent(CType(e.Row, clientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientesRowDeleting(Me, New clientesRowChangeEvent(CType(e.Row, clientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientesRowDeleted(Me, New clientesRowChangeEvent(CType(e.Row, clientesRow), e.Action))
        End Sub
    End Class

    Partial Public Class clientesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property nome() As String
            Get
                Return CType(Me("nome"), String)
            End Get
            Set
                Me("nome") = value
            End Set
        End Property

        Public Property codpessoa() As Integer
            Get
                Return CType(Me("codpessoa"), Integer)
            End Get
            Set
                Me("codpessoa") = value
            End Set
        End Property

        Public Property cpf() As String
            Get
                Return CType(Me("cpf"), String)
            End Get
            Set
                Me("cpf") = value
            End Set
        End Property

        Public Property cnpj() As String
            Get
                Return CType(Me("cnpj"), String)
            End Get
            Set
                Me("cnpj") = value
            End Set
        End Property

        Public Property codsexo() As Integer
            Get
                Return CType(Me("codsexo"), Integer)
            End Get
            Set
                Me("codsexo") = value
            End Set
        End Property

        Public Property codecivil() As Integer
            Get
                Return CType(Me("codecivil"), Integer)
            End Get
            Set
                Me("codecivil") = value
            End Set
        End Property

        Public Property codgrupo1() As Integer
            Get
                Return CType(Me("codgrupo1"), Integer)
            End Get
            Set
                Me("codgrupo1") = value
            End Set
        End Property

        Public Property codgrupo2() As Integer
            Get
                Return CType(Me("codgrupo2"), Integer)
            End Get
            Set
                Me("codgrupo2") = value
            End Set
        End Property

        Public Property nascimento() As Date
            Get
                Return CType(Me("nascimento"), Date)
            End Get
            Set
                Me("nascimento") = value
            End Set
        End Property

        Public Property diames() As String
            Get
                Return CType(Me("diames"), String)
            End Get
            Set
                Me("diames") = value
            End Set
        End Property

        Public Property cep() As String
            Get
                Return CType(Me("cep"), String)
            End Get
            Set
                Me("cep") = value
            End Set
        End Property

        Public Property tipologradouro() As String
            Get
                Return CType(Me("tipologradouro"), String)
            End Get
            Set
                Me("tipologradouro") = value
            End Set
        End Property

        Public Property logradouro() As String
            Get
                Return CType(Me("logradouro"), String)
            End Get
            Set
                Me("logradouro") = value
            End Set
        End Property

        Public Property numero() As String
            Get
                Return CType(Me("numero"), String)
            End Get
            Set
                Me("numero") = value
            End Set
        End Property

        Public Property complemento() As String
            Get
                Return CType(Me("complemento"), String)
            End Get
            Set
                Me("complemento") = value
            End Set
        End Property

        Public Property bairro() As String
            Get
                Return CType(Me("bairro"), String)
            End Get
            Set
                Me("bairro") = value
            End Set
        End Property

        Public Property cidade() As String
            Get
                Return CType(Me("cidade"), String)
            End Get
            Set
                Me("cidade") = value
            End Set
        End Property

        Public Property estado() As String
            Get
                Return CType(Me("estado"), String)
            End Get
            Set
                Me("estado") = value
            End Set
        End Property

        Public Property fonecelular() As String
            Get
                Return CType(Me("fonecelular"), String)
            End Get
            Set
                Me("fonecelular") = value
            End Set
        End Property

        Public Property foneres() As String
            Get
                Return CType(Me("foneres"), String)
            End Get
            Set
                Me("foneres") = value
            End Set
        End Property

        Public Property fonecom() As String
            Get
                Return CType(Me("fonecom"), String)
            End Get
            Set
                Me("fonecom") = value
            End Set
        End Property

        Public Property email() As String
            Get
                Return CType(Me("email"), String)
            End Get
            Set
                Me("email") = value
            End Set
        End Property

        Public Property datacadastroincial() As Date
            Get
                Return CType(Me("datacadastroincial"), Date)
            End Get
            Set
                Me("datacadastroincial") = value
            End Set
        End Property

        Public Property cod_lojacadastro() As Integer
            Get
                Return CType(Me("cod_lojacadastro"), Integer)
            End Get
            Set
                Me("cod_lojacadastro") = value
            End Set
        End Property

        Public Property datacadastro() As Date
            Get
                Return CType(Me("datacadastro"), Date)
            End Get
            Set
                Me("datacadastro") = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Return CType(Me("obs"), String)
            End Get
            Set
                Me("obs") = value
            End Set
        End Property

        Public Property bloqueiosms() As Boolean
            Get
                Return CType(Me("bloqueiosms"), Boolean)
            End Get
            Set
                Me("bloqueiosms") = value
            End Set
        End Property

        Public Property cod_statuscrediario() As Integer
            Get
                Return CType(Me("cod_statuscrediario"), Integer)
            End Get
            Set
                Me("cod_statuscrediario") = value
            End Set
        End Property

        Public Property negativado() As Integer
            Get
                Return CType(Me("negativado"), Integer)
            End Get
            Set
                Me("negativado") = value
            End Set
        End Property

        Public Property cod_usuariocadastro() As Integer
            Get
                Return CType(Me("cod_usuariocadastro"), Integer)
            End Get
            Set
                Me("cod_usuariocadastro") = value
            End Set
        End Property

        Public Property codigo() As Integer
            Get
                Return CType(Me("codigo"), Integer)
            End Get
            Set
                Me("codigo") = value
            End Set
        End Property
    End Class

    Public Class clientesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub clientes_pessoaRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_pessoaRowChangeEvent)

    Partial Public Class clientes_pessoaDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientes_pessoaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "clientes_pessoa"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As clientes_pessoaRow
            Get
                Return CType(Me.Rows(index), clientes_pessoaRow)
            End Get
        End Property

        Public Event clientes_pessoaRowChanging As clientes_pessoaRowChangeEventHandler
        Public Event clientes_pessoaRowChanged As clientes_pessoaRowChangeEventHandler
        Public Event clientes_pessoaRowDeleting As clientes_pessoaRowChangeEventHandler
        Public Event clientes_pessoaRowDeleted As clientes_pessoaRowChangeEventHandler

        Public Function Newclientes_pessoaRow() As clientes_pessoaRow
            Return CType(Me.NewRow, clientes_pessoaRow)
        End Function

        Public Sub Addclientes_pessoaRow(ByVal row As clientes_pessoaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientes_pessoaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientes_pessoaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientes_pessoaRowChanging(Me, New clientes_pessoaRowChangeEvent(CType(e.Row, clientes_pessoaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientes_pessoaRowChanged(Me, New clientes_pessoaRowChangeEvent(CType(e.Row, clientes_pessoaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientes_pessoaRowDeleting(Me, New clientes_pessoaRowChangeEvent(CType(e.Row, clientes_pessoaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientes_pessoaRowDeleted(Me, New clientes_pessoaRowChangeEvent(CType(e.Row, clientes_pessoaRow), e.Action))
        End Sub
    End Class

    Partial Public Class clientes_pessoaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class clientes_pessoaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_pessoaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientes_pessoaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_pessoaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub a_sexoRowChangeEventHandler(ByVal sender As Object, ByVal e As a_sexoRowChangeEvent)

    Partial Public Class a_sexoDataTable
        Inherits Global.System.Data.TypedTableBase(Of a_sexoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "a_sexo"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As a_sexoRow
            Get
                Return CType(Me.Rows(index), a_sexoRow)
            End Get
        End Property

        Public Event a_sexoRowChanging As a_sexoRowChangeEventHandler
        Public Event a_sexoRowChanged As a_sexoRowChangeEventHandler
        Public Event a_sexoRowDeleting As a_sexoRowChangeEventHandler
        Public Event a_sexoRowDeleted As a_sexoRowChangeEventHandler

        Public Function Newa_sexoRow() As a_sexoRow
            Return CType(Me.NewRow, a_sexoRow)
        End Function

        Public Sub Adda_sexoRow(ByVal row As a_sexoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_sexoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_sexoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_sexoRowChanging(Me, New a_sexoRowChangeEvent(CType(e.Row, a_sexoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_sexoRowChanged(Me, New a_sexoRowChangeEvent(CType(e.Row, a_sexoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_sexoRowDeleting(Me, New a_sexoRowChangeEvent(CType(e.Row, a_sexoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_sexoRowDeleted(Me, New a_sexoRowChangeEvent(CType(e.Row, a_sexoRow), e.Action))
        End Sub
    End Class

    Partial Public Class a_sexoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class a_sexoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_sexoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_sexoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_sexoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub clientes_ecivilRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_ecivilRowChangeEvent)

    Partial Public Class clientes_ecivilDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientes_ecivilRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "clientes_ecivil"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As clientes_ecivilRow
            Get
                Return CType(Me.Rows(index), clientes_ecivilRow)
            End Get
        End Property

        Public Event clientes_ecivilRowChanging As clientes_ecivilRowChangeEventHandler
        Public Event clientes_ecivilRowChanged As clientes_ecivilRowChangeEventHandler
        Public Event clientes_ecivilRowDeleting As clientes_ecivilRowChangeEventHandler
        Public Event clientes_ecivilRowDeleted As clientes_ecivilRowChangeEventHandler

        Public Function Newclientes_ecivilRow() As clientes_ecivilRow
            Return CType(Me.NewRow, clientes_ecivilRow)
        End Function

        Public Sub Addclientes_ecivilRow(ByVal row As clientes_ecivilRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientes_ecivilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientes_ecivilRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientes_ecivilRowChanging(Me, New clientes_ecivilRowChangeEvent(CType(e.Row, clientes_ecivilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientes_ecivilRowChanged(Me, New clientes_ecivilRowChangeEvent(CType(e.Row, clientes_ecivilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientes_ecivilRowDeleting(Me, New clientes_ecivilRowChangeEvent(CType(e.Row, clientes_ecivilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientes_ecivilRowDeleted(Me, New clientes_ecivilRowChangeEvent(CType(e.Row, clientes_ecivilRow), e.Action))
        End Sub
    End Class

    Partial Public Class clientes_ecivilRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class clientes_ecivilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_ecivilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientes_ecivilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_ecivilRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub clientes_grupo1RowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_grupo1RowChangeEvent)

    Partial Public Class clientes_grupo1DataTable
        Inherits Global.System.Data.TypedTableBase(Of clientes_grupo1Row)

        Public Sub New()
            MyBase.New
            Me.TableName = "clientes_grupo1"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As clientes_grupo1Row
            Get
                Return CType(Me.Rows(index), clientes_grupo1Row)
            End Get
        End Property

        Public Event clientes_grupo1RowChanging As clientes_grupo1RowChangeEventHandler
        Public Event clientes_grupo1RowChanged As clientes_grupo1RowChangeEventHandler
        Public Event clientes_grupo1RowDeleting As clientes_grupo1RowChangeEventHandler
        Public Event clientes_grupo1RowDeleted As clientes_grupo1RowChangeEventHandler

        Public Function Newclientes_grupo1Row() As clientes_grupo1Row
            Return CType(Me.NewRow, clientes_grupo1Row)
        End Function

        Public Sub Addclientes_grupo1Row(ByVal row As clientes_grupo1Row)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientes_grupo1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientes_grupo1Row)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientes_grupo1RowChanging(Me, New clientes_grupo1RowChangeEvent(CType(e.Row, clientes_grupo1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientes_grupo1RowChanged(Me, New clientes_grupo1RowChangeEvent(CType(e.Row, clientes_grupo1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientes_grupo1RowDeleting(Me, New clientes_grupo1RowChangeEvent(CType(e.Row, clientes_grupo1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientes_grupo1RowDeleted(Me, New clientes_grupo1RowChangeEvent(CType(e.Row, clientes_grupo1Row), e.Action))
        End Sub
    End Class

    Partial Public Class clientes_grupo1Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class clientes_grupo1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_grupo1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientes_grupo1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_grupo1Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub clientes_grupo2RowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_grupo2RowChangeEvent)

    Partial Public Class clientes_grupo2DataTable
        Inherits Global.System.Data.TypedTableBase(Of clientes_grupo2Row)

        Public Sub New()
            MyBase.New
            Me.TableName = "clientes_grupo2"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As clientes_grupo2Row
            Get
                Return CType(Me.Rows(index), clientes_grupo2Row)
            End Get
        End Property

        Public Event clientes_grupo2RowChanging As clientes_grupo2RowChangeEventHandler
        Public Event clientes_grupo2RowChanged As clientes_grupo2RowChangeEventHandler
        Public Event clientes_grupo2RowDeleting As clientes_grupo2RowChangeEventHandler
        Public Event clientes_grupo2RowDeleted As clientes_grupo2RowChangeEventHandler

        Public Function Newclientes_grupo2Row() As clientes_grupo2Row
            Return CType(Me.NewRow, clientes_grupo2Row)
        End Function

        Public Sub Addclientes_grupo2Row(ByVal row As clientes_grupo2Row)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientes_grupo2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientes_grupo2Row)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientes_grupo2RowChanging(Me, New clientes_grupo2RowChangeEvent(CType(e.Row, clientes_grupo2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientes_grupo2RowChanged(Me, New clientes_grupo2RowChangeEvent(CType(e.Row, clientes_grupo2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientes_grupo2RowDeleting(Me, New clientes_grupo2RowChangeEvent(CType(e.Row, clientes_grupo2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientes_grupo2RowDeleted(Me, New clientes_grupo2RowChangeEvent(CType(e.Row, clientes_grupo2Row), e.Action))
        End Sub
    End Class

    Partial Public Class clientes_grupo2Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class clientes_grupo2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_grupo2Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientes_grupo2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_grupo2Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub a_mesesRowChangeEventHandler(ByVal sender As Object, ByVal e As a_mesesRowChangeEvent)

    Partial Public Class a_mesesDataTable
        Inherits Global.System.Data.TypedTableBase(Of a_mesesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "a_meses"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As a_mesesRow
            Get
                Return CType(Me.Rows(index), a_mesesRow)
            End Get
        End Property

        Public Event a_mesesRowChanging As a_mesesRowChangeEventHandler
        Public Event a_mesesRowChanged As a_mesesRowChangeEventHandler
        Public Event a_mesesRowDeleting As a_mesesRowChangeEventHandler
        Public Event a_mesesRowDeleted As a_mesesRowChangeEventHandler

        Public Function Newa_mesesRow() As a_mesesRow
            Return CType(Me.NewRow, a_mesesRow)
        End Function

        Public Sub Adda_mesesRow(ByVal row As a_mesesRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_mesesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_mesesRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_mesesRowChanging(Me, New a_mesesRowChangeEvent(CType(e.Row, a_mesesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_mesesRowChanged(Me, New a_mesesRowChangeEvent(CType(e.Row, a_mesesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_mesesRowDeleting(Me, New a_mesesRowChangeEvent(CType(e.Row, a_mesesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_mesesRowDeleted(Me, New a_mesesRowChangeEvent(CType(e.Row, a_mesesRow), e.Action))
        End Sub
    End Class

    Partial Public Class a_mesesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class a_mesesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_mesesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_mesesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_mesesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub a_estadoRowChangeEventHandler(ByVal sender As Object, ByVal e As a_estadoRowChangeEvent)

    Partial Public Class a_estadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of a_estadoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "a_estado"
            Me.BeginInit
            Me.Columns.Add("sigla", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As a_estadoRow
            Get
                Return CType(Me.Rows(index), a_estadoRow)
            End Get
        End Property

        Public Event a_estadoRowChanging As a_estadoRowChangeEventHandler
        Public Event a_estadoRowChanged As a_estadoRowChangeEventHandler
        Public Event a_estadoRowDeleting As a_estadoRowChangeEventHandler
        Public Event a_estadoRowDeleted As a_estadoRowChangeEventHandler

        Public Function Newa_estadoRow() As a_estadoRow
            Return CType(Me.NewRow, a_estadoRow)
        End Function

        Public Sub Adda_estadoRow(ByVal row As a_estadoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_estadoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_estadoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_estadoRowChanging(Me, New a_estadoRowChangeEvent(CType(e.Row, a_estadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_estadoRowChanged(Me, New a_estadoRowChangeEvent(CType(e.Row, a_estadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_estadoRowDeleting(Me, New a_estadoRowChangeEvent(CType(e.Row, a_estadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_estadoRowDeleted(Me, New a_estadoRowChangeEvent(CType(e.Row, a_estadoRow), e.Action))
        End Sub
    End Class

    Partial Public Class a_estadoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class a_estadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_estadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_estadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_estadoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub completa_cepRowChangeEventHandler(ByVal sender As Object, ByVal e As completa_cepRowChangeEvent)

    Partial Public Class completa_cepDataTable
        Inherits Global.System.Data.TypedTableBase(Of completa_cepRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "completa_cep"
            Me.BeginInit
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("cidadeibge", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property tipologradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("tipologradouro")
            End Get
        End Property

        Public ReadOnly Property logradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("logradouro")
            End Get
        End Property

        Public ReadOnly Property bairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("bairro")
            End Get
        End Property

        Public ReadOnly Property cidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cidade")
            End Get
        End Property

        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("estado")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As completa_cepRow
            Get
                Return CType(Me.Rows(index), completa_cepRow)
            End Get
        End Property

        Public Event completa_cepRowChanging As completa_cepRowChangeEventHandler
        Public Event completa_cepRowChanged As completa_cepRowChangeEventHandler
        Public Event completa_cepRowDeleting As completa_cepRowChangeEventHandler
        Public Event completa_cepRowDeleted As completa_cepRowChangeEventHandler

        Public Function Newcompleta_cepRow() As completa_cepRow
            Return CType(Me.NewRow, completa_cepRow)
        End Function

        Public Sub Addcompleta_cepRow(ByVal row As completa_cepRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New completa_cepRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(completa_cepRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent completa_cepRowChanging(Me, New completa_cepRowChangeEvent(CType(e.Row, completa_cepRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent completa_cepRowChanged(Me, New completa_cepRowChangeEvent(CType(e.Row, completa_cepRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent completa_cepRowDeleting(Me, New completa_cepRowChangeEvent(CType(e.Row, completa_cepRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent completa_cepRowDeleted(Me, New completa_cepRowChangeEvent(CType(e.Row, completa_cepRow), e.Action))
        End Sub
    End Class

    Partial Public Class completa_cepRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property tipologradouro() As String
            Get
                Return CType(Me("tipologradouro"), String)
            End Get
            Set
                Me("tipologradouro") = value
            End Set
        End Property

        Public Property logradouro() As String
            Get
                Return CType(Me("logradouro"), String)
            End Get
            Set
                Me("logradouro") = value
            End Set
        End Property

        Public Property bairro() As String
            Get
                Return CType(Me("bairro"), String)
            End Get
            Set
                Me("bairro") = value
            End Set
        End Property

        Public Property cidade() As String
            Get
                Return CType(Me("cidade"), String)
            End Get
            Set
                Me("cidade") = value
            End Set
        End Property

        Public Property estado() As String
            Get
                Return CType(Me("estado"), String)
            End Get
            Set
                Me("estado") = value
            End Set
        End Property
    End Class

    Public Class completa_cepRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As completa_cepRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As completa_cepRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As completa_cepRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub clientesRFVRowChangeEventHandler(ByVal sender As Object, ByVal e As clientesRFVRowChangeEvent)

    Partial Public Class clientesRFVDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientesRFVRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "clientesRFV"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("codsexo", GetType(Integer))
            Me.Columns.Add("codecivil", GetType(Integer))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("diames", GetType(String))
            Me.Columns.Add("fonecelular", GetType(String))
            Me.Columns.Add("email", GetType(String))
            Me.Columns.Add("cod_lojacadastro", GetType(Integer))
            Me.Columns.Add("datacadastroincial", GetType(Date))
            Me.Columns.Add("datacadastro", GetType(Date))
            Me.Columns.Add("dtultimacompra", GetType(Date))
            Me.Columns.Add("qtdetotal", GetType(Decimal))
            Me.Columns.Add("valortotal", GetType(Decimal))
            Me.Columns.Add("ticketmedio", GetType(Decimal))
            Me.Columns.Add("diasnaocompra", GetType(String))
            Me.Columns.Add("cpf", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As clientesRFVRow
            Get
                Return CType(Me.Rows(index), clientesRFVRow)
            End Get
        End Property

        Public Event clientesRFVRowChanging As clientesRFVRowChangeEventHandler
        Public Event clientesRFVRowChanged As clientesRFVRowChangeEventHandler
        Public Event clientesRFVRowDeleting As clientesRFVRowChangeEventHandler
        Public Event clientesRFVRowDeleted As clientesRFVRowChangeEventHandler

        Public Function NewclientesRFVRow() As clientesRFVRow
            Return CType(Me.NewRow, clientesRFVRow)
        End Function

        Public Sub AddclientesRFVRow(ByVal row As clientesRFVRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientesRFVRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientesRFVRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientesRFVRowChanging(Me, New clientesRFVRowChangeEvent(CType(e.Row, clientesRFVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientesRFVRowChanged(Me, New clientesRFVRowChangeEvent(CType(e.Row, clientesRFVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientesRFVRowDeleting(Me, New clientesRFVRowChangeEvent(CType(e.Row, clientesRFVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientesRFVRowDeleted(Me, New clientesRFVRowChangeEvent(CType(e.Row, clientesRFVRow), e.Action))
        End Sub
    End Class

    Partial Public Class clientesRFVRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class clientesRFVRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientesRFVRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientesRFVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientesRFVRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub efetividade_cadastroRowChangeEventHandler(ByVal sender As Object, ByVal e As efetividade_cadastroRowChangeEvent)

    Partial Public Class efetividade_cadastroDataTable
        Inherits Global.System.Data.TypedTableBase(Of efetividade_cadastroRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "efetividade_cadastro"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("qtdtotalvendas", GetType(Integer))
            Me.Columns.Add("qtdnovo", GetType(Integer))
            Me.Columns.Add("qtdantigo", GetType(Integer))
            Me.Columns.Add("qtdsemvinculo", GetType(Integer))
            Me.Columns.Add("pernovos", GetType(Decimal))
            Me.Columns.Add("pergeral", GetType(Decimal))
            Me.Columns.Add("persemvinculo", GetType(Decimal))
            Me.Columns.Add("fantasia", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As efetividade_cadastroRow
            Get
                Return CType(Me.Rows(index), efetividade_cadastroRow)
            End Get
        End Property

        Public Event efetividade_cadastroRowChanging As efetividade_cadastroRowChangeEventHandler
        Public Event efetividade_cadastroRowChanged As efetividade_cadastroRowChangeEventHandler
        Public Event efetividade_cadastroRowDeleting As efetividade_cadastroRowChangeEventHandler
        Public Event efetividade_cadastroRowDeleted As efetividade_cadastroRowChangeEventHandler

        Public Function Newefetividade_cadastroRow() As efetividade_cadastroRow
            Return CType(Me.NewRow, efetividade_cadastroRow)
        End Function

        Public Sub Addefetividade_cadastroRow(ByVal row As efetividade_cadastroRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New efetividade_cadastroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(efetividade_cadastroRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent efetividade_cadastroRowChanging(Me, New efetividade_cadastroRowChangeEvent(CType(e.Row, efetividade_cadastroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent efetividade_cadastroRowChanged(Me, New efetividade_cadastroRowChangeEvent(CType(e.Row, efetividade_cadastroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent efetividade_cadastroRowDeleting(Me, New efetividade_cadastroRowChangeEvent(CType(e.Row, efetividade_cadastroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent efetividade_cadastroRowDeleted(Me, New efetividade_cadastroRowChangeEvent(CType(e.Row, efetividade_cadastroRow), e.Action))
        End Sub
    End Class

    Partial Public Class efetividade_cadastroRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class efetividade_cadastroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As efetividade_cadastroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As efetividade_cadastroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As efetividade_cadastroRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub cliente_resumoRowChangeEventHandler(ByVal sender As Object, ByVal e As cliente_resumoRowChangeEvent)

    Partial Public Class cliente_resumoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cliente_resumoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cliente_resumo"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("datacadastro", GetType(Date))
            Me.Columns.Add("fonecom", GetType(String))
            Me.Columns.Add("foneres", GetType(String))
            Me.Columns.Add("fonecelular", GetType(String))
            Me.Columns.Add("diames", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("ecivil_descricao", GetType(String))
            Me.Columns.Add("sexo_descricao", GetType(String))
            Me.Columns.Add("email", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("grupo2_descricao", GetType(String))
            Me.Columns.Add("grupo1_descricao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cliente_resumoRow
            Get
                Return CType(Me.Rows(index), cliente_resumoRow)
            End Get
        End Property

        Public Event cliente_resumoRowChanging As cliente_resumoRowChangeEventHandler
        Public Event cliente_resumoRowChanged As cliente_resumoRowChangeEventHandler
        Public Event cliente_resumoRowDeleting As cliente_resumoRowChangeEventHandler
        Public Event cliente_resumoRowDeleted As cliente_resumoRowChangeEventHandler

        Public Function Newcliente_resumoRow() As cliente_resumoRow
            Return CType(Me.NewRow, cliente_resumoRow)
        End Function

        Public Sub Addcliente_resumoRow(ByVal row As cliente_resumoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cliente_resumoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cliente_resumoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cliente_resumoRowChanging(Me, New cliente_resumoRowChangeEvent(CType(e.Row, cliente_resumoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cliente_resumoRowChanged(Me, New cliente_resumoRowChangeEvent(CType(e.Row, cliente_resumoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cliente_resumoRowDeleting(Me, New cliente_resumoRowChangeEvent(CType(e.Row, cliente_resumoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cliente_resumoRowDeleted(Me, New cliente_resumoRowChangeEvent(CType(e.Row, cliente_resumoRow), e.Action))
        End Sub
    End Class

    Partial Public Class cliente_resumoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cliente_resumoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cliente_resumoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cliente_resumoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cliente_resumoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
