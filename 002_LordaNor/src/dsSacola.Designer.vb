Option Strict Off
Option Explicit On

Partial Public Class dsSacola
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsSacola"
        Me.Namespace = "http://tempuri.org/dsSacola.xsd"
        MyBase.Tables.Add(New sacola_statusDataTable)
        MyBase.Tables.Add(New sacola_cabecDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property sacola_status() As sacola_statusDataTable
        Get
            Return CType(MyBase.Tables("sacola_status"), sacola_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property sacola_cabec() As sacola_cabecDataTable
        Get
            Return CType(MyBase.Tables("sacola_cabec"), sacola_cabecDataTable)
        End Get
    End Property

    Public Delegate Sub sacola_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As sacola_statusRowChangeEvent)

    Partial Public Class sacola_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of sacola_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sacola_status"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descricao")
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As sacola_statusRow
            Get
                Return CType(Me.Rows(index), sacola_statusRow)
            End Get
        End Property

        Public Event sacola_statusRowChanging As sacola_statusRowChangeEventHandler
        Public Event sacola_statusRowChanged As sacola_statusRowChangeEventHandler
        Public Event sacola_statusRowDeleting As sacola_statusRowChangeEventHandler
        Public Event sacola_statusRowDeleted As sacola_statusRowChangeEventHandler

        Public Function Newsacola_statusRow() As sacola_statusRow
            Return CType(Me.NewRow, sacola_statusRow)
        End Function

        Public Sub Addsacola_statusRow(ByVal row As sacola_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sacola_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sacola_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sacola_statusRowChanging(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sacola_statusRowChanged(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sacola_statusRowDeleting(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sacola_statusRowDeleted(Me, New sacola_statusRowChangeEvent(CType(e.Row, sacola_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class sacola_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property descricao() As String
            Get
                Return CType(Me("descricao"), String)
            End Get
            Set
                Me("descricao") = value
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

    Public Class sacola_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sacola_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sacola_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sacola_statusRow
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

    Public Delegate Sub sacola_cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As sacola_cabecRowChangeEvent)

    Partial Public Class sacola_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of sacola_cabecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sacola_cabec"
            Me.BeginInit
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("dtsaida", GetType(Date))
            Me.Columns.Add("dtprevisao", GetType(Date))
            Me.Columns.Add("dtretorno", GetType(Date))
            Me.Columns.Add("qtdsaida", GetType(Integer))
            Me.Columns.Add("valorsaida", GetType(Decimal))
            Me.Columns.Add("valorretorno", GetType(Decimal))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("cod_usuarios", GetType(Integer))
            Me.Columns.Add("cod_usuarioe", GetType(Integer))
            Me.Columns.Add("cod_vendedor", GetType(Integer))
            Me.Columns.Add("pedidogerou", GetType(String))
            Me.Columns.Add("pedidoefetivou", GetType(String))
            Me.Columns.Add("qtdretorno", GetType(Integer))
            Me.Columns.Add("resultado", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property cod_lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_loja")
            End Get
        End Property

        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_status")
            End Get
        End Property

        Public ReadOnly Property dtsaidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("dtsaida")
            End Get
        End Property

        Public ReadOnly Property dtprevisaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("dtprevisao")
            End Get
        End Property

        Public ReadOnly Property dtretornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("dtretorno")
            End Get
        End Property

        Public ReadOnly Property qtdsaidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("qtdsaida")
            End Get
        End Property

        Public ReadOnly Property valorsaidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("valorsaida")
            End Get
        End Property

        Public ReadOnly Property valorretornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("valorretorno")
            End Get
        End Property

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("nome")
            End Get
        End Property

        Public ReadOnly Property cod_usuariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_usuarios")
            End Get
        End Property

        Public ReadOnly Property cod_usuarioeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_usuarioe")
            End Get
        End Property

        Public ReadOnly Property cod_vendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("cod_vendedor")
            End Get
        End Property

        Public ReadOnly Property pedidogerouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("pedidogerou")
            End Get
        End Property

        Public ReadOnly Property pedidoefetivouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("pedidoefetivou")
            End Get
        End Property

        Public ReadOnly Property qtdretornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("qtdretorno")
            End Get
        End Property

        Public ReadOnly Property resultadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("resultado")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As sacola_cabecRow
            Get
                Return CType(Me.Rows(index), sacola_cabecRow)
            End Get
        End Property

        Public Event sacola_cabecRowChanging As sacola_cabecRowChangeEventHandler
        Public Event sacola_cabecRowChanged As sacola_cabecRowChangeEventHandler
        Public Event sacola_cabecRowDeleting As sacola_cabecRowChangeEventHandler
        Public Event sacola_cabecRowDeleted As sacola_cabecRowChangeEventHandler

        Public Function Newsacola_cabecRow() As sacola_cabecRow
            Return CType(Me.NewRow, sacola_cabecRow)
        End Function

        Public Sub Addsacola_cabecRow(ByVal row As sacola_cabecRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sacola_cabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sacola_cabecRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sacola_cabecRowChanging(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sacola_cabecRowChanged(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sacola_cabecRowDeleting(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sacola_cabecRowDeleted(Me, New sacola_cabecRowChangeEvent(CType(e.Row, sacola_cabecRow), e.Action))
        End Sub
    End Class

    Partial Public Class sacola_cabecRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property cod_loja() As Integer
            Get
                Return CType(Me("cod_loja"), Integer)
            End Get
            Set
                Me("cod_loja") = value
            End Set
        End Property

        Public Property cod_status() As Integer
            Get
                Return CType(Me("cod_status"), Integer)
            End Get
            Set
                Me("cod_status") = value
            End Set
        End Property

        Public Property dtsaida() As Date
            Get
                Return CType(Me("dtsaida"), Date)
            End Get
            Set
                Me("dtsaida") = value
            End Set
        End Property

        Public Property dtprevisao() As Date
            Get
                Return CType(Me("dtprevisao"), Date)
            End Get
            Set
                Me("dtprevisao") = value
            End Set
        End Property

        Public Property dtretorno() As Date
            Get
                Return CType(Me("dtretorno"), Date)
            End Get
            Set
                Me("dtretorno") = value
            End Set
        End Property

        Public Property qtdsaida() As Integer
            Get
                Return CType(Me("qtdsaida"), Integer)
            End Get
            Set
                Me("qtdsaida") = value
            End Set
        End Property

        Public Property valorsaida() As Decimal
            Get
                Return CType(Me("valorsaida"), Decimal)
            End Get
            Set
                Me("valorsaida") = value
            End Set
        End Property

        Public Property valorretorno() As Decimal
            Get
                Return CType(Me("valorretorno"), Decimal)
            End Get
            Set
                Me("valorretorno") = value
            End Set
        End Property

        Public Property nome() As String
            Get
                Return CType(Me("nome"), String)
            End Get
            Set
                Me("nome") = value
            End Set
        End Property

        Public Property cod_usuarios() As Integer
            Get
                Return CType(Me("cod_usuarios"), Integer)
            End Get
            Set
                Me("cod_usuarios") = value
            End Set
        End Property

        Public Property cod_usuarioe() As Integer
            Get
                Return CType(Me("cod_usuarioe"), Integer)
            End Get
            Set
                Me("cod_usuarioe") = value
            End Set
        End Property

        Public Property cod_vendedor() As Integer
            Get
                Return CType(Me("cod_vendedor"), Integer)
            End Get
            Set
                Me("cod_vendedor") = value
            End Set
        End Property

        Public Property pedidogerou() As String
            Get
                Return CType(Me("pedidogerou"), String)
            End Get
            Set
                Me("pedidogerou") = value
            End Set
        End Property

        Public Property pedidoefetivou() As String
            Get
                Return CType(Me("pedidoefetivou"), String)
            End Get
            Set
                Me("pedidoefetivou") = value
            End Set
        End Property

        Public Property qtdretorno() As Integer
            Get
                Return CType(Me("qtdretorno"), Integer)
            End Get
            Set
                Me("qtdretorno") = value
            End Set
        End Property

        Public Property resultado() As Decimal
            Get
                Return CType(Me("resultado"), Decimal)
            End Get
            Set
                Me("resultado") = value
            End Set
        End Property
    End Class

    Public Class sacola_cabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sacola_cabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sacola_cabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sacola_cabecRow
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
