Option Strict Off
Option Explicit On

Partial Public Class dsBancas
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsBancas"
        Me.Namespace = "http://tempuri.org/dsBancas.xsd"
        MyBase.Tables.Add(New escolhe_lojaDataTable)
        MyBase.Tables.Add(New pr_itensDataTable)
        MyBase.Tables.Add(New banca_produtos_exibirDataTable)
        MyBase.Tables.Add(New pr_modelosDataTable)
        MyBase.Tables.Add(New pr_modelosbrindeDataTable)
        MyBase.Tables.Add(New pr_combolistaDataTable)
        MyBase.Tables.Add(New pr_cabecbrindeDataTable)
        MyBase.Tables.Add(New pr_statusDataTable)
        MyBase.Tables.Add(New pr_cabecDataTable)
        MyBase.Tables.Add(New pr_tipoDataTable)
        MyBase.Tables.Add(New pr_qtdpadraoDataTable)
        MyBase.Tables.Add(New pr_combocabecDataTable)
        MyBase.Tables.Add(New pr_combotipoDataTable)
        MyBase.Tables.Add(New pr_combostatusDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property escolhe_loja() As escolhe_lojaDataTable
        Get
            Return CType(MyBase.Tables("escolhe_loja"), escolhe_lojaDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_itens() As pr_itensDataTable
        Get
            Return CType(MyBase.Tables("pr_itens"), pr_itensDataTable)
        End Get
    End Property

    Public ReadOnly Property banca_produtos_exibir() As banca_produtos_exibirDataTable
        Get
            Return CType(MyBase.Tables("banca_produtos_exibir"), banca_produtos_exibirDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_modelos() As pr_modelosDataTable
        Get
            Return CType(MyBase.Tables("pr_modelos"), pr_modelosDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_modelosbrinde() As pr_modelosbrindeDataTable
        Get
            Return CType(MyBase.Tables("pr_modelosbrinde"), pr_modelosbrindeDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_combolista() As pr_combolistaDataTable
        Get
            Return CType(MyBase.Tables("pr_combolista"), pr_combolistaDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_cabecbrinde() As pr_cabecbrindeDataTable
        Get
            Return CType(MyBase.Tables("pr_cabecbrinde"), pr_cabecbrindeDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_status() As pr_statusDataTable
        Get
            Return CType(MyBase.Tables("pr_status"), pr_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_cabec() As pr_cabecDataTable
        Get
            Return CType(MyBase.Tables("pr_cabec"), pr_cabecDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_tipo() As pr_tipoDataTable
        Get
            Return CType(MyBase.Tables("pr_tipo"), pr_tipoDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_qtdpadrao() As pr_qtdpadraoDataTable
        Get
            Return CType(MyBase.Tables("pr_qtdpadrao"), pr_qtdpadraoDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_combocabec() As pr_combocabecDataTable
        Get
            Return CType(MyBase.Tables("pr_combocabec"), pr_combocabecDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_combotipo() As pr_combotipoDataTable
        Get
            Return CType(MyBase.Tables("pr_combotipo"), pr_combotipoDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_combostatus() As pr_combostatusDataTable
        Get
            Return CType(MyBase.Tables("pr_combostatus"), pr_combostatusDataTable)
        End Get
    End Property

    Public Delegate Sub escolhe_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As escolhe_lojaRowChangeEvent)

    Partial Public Class escolhe_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of escolhe_lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "escolhe_loja"
            Me.BeginInit
            Me.Columns.Add("marcar", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("fantasia", GetType(String))
            Me.Columns.Add("ok", GetType(Boolean))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As escolhe_lojaRow
            Get
                Return CType(Me.Rows(index), escolhe_lojaRow)
            End Get
        End Property

        Public Event escolhe_lojaRowChanging As escolhe_lojaRowChangeEventHandler
        Public Event escolhe_lojaRowChanged As escolhe_lojaRowChangeEventHandler
        Public Event escolhe_lojaRowDeleting As escolhe_lojaRowChangeEventHandler
        Public Event escolhe_lojaRowDeleted As escolhe_lojaRowChangeEventHandler

        Public Function Newescolhe_lojaRow() As escolhe_lojaRow
            Return CType(Me.NewRow, escolhe_lojaRow)
        End Function

        Public Sub Addescolhe_lojaRow(ByVal row As escolhe_lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New escolhe_lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(escolhe_lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent escolhe_lojaRowChanging(Me, New escolhe_lojaRowChangeEvent(CType(e.Row, escolhe_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent escolhe_lojaRowChanged(Me, New escolhe_lojaRowChangeEvent(CType(e.Row, escolhe_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent escolhe_lojaRowDeleting(Me, New escolhe_lojaRowChangeEvent(CType(e.Row, escolhe_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent escolhe_lojaRowDeleted(Me, New escolhe_lojaRowChangeEvent(CType(e.Row, escolhe_lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class escolhe_lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class escolhe_lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As escolhe_lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As escolhe_lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As escolhe_lojaRow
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

    Public Delegate Sub pr_itensRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_itensRowChangeEvent)

    Partial Public Class pr_itensDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_itensRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_itens"
            Me.BeginInit
            Me.Columns.Add("cod_marca", GetType(Integer))
            Me.Columns.Add("cod_categoria", GetType(Integer))
            Me.Columns.Add("desconto", GetType(Decimal))
            Me.Columns.Add("ordem", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_itensRow
            Get
                Return CType(Me.Rows(index), pr_itensRow)
            End Get
        End Property

        Public Event pr_itensRowChanging As pr_itensRowChangeEventHandler
        Public Event pr_itensRowChanged As pr_itensRowChangeEventHandler
        Public Event pr_itensRowDeleting As pr_itensRowChangeEventHandler
        Public Event pr_itensRowDeleted As pr_itensRowChangeEventHandler

        Public Function Newpr_itensRow() As pr_itensRow
            Return CType(Me.NewRow, pr_itensRow)
        End Function

        Public Sub Addpr_itensRow(ByVal row As pr_itensRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_itensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_itensRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_itensRowChanging(Me, New pr_itensRowChangeEvent(CType(e.Row, pr_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_itensRowChanged(Me, New pr_itensRowChangeEvent(CType(e.Row, pr_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_itensRowDeleting(Me, New pr_itensRowChangeEvent(CType(e.Row, pr_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_itensRowDeleted(Me, New pr_itensRowChangeEvent(CType(e.Row, pr_itensRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_itensRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_itensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_itensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_itensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_itensRow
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

    Public Delegate Sub banca_produtos_exibirRowChangeEventHandler(ByVal sender As Object, ByVal e As banca_produtos_exibirRowChangeEvent)

    Partial Public Class banca_produtos_exibirDataTable
        Inherits Global.System.Data.TypedTableBase(Of banca_produtos_exibirRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "banca_produtos_exibir"
            Me.BeginInit
            Me.Columns.Add("codbarras", GetType(Integer))
            Me.Columns.Add("marca_descricao", GetType(String))
            Me.Columns.Add("modelo_descricao", GetType(String))
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("tamanho_descricao", GetType(String))
            Me.Columns.Add("precobruto", GetType(Decimal))
            Me.Columns.Add("precoliquido", GetType(Decimal))
            Me.Columns.Add("precocusto", GetType(Decimal))
            Me.Columns.Add("qtdestoque", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As banca_produtos_exibirRow
            Get
                Return CType(Me.Rows(index), banca_produtos_exibirRow)
            End Get
        End Property

        Public Event banca_produtos_exibirRowChanging As banca_produtos_exibirRowChangeEventHandler
        Public Event banca_produtos_exibirRowChanged As banca_produtos_exibirRowChangeEventHandler
        Public Event banca_produtos_exibirRowDeleting As banca_produtos_exibirRowChangeEventHandler
        Public Event banca_produtos_exibirRowDeleted As banca_produtos_exibirRowChangeEventHandler

        Public Function Newbanca_produtos_exibirRow() As banca_produtos_exibirRow
            Return CType(Me.NewRow, banca_produtos_exibirRow)
        End Function

        Public Sub Addbanca_produtos_exibirRow(ByVal row As banca_produtos_exibirRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New banca_produtos_exibirRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(banca_produtos_exibirRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent banca_produtos_exibirRowChanging(Me, New banca_produtos_exibirRowChangeEvent(CType(e.Row, banca_produtos_exibirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent banca_produtos_exibirRowChanged(Me, New banca_produtos_exibirRowChangeEvent(CType(e.Row, banca_produtos_exibirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent banca_produtos_exibirRowDeleting(Me, New banca_produtos_exibirRowChangeEvent(CType(e.Row, banca_produtos_exibirRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent banca_produtos_exibirRowDeleted(Me, New banca_produtos_exibirRowChangeEvent(CType(e.Row, banca_produtos_exibirRow), e.Action))
        End Sub
    End Class

    Partial Public Class banca_produtos_exibirRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class banca_produtos_exibirRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As banca_produtos_exibirRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As banca_produtos_exibirRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As banca_produtos_exibirRow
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

    Public Delegate Sub pr_modelosRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_modelosRowChangeEvent)

    Partial Public Class pr_modelosDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_modelosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_modelos"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("marca", GetType(String))
            Me.Columns.Add("genero", GetType(String))
            Me.Columns.Add("categoria", GetType(String))
            Me.Columns.Add("precopadrao", GetType(Decimal))
            Me.Columns.Add("precoliquido", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_modelosRow
            Get
                Return CType(Me.Rows(index), pr_modelosRow)
            End Get
        End Property

        Public Event pr_modelosRowChanging As pr_modelosRowChangeEventHandler
        Public Event pr_modelosRowChanged As pr_modelosRowChangeEventHandler
        Public Event pr_modelosRowDeleting As pr_modelosRowChangeEventHandler
        Public Event pr_modelosRowDeleted As pr_modelosRowChangeEventHandler

        Public Function Newpr_modelosRow() As pr_modelosRow
            Return CType(Me.NewRow, pr_modelosRow)
        End Function

        Public Sub Addpr_modelosRow(ByVal row As pr_modelosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_modelosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_modelosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_modelosRowChanging(Me, New pr_modelosRowChangeEvent(CType(e.Row, pr_modelosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_modelosRowChanged(Me, New pr_modelosRowChangeEvent(CType(e.Row, pr_modelosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_modelosRowDeleting(Me, New pr_modelosRowChangeEvent(CType(e.Row, pr_modelosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_modelosRowDeleted(Me, New pr_modelosRowChangeEvent(CType(e.Row, pr_modelosRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_modelosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_modelosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_modelosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_modelosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_modelosRow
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

    Public Delegate Sub pr_modelosbrindeRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_modelosbrindeRowChangeEvent)

    Partial Public Class pr_modelosbrindeDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_modelosbrindeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_modelosbrinde"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("marca", GetType(String))
            Me.Columns.Add("genero", GetType(String))
            Me.Columns.Add("categoria", GetType(String))
            Me.Columns.Add("precopadrao", GetType(Decimal))
            Me.Columns.Add("precoliquido", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_modelosbrindeRow
            Get
                Return CType(Me.Rows(index), pr_modelosbrindeRow)
            End Get
        End Property

        Public Event pr_modelosbrindeRowChanging As pr_modelosbrindeRowChangeEventHandler
        Public Event pr_modelosbrindeRowChanged As pr_modelosbrindeRowChangeEventHandler
        Public Event pr_modelosbrindeRowDeleting As pr_modelosbrindeRowChangeEventHandler
        Public Event pr_modelosbrindeRowDeleted As pr_modelosbrindeRowChangeEventHandler

        Public Function Newpr_modelosbrindeRow() As pr_modelosbrindeRow
            Return CType(Me.NewRow, pr_modelosbrindeRow)
        End Function

        Public Sub Addpr_modelosbrindeRow(ByVal row As pr_modelosbrindeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_modelosbrindeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_modelosbrindeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_modelosbrindeRowChanging(Me, New pr_modelosbrindeRowChangeEvent(CType(e.Row, pr_modelosbrindeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_modelosbrindeRowChanged(Me, New pr_modelosbrindeRowChangeEvent(CType(e.Row, pr_modelosbrindeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_modelosbrindeRowDeleting(Me, New pr_modelosbrindeRowChangeEvent(CType(e.Row, pr_modelosbrindeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_modelosbrindeRowDeleted(Me, New pr_modelosbrindeRowChangeEvent(CType(e.Row, pr_modelosbrindeRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_modelosbrindeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_modelosbrindeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_modelosbrindeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_modelosbrindeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_modelosbrindeRow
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

    Public Delegate Sub pr_combolistaRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_combolistaRowChangeEvent)

    Partial Public Class pr_combolistaDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_combolistaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_combolista"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("valorlista", GetType(Decimal))
            Me.Columns.Add("cod_cabec", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_combolistaRow
            Get
                Return CType(Me.Rows(index), pr_combolistaRow)
            End Get
        End Property

        Public Event pr_combolistaRowChanging As pr_combolistaRowChangeEventHandler
        Public Event pr_combolistaRowChanged As pr_combolistaRowChangeEventHandler
        Public Event pr_combolistaRowDeleting As pr_combolistaRowChangeEventHandler
        Public Event pr_combolistaRowDeleted As pr_combolistaRowChangeEventHandler

        Public Function Newpr_combolistaRow() As pr_combolistaRow
            Return CType(Me.NewRow, pr_combolistaRow)
        End Function

        Public Sub Addpr_combolistaRow(ByVal row As pr_combolistaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_combolistaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_combolistaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_combolistaRowChanging(Me, New pr_combolistaRowChangeEvent(CType(e.Row, pr_combolistaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_combolistaRowChanged(Me, New pr_combolistaRowChangeEvent(CType(e.Row, pr_combolistaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_combolistaRowDeleting(Me, New pr_combolistaRowChangeEvent(CType(e.Row, pr_combolistaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_combolistaRowDeleted(Me, New pr_combolistaRowChangeEvent(CType(e.Row, pr_combolistaRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_combolistaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_combolistaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_combolistaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_combolistaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_combolistaRow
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

    Public Delegate Sub pr_cabecbrindeRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_cabecbrindeRowChangeEvent)

    Partial Public Class pr_cabecbrindeDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_cabecbrindeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_cabecbrinde"
            Me.BeginInit
            Me.Columns.Add("dtcriacao", GetType(Date))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("dtinicio", GetType(Date))
            Me.Columns.Add("dtfinal", GetType(Date))
            Me.Columns.Add("vlminimo", GetType(Decimal))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("cod_marca", GetType(Integer))
            Me.Columns.Add("cod_categoria", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_cabecbrindeRow
            Get
                Return CType(Me.Rows(index), pr_cabecbrindeRow)
            End Get
        End Property

        Public Event pr_cabecbrindeRowChanging As pr_cabecbrindeRowChangeEventHandler
        Public Event pr_cabecbrindeRowChanged As pr_cabecbrindeRowChangeEventHandler
        Public Event pr_cabecbrindeRowDeleting As pr_cabecbrindeRowChangeEventHandler
        Public Event pr_cabecbrindeRowDeleted As pr_cabecbrindeRowChangeEventHandler

        Public Function Newpr_cabecbrindeRow() As pr_cabecbrindeRow
            Return CType(Me.NewRow, pr_cabecbrindeRow)
        End Function

        Public Sub Addpr_cabecbrindeRow(ByVal row As pr_cabecbrindeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_cabecbrindeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_cabecbrindeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_cabecbrindeRowChanging(Me, New pr_cabecbrindeRowChangeEvent(CType(e.Row, pr_cabecbrindeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_cabecbrindeRowChanged(Me, New pr_cabecbrindeRowChangeEvent(CType(e.Row, pr_cabecbrindeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_cabecbrindeRowDeleting(Me, New pr_cabecbrindeRowChangeEvent(CType(e.Row, pr_cabecbrindeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_cabecbrindeRowDeleted(Me, New pr_cabecbrindeRowChangeEvent(CType(e.Row, pr_cabecbrindeRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_cabecbrindeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_cabecbrindeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_cabecbrindeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_cabecbrindeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_cabecbrindeRow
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

    Public Delegate Sub pr_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_statusRowChangeEvent)

    Partial Public Class pr_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_status"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_statusRow
            Get
                Return CType(Me.Rows(index), pr_statusRow)
            End Get
        End Property

        Public Event pr_statusRowChanging As pr_statusRowChangeEventHandler
        Public Event pr_statusRowChanged As pr_statusRowChangeEventHandler
        Public Event pr_statusRowDeleting As pr_statusRowChangeEventHandler
        Public Event pr_statusRowDeleted As pr_statusRowChangeEventHandler

        Public Function Newpr_statusRow() As pr_statusRow
            Return CType(Me.NewRow, pr_statusRow)
        End Function

        Public Sub Addpr_statusRow(ByVal row As pr_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_statusRowChanging(Me, New pr_statusRowChangeEvent(CType(e.Row, pr_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_statusRowChanged(Me, New pr_statusRowChangeEvent(CType(e.Row, pr_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_statusRowDeleting(Me, New pr_statusRowChangeEvent(CType(e.Row, pr_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_statusRowDeleted(Me, New pr_statusRowChangeEvent(CType(e.Row, pr_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_statusRow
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

    Public Delegate Sub pr_cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_cabecRowChangeEvent)

    Partial Public Class pr_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_cabecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_cabec"
            Me.BeginInit
            Me.Columns.Add("dtcriacao", GetType(Date))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("dtinicio", GetType(Date))
            Me.Columns.Add("dtfinal", GetType(Date))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_cabecRow
            Get
                Return CType(Me.Rows(index), pr_cabecRow)
            End Get
        End Property

        Public Event pr_cabecRowChanging As pr_cabecRowChangeEventHandler
        Public Event pr_cabecRowChanged As pr_cabecRowChangeEventHandler
        Public Event pr_cabecRowDeleting As pr_cabecRowChangeEventHandler
        Public Event pr_cabecRowDeleted As pr_cabecRowChangeEventHandler

        Public Function Newpr_cabecRow() As pr_cabecRow
            Return CType(Me.NewRow, pr_cabecRow)
        End Function

        Public Sub Addpr_cabecRow(ByVal row As pr_cabecRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_cabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_cabecRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_cabecRowChanging(Me, New pr_cabecRowChangeEvent(CType(e.Row, pr_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_cabecRowChanged(Me, New pr_cabecRowChangeEvent(CType(e.Row, pr_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_cabecRowDeleting(Me, New pr_cabecRowChangeEvent(CType(e.Row, pr_cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_cabecRowDeleted(Me, New pr_cabecRowChangeEvent(CType(e.Row, pr_cabecRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_cabecRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_cabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_cabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_cabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_cabecRow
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

    Public Delegate Sub pr_tipoRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_tipoRowChangeEvent)

    Partial Public Class pr_tipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_tipoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_tipo"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_tipoRow
            Get
                Return CType(Me.Rows(index), pr_tipoRow)
            End Get
        End Property

        Public Event pr_tipoRowChanging As pr_tipoRowChangeEventHandler
        Public Event pr_tipoRowChanged As pr_tipoRowChangeEventHandler
        Public Event pr_tipoRowDeleting As pr_tipoRowChangeEventHandler
        Public Event pr_tipoRowDeleted As pr_tipoRowChangeEventHandler

        Public Function Newpr_tipoRow() As pr_tipoRow
            Return CType(Me.NewRow, pr_tipoRow)
        End Function

        Public Sub Addpr_tipoRow(ByVal row As pr_tipoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_tipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_tipoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_tipoRowChanging(Me, New pr_tipoRowChangeEvent(CType(e.Row, pr_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_tipoRowChanged(Me, New pr_tipoRowChangeEvent(CType(e.Row, pr_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_tipoRowDeleting(Me, New pr_tipoRowChangeEvent(CType(e.Row, pr_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_tipoRowDeleted(Me, New pr_tipoRowChangeEvent(CType(e.Row, pr_tipoRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_tipoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_tipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_tipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_tipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_tipoRow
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

    Public Delegate Sub pr_qtdpadraoRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_qtdpadraoRowChangeEvent)

    Partial Public Class pr_qtdpadraoDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_qtdpadraoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_qtdpadrao"
            Me.BeginInit
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_qtdpadraoRow
            Get
                Return CType(Me.Rows(index), pr_qtdpadraoRow)
            End Get
        End Property

        Public Event pr_qtdpadraoRowChanging As pr_qtdpadraoRowChangeEventHandler
        Public Event pr_qtdpadraoRowChanged As pr_qtdpadraoRowChangeEventHandler
        Public Event pr_qtdpadraoRowDeleting As pr_qtdpadraoRowChangeEventHandler
        Public Event pr_qtdpadraoRowDeleted As pr_qtdpadraoRowChangeEventHandler

        Public Function Newpr_qtdpadraoRow() As pr_qtdpadraoRow
            Return CType(Me.NewRow, pr_qtdpadraoRow)
        End Function

        Public Sub Addpr_qtdpadraoRow(ByVal row As pr_qtdpadraoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_qtdpadraoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_qtdpadraoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_qtdpadraoRowChanging(Me, New pr_qtdpadraoRowChangeEvent(CType(e.Row, pr_qtdpadraoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_qtdpadraoRowChanged(Me, New pr_qtdpadraoRowChangeEvent(CType(e.Row, pr_qtdpadraoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_qtdpadraoRowDeleting(Me, New pr_qtdpadraoRowChangeEvent(CType(e.Row, pr_qtdpadraoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_qtdpadraoRowDeleted(Me, New pr_qtdpadraoRowChangeEvent(CType(e.Row, pr_qtdpadraoRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_qtdpadraoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_qtdpadraoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_qtdpadraoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_qtdpadraoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_qtdpadraoRow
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

    Public Delegate Sub pr_combocabecRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_combocabecRowChangeEvent)

    Partial Public Class pr_combocabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_combocabecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_combocabec"
            Me.BeginInit
            Me.Columns.Add("dtcriacao", GetType(Date))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("qtd", GetType(Integer))
            Me.Columns.Add("valortotal", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_combocabecRow
            Get
                Return CType(Me.Rows(index), pr_combocabecRow)
            End Get
        End Property

        Public Event pr_combocabecRowChanging As pr_combocabecRowChangeEventHandler
        Public Event pr_combocabecRowChanged As pr_combocabecRowChangeEventHandler
        Public Event pr_combocabecRowDeleting As pr_combocabecRowChangeEventHandler
        Public Event pr_combocabecRowDeleted As pr_combocabecRowChangeEventHandler

        Public Function Newpr_combocabecRow() As pr_combocabecRow
            Return CType(Me.NewRow, pr_combocabecRow)
        End Function

        Public Sub Addpr_combocabecRow(ByVal row As pr_combocabecRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_combocabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_combocabecRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_combocabecRowChanging(Me, New pr_combocabecRowChangeEvent(CType(e.Row, pr_combocabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_combocabecRowChanged(Me, New pr_combocabecRowChangeEvent(CType(e.Row, pr_combocabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_combocabecRowDeleting(Me, New pr_combocabecRowChangeEvent(CType(e.Row, pr_combocabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_combocabecRowDeleted(Me, New pr_combocabecRowChangeEvent(CType(e.Row, pr_combocabecRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_combocabecRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_combocabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_combocabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_combocabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_combocabecRow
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

    Public Delegate Sub pr_combotipoRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_combotipoRowChangeEvent)

    Partial Public Class pr_combotipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_combotipoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_combotipo"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_combotipoRow
            Get
                Return CType(Me.Rows(index), pr_combotipoRow)
            End Get
        End Property

        Public Event pr_combotipoRowChanging As pr_combotipoRowChangeEventHandler
        Public Event pr_combotipoRowChanged As pr_combotipoRowChangeEventHandler
        Public Event pr_combotipoRowDeleting As pr_combotipoRowChangeEventHandler
        Public Event pr_combotipoRowDeleted As pr_combotipoRowChangeEventHandler

        Public Function Newpr_combotipoRow() As pr_combotipoRow
            Return CType(Me.NewRow, pr_combotipoRow)
        End Function

        Public Sub Addpr_combotipoRow(ByVal row As pr_combotipoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_combotipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_combotipoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_combotipoRowChanging(Me, New pr_combotipoRowChangeEvent(CType(e.Row, pr_combotipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_combotipoRowChanged(Me, New pr_combotipoRowChangeEvent(CType(e.Row, pr_combotipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_combotipoRowDeleting(Me, New pr_combotipoRowChangeEvent(CType(e.Row, pr_combotipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_combotipoRowDeleted(Me, New pr_combotipoRowChangeEvent(CType(e.Row, pr_combotipoRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_combotipoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_combotipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_combotipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_combotipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_combotipoRow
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

    Public Delegate Sub pr_combostatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_combostatusRowChangeEvent)

    Partial Public Class pr_combostatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_combostatusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_combostatus"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As pr_combostatusRow
            Get
                Return CType(Me.Rows(index), pr_combostatusRow)
            End Get
        End Property

        Public Event pr_combostatusRowChanging As pr_combostatusRowChangeEventHandler
        Public Event pr_combostatusRowChanged As pr_combostatusRowChangeEventHandler
        Public Event pr_combostatusRowDeleting As pr_combostatusRowChangeEventHandler
        Public Event pr_combostatusRowDeleted As pr_combostatusRowChangeEventHandler

        Public Function Newpr_combostatusRow() As pr_combostatusRow
            Return CType(Me.NewRow, pr_combostatusRow)
        End Function

        Public Sub Addpr_combostatusRow(ByVal row As pr_combostatusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pr_combostatusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pr_combostatusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pr_combostatusRowChanging(Me, New pr_combostatusRowChangeEvent(CType(e.Row, pr_combostatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pr_combostatusRowChanged(Me, New pr_combostatusRowChangeEvent(CType(e.Row, pr_combostatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pr_combostatusRowDeleting(Me, New pr_combostatusRowChangeEvent(CType(e.Row, pr_combostatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pr_combostatusRowDeleted(Me, New pr_combostatusRowChangeEvent(CType(e.Row, pr_combostatusRow), e.Action))
        End Sub
    End Class

    Partial Public Class pr_combostatusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class pr_combostatusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pr_combostatusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pr_combostatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pr_combostatusRow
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
