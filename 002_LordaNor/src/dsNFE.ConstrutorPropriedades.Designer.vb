Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        AddHandler MyBase.Tables.CollectionChanged, AddressOf Me.SchemaChanged
        AddHandler MyBase.Relations.CollectionChanged, AddressOf Me.SchemaChanged
        Me.EndInit
    End Sub

    Public ReadOnly Property NFeEmitidas() As NFeEmitidasDataTable
        Get
            Return Me.tableNFeEmitidas
        End Get
    End Property

    Public ReadOnly Property busca_fornecedor() As busca_fornecedorDataTable
        Get
            Return Me.tablebusca_fornecedor
        End Get
    End Property

    Public ReadOnly Property endereco_exibe() As endereco_exibeDataTable
        Get
            Return Me.tableendereco_exibe
        End Get
    End Property

    Public ReadOnly Property loja() As lojaDataTable
        Get
            Return Me.tableloja
        End Get
    End Property

    Public ReadOnly Property nfe_ajusteimpostos() As nfe_ajusteimpostosDataTable
        Get
            Return Me.tablenfe_ajusteimpostos
        End Get
    End Property

    Public ReadOnly Property nfe_autorizados() As nfe_autorizadosDataTable
        Get
            Return Me.tablenfe_autorizados
        End Get
    End Property

    Public ReadOnly Property nfe_cabec() As nfe_cabecDataTable
        Get
            Return Me.tablenfe_cabec
        End Get
    End Property

    Public ReadOnly Property nfe_cabeceditarlivre() As nfe_cabeceditarlivreDataTable
        Get
            Return Me.tablenfe_cabeceditarlivre
        End Get
    End Property

    Public ReadOnly Property nfe_cabeclinks() As nfe_cabeclinksDataTable
        Get
            Return Me.tablenfe_cabeclinks
        End Get
    End Property

    Public ReadOnly Property nfe_cabecxmltipo() As nfe_cabecxmltipoDataTable
        Get
            Return Me.tablenfe_cabecxmltipo
        End Get
    End Property

    Public ReadOnly Property nfe_cfop() As nfe_cfopDataTable
        Get
            Return Me.tablenfe_cfop
        End Get
    End Property

    Public ReadOnly Property nfe_copiaritens() As nfe_copiaritensDataTable
        Get
            Return Me.tablenfe_copiaritens
        End Get
    End Property

    Public ReadOnly Property nfe_destino() As nfe_destinoDataTable
        Get
            Return Me.tablenfe_destino
        End Get
    End Property

    Public ReadOnly Property nfe_emissordetalhado() As nfe_emissordetalhadoDataTable
        Get
            Return Me.tablenfe_emissordetalhado
        End Get
    End Property

    Public ReadOnly Property nfe_finalidade() As nfe_finalidadeDataTable
        Get
            Return Me.tablenfe_finalidade
        End Get
    End Property

    Public ReadOnly Property nfe_frete() As nfe_freteDataTable
        Get
            Return Me.tablenfe_frete
        End Get
    End Property

    Public ReadOnly Property nfe_itens() As nfe_itensDataTable
        Get
            Return Me.tablenfe_itens
        End Get
    End Property

    Public ReadOnly Property nfe_itenseditarlivre() As nfe_itenseditarlivreDataTable
        Get
            Return Me.tablenfe_itenseditarlivre
        End Get
    End Property

    Public ReadOnly Property nfe_permissaocredito() As nfe_permissaocreditoDataTable
        Get
            Return Me.tablenfe_permissaocredito
        End Get
    End Property

    Public ReadOnly Property nfe_ref() As nfe_refDataTable
        Get
            Return Me.tablenfe_ref
        End Get
    End Property

    Public ReadOnly Property nfe_regime() As nfe_regimeDataTable
        Get
            Return Me.tablenfe_regime
        End Get
    End Property

    Public ReadOnly Property nfe_status() As nfe_statusDataTable
        Get
            Return Me.tablenfe_status
        End Get
    End Property

    Public ReadOnly Property nfe_transportadora() As nfe_transportadoraDataTable
        Get
            Return Me.tablenfe_transportadora
        End Get
    End Property

End Class
