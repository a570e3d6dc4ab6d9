Option Strict Off
Option Explicit On

Partial Public Class dsCrediarioConsulta
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsCrediarioConsulta"
        Me.Namespace = "http://tempuri.org/dsCrediarioConsulta.xsd"
        MyBase.Tables.Add(New consulta_agrupadoDataTable)
        MyBase.Tables.Add(New consulta_contratosDataTable)
        MyBase.Tables.Add(New consulta_parcelasDataTable)
        MyBase.Tables.Add(New geral_crediariolojaDataTable)
        MyBase.Tables.Add(New resumo_mensalDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property consulta_agrupado() As consulta_agrupadoDataTable
        Get
            Return CType(MyBase.Tables("consulta_agrupado"), consulta_agrupadoDataTable)
        End Get
    End Property

    Public ReadOnly Property consulta_contratos() As consulta_contratosDataTable
        Get
            Return CType(MyBase.Tables("consulta_contratos"), consulta_contratosDataTable)
        End Get
    End Property

    Public ReadOnly Property consulta_parcelas() As consulta_parcelasDataTable
        Get
            Return CType(MyBase.Tables("consulta_parcelas"), consulta_parcelasDataTable)
        End Get
    End Property

    Public ReadOnly Property geral_crediarioloja() As geral_crediariolojaDataTable
        Get
            Return CType(MyBase.Tables("geral_crediarioloja"), geral_crediariolojaDataTable)
        End Get
    End Property

    Public ReadOnly Property resumo_mensal() As resumo_mensalDataTable
        Get
            Return CType(MyBase.Tables("resumo_mensal"), resumo_mensalDataTable)
        End Get
    End Property

    Public Delegate Sub consulta_agrupadoRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_agrupadoRowChangeEvent)

    Partial Public Class consulta_agrupadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_agrupadoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_agrupado"
            Me.BeginInit
            Me.Columns.Add("dataexibe", GetType(Date))
            Me.Columns.Add("valorexibe", GetType(Decimal))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As consulta_agrupadoRow
            Get
                Return CType(Me.Rows(index), consulta_agrupadoRow)
            End Get
        End Property

        Public Event consulta_agrupadoRowChanging As consulta_agrupadoRowChangeEventHandler
        Public Event consulta_agrupadoRowChanged As consulta_agrupadoRowChangeEventHandler
        Public Event consulta_agrupadoRowDeleting As consulta_agrupadoRowChangeEventHandler
        Public Event consulta_agrupadoRowDeleted As consulta_agrupadoRowChangeEventHandler

        Public Function Newconsulta_agrupadoRow() As consulta_agrupadoRow
            Return CType(Me.NewRow, consulta_agrupadoRow)
        End Function

        Public Sub Addconsulta_agrupadoRow(ByVal row As consulta_agrupadoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_agrupadoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_agrupadoRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent consulta_agrupadoRowChanging(Me, New consulta_agrupadoRowChangeEvent(CType(e.Row, consulta_agrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_agrupadoRowChanged(Me, New consulta_agrupadoRowChangeEvent(CType(e.Row, consulta_agrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent consulta_agrupadoRowDeleting(Me, New consulta_agrupadoRowChangeEvent(CType(e.Row, consulta_agrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_agrupadoRowDeleted(Me, New consulta_agrupadoRowChangeEvent(CType(e.Row, consulta_agrupadoRow), e.Action))
        End Sub
    End Class

    Partial Public Class consulta_agrupadoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class consulta_agrupadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_agrupadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_agrupadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_agrupadoRow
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

    Partial Public Class consulta_contratosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property cod_lojacadastro() As Integer
            Get
                Return CType(Me("cod_lojacadastro"), Integer)
            End Get
            Set
                Me("cod_lojacadastro") = value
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

        Public Property codcli() As Integer
            Get
                Return CType(Me("codcli"), Integer)
            End Get
            Set
                Me("codcli") = value
            End Set
        End Property

        Public Property codloja() As Integer
            Get
                Return CType(Me("codloja"), Integer)
            End Get
            Set
                Me("codloja") = value
            End Set
        End Property

        Public Property codplano() As Integer
            Get
                Return CType(Me("codplano"), Integer)
            End Get
            Set
                Me("codplano") = value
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

        Public Property dataultimocontato() As Date
            Get
                Return CType(Me("dataultimocontato"), Date)
            End Get
            Set
                Me("dataultimocontato") = value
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

        Public Property fonecelular() As String
            Get
                Return CType(Me("fonecelular"), String)
            End Get
            Set
                Me("fonecelular") = value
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

        Public Property foneres() As String
            Get
                Return CType(Me("foneres"), String)
            End Get
            Set
                Me("foneres") = value
            End Set
        End Property

        Public Property hremissao() As TimeSpan
            Get
                Return CType(Me("hremissao"), TimeSpan)
            End Get
            Set
                Me("hremissao") = value
            End Set
        End Property

        Public Property ncontrato() As String
            Get
                Return CType(Me("ncontrato"), String)
            End Get
            Set
                Me("ncontrato") = value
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

        Public Property nome() As String
            Get
                Return CType(Me("nome"), String)
            End Get
            Set
                Me("nome") = value
            End Set
        End Property

        Public Property nome_usuario() As String
            Get
                Return CType(Me("nome_usuario"), String)
            End Get
            Set
                Me("nome_usuario") = value
            End Set
        End Property

        Public Property qtdparcelas() As Integer
            Get
                Return CType(Me("qtdparcelas"), Integer)
            End Get
            Set
                Me("qtdparcelas") = value
            End Set
        End Property

        Public Property statuscontrato() As Integer
            Get
                Return CType(Me("statuscontrato"), Integer)
            End Get
            Set
                Me("statuscontrato") = value
            End Set
        End Property

        Public Property tipoacordo() As Integer
            Get
                Return CType(Me("tipoacordo"), Integer)
            End Get
            Set
                Me("tipoacordo") = value
            End Set
        End Property

        Public Property vlcompra() As Decimal
            Get
                Return CType(Me("vlcompra"), Decimal)
            End Get
            Set
                Me("vlcompra") = value
            End Set
        End Property

        Public Property vlentrada() As Decimal
            Get
                Return CType(Me("vlentrada"), Decimal)
            End Get
            Set
                Me("vlentrada") = value
            End Set
        End Property

        Public Property vltotal() As Decimal
            Get
                Return CType(Me("vltotal"), Decimal)
            End Get
            Set
                Me("vltotal") = value
            End Set
        End Property

        Public Property dataprimeiracompra() As Date
            Get
                Return CType(Me("dataprimeiracompra"), Date)
            End Get
            Set
                Me("dataprimeiracompra") = value
            End Set
        End Property

        Public Property primeiracompraSN() As String
            Get
                Return CType(Me("primeiracompraSN"), String)
            End Get
            Set
                Me("primeiracompraSN") = value
            End Set
        End Property
    End Class

    Partial Public Class consulta_parcelasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property marcar() As Boolean
            Get
                Return CType(Me("marcar"), Boolean)
            End Get
            Set
                Me("marcar") = value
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

        Public Property cpf() As String
            Get
                Return CType(Me("cpf"), String)
            End Get
            Set
                Me("cpf") = value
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

        Public Property cod_lojacadastro() As Integer
            Get
                Return CType(Me("cod_lojacadastro"), Integer)
            End Get
            Set
                Me("cod_lojacadastro") = value
            End Set
        End Property

        Public Property dataultimocontato() As Date
            Get
                Return CType(Me("dataultimocontato"), Date)
            End Get
            Set
                Me("dataultimocontato") = value
            End Set
        End Property

        Public Property codcli() As Integer
            Get
                Return CType(Me("codcli"), Integer)
            End Get
            Set
                Me("codcli") = value
            End Set
        End Property

        Public Property ncontrato() As String
            Get
                Return CType(Me("ncontrato"), String)
            End Get
            Set
                Me("ncontrato") = value
            End Set
        End Property

        Public Property codloja() As Integer
            Get
                Return CType(Me("codloja"), Integer)
            End Get
            Set
                Me("codloja") = value
            End Set
        End Property

        Public Property statuscontrato() As Integer
            Get
                Return CType(Me("statuscontrato"), Integer)
            End Get
            Set
                Me("statuscontrato") = value
            End Set
        End Property

        Public Property tipoacordo() As Integer
            Get
                Return CType(Me("tipoacordo"), Integer)
            End Get
            Set
                Me("tipoacordo") = value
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

        Public Property qtdparcelas() As Integer
            Get
                Return CType(Me("qtdparcelas"), Integer)
            End Get
            Set
                Me("qtdparcelas") = value
            End Set
        End Property

        Public Property vlcompra() As Decimal
            Get
                Return CType(Me("vlcompra"), Decimal)
            End Get
            Set
                Me("vlcompra") = value
            End Set
        End Property

        Public Property vlentrada() As Decimal
            Get
                Return CType(Me("vlentrada"), Decimal)
            End Get
            Set
                Me("vlentrada") = value
            End Set
        End Property

        Public Property vltotal() As Decimal
            Get
                Return CType(Me("vltotal"), Decimal)
            End Get
            Set
                Me("vltotal") = value
            End Set
        End Property

        Public Property statusparcela() As Integer
            Get
                Return CType(Me("statusparcela"), Integer)
            End Get
            Set
                Me("statusparcela") = value
            End Set
        End Property

        Public Property nparcela() As Integer
            Get
                Return CType(Me("nparcela"), Integer)
            End Get
            Set
                Me("nparcela") = value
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

        Public Property dtpagamento() As Date
            Get
                Return CType(Me("dtpagamento"), Date)
            End Get
            Set
                Me("dtpagamento") = value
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

        Public Property codlojapagto() As Integer
            Get
                Return CType(Me("codlojapagto"), Integer)
            End Get
            Set
                Me("codlojapagto") = value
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

        Public Property vljuros() As Decimal
            Get
                Return CType(Me("vljuros"), Decimal)
            End Get
            Set
                Me("vljuros") = value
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

        Public Property valorcorrigido() As Decimal
            Get
                Return CType(Me("valorcorrigido"), Decimal)
            End Get
            Set
                Me("valorcorrigido") = value
            End Set
        End Property
    End Class

    Public Delegate Sub geral_crediariolojaRowChangeEventHandler(ByVal sender As Object, ByVal e As geral_crediariolojaRowChangeEvent)

    Partial Public Class geral_crediariolojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of geral_crediariolojaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "geral_crediarioloja"
            Me.BeginInit
            Me.Columns.Add("codloja", GetType(Integer))
            Me.Columns.Add("qtdcontratos", GetType(Integer)).DefaultValue = 0
            Me.Columns.Add("qtdcontratosacordo", GetType(Integer)).DefaultValue = 0
            Me.Columns.Add("valorcompra", GetType(Decimal)).DefaultValue = 0
            Me.Columns.Add("valorentrada", GetType(Decimal)).DefaultValue = 0
            Me.Columns.Add("valortotal", GetType(Decimal)).DefaultValue = 0
            Me.Columns.Add("qtdparcvenc", GetType(Integer)).DefaultValue = 0
            Me.Columns.Add("vlparcvenc", GetType(Decimal)).DefaultValue = 0
            Me.Columns.Add("qtdparcvencpaga", GetType(Integer)).DefaultValue = 0
            Me.Columns.Add("vlparcvencpaga", GetType(Decimal)).DefaultValue = 0
            Me.Columns.Add("inadimplencia", GetType(String))
            Me.Columns.Add("qtdparcpaga", GetType(Integer)).DefaultValue = 0
            Me.Columns.Add("vlparcpaga", GetType(Decimal)).DefaultValue = 0
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As geral_crediariolojaRow
            Get
                Return CType(Me.Rows(index), geral_crediariolojaRow)
            End Get
        End Property

        Public Event geral_crediariolojaRowChanging As geral_crediariolojaRowChangeEventHandler
        Public Event geral_crediariolojaRowChanged As geral_crediariolojaRowChangeEventHandler
        Public Event geral_crediariolojaRowDeleting As geral_crediariolojaRowChangeEventHandler
        Public Event geral_crediariolojaRowDeleted As geral_crediariolojaRowChangeEventHandler

        Public Function Newgeral_crediariolojaRow() As geral_crediariolojaRow
            Return CType(Me.NewRow, geral_crediariolojaRow)
        End Function

        Public Sub Addgeral_crediariolojaRow(ByVal row As geral_crediariolojaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New geral_crediariolojaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(geral_crediariolojaRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent geral_crediariolojaRowChanging(Me, New geral_crediariolojaRowChangeEvent(CType(e.Row, geral_crediariolojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent geral_crediariolojaRowChanged(Me, New geral_crediariolojaRowChangeEvent(CType(e.Row, geral_crediariolojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent geral_crediariolojaRowDeleting(Me, New geral_crediariolojaRowChangeEvent(CType(e.Row, geral_crediariolojaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent geral_crediariolojaRowDeleted(Me, New geral_crediariolojaRowChangeEvent(CType(e.Row, geral_crediariolojaRow), e.Action))
        End Sub
    End Class

    Partial Public Class geral_crediariolojaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class geral_crediariolojaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As geral_crediariolojaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As geral_crediariolojaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As geral_crediariolojaRow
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

    Public Delegate Sub resumo_mensalRowChangeEventHandler(ByVal sender As Object, ByVal e As resumo_mensalRowChangeEvent)

    Partial Public Class resumo_mensalDataTable
        Inherits Global.System.Data.TypedTableBase(Of resumo_mensalRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "resumo_mensal"
            Me.BeginInit
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("aberto", GetType(Decimal))
            Me.Columns.Add("atrasado", GetType(Decimal))
            Me.Columns.Add("pago", GetType(Decimal))
            Me.Columns.Add("total", GetType(Single))
            Me.Columns.Add("percentual", GetType(Decimal))
            Me.Columns.Add("mes", GetType(Integer))
            Me.Columns.Add("ano", GetType(Integer))
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As resumo_mensalRow
            Get
                Return CType(Me.Rows(index), resumo_mensalRow)
            End Get
        End Property

        Public Event resumo_mensalRowChanging As resumo_mensalRowChangeEventHandler
        Public Event resumo_mensalRowChanged As resumo_mensalRowChangeEventHandler
        Public Event resumo_mensalRowDeleting As resumo_mensalRowChangeEventHandler
        Public Event resumo_mensalRowDeleted As resumo_mensalRowChangeEventHandler

        Public Function Newresumo_mensalRow() As resumo_mensalRow
            Return CType(Me.NewRow, resumo_mensalRow)
        End Function

        Public Sub Addresumo_mensalRow(ByVal row As resumo_mensalRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New resumo_mensalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(resumo_mensalRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent resumo_mensalRowChanging(Me, New resumo_mensalRowChangeEvent(CType(e.Row, resumo_mensalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent resumo_mensalRowChanged(Me, New resumo_mensalRowChangeEvent(CType(e.Row, resumo_mensalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent resumo_mensalRowDeleting(Me, New resumo_mensalRowChangeEvent(CType(e.Row, resumo_mensalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent resumo_mensalRowDeleted(Me, New resumo_mensalRowChangeEvent(CType(e.Row, resumo_mensalRow), e.Action))
        End Sub
    End Class

    Partial Public Class resumo_mensalRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class resumo_mensalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As resumo_mensalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As resumo_mensalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As resumo_mensalRow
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
