Option Strict Off
Option Explicit On

Partial Public Class dsCashBack
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsCashBack"
        Me.Namespace = "http://tempuri.org/dsCashBack.xsd"
        MyBase.Tables.Add(New cashback_diaDataTable)
        MyBase.Tables.Add(New cb_administrarDataTable)
        MyBase.Tables.Add(New cb_cupomdescontoDataTable)
        MyBase.Tables.Add(New cb_gerencialDataTable)
        MyBase.Tables.Add(New cb_mensagemDataTable)
        MyBase.Tables.Add(New cb_qtdenviadoDataTable)
        MyBase.Tables.Add(New cb_retornosmsDataTable)
        MyBase.Tables.Add(New cb_statusDataTable)
        MyBase.Tables.Add(New cb_tipoDataTable)
        MyBase.Tables.Add(New cb_tipomensagemDataTable)
        MyBase.Tables.Add(New cb_waDataTable)
        MyBase.Tables.Add(New efetividade_cashbackDataTable)
        MyBase.Tables.Add(New gerar_creditoDataTable)
        MyBase.Tables.Add(New legenda_camposDataTable)
        Me.EndInit
    End Sub

    Public ReadOnly Property cashback_dia() As cashback_diaDataTable
        Get
            Return CType(MyBase.Tables("cashback_dia"), cashback_diaDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_administrar() As cb_administrarDataTable
        Get
            Return CType(MyBase.Tables("cb_administrar"), cb_administrarDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_cupomdesconto() As cb_cupomdescontoDataTable
        Get
            Return CType(MyBase.Tables("cb_cupomdesconto"), cb_cupomdescontoDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_gerencial() As cb_gerencialDataTable
        Get
            Return CType(MyBase.Tables("cb_gerencial"), cb_gerencialDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_mensagem() As cb_mensagemDataTable
        Get
            Return CType(MyBase.Tables("cb_mensagem"), cb_mensagemDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_qtdenviado() As cb_qtdenviadoDataTable
        Get
            Return CType(MyBase.Tables("cb_qtdenviado"), cb_qtdenviadoDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_retornosms() As cb_retornosmsDataTable
        Get
            Return CType(MyBase.Tables("cb_retornosms"), cb_retornosmsDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_status() As cb_statusDataTable
        Get
            Return CType(MyBase.Tables("cb_status"), cb_statusDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_tipo() As cb_tipoDataTable
        Get
            Return CType(MyBase.Tables("cb_tipo"), cb_tipoDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_tipomensagem() As cb_tipomensagemDataTable
        Get
            Return CType(MyBase.Tables("cb_tipomensagem"), cb_tipomensagemDataTable)
        End Get
    End Property

    Public ReadOnly Property cb_wa() As cb_waDataTable
        Get
            Return CType(MyBase.Tables("cb_wa"), cb_waDataTable)
        End Get
    End Property

    Public ReadOnly Property efetividade_cashback() As efetividade_cashbackDataTable
        Get
            Return CType(MyBase.Tables("efetividade_cashback"), efetividade_cashbackDataTable)
        End Get
    End Property

    Public ReadOnly Property gerar_credito() As gerar_creditoDataTable
        Get
            Return CType(MyBase.Tables("gerar_credito"), gerar_creditoDataTable)
        End Get
    End Property

    Public ReadOnly Property legenda_campos() As legenda_camposDataTable
        Get
            Return CType(MyBase.Tables("legenda_campos"), legenda_camposDataTable)
        End Get
    End Property

End Class
