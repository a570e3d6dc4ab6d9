Option Strict Off
Option Explicit On

Partial Public Class dsNFEConsultas
    Inherits Global.System.Data.DataSet

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablechavesacesso = CType(MyBase.Tables("chavesacesso"), chavesacessoDataTable)
        If (initTable = true) AndAlso (Not (Me.tablechavesacesso) Is Nothing) Then
            Me.tablechavesacesso.InitVars
        End If
        Me.tablecnpj_fornecedor = CType(MyBase.Tables("cnpj_fornecedor"), cnpj_fornecedorDataTable)
        If (initTable = true) AndAlso (Not (Me.tablecnpj_fornecedor) Is Nothing) Then
            Me.tablecnpj_fornecedor.InitVars
        End If
        Me.tablecnpj_loja = CType(MyBase.Tables("cnpj_loja"), cnpj_lojaDataTable)
        If (initTable = true) AndAlso (Not (Me.tablecnpj_loja) Is Nothing) Then
            Me.tablecnpj_loja.InitVars
        End If
        Me.tableconsulta_impostos = CType(MyBase.Tables("consulta_impostos"), consulta_impostosDataTable)
        If (initTable = true) AndAlso (Not (Me.tableconsulta_impostos) Is Nothing) Then
            Me.tableconsulta_impostos.InitVars
        End If
        Me.tablecor = CType(MyBase.Tables("cor"), corDataTable)
        If (initTable = true) AndAlso (Not (Me.tablecor) Is Nothing) Then
            Me.tablecor.InitVars
        End If
        Me.tableentradas_troca = CType(MyBase.Tables("entradas_troca"), entradas_trocaDataTable)
        If (initTable = true) AndAlso (Not (Me.tableentradas_troca) Is Nothing) Then
            Me.tableentradas_troca.InitVars
        End If
        Me.tablefilho_conciliar = CType(MyBase.Tables("filho_conciliar"), filho_conciliarDataTable)
        If (initTable = true) AndAlso (Not (Me.tablefilho_conciliar) Is Nothing) Then
            Me.tablefilho_conciliar.InitVars
        End If
        Me.tableitensNFE = CType(MyBase.Tables("itensNFE"), itensNFEDataTable)
        If (initTable = true) AndAlso (Not (Me.tableitensNFE) Is Nothing) Then
            Me.tableitensNFE.InitVars
        End If
        Me.tableitensPEDIDO = CType(MyBase.Tables("itensPEDIDO"), itensPEDIDODataTable)
        If (initTable = true) AndAlso (Not (Me.tableitensPEDIDO) Is Nothing) Then
            Me.tableitensPEDIDO.InitVars
        End If
        Me.tablenotas_recebidas = CType(MyBase.Tables("notas_recebidas"), notas_recebidasDataTable)
        If (initTable = true) AndAlso (Not (Me.tablenotas_recebidas) Is Nothing) Then
            Me.tablenotas_recebidas.InitVars
        End If
        Me.tablepai_conciliar = CType(MyBase.Tables("pai_conciliar"), pai_conciliarDataTable)
        If (initTable = true) AndAlso (Not (Me.tablepai_conciliar) Is Nothing) Then
            Me.tablepai_conciliar.InitVars
        End If
        Me.tablerelacao_chaves = CType(MyBase.Tables("relacao_chaves"), relacao_chavesDataTable)
        If (initTable = true) AndAlso (Not (Me.tablerelacao_chaves) Is Nothing) Then
            Me.tablerelacao_chaves.InitVars
        End If
        Me.tablerepositorio_nfe = CType(MyBase.Tables("repositorio_nfe"), repositorio_nfeDataTable)
        If (initTable = true) AndAlso (Not (Me.tablerepositorio_nfe) Is Nothing) Then
            Me.tablerepositorio_nfe.InitVars
        End If
        Me.tablerepositorio_nfe_dup = CType(MyBase.Tables("repositorio_nfe_dup"), repositorio_nfe_dupDataTable)
        If (initTable = true) AndAlso (Not (Me.tablerepositorio_nfe_dup) Is Nothing) Then
            Me.tablerepositorio_nfe_dup.InitVars
        End If
        Me.tablerepositorio_nfe_prod = CType(MyBase.Tables("repositorio_nfe_prod"), repositorio_nfe_prodDataTable)
        If (initTable = true) AndAlso (Not (Me.tablerepositorio_nfe_prod) Is Nothing) Then
            Me.tablerepositorio_nfe_prod.InitVars
        End If
        Me.tablerepositorio_nfe_status = CType(MyBase.Tables("repositorio_nfe_status"), repositorio_nfe_statusDataTable)
        If (initTable = true) AndAlso (Not (Me.tablerepositorio_nfe_status) Is Nothing) Then
            Me.tablerepositorio_nfe_status.InitVars
        End If
        Me.tablerepositorio_nfe_tipomanifesto = CType(MyBase.Tables("repositorio_nfe_tipomanifesto"), repositorio_nfe_tipomanifestoDataTable)
        If (initTable = true) AndAlso (Not (Me.tablerepositorio_nfe_tipomanifesto) Is Nothing) Then
            Me.tablerepositorio_nfe_tipomanifesto.InitVars
        End If
        Me.tablerepositoriosat = CType(MyBase.Tables("repositoriosat"), repositoriosatDataTable)
        If (initTable = true) AndAlso (Not (Me.tablerepositoriosat) Is Nothing) Then
            Me.tablerepositoriosat.InitVars
        End If
        Me.tabletamanho = CType(MyBase.Tables("tamanho"), tamanhoDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletamanho) Is Nothing) Then
            Me.tabletamanho.InitVars
        End If
    End Sub

End Class
