Option Strict Off
Option Explicit On

Partial Public Class dsDigital
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsDigital"
        Me.Namespace = "http://tempuri.org/dsDigital.xsd"
        MyBase.Tables.Add(New cores_fotosDataTable)
        MyBase.Tables.Add(New digital_tipodocDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property cores_fotos() As cores_fotosDataTable
        Get
            Return CType(MyBase.Tables("cores_fotos"), cores_fotosDataTable)
        End Get
    End Property

    Public ReadOnly Property digital_tipodoc() As digital_tipodocDataTable
        Get
            Return CType(MyBase.Tables("digital_tipodoc"), digital_tipodocDataTable)
        End Get
    End Property

    Public Delegate Sub cores_fotosRowChangeEventHandler(ByVal sender As Object, ByVal e As cores_fotosRowChangeEvent)

    Partial Public Class cores_fotosDataTable
        Inherits Global.System.Data.TypedTableBase(Of cores_fotosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cores_fotos"
            Me.BeginInit
            Me.Columns.Add("cor_aux", GetType(String))
            Me.Columns.Add("obs", GetType(String))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As cores_fotosRow
            Get
                Return CType(Me.Rows(index), cores_fotosRow)
            End Get
        End Property

        Public Event cores_fotosRowChanging As cores_fotosRowChangeEventHandler
        Public Event cores_fotosRowChanged As cores_fotosRowChangeEventHandler
        Public Event cores_fotosRowDeleting As cores_fotosRowChangeEventHandler
        Public Event cores_fotosRowDeleted As cores_fotosRowChangeEventHandler

        Public Function Newcores_fotosRow() As cores_fotosRow
            Return CType(Me.NewRow, cores_fotosRow)
        End Function

        Public Sub Addcores_fotosRow(ByVal row As cores_fotosRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cores_fotosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cores_fotosRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cores_fotosRowChanging(Me, New cores_fotosRowChangeEvent(CType(e.Row, cores_fotosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cores_fotosRowChanged(Me, New cores_fotosRowChangeEvent(CType(e.Row, cores_fotosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cores_fotosRowDeleting(Me, New cores_fotosRowChangeEvent(CType(e.Row, cores_fotosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cores_fotosRowDeleted(Me, New cores_fotosRowChangeEvent(CType(e.Row, cores_fotosRow), e.Action))
        End Sub
    End Class

    Partial Public Class cores_fotosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class cores_fotosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cores_fotosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cores_fotosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cores_fotosRow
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

    Public Delegate Sub digital_tipodocRowChangeEventHandler(ByVal sender As Object, ByVal e As digital_tipodocRowChangeEvent)

    Partial Public Class digital_tipodocDataTable
        Inherits Global.System.Data.TypedTableBase(Of digital_tipodocRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "digital_tipodoc"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("obrigatorio", GetType(Boolean))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As digital_tipodocRow
            Get
                Return CType(Me.Rows(index), digital_tipodocRow)
            End Get
        End Property

        Public Event digital_tipodocRowChanging As digital_tipodocRowChangeEventHandler
        Public Event digital_tipodocRowChanged As digital_tipodocRowChangeEventHandler
        Public Event digital_tipodocRowDeleting As digital_tipodocRowChangeEventHandler
        Public Event digital_tipodocRowDeleted As digital_tipodocRowChangeEventHandler

        Public Function Newdigital_tipodocRow() As digital_tipodocRow
            Return CType(Me.NewRow, digital_tipodocRow)
        End Function

        Public Sub Adddigital_tipodocRow(ByVal row As digital_tipodocRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New digital_tipodocRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(digital_tipodocRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent digital_tipodocRowChanging(Me, New digital_tipodocRowChangeEvent(CType(e.Row, digital_tipodocRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent digital_tipodocRowChanged(Me, New digital_tipodocRowChangeEvent(CType(e.Row, digital_tipodocRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent digital_tipodocRowDeleting(Me, New digital_tipodocRowChangeEvent(CType(e.Row, digital_tipodocRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent digital_tipodocRowDeleted(Me, New digital_tipodocRowChangeEvent(CType(e.Row, digital_tipodocRow), e.Action))
        End Sub
    End Class

    Partial Public Class digital_tipodocRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class digital_tipodocRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As digital_tipodocRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As digital_tipodocRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As digital_tipodocRow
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
