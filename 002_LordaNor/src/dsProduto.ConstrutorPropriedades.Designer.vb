Option Strict Off
Option Explicit On

Partial Public Class dsProduto
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property alteracao_preco() As alteracao_precoDataTable
        Get
            Return Me.tablealteracao_preco
        End Get
    End Property

    Public ReadOnly Property atribuir_codbarras() As atribuir_codbarrasDataTable
        Get
            Return Me.tableatribuir_codbarras
        End Get
    End Property

    Public ReadOnly Property categoria() As categoriaDataTable
        Get
            Return Me.tablecategoria
        End Get
    End Property

    Public ReadOnly Property codigoslordanor() As codigoslordanorDataTable
        Get
            Return Me.tablecodigoslordanor
        End Get
    End Property

    Public ReadOnly Property codigosproprios() As codigospropriosDataTable
        Get
            Return Me.tablecodigosproprios
        End Get
    End Property

    Public ReadOnly Property colecao() As colecaoDataTable
        Get
            Return Me.tablecolecao
        End Get
    End Property

    Public ReadOnly Property cor() As corDataTable
        Get
            Return Me.tablecor
        End Get
    End Property

    Public ReadOnly Property coraux() As corauxDataTable
        Get
            Return Me.tablecoraux
        End Get
    End Property

    Public ReadOnly Property estoque() As estoqueDataTable
        Get
            Return Me.tableestoque
        End Get
    End Property

    Public ReadOnly Property genero() As generoDataTable
        Get
            Return Me.tablegenero
        End Get
    End Property

    Public ReadOnly Property grade() As gradeDataTable
        Get
            Return Me.tablegrade
        End Get
    End Property

    Public ReadOnly Property gradeaux() As gradeauxDataTable
        Get
            Return Me.tablegradeaux
        End Get
    End Property

    Public ReadOnly Property gradetamanho() As gradetamanhoDataTable
        Get
            Return Me.tablegradetamanho
        End Get
    End Property

    Public ReadOnly Property grupo() As grupoDataTable
        Get
            Return Me.tablegrupo
        End Get
    End Property

    Public ReadOnly Property historicopreco() As historicoprecoDataTable
        Get
            Return Me.tablehistoricopreco
        End Get
    End Property

    Public ReadOnly Property historicoprecoperiodo() As historicoprecoperiodoDataTable
        Get
            Return Me.tablehistoricoprecoperiodo
        End Get
    End Property

    Public ReadOnly Property marca() As marcaDataTable
        Get
            Return Me.tablemarca
        End Get
    End Property

    Public ReadOnly Property modelo() As modeloDataTable
        Get
            Return Me.tablemodelo
        End Get
    End Property

    Public ReadOnly Property modelo_cor() As modelo_corDataTable
        Get
            Return Me.tablemodelo_cor
        End Get
    End Property

    Public ReadOnly Property modelo_cor_aux() As modelo_cor_auxDataTable
        Get
            Return Me.tablemodelo_cor_aux
        End Get
    End Property

    Public ReadOnly Property modelo_foto() As modelo_fotoDataTable
        Get
            Return Me.tablemodelo_foto
        End Get
    End Property

    Public ReadOnly Property preco_loja() As preco_lojaDataTable
        Get
            Return Me.tablepreco_loja
        End Get
    End Property

    Public ReadOnly Property produto() As produtoDataTable
        Get
            Return Me.tableproduto
        End Get
    End Property

    Public ReadOnly Property produto_modelo() As produto_modeloDataTable
        Get
            Return Me.tableproduto_modelo
        End Get
    End Property

    Public ReadOnly Property regime_entrada() As regime_entradaDataTable
        Get
            Return Me.tableregime_entrada
        End Get
    End Property

    Public ReadOnly Property subcategoria() As subcategoriaDataTable
        Get
            Return Me.tablesubcategoria
        End Get
    End Property

    Public ReadOnly Property tamanho() As tamanhoDataTable
        Get
            Return Me.tabletamanho
        End Get
    End Property

    Public ReadOnly Property tamanho_do_produto() As tamanho_do_produtoDataTable
        Get
            Return Me.tabletamanho_do_produto
        End Get
    End Property

    Public ReadOnly Property tamanho_do_produto_ok() As tamanho_do_produto_okDataTable
        Get
            Return Me.tabletamanho_do_produto_ok
        End Get
    End Property

    Public ReadOnly Property tamanho_por_modelo() As tamanho_por_modeloDataTable
        Get
            Return Me.tabletamanho_por_modelo
        End Get
    End Property

    Public ReadOnly Property tamanhoaux() As tamanhoauxDataTable
        Get
            Return Me.tabletamanhoaux
        End Get
    End Property

    Public ReadOnly Property unidade() As unidadeDataTable
        Get
            Return Me.tableunidade
        End Get
    End Property

End Class
