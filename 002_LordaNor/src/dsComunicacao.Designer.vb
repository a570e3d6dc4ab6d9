Option Strict Off
Option Explicit On

Partial Public Class dsComunicacao
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsComunicacao"
        Me.Namespace = "http://tempuri.org/dsComunicacao.xsd"
        MyBase.Tables.Add(New pr_cabecDataTable)
        MyBase.Tables.Add(New pr_itensDataTable)
        MyBase.Tables.Add(New pr_modelosDataTable)
        MyBase.Tables.Add(New pr_cabecbrindeDataTable)
        MyBase.Tables.Add(New pr_modelosbrindeDataTable)
        MyBase.Tables.Add(New marcaDataTable)
        MyBase.Tables.Add(New grupoDataTable)
        MyBase.Tables.Add(New generoDataTable)
        MyBase.Tables.Add(New categoriaDataTable)
        MyBase.Tables.Add(New subcategoriaDataTable)
        MyBase.Tables.Add(New colecaoDataTable)
        MyBase.Tables.Add(New corDataTable)
        MyBase.Tables.Add(New tamanhoDataTable)
        MyBase.Tables.Add(New unidadeDataTable)
        MyBase.Tables.Add(New modeloDataTable)
        MyBase.Tables.Add(New modelo_corDataTable)
        MyBase.Tables.Add(New produtoDataTable)
        MyBase.Tables.Add(New lojaDataTable)
        MyBase.Tables.Add(New usuarioDataTable)
        MyBase.Tables.Add(New vendedorDataTable)
        MyBase.Tables.Add(New venda_pagtoDataTable)
        MyBase.Tables.Add(New venda_movimentoDataTable)
        MyBase.Tables.Add(New acesso_opcoesDataTable)
        MyBase.Tables.Add(New acesso_botaoDataTable)
        MyBase.Tables.Add(New licencaDataTable)
        MyBase.Tables.Add(New transferencia_pendenteDataTable)
        MyBase.Tables.Add(New versao_lojaDataTable)
        MyBase.Tables.Add(New modelo_cor_fotosDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property pr_cabec() As pr_cabecDataTable
        Get
            Return CType(MyBase.Tables("pr_cabec"), pr_cabecDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_itens() As pr_itensDataTable
        Get
            Return CType(MyBase.Tables("pr_itens"), pr_itensDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_modelos() As pr_modelosDataTable
        Get
            Return CType(MyBase.Tables("pr_modelos"), pr_modelosDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_cabecbrinde() As pr_cabecbrindeDataTable
        Get
            Return CType(MyBase.Tables("pr_cabecbrinde"), pr_cabecbrindeDataTable)
        End Get
    End Property

    Public ReadOnly Property pr_modelosbrinde() As pr_modelosbrindeDataTable
        Get
            Return CType(MyBase.Tables("pr_modelosbrinde"), pr_modelosbrindeDataTable)
        End Get
    End Property

    Public ReadOnly Property marca() As marcaDataTable
        Get
            Return CType(MyBase.Tables("marca"), marcaDataTable)
        End Get
    End Property

    Public ReadOnly Property grupo() As grupoDataTable
        Get
            Return CType(MyBase.Tables("grupo"), grupoDataTable)
        End Get
    End Property

    Public ReadOnly Property genero() As generoDataTable
        Get
            Return CType(MyBase.Tables("genero"), generoDataTable)
        End Get
    End Property

    Public ReadOnly Property categoria() As categoriaDataTable
        Get
            Return CType(MyBase.Tables("categoria"), categoriaDataTable)
        End Get
    End Property

    Public ReadOnly Property subcategoria() As subcategoriaDataTable
        Get
            Return CType(MyBase.Tables("subcategoria"), subcategoriaDataTable)
        End Get
    End Property

    Public ReadOnly Property colecao() As colecaoDataTable
        Get
            Return CType(MyBase.Tables("colecao"), colecaoDataTable)
        End Get
    End Property

    Public ReadOnly Property cor() As corDataTable
        Get
            Return CType(MyBase.Tables("cor"), corDataTable)
        End Get
    End Property

    Public ReadOnly Property tamanho() As tamanhoDataTable
        Get
            Return CType(MyBase.Tables("tamanho"), tamanhoDataTable)
        End Get
    End Property

    Public ReadOnly Property unidade() As unidadeDataTable
        Get
            Return CType(MyBase.Tables("unidade"), unidadeDataTable)
        End Get
    End Property

    Public ReadOnly Property modelo() As modeloDataTable
        Get
            Return CType(MyBase.Tables("modelo"), modeloDataTable)
        End Get
    End Property

    Public ReadOnly Property modelo_cor() As modelo_corDataTable
        Get
            Return CType(MyBase.Tables("modelo_cor"), modelo_corDataTable)
        End Get
    End Property

    Public ReadOnly Property produto() As produtoDataTable
        Get
            Return CType(MyBase.Tables("produto"), produtoDataTable)
        End Get
    End Property

    Public ReadOnly Property loja() As lojaDataTable
        Get
            Return CType(MyBase.Tables("loja"), lojaDataTable)
        End Get
    End Property

    Public ReadOnly Property usuario() As usuarioDataTable
        Get
            Return CType(MyBase.Tables("usuario"), usuarioDataTable)
        End Get
    End Property

    Public ReadOnly Property vendedor() As vendedorDataTable
        Get
            Return CType(MyBase.Tables("vendedor"), vendedorDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_pagto() As venda_pagtoDataTable
        Get
            Return CType(MyBase.Tables("venda_pagto"), venda_pagtoDataTable)
        End Get
    End Property

    Public ReadOnly Property venda_movimento() As venda_movimentoDataTable
        Get
            Return CType(MyBase.Tables("venda_movimento"), venda_movimentoDataTable)
        End Get
    End Property

    Public ReadOnly Property acesso_opcoes() As acesso_opcoesDataTable
        Get
            Return CType(MyBase.Tables("acesso_opcoes"), acesso_opcoesDataTable)
        End Get
    End Property

    Public ReadOnly Property acesso_botao() As acesso_botaoDataTable
        Get
            Return CType(MyBase.Tables("acesso_botao"), acesso_botaoDataTable)
        End Get
    End Property

    Public ReadOnly Property licenca() As licencaDataTable
        Get
            Return CType(MyBase.Tables("licenca"), licencaDataTable)
        End Get
    End Property

    Public ReadOnly Property transferencia_pendente() As transferencia_pendenteDataTable
        Get
            Return CType(MyBase.Tables("transferencia_pendente"), transferencia_pendenteDataTable)
        End Get
    End Property

    Public ReadOnly Property versao_loja() As versao_lojaDataTable
        Get
            Return CType(MyBase.Tables("versao_loja"), versao_lojaDataTable)
        End Get
    End Property

    Public ReadOnly Property modelo_cor_fotos() As modelo_cor_fotosDataTable
        Get
            Return CType(MyBase.Tables("modelo_cor_fotos"), modelo_cor_fotosDataTable)
        End Get
    End Property

    Public Delegate Sub pr_cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_cabecRowChangeEvent)

    Partial Public Class pr_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_cabecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_cabec"
            Me.BeginInit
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

    Public Delegate Sub pr_itensRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_itensRowChangeEvent)

    Partial Public Class pr_itensDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_itensRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_itens"
            Me.BeginInit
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

    Public Delegate Sub pr_modelosRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_modelosRowChangeEvent)

    Partial Public Class pr_modelosDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_modelosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_modelos"
            Me.BeginInit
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

    Public Delegate Sub pr_cabecbrindeRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_cabecbrindeRowChangeEvent)

    Partial Public Class pr_cabecbrindeDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_cabecbrindeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_cabecbrinde"
            Me.BeginInit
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

    Public Delegate Sub pr_modelosbrindeRowChangeEventHandler(ByVal sender As Object, ByVal e As pr_modelosbrindeRowChangeEvent)

    Partial Public Class pr_modelosbrindeDataTable
        Inherits Global.System.Data.TypedTableBase(Of pr_modelosbrindeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "pr_modelosbrinde"
            Me.BeginInit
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

    Public Delegate Sub marcaRowChangeEventHandler(ByVal sender As Object, ByVal e As marcaRowChangeEvent)

    Partial Public Class marcaDataTable
        Inherits Global.System.Data.TypedTableBase(Of marcaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "marca"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As marcaRow
            Get
                Return CType(Me.Rows(index), marcaRow)
            End Get
        End Property

        Public Event marcaRowChanging As marcaRowChangeEventHandler
        Public Event marcaRowChanged As marcaRowChangeEventHandler
        Public Event marcaRowDeleting As marcaRowChangeEventHandler
        Public Event marcaRowDeleted As marcaRowChangeEventHandler

        Public Function NewmarcaRow() As marcaRow
            Return CType(Me.NewRow, marcaRow)
        End Function

        Public Sub AddmarcaRow(ByVal row As marcaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New marcaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(marcaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent marcaRowChanging(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent marcaRowChanged(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent marcaRowDeleting(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent marcaRowDeleted(Me, New marcaRowChangeEvent(CType(e.Row, marcaRow), e.Action))
        End Sub
    End Class

    Partial Public Class marcaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class marcaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As marcaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As marcaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As marcaRow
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

    Public Delegate Sub grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As grupoRowChangeEvent)

    Partial Public Class grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of grupoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "grupo"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As grupoRow
            Get
                Return CType(Me.Rows(index), grupoRow)
            End Get
        End Property

        Public Event grupoRowChanging As grupoRowChangeEventHandler
        Public Event grupoRowChanged As grupoRowChangeEventHandler
        Public Event grupoRowDeleting As grupoRowChangeEventHandler
        Public Event grupoRowDeleted As grupoRowChangeEventHandler

        Public Function NewgrupoRow() As grupoRow
            Return CType(Me.NewRow, grupoRow)
        End Function

        Public Sub AddgrupoRow(ByVal row As grupoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(grupoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent grupoRowChanging(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent grupoRowChanged(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent grupoRowDeleting(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent grupoRowDeleted(Me, New grupoRowChangeEvent(CType(e.Row, grupoRow), e.Action))
        End Sub
    End Class

    Partial Public Class grupoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As grupoRow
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

    Public Delegate Sub generoRowChangeEventHandler(ByVal sender As Object, ByVal e As generoRowChangeEvent)

    Partial Public Class generoDataTable
        Inherits Global.System.Data.TypedTableBase(Of generoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "genero"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As generoRow
            Get
                Return CType(Me.Rows(index), generoRow)
            End Get
        End Property

        Public Event generoRowChanging As generoRowChangeEventHandler
        Public Event generoRowChanged As generoRowChangeEventHandler
        Public Event generoRowDeleting As generoRowChangeEventHandler
        Public Event generoRowDeleted As generoRowChangeEventHandler

        Public Function NewgeneroRow() As generoRow
            Return CType(Me.NewRow, generoRow)
        End Function

        Public Sub AddgeneroRow(ByVal row As generoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New generoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(generoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent generoRowChanging(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent generoRowChanged(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent generoRowDeleting(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent generoRowDeleted(Me, New generoRowChangeEvent(CType(e.Row, generoRow), e.Action))
        End Sub
    End Class

    Partial Public Class generoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class generoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As generoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As generoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As generoRow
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

    Public Delegate Sub categoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As categoriaRowChangeEvent)

    Partial Public Class categoriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of categoriaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "categoria"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As categoriaRow
            Get
                Return CType(Me.Rows(index), categoriaRow)
            End Get
        End Property

        Public Event categoriaRowChanging As categoriaRowChangeEventHandler
        Public Event categoriaRowChanged As categoriaRowChangeEventHandler
        Public Event categoriaRowDeleting As categoriaRowChangeEventHandler
        Public Event categoriaRowDeleted As categoriaRowChangeEventHandler

        Public Function NewcategoriaRow() As categoriaRow
            Return CType(Me.NewRow, categoriaRow)
        End Function

        Public Sub AddcategoriaRow(ByVal row As categoriaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New categoriaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(categoriaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent categoriaRowChanging(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent categoriaRowChanged(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent categoriaRowDeleting(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent categoriaRowDeleted(Me, New categoriaRowChangeEvent(CType(e.Row, categoriaRow), e.Action))
        End Sub
    End Class

    Partial Public Class categoriaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class categoriaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As categoriaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As categoriaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As categoriaRow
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

    Public Delegate Sub subcategoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As subcategoriaRowChangeEvent)

    Partial Public Class subcategoriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of subcategoriaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "subcategoria"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As subcategoriaRow
            Get
                Return CType(Me.Rows(index), subcategoriaRow)
            End Get
        End Property

        Public Event subcategoriaRowChanging As subcategoriaRowChangeEventHandler
        Public Event subcategoriaRowChanged As subcategoriaRowChangeEventHandler
        Public Event subcategoriaRowDeleting As subcategoriaRowChangeEventHandler
        Public Event subcategoriaRowDeleted As subcategoriaRowChangeEventHandler

        Public Function NewsubcategoriaRow() As subcategoriaRow
            Return CType(Me.NewRow, subcategoriaRow)
        End Function

        Public Sub AddsubcategoriaRow(ByVal row As subcategoriaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New subcategoriaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(subcategoriaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent subcategoriaRowChanging(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent subcategoriaRowChanged(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent subcategoriaRowDeleting(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent subcategoriaRowDeleted(Me, New subcategoriaRowChangeEvent(CType(e.Row, subcategoriaRow), e.Action))
        End Sub
    End Class

    Partial Public Class subcategoriaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class subcategoriaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As subcategoriaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As subcategoriaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As subcategoriaRow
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

    Public Delegate Sub colecaoRowChangeEventHandler(ByVal sender As Object, ByVal e As colecaoRowChangeEvent)

    Partial Public Class colecaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of colecaoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "colecao"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As colecaoRow
            Get
                Return CType(Me.Rows(index), colecaoRow)
            End Get
        End Property

        Public Event colecaoRowChanging As colecaoRowChangeEventHandler
        Public Event colecaoRowChanged As colecaoRowChangeEventHandler
        Public Event colecaoRowDeleting As colecaoRowChangeEventHandler
        Public Event colecaoRowDeleted As colecaoRowChangeEventHandler

        Public Function NewcolecaoRow() As colecaoRow
            Return CType(Me.NewRow, colecaoRow)
        End Function

        Public Sub AddcolecaoRow(ByVal row As colecaoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New colecaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(colecaoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent colecaoRowChanging(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent colecaoRowChanged(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent colecaoRowDeleting(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent colecaoRowDeleted(Me, New colecaoRowChangeEvent(CType(e.Row, colecaoRow), e.Action))
        End Sub
    End Class

    Partial Public Class colecaoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class colecaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As colecaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As colecaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As colecaoRow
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

    Public Delegate Sub corRowChangeEventHandler(ByVal sender As Object, ByVal e As corRowChangeEvent)

    Partial Public Class corDataTable
        Inherits Global.System.Data.TypedTableBase(Of corRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cor"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As corRow
            Get
                Return CType(Me.Rows(index), corRow)
            End Get
        End Property

        Public Event corRowChanging As corRowChangeEventHandler
        Public Event corRowChanged As corRowChangeEventHandler
        Public Event corRowDeleting As corRowChangeEventHandler
        Public Event corRowDeleted As corRowChangeEventHandler

        Public Function NewcorRow() As corRow
            Return CType(Me.NewRow, corRow)
        End Function

        Public Sub AddcorRow(ByVal row As corRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New corRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(corRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent corRowChanging(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent corRowChanged(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent corRowDeleting(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent corRowDeleted(Me, New corRowChangeEvent(CType(e.Row, corRow), e.Action))
        End Sub
    End Class

    Partial Public Class corRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class corRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As corRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As corRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As corRow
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

    Public Delegate Sub tamanhoRowChangeEventHandler(ByVal sender As Object, ByVal e As tamanhoRowChangeEvent)

    Partial Public Class tamanhoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tamanhoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tamanho"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tamanhoRow
            Get
                Return CType(Me.Rows(index), tamanhoRow)
            End Get
        End Property

        Public Event tamanhoRowChanging As tamanhoRowChangeEventHandler
        Public Event tamanhoRowChanged As tamanhoRowChangeEventHandler
        Public Event tamanhoRowDeleting As tamanhoRowChangeEventHandler
        Public Event tamanhoRowDeleted As tamanhoRowChangeEventHandler

        Public Function NewtamanhoRow() As tamanhoRow
            Return CType(Me.NewRow, tamanhoRow)
        End Function

        Public Sub AddtamanhoRow(ByVal row As tamanhoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tamanhoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tamanhoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tamanhoRowChanging(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tamanhoRowChanged(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tamanhoRowDeleting(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tamanhoRowDeleted(Me, New tamanhoRowChangeEvent(CType(e.Row, tamanhoRow), e.Action))
        End Sub
    End Class

    Partial Public Class tamanhoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tamanhoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tamanhoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tamanhoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tamanhoRow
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

    Public Delegate Sub unidadeRowChangeEventHandler(ByVal sender As Object, ByVal e As unidadeRowChangeEvent)

    Partial Public Class unidadeDataTable
        Inherits Global.System.Data.TypedTableBase(Of unidadeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "unidade"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As unidadeRow
            Get
                Return CType(Me.Rows(index), unidadeRow)
            End Get
        End Property

        Public Event unidadeRowChanging As unidadeRowChangeEventHandler
        Public Event unidadeRowChanged As unidadeRowChangeEventHandler
        Public Event unidadeRowDeleting As unidadeRowChangeEventHandler
        Public Event unidadeRowDeleted As unidadeRowChangeEventHandler

        Public Function NewunidadeRow() As unidadeRow
            Return CType(Me.NewRow, unidadeRow)
        End Function

        Public Sub AddunidadeRow(ByVal row As unidadeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New unidadeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(unidadeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent unidadeRowChanging(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent unidadeRowChanged(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent unidadeRowDeleting(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent unidadeRowDeleted(Me, New unidadeRowChangeEvent(CType(e.Row, unidadeRow), e.Action))
        End Sub
    End Class

    Partial Public Class unidadeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class unidadeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As unidadeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As unidadeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As unidadeRow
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

    Public Delegate Sub modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As modeloRowChangeEvent)

    Partial Public Class modeloDataTable
        Inherits Global.System.Data.TypedTableBase(Of modeloRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelo"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As modeloRow
            Get
                Return CType(Me.Rows(index), modeloRow)
            End Get
        End Property

        Public Event modeloRowChanging As modeloRowChangeEventHandler
        Public Event modeloRowChanged As modeloRowChangeEventHandler
        Public Event modeloRowDeleting As modeloRowChangeEventHandler
        Public Event modeloRowDeleted As modeloRowChangeEventHandler

        Public Function NewmodeloRow() As modeloRow
            Return CType(Me.NewRow, modeloRow)
        End Function

        Public Sub AddmodeloRow(ByVal row As modeloRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modeloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modeloRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modeloRowChanging(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modeloRowChanged(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modeloRowDeleting(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modeloRowDeleted(Me, New modeloRowChangeEvent(CType(e.Row, modeloRow), e.Action))
        End Sub
    End Class

    Partial Public Class modeloRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class modeloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modeloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modeloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modeloRow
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

    Public Delegate Sub modelo_corRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_corRowChangeEvent)

    Partial Public Class modelo_corDataTable
        Inherits Global.System.Data.TypedTableBase(Of modelo_corRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelo_cor"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As modelo_corRow
            Get
                Return CType(Me.Rows(index), modelo_corRow)
            End Get
        End Property

        Public Event modelo_corRowChanging As modelo_corRowChangeEventHandler
        Public Event modelo_corRowChanged As modelo_corRowChangeEventHandler
        Public Event modelo_corRowDeleting As modelo_corRowChangeEventHandler
        Public Event modelo_corRowDeleted As modelo_corRowChangeEventHandler

        Public Function Newmodelo_corRow() As modelo_corRow
            Return CType(Me.NewRow, modelo_corRow)
        End Function

        Public Sub Addmodelo_corRow(ByVal row As modelo_corRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modelo_corRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modelo_corRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modelo_corRowChanging(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modelo_corRowChanged(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modelo_corRowDeleting(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modelo_corRowDeleted(Me, New modelo_corRowChangeEvent(CType(e.Row, modelo_corRow), e.Action))
        End Sub
    End Class

    Partial Public Class modelo_corRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class modelo_corRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modelo_corRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modelo_corRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modelo_corRow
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

    Public Delegate Sub produtoRowChangeEventHandler(ByVal sender As Object, ByVal e As produtoRowChangeEvent)

    Partial Public Class produtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of produtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "produto"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As produtoRow
            Get
                Return CType(Me.Rows(index), produtoRow)
            End Get
        End Property

        Public Event produtoRowChanging As produtoRowChangeEventHandler
        Public Event produtoRowChanged As produtoRowChangeEventHandler
        Public Event produtoRowDeleting As produtoRowChangeEventHandler
        Public Event produtoRowDeleted As produtoRowChangeEventHandler

        Public Function NewprodutoRow() As produtoRow
            Return CType(Me.NewRow, produtoRow)
        End Function

        Public Sub AddprodutoRow(ByVal row As produtoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New produtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(produtoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent produtoRowChanging(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent produtoRowChanged(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent produtoRowDeleting(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent produtoRowDeleted(Me, New produtoRowChangeEvent(CType(e.Row, produtoRow), e.Action))
        End Sub
    End Class

    Partial Public Class produtoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class produtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As produtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As produtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As produtoRow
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

    Public Delegate Sub lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As lojaRowChangeEvent)

    Partial Public Class lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "loja"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As lojaRow
            Get
                Return CType(Me.Rows(index), lojaRow)
            End Get
        End Property

        Public Event lojaRowChanging As lojaRowChangeEventHandler
        Public Event lojaRowChanged As lojaRowChangeEventHandler
        Public Event lojaRowDeleting As lojaRowChangeEventHandler
        Public Event lojaRowDeleted As lojaRowChangeEventHandler

        Public Function NewlojaRow() As lojaRow
            Return CType(Me.NewRow, lojaRow)
        End Function

        Public Sub AddlojaRow(ByVal row As lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lojaRowChanging(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lojaRowChanged(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lojaRowDeleting(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lojaRowDeleted(Me, New lojaRowChangeEvent(CType(e.Row, lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lojaRow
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

    Public Delegate Sub usuarioRowChangeEventHandler(ByVal sender As Object, ByVal e As usuarioRowChangeEvent)

    Partial Public Class usuarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of usuarioRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "usuario"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As usuarioRow
            Get
                Return CType(Me.Rows(index), usuarioRow)
            End Get
        End Property

        Public Event usuarioRowChanging As usuarioRowChangeEventHandler
        Public Event usuarioRowChanged As usuarioRowChangeEventHandler
        Public Event usuarioRowDeleting As usuarioRowChangeEventHandler
        Public Event usuarioRowDeleted As usuarioRowChangeEventHandler

        Public Function NewusuarioRow() As usuarioRow
            Return CType(Me.NewRow, usuarioRow)
        End Function

        Public Sub AddusuarioRow(ByVal row As usuarioRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usuarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usuarioRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent usuarioRowChanging(Me, New usuarioRowChangeEvent(CType(e.Row, usuarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent usuarioRowChanged(Me, New usuarioRowChangeEvent(CType(e.Row, usuarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent usuarioRowDeleting(Me, New usuarioRowChangeEvent(CType(e.Row, usuarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent usuarioRowDeleted(Me, New usuarioRowChangeEvent(CType(e.Row, usuarioRow), e.Action))
        End Sub
    End Class

    Partial Public Class usuarioRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class usuarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As usuarioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As usuarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As usuarioRow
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

    Public Delegate Sub vendedorRowChangeEventHandler(ByVal sender As Object, ByVal e As vendedorRowChangeEvent)

    Partial Public Class vendedorDataTable
        Inherits Global.System.Data.TypedTableBase(Of vendedorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vendedor"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As vendedorRow
            Get
                Return CType(Me.Rows(index), vendedorRow)
            End Get
        End Property

        Public Event vendedorRowChanging As vendedorRowChangeEventHandler
        Public Event vendedorRowChanged As vendedorRowChangeEventHandler
        Public Event vendedorRowDeleting As vendedorRowChangeEventHandler
        Public Event vendedorRowDeleted As vendedorRowChangeEventHandler

        Public Function NewvendedorRow() As vendedorRow
            Return CType(Me.NewRow, vendedorRow)
        End Function

        Public Sub AddvendedorRow(ByVal row As vendedorRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vendedorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vendedorRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vendedorRowChanging(Me, New vendedorRowChangeEvent(CType(e.Row, vendedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vendedorRowChanged(Me, New vendedorRowChangeEvent(CType(e.Row, vendedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vendedorRowDeleting(Me, New vendedorRowChangeEvent(CType(e.Row, vendedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vendedorRowDeleted(Me, New vendedorRowChangeEvent(CType(e.Row, vendedorRow), e.Action))
        End Sub
    End Class

    Partial Public Class vendedorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class vendedorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vendedorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vendedorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vendedorRow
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

    Public Delegate Sub venda_pagtoRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_pagtoRowChangeEvent)

    Partial Public Class venda_pagtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_pagtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_pagto"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_pagtoRow
            Get
                Return CType(Me.Rows(index), venda_pagtoRow)
            End Get
        End Property

        Public Event venda_pagtoRowChanging As venda_pagtoRowChangeEventHandler
        Public Event venda_pagtoRowChanged As venda_pagtoRowChangeEventHandler
        Public Event venda_pagtoRowDeleting As venda_pagtoRowChangeEventHandler
        Public Event venda_pagtoRowDeleted As venda_pagtoRowChangeEventHandler

        Public Function Newvenda_pagtoRow() As venda_pagtoRow
            Return CType(Me.NewRow, venda_pagtoRow)
        End Function

        Public Sub Addvenda_pagtoRow(ByVal row As venda_pagtoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_pagtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_pagtoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_pagtoRowChanging(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_pagtoRowChanged(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_pagtoRowDeleting(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_pagtoRowDeleted(Me, New venda_pagtoRowChangeEvent(CType(e.Row, venda_pagtoRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_pagtoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class venda_pagtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_pagtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_pagtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_pagtoRow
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

    Public Delegate Sub venda_movimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As venda_movimentoRowChangeEvent)

    Partial Public Class venda_movimentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_movimentoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "venda_movimento"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As venda_movimentoRow
            Get
                Return CType(Me.Rows(index), venda_movimentoRow)
            End Get
        End Property

        Public Event venda_movimentoRowChanging As venda_movimentoRowChangeEventHandler
        Public Event venda_movimentoRowChanged As venda_movimentoRowChangeEventHandler
        Public Event venda_movimentoRowDeleting As venda_movimentoRowChangeEventHandler
        Public Event venda_movimentoRowDeleted As venda_movimentoRowChangeEventHandler

        Public Function Newvenda_movimentoRow() As venda_movimentoRow
            Return CType(Me.NewRow, venda_movimentoRow)
        End Function

        Public Sub Addvenda_movimentoRow(ByVal row As venda_movimentoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_movimentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_movimentoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent venda_movimentoRowChanging(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent venda_movimentoRowChanged(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent venda_movimentoRowDeleting(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent venda_movimentoRowDeleted(Me, New venda_movimentoRowChangeEvent(CType(e.Row, venda_movimentoRow), e.Action))
        End Sub
    End Class

    Partial Public Class venda_movimentoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class venda_movimentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As venda_movimentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As venda_movimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As venda_movimentoRow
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

    Public Delegate Sub acesso_opcoesRowChangeEventHandler(ByVal sender As Object, ByVal e As acesso_opcoesRowChangeEvent)

    Partial Public Class acesso_opcoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of acesso_opcoesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "acesso_opcoes"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As acesso_opcoesRow
            Get
                Return CType(Me.Rows(index), acesso_opcoesRow)
            End Get
        End Property

        Public Event acesso_opcoesRowChanging As acesso_opcoesRowChangeEventHandler
        Public Event acesso_opcoesRowChanged As acesso_opcoesRowChangeEventHandler
        Public Event acesso_opcoesRowDeleting As acesso_opcoesRowChangeEventHandler
        Public Event acesso_opcoesRowDeleted As acesso_opcoesRowChangeEventHandler

        Public Function Newacesso_opcoesRow() As acesso_opcoesRow
            Return CType(Me.NewRow, acesso_opcoesRow)
        End Function

        Public Sub Addacesso_opcoesRow(ByVal row As acesso_opcoesRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acesso_opcoesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acesso_opcoesRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent acesso_opcoesRowChanging(Me, New acesso_opcoesRowChangeEvent(CType(e.Row, acesso_opcoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent acesso_opcoesRowChanged(Me, New acesso_opcoesRowChangeEvent(CType(e.Row, acesso_opcoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent acesso_opcoesRowDeleting(Me, New acesso_opcoesRowChangeEvent(CType(e.Row, acesso_opcoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent acesso_opcoesRowDeleted(Me, New acesso_opcoesRowChangeEvent(CType(e.Row, acesso_opcoesRow), e.Action))
        End Sub
    End Class

    Partial Public Class acesso_opcoesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class acesso_opcoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As acesso_opcoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As acesso_opcoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As acesso_opcoesRow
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

    Public Delegate Sub acesso_botaoRowChangeEventHandler(ByVal sender As Object, ByVal e As acesso_botaoRowChangeEvent)

    Partial Public Class acesso_botaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of acesso_botaoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "acesso_botao"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As acesso_botaoRow
            Get
                Return CType(Me.Rows(index), acesso_botaoRow)
            End Get
        End Property

        Public Event acesso_botaoRowChanging As acesso_botaoRowChangeEventHandler
        Public Event acesso_botaoRowChanged As acesso_botaoRowChangeEventHandler
        Public Event acesso_botaoRowDeleting As acesso_botaoRowChangeEventHandler
        Public Event acesso_botaoRowDeleted As acesso_botaoRowChangeEventHandler

        Public Function Newacesso_botaoRow() As acesso_botaoRow
            Return CType(Me.NewRow, acesso_botaoRow)
        End Function

        Public Sub Addacesso_botaoRow(ByVal row As acesso_botaoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acesso_botaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acesso_botaoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent acesso_botaoRowChanging(Me, New acesso_botaoRowChangeEvent(CType(e.Row, acesso_botaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent acesso_botaoRowChanged(Me, New acesso_botaoRowChangeEvent(CType(e.Row, acesso_botaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent acesso_botaoRowDeleting(Me, New acesso_botaoRowChangeEvent(CType(e.Row, acesso_botaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent acesso_botaoRowDeleted(Me, New acesso_botaoRowChangeEvent(CType(e.Row, acesso_botaoRow), e.Action))
        End Sub
    End Class

    Partial Public Class acesso_botaoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class acesso_botaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As acesso_botaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As acesso_botaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As acesso_botaoRow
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

    Public Delegate Sub licencaRowChangeEventHandler(ByVal sender As Object, ByVal e As licencaRowChangeEvent)

    Partial Public Class licencaDataTable
        Inherits Global.System.Data.TypedTableBase(Of licencaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "licenca"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As licencaRow
            Get
                Return CType(Me.Rows(index), licencaRow)
            End Get
        End Property

        Public Event licencaRowChanging As licencaRowChangeEventHandler
        Public Event licencaRowChanged As licencaRowChangeEventHandler
        Public Event licencaRowDeleting As licencaRowChangeEventHandler
        Public Event licencaRowDeleted As licencaRowChangeEventHandler

        Public Function NewlicencaRow() As licencaRow
            Return CType(Me.NewRow, licencaRow)
        End Function

        Public Sub AddlicencaRow(ByVal row As licencaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New licencaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(licencaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent licencaRowChanging(Me, New licencaRowChangeEvent(CType(e.Row, licencaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent licencaRowChanged(Me, New licencaRowChangeEvent(CType(e.Row, licencaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent licencaRowDeleting(Me, New licencaRowChangeEvent(CType(e.Row, licencaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent licencaRowDeleted(Me, New licencaRowChangeEvent(CType(e.Row, licencaRow), e.Action))
        End Sub
    End Class

    Partial Public Class licencaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class licencaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As licencaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As licencaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As licencaRow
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

    Public Delegate Sub transferencia_pendenteRowChangeEventHandler(ByVal sender As Object, ByVal e As transferencia_pendenteRowChangeEvent)

    Partial Public Class transferencia_pendenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of transferencia_pendenteRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia_pendente"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As transferencia_pendenteRow
            Get
                Return CType(Me.Rows(index), transferencia_pendenteRow)
            End Get
        End Property

        Public Event transferencia_pendenteRowChanging As transferencia_pendenteRowChangeEventHandler
        Public Event transferencia_pendenteRowChanged As transferencia_pendenteRowChangeEventHandler
        Public Event transferencia_pendenteRowDeleting As transferencia_pendenteRowChangeEventHandler
        Public Event transferencia_pendenteRowDeleted As transferencia_pendenteRowChangeEventHandler

        Public Function Newtransferencia_pendenteRow() As transferencia_pendenteRow
            Return CType(Me.NewRow, transferencia_pendenteRow)
        End Function

        Public Sub Addtransferencia_pendenteRow(ByVal row As transferencia_pendenteRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferencia_pendenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferencia_pendenteRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transferencia_pendenteRowChanging(Me, New transferencia_pendenteRowChangeEvent(CType(e.Row, transferencia_pendenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transferencia_pendenteRowChanged(Me, New transferencia_pendenteRowChangeEvent(CType(e.Row, transferencia_pendenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transferencia_pendenteRowDeleting(Me, New transferencia_pendenteRowChangeEvent(CType(e.Row, transferencia_pendenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transferencia_pendenteRowDeleted(Me, New transferencia_pendenteRowChangeEvent(CType(e.Row, transferencia_pendenteRow), e.Action))
        End Sub
    End Class

    Partial Public Class transferencia_pendenteRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class transferencia_pendenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As transferencia_pendenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As transferencia_pendenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As transferencia_pendenteRow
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

    Public Delegate Sub versao_lojaRowChangeEventHandler(ByVal sender As Object, ByVal e As versao_lojaRowChangeEvent)

    Partial Public Class versao_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of versao_lojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "versao_loja"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As versao_lojaRow
            Get
                Return CType(Me.Rows(index), versao_lojaRow)
            End Get
        End Property

        Public Event versao_lojaRowChanging As versao_lojaRowChangeEventHandler
        Public Event versao_lojaRowChanged As versao_lojaRowChangeEventHandler
        Public Event versao_lojaRowDeleting As versao_lojaRowChangeEventHandler
        Public Event versao_lojaRowDeleted As versao_lojaRowChangeEventHandler

        Public Function Newversao_lojaRow() As versao_lojaRow
            Return CType(Me.NewRow, versao_lojaRow)
        End Function

        Public Sub Addversao_lojaRow(ByVal row As versao_lojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New versao_lojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(versao_lojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent versao_lojaRowChanging(Me, New versao_lojaRowChangeEvent(CType(e.Row, versao_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent versao_lojaRowChanged(Me, New versao_lojaRowChangeEvent(CType(e.Row, versao_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent versao_lojaRowDeleting(Me, New versao_lojaRowChangeEvent(CType(e.Row, versao_lojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent versao_lojaRowDeleted(Me, New versao_lojaRowChangeEvent(CType(e.Row, versao_lojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class versao_lojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class versao_lojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As versao_lojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As versao_lojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As versao_lojaRow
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

    Public Delegate Sub modelo_cor_fotosRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_cor_fotosRowChangeEvent)

    Partial Public Class modelo_cor_fotosDataTable
        Inherits Global.System.Data.TypedTableBase(Of modelo_cor_fotosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "modelo_cor_fotos"
            Me.BeginInit
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As modelo_cor_fotosRow
            Get
                Return CType(Me.Rows(index), modelo_cor_fotosRow)
            End Get
        End Property

        Public Event modelo_cor_fotosRowChanging As modelo_cor_fotosRowChangeEventHandler
        Public Event modelo_cor_fotosRowChanged As modelo_cor_fotosRowChangeEventHandler
        Public Event modelo_cor_fotosRowDeleting As modelo_cor_fotosRowChangeEventHandler
        Public Event modelo_cor_fotosRowDeleted As modelo_cor_fotosRowChangeEventHandler

        Public Function Newmodelo_cor_fotosRow() As modelo_cor_fotosRow
            Return CType(Me.NewRow, modelo_cor_fotosRow)
        End Function

        Public Sub Addmodelo_cor_fotosRow(ByVal row As modelo_cor_fotosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modelo_cor_fotosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modelo_cor_fotosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modelo_cor_fotosRowChanging(Me, New modelo_cor_fotosRowChangeEvent(CType(e.Row, modelo_cor_fotosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modelo_cor_fotosRowChanged(Me, New modelo_cor_fotosRowChangeEvent(CType(e.Row, modelo_cor_fotosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modelo_cor_fotosRowDeleting(Me, New modelo_cor_fotosRowChangeEvent(CType(e.Row, modelo_cor_fotosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modelo_cor_fotosRowDeleted(Me, New modelo_cor_fotosRowChangeEvent(CType(e.Row, modelo_cor_fotosRow), e.Action))
        End Sub
    End Class

    Partial Public Class modelo_cor_fotosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class modelo_cor_fotosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As modelo_cor_fotosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As modelo_cor_fotosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As modelo_cor_fotosRow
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
