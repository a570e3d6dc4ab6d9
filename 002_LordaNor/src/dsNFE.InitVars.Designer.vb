Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Private tableNFeEmitidas As NFeEmitidasDataTable

    Private tablebusca_fornecedor As busca_fornecedorDataTable

    Private tableendereco_exibe As endereco_exibeDataTable

    Private tableloja As lojaDataTable

    Private tablenfe_ajusteimpostos As nfe_ajusteimpostosDataTable

    Private tablenfe_autorizados As nfe_autorizadosDataTable

    Private tablenfe_cabec As nfe_cabecDataTable

    Private tablenfe_cabeceditarlivre As nfe_cabeceditarlivreDataTable

    Private tablenfe_cabeclinks As nfe_cabeclinksDataTable

    Private tablenfe_cabecxmltipo As nfe_cabecxmltipoDataTable

    Private tablenfe_cfop As nfe_cfopDataTable

    Private tablenfe_copiaritens As nfe_copiaritensDataTable

    Private tablenfe_destino As nfe_destinoDataTable

    Private tablenfe_emissordetalhado As nfe_emissordetalhadoDataTable

    Private tablenfe_finalidade As nfe_finalidadeDataTable

    Private tablenfe_frete As nfe_freteDataTable

    Private tablenfe_itens As nfe_itensDataTable

    Private tablenfe_itenseditarlivre As nfe_itenseditarlivreDataTable

    Private tablenfe_permissaocredito As nfe_permissaocreditoDataTable

    Private tablenfe_ref As nfe_refDataTable

    Private tablenfe_regime As nfe_regimeDataTable

    Private tablenfe_status As nfe_statusDataTable

    Private tablenfe_transportadora As nfe_transportadoraDataTable

End Class
