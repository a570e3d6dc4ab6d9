Option Strict Off
Option Explicit On

Partial Public Class dsCrediarioImp
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsCrediarioImp"
        Me.Namespace = "http://tempuri.org/dsCrediarioImp.xsd"
        MyBase.Tables.Add(New carne01DataTable)
        MyBase.Tables.Add(New cred_parcelaDataTable)
        MyBase.Tables.Add(New auxprotestoDataTable)
        MyBase.Tables.Add(New endereco01DataTable)
        MyBase.Tables.Add(New carne03DataTable)
        MyBase.Tables.Add(New carne02DataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property carne01() As carne01DataTable
        Get
            Return CType(MyBase.Tables("carne01"), carne01DataTable)
        End Get
    End Property

    Public ReadOnly Property cred_parcela() As cred_parcelaDataTable
        Get
            Return CType(MyBase.Tables("cred_parcela"), cred_parcelaDataTable)
        End Get
    End Property

    Public ReadOnly Property auxprotesto() As auxprotestoDataTable
        Get
            Return CType(MyBase.Tables("auxprotesto"), auxprotestoDataTable)
        End Get
    End Property

    Public ReadOnly Property endereco01() As endereco01DataTable
        Get
            Return CType(MyBase.Tables("endereco01"), endereco01DataTable)
        End Get
    End Property

    Public ReadOnly Property carne03() As carne03DataTable
        Get
            Return CType(MyBase.Tables("carne03"), carne03DataTable)
        End Get
    End Property

    Public ReadOnly Property carne02() As carne02DataTable
        Get
            Return CType(MyBase.Tables("carne02"), carne02DataTable)
        End Get
    End Property

    Public Delegate Sub carne01RowChangeEventHandler(ByVal sender As Object, ByVal e As carne01RowChangeEvent)

    Partial Public Class carne01DataTable
        Inherits Global.System.Data.TypedTableBase(Of carne01Row)

        Public Sub New()
            MyBase.New
            Me.TableName = "carne01"
            Me.BeginInit
            Me.Columns.Add("descrparcela", GetType(String))
            Me.Columns.Add("vencimento", GetType(String))
            Me.Columns.Add("valor", GetType(String))
            Me.Columns.Add("ncontrato", GetType(String))
            Me.Columns.Add("enderecoloja", GetType(String))
            Me.Columns.Add("cidadeloja", GetType(String))
            Me.Columns.Add("foneloja", GetType(String))
            Me.Columns.Add("nomecliente", GetType(String))
            Me.Columns.Add("cpfcliente", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As carne01Row
            Get
                Return CType(Me.Rows(index), carne01Row)
            End Get
        End Property

        Public Event carne01RowChanging As carne01RowChangeEventHandler
        Public Event carne01RowChanged As carne01RowChangeEventHandler
        Public Event carne01RowDeleting As carne01RowChangeEventHandler
        Public Event carne01RowDeleted As carne01RowChangeEventHandler

        Public Function Newcarne01Row() As carne01Row
            Return CType(Me.NewRow, carne01Row)
        End Function

        Public Sub Addcarne01Row(ByVal row As carne01Row)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New carne01Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(carne01Row)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent carne01RowChanging(Me, New carne01RowChangeEvent(CType(e.Row, carne01Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent carne01RowChanged(Me, New carne01RowChangeEvent(CType(e.Row, carne01Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent carne01RowDeleting(Me, New carne01RowChangeEvent(CType(e.Row, carne01Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent carne01RowDeleted(Me, New carne01RowChangeEvent(CType(e.Row, carne01Row), e.Action))
        End Sub
    End Class

    Partial Public Class carne01Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class carne01RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As carne01Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As carne01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As carne01Row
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

    Public Delegate Sub cred_parcelaRowChangeEventHandler(ByVal sender As Object, ByVal e As cred_parcelaRowChangeEvent)

    Partial Public Class cred_parcelaDataTable
        Inherits Global.System.Data.TypedTableBase(Of cred_parcelaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cred_parcela"
            Me.BeginInit
            Me.Columns.Add("ncontrato", GetType(String))
            Me.Columns.Add("descrparcela", GetType(String))
            Me.Columns.Add("dtvencimento", GetType(Date))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.Columns.Add("codstatus", GetType(Integer))
            Me.Columns.Add("dtpagamento", GetType(Date))
            Me.Columns.Add("diasatraso", GetType(Integer))
            Me.Columns.Add("valorcorrigido", GetType(Decimal))
            Me.Columns.Add("vlpago", GetType(Decimal))
            Me.Columns.Add("ndoc", GetType(String))
            Me.Columns.Add("protesto", GetType(String))
            Me.Columns.Add("valorprotesto", GetType(Decimal))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("marcar", GetType(Boolean))
            Me.Columns.Add("valorcorrigidoavista", GetType(Decimal))
            Me.Columns.Add("jurosparcelado", GetType(Decimal))
            Me.Columns.Add("jurosavista", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property descrparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("descrparcela")
            End Get
        End Property

        Public ReadOnly Property dtvencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("dtvencimento")
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("valor")
            End Get
        End Property

        Public ReadOnly Property codstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codstatus")
            End Get
        End Property

        Public ReadOnly Property dtpagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("dtpagamento")
            End Get
        End Property

        Public ReadOnly Property vlpagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("vlpago")
            End Get
        End Property

        Public ReadOnly Property ndocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ndoc")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cred_parcelaRow
            Get
                Return CType(Me.Rows(index), cred_parcelaRow)
            End Get
        End Property

        Public Event cred_parcelaRowChanging As cred_parcelaRowChangeEventHandler
        Public Event cred_parcelaRowChanged As cred_parcelaRowChangeEventHandler
        Public Event cred_parcelaRowDeleting As cred_parcelaRowChangeEventHandler
        Public Event cred_parcelaRowDeleted As cred_parcelaRowChangeEventHandler

        Public Function Newcred_parcelaRow() As cred_parcelaRow
            Return CType(Me.NewRow, cred_parcelaRow)
        End Function

        Public Sub Addcred_parcelaRow(ByVal row As cred_parcelaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cred_parcelaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cred_parcelaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cred_parcelaRowChanging(Me, New cred_parcelaRowChangeEvent(CType(e.Row, cred_parcelaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cred_parcelaRowChanged(Me, New cred_parcelaRowChangeEvent(CType(e.Row, cred_parcelaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cred_parcelaRowDeleting(Me, New cred_parcelaRowChangeEvent(CType(e.Row, cred_parcelaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cred_parcelaRowDeleted(Me, New cred_parcelaRowChangeEvent(CType(e.Row, cred_parcelaRow), e.Action))
        End Sub
    End Class

    Partial Public Class cred_parcelaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ncontrato() As String
            Get
                Return CType(Me("ncontrato"), String)
            End Get
            Set
                Me("ncontrato") = value
            End Set
        End Property

        Public Property descrparcela() As String
            Get
                Return CType(Me("descrparcela"), String)
            End Get
            Set
                Me("descrparcela") = value
            End Set
        End Property

        Public Property dtvencimento() As Date
            Get
                Return CType(Me("dtvencimento"), Date)
            End Get
            Set
                Me("dtvencimento") = value
            End Set
        End Property

        Public Property valor() As Decimal
            Get
                Return CType(Me("valor"), Decimal)
            End Get
            Set
                Me("valor") = value
            End Set
        End Property

        Public Property codstatus() As Integer
            Get
                Return CType(Me("codstatus"), Integer)
            End Get
            Set
                Me("codstatus") = value
            End Set
        End Property

        Public Property dtpagamento() As Date
            Get
                Return CType(Me("dtpagamento"), Date)
            End Get
            Set
                Me("dtpagamento") = value
            End Set
        End Property

        Public Property diasatraso() As Integer
            Get
                Return CType(Me("diasatraso"), Integer)
            End Get
            Set
                Me("diasatraso") = value
            End Set
        End Property

        Public Property valorcorrigido() As Decimal
            Get
                Return CType(Me("valorcorrigido"), Decimal)
            End Get
            Set
                Me("valorcorrigido") = value
            End Set
        End Property

        Public Property vlpago() As Decimal
            Get
                Return CType(Me("vlpago"), Decimal)
            End Get
            Set
                Me("vlpago") = value
            End Set
        End Property

        Public Property ndoc() As String
            Get
                Return CType(Me("ndoc"), String)
            End Get
            Set
                Me("ndoc") = value
            End Set
        End Property

        Public Property protesto() As String
            Get
                Return CType(Me("protesto"), String)
            End Get
            Set
                Me("protesto") = value
            End Set
        End Property

        Public Property valorprotesto() As Decimal
            Get
                Return CType(Me("valorprotesto"), Decimal)
            End Get
            Set
                Me("valorprotesto") = value
            End Set
        End Property

        Public Property dtemissao() As Date
            Get
                Return CType(Me("dtemissao"), Date)
            End Get
            Set
                Me("dtemissao") = value
            End Set
        End Property

        Public Property marcar() As Boolean
            Get
                Return CType(Me("marcar"), Boolean)
            End Get
            Set
                Me("marcar") = value
            End Set
        End Property

        Public Property valorcorrigidoavista() As Decimal
            Get
                Return CType(Me("valorcorrigidoavista"), Decimal)
            End Get
            Set
                Me("valorcorrigidoavista") = value
            End Set
        End Property

        Public Property jurosparcelado() As Decimal
            Get
                Return CType(Me("jurosparcelado"), Decimal)
            End Get
            Set
                Me("jurosparcelado") = value
            End Set
        End Property

        Public Property jurosavista() As Decimal
            Get
                Return CType(Me("jurosavista"), Decimal)
            End Get
            Set
                Me("jurosavista") = value
            End Set
        End Property
    End Class

    Public Class cred_parcelaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cred_parcelaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cred_parcelaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cred_parcelaRow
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

    Public Delegate Sub auxprotestoRowChangeEventHandler(ByVal sender As Object, ByVal e As auxprotestoRowChangeEvent)

    Partial Public Class auxprotestoDataTable
        Inherits Global.System.Data.TypedTableBase(Of auxprotestoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "auxprotesto"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As auxprotestoRow
            Get
                Return CType(Me.Rows(index), auxprotestoRow)
            End Get
        End Property

        Public Event auxprotestoRowChanging As auxprotestoRowChangeEventHandler
        Public Event auxprotestoRowChanged As auxprotestoRowChangeEventHandler
        Public Event auxprotestoRowDeleting As auxprotestoRowChangeEventHandler
        Public Event auxprotestoRowDeleted As auxprotestoRowChangeEventHandler

        Public Function NewauxprotestoRow() As auxprotestoRow
            Return CType(Me.NewRow, auxprotestoRow)
        End Function

        Public Sub AddauxprotestoRow(ByVal row As auxprotestoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New auxprotestoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(auxprotestoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent auxprotestoRowChanging(Me, New auxprotestoRowChangeEvent(CType(e.Row, auxprotestoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent auxprotestoRowChanged(Me, New auxprotestoRowChangeEvent(CType(e.Row, auxprotestoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent auxprotestoRowDeleting(Me, New auxprotestoRowChangeEvent(CType(e.Row, auxprotestoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent auxprotestoRowDeleted(Me, New auxprotestoRowChangeEvent(CType(e.Row, auxprotestoRow), e.Action))
        End Sub
    End Class

    Partial Public Class auxprotestoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class auxprotestoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As auxprotestoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As auxprotestoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As auxprotestoRow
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

    Public Delegate Sub endereco01RowChangeEventHandler(ByVal sender As Object, ByVal e As endereco01RowChangeEvent)

    Partial Public Class endereco01DataTable
        Inherits Global.System.Data.TypedTableBase(Of endereco01Row)

        Public Sub New()
            MyBase.New
            Me.TableName = "endereco01"
            Me.BeginInit
            Me.Columns.Add("linha01", GetType(String))
            Me.Columns.Add("linha02", GetType(String))
            Me.Columns.Add("linha03", GetType(String))
            Me.Columns.Add("linha04", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As endereco01Row
            Get
                Return CType(Me.Rows(index), endereco01Row)
            End Get
        End Property

        Public Event endereco01RowChanging As endereco01RowChangeEventHandler
        Public Event endereco01RowChanged As endereco01RowChangeEventHandler
        Public Event endereco01RowDeleting As endereco01RowChangeEventHandler
        Public Event endereco01RowDeleted As endereco01RowChangeEventHandler

        Public Function Newendereco01Row() As endereco01Row
            Return CType(Me.NewRow, endereco01Row)
        End Function

        Public Sub Addendereco01Row(ByVal row As endereco01Row)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New endereco01Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(endereco01Row)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent endereco01RowChanging(Me, New endereco01RowChangeEvent(CType(e.Row, endereco01Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent endereco01RowChanged(Me, New endereco01RowChangeEvent(CType(e.Row, endereco01Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent endereco01RowDeleting(Me, New endereco01RowChangeEvent(CType(e.Row, endereco01Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent endereco01RowDeleted(Me, New endereco01RowChangeEvent(CType(e.Row, endereco01Row), e.Action))
        End Sub
    End Class

    Partial Public Class endereco01Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class endereco01RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As endereco01Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As endereco01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As endereco01Row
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

    Public Delegate Sub carne03RowChangeEventHandler(ByVal sender As Object, ByVal e As carne03RowChangeEvent)

    Partial Public Class carne03DataTable
        Inherits Global.System.Data.TypedTableBase(Of carne03Row)

        Public Sub New()
            MyBase.New
            Me.TableName = "carne03"
            Me.BeginInit
            Me.Columns.Add("descrparcela1", GetType(String))
            Me.Columns.Add("vencimento1", GetType(String))
            Me.Columns.Add("valor1", GetType(String))
            Me.Columns.Add("descrparcela2", GetType(String))
            Me.Columns.Add("vencimento2", GetType(String))
            Me.Columns.Add("valor2", GetType(String))
            Me.Columns.Add("descrparcela3", GetType(String))
            Me.Columns.Add("vencimento3", GetType(String))
            Me.Columns.Add("valor3", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As carne03Row
            Get
                Return CType(Me.Rows(index), carne03Row)
            End Get
        End Property

        Public Event carne03RowChanging As carne03RowChangeEventHandler
        Public Event carne03RowChanged As carne03RowChangeEventHandler
        Public Event carne03RowDeleting As carne03RowChangeEventHandler
        Public Event carne03RowDeleted As carne03RowChangeEventHandler

        Public Function Newcarne03Row() As carne03Row
            Return CType(Me.NewRow, carne03Row)
        End Function

        Public Sub Addcarne03Row(ByVal row As carne03Row)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New carne03Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(carne03Row)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent carne03RowChanging(Me, New carne03RowChangeEvent(CType(e.Row, carne03Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent carne03RowChanged(Me, New carne03RowChangeEvent(CType(e.Row, carne03Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent carne03RowDeleting(Me, New carne03RowChangeEvent(CType(e.Row, carne03Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent carne03RowDeleted(Me, New carne03RowChangeEvent(CType(e.Row, carne03Row), e.Action))
        End Sub
    End Class

    Partial Public Class carne03Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class carne03RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As carne03Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As carne03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As carne03Row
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

    Public Delegate Sub carne02RowChangeEventHandler(ByVal sender As Object, ByVal e As carne02RowChangeEvent)

    Partial Public Class carne02DataTable
        Inherits Global.System.Data.TypedTableBase(Of carne02Row)

        Public Sub New()
            MyBase.New
            Me.TableName = "carne02"
            Me.BeginInit
            Me.Columns.Add("ncontrato", GetType(String))
            Me.Columns.Add("descrparcela", GetType(String))
            Me.Columns.Add("vencimento", GetType(String))
            Me.Columns.Add("valor", GetType(String))
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("enderecoloja", GetType(String))
            Me.Columns.Add("cidadeloja", GetType(String))
            Me.Columns.Add("foneloja", GetType(String))
            Me.Columns.Add("nomecliente", GetType(String))
            Me.Columns.Add("enderecocliente", GetType(String))
            Me.Columns.Add("cidadecliente", GetType(String))
            Me.Columns.Add("cepcliente", GetType(String))
            Me.Columns.Add("rgcliente", GetType(String))
            Me.Columns.Add("nascimento", GetType(String))
            Me.Columns.Add("valorcorrigido", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As carne02Row
            Get
                Return CType(Me.Rows(index), carne02Row)
            End Get
        End Property

        Public Event carne02RowChanging As carne02RowChangeEventHandler
        Public Event carne02RowChanged As carne02RowChangeEventHandler
        Public Event carne02RowDeleting As carne02RowChangeEventHandler
        Public Event carne02RowDeleted As carne02RowChangeEventHandler

        Public Function Newcarne02Row() As carne02Row
            Return CType(Me.NewRow, carne02Row)
        End Function

        Public Sub Addcarne02Row(ByVal row As carne02Row)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New carne02Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(carne02Row)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent carne02RowChanging(Me, New carne02RowChangeEvent(CType(e.Row, carne02Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent carne02RowChanged(Me, New carne02RowChangeEvent(CType(e.Row, carne02Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent carne02RowDeleting(Me, New carne02RowChangeEvent(CType(e.Row, carne02Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent carne02RowDeleted(Me, New carne02RowChangeEvent(CType(e.Row, carne02Row), e.Action))
        End Sub
    End Class

    Partial Public Class carne02Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class carne02RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As carne02Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As carne02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As carne02Row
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
