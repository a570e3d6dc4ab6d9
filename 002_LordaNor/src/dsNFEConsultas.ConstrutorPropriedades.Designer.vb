Option Strict Off
Option Explicit On

Partial Public Class dsNFEConsultas
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        AddHandler MyBase.Tables.CollectionChanged, AddressOf Me.SchemaChanged
        AddHandler MyBase.Relations.CollectionChanged, AddressOf Me.SchemaChanged
        Me.EndInit
    End Sub

    Public ReadOnly Property chavesacesso() As chavesacessoDataTable
        Get
            Return Me.tablechavesacesso
        End Get
    End Property

    Public ReadOnly Property cnpj_fornecedor() As cnpj_fornecedorDataTable
        Get
            Return Me.tablecnpj_fornecedor
        End Get
    End Property

    Public ReadOnly Property cnpj_loja() As cnpj_lojaDataTable
        Get
            Return Me.tablecnpj_loja
        End Get
    End Property

    Public ReadOnly Property consulta_impostos() As consulta_impostosDataTable
        Get
            Return Me.tableconsulta_impostos
        End Get
    End Property

    Public ReadOnly Property cor() As corDataTable
        Get
            Return Me.tablecor
        End Get
    End Property

    Public ReadOnly Property entradas_troca() As entradas_trocaDataTable
        Get
            Return Me.tableentradas_troca
        End Get
    End Property

    Public ReadOnly Property filho_conciliar() As filho_conciliarDataTable
        Get
            Return Me.tablefilho_conciliar
        End Get
    End Property

    Public ReadOnly Property itensNFE() As itensNFEDataTable
        Get
            Return Me.tableitensNFE
        End Get
    End Property

    Public ReadOnly Property itensPEDIDO() As itensPEDIDODataTable
        Get
            Return Me.tableitensPEDIDO
        End Get
    End Property

    Public ReadOnly Property notas_recebidas() As notas_recebidasDataTable
        Get
            Return Me.tablenotas_recebidas
        End Get
    End Property

    Public ReadOnly Property pai_conciliar() As pai_conciliarDataTable
        Get
            Return Me.tablepai_conciliar
        End Get
    End Property

    Public ReadOnly Property relacao_chaves() As relacao_chavesDataTable
        Get
            Return Me.tablerelacao_chaves
        End Get
    End Property

    Public ReadOnly Property repositorio_nfe() As repositorio_nfeDataTable
        Get
            Return Me.tablerepositorio_nfe
        End Get
    End Property

    Public ReadOnly Property repositorio_nfe_dup() As repositorio_nfe_dupDataTable
        Get
            Return Me.tablerepositorio_nfe_dup
        End Get
    End Property

    Public ReadOnly Property repositorio_nfe_prod() As repositorio_nfe_prodDataTable
        Get
            Return Me.tablerepositorio_nfe_prod
        End Get
    End Property

    Public ReadOnly Property repositorio_nfe_status() As repositorio_nfe_statusDataTable
        Get
            Return Me.tablerepositorio_nfe_status
        End Get
    End Property

    Public ReadOnly Property repositorio_nfe_tipomanifesto() As repositorio_nfe_tipomanifestoDataTable
        Get
            Return Me.tablerepositorio_nfe_tipomanifesto
        End Get
    End Property

    Public ReadOnly Property repositoriosat() As repositoriosatDataTable
        Get
            Return Me.tablerepositoriosat
        End Get
    End Property

    Public ReadOnly Property tamanho() As tamanhoDataTable
        Get
            Return Me.tabletamanho
        End Get
    End Property

End Class
