Option Strict Off
Option Explicit On

Partial Public Class dsFuncionarios
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsFuncionarios"
        Me.Namespace = "http://tempuri.org/dsFuncionarios.xsd"
        MyBase.Tables.Add(New a_ecivilDataTable)
        MyBase.Tables.Add(New a_sexoDataTable)
        MyBase.Tables.Add(New acompanhamento_dravevexDataTable)
        MyBase.Tables.Add(New colunaauxDataTable)
        MyBase.Tables.Add(New func_cadastroDataTable)
        MyBase.Tables.Add(New func_escolaridadeDataTable)
        MyBase.Tables.Add(New func_etiquetaDataTable)
        MyBase.Tables.Add(New func_etiquetapontoDataTable)
        MyBase.Tables.Add(New func_exibeocorrenciasDataTable)
        MyBase.Tables.Add(New func_funcaoDataTable)
        MyBase.Tables.Add(New func_horarioDataTable)
        MyBase.Tables.Add(New func_pdDataTable)
        MyBase.Tables.Add(New func_pdfuncionarioexibeDataTable)
        MyBase.Tables.Add(New func_statusDataTable)
        MyBase.Tables.Add(New func_tipoDataTable)
        MyBase.Tables.Add(New func_tipoocorrenciaDataTable)
        MyBase.Tables.Add(New func_tipopdDataTable)
        MyBase.Tables.Add(New projecao_dravevexDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property a_ecivil() As a_ecivilDataTable
        Get
            Return CType(MyBase.Tables("a_ecivil"), a_ecivilDataTable)
        End Get
    End Property

    Public ReadOnly Property a_sexo() As a_sexoDataTable
        Get
            Return CType(MyBase.Tables("a_sexo"), a_sexoDataTable)
        End Get
    End Property

    Public ReadOnly Property acompanhamento_dravevex() As acompanhamento_dravevexDataTable
        Get
            Return CType(MyBase.Tables("acompanhamento_dravevex"), acompanhamento_dravevexDataTable)
        End Get
    End Property

    Public ReadOnly Property colunaaux() As colunaauxDataTable
        Get
            Return CType(MyBase.Tables("colunaaux"), colunaauxDataTable)
        End Get
    End Property

    Public ReadOnly Property func_cadastro() As func_cadastroDataTable
        Get
            Return CType(MyBase.Tables("func_cadastro"), func_cadastroDataTable)
        End Get
    End Property

    Public ReadOnly Property func_escolaridade() As func_escolaridadeDataTable
        Get
            Return CType(MyBase.Tables("func_escolaridade"), func_escolaridadeDataTable)
        End Get
    End Property

    Public ReadOnly Property func_etiqueta() As func_etiquetaDataTable
        Get
            Return CType(MyBase.Tables("func_etiqueta"), func_etiquetaDataTable)
        End Get
    End Property

    Public ReadOnly Property func_etiquetaponto() As func_etiquetapontoDataTable
        Get
            Return CType(MyBase.Tables("func_etiquetaponto"), func_etiquetapontoDataTable)
        End Get
    End Property

    Public ReadOnly Property func_exibeocorrencias() As func_exibeocorrenciasDataTable
        Get
            Return CType(MyBase.Tables("func_exibeocorrencias"), func_exibeocorrenciasDataTable)
        End Get
    End Property

    Public ReadOnly Property func_funcao() As func_funcaoDataTable
        Get
            Return CType(MyBase.Tables("func_funcao"), func_funcaoDataTable)
        End Get
    End Property

    Public ReadOnly Property func_horario() As func_horarioDataTable
        Get
            Return CType(MyBase.Tables("func_horario"), func_horarioDataTable)
        End Get
    End Property

    Public ReadOnly Property func_pd() As func_pdDataTable
        Get
            Return CType(MyBase.Tables("func_pd"), func_pdDataTable)
        End Get
    End Property

    Public ReadOnly Property func_pdfuncionarioexibe() As func_pdfuncionarioexibeDataTable
        Get
            Return CType(MyBase.Tables("func_pdfuncionarioexibe"), func_pdfuncionarioexibeDataTable)
        End Get
    End Property

    Public ReadOnly Property func_status() As func_statusDataTable
        Get
            Return CType(MyBase.Tables("func_status"), func_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property func_tipo() As func_tipoDataTable
        Get
            Return CType(MyBase.Tables("func_tipo"), func_tipoDataTable)
        End Get
    End Property

    Public ReadOnly Property func_tipoocorrencia() As func_tipoocorrenciaDataTable
        Get
            Return CType(MyBase.Tables("func_tipoocorrencia"), func_tipoocorrenciaDataTable)
        End Get
    End Property

    Public ReadOnly Property func_tipopd() As func_tipopdDataTable
        Get
            Return CType(MyBase.Tables("func_tipopd"), func_tipopdDataTable)
        End Get
    End Property

    Public ReadOnly Property projecao_dravevex() As projecao_dravevexDataTable
        Get
            Return CType(MyBase.Tables("projecao_dravevex"), projecao_dravevexDataTable)
        End Get
    End Property

    Public Delegate Sub a_ecivilRowChangeEventHandler(ByVal sender As Object, ByVal e As a_ecivilRowChangeEvent)

    Partial Public Class a_ecivilDataTable
        Inherits Global.System.Data.TypedTableBase(Of a_ecivilRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "a_ecivil"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As a_ecivilRow
            Get
                Return CType(Me.Rows(index), a_ecivilRow)
            End Get
        End Property

        Public Event a_ecivilRowChanging As a_ecivilRowChangeEventHandler
        Public Event a_ecivilRowChanged As a_ecivilRowChangeEventHandler
        Public Event a_ecivilRowDeleting As a_ecivilRowChangeEventHandler
        Public Event a_ecivilRowDeleted As a_ecivilRowChangeEventHandler

        Public Function Newa_ecivilRow() As a_ecivilRow
            Return CType(Me.NewRow, a_ecivilRow)
        End Function

        Public Sub Adda_ecivilRow(ByVal row As a_ecivilRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_ecivilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_ecivilRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_ecivilRowChanging(Me, New a_ecivilRowChangeEvent(CType(e.Row, a_ecivilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_ecivilRowChanged(Me, New a_ecivilRowChangeEvent(CType(e.Row, a_ecivilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_ecivilRowDeleting(Me, New a_ecivilRowChangeEvent(CType(e.Row, a_ecivilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_ecivilRowDeleted(Me, New a_ecivilRowChangeEvent(CType(e.Row, a_ecivilRow), e.Action))
        End Sub
    End Class

    Partial Public Class a_ecivilRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class a_ecivilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_ecivilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_ecivilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_ecivilRow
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

    Public Delegate Sub acompanhamento_dravevexRowChangeEventHandler(ByVal sender As Object, ByVal e As acompanhamento_dravevexRowChangeEvent)

    Partial Public Class acompanhamento_dravevexDataTable
        Inherits Global.System.Data.TypedTableBase(Of acompanhamento_dravevexRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "acompanhamento_dravevex"
            Me.BeginInit
            Me.Columns.Add("faixa", GetType(String))
            Me.Columns.Add("l01", GetType(String))
            Me.Columns.Add("l02", GetType(String))
            Me.Columns.Add("l03", GetType(String))
            Me.Columns.Add("l04", GetType(String))
            Me.Columns.Add("l05", GetType(String))
            Me.Columns.Add("l06", GetType(String))
            Me.Columns.Add("l07", GetType(String))
            Me.Columns.Add("l08", GetType(String))
            Me.Columns.Add("l09", GetType(String))
            Me.Columns.Add("l10", GetType(String))
            Me.Columns.Add("l11", GetType(String))
            Me.Columns.Add("l12", GetType(String))
            Me.Columns.Add("l13", GetType(String))
            Me.Columns.Add("l14", GetType(String))
            Me.Columns.Add("l15", GetType(String))
            Me.Columns.Add("l16", GetType(String))
            Me.Columns.Add("l17", GetType(String))
            Me.Columns.Add("l18", GetType(String))
            Me.Columns.Add("l19", GetType(String))
            Me.Columns.Add("l20", GetType(String))
            Me.Columns.Add("total", GetType(Single))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As acompanhamento_dravevexRow
            Get
                Return CType(Me.Rows(index), acompanhamento_dravevexRow)
            End Get
        End Property

        Public Event acompanhamento_dravevexRowChanging As acompanhamento_dravevexRowChangeEventHandler
        Public Event acompanhamento_dravevexRowChanged As acompanhamento_dravevexRowChangeEventHandler
        Public Event acompanhamento_dravevexRowDeleting As acompanhamento_dravevexRowChangeEventHandler
        Public Event acompanhamento_dravevexRowDeleted As acompanhamento_dravevexRowChangeEventHandler

        Public Function Newacompanhamento_dravevexRow() As acompanhamento_dravevexRow
            Return CType(Me.NewRow, acompanhamento_dravevexRow)
        End Function

        Public Sub Addacompanhamento_dravevexRow(ByVal row As acompanhamento_dravevexRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acompanhamento_dravevexRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acompanhamento_dravevexRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent acompanhamento_dravevexRowChanging(Me, New acompanhamento_dravevexRowChangeEvent(CType(e.Row, acompanhamento_dravevexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent acompanhamento_dravevexRowChanged(Me, New acompanhamento_dravevexRowChangeEvent(CType(e.Row, acompanhamento_dravevexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent acompanhamento_dravevexRowDeleting(Me, New acompanhamento_dravevexRowChangeEvent(CType(e.Row, acompanhamento_dravevexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent acompanhamento_dravevexRowDeleted(Me, New acompanhamento_dravevexRowChangeEvent(CType(e.Row, acompanhamento_dravevexRow), e.Action))
        End Sub
    End Class

    Partial Public Class acompanhamento_dravevexRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class acompanhamento_dravevexRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As acompanhamento_dravevexRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As acompanhamento_dravevexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As acompanhamento_dravevexRow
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

    Public Delegate Sub colunaauxRowChangeEventHandler(ByVal sender As Object, ByVal e As colunaauxRowChangeEvent)

    Partial Public Class colunaauxDataTable
        Inherits Global.System.Data.TypedTableBase(Of colunaauxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "colunaaux"
            Me.BeginInit
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("coluna", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As colunaauxRow
            Get
                Return CType(Me.Rows(index), colunaauxRow)
            End Get
        End Property

        Public Event colunaauxRowChanging As colunaauxRowChangeEventHandler
        Public Event colunaauxRowChanged As colunaauxRowChangeEventHandler
        Public Event colunaauxRowDeleting As colunaauxRowChangeEventHandler
        Public Event colunaauxRowDeleted As colunaauxRowChangeEventHandler

        Public Function NewcolunaauxRow() As colunaauxRow
            Return CType(Me.NewRow, colunaauxRow)
        End Function

        Public Sub AddcolunaauxRow(ByVal row As colunaauxRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New colunaauxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(colunaauxRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent colunaauxRowChanging(Me, New colunaauxRowChangeEvent(CType(e.Row, colunaauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent colunaauxRowChanged(Me, New colunaauxRowChangeEvent(CType(e.Row, colunaauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent colunaauxRowDeleting(Me, New colunaauxRowChangeEvent(CType(e.Row, colunaauxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent colunaauxRowDeleted(Me, New colunaauxRowChangeEvent(CType(e.Row, colunaauxRow), e.Action))
        End Sub
    End Class

    Partial Public Class colunaauxRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class colunaauxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As colunaauxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As colunaauxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As colunaauxRow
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

    Public Delegate Sub func_escolaridadeRowChangeEventHandler(ByVal sender As Object, ByVal e As func_escolaridadeRowChangeEvent)

    Partial Public Class func_escolaridadeDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_escolaridadeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_escolaridade"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_escolaridadeRow
            Get
                Return CType(Me.Rows(index), func_escolaridadeRow)
            End Get
        End Property

        Public Event func_escolaridadeRowChanging As func_escolaridadeRowChangeEventHandler
        Public Event func_escolaridadeRowChanged As func_escolaridadeRowChangeEventHandler
        Public Event func_escolaridadeRowDeleting As func_escolaridadeRowChangeEventHandler
        Public Event func_escolaridadeRowDeleted As func_escolaridadeRowChangeEventHandler

        Public Function Newfunc_escolaridadeRow() As func_escolaridadeRow
            Return CType(Me.NewRow, func_escolaridadeRow)
        End Function

        Public Sub Addfunc_escolaridadeRow(ByVal row As func_escolaridadeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_escolaridadeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_escolaridadeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_escolaridadeRowChanging(Me, New func_escolaridadeRowChangeEvent(CType(e.Row, func_escolaridadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_escolaridadeRowChanged(Me, New func_escolaridadeRowChangeEvent(CType(e.Row, func_escolaridadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_escolaridadeRowDeleting(Me, New func_escolaridadeRowChangeEvent(CType(e.Row, func_escolaridadeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_escolaridadeRowDeleted(Me, New func_escolaridadeRowChangeEvent(CType(e.Row, func_escolaridadeRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_escolaridadeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_escolaridadeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_escolaridadeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_escolaridadeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_escolaridadeRow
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

    Public Delegate Sub func_etiquetaRowChangeEventHandler(ByVal sender As Object, ByVal e As func_etiquetaRowChangeEvent)

    Partial Public Class func_etiquetaDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_etiquetaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_etiqueta"
            Me.BeginInit
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("funcao", GetType(String))
            Me.Columns.Add("cod_lojaregistro", GetType(Integer))
            Me.Columns.Add("carteiratrabalho", GetType(String))
            Me.Columns.Add("cod_horario", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_etiquetaRow
            Get
                Return CType(Me.Rows(index), func_etiquetaRow)
            End Get
        End Property

        Public Event func_etiquetaRowChanging As func_etiquetaRowChangeEventHandler
        Public Event func_etiquetaRowChanged As func_etiquetaRowChangeEventHandler
        Public Event func_etiquetaRowDeleting As func_etiquetaRowChangeEventHandler
        Public Event func_etiquetaRowDeleted As func_etiquetaRowChangeEventHandler

        Public Function Newfunc_etiquetaRow() As func_etiquetaRow
            Return CType(Me.NewRow, func_etiquetaRow)
        End Function

        Public Sub Addfunc_etiquetaRow(ByVal row As func_etiquetaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_etiquetaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_etiquetaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_etiquetaRowChanging(Me, New func_etiquetaRowChangeEvent(CType(e.Row, func_etiquetaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_etiquetaRowChanged(Me, New func_etiquetaRowChangeEvent(CType(e.Row, func_etiquetaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_etiquetaRowDeleting(Me, New func_etiquetaRowChangeEvent(CType(e.Row, func_etiquetaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_etiquetaRowDeleted(Me, New func_etiquetaRowChangeEvent(CType(e.Row, func_etiquetaRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_etiquetaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_etiquetaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_etiquetaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_etiquetaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_etiquetaRow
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

    Public Delegate Sub func_etiquetapontoRowChangeEventHandler(ByVal sender As Object, ByVal e As func_etiquetapontoRowChangeEvent)

    Partial Public Class func_etiquetapontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_etiquetapontoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_etiquetaponto"
            Me.BeginInit
            Me.Columns.Add("razao", GetType(String))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("nomefuncionario", GetType(String))
            Me.Columns.Add("carteiratrabalho", GetType(String))
            Me.Columns.Add("funcao", GetType(String))
            Me.Columns.Add("mes", GetType(Integer))
            Me.Columns.Add("ano", GetType(Integer))
            Me.Columns.Add("linha1", GetType(String))
            Me.Columns.Add("linha2", GetType(String))
            Me.Columns.Add("linha3", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_etiquetapontoRow
            Get
                Return CType(Me.Rows(index), func_etiquetapontoRow)
            End Get
        End Property

        Public Event func_etiquetapontoRowChanging As func_etiquetapontoRowChangeEventHandler
        Public Event func_etiquetapontoRowChanged As func_etiquetapontoRowChangeEventHandler
        Public Event func_etiquetapontoRowDeleting As func_etiquetapontoRowChangeEventHandler
        Public Event func_etiquetapontoRowDeleted As func_etiquetapontoRowChangeEventHandler

        Public Function Newfunc_etiquetapontoRow() As func_etiquetapontoRow
            Return CType(Me.NewRow, func_etiquetapontoRow)
        End Function

        Public Sub Addfunc_etiquetapontoRow(ByVal row As func_etiquetapontoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_etiquetapontoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_etiquetapontoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_etiquetapontoRowChanging(Me, New func_etiquetapontoRowChangeEvent(CType(e.Row, func_etiquetapontoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_etiquetapontoRowChanged(Me, New func_etiquetapontoRowChangeEvent(CType(e.Row, func_etiquetapontoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_etiquetapontoRowDeleting(Me, New func_etiquetapontoRowChangeEvent(CType(e.Row, func_etiquetapontoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_etiquetapontoRowDeleted(Me, New func_etiquetapontoRowChangeEvent(CType(e.Row, func_etiquetapontoRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_etiquetapontoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_etiquetapontoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_etiquetapontoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_etiquetapontoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_etiquetapontoRow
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

    Public Delegate Sub func_exibeocorrenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As func_exibeocorrenciasRowChangeEvent)

    Partial Public Class func_exibeocorrenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_exibeocorrenciasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_exibeocorrencias"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("cod_lojatrabalho", GetType(Integer))
            Me.Columns.Add("cod_lojaregistro", GetType(Integer))
            Me.Columns.Add("descricao_tipo", GetType(String))
            Me.Columns.Add("dtinicio", GetType(Date))
            Me.Columns.Add("dtfinal", GetType(Date))
            Me.Columns.Add("descricao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_exibeocorrenciasRow
            Get
                Return CType(Me.Rows(index), func_exibeocorrenciasRow)
            End Get
        End Property

        Public Event func_exibeocorrenciasRowChanging As func_exibeocorrenciasRowChangeEventHandler
        Public Event func_exibeocorrenciasRowChanged As func_exibeocorrenciasRowChangeEventHandler
        Public Event func_exibeocorrenciasRowDeleting As func_exibeocorrenciasRowChangeEventHandler
        Public Event func_exibeocorrenciasRowDeleted As func_exibeocorrenciasRowChangeEventHandler

        Public Function Newfunc_exibeocorrenciasRow() As func_exibeocorrenciasRow
            Return CType(Me.NewRow, func_exibeocorrenciasRow)
        End Function

        Public Sub Addfunc_exibeocorrenciasRow(ByVal row As func_exibeocorrenciasRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_exibeocorrenciasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_exibeocorrenciasRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_exibeocorrenciasRowChanging(Me, New func_exibeocorrenciasRowChangeEvent(CType(e.Row, func_exibeocorrenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_exibeocorrenciasRowChanged(Me, New func_exibeocorrenciasRowChangeEvent(CType(e.Row, func_exibeocorrenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_exibeocorrenciasRowDeleting(Me, New func_exibeocorrenciasRowChangeEvent(CType(e.Row, func_exibeocorrenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_exibeocorrenciasRowDeleted(Me, New func_exibeocorrenciasRowChangeEvent(CType(e.Row, func_exibeocorrenciasRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_exibeocorrenciasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_exibeocorrenciasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_exibeocorrenciasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_exibeocorrenciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_exibeocorrenciasRow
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

    Public Delegate Sub func_funcaoRowChangeEventHandler(ByVal sender As Object, ByVal e As func_funcaoRowChangeEvent)

    Partial Public Class func_funcaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_funcaoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_funcao"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_funcaoRow
            Get
                Return CType(Me.Rows(index), func_funcaoRow)
            End Get
        End Property

        Public Event func_funcaoRowChanging As func_funcaoRowChangeEventHandler
        Public Event func_funcaoRowChanged As func_funcaoRowChangeEventHandler
        Public Event func_funcaoRowDeleting As func_funcaoRowChangeEventHandler
        Public Event func_funcaoRowDeleted As func_funcaoRowChangeEventHandler

        Public Function Newfunc_funcaoRow() As func_funcaoRow
            Return CType(Me.NewRow, func_funcaoRow)
        End Function

        Public Sub Addfunc_funcaoRow(ByVal row As func_funcaoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_funcaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_funcaoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_funcaoRowChanging(Me, New func_funcaoRowChangeEvent(CType(e.Row, func_funcaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_funcaoRowChanged(Me, New func_funcaoRowChangeEvent(CType(e.Row, func_funcaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_funcaoRowDeleting(Me, New func_funcaoRowChangeEvent(CType(e.Row, func_funcaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_funcaoRowDeleted(Me, New func_funcaoRowChangeEvent(CType(e.Row, func_funcaoRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_funcaoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_funcaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_funcaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_funcaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_funcaoRow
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

    Public Delegate Sub func_horarioRowChangeEventHandler(ByVal sender As Object, ByVal e As func_horarioRowChangeEvent)

    Partial Public Class func_horarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_horarioRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_horario"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("linha1", GetType(String))
            Me.Columns.Add("linha2", GetType(String))
            Me.Columns.Add("linha3", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_horarioRow
            Get
                Return CType(Me.Rows(index), func_horarioRow)
            End Get
        End Property

        Public Event func_horarioRowChanging As func_horarioRowChangeEventHandler
        Public Event func_horarioRowChanged As func_horarioRowChangeEventHandler
        Public Event func_horarioRowDeleting As func_horarioRowChangeEventHandler
        Public Event func_horarioRowDeleted As func_horarioRowChangeEventHandler

        Public Function Newfunc_horarioRow() As func_horarioRow
            Return CType(Me.NewRow, func_horarioRow)
        End Function

        Public Sub Addfunc_horarioRow(ByVal row As func_horarioRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_horarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_horarioRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_horarioRowChanging(Me, New func_horarioRowChangeEvent(CType(e.Row, func_horarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_horarioRowChanged(Me, New func_horarioRowChangeEvent(CType(e.Row, func_horarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_horarioRowDeleting(Me, New func_horarioRowChangeEvent(CType(e.Row, func_horarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_horarioRowDeleted(Me, New func_horarioRowChangeEvent(CType(e.Row, func_horarioRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_horarioRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_horarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_horarioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_horarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_horarioRow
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

    Public Delegate Sub func_pdRowChangeEventHandler(ByVal sender As Object, ByVal e As func_pdRowChangeEvent)

    Partial Public Class func_pdDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_pdRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_pd"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("pd", GetType(String))
            Me.Columns.Add("cod_tipopd", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_pdRow
            Get
                Return CType(Me.Rows(index), func_pdRow)
            End Get
        End Property

        Public Event func_pdRowChanging As func_pdRowChangeEventHandler
        Public Event func_pdRowChanged As func_pdRowChangeEventHandler
        Public Event func_pdRowDeleting As func_pdRowChangeEventHandler
        Public Event func_pdRowDeleted As func_pdRowChangeEventHandler

        Public Function Newfunc_pdRow() As func_pdRow
            Return CType(Me.NewRow, func_pdRow)
        End Function

        Public Sub Addfunc_pdRow(ByVal row As func_pdRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_pdRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_pdRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_pdRowChanging(Me, New func_pdRowChangeEvent(CType(e.Row, func_pdRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_pdRowChanged(Me, New func_pdRowChangeEvent(CType(e.Row, func_pdRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_pdRowDeleting(Me, New func_pdRowChangeEvent(CType(e.Row, func_pdRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_pdRowDeleted(Me, New func_pdRowChangeEvent(CType(e.Row, func_pdRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_pdRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_pdRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_pdRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_pdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_pdRow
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

    Public Delegate Sub func_pdfuncionarioexibeRowChangeEventHandler(ByVal sender As Object, ByVal e As func_pdfuncionarioexibeRowChangeEvent)

    Partial Public Class func_pdfuncionarioexibeDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_pdfuncionarioexibeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_pdfuncionarioexibe"
            Me.BeginInit
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("cod_lojatrabalho", GetType(Integer))
            Me.Columns.Add("cod_lojaregistro", GetType(Integer))
            Me.Columns.Add("descricao_pd", GetType(String))
            Me.Columns.Add("emissao", GetType(Date))
            Me.Columns.Add("vencimento", GetType(Date))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.Columns.Add("descricao_tipopd", GetType(String))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("pd", GetType(String))
            Me.Columns.Add("liquidado", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_pdfuncionarioexibeRow
            Get
                Return CType(Me.Rows(index), func_pdfuncionarioexibeRow)
            End Get
        End Property

        Public Event func_pdfuncionarioexibeRowChanging As func_pdfuncionarioexibeRowChangeEventHandler
        Public Event func_pdfuncionarioexibeRowChanged As func_pdfuncionarioexibeRowChangeEventHandler
        Public Event func_pdfuncionarioexibeRowDeleting As func_pdfuncionarioexibeRowChangeEventHandler
        Public Event func_pdfuncionarioexibeRowDeleted As func_pdfuncionarioexibeRowChangeEventHandler

        Public Function Newfunc_pdfuncionarioexibeRow() As func_pdfuncionarioexibeRow
            Return CType(Me.NewRow, func_pdfuncionarioexibeRow)
        End Function

        Public Sub Addfunc_pdfuncionarioexibeRow(ByVal row As func_pdfuncionarioexibeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_pdfuncionarioexibeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_pdfuncionarioexibeRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_pdfuncionarioexibeRowChanging(Me, New func_pdfuncionarioexibeRowChangeEvent(CType(e.Row, func_pdfuncionarioexibeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_pdfuncionarioexibeRowChanged(Me, New func_pdfuncionarioexibeRowChangeEvent(CType(e.Row, func_pdfuncionarioexibeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_pdfuncionarioexibeRowDeleting(Me, New func_pdfuncionarioexibeRowChangeEvent(CType(e.Row, func_pdfuncionarioexibeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_pdfuncionarioexibeRowDeleted(Me, New func_pdfuncionarioexibeRowChangeEvent(CType(e.Row, func_pdfuncionarioexibeRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_pdfuncionarioexibeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_pdfuncionarioexibeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_pdfuncionarioexibeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_pdfuncionarioexibeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_pdfuncionarioexibeRow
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

    Public Delegate Sub func_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As func_statusRowChangeEvent)

    Partial Public Class func_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_statusRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_status"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_statusRow
            Get
                Return CType(Me.Rows(index), func_statusRow)
            End Get
        End Property

        Public Event func_statusRowChanging As func_statusRowChangeEventHandler
        Public Event func_statusRowChanged As func_statusRowChangeEventHandler
        Public Event func_statusRowDeleting As func_statusRowChangeEventHandler
        Public Event func_statusRowDeleted As func_statusRowChangeEventHandler

        Public Function Newfunc_statusRow() As func_statusRow
            Return CType(Me.NewRow, func_statusRow)
        End Function

        Public Sub Addfunc_statusRow(ByVal row As func_statusRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_statusRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_statusRowChanging(Me, New func_statusRowChangeEvent(CType(e.Row, func_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_statusRowChanged(Me, New func_statusRowChangeEvent(CType(e.Row, func_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_statusRowDeleting(Me, New func_statusRowChangeEvent(CType(e.Row, func_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_statusRowDeleted(Me, New func_statusRowChangeEvent(CType(e.Row, func_statusRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_statusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_statusRow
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

    Public Delegate Sub func_tipoRowChangeEventHandler(ByVal sender As Object, ByVal e As func_tipoRowChangeEvent)

    Partial Public Class func_tipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_tipoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_tipo"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_tipoRow
            Get
                Return CType(Me.Rows(index), func_tipoRow)
            End Get
        End Property

        Public Event func_tipoRowChanging As func_tipoRowChangeEventHandler
        Public Event func_tipoRowChanged As func_tipoRowChangeEventHandler
        Public Event func_tipoRowDeleting As func_tipoRowChangeEventHandler
        Public Event func_tipoRowDeleted As func_tipoRowChangeEventHandler

        Public Function Newfunc_tipoRow() As func_tipoRow
            Return CType(Me.NewRow, func_tipoRow)
        End Function

        Public Sub Addfunc_tipoRow(ByVal row As func_tipoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_tipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_tipoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_tipoRowChanging(Me, New func_tipoRowChangeEvent(CType(e.Row, func_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_tipoRowChanged(Me, New func_tipoRowChangeEvent(CType(e.Row, func_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_tipoRowDeleting(Me, New func_tipoRowChangeEvent(CType(e.Row, func_tipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_tipoRowDeleted(Me, New func_tipoRowChangeEvent(CType(e.Row, func_tipoRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_tipoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_tipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_tipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_tipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_tipoRow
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

    Public Delegate Sub func_tipoocorrenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As func_tipoocorrenciaRowChangeEvent)

    Partial Public Class func_tipoocorrenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_tipoocorrenciaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_tipoocorrencia"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_tipoocorrenciaRow
            Get
                Return CType(Me.Rows(index), func_tipoocorrenciaRow)
            End Get
        End Property

        Public Event func_tipoocorrenciaRowChanging As func_tipoocorrenciaRowChangeEventHandler
        Public Event func_tipoocorrenciaRowChanged As func_tipoocorrenciaRowChangeEventHandler
        Public Event func_tipoocorrenciaRowDeleting As func_tipoocorrenciaRowChangeEventHandler
        Public Event func_tipoocorrenciaRowDeleted As func_tipoocorrenciaRowChangeEventHandler

        Public Function Newfunc_tipoocorrenciaRow() As func_tipoocorrenciaRow
            Return CType(Me.NewRow, func_tipoocorrenciaRow)
        End Function

        Public Sub Addfunc_tipoocorrenciaRow(ByVal row As func_tipoocorrenciaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_tipoocorrenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_tipoocorrenciaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_tipoocorrenciaRowChanging(Me, New func_tipoocorrenciaRowChangeEvent(CType(e.Row, func_tipoocorrenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_tipoocorrenciaRowChanged(Me, New func_tipoocorrenciaRowChangeEvent(CType(e.Row, func_tipoocorrenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_tipoocorrenciaRowDeleting(Me, New func_tipoocorrenciaRowChangeEvent(CType(e.Row, func_tipoocorrenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_tipoocorrenciaRowDeleted(Me, New func_tipoocorrenciaRowChangeEvent(CType(e.Row, func_tipoocorrenciaRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_tipoocorrenciaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_tipoocorrenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_tipoocorrenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_tipoocorrenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_tipoocorrenciaRow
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

    Public Delegate Sub func_tipopdRowChangeEventHandler(ByVal sender As Object, ByVal e As func_tipopdRowChangeEvent)

    Partial Public Class func_tipopdDataTable
        Inherits Global.System.Data.TypedTableBase(Of func_tipopdRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "func_tipopd"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As func_tipopdRow
            Get
                Return CType(Me.Rows(index), func_tipopdRow)
            End Get
        End Property

        Public Event func_tipopdRowChanging As func_tipopdRowChangeEventHandler
        Public Event func_tipopdRowChanged As func_tipopdRowChangeEventHandler
        Public Event func_tipopdRowDeleting As func_tipopdRowChangeEventHandler
        Public Event func_tipopdRowDeleted As func_tipopdRowChangeEventHandler

        Public Function Newfunc_tipopdRow() As func_tipopdRow
            Return CType(Me.NewRow, func_tipopdRow)
        End Function

        Public Sub Addfunc_tipopdRow(ByVal row As func_tipopdRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New func_tipopdRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(func_tipopdRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent func_tipopdRowChanging(Me, New func_tipopdRowChangeEvent(CType(e.Row, func_tipopdRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent func_tipopdRowChanged(Me, New func_tipopdRowChangeEvent(CType(e.Row, func_tipopdRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent func_tipopdRowDeleting(Me, New func_tipopdRowChangeEvent(CType(e.Row, func_tipopdRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent func_tipopdRowDeleted(Me, New func_tipopdRowChangeEvent(CType(e.Row, func_tipopdRow), e.Action))
        End Sub
    End Class

    Partial Public Class func_tipopdRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class func_tipopdRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As func_tipopdRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As func_tipopdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As func_tipopdRow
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

    Public Delegate Sub projecao_dravevexRowChangeEventHandler(ByVal sender As Object, ByVal e As projecao_dravevexRowChangeEvent)

    Partial Public Class projecao_dravevexDataTable
        Inherits Global.System.Data.TypedTableBase(Of projecao_dravevexRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "projecao_dravevex"
            Me.BeginInit
            Me.Columns.Add("cod_loja", GetType(Integer))
            Me.Columns.Add("cod_vendedor", GetType(Integer))
            Me.Columns.Add("total_vendas", GetType(String))
            Me.Columns.Add("projecao", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As projecao_dravevexRow
            Get
                Return CType(Me.Rows(index), projecao_dravevexRow)
            End Get
        End Property

        Public Event projecao_dravevexRowChanging As projecao_dravevexRowChangeEventHandler
        Public Event projecao_dravevexRowChanged As projecao_dravevexRowChangeEventHandler
        Public Event projecao_dravevexRowDeleting As projecao_dravevexRowChangeEventHandler
        Public Event projecao_dravevexRowDeleted As projecao_dravevexRowChangeEventHandler

        Public Function Newprojecao_dravevexRow() As projecao_dravevexRow
            Return CType(Me.NewRow, projecao_dravevexRow)
        End Function

        Public Sub Addprojecao_dravevexRow(ByVal row As projecao_dravevexRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New projecao_dravevexRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(projecao_dravevexRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent projecao_dravevexRowChanging(Me, New projecao_dravevexRowChangeEvent(CType(e.Row, projecao_dravevexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent projecao_dravevexRowChanged(Me, New projecao_dravevexRowChangeEvent(CType(e.Row, projecao_dravevexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent projecao_dravevexRowDeleting(Me, New projecao_dravevexRowChangeEvent(CType(e.Row, projecao_dravevexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent projecao_dravevexRowDeleted(Me, New projecao_dravevexRowChangeEvent(CType(e.Row, projecao_dravevexRow), e.Action))
        End Sub
    End Class

    Partial Public Class projecao_dravevexRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class projecao_dravevexRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As projecao_dravevexRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As projecao_dravevexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As projecao_dravevexRow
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
