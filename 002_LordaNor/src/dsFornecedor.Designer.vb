Option Strict Off
Option Explicit On

Partial Public Class dsFornecedor
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsFornecedor"
        Me.Namespace = "http://tempuri.org/dsFornecedor.xsd"
        MyBase.Tables.Add(New fornecedorDataTable)
        MyBase.Tables.Add(New fornecedor_enderecoDataTable)
        MyBase.Tables.Add(New completa_cepDataTable)
        MyBase.Tables.Add(New a_estadoDataTable)
        MyBase.Tables.Add(New fornecedorXMLDataTable)
        MyBase.Tables.Add(New fornecedor_marcaDataTable)
        MyBase.Tables.Add(New apoioenderecoDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property fornecedor() As fornecedorDataTable
        Get
            Return CType(MyBase.Tables("fornecedor"), fornecedorDataTable)
        End Get
    End Property

    Public ReadOnly Property fornecedor_endereco() As fornecedor_enderecoDataTable
        Get
            Return CType(MyBase.Tables("fornecedor_endereco"), fornecedor_enderecoDataTable)
        End Get
    End Property

    Public ReadOnly Property completa_cep() As completa_cepDataTable
        Get
            Return CType(MyBase.Tables("completa_cep"), completa_cepDataTable)
        End Get
    End Property

    Public ReadOnly Property a_estado() As a_estadoDataTable
        Get
            Return CType(MyBase.Tables("a_estado"), a_estadoDataTable)
        End Get
    End Property

    Public ReadOnly Property fornecedorXML() As fornecedorXMLDataTable
        Get
            Return CType(MyBase.Tables("fornecedorXML"), fornecedorXMLDataTable)
        End Get
    End Property

    Public ReadOnly Property fornecedor_marca() As fornecedor_marcaDataTable
        Get
            Return CType(MyBase.Tables("fornecedor_marca"), fornecedor_marcaDataTable)
        End Get
    End Property

    Public ReadOnly Property apoioendereco() As apoioenderecoDataTable
        Get
            Return CType(MyBase.Tables("apoioendereco"), apoioenderecoDataTable)
        End Get
    End Property

    Public Delegate Sub fornecedorRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedorRowChangeEvent)

    Partial Public Class fornecedorDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor"
            Me.BeginInit
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("razao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As fornecedorRow
            Get
                Return CType(Me.Rows(index), fornecedorRow)
            End Get
        End Property

        Public Event fornecedorRowChanging As fornecedorRowChangeEventHandler
        Public Event fornecedorRowChanged As fornecedorRowChangeEventHandler
        Public Event fornecedorRowDeleting As fornecedorRowChangeEventHandler
        Public Event fornecedorRowDeleted As fornecedorRowChangeEventHandler

        Public Function NewfornecedorRow() As fornecedorRow
            Return CType(Me.NewRow, fornecedorRow)
        End Function

        Public Sub AddfornecedorRow(ByVal row As fornecedorRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedorRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fornecedorRowChanging(Me, New fornecedorRowChangeEvent(CType(e.Row, fornecedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedorRowChanged(Me, New fornecedorRowChangeEvent(CType(e.Row, fornecedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fornecedorRowDeleting(Me, New fornecedorRowChangeEvent(CType(e.Row, fornecedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedorRowDeleted(Me, New fornecedorRowChangeEvent(CType(e.Row, fornecedorRow), e.Action))
        End Sub
    End Class

    Partial Public Class fornecedorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class fornecedorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedorRow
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

    Public Delegate Sub fornecedor_enderecoRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedor_enderecoRowChangeEvent)

    Partial Public Class fornecedor_enderecoDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedor_enderecoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor_endereco"
            Me.BeginInit
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("razao", GetType(String))
            Me.Columns.Add("linha1", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As fornecedor_enderecoRow
            Get
                Return CType(Me.Rows(index), fornecedor_enderecoRow)
            End Get
        End Property

        Public Event fornecedor_enderecoRowChanging As fornecedor_enderecoRowChangeEventHandler
        Public Event fornecedor_enderecoRowChanged As fornecedor_enderecoRowChangeEventHandler
        Public Event fornecedor_enderecoRowDeleting As fornecedor_enderecoRowChangeEventHandler
        Public Event fornecedor_enderecoRowDeleted As fornecedor_enderecoRowChangeEventHandler

        Public Function Newfornecedor_enderecoRow() As fornecedor_enderecoRow
            Return CType(Me.NewRow, fornecedor_enderecoRow)
        End Function

        Public Sub Addfornecedor_enderecoRow(ByVal row As fornecedor_enderecoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedor_enderecoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedor_enderecoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fornecedor_enderecoRowChanging(Me, New fornecedor_enderecoRowChangeEvent(CType(e.Row, fornecedor_enderecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedor_enderecoRowChanged(Me, New fornecedor_enderecoRowChangeEvent(CType(e.Row, fornecedor_enderecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fornecedor_enderecoRowDeleting(Me, New fornecedor_enderecoRowChangeEvent(CType(e.Row, fornecedor_enderecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedor_enderecoRowDeleted(Me, New fornecedor_enderecoRowChangeEvent(CType(e.Row, fornecedor_enderecoRow), e.Action))
        End Sub
    End Class

    Partial Public Class fornecedor_enderecoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class fornecedor_enderecoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedor_enderecoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedor_enderecoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedor_enderecoRow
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

        Public ReadOnly Property cidadeibgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cidadeibge")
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

        Public Property cidadeibge() As Integer
            Get
                Return CType(Me("cidadeibge"), Integer)
            End Get
            Set
                Me("cidadeibge") = value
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

    Public Delegate Sub fornecedorXMLRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedorXMLRowChangeEvent)

    Partial Public Class fornecedorXMLDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedorXMLRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedorXML"
            Me.BeginInit
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("razao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As fornecedorXMLRow
            Get
                Return CType(Me.Rows(index), fornecedorXMLRow)
            End Get
        End Property

        Public Event fornecedorXMLRowChanging As fornecedorXMLRowChangeEventHandler
        Public Event fornecedorXMLRowChanged As fornecedorXMLRowChangeEventHandler
        Public Event fornecedorXMLRowDeleting As fornecedorXMLRowChangeEventHandler
        Public Event fornecedorXMLRowDeleted As fornecedorXMLRowChangeEventHandler

        Public Function NewfornecedorXMLRow() As fornecedorXMLRow
            Return CType(Me.NewRow, fornecedorXMLRow)
        End Function

        Public Sub AddfornecedorXMLRow(ByVal row As fornecedorXMLRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedorXMLRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedorXMLRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fornecedorXMLRowChanging(Me, New fornecedorXMLRowChangeEvent(CType(e.Row, fornecedorXMLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedorXMLRowChanged(Me, New fornecedorXMLRowChangeEvent(CType(e.Row, fornecedorXMLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fornecedorXMLRowDeleting(Me, New fornecedorXMLRowChangeEvent(CType(e.Row, fornecedorXMLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedorXMLRowDeleted(Me, New fornecedorXMLRowChangeEvent(CType(e.Row, fornecedorXMLRow), e.Action))
        End Sub
    End Class

    Partial Public Class fornecedorXMLRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class fornecedorXMLRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedorXMLRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedorXMLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedorXMLRow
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

    Public Delegate Sub fornecedor_marcaRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedor_marcaRowChangeEvent)

    Partial Public Class fornecedor_marcaDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedor_marcaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor_marca"
            Me.BeginInit
            Me.Columns.Add("cod_marca", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As fornecedor_marcaRow
            Get
                Return CType(Me.Rows(index), fornecedor_marcaRow)
            End Get
        End Property

        Public Event fornecedor_marcaRowChanging As fornecedor_marcaRowChangeEventHandler
        Public Event fornecedor_marcaRowChanged As fornecedor_marcaRowChangeEventHandler
        Public Event fornecedor_marcaRowDeleting As fornecedor_marcaRowChangeEventHandler
        Public Event fornecedor_marcaRowDeleted As fornecedor_marcaRowChangeEventHandler

        Public Function Newfornecedor_marcaRow() As fornecedor_marcaRow
            Return CType(Me.NewRow, fornecedor_marcaRow)
        End Function

        Public Sub Addfornecedor_marcaRow(ByVal row As fornecedor_marcaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedor_marcaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedor_marcaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fornecedor_marcaRowChanging(Me, New fornecedor_marcaRowChangeEvent(CType(e.Row, fornecedor_marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedor_marcaRowChanged(Me, New fornecedor_marcaRowChangeEvent(CType(e.Row, fornecedor_marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fornecedor_marcaRowDeleting(Me, New fornecedor_marcaRowChangeEvent(CType(e.Row, fornecedor_marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedor_marcaRowDeleted(Me, New fornecedor_marcaRowChangeEvent(CType(e.Row, fornecedor_marcaRow), e.Action))
        End Sub
    End Class

    Partial Public Class fornecedor_marcaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class fornecedor_marcaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedor_marcaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedor_marcaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedor_marcaRow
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

    Public Delegate Sub apoioenderecoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioenderecoRowChangeEvent)

    Partial Public Class apoioenderecoDataTable
        Inherits Global.System.Data.TypedTableBase(Of apoioenderecoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "apoioendereco"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As apoioenderecoRow
            Get
                Return CType(Me.Rows(index), apoioenderecoRow)
            End Get
        End Property

        Public Event apoioenderecoRowChanging As apoioenderecoRowChangeEventHandler
        Public Event apoioenderecoRowChanged As apoioenderecoRowChangeEventHandler
        Public Event apoioenderecoRowDeleting As apoioenderecoRowChangeEventHandler
        Public Event apoioenderecoRowDeleted As apoioenderecoRowChangeEventHandler

        Public Function NewapoioenderecoRow() As apoioenderecoRow
            Return CType(Me.NewRow, apoioenderecoRow)
        End Function

        Public Sub AddapoioenderecoRow(ByVal row As apoioenderecoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New apoioenderecoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(apoioenderecoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent apoioenderecoRowChanging(Me, New apoioenderecoRowChangeEvent(CType(e.Row, apoioenderecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent apoioenderecoRowChanged(Me, New apoioenderecoRowChangeEvent(CType(e.Row, apoioenderecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent apoioenderecoRowDeleting(Me, New apoioenderecoRowChangeEvent(CType(e.Row, apoioenderecoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent apoioenderecoRowDeleted(Me, New apoioenderecoRowChangeEvent(CType(e.Row, apoioenderecoRow), e.Action))
        End Sub
    End Class

    Partial Public Class apoioenderecoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class apoioenderecoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioenderecoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioenderecoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioenderecoRow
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
