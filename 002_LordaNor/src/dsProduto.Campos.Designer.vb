Option Strict Off
Option Explicit On

Partial Public Class dsProduto
    Inherits Global.System.Data.DataSet

    Private relationFK__estoque__cod_pro__4E88ABD4 As Global.System.Data.DataRelation

    Private relationFK__gradetama__cod_g__38996AB5 As Global.System.Data.DataRelation

    Private relationFK__gradetama__cod_t__398D8EEE As Global.System.Data.DataRelation

    Private relationFK__modelo__cod_cate__4222D4EF As Global.System.Data.DataRelation

    Private relationFK__modelo__cod_cole__440B1D61 As Global.System.Data.DataRelation

    Private relationFK__modelo__cod_gene__412EB0B6 As Global.System.Data.DataRelation

    Private relationFK__modelo__cod_grup__403A8C7D As Global.System.Data.DataRelation

    Private relationFK__modelo__cod_marc__7849DB76 As Global.System.Data.DataRelation

    Private relationFK__modelo__cod_subc__4316F928 As Global.System.Data.DataRelation

    Private relationFK__modelo__cod_unid__44FF419A As Global.System.Data.DataRelation

    Private relationFK__modelo_co__cod_c__503BEA1C As Global.System.Data.DataRelation

    Private relationFK__produto__cod_mod__5224328E As Global.System.Data.DataRelation

    Private relationFK__produto__cod_tam__4AB81AF0 As Global.System.Data.DataRelation

    Private relationModelo_Cor As Global.System.Data.DataRelation

    Private tablealteracao_preco As alteracao_precoDataTable

    Private tableatribuir_codbarras As atribuir_codbarrasDataTable

    Private tablecategoria As categoriaDataTable

    Private tablecodigoslordanor As codigoslordanorDataTable

    Private tablecodigosproprios As codigospropriosDataTable

    Private tablecolecao As colecaoDataTable

    Private tablecor As corDataTable

    Private tablecoraux As corauxDataTable

    Private tableestoque As estoqueDataTable

    Private tablegenero As generoDataTable

    Private tablegrade As gradeDataTable

    Private tablegradeaux As gradeauxDataTable

    Private tablegradetamanho As gradetamanhoDataTable

    Private tablegrupo As grupoDataTable

    Private tablehistoricopreco As historicoprecoDataTable

    Private tablehistoricoprecoperiodo As historicoprecoperiodoDataTable

    Private tablemarca As marcaDataTable

    Private tablemodelo As modeloDataTable

    Private tablemodelo_cor As modelo_corDataTable

    Private tablemodelo_cor_aux As modelo_cor_auxDataTable

    Private tablemodelo_foto As modelo_fotoDataTable

    Private tablepreco_loja As preco_lojaDataTable

    Private tableproduto As produtoDataTable

    Private tableproduto_modelo As produto_modeloDataTable

    Private tableregime_entrada As regime_entradaDataTable

    Private tablesubcategoria As subcategoriaDataTable

    Private tabletamanho As tamanhoDataTable

    Private tabletamanho_do_produto As tamanho_do_produtoDataTable

    Private tabletamanho_do_produto_ok As tamanho_do_produto_okDataTable

    Private tabletamanho_por_modelo As tamanho_por_modeloDataTable

    Private tabletamanhoaux As tamanhoauxDataTable

    Private tableunidade As unidadeDataTable

End Class
